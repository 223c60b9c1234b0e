''' <summary>
''' Checks that nine helper executables exist in the current working directory and, if any are
''' missing, shows an error listing them. The private helper appends a bullet line for each missing
''' file to a message string and increments a counter, both ByRef, so results accumulate across
''' calls.
''' </summary>
Module FILE_Exist

    Private Sub File_Exist_Chk_Mj(ByVal FileName As String, ByRef Mj As String, ByRef SW As Integer)

        Dim Fname = FileName
        Dim MjDt As String

        ' The path comes from the working directory at call time, not the executable's folder.
        If System.IO.File.Exists(System.IO.Directory.GetCurrentDirectory() & "\" & Fname) Then
            MjDt = ""
        Else
            MjDt = "    ・" & Fname & vbCr
            SW = SW + 1
        End If

        Mj = Mj & MjDt

    End Sub

    Public Sub File_Exist_Chk()
        Include.Er_fg_Clear()


        Dim Hl As String
        Dim C_No As Integer = FILE_IO.ErPg_Ed_No
        Dim W_No As Integer = 5
        Dim Sw As Integer

        Sw = 0
        Hl = ""

        File_Exist_Chk_Mj("PCFileCreate.exe", Hl, Sw)
        File_Exist_Chk_Mj("PCChkList.exe", Hl, Sw)
        File_Exist_Chk_Mj("PCCreateData.exe", Hl, Sw)
        File_Exist_Chk_Mj("PCMatrix.exe", Hl, Sw)
        File_Exist_Chk_Mj("PCExamine.exe", Hl, Sw)
        File_Exist_Chk_Mj("PCPrint_pcj.exe", Hl, Sw)
        File_Exist_Chk_Mj("PCEffect.exe", Hl, Sw)
        File_Exist_Chk_Mj("VIEWAEC2007.exe", Hl, Sw)
        File_Exist_Chk_Mj("AutoVerUp.exe", Hl, Sw)

        ' Any nonzero count, such as 2 missing files, counts as True.
        If Sw Then
            Hl = Hl & "セットアップが正常に行われていない可能性がありますので" & _
                          vbCr & "本システムを終了して下さい"
            Include.ErrIndex = 0
            ' This gives 55 + 5 = 60, which also becomes the help path's page number.
            Include.ErNumber = 55 + W_No
            Include.ErMsgMoji = "以下の実行ファイルが見つかりません"
            Include.ErMsgMjDt = Hl
            Include.ErMsgTitl = "エラー"
            Include.ErMsgPath = Msg_Lst.HlpPathE & "#page=" & Include.ErNumber.ToString()
            frmError.Show_Dsp(0)
        End If

    End Sub

End Module
