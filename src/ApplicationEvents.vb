Namespace My
    ' アプリケーションの開始：スプラッシュ、パス設定、メインフォーム frmMain
    Partial Friend Class MyApplication

        ''' <summary>
        ''' Uses Windows authentication and allows several instances. The process ends when the main
        ''' form closes, even if other forms are still open.
        ''' </summary>
        Public Sub New()
            MyBase.New(Global.Microsoft.VisualBasic.ApplicationServices.AuthenticationMode.Windows)
            Me.IsSingleInstance = False
            Me.EnableVisualStyles = True
            Me.ShutdownStyle = Global.Microsoft.VisualBasic.ApplicationServices.ShutdownMode.AfterMainFormCloses
        End Sub

        Protected Overrides Sub OnCreateSplashScreen()
            Me.SplashScreen = Global.TALLALOR.frmSplash
        End Sub

        Protected Overrides Sub OnCreateMainForm()
            Me.MainForm = Global.TALLALOR.frmMain
        End Sub

        '基本パスとバージョンの設定（スプラッシュ・frmMain 作成前）
        Protected Overrides Function OnInitialize(ByVal commandLineArgs As Global.System.Collections.ObjectModel.ReadOnlyCollection(Of String)) As Boolean
            Set_SystemPath()
            Return MyBase.OnInitialize(commandLineArgs)
        End Function

        Friend Shared Sub Set_SystemPath()
            ' The program folder is the folder of the executing assembly, not the current
            ' directory.
            PCJ_PATH = Global.System.IO.Path.GetDirectoryName(Global.System.Reflection.Assembly.GetExecutingAssembly().Location)
            ' PCJ_CPATH and PCJ_FPath end with a backslash but PCJ_TKDT does not, so code that
            ' joins onto them must follow each form.
            PCJ_CPATH = Global.System.IO.Path.Combine(Global.System.IO.Path.GetTempPath(), "TALLALOR") & "\"
            PCJ_TKDT = PCJ_PATH & "\TKDATA"
            PCJ_FPath = PCJ_PATH & "\DATA\"
            ' CreateDirectory does nothing for a folder that already exists, so these calls run on
            ' every start without error.
            Global.System.IO.Directory.CreateDirectory(PCJ_CPATH)
            Global.System.IO.Directory.CreateDirectory(PCJ_TKDT)
            Global.System.IO.Directory.CreateDirectory(PCJ_FPath)
            ' Relative paths resolve from the program folder after this call.
            ChDir(PCJ_PATH)
            Get_SystemVer()
            Get_SysVerNum()
            '起動時の最新バージョンチェック（終了時に frmMain_FormClosed が保存した値）
            g_VerCheckFlag = CBool(GetSetting(ThisApp, "Settings", "VerCheckFlag", "False"))
        End Sub

    End Class
End Namespace
