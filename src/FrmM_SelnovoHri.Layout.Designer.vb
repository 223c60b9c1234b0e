'FrmM_SelnovoHri (panel 3, girder): the designer piece that creates, names, lays out and nests
'the controls declared in the other FrmM_SelnovoHri pieces.
Partial Class FrmM_SelnovoHri
    Inherits System.Windows.Forms.Form

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle7 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle8 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle9 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle10 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle11 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle12 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle13 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle14 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle15 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle16 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle17 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle18 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle19 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle20 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle21 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle22 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle23 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle24 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle25 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle26 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle27 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle28 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle29 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle30 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle31 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle32 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle33 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmM_SelnovoHri))
        Me.Tab_C003 = New System.Windows.Forms.TabControl()
        Me.Tab_P030 = New System.Windows.Forms.TabPage()
        Me.Gpb_gm0301 = New System.Windows.Forms.GroupBox()
        Me.Label54 = New System.Windows.Forms.Label()
        Me.Label55 = New System.Windows.Forms.Label()
        Me.Label161 = New System.Windows.Forms.Label()
        Me.Label56 = New System.Windows.Forms.Label()
        Me.Txt_gm0305 = New System.Windows.Forms.TextBox()
        Me.Txt_gm0304 = New System.Windows.Forms.TextBox()
        Me.Txt_gm0303 = New System.Windows.Forms.TextBox()
        Me.Label51 = New System.Windows.Forms.Label()
        Me.Txt_gm0302 = New System.Windows.Forms.TextBox()
        Me.Label164 = New System.Windows.Forms.Label()
        Me.Label53 = New System.Windows.Forms.Label()
        Me.Gpb_gm0302 = New System.Windows.Forms.GroupBox()
        Me.Cmb_TK0303 = New TALLALOR.AEC_ComboBox()
        Me.GridofSdn_Hky11 = New TALLALOR.AEC_GRID()
        Me.Bt_Help0300 = New System.Windows.Forms.Button()
        Me.Gpb_gm0331 = New System.Windows.Forms.GroupBox()
        Me.Opt_gm0301 = New System.Windows.Forms.RadioButton()
        Me.Opt_gm0300 = New System.Windows.Forms.RadioButton()
        Me.Pic_gm0300 = New System.Windows.Forms.PictureBox()
        Me.Gpb_gm0300 = New System.Windows.Forms.GroupBox()
        Me.Panel125 = New System.Windows.Forms.Panel()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.Cmb_gm0300 = New System.Windows.Forms.ComboBox()
        Me.Btn_gm0300 = New System.Windows.Forms.Button()
        Me.Btn_gm0301 = New System.Windows.Forms.Button()
        Me.Btn_gm0323 = New System.Windows.Forms.Button()
        Me.Btn_gm0302 = New System.Windows.Forms.Button()
        Me.Btn_gm0322 = New System.Windows.Forms.Button()
        Me.Btn_gm0303 = New System.Windows.Forms.Button()
        Me.Btn_gm0321 = New System.Windows.Forms.Button()
        Me.Btn_gm0320 = New System.Windows.Forms.Button()
        Me.Panel124 = New System.Windows.Forms.Panel()
        Me.Pnl_gm0300 = New System.Windows.Forms.Panel()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.GridofHoro0 = New TALLALOR.AEC_GRID()
        Me.GridofHoro1 = New TALLALOR.AEC_GRID()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.Lbl_gm0301 = New System.Windows.Forms.Label()
        Me.Lbl_gm0300 = New System.Windows.Forms.Label()
        Me.Pnl_gm0301 = New System.Windows.Forms.Panel()
        Me.Label465 = New System.Windows.Forms.Label()
        Me.GridofHoro2 = New TALLALOR.AEC_GRID()
        Me.GridofHoro3 = New TALLALOR.AEC_GRID()
        Me.Label466 = New System.Windows.Forms.Label()
        Me.Panel123 = New System.Windows.Forms.Panel()
        Me.Panel122 = New System.Windows.Forms.Panel()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.Txt_gm0300 = New System.Windows.Forms.TextBox()
        Me.Txt_gm0301 = New System.Windows.Forms.TextBox()
        Me.Label158 = New System.Windows.Forms.Label()
        Me.Label159 = New System.Windows.Forms.Label()
        Me.Label160 = New System.Windows.Forms.Label()
        Me.Btn_gm0324 = New System.Windows.Forms.Button()
        Me.Panel117 = New System.Windows.Forms.Panel()
        Me.Btn_gm0327 = New System.Windows.Forms.Button()
        Me.Btn_gm0326 = New System.Windows.Forms.Button()
        Me.Chk_gm0302 = New System.Windows.Forms.CheckBox()
        Me.Btn_gm0325 = New System.Windows.Forms.Button()
        Me.Tab_P031 = New System.Windows.Forms.TabPage()
        Me.Bt_Help0301 = New System.Windows.Forms.Button()
        Me.Pic_gm0301 = New System.Windows.Forms.PictureBox()
        Me.Gpb_gm0303 = New System.Windows.Forms.GroupBox()
        Me.GridofHoroLen = New TALLALOR.AEC_GRID()
        Me.Btn_gm0304 = New System.Windows.Forms.Button()
        Me.Chk_gm0300 = New System.Windows.Forms.CheckBox()
        Me.Tab_P032 = New System.Windows.Forms.TabPage()
        Me.Chk_gm0304 = New System.Windows.Forms.CheckBox()
        Me.Pnl_gm0303 = New System.Windows.Forms.Panel()
        Me.Pic_gm0304 = New System.Windows.Forms.PictureBox()
        Me.Pnl_gm0302 = New System.Windows.Forms.Panel()
        Me.Pic_gm0302 = New System.Windows.Forms.PictureBox()
        Me.Pic_gm0303 = New System.Windows.Forms.PictureBox()
        Me.Gpb_gm0306 = New System.Windows.Forms.GroupBox()
        Me.GroupBox41 = New System.Windows.Forms.GroupBox()
        Me.Btn_gm0314 = New System.Windows.Forms.Button()
        Me.Btn_gm0317 = New System.Windows.Forms.Button()
        Me.Btn_gm0315 = New System.Windows.Forms.Button()
        Me.Btn_gm0316 = New System.Windows.Forms.Button()
        Me.Panel56 = New System.Windows.Forms.Panel()
        Me.Label165 = New System.Windows.Forms.Label()
        Me.Label166 = New System.Windows.Forms.Label()
        Me.Label168 = New System.Windows.Forms.Label()
        Me.Label169 = New System.Windows.Forms.Label()
        Me.Label170 = New System.Windows.Forms.Label()
        Me.Label172 = New System.Windows.Forms.Label()
        Me.Label174 = New System.Windows.Forms.Label()
        Me.Label175 = New System.Windows.Forms.Label()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.Label167 = New System.Windows.Forms.Label()
        Me.Label171 = New System.Windows.Forms.Label()
        Me.Label173 = New System.Windows.Forms.Label()
        Me.GridofSykPC = New TALLALOR.AEC_GRID()
        Me.Panel116 = New System.Windows.Forms.Panel()
        Me.Label523 = New System.Windows.Forms.Label()
        Me.Cmb_TK0301 = New TALLALOR.AEC_ComboBox()
        Me.Cmb_TK0300 = New TALLALOR.AEC_ComboBox()
        Me.GridofTKNum11 = New TALLALOR.AEC_GRID()
        Me.GridofHrSgn10 = New TALLALOR.AEC_GRID()
        Me.GridofTKNum10 = New TALLALOR.AEC_GRID()
        Me.Panel143 = New System.Windows.Forms.Panel()
        Me.Cmb_gm0301 = New System.Windows.Forms.ComboBox()
        Me.Btn_gm0310 = New System.Windows.Forms.Button()
        Me.Btn_gm0311 = New System.Windows.Forms.Button()
        Me.Btn_gm0312 = New System.Windows.Forms.Button()
        Me.Btn_gm0313 = New System.Windows.Forms.Button()
        Me.Gpb_gm0307 = New System.Windows.Forms.GroupBox()
        Me.Cmb_TK0302 = New TALLALOR.AEC_ComboBox()
        Me.GridofSdn_Hky10 = New TALLALOR.AEC_GRID()
        Me.Chk_gm0301 = New System.Windows.Forms.CheckBox()
        Me.Bt_Help0302 = New System.Windows.Forms.Button()
        Me.Gpb_gm0304 = New System.Windows.Forms.GroupBox()
        Me.Lbl_gm0306 = New System.Windows.Forms.Label()
        Me.Gpb_gm0305 = New System.Windows.Forms.GroupBox()
        Me.Label249 = New System.Windows.Forms.Label()
        Me.Txt_gm0322 = New System.Windows.Forms.TextBox()
        Me.Label250 = New System.Windows.Forms.Label()
        Me.Lbl_gm0305 = New System.Windows.Forms.Label()
        Me.Label225 = New System.Windows.Forms.Label()
        Me.Lbl_gm0304 = New System.Windows.Forms.Label()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.Lbl_gm0303 = New System.Windows.Forms.Label()
        Me.Label153 = New System.Windows.Forms.Label()
        Me.Lbl_gm0302 = New System.Windows.Forms.Label()
        Me.Label152 = New System.Windows.Forms.Label()
        Me.Label150 = New System.Windows.Forms.Label()
        Me.Label151 = New System.Windows.Forms.Label()
        Me.Txt_gm0320 = New System.Windows.Forms.TextBox()
        Me.Txt_gm0321 = New System.Windows.Forms.TextBox()
        Me.Label149 = New System.Windows.Forms.Label()
        Me.Label148 = New System.Windows.Forms.Label()
        Me.Label147 = New System.Windows.Forms.Label()
        Me.Label146 = New System.Windows.Forms.Label()
        Me.Label145 = New System.Windows.Forms.Label()
        Me.Txt_gm0319 = New System.Windows.Forms.TextBox()
        Me.Label144 = New System.Windows.Forms.Label()
        Me.Txt_gm0318 = New System.Windows.Forms.TextBox()
        Me.Txt_gm0317 = New System.Windows.Forms.TextBox()
        Me.Label143 = New System.Windows.Forms.Label()
        Me.Txt_gm0316 = New System.Windows.Forms.TextBox()
        Me.Txt_gm0315 = New System.Windows.Forms.TextBox()
        Me.Label142 = New System.Windows.Forms.Label()
        Me.Txt_gm0314 = New System.Windows.Forms.TextBox()
        Me.Txt_gm0313 = New System.Windows.Forms.TextBox()
        Me.Label141 = New System.Windows.Forms.Label()
        Me.Txt_gm0312 = New System.Windows.Forms.TextBox()
        Me.Label92 = New System.Windows.Forms.Label()
        Me.Label93 = New System.Windows.Forms.Label()
        Me.Txt_gm0311 = New System.Windows.Forms.TextBox()
        Me.Label102 = New System.Windows.Forms.Label()
        Me.Txt_gm0310 = New System.Windows.Forms.TextBox()
        Me.Tab_P033 = New System.Windows.Forms.TabPage()
        Me.Gpb_gm0316 = New System.Windows.Forms.GroupBox()
        Me.Label300 = New System.Windows.Forms.Label()
        Me.Txt_gm0348 = New System.Windows.Forms.TextBox()
        Me.Bt_Help0303 = New System.Windows.Forms.Button()
        Me.Gpb_gm0314 = New System.Windows.Forms.GroupBox()
        Me.Label248 = New System.Windows.Forms.Label()
        Me.Label186 = New System.Windows.Forms.Label()
        Me.Txt_gm0357 = New System.Windows.Forms.TextBox()
        Me.Txt_gm0356 = New System.Windows.Forms.TextBox()
        Me.Gpb_gm0311 = New System.Windows.Forms.GroupBox()
        Me.Gpb_gm0312 = New System.Windows.Forms.GroupBox()
        Me.Label48 = New System.Windows.Forms.Label()
        Me.Txt_gm0351 = New System.Windows.Forms.TextBox()
        Me.Label89 = New System.Windows.Forms.Label()
        Me.Label80 = New System.Windows.Forms.Label()
        Me.Txt_gm0352 = New System.Windows.Forms.TextBox()
        Me.Label79 = New System.Windows.Forms.Label()
        Me.Txt_gm0350 = New System.Windows.Forms.TextBox()
        Me.Gpb_gm0313 = New System.Windows.Forms.GroupBox()
        Me.Gpb_gm0317 = New System.Windows.Forms.GroupBox()
        Me.Opt_gm0303 = New System.Windows.Forms.RadioButton()
        Me.Opt_gm0302 = New System.Windows.Forms.RadioButton()
        Me.Label95 = New System.Windows.Forms.Label()
        Me.Txt_gm0360 = New System.Windows.Forms.TextBox()
        Me.Label57 = New System.Windows.Forms.Label()
        Me.Label61 = New System.Windows.Forms.Label()
        Me.Txt_gm0355 = New System.Windows.Forms.TextBox()
        Me.Label58 = New System.Windows.Forms.Label()
        Me.Label60 = New System.Windows.Forms.Label()
        Me.Txt_gm0354 = New System.Windows.Forms.TextBox()
        Me.Label94 = New System.Windows.Forms.Label()
        Me.Txt_gm0353 = New System.Windows.Forms.TextBox()
        Me.Gpb_gm0315 = New System.Windows.Forms.GroupBox()
        Me.Label81 = New System.Windows.Forms.Label()
        Me.Txt_gm0359 = New System.Windows.Forms.TextBox()
        Me.Label84 = New System.Windows.Forms.Label()
        Me.Txt_gm0358 = New System.Windows.Forms.TextBox()
        Me.Gpb_gm0308 = New System.Windows.Forms.GroupBox()
        Me.Pnl_gm0305 = New System.Windows.Forms.Panel()
        Me.Txt_gm0364 = New System.Windows.Forms.TextBox()
        Me.Txt_gm0365 = New System.Windows.Forms.TextBox()
        Me.Pnl_gm0304 = New System.Windows.Forms.Panel()
        Me.Cmb_gm0304 = New System.Windows.Forms.ComboBox()
        Me.Cmb_gm0305 = New System.Windows.Forms.ComboBox()
        Me.Lbl_gm0308 = New System.Windows.Forms.Label()
        Me.Chk_gm0305 = New System.Windows.Forms.CheckBox()
        Me.Chk_gm0303 = New System.Windows.Forms.CheckBox()
        Me.Btn_gm0305 = New System.Windows.Forms.Button()
        Me.Txt_gm0363 = New System.Windows.Forms.TextBox()
        Me.Txt_gm0362 = New System.Windows.Forms.TextBox()
        Me.Txt_gm0361 = New System.Windows.Forms.TextBox()
        Me.Txt_gm0336 = New System.Windows.Forms.TextBox()
        Me.Label535 = New System.Windows.Forms.Label()
        Me.Lbl_gm0309 = New System.Windows.Forms.Label()
        Me.Lbl_gm0307 = New System.Windows.Forms.Label()
        Me.Label78 = New System.Windows.Forms.Label()
        Me.Label75 = New System.Windows.Forms.Label()
        Me.Txt_gm0335 = New System.Windows.Forms.TextBox()
        Me.Label70 = New System.Windows.Forms.Label()
        Me.Label74 = New System.Windows.Forms.Label()
        Me.Label69 = New System.Windows.Forms.Label()
        Me.Label64 = New System.Windows.Forms.Label()
        Me.Txt_gm0333 = New System.Windows.Forms.TextBox()
        Me.Txt_gm0334 = New System.Windows.Forms.TextBox()
        Me.Txt_gm0332 = New System.Windows.Forms.TextBox()
        Me.Txt_gm0330 = New System.Windows.Forms.TextBox()
        Me.Txt_gm0328 = New System.Windows.Forms.TextBox()
        Me.Cmb_gm0303 = New System.Windows.Forms.ComboBox()
        Me.Txt_gm0326 = New System.Windows.Forms.TextBox()
        Me.Txt_gm0324 = New System.Windows.Forms.TextBox()
        Me.Label72 = New System.Windows.Forms.Label()
        Me.Txt_gm0331 = New System.Windows.Forms.TextBox()
        Me.Txt_gm0329 = New System.Windows.Forms.TextBox()
        Me.Label68 = New System.Windows.Forms.Label()
        Me.Label66 = New System.Windows.Forms.Label()
        Me.Label156 = New System.Windows.Forms.Label()
        Me.Txt_gm0327 = New System.Windows.Forms.TextBox()
        Me.Label157 = New System.Windows.Forms.Label()
        Me.Label73 = New System.Windows.Forms.Label()
        Me.Label71 = New System.Windows.Forms.Label()
        Me.Cmb_gm0302 = New System.Windows.Forms.ComboBox()
        Me.Txt_gm0325 = New System.Windows.Forms.TextBox()
        Me.Txt_gm0323 = New System.Windows.Forms.TextBox()
        Me.Label67 = New System.Windows.Forms.Label()
        Me.Label65 = New System.Windows.Forms.Label()
        Me.Label63 = New System.Windows.Forms.Label()
        Me.Gpb_gm0310 = New System.Windows.Forms.GroupBox()
        Me.Lbl_gm0310 = New System.Windows.Forms.Label()
        Me.Label82 = New System.Windows.Forms.Label()
        Me.Txt_gm0349 = New System.Windows.Forms.TextBox()
        Me.Gpb_gm0309 = New System.Windows.Forms.GroupBox()
        Me.Label90 = New System.Windows.Forms.Label()
        Me.Label91 = New System.Windows.Forms.Label()
        Me.Label97 = New System.Windows.Forms.Label()
        Me.Txt_gm0347 = New System.Windows.Forms.TextBox()
        Me.Txt_gm0345 = New System.Windows.Forms.TextBox()
        Me.Txt_gm0343 = New System.Windows.Forms.TextBox()
        Me.Txt_gm0341 = New System.Windows.Forms.TextBox()
        Me.Label85 = New System.Windows.Forms.Label()
        Me.Txt_gm0342 = New System.Windows.Forms.TextBox()
        Me.Label87 = New System.Windows.Forms.Label()
        Me.Label86 = New System.Windows.Forms.Label()
        Me.Txt_gm0346 = New System.Windows.Forms.TextBox()
        Me.Txt_gm0344 = New System.Windows.Forms.TextBox()
        Me.Label83 = New System.Windows.Forms.Label()
        Me.Txt_gm0340 = New System.Windows.Forms.TextBox()
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog()
        Me.ImageList4 = New System.Windows.Forms.ImageList(Me.components)
        Me.Tab_C003.SuspendLayout()
        Me.Tab_P030.SuspendLayout()
        Me.Gpb_gm0301.SuspendLayout()
        Me.Gpb_gm0302.SuspendLayout()
        CType(Me.GridofSdn_Hky11, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Gpb_gm0331.SuspendLayout()
        CType(Me.Pic_gm0300, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Gpb_gm0300.SuspendLayout()
        Me.Panel125.SuspendLayout()
        Me.Panel124.SuspendLayout()
        Me.Pnl_gm0300.SuspendLayout()
        CType(Me.GridofHoro0, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridofHoro1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Pnl_gm0301.SuspendLayout()
        CType(Me.GridofHoro2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridofHoro3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel123.SuspendLayout()
        Me.Panel122.SuspendLayout()
        Me.Panel117.SuspendLayout()
        Me.Tab_P031.SuspendLayout()
        CType(Me.Pic_gm0301, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Gpb_gm0303.SuspendLayout()
        CType(Me.GridofHoroLen, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Tab_P032.SuspendLayout()
        Me.Pnl_gm0303.SuspendLayout()
        CType(Me.Pic_gm0304, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Pnl_gm0302.SuspendLayout()
        CType(Me.Pic_gm0302, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pic_gm0303, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Gpb_gm0306.SuspendLayout()
        Me.GroupBox41.SuspendLayout()
        Me.Panel56.SuspendLayout()
        CType(Me.GridofSykPC, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel116.SuspendLayout()
        CType(Me.GridofTKNum11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridofHrSgn10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridofTKNum10, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel143.SuspendLayout()
        Me.Gpb_gm0307.SuspendLayout()
        CType(Me.GridofSdn_Hky10, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Gpb_gm0304.SuspendLayout()
        Me.Gpb_gm0305.SuspendLayout()
        Me.Tab_P033.SuspendLayout()
        Me.Gpb_gm0316.SuspendLayout()
        Me.Gpb_gm0314.SuspendLayout()
        Me.Gpb_gm0311.SuspendLayout()
        Me.Gpb_gm0312.SuspendLayout()
        Me.Gpb_gm0313.SuspendLayout()
        Me.Gpb_gm0317.SuspendLayout()
        Me.Gpb_gm0315.SuspendLayout()
        Me.Gpb_gm0308.SuspendLayout()
        Me.Pnl_gm0305.SuspendLayout()
        Me.Pnl_gm0304.SuspendLayout()
        Me.Gpb_gm0310.SuspendLayout()
        Me.Gpb_gm0309.SuspendLayout()
        Me.SuspendLayout()
        '
        'Tab_C003
        '
        Me.Tab_C003.Controls.Add(Me.Tab_P030)
        Me.Tab_C003.Controls.Add(Me.Tab_P031)
        Me.Tab_C003.Controls.Add(Me.Tab_P032)
        Me.Tab_C003.Controls.Add(Me.Tab_P033)
        Me.Tab_C003.ItemSize = New System.Drawing.Size(160, 24)
        Me.Tab_C003.Location = New System.Drawing.Point(61, 197)
        Me.Tab_C003.Margin = New System.Windows.Forms.Padding(4)
        Me.Tab_C003.Name = "Tab_C003"
        Me.Tab_C003.SelectedIndex = 0
        Me.Tab_C003.Size = New System.Drawing.Size(944, 566)
        Me.Tab_C003.SizeMode = System.Windows.Forms.TabSizeMode.Fixed
        Me.Tab_C003.TabIndex = 20
        '
        'Tab_P030
        '
        Me.Tab_P030.Controls.Add(Me.Gpb_gm0301)
        Me.Tab_P030.Controls.Add(Me.Gpb_gm0302)
        Me.Tab_P030.Controls.Add(Me.Bt_Help0300)
        Me.Tab_P030.Controls.Add(Me.Gpb_gm0331)
        Me.Tab_P030.Controls.Add(Me.Pic_gm0300)
        Me.Tab_P030.Controls.Add(Me.Gpb_gm0300)
        Me.Tab_P030.Location = New System.Drawing.Point(4, 28)
        Me.Tab_P030.Margin = New System.Windows.Forms.Padding(4)
        Me.Tab_P030.Name = "Tab_P030"
        Me.Tab_P030.Padding = New System.Windows.Forms.Padding(4)
        Me.Tab_P030.Size = New System.Drawing.Size(936, 534)
        Me.Tab_P030.TabIndex = 0
        Me.Tab_P030.Text = "ホロー桁（断面）"
        Me.Tab_P030.UseVisualStyleBackColor = True
        '
        'Gpb_gm0301
        '
        Me.Gpb_gm0301.Controls.Add(Me.Label54)
        Me.Gpb_gm0301.Controls.Add(Me.Label55)
        Me.Gpb_gm0301.Controls.Add(Me.Label161)
        Me.Gpb_gm0301.Controls.Add(Me.Label56)
        Me.Gpb_gm0301.Controls.Add(Me.Txt_gm0305)
        Me.Gpb_gm0301.Controls.Add(Me.Txt_gm0304)
        Me.Gpb_gm0301.Controls.Add(Me.Txt_gm0303)
        Me.Gpb_gm0301.Controls.Add(Me.Label51)
        Me.Gpb_gm0301.Controls.Add(Me.Txt_gm0302)
        Me.Gpb_gm0301.Controls.Add(Me.Label164)
        Me.Gpb_gm0301.Controls.Add(Me.Label53)
        Me.Gpb_gm0301.Location = New System.Drawing.Point(10, 426)
        Me.Gpb_gm0301.Margin = New System.Windows.Forms.Padding(4)
        Me.Gpb_gm0301.Name = "Gpb_gm0301"
        Me.Gpb_gm0301.Padding = New System.Windows.Forms.Padding(4)
        Me.Gpb_gm0301.Size = New System.Drawing.Size(235, 100)
        Me.Gpb_gm0301.TabIndex = 0
        Me.Gpb_gm0301.TabStop = False
        Me.Gpb_gm0301.Text = "単位体積重量"
        '
        'Label54
        '
        Me.Label54.AutoSize = True
        Me.Label54.Location = New System.Drawing.Point(150, 28)
        Me.Label54.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label54.Name = "Label54"
        Me.Label54.Size = New System.Drawing.Size(58, 15)
        Me.Label54.TabIndex = 0
        Me.Label54.Text = "(kN/m )"
        '
        'Label55
        '
        Me.Label55.AutoSize = True
        Me.Label55.Location = New System.Drawing.Point(150, 64)
        Me.Label55.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label55.Name = "Label55"
        Me.Label55.Size = New System.Drawing.Size(58, 15)
        Me.Label55.TabIndex = 1
        Me.Label55.Text = "(kN/m )"
        '
        'Label161
        '
        Me.Label161.Font = New System.Drawing.Font("MS UI Gothic", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label161.Location = New System.Drawing.Point(191, 24)
        Me.Label161.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label161.Name = "Label161"
        Me.Label161.Size = New System.Drawing.Size(8, 10)
        Me.Label161.TabIndex = 2
        Me.Label161.Text = "3"
        '
        'Label56
        '
        Me.Label56.AutoSize = True
        Me.Label56.Location = New System.Drawing.Point(16, 78)
        Me.Label56.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label56.Name = "Label56"
        Me.Label56.Size = New System.Drawing.Size(82, 15)
        Me.Label56.TabIndex = 3
        Me.Label56.Text = "ヤング係数"
        Me.Label56.Visible = False
        '
        'Txt_gm0305
        '
        Me.Txt_gm0305.Location = New System.Drawing.Point(150, 74)
        Me.Txt_gm0305.Margin = New System.Windows.Forms.Padding(4)
        Me.Txt_gm0305.Name = "Txt_gm0305"
        Me.Txt_gm0305.Size = New System.Drawing.Size(81, 22)
        Me.Txt_gm0305.TabIndex = 4
        Me.Txt_gm0305.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.Txt_gm0305.Visible = False
        '
        'Txt_gm0304
        '
        Me.Txt_gm0304.Location = New System.Drawing.Point(64, 60)
        Me.Txt_gm0304.Margin = New System.Windows.Forms.Padding(4)
        Me.Txt_gm0304.Name = "Txt_gm0304"
        Me.Txt_gm0304.Size = New System.Drawing.Size(81, 22)
        Me.Txt_gm0304.TabIndex = 5
        Me.Txt_gm0304.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Txt_gm0303
        '
        Me.Txt_gm0303.Location = New System.Drawing.Point(64, 74)
        Me.Txt_gm0303.Margin = New System.Windows.Forms.Padding(4)
        Me.Txt_gm0303.Name = "Txt_gm0303"
        Me.Txt_gm0303.Size = New System.Drawing.Size(81, 22)
        Me.Txt_gm0303.TabIndex = 6
        Me.Txt_gm0303.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.Txt_gm0303.Visible = False
        '
        'Label51
        '
        Me.Label51.AutoSize = True
        Me.Label51.Location = New System.Drawing.Point(16, 28)
        Me.Label51.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label51.Name = "Label51"
        Me.Label51.Size = New System.Drawing.Size(37, 15)
        Me.Label51.TabIndex = 7
        Me.Label51.Text = "主桁"
        '
        'Txt_gm0302
        '
        Me.Txt_gm0302.Location = New System.Drawing.Point(64, 24)
        Me.Txt_gm0302.Margin = New System.Windows.Forms.Padding(4)
        Me.Txt_gm0302.Name = "Txt_gm0302"
        Me.Txt_gm0302.Size = New System.Drawing.Size(81, 22)
        Me.Txt_gm0302.TabIndex = 8
        Me.Txt_gm0302.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label164
        '
        Me.Label164.Font = New System.Drawing.Font("MS UI Gothic", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label164.Location = New System.Drawing.Point(191, 60)
        Me.Label164.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label164.Name = "Label164"
        Me.Label164.Size = New System.Drawing.Size(8, 10)
        Me.Label164.TabIndex = 9
        Me.Label164.Text = "3"
        '
        'Label53
        '
        Me.Label53.AutoSize = True
        Me.Label53.Location = New System.Drawing.Point(16, 64)
        Me.Label53.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label53.Name = "Label53"
        Me.Label53.Size = New System.Drawing.Size(37, 15)
        Me.Label53.TabIndex = 10
        Me.Label53.Text = "桁間"
        '
        'Gpb_gm0302
        '
        Me.Gpb_gm0302.Controls.Add(Me.Cmb_TK0303)
        Me.Gpb_gm0302.Controls.Add(Me.GridofSdn_Hky11)
        Me.Gpb_gm0302.Location = New System.Drawing.Point(255, 426)
        Me.Gpb_gm0302.Margin = New System.Windows.Forms.Padding(4)
        Me.Gpb_gm0302.Name = "Gpb_gm0302"
        Me.Gpb_gm0302.Padding = New System.Windows.Forms.Padding(4)
        Me.Gpb_gm0302.Size = New System.Drawing.Size(225, 100)
        Me.Gpb_gm0302.TabIndex = 1
        Me.Gpb_gm0302.TabStop = False
        Me.Gpb_gm0302.Text = "せん断補強筋"
        '
        'Cmb_TK0303
        '
        Me.Cmb_TK0303.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.Cmb_TK0303.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Cmb_TK0303.FormattingEnabled = True
        Me.Cmb_TK0303.ItemHeight = 16
        Me.Cmb_TK0303.Location = New System.Drawing.Point(63, 41)
        Me.Cmb_TK0303.Margin = New System.Windows.Forms.Padding(4)
        Me.Cmb_TK0303.Name = "Cmb_TK0303"
        Me.Cmb_TK0303.Size = New System.Drawing.Size(80, 22)
        Me.Cmb_TK0303.TabIndex = 0
        '
        'GridofSdn_Hky11
        '
        Me.GridofSdn_Hky11.AEC_Cell_Col_Flg = True
        Me.GridofSdn_Hky11.AEC_Cell_EditFlg = True
        Me.GridofSdn_Hky11.AEC_Cell_MAX_Value = 0.0R
        Me.GridofSdn_Hky11.AEC_Cell_MIN_Value = 0.0R
        Me.GridofSdn_Hky11.AEC_CellBackColorNotEdit = System.Drawing.Color.LightGray
        Me.GridofSdn_Hky11.AEC_CellColorCheckOn = System.Drawing.Color.LightGreen
        Me.GridofSdn_Hky11.AEC_CellForeColorNotEdit = System.Drawing.Color.Black
        Me.GridofSdn_Hky11.AEC_CellPst_ReadOnlyFlg = False
        Me.GridofSdn_Hky11.AEC_EnterFlg = False
        Me.GridofSdn_Hky11.AEC_GridName = ""
        Me.GridofSdn_Hky11.AEC_Gyo_CFlg = False
        Me.GridofSdn_Hky11.AEC_Gyo_Nmax = 0
        Me.GridofSdn_Hky11.AEC_HelpMsgCtl = Nothing
        Me.GridofSdn_Hky11.AEC_HelpMsgFlag = False
        Me.GridofSdn_Hky11.Aec_Img_Click_Flg = True
        Me.GridofSdn_Hky11.AEC_Img_Enb_Change = 0
        Me.GridofSdn_Hky11.AEC_KeyCmdDelFlg = False
        Me.GridofSdn_Hky11.AEC_LeaveEv_Flg = 0
        Me.GridofSdn_Hky11.AEC_LineMenuFlag = False
        Me.GridofSdn_Hky11.AEC_LineNoFlag = False
        Me.GridofSdn_Hky11.AEC_ReadOnly_Flg = False
        Me.GridofSdn_Hky11.AEC_RowCount = 0
        Me.GridofSdn_Hky11.AEC_SelectCellColor_Flg = False
        Me.GridofSdn_Hky11.AEC_Txt_Enb_Change = 0
        Me.GridofSdn_Hky11.AllowUserToAddRows = False
        Me.GridofSdn_Hky11.AllowUserToDeleteRows = False
        Me.GridofSdn_Hky11.AllowUserToResizeColumns = False
        Me.GridofSdn_Hky11.AllowUserToResizeRows = False
        Me.GridofSdn_Hky11.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.GridofSdn_Hky11.ClipboardCopyMode = System.Windows.Forms.DataGridViewClipboardCopyMode.EnableWithoutHeaderText
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle1.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle1.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle1.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.GridofSdn_Hky11.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle1
        Me.GridofSdn_Hky11.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle2.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle2.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.Color.Navy
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.Color.White
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.GridofSdn_Hky11.DefaultCellStyle = DataGridViewCellStyle2
        Me.GridofSdn_Hky11.Location = New System.Drawing.Point(8, 22)
        Me.GridofSdn_Hky11.Margin = New System.Windows.Forms.Padding(4)
        Me.GridofSdn_Hky11.Name = "GridofSdn_Hky11"
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle3.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle3.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle3.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle3.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle3.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle3.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.GridofSdn_Hky11.RowHeadersDefaultCellStyle = DataGridViewCellStyle3
        Me.GridofSdn_Hky11.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.DisableResizing
        Me.GridofSdn_Hky11.RowTemplate.Height = 18
        Me.GridofSdn_Hky11.ShowCellToolTips = False
        Me.GridofSdn_Hky11.Size = New System.Drawing.Size(159, 64)
        Me.GridofSdn_Hky11.TabIndex = 1
        '
        'Bt_Help0300
        '
        Me.Bt_Help0300.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Bt_Help0300.Location = New System.Drawing.Point(863, 1)
        Me.Bt_Help0300.Margin = New System.Windows.Forms.Padding(4)
        Me.Bt_Help0300.Name = "Bt_Help0300"
        Me.Bt_Help0300.Size = New System.Drawing.Size(60, 22)
        Me.Bt_Help0300.TabIndex = 2
        Me.Bt_Help0300.Text = "ヘルプ"
        Me.Bt_Help0300.UseVisualStyleBackColor = True
        '
        'Gpb_gm0331
        '
        Me.Gpb_gm0331.Controls.Add(Me.Opt_gm0301)
        Me.Gpb_gm0331.Controls.Add(Me.Opt_gm0300)
        Me.Gpb_gm0331.Location = New System.Drawing.Point(492, 430)
        Me.Gpb_gm0331.Margin = New System.Windows.Forms.Padding(4)
        Me.Gpb_gm0331.Name = "Gpb_gm0331"
        Me.Gpb_gm0331.Padding = New System.Windows.Forms.Padding(4)
        Me.Gpb_gm0331.Size = New System.Drawing.Size(220, 60)
        Me.Gpb_gm0331.TabIndex = 3
        Me.Gpb_gm0331.TabStop = False
        Me.Gpb_gm0331.Text = "ホロー桁長の考え方"
        '
        'Opt_gm0301
        '
        Me.Opt_gm0301.Appearance = System.Windows.Forms.Appearance.Button
        Me.Opt_gm0301.Location = New System.Drawing.Point(110, 22)
        Me.Opt_gm0301.Margin = New System.Windows.Forms.Padding(4)
        Me.Opt_gm0301.Name = "Opt_gm0301"
        Me.Opt_gm0301.Size = New System.Drawing.Size(90, 24)
        Me.Opt_gm0301.TabIndex = 0
        Me.Opt_gm0301.TabStop = True
        Me.Opt_gm0301.Text = "桁長"
        Me.Opt_gm0301.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Opt_gm0301.UseVisualStyleBackColor = True
        '
        'Opt_gm0300
        '
        Me.Opt_gm0300.Appearance = System.Windows.Forms.Appearance.Button
        Me.Opt_gm0300.Location = New System.Drawing.Point(14, 22)
        Me.Opt_gm0300.Margin = New System.Windows.Forms.Padding(4)
        Me.Opt_gm0300.Name = "Opt_gm0300"
        Me.Opt_gm0300.Size = New System.Drawing.Size(90, 24)
        Me.Opt_gm0300.TabIndex = 1
        Me.Opt_gm0300.TabStop = True
        Me.Opt_gm0300.Text = "支間長"
        Me.Opt_gm0300.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Opt_gm0300.UseVisualStyleBackColor = True
        '
        'Pic_gm0300
        '
        Me.Pic_gm0300.BackColor = System.Drawing.Color.Black
        Me.Pic_gm0300.Location = New System.Drawing.Point(492, 30)
        Me.Pic_gm0300.Margin = New System.Windows.Forms.Padding(4)
        Me.Pic_gm0300.Name = "Pic_gm0300"
        Me.Pic_gm0300.Size = New System.Drawing.Size(430, 390)
        Me.Pic_gm0300.TabIndex = 4
        Me.Pic_gm0300.TabStop = False
        '
        'Gpb_gm0300
        '
        Me.Gpb_gm0300.Controls.Add(Me.Panel125)
        Me.Gpb_gm0300.Controls.Add(Me.Panel124)
        Me.Gpb_gm0300.Location = New System.Drawing.Point(10, 8)
        Me.Gpb_gm0300.Margin = New System.Windows.Forms.Padding(4)
        Me.Gpb_gm0300.Name = "Gpb_gm0300"
        Me.Gpb_gm0300.Padding = New System.Windows.Forms.Padding(4)
        Me.Gpb_gm0300.Size = New System.Drawing.Size(470, 412)
        Me.Gpb_gm0300.TabIndex = 5
        Me.Gpb_gm0300.TabStop = False
        Me.Gpb_gm0300.Text = "ホロー桁"
        '
        'Panel125
        '
        Me.Panel125.Controls.Add(Me.Label30)
        Me.Panel125.Controls.Add(Me.Cmb_gm0300)
        Me.Panel125.Controls.Add(Me.Btn_gm0300)
        Me.Panel125.Controls.Add(Me.Btn_gm0301)
        Me.Panel125.Controls.Add(Me.Btn_gm0323)
        Me.Panel125.Controls.Add(Me.Btn_gm0302)
        Me.Panel125.Controls.Add(Me.Btn_gm0322)
        Me.Panel125.Controls.Add(Me.Btn_gm0303)
        Me.Panel125.Controls.Add(Me.Btn_gm0321)
        Me.Panel125.Controls.Add(Me.Btn_gm0320)
        Me.Panel125.Location = New System.Drawing.Point(8, 20)
        Me.Panel125.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel125.Name = "Panel125"
        Me.Panel125.Size = New System.Drawing.Size(454, 64)
        Me.Panel125.TabIndex = 0
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.Location = New System.Drawing.Point(4, 8)
        Me.Label30.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(37, 15)
        Me.Label30.TabIndex = 0
        Me.Label30.Text = "規格"
        '
        'Cmb_gm0300
        '
        Me.Cmb_gm0300.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Cmb_gm0300.FormattingEnabled = True
        Me.Cmb_gm0300.Location = New System.Drawing.Point(48, 4)
        Me.Cmb_gm0300.Margin = New System.Windows.Forms.Padding(4)
        Me.Cmb_gm0300.Name = "Cmb_gm0300"
        Me.Cmb_gm0300.Size = New System.Drawing.Size(248, 23)
        Me.Cmb_gm0300.TabIndex = 1
        '
        'Btn_gm0300
        '
        Me.Btn_gm0300.Location = New System.Drawing.Point(48, 32)
        Me.Btn_gm0300.Margin = New System.Windows.Forms.Padding(4)
        Me.Btn_gm0300.Name = "Btn_gm0300"
        Me.Btn_gm0300.Size = New System.Drawing.Size(37, 28)
        Me.Btn_gm0300.TabIndex = 2
        Me.Btn_gm0300.Text = "<<"
        Me.Btn_gm0300.UseVisualStyleBackColor = True
        '
        'Btn_gm0301
        '
        Me.Btn_gm0301.Location = New System.Drawing.Point(85, 32)
        Me.Btn_gm0301.Margin = New System.Windows.Forms.Padding(4)
        Me.Btn_gm0301.Name = "Btn_gm0301"
        Me.Btn_gm0301.Size = New System.Drawing.Size(37, 28)
        Me.Btn_gm0301.TabIndex = 3
        Me.Btn_gm0301.Text = "<"
        Me.Btn_gm0301.UseVisualStyleBackColor = True
        '
        'Btn_gm0323
        '
        Me.Btn_gm0323.Location = New System.Drawing.Point(380, 32)
        Me.Btn_gm0323.Margin = New System.Windows.Forms.Padding(4)
        Me.Btn_gm0323.Name = "Btn_gm0323"
        Me.Btn_gm0323.Size = New System.Drawing.Size(70, 28)
        Me.Btn_gm0323.TabIndex = 4
        Me.Btn_gm0323.Text = "読込"
        Me.Btn_gm0323.UseVisualStyleBackColor = True
        '
        'Btn_gm0302
        '
        Me.Btn_gm0302.Location = New System.Drawing.Point(122, 32)
        Me.Btn_gm0302.Margin = New System.Windows.Forms.Padding(4)
        Me.Btn_gm0302.Name = "Btn_gm0302"
        Me.Btn_gm0302.Size = New System.Drawing.Size(37, 28)
        Me.Btn_gm0302.TabIndex = 5
        Me.Btn_gm0302.Text = ">"
        Me.Btn_gm0302.UseVisualStyleBackColor = True
        '
        'Btn_gm0322
        '
        Me.Btn_gm0322.Location = New System.Drawing.Point(306, 32)
        Me.Btn_gm0322.Margin = New System.Windows.Forms.Padding(4)
        Me.Btn_gm0322.Name = "Btn_gm0322"
        Me.Btn_gm0322.Size = New System.Drawing.Size(70, 28)
        Me.Btn_gm0322.TabIndex = 6
        Me.Btn_gm0322.Text = "削除"
        Me.Btn_gm0322.UseVisualStyleBackColor = True
        '
        'Btn_gm0303
        '
        Me.Btn_gm0303.Location = New System.Drawing.Point(159, 32)
        Me.Btn_gm0303.Margin = New System.Windows.Forms.Padding(4)
        Me.Btn_gm0303.Name = "Btn_gm0303"
        Me.Btn_gm0303.Size = New System.Drawing.Size(37, 28)
        Me.Btn_gm0303.TabIndex = 7
        Me.Btn_gm0303.Text = ">>"
        Me.Btn_gm0303.UseVisualStyleBackColor = True
        '
        'Btn_gm0321
        '
        Me.Btn_gm0321.Location = New System.Drawing.Point(380, 2)
        Me.Btn_gm0321.Margin = New System.Windows.Forms.Padding(4)
        Me.Btn_gm0321.Name = "Btn_gm0321"
        Me.Btn_gm0321.Size = New System.Drawing.Size(70, 28)
        Me.Btn_gm0321.TabIndex = 8
        Me.Btn_gm0321.Text = "編集"
        Me.Btn_gm0321.UseVisualStyleBackColor = True
        '
        'Btn_gm0320
        '
        Me.Btn_gm0320.Location = New System.Drawing.Point(306, 2)
        Me.Btn_gm0320.Margin = New System.Windows.Forms.Padding(4)
        Me.Btn_gm0320.Name = "Btn_gm0320"
        Me.Btn_gm0320.Size = New System.Drawing.Size(70, 28)
        Me.Btn_gm0320.TabIndex = 9
        Me.Btn_gm0320.Text = "追加"
        Me.Btn_gm0320.UseVisualStyleBackColor = True
        '
        'Panel124
        '
        Me.Panel124.Controls.Add(Me.Pnl_gm0300)
        Me.Panel124.Controls.Add(Me.Lbl_gm0301)
        Me.Panel124.Controls.Add(Me.Lbl_gm0300)
        Me.Panel124.Controls.Add(Me.Pnl_gm0301)
        Me.Panel124.Controls.Add(Me.Panel123)
        Me.Panel124.Controls.Add(Me.Panel122)
        Me.Panel124.Controls.Add(Me.Btn_gm0324)
        Me.Panel124.Controls.Add(Me.Panel117)
        Me.Panel124.Controls.Add(Me.Chk_gm0302)
        Me.Panel124.Controls.Add(Me.Btn_gm0325)
        Me.Panel124.Location = New System.Drawing.Point(8, 88)
        Me.Panel124.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel124.Name = "Panel124"
        Me.Panel124.Size = New System.Drawing.Size(454, 316)
        Me.Panel124.TabIndex = 1
        '
        'Pnl_gm0300
        '
        Me.Pnl_gm0300.Controls.Add(Me.Label32)
        Me.Pnl_gm0300.Controls.Add(Me.GridofHoro0)
        Me.Pnl_gm0300.Controls.Add(Me.GridofHoro1)
        Me.Pnl_gm0300.Controls.Add(Me.Label33)
        Me.Pnl_gm0300.Location = New System.Drawing.Point(4, 28)
        Me.Pnl_gm0300.Margin = New System.Windows.Forms.Padding(4)
        Me.Pnl_gm0300.Name = "Pnl_gm0300"
        Me.Pnl_gm0300.Size = New System.Drawing.Size(446, 186)
        Me.Pnl_gm0300.TabIndex = 0
        '
        'Label32
        '
        Me.Label32.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label32.Location = New System.Drawing.Point(0, 0)
        Me.Label32.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(183, 20)
        Me.Label32.TabIndex = 0
        Me.Label32.Text = "コンクリート断面"
        Me.Label32.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'GridofHoro0
        '
        Me.GridofHoro0.AEC_Cell_Col_Flg = True
        Me.GridofHoro0.AEC_Cell_EditFlg = True
        Me.GridofHoro0.AEC_Cell_MAX_Value = 0.0R
        Me.GridofHoro0.AEC_Cell_MIN_Value = 0.0R
        Me.GridofHoro0.AEC_CellBackColorNotEdit = System.Drawing.Color.LightGray
        Me.GridofHoro0.AEC_CellColorCheckOn = System.Drawing.Color.LightGreen
        Me.GridofHoro0.AEC_CellForeColorNotEdit = System.Drawing.Color.Black
        Me.GridofHoro0.AEC_CellPst_ReadOnlyFlg = False
        Me.GridofHoro0.AEC_EnterFlg = False
        Me.GridofHoro0.AEC_GridName = ""
        Me.GridofHoro0.AEC_Gyo_CFlg = False
        Me.GridofHoro0.AEC_Gyo_Nmax = 0
        Me.GridofHoro0.AEC_HelpMsgCtl = Nothing
        Me.GridofHoro0.AEC_HelpMsgFlag = False
        Me.GridofHoro0.Aec_Img_Click_Flg = True
        Me.GridofHoro0.AEC_Img_Enb_Change = 0
        Me.GridofHoro0.AEC_KeyCmdDelFlg = False
        Me.GridofHoro0.AEC_LeaveEv_Flg = 0
        Me.GridofHoro0.AEC_LineMenuFlag = False
        Me.GridofHoro0.AEC_LineNoFlag = False
        Me.GridofHoro0.AEC_ReadOnly_Flg = False
        Me.GridofHoro0.AEC_RowCount = 0
        Me.GridofHoro0.AEC_SelectCellColor_Flg = False
        Me.GridofHoro0.AEC_Txt_Enb_Change = 0
        Me.GridofHoro0.AllowUserToAddRows = False
        Me.GridofHoro0.AllowUserToDeleteRows = False
        Me.GridofHoro0.AllowUserToResizeColumns = False
        Me.GridofHoro0.AllowUserToResizeRows = False
        Me.GridofHoro0.ClipboardCopyMode = System.Windows.Forms.DataGridViewClipboardCopyMode.EnableWithoutHeaderText
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle4.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle4.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle4.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle4.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle4.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle4.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.GridofHoro0.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle4
        Me.GridofHoro0.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle5.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle5.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle5.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle5.SelectionBackColor = System.Drawing.Color.Navy
        DataGridViewCellStyle5.SelectionForeColor = System.Drawing.Color.White
        DataGridViewCellStyle5.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.GridofHoro0.DefaultCellStyle = DataGridViewCellStyle5
        Me.GridofHoro0.Location = New System.Drawing.Point(0, 20)
        Me.GridofHoro0.Margin = New System.Windows.Forms.Padding(4)
        Me.GridofHoro0.Name = "GridofHoro0"
        DataGridViewCellStyle6.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle6.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle6.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle6.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle6.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle6.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle6.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.GridofHoro0.RowHeadersDefaultCellStyle = DataGridViewCellStyle6
        Me.GridofHoro0.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.DisableResizing
        Me.GridofHoro0.RowTemplate.Height = 18
        Me.GridofHoro0.ShowCellToolTips = False
        Me.GridofHoro0.Size = New System.Drawing.Size(183, 161)
        Me.GridofHoro0.TabIndex = 1
        '
        'GridofHoro1
        '
        Me.GridofHoro1.AEC_Cell_Col_Flg = True
        Me.GridofHoro1.AEC_Cell_EditFlg = True
        Me.GridofHoro1.AEC_Cell_MAX_Value = 0.0R
        Me.GridofHoro1.AEC_Cell_MIN_Value = 0.0R
        Me.GridofHoro1.AEC_CellBackColorNotEdit = System.Drawing.Color.LightGray
        Me.GridofHoro1.AEC_CellColorCheckOn = System.Drawing.Color.LightGreen
        Me.GridofHoro1.AEC_CellForeColorNotEdit = System.Drawing.Color.Black
        Me.GridofHoro1.AEC_CellPst_ReadOnlyFlg = False
        Me.GridofHoro1.AEC_EnterFlg = False
        Me.GridofHoro1.AEC_GridName = ""
        Me.GridofHoro1.AEC_Gyo_CFlg = False
        Me.GridofHoro1.AEC_Gyo_Nmax = 0
        Me.GridofHoro1.AEC_HelpMsgCtl = Nothing
        Me.GridofHoro1.AEC_HelpMsgFlag = False
        Me.GridofHoro1.Aec_Img_Click_Flg = True
        Me.GridofHoro1.AEC_Img_Enb_Change = 0
        Me.GridofHoro1.AEC_KeyCmdDelFlg = False
        Me.GridofHoro1.AEC_LeaveEv_Flg = 0
        Me.GridofHoro1.AEC_LineMenuFlag = False
        Me.GridofHoro1.AEC_LineNoFlag = False
        Me.GridofHoro1.AEC_ReadOnly_Flg = False
        Me.GridofHoro1.AEC_RowCount = 0
        Me.GridofHoro1.AEC_SelectCellColor_Flg = False
        Me.GridofHoro1.AEC_Txt_Enb_Change = 0
        Me.GridofHoro1.AllowUserToAddRows = False
        Me.GridofHoro1.AllowUserToDeleteRows = False
        Me.GridofHoro1.AllowUserToResizeColumns = False
        Me.GridofHoro1.AllowUserToResizeRows = False
        Me.GridofHoro1.ClipboardCopyMode = System.Windows.Forms.DataGridViewClipboardCopyMode.EnableWithoutHeaderText
        DataGridViewCellStyle7.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle7.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle7.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle7.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle7.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle7.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle7.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.GridofHoro1.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle7
        Me.GridofHoro1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        DataGridViewCellStyle8.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle8.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle8.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle8.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle8.SelectionBackColor = System.Drawing.Color.Navy
        DataGridViewCellStyle8.SelectionForeColor = System.Drawing.Color.White
        DataGridViewCellStyle8.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.GridofHoro1.DefaultCellStyle = DataGridViewCellStyle8
        Me.GridofHoro1.Location = New System.Drawing.Point(200, 20)
        Me.GridofHoro1.Margin = New System.Windows.Forms.Padding(4)
        Me.GridofHoro1.Name = "GridofHoro1"
        DataGridViewCellStyle9.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle9.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle9.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle9.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle9.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle9.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle9.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.GridofHoro1.RowHeadersDefaultCellStyle = DataGridViewCellStyle9
        Me.GridofHoro1.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.DisableResizing
        Me.GridofHoro1.RowTemplate.Height = 18
        Me.GridofHoro1.ShowCellToolTips = False
        Me.GridofHoro1.Size = New System.Drawing.Size(183, 161)
        Me.GridofHoro1.TabIndex = 2
        '
        'Label33
        '
        Me.Label33.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label33.Location = New System.Drawing.Point(200, 0)
        Me.Label33.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(183, 20)
        Me.Label33.TabIndex = 3
        Me.Label33.Text = "換算断面"
        Me.Label33.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lbl_gm0301
        '
        Me.Lbl_gm0301.Location = New System.Drawing.Point(4, 4)
        Me.Lbl_gm0301.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Lbl_gm0301.Name = "Lbl_gm0301"
        Me.Lbl_gm0301.Size = New System.Drawing.Size(200, 20)
        Me.Lbl_gm0301.TabIndex = 1
        Me.Lbl_gm0301.Text = "支点部の断面性能"
        Me.Lbl_gm0301.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Lbl_gm0300
        '
        Me.Lbl_gm0300.Location = New System.Drawing.Point(4, 4)
        Me.Lbl_gm0300.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Lbl_gm0300.Name = "Lbl_gm0300"
        Me.Lbl_gm0300.Size = New System.Drawing.Size(200, 20)
        Me.Lbl_gm0300.TabIndex = 2
        Me.Lbl_gm0300.Text = "支間部の断面性能"
        Me.Lbl_gm0300.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Pnl_gm0301
        '
        Me.Pnl_gm0301.Controls.Add(Me.Label465)
        Me.Pnl_gm0301.Controls.Add(Me.GridofHoro2)
        Me.Pnl_gm0301.Controls.Add(Me.GridofHoro3)
        Me.Pnl_gm0301.Controls.Add(Me.Label466)
        Me.Pnl_gm0301.Location = New System.Drawing.Point(4, 28)
        Me.Pnl_gm0301.Margin = New System.Windows.Forms.Padding(4)
        Me.Pnl_gm0301.Name = "Pnl_gm0301"
        Me.Pnl_gm0301.Size = New System.Drawing.Size(446, 186)
        Me.Pnl_gm0301.TabIndex = 3
        '
        'Label465
        '
        Me.Label465.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label465.Location = New System.Drawing.Point(0, 0)
        Me.Label465.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label465.Name = "Label465"
        Me.Label465.Size = New System.Drawing.Size(183, 20)
        Me.Label465.TabIndex = 0
        Me.Label465.Text = "コンクリート断面"
        Me.Label465.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'GridofHoro2
        '
        Me.GridofHoro2.AEC_Cell_Col_Flg = True
        Me.GridofHoro2.AEC_Cell_EditFlg = True
        Me.GridofHoro2.AEC_Cell_MAX_Value = 0.0R
        Me.GridofHoro2.AEC_Cell_MIN_Value = 0.0R
        Me.GridofHoro2.AEC_CellBackColorNotEdit = System.Drawing.Color.LightGray
        Me.GridofHoro2.AEC_CellColorCheckOn = System.Drawing.Color.LightGreen
        Me.GridofHoro2.AEC_CellForeColorNotEdit = System.Drawing.Color.Black
        Me.GridofHoro2.AEC_CellPst_ReadOnlyFlg = False
        Me.GridofHoro2.AEC_EnterFlg = False
        Me.GridofHoro2.AEC_GridName = ""
        Me.GridofHoro2.AEC_Gyo_CFlg = False
        Me.GridofHoro2.AEC_Gyo_Nmax = 0
        Me.GridofHoro2.AEC_HelpMsgCtl = Nothing
        Me.GridofHoro2.AEC_HelpMsgFlag = False
        Me.GridofHoro2.Aec_Img_Click_Flg = True
        Me.GridofHoro2.AEC_Img_Enb_Change = 0
        Me.GridofHoro2.AEC_KeyCmdDelFlg = False
        Me.GridofHoro2.AEC_LeaveEv_Flg = 0
        Me.GridofHoro2.AEC_LineMenuFlag = False
        Me.GridofHoro2.AEC_LineNoFlag = False
        Me.GridofHoro2.AEC_ReadOnly_Flg = False
        Me.GridofHoro2.AEC_RowCount = 0
        Me.GridofHoro2.AEC_SelectCellColor_Flg = False
        Me.GridofHoro2.AEC_Txt_Enb_Change = 0
        Me.GridofHoro2.AllowUserToAddRows = False
        Me.GridofHoro2.AllowUserToDeleteRows = False
        Me.GridofHoro2.AllowUserToResizeColumns = False
        Me.GridofHoro2.AllowUserToResizeRows = False
        Me.GridofHoro2.ClipboardCopyMode = System.Windows.Forms.DataGridViewClipboardCopyMode.EnableWithoutHeaderText
        DataGridViewCellStyle10.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle10.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle10.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle10.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle10.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle10.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle10.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.GridofHoro2.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle10
        Me.GridofHoro2.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        DataGridViewCellStyle11.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle11.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle11.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle11.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle11.SelectionBackColor = System.Drawing.Color.Navy
        DataGridViewCellStyle11.SelectionForeColor = System.Drawing.Color.White
        DataGridViewCellStyle11.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.GridofHoro2.DefaultCellStyle = DataGridViewCellStyle11
        Me.GridofHoro2.Location = New System.Drawing.Point(0, 20)
        Me.GridofHoro2.Margin = New System.Windows.Forms.Padding(4)
        Me.GridofHoro2.Name = "GridofHoro2"
        DataGridViewCellStyle12.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle12.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle12.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle12.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle12.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle12.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle12.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.GridofHoro2.RowHeadersDefaultCellStyle = DataGridViewCellStyle12
        Me.GridofHoro2.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.DisableResizing
        Me.GridofHoro2.RowTemplate.Height = 18
        Me.GridofHoro2.ShowCellToolTips = False
        Me.GridofHoro2.Size = New System.Drawing.Size(183, 161)
        Me.GridofHoro2.TabIndex = 1
        '
        'GridofHoro3
        '
        Me.GridofHoro3.AEC_Cell_Col_Flg = True
        Me.GridofHoro3.AEC_Cell_EditFlg = True
        Me.GridofHoro3.AEC_Cell_MAX_Value = 0.0R
        Me.GridofHoro3.AEC_Cell_MIN_Value = 0.0R
        Me.GridofHoro3.AEC_CellBackColorNotEdit = System.Drawing.Color.LightGray
        Me.GridofHoro3.AEC_CellColorCheckOn = System.Drawing.Color.LightGreen
        Me.GridofHoro3.AEC_CellForeColorNotEdit = System.Drawing.Color.Black
        Me.GridofHoro3.AEC_CellPst_ReadOnlyFlg = False
        Me.GridofHoro3.AEC_EnterFlg = False
        Me.GridofHoro3.AEC_GridName = ""
        Me.GridofHoro3.AEC_Gyo_CFlg = False
        Me.GridofHoro3.AEC_Gyo_Nmax = 0
        Me.GridofHoro3.AEC_HelpMsgCtl = Nothing
        Me.GridofHoro3.AEC_HelpMsgFlag = False
        Me.GridofHoro3.Aec_Img_Click_Flg = True
        Me.GridofHoro3.AEC_Img_Enb_Change = 0
        Me.GridofHoro3.AEC_KeyCmdDelFlg = False
        Me.GridofHoro3.AEC_LeaveEv_Flg = 0
        Me.GridofHoro3.AEC_LineMenuFlag = False
        Me.GridofHoro3.AEC_LineNoFlag = False
        Me.GridofHoro3.AEC_ReadOnly_Flg = False
        Me.GridofHoro3.AEC_RowCount = 0
        Me.GridofHoro3.AEC_SelectCellColor_Flg = False
        Me.GridofHoro3.AEC_Txt_Enb_Change = 0
        Me.GridofHoro3.AllowUserToAddRows = False
        Me.GridofHoro3.AllowUserToDeleteRows = False
        Me.GridofHoro3.AllowUserToResizeColumns = False
        Me.GridofHoro3.AllowUserToResizeRows = False
        Me.GridofHoro3.ClipboardCopyMode = System.Windows.Forms.DataGridViewClipboardCopyMode.EnableWithoutHeaderText
        DataGridViewCellStyle13.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle13.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle13.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle13.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle13.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle13.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle13.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.GridofHoro3.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle13
        Me.GridofHoro3.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        DataGridViewCellStyle14.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle14.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle14.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle14.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle14.SelectionBackColor = System.Drawing.Color.Navy
        DataGridViewCellStyle14.SelectionForeColor = System.Drawing.Color.White
        DataGridViewCellStyle14.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.GridofHoro3.DefaultCellStyle = DataGridViewCellStyle14
        Me.GridofHoro3.Location = New System.Drawing.Point(200, 20)
        Me.GridofHoro3.Margin = New System.Windows.Forms.Padding(4)
        Me.GridofHoro3.Name = "GridofHoro3"
        DataGridViewCellStyle15.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle15.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle15.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle15.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle15.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle15.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle15.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.GridofHoro3.RowHeadersDefaultCellStyle = DataGridViewCellStyle15
        Me.GridofHoro3.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.DisableResizing
        Me.GridofHoro3.RowTemplate.Height = 18
        Me.GridofHoro3.ShowCellToolTips = False
        Me.GridofHoro3.Size = New System.Drawing.Size(183, 161)
        Me.GridofHoro3.TabIndex = 2
        '
        'Label466
        '
        Me.Label466.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label466.Location = New System.Drawing.Point(200, 0)
        Me.Label466.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label466.Name = "Label466"
        Me.Label466.Size = New System.Drawing.Size(183, 20)
        Me.Label466.TabIndex = 3
        Me.Label466.Text = "換算断面"
        Me.Label466.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel123
        '
        Me.Panel123.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel123.Location = New System.Drawing.Point(4, 218)
        Me.Panel123.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel123.Name = "Panel123"
        Me.Panel123.Size = New System.Drawing.Size(446, 2)
        Me.Panel123.TabIndex = 4
        '
        'Panel122
        '
        Me.Panel122.Controls.Add(Me.Label31)
        Me.Panel122.Controls.Add(Me.Txt_gm0300)
        Me.Panel122.Controls.Add(Me.Txt_gm0301)
        Me.Panel122.Controls.Add(Me.Label158)
        Me.Panel122.Controls.Add(Me.Label159)
        Me.Panel122.Controls.Add(Me.Label160)
        Me.Panel122.Location = New System.Drawing.Point(4, 226)
        Me.Panel122.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel122.Name = "Panel122"
        Me.Panel122.Size = New System.Drawing.Size(250, 58)
        Me.Panel122.TabIndex = 5
        '
        'Label31
        '
        Me.Label31.AutoSize = True
        Me.Label31.Location = New System.Drawing.Point(4, 6)
        Me.Label31.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(97, 15)
        Me.Label31.TabIndex = 0
        Me.Label31.Text = "ホロー桁本数"
        '
        'Txt_gm0300
        '
        Me.Txt_gm0300.Location = New System.Drawing.Point(120, 2)
        Me.Txt_gm0300.Margin = New System.Windows.Forms.Padding(4)
        Me.Txt_gm0300.Name = "Txt_gm0300"
        Me.Txt_gm0300.Size = New System.Drawing.Size(81, 22)
        Me.Txt_gm0300.TabIndex = 1
        Me.Txt_gm0300.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Txt_gm0301
        '
        Me.Txt_gm0301.Location = New System.Drawing.Point(120, 30)
        Me.Txt_gm0301.Margin = New System.Windows.Forms.Padding(4)
        Me.Txt_gm0301.Name = "Txt_gm0301"
        Me.Txt_gm0301.Size = New System.Drawing.Size(81, 22)
        Me.Txt_gm0301.TabIndex = 2
        Me.Txt_gm0301.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label158
        '
        Me.Label158.AutoSize = True
        Me.Label158.Location = New System.Drawing.Point(205, 6)
        Me.Label158.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label158.Name = "Label158"
        Me.Label158.Size = New System.Drawing.Size(36, 15)
        Me.Label158.TabIndex = 3
        Me.Label158.Text = "(本)"
        '
        'Label159
        '
        Me.Label159.AutoSize = True
        Me.Label159.Location = New System.Drawing.Point(4, 34)
        Me.Label159.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label159.Name = "Label159"
        Me.Label159.Size = New System.Drawing.Size(112, 15)
        Me.Label159.TabIndex = 4
        Me.Label159.Text = "連結部の割増厚"
        '
        'Label160
        '
        Me.Label160.AutoSize = True
        Me.Label160.Location = New System.Drawing.Point(205, 34)
        Me.Label160.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label160.Name = "Label160"
        Me.Label160.Size = New System.Drawing.Size(28, 15)
        Me.Label160.TabIndex = 5
        Me.Label160.Text = "(m)"
        '
        'Btn_gm0324
        '
        Me.Btn_gm0324.Location = New System.Drawing.Point(262, 252)
        Me.Btn_gm0324.Margin = New System.Windows.Forms.Padding(4)
        Me.Btn_gm0324.Name = "Btn_gm0324"
        Me.Btn_gm0324.Size = New System.Drawing.Size(185, 28)
        Me.Btn_gm0324.TabIndex = 6
        Me.Btn_gm0324.Text = "支点中空部編集"
        Me.Btn_gm0324.UseVisualStyleBackColor = True
        '
        'Panel117
        '
        Me.Panel117.Controls.Add(Me.Btn_gm0327)
        Me.Panel117.Controls.Add(Me.Btn_gm0326)
        Me.Panel117.Location = New System.Drawing.Point(214, 0)
        Me.Panel117.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel117.Name = "Panel117"
        Me.Panel117.Size = New System.Drawing.Size(76, 28)
        Me.Panel117.TabIndex = 7
        '
        'Btn_gm0327
        '
        Me.Btn_gm0327.Location = New System.Drawing.Point(38, 0)
        Me.Btn_gm0327.Margin = New System.Windows.Forms.Padding(4)
        Me.Btn_gm0327.Name = "Btn_gm0327"
        Me.Btn_gm0327.Size = New System.Drawing.Size(37, 27)
        Me.Btn_gm0327.TabIndex = 0
        Me.Btn_gm0327.Text = ">"
        Me.Btn_gm0327.UseVisualStyleBackColor = True
        '
        'Btn_gm0326
        '
        Me.Btn_gm0326.Location = New System.Drawing.Point(0, 0)
        Me.Btn_gm0326.Margin = New System.Windows.Forms.Padding(4)
        Me.Btn_gm0326.Name = "Btn_gm0326"
        Me.Btn_gm0326.Size = New System.Drawing.Size(37, 27)
        Me.Btn_gm0326.TabIndex = 1
        Me.Btn_gm0326.Text = "<"
        Me.Btn_gm0326.UseVisualStyleBackColor = True
        '
        'Chk_gm0302
        '
        Me.Chk_gm0302.AutoSize = True
        Me.Chk_gm0302.Location = New System.Drawing.Point(262, 228)
        Me.Chk_gm0302.Margin = New System.Windows.Forms.Padding(4)
        Me.Chk_gm0302.Name = "Chk_gm0302"
        Me.Chk_gm0302.Size = New System.Drawing.Size(186, 19)
        Me.Chk_gm0302.TabIndex = 8
        Me.Chk_gm0302.Text = "支点部の中空部形状を変更"
        Me.Chk_gm0302.UseVisualStyleBackColor = True
        '
        'Btn_gm0325
        '
        Me.Btn_gm0325.Location = New System.Drawing.Point(262, 284)
        Me.Btn_gm0325.Margin = New System.Windows.Forms.Padding(4)
        Me.Btn_gm0325.Name = "Btn_gm0325"
        Me.Btn_gm0325.Size = New System.Drawing.Size(185, 28)
        Me.Btn_gm0325.TabIndex = 9
        Me.Btn_gm0325.Text = "ボンドレス区間"
        Me.Btn_gm0325.UseVisualStyleBackColor = True
        '
        'Tab_P031
        '
        Me.Tab_P031.Controls.Add(Me.Bt_Help0301)
        Me.Tab_P031.Controls.Add(Me.Pic_gm0301)
        Me.Tab_P031.Controls.Add(Me.Gpb_gm0303)
        Me.Tab_P031.Location = New System.Drawing.Point(4, 28)
        Me.Tab_P031.Margin = New System.Windows.Forms.Padding(4)
        Me.Tab_P031.Name = "Tab_P031"
        Me.Tab_P031.Padding = New System.Windows.Forms.Padding(4)
        Me.Tab_P031.Size = New System.Drawing.Size(936, 534)
        Me.Tab_P031.TabIndex = 1
        Me.Tab_P031.Text = "ホロー桁（桁長）"
        Me.Tab_P031.UseVisualStyleBackColor = True
        '
        'Bt_Help0301
        '
        Me.Bt_Help0301.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Bt_Help0301.Location = New System.Drawing.Point(863, 1)
        Me.Bt_Help0301.Margin = New System.Windows.Forms.Padding(4)
        Me.Bt_Help0301.Name = "Bt_Help0301"
        Me.Bt_Help0301.Size = New System.Drawing.Size(60, 22)
        Me.Bt_Help0301.TabIndex = 0
        Me.Bt_Help0301.Text = "ヘルプ"
        Me.Bt_Help0301.UseVisualStyleBackColor = True
        '
        'Pic_gm0301
        '
        Me.Pic_gm0301.BackColor = System.Drawing.Color.Black
        Me.Pic_gm0301.Location = New System.Drawing.Point(10, 28)
        Me.Pic_gm0301.Margin = New System.Windows.Forms.Padding(4)
        Me.Pic_gm0301.Name = "Pic_gm0301"
        Me.Pic_gm0301.Size = New System.Drawing.Size(915, 250)
        Me.Pic_gm0301.TabIndex = 1
        Me.Pic_gm0301.TabStop = False
        '
        'Gpb_gm0303
        '
        Me.Gpb_gm0303.Controls.Add(Me.GridofHoroLen)
        Me.Gpb_gm0303.Controls.Add(Me.Btn_gm0304)
        Me.Gpb_gm0303.Controls.Add(Me.Chk_gm0300)
        Me.Gpb_gm0303.Location = New System.Drawing.Point(10, 284)
        Me.Gpb_gm0303.Margin = New System.Windows.Forms.Padding(4)
        Me.Gpb_gm0303.Name = "Gpb_gm0303"
        Me.Gpb_gm0303.Padding = New System.Windows.Forms.Padding(4)
        Me.Gpb_gm0303.Size = New System.Drawing.Size(915, 244)
        Me.Gpb_gm0303.TabIndex = 2
        Me.Gpb_gm0303.TabStop = False
        Me.Gpb_gm0303.Text = "桁長"
        '
        'GridofHoroLen
        '
        Me.GridofHoroLen.AEC_Cell_Col_Flg = True
        Me.GridofHoroLen.AEC_Cell_EditFlg = True
        Me.GridofHoroLen.AEC_Cell_MAX_Value = 0.0R
        Me.GridofHoroLen.AEC_Cell_MIN_Value = 0.0R
        Me.GridofHoroLen.AEC_CellBackColorNotEdit = System.Drawing.Color.LightGray
        Me.GridofHoroLen.AEC_CellColorCheckOn = System.Drawing.Color.LightGreen
        Me.GridofHoroLen.AEC_CellForeColorNotEdit = System.Drawing.Color.Black
        Me.GridofHoroLen.AEC_CellPst_ReadOnlyFlg = False
        Me.GridofHoroLen.AEC_EnterFlg = False
        Me.GridofHoroLen.AEC_GridName = ""
        Me.GridofHoroLen.AEC_Gyo_CFlg = False
        Me.GridofHoroLen.AEC_Gyo_Nmax = 0
        Me.GridofHoroLen.AEC_HelpMsgCtl = Nothing
        Me.GridofHoroLen.AEC_HelpMsgFlag = False
        Me.GridofHoroLen.Aec_Img_Click_Flg = True
        Me.GridofHoroLen.AEC_Img_Enb_Change = 0
        Me.GridofHoroLen.AEC_KeyCmdDelFlg = False
        Me.GridofHoroLen.AEC_LeaveEv_Flg = 0
        Me.GridofHoroLen.AEC_LineMenuFlag = False
        Me.GridofHoroLen.AEC_LineNoFlag = False
        Me.GridofHoroLen.AEC_ReadOnly_Flg = False
        Me.GridofHoroLen.AEC_RowCount = 0
        Me.GridofHoroLen.AEC_SelectCellColor_Flg = False
        Me.GridofHoroLen.AEC_Txt_Enb_Change = 0
        Me.GridofHoroLen.AllowUserToAddRows = False
        Me.GridofHoroLen.AllowUserToDeleteRows = False
        Me.GridofHoroLen.AllowUserToResizeColumns = False
        Me.GridofHoroLen.AllowUserToResizeRows = False
        Me.GridofHoroLen.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.GridofHoroLen.ClipboardCopyMode = System.Windows.Forms.DataGridViewClipboardCopyMode.EnableWithoutHeaderText
        DataGridViewCellStyle16.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle16.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle16.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle16.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle16.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle16.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle16.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.GridofHoroLen.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle16
        Me.GridofHoroLen.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        DataGridViewCellStyle17.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle17.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle17.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle17.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle17.SelectionBackColor = System.Drawing.Color.Navy
        DataGridViewCellStyle17.SelectionForeColor = System.Drawing.Color.White
        DataGridViewCellStyle17.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.GridofHoroLen.DefaultCellStyle = DataGridViewCellStyle17
        Me.GridofHoroLen.Location = New System.Drawing.Point(4, 20)
        Me.GridofHoroLen.Margin = New System.Windows.Forms.Padding(4)
        Me.GridofHoroLen.Name = "GridofHoroLen"
        DataGridViewCellStyle18.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle18.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle18.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle18.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle18.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle18.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle18.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.GridofHoroLen.RowHeadersDefaultCellStyle = DataGridViewCellStyle18
        Me.GridofHoroLen.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.DisableResizing
        Me.GridofHoroLen.RowTemplate.Height = 18
        Me.GridofHoroLen.ShowCellToolTips = False
        Me.GridofHoroLen.Size = New System.Drawing.Size(777, 185)
        Me.GridofHoroLen.TabIndex = 0
        '
        'Btn_gm0304
        '
        Me.Btn_gm0304.Location = New System.Drawing.Point(745, 206)
        Me.Btn_gm0304.Margin = New System.Windows.Forms.Padding(4)
        Me.Btn_gm0304.Name = "Btn_gm0304"
        Me.Btn_gm0304.Size = New System.Drawing.Size(160, 30)
        Me.Btn_gm0304.TabIndex = 1
        Me.Btn_gm0304.Text = "隣径間反力の設定"
        Me.Btn_gm0304.UseVisualStyleBackColor = True
        '
        'Chk_gm0300
        '
        Me.Chk_gm0300.AutoSize = True
        Me.Chk_gm0300.Location = New System.Drawing.Point(10, 212)
        Me.Chk_gm0300.Margin = New System.Windows.Forms.Padding(4)
        Me.Chk_gm0300.Name = "Chk_gm0300"
        Me.Chk_gm0300.Size = New System.Drawing.Size(171, 19)
        Me.Chk_gm0300.TabIndex = 2
        Me.Chk_gm0300.Text = "GL計算値と判定を表示"
        Me.Chk_gm0300.UseVisualStyleBackColor = True
        '
        'Tab_P032
        '
        Me.Tab_P032.Controls.Add(Me.Chk_gm0304)
        Me.Tab_P032.Controls.Add(Me.Pnl_gm0303)
        Me.Tab_P032.Controls.Add(Me.Pnl_gm0302)
        Me.Tab_P032.Controls.Add(Me.Gpb_gm0306)
        Me.Tab_P032.Controls.Add(Me.Bt_Help0302)
        Me.Tab_P032.Controls.Add(Me.Gpb_gm0304)
        Me.Tab_P032.Location = New System.Drawing.Point(4, 28)
        Me.Tab_P032.Margin = New System.Windows.Forms.Padding(4)
        Me.Tab_P032.Name = "Tab_P032"
        Me.Tab_P032.Padding = New System.Windows.Forms.Padding(4)
        Me.Tab_P032.Size = New System.Drawing.Size(936, 534)
        Me.Tab_P032.TabIndex = 2
        Me.Tab_P032.Text = "横桁・連結部"
        Me.Tab_P032.UseVisualStyleBackColor = True
        '
        'Chk_gm0304
        '
        Me.Chk_gm0304.AutoSize = True
        Me.Chk_gm0304.Location = New System.Drawing.Point(10, 4)
        Me.Chk_gm0304.Margin = New System.Windows.Forms.Padding(4)
        Me.Chk_gm0304.Name = "Chk_gm0304"
        Me.Chk_gm0304.Size = New System.Drawing.Size(186, 19)
        Me.Chk_gm0304.TabIndex = 0
        Me.Chk_gm0304.Text = "桁間部を段付き形状とする"
        Me.Chk_gm0304.UseVisualStyleBackColor = True
        '
        'Pnl_gm0303
        '
        Me.Pnl_gm0303.Controls.Add(Me.Pic_gm0304)
        Me.Pnl_gm0303.Location = New System.Drawing.Point(10, 26)
        Me.Pnl_gm0303.Margin = New System.Windows.Forms.Padding(4)
        Me.Pnl_gm0303.Name = "Pnl_gm0303"
        Me.Pnl_gm0303.Size = New System.Drawing.Size(680, 240)
        Me.Pnl_gm0303.TabIndex = 1
        '
        'Pic_gm0304
        '
        Me.Pic_gm0304.BackColor = System.Drawing.Color.Black
        Me.Pic_gm0304.Location = New System.Drawing.Point(0, 0)
        Me.Pic_gm0304.Margin = New System.Windows.Forms.Padding(4)
        Me.Pic_gm0304.Name = "Pic_gm0304"
        Me.Pic_gm0304.Size = New System.Drawing.Size(680, 240)
        Me.Pic_gm0304.TabIndex = 0
        Me.Pic_gm0304.TabStop = False
        '
        'Pnl_gm0302
        '
        Me.Pnl_gm0302.Controls.Add(Me.Pic_gm0302)
        Me.Pnl_gm0302.Controls.Add(Me.Pic_gm0303)
        Me.Pnl_gm0302.Location = New System.Drawing.Point(10, 26)
        Me.Pnl_gm0302.Margin = New System.Windows.Forms.Padding(4)
        Me.Pnl_gm0302.Name = "Pnl_gm0302"
        Me.Pnl_gm0302.Size = New System.Drawing.Size(680, 240)
        Me.Pnl_gm0302.TabIndex = 2
        '
        'Pic_gm0302
        '
        Me.Pic_gm0302.BackColor = System.Drawing.Color.Black
        Me.Pic_gm0302.Location = New System.Drawing.Point(0, 0)
        Me.Pic_gm0302.Margin = New System.Windows.Forms.Padding(4)
        Me.Pic_gm0302.Name = "Pic_gm0302"
        Me.Pic_gm0302.Size = New System.Drawing.Size(338, 240)
        Me.Pic_gm0302.TabIndex = 0
        Me.Pic_gm0302.TabStop = False
        '
        'Pic_gm0303
        '
        Me.Pic_gm0303.BackColor = System.Drawing.Color.Black
        Me.Pic_gm0303.Location = New System.Drawing.Point(342, 0)
        Me.Pic_gm0303.Margin = New System.Windows.Forms.Padding(4)
        Me.Pic_gm0303.Name = "Pic_gm0303"
        Me.Pic_gm0303.Size = New System.Drawing.Size(338, 240)
        Me.Pic_gm0303.TabIndex = 1
        Me.Pic_gm0303.TabStop = False
        '
        'Gpb_gm0306
        '
        Me.Gpb_gm0306.Controls.Add(Me.GroupBox41)
        Me.Gpb_gm0306.Controls.Add(Me.Panel56)
        Me.Gpb_gm0306.Controls.Add(Me.Gpb_gm0307)
        Me.Gpb_gm0306.Controls.Add(Me.Chk_gm0301)
        Me.Gpb_gm0306.Location = New System.Drawing.Point(10, 275)
        Me.Gpb_gm0306.Margin = New System.Windows.Forms.Padding(4)
        Me.Gpb_gm0306.Name = "Gpb_gm0306"
        Me.Gpb_gm0306.Padding = New System.Windows.Forms.Padding(4)
        Me.Gpb_gm0306.Size = New System.Drawing.Size(915, 252)
        Me.Gpb_gm0306.TabIndex = 3
        Me.Gpb_gm0306.TabStop = False
        Me.Gpb_gm0306.Text = "連結部諸元"
        '
        'GroupBox41
        '
        Me.GroupBox41.Controls.Add(Me.Btn_gm0314)
        Me.GroupBox41.Controls.Add(Me.Btn_gm0317)
        Me.GroupBox41.Controls.Add(Me.Btn_gm0315)
        Me.GroupBox41.Controls.Add(Me.Btn_gm0316)
        Me.GroupBox41.Location = New System.Drawing.Point(747, 80)
        Me.GroupBox41.Margin = New System.Windows.Forms.Padding(4)
        Me.GroupBox41.Name = "GroupBox41"
        Me.GroupBox41.Padding = New System.Windows.Forms.Padding(4)
        Me.GroupBox41.Size = New System.Drawing.Size(161, 160)
        Me.GroupBox41.TabIndex = 0
        Me.GroupBox41.TabStop = False
        Me.GroupBox41.Text = "連結部諸元一括コピー"
        '
        'Btn_gm0314
        '
        Me.Btn_gm0314.Location = New System.Drawing.Point(4, 20)
        Me.Btn_gm0314.Margin = New System.Windows.Forms.Padding(4)
        Me.Btn_gm0314.Name = "Btn_gm0314"
        Me.Btn_gm0314.Size = New System.Drawing.Size(153, 30)
        Me.Btn_gm0314.TabIndex = 0
        Me.Btn_gm0314.Text = "全て"
        Me.Btn_gm0314.UseVisualStyleBackColor = True
        '
        'Btn_gm0317
        '
        Me.Btn_gm0317.Location = New System.Drawing.Point(4, 119)
        Me.Btn_gm0317.Margin = New System.Windows.Forms.Padding(4)
        Me.Btn_gm0317.Name = "Btn_gm0317"
        Me.Btn_gm0317.Size = New System.Drawing.Size(153, 30)
        Me.Btn_gm0317.TabIndex = 1
        Me.Btn_gm0317.Text = "連結部C"
        Me.Btn_gm0317.UseVisualStyleBackColor = True
        '
        'Btn_gm0315
        '
        Me.Btn_gm0315.Location = New System.Drawing.Point(4, 53)
        Me.Btn_gm0315.Margin = New System.Windows.Forms.Padding(4)
        Me.Btn_gm0315.Name = "Btn_gm0315"
        Me.Btn_gm0315.Size = New System.Drawing.Size(153, 30)
        Me.Btn_gm0315.TabIndex = 2
        Me.Btn_gm0315.Text = "連結部A"
        Me.Btn_gm0315.UseVisualStyleBackColor = True
        '
        'Btn_gm0316
        '
        Me.Btn_gm0316.Location = New System.Drawing.Point(4, 86)
        Me.Btn_gm0316.Margin = New System.Windows.Forms.Padding(4)
        Me.Btn_gm0316.Name = "Btn_gm0316"
        Me.Btn_gm0316.Size = New System.Drawing.Size(153, 30)
        Me.Btn_gm0316.TabIndex = 3
        Me.Btn_gm0316.Text = "連結部B"
        Me.Btn_gm0316.UseVisualStyleBackColor = True
        '
        'Panel56
        '
        Me.Panel56.Controls.Add(Me.Label165)
        Me.Panel56.Controls.Add(Me.Label166)
        Me.Panel56.Controls.Add(Me.Label168)
        Me.Panel56.Controls.Add(Me.Label169)
        Me.Panel56.Controls.Add(Me.Label170)
        Me.Panel56.Controls.Add(Me.Label172)
        Me.Panel56.Controls.Add(Me.Label174)
        Me.Panel56.Controls.Add(Me.Label175)
        Me.Panel56.Controls.Add(Me.Label29)
        Me.Panel56.Controls.Add(Me.Label167)
        Me.Panel56.Controls.Add(Me.Label171)
        Me.Panel56.Controls.Add(Me.Label173)
        Me.Panel56.Controls.Add(Me.GridofSykPC)
        Me.Panel56.Controls.Add(Me.Panel116)
        Me.Panel56.Controls.Add(Me.Cmb_TK0301)
        Me.Panel56.Controls.Add(Me.Cmb_TK0300)
        Me.Panel56.Controls.Add(Me.GridofTKNum11)
        Me.Panel56.Controls.Add(Me.GridofHrSgn10)
        Me.Panel56.Controls.Add(Me.GridofTKNum10)
        Me.Panel56.Controls.Add(Me.Panel143)
        Me.Panel56.Location = New System.Drawing.Point(4, 19)
        Me.Panel56.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel56.Name = "Panel56"
        Me.Panel56.Size = New System.Drawing.Size(430, 228)
        Me.Panel56.TabIndex = 1
        '
        'Label165
        '
        Me.Label165.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label165.Location = New System.Drawing.Point(289, 3)
        Me.Label165.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label165.Name = "Label165"
        Me.Label165.Size = New System.Drawing.Size(137, 29)
        Me.Label165.TabIndex = 0
        Me.Label165.Text = "下側"
        Me.Label165.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label166
        '
        Me.Label166.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label166.Location = New System.Drawing.Point(371, 31)
        Me.Label166.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label166.Name = "Label166"
        Me.Label166.Size = New System.Drawing.Size(55, 28)
        Me.Label166.TabIndex = 1
        Me.Label166.Text = "鉄筋径"
        Me.Label166.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label168
        '
        Me.Label168.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label168.Location = New System.Drawing.Point(330, 31)
        Me.Label168.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label168.Name = "Label168"
        Me.Label168.Size = New System.Drawing.Size(42, 28)
        Me.Label168.TabIndex = 2
        Me.Label168.Text = "本数"
        Me.Label168.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label169
        '
        Me.Label169.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label169.Location = New System.Drawing.Point(289, 31)
        Me.Label169.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label169.Name = "Label169"
        Me.Label169.Size = New System.Drawing.Size(42, 28)
        Me.Label169.TabIndex = 3
        Me.Label169.Text = "段"
        Me.Label169.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label170
        '
        Me.Label170.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label170.Location = New System.Drawing.Point(153, 3)
        Me.Label170.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label170.Name = "Label170"
        Me.Label170.Size = New System.Drawing.Size(137, 29)
        Me.Label170.TabIndex = 4
        Me.Label170.Text = "上側"
        Me.Label170.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label172
        '
        Me.Label172.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label172.Location = New System.Drawing.Point(235, 31)
        Me.Label172.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label172.Name = "Label172"
        Me.Label172.Size = New System.Drawing.Size(55, 28)
        Me.Label172.TabIndex = 5
        Me.Label172.Text = "鉄筋径"
        Me.Label172.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label174
        '
        Me.Label174.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label174.Location = New System.Drawing.Point(194, 31)
        Me.Label174.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label174.Name = "Label174"
        Me.Label174.Size = New System.Drawing.Size(42, 28)
        Me.Label174.TabIndex = 6
        Me.Label174.Text = "本数"
        Me.Label174.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label175
        '
        Me.Label175.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label175.Location = New System.Drawing.Point(153, 31)
        Me.Label175.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label175.Name = "Label175"
        Me.Label175.Size = New System.Drawing.Size(42, 28)
        Me.Label175.TabIndex = 7
        Me.Label175.Text = "段"
        Me.Label175.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label29
        '
        Me.Label29.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label29.Location = New System.Drawing.Point(4, 163)
        Me.Label29.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(150, 22)
        Me.Label29.TabIndex = 8
        Me.Label29.Text = "有効かぶり(横) (mm)"
        Me.Label29.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label167
        '
        Me.Label167.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label167.Location = New System.Drawing.Point(4, 142)
        Me.Label167.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label167.Name = "Label167"
        Me.Label167.Size = New System.Drawing.Size(150, 22)
        Me.Label167.TabIndex = 9
        Me.Label167.Text = "有効かぶり(縦) (mm)"
        Me.Label167.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label171
        '
        Me.Label171.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label171.Location = New System.Drawing.Point(4, 121)
        Me.Label171.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label171.Name = "Label171"
        Me.Label171.Size = New System.Drawing.Size(150, 22)
        Me.Label171.TabIndex = 10
        Me.Label171.Text = "鉄筋配置位置 (mm)"
        Me.Label171.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label173
        '
        Me.Label173.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label173.Location = New System.Drawing.Point(4, 58)
        Me.Label173.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label173.Name = "Label173"
        Me.Label173.Size = New System.Drawing.Size(150, 64)
        Me.Label173.TabIndex = 11
        Me.Label173.Text = "鉄筋本数(本)"
        Me.Label173.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'GridofSykPC
        '
        Me.GridofSykPC.AEC_Cell_Col_Flg = True
        Me.GridofSykPC.AEC_Cell_EditFlg = True
        Me.GridofSykPC.AEC_Cell_MAX_Value = 0.0R
        Me.GridofSykPC.AEC_Cell_MIN_Value = 0.0R
        Me.GridofSykPC.AEC_CellBackColorNotEdit = System.Drawing.Color.LightGray
        Me.GridofSykPC.AEC_CellColorCheckOn = System.Drawing.Color.LightGreen
        Me.GridofSykPC.AEC_CellForeColorNotEdit = System.Drawing.Color.Black
        Me.GridofSykPC.AEC_CellPst_ReadOnlyFlg = False
        Me.GridofSykPC.AEC_EnterFlg = False
        Me.GridofSykPC.AEC_GridName = ""
        Me.GridofSykPC.AEC_Gyo_CFlg = False
        Me.GridofSykPC.AEC_Gyo_Nmax = 0
        Me.GridofSykPC.AEC_HelpMsgCtl = Nothing
        Me.GridofSykPC.AEC_HelpMsgFlag = False
        Me.GridofSykPC.Aec_Img_Click_Flg = True
        Me.GridofSykPC.AEC_Img_Enb_Change = 0
        Me.GridofSykPC.AEC_KeyCmdDelFlg = False
        Me.GridofSykPC.AEC_LeaveEv_Flg = 0
        Me.GridofSykPC.AEC_LineMenuFlag = False
        Me.GridofSykPC.AEC_LineNoFlag = False
        Me.GridofSykPC.AEC_ReadOnly_Flg = False
        Me.GridofSykPC.AEC_RowCount = 0
        Me.GridofSykPC.AEC_SelectCellColor_Flg = False
        Me.GridofSykPC.AEC_Txt_Enb_Change = 0
        Me.GridofSykPC.AllowUserToAddRows = False
        Me.GridofSykPC.AllowUserToDeleteRows = False
        Me.GridofSykPC.AllowUserToResizeColumns = False
        Me.GridofSykPC.AllowUserToResizeRows = False
        Me.GridofSykPC.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.GridofSykPC.ClipboardCopyMode = System.Windows.Forms.DataGridViewClipboardCopyMode.EnableWithoutHeaderText
        DataGridViewCellStyle19.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle19.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle19.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle19.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle19.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle19.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle19.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.GridofSykPC.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle19
        Me.GridofSykPC.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        DataGridViewCellStyle20.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle20.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle20.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle20.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle20.SelectionBackColor = System.Drawing.Color.Navy
        DataGridViewCellStyle20.SelectionForeColor = System.Drawing.Color.White
        DataGridViewCellStyle20.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.GridofSykPC.DefaultCellStyle = DataGridViewCellStyle20
        Me.GridofSykPC.Location = New System.Drawing.Point(153, 192)
        Me.GridofSykPC.Margin = New System.Windows.Forms.Padding(4)
        Me.GridofSykPC.Name = "GridofSykPC"
        DataGridViewCellStyle21.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle21.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle21.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle21.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle21.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle21.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle21.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.GridofSykPC.RowHeadersDefaultCellStyle = DataGridViewCellStyle21
        Me.GridofSykPC.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.DisableResizing
        Me.GridofSykPC.RowTemplate.Height = 18
        Me.GridofSykPC.ShowCellToolTips = False
        Me.GridofSykPC.Size = New System.Drawing.Size(229, 18)
        Me.GridofSykPC.TabIndex = 12
        '
        'Panel116
        '
        Me.Panel116.Controls.Add(Me.Label523)
        Me.Panel116.Location = New System.Drawing.Point(4, 190)
        Me.Panel116.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel116.Name = "Panel116"
        Me.Panel116.Size = New System.Drawing.Size(150, 22)
        Me.Panel116.TabIndex = 13
        Me.Panel116.Visible = False
        '
        'Label523
        '
        Me.Label523.AutoSize = True
        Me.Label523.Location = New System.Drawing.Point(2, 3)
        Me.Label523.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label523.Name = "Label523"
        Me.Label523.Size = New System.Drawing.Size(97, 15)
        Me.Label523.TabIndex = 0
        Me.Label523.Text = "プレキャスト"
        '
        'Cmb_TK0301
        '
        Me.Cmb_TK0301.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.Cmb_TK0301.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Cmb_TK0301.FormattingEnabled = True
        Me.Cmb_TK0301.ItemHeight = 16
        Me.Cmb_TK0301.Location = New System.Drawing.Point(345, 81)
        Me.Cmb_TK0301.Margin = New System.Windows.Forms.Padding(4)
        Me.Cmb_TK0301.Name = "Cmb_TK0301"
        Me.Cmb_TK0301.Size = New System.Drawing.Size(80, 22)
        Me.Cmb_TK0301.TabIndex = 14
        '
        'Cmb_TK0300
        '
        Me.Cmb_TK0300.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.Cmb_TK0300.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Cmb_TK0300.FormattingEnabled = True
        Me.Cmb_TK0300.ItemHeight = 16
        Me.Cmb_TK0300.Location = New System.Drawing.Point(209, 81)
        Me.Cmb_TK0300.Margin = New System.Windows.Forms.Padding(4)
        Me.Cmb_TK0300.Name = "Cmb_TK0300"
        Me.Cmb_TK0300.Size = New System.Drawing.Size(80, 22)
        Me.Cmb_TK0300.TabIndex = 15
        '
        'GridofTKNum11
        '
        Me.GridofTKNum11.AEC_Cell_Col_Flg = True
        Me.GridofTKNum11.AEC_Cell_EditFlg = True
        Me.GridofTKNum11.AEC_Cell_MAX_Value = 0.0R
        Me.GridofTKNum11.AEC_Cell_MIN_Value = 0.0R
        Me.GridofTKNum11.AEC_CellBackColorNotEdit = System.Drawing.Color.LightGray
        Me.GridofTKNum11.AEC_CellColorCheckOn = System.Drawing.Color.LightGreen
        Me.GridofTKNum11.AEC_CellForeColorNotEdit = System.Drawing.Color.Black
        Me.GridofTKNum11.AEC_CellPst_ReadOnlyFlg = False
        Me.GridofTKNum11.AEC_EnterFlg = False
        Me.GridofTKNum11.AEC_GridName = ""
        Me.GridofTKNum11.AEC_Gyo_CFlg = False
        Me.GridofTKNum11.AEC_Gyo_Nmax = 0
        Me.GridofTKNum11.AEC_HelpMsgCtl = Nothing
        Me.GridofTKNum11.AEC_HelpMsgFlag = False
        Me.GridofTKNum11.Aec_Img_Click_Flg = True
        Me.GridofTKNum11.AEC_Img_Enb_Change = 0
        Me.GridofTKNum11.AEC_KeyCmdDelFlg = False
        Me.GridofTKNum11.AEC_LeaveEv_Flg = 0
        Me.GridofTKNum11.AEC_LineMenuFlag = False
        Me.GridofTKNum11.AEC_LineNoFlag = False
        Me.GridofTKNum11.AEC_ReadOnly_Flg = False
        Me.GridofTKNum11.AEC_RowCount = 0
        Me.GridofTKNum11.AEC_SelectCellColor_Flg = False
        Me.GridofTKNum11.AEC_Txt_Enb_Change = 0
        Me.GridofTKNum11.AllowUserToAddRows = False
        Me.GridofTKNum11.AllowUserToDeleteRows = False
        Me.GridofTKNum11.AllowUserToResizeColumns = False
        Me.GridofTKNum11.AllowUserToResizeRows = False
        Me.GridofTKNum11.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.GridofTKNum11.ClipboardCopyMode = System.Windows.Forms.DataGridViewClipboardCopyMode.EnableWithoutHeaderText
        DataGridViewCellStyle22.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle22.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle22.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle22.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle22.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle22.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle22.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.GridofTKNum11.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle22
        Me.GridofTKNum11.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        DataGridViewCellStyle23.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle23.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle23.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle23.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle23.SelectionBackColor = System.Drawing.Color.Navy
        DataGridViewCellStyle23.SelectionForeColor = System.Drawing.Color.White
        DataGridViewCellStyle23.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.GridofTKNum11.DefaultCellStyle = DataGridViewCellStyle23
        Me.GridofTKNum11.Location = New System.Drawing.Point(289, 58)
        Me.GridofTKNum11.Margin = New System.Windows.Forms.Padding(4)
        Me.GridofTKNum11.Name = "GridofTKNum11"
        DataGridViewCellStyle24.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle24.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle24.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle24.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle24.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle24.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle24.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.GridofTKNum11.RowHeadersDefaultCellStyle = DataGridViewCellStyle24
        Me.GridofTKNum11.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.DisableResizing
        Me.GridofTKNum11.RowTemplate.Height = 18
        Me.GridofTKNum11.ShowCellToolTips = False
        Me.GridofTKNum11.Size = New System.Drawing.Size(137, 64)
        Me.GridofTKNum11.TabIndex = 16
        '
        'GridofHrSgn10
        '
        Me.GridofHrSgn10.AEC_Cell_Col_Flg = True
        Me.GridofHrSgn10.AEC_Cell_EditFlg = True
        Me.GridofHrSgn10.AEC_Cell_MAX_Value = 0.0R
        Me.GridofHrSgn10.AEC_Cell_MIN_Value = 0.0R
        Me.GridofHrSgn10.AEC_CellBackColorNotEdit = System.Drawing.Color.LightGray
        Me.GridofHrSgn10.AEC_CellColorCheckOn = System.Drawing.Color.LightGreen
        Me.GridofHrSgn10.AEC_CellForeColorNotEdit = System.Drawing.Color.Black
        Me.GridofHrSgn10.AEC_CellPst_ReadOnlyFlg = False
        Me.GridofHrSgn10.AEC_EnterFlg = False
        Me.GridofHrSgn10.AEC_GridName = ""
        Me.GridofHrSgn10.AEC_Gyo_CFlg = False
        Me.GridofHrSgn10.AEC_Gyo_Nmax = 0
        Me.GridofHrSgn10.AEC_HelpMsgCtl = Nothing
        Me.GridofHrSgn10.AEC_HelpMsgFlag = False
        Me.GridofHrSgn10.Aec_Img_Click_Flg = True
        Me.GridofHrSgn10.AEC_Img_Enb_Change = 0
        Me.GridofHrSgn10.AEC_KeyCmdDelFlg = False
        Me.GridofHrSgn10.AEC_LeaveEv_Flg = 0
        Me.GridofHrSgn10.AEC_LineMenuFlag = False
        Me.GridofHrSgn10.AEC_LineNoFlag = False
        Me.GridofHrSgn10.AEC_ReadOnly_Flg = False
        Me.GridofHrSgn10.AEC_RowCount = 0
        Me.GridofHrSgn10.AEC_SelectCellColor_Flg = False
        Me.GridofHrSgn10.AEC_Txt_Enb_Change = 0
        Me.GridofHrSgn10.AllowUserToAddRows = False
        Me.GridofHrSgn10.AllowUserToDeleteRows = False
        Me.GridofHrSgn10.AllowUserToResizeColumns = False
        Me.GridofHrSgn10.AllowUserToResizeRows = False
        Me.GridofHrSgn10.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.GridofHrSgn10.ClipboardCopyMode = System.Windows.Forms.DataGridViewClipboardCopyMode.EnableWithoutHeaderText
        DataGridViewCellStyle25.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle25.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle25.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle25.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle25.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle25.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle25.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.GridofHrSgn10.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle25
        Me.GridofHrSgn10.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        DataGridViewCellStyle26.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle26.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle26.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle26.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle26.SelectionBackColor = System.Drawing.Color.Navy
        DataGridViewCellStyle26.SelectionForeColor = System.Drawing.Color.White
        DataGridViewCellStyle26.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.GridofHrSgn10.DefaultCellStyle = DataGridViewCellStyle26
        Me.GridofHrSgn10.Location = New System.Drawing.Point(153, 121)
        Me.GridofHrSgn10.Margin = New System.Windows.Forms.Padding(4)
        Me.GridofHrSgn10.Name = "GridofHrSgn10"
        DataGridViewCellStyle27.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle27.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle27.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle27.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle27.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle27.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle27.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.GridofHrSgn10.RowHeadersDefaultCellStyle = DataGridViewCellStyle27
        Me.GridofHrSgn10.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.DisableResizing
        Me.GridofHrSgn10.RowTemplate.Height = 18
        Me.GridofHrSgn10.ShowCellToolTips = False
        Me.GridofHrSgn10.Size = New System.Drawing.Size(273, 64)
        Me.GridofHrSgn10.TabIndex = 17
        '
        'GridofTKNum10
        '
        Me.GridofTKNum10.AEC_Cell_Col_Flg = True
        Me.GridofTKNum10.AEC_Cell_EditFlg = True
        Me.GridofTKNum10.AEC_Cell_MAX_Value = 0.0R
        Me.GridofTKNum10.AEC_Cell_MIN_Value = 0.0R
        Me.GridofTKNum10.AEC_CellBackColorNotEdit = System.Drawing.Color.LightGray
        Me.GridofTKNum10.AEC_CellColorCheckOn = System.Drawing.Color.LightGreen
        Me.GridofTKNum10.AEC_CellForeColorNotEdit = System.Drawing.Color.Black
        Me.GridofTKNum10.AEC_CellPst_ReadOnlyFlg = False
        Me.GridofTKNum10.AEC_EnterFlg = False
        Me.GridofTKNum10.AEC_GridName = ""
        Me.GridofTKNum10.AEC_Gyo_CFlg = False
        Me.GridofTKNum10.AEC_Gyo_Nmax = 0
        Me.GridofTKNum10.AEC_HelpMsgCtl = Nothing
        Me.GridofTKNum10.AEC_HelpMsgFlag = False
        Me.GridofTKNum10.Aec_Img_Click_Flg = True
        Me.GridofTKNum10.AEC_Img_Enb_Change = 0
        Me.GridofTKNum10.AEC_KeyCmdDelFlg = False
        Me.GridofTKNum10.AEC_LeaveEv_Flg = 0
        Me.GridofTKNum10.AEC_LineMenuFlag = False
        Me.GridofTKNum10.AEC_LineNoFlag = False
        Me.GridofTKNum10.AEC_ReadOnly_Flg = False
        Me.GridofTKNum10.AEC_RowCount = 0
        Me.GridofTKNum10.AEC_SelectCellColor_Flg = False
        Me.GridofTKNum10.AEC_Txt_Enb_Change = 0
        Me.GridofTKNum10.AllowUserToAddRows = False
        Me.GridofTKNum10.AllowUserToDeleteRows = False
        Me.GridofTKNum10.AllowUserToResizeColumns = False
        Me.GridofTKNum10.AllowUserToResizeRows = False
        Me.GridofTKNum10.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.GridofTKNum10.ClipboardCopyMode = System.Windows.Forms.DataGridViewClipboardCopyMode.EnableWithoutHeaderText
        DataGridViewCellStyle28.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle28.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle28.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle28.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle28.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle28.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle28.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.GridofTKNum10.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle28
        Me.GridofTKNum10.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        DataGridViewCellStyle29.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle29.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle29.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle29.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle29.SelectionBackColor = System.Drawing.Color.Navy
        DataGridViewCellStyle29.SelectionForeColor = System.Drawing.Color.White
        DataGridViewCellStyle29.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.GridofTKNum10.DefaultCellStyle = DataGridViewCellStyle29
        Me.GridofTKNum10.Location = New System.Drawing.Point(153, 58)
        Me.GridofTKNum10.Margin = New System.Windows.Forms.Padding(4)
        Me.GridofTKNum10.Name = "GridofTKNum10"
        DataGridViewCellStyle30.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle30.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle30.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle30.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle30.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle30.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle30.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.GridofTKNum10.RowHeadersDefaultCellStyle = DataGridViewCellStyle30
        Me.GridofTKNum10.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.DisableResizing
        Me.GridofTKNum10.RowTemplate.Height = 18
        Me.GridofTKNum10.ShowCellToolTips = False
        Me.GridofTKNum10.Size = New System.Drawing.Size(137, 64)
        Me.GridofTKNum10.TabIndex = 18
        '
        'Panel143
        '
        Me.Panel143.Controls.Add(Me.Cmb_gm0301)
        Me.Panel143.Controls.Add(Me.Btn_gm0310)
        Me.Panel143.Controls.Add(Me.Btn_gm0311)
        Me.Panel143.Controls.Add(Me.Btn_gm0312)
        Me.Panel143.Controls.Add(Me.Btn_gm0313)
        Me.Panel143.BackColor = System.Drawing.Color.Transparent
        Me.Panel143.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel143.Location = New System.Drawing.Point(4, 3)
        Me.Panel143.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel143.Name = "Panel143"
        Me.Panel143.Size = New System.Drawing.Size(150, 56)
        Me.Panel143.TabIndex = 19
        '
        'Cmb_gm0301
        '
        Me.Cmb_gm0301.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Cmb_gm0301.FormattingEnabled = True
        Me.Cmb_gm0301.Location = New System.Drawing.Point(1, 1)
        Me.Cmb_gm0301.Margin = New System.Windows.Forms.Padding(4)
        Me.Cmb_gm0301.Name = "Cmb_gm0301"
        Me.Cmb_gm0301.Size = New System.Drawing.Size(146, 23)
        Me.Cmb_gm0301.TabIndex = 0
        '
        'Btn_gm0310
        '
        Me.Btn_gm0310.Location = New System.Drawing.Point(0, 25)
        Me.Btn_gm0310.Margin = New System.Windows.Forms.Padding(4)
        Me.Btn_gm0310.Name = "Btn_gm0310"
        Me.Btn_gm0310.Size = New System.Drawing.Size(37, 28)
        Me.Btn_gm0310.TabIndex = 1
        Me.Btn_gm0310.Text = "<<"
        Me.Btn_gm0310.UseVisualStyleBackColor = True
        '
        'Btn_gm0311
        '
        Me.Btn_gm0311.Location = New System.Drawing.Point(37, 25)
        Me.Btn_gm0311.Margin = New System.Windows.Forms.Padding(4)
        Me.Btn_gm0311.Name = "Btn_gm0311"
        Me.Btn_gm0311.Size = New System.Drawing.Size(37, 28)
        Me.Btn_gm0311.TabIndex = 2
        Me.Btn_gm0311.Text = "<"
        Me.Btn_gm0311.UseVisualStyleBackColor = True
        '
        'Btn_gm0312
        '
        Me.Btn_gm0312.Location = New System.Drawing.Point(74, 25)
        Me.Btn_gm0312.Margin = New System.Windows.Forms.Padding(4)
        Me.Btn_gm0312.Name = "Btn_gm0312"
        Me.Btn_gm0312.Size = New System.Drawing.Size(37, 28)
        Me.Btn_gm0312.TabIndex = 3
        Me.Btn_gm0312.Text = ">"
        Me.Btn_gm0312.UseVisualStyleBackColor = True
        '
        'Btn_gm0313
        '
        Me.Btn_gm0313.Location = New System.Drawing.Point(111, 25)
        Me.Btn_gm0313.Margin = New System.Windows.Forms.Padding(4)
        Me.Btn_gm0313.Name = "Btn_gm0313"
        Me.Btn_gm0313.Size = New System.Drawing.Size(37, 28)
        Me.Btn_gm0313.TabIndex = 4
        Me.Btn_gm0313.Text = ">>"
        Me.Btn_gm0313.UseVisualStyleBackColor = True
        '
        'Gpb_gm0307
        '
        Me.Gpb_gm0307.Controls.Add(Me.Cmb_TK0302)
        Me.Gpb_gm0307.Controls.Add(Me.GridofSdn_Hky10)
        Me.Gpb_gm0307.Location = New System.Drawing.Point(450, 22)
        Me.Gpb_gm0307.Margin = New System.Windows.Forms.Padding(4)
        Me.Gpb_gm0307.Name = "Gpb_gm0307"
        Me.Gpb_gm0307.Padding = New System.Windows.Forms.Padding(4)
        Me.Gpb_gm0307.Size = New System.Drawing.Size(168, 88)
        Me.Gpb_gm0307.TabIndex = 2
        Me.Gpb_gm0307.TabStop = False
        Me.Gpb_gm0307.Text = "せん断補強筋"
        '
        'Cmb_TK0302
        '
        Me.Cmb_TK0302.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.Cmb_TK0302.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Cmb_TK0302.FormattingEnabled = True
        Me.Cmb_TK0302.ItemHeight = 16
        Me.Cmb_TK0302.Location = New System.Drawing.Point(63, 41)
        Me.Cmb_TK0302.Margin = New System.Windows.Forms.Padding(4)
        Me.Cmb_TK0302.Name = "Cmb_TK0302"
        Me.Cmb_TK0302.Size = New System.Drawing.Size(80, 22)
        Me.Cmb_TK0302.TabIndex = 0
        '
        'GridofSdn_Hky10
        '
        Me.GridofSdn_Hky10.AEC_Cell_Col_Flg = True
        Me.GridofSdn_Hky10.AEC_Cell_EditFlg = True
        Me.GridofSdn_Hky10.AEC_Cell_MAX_Value = 0.0R
        Me.GridofSdn_Hky10.AEC_Cell_MIN_Value = 0.0R
        Me.GridofSdn_Hky10.AEC_CellBackColorNotEdit = System.Drawing.Color.LightGray
        Me.GridofSdn_Hky10.AEC_CellColorCheckOn = System.Drawing.Color.LightGreen
        Me.GridofSdn_Hky10.AEC_CellForeColorNotEdit = System.Drawing.Color.Black
        Me.GridofSdn_Hky10.AEC_CellPst_ReadOnlyFlg = False
        Me.GridofSdn_Hky10.AEC_EnterFlg = False
        Me.GridofSdn_Hky10.AEC_GridName = ""
        Me.GridofSdn_Hky10.AEC_Gyo_CFlg = False
        Me.GridofSdn_Hky10.AEC_Gyo_Nmax = 0
        Me.GridofSdn_Hky10.AEC_HelpMsgCtl = Nothing
        Me.GridofSdn_Hky10.AEC_HelpMsgFlag = False
        Me.GridofSdn_Hky10.Aec_Img_Click_Flg = True
        Me.GridofSdn_Hky10.AEC_Img_Enb_Change = 0
        Me.GridofSdn_Hky10.AEC_KeyCmdDelFlg = False
        Me.GridofSdn_Hky10.AEC_LeaveEv_Flg = 0
        Me.GridofSdn_Hky10.AEC_LineMenuFlag = False
        Me.GridofSdn_Hky10.AEC_LineNoFlag = False
        Me.GridofSdn_Hky10.AEC_ReadOnly_Flg = False
        Me.GridofSdn_Hky10.AEC_RowCount = 0
        Me.GridofSdn_Hky10.AEC_SelectCellColor_Flg = False
        Me.GridofSdn_Hky10.AEC_Txt_Enb_Change = 0
        Me.GridofSdn_Hky10.AllowUserToAddRows = False
        Me.GridofSdn_Hky10.AllowUserToDeleteRows = False
        Me.GridofSdn_Hky10.AllowUserToResizeColumns = False
        Me.GridofSdn_Hky10.AllowUserToResizeRows = False
        Me.GridofSdn_Hky10.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.GridofSdn_Hky10.ClipboardCopyMode = System.Windows.Forms.DataGridViewClipboardCopyMode.EnableWithoutHeaderText
        DataGridViewCellStyle31.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle31.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle31.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle31.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle31.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle31.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle31.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.GridofSdn_Hky10.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle31
        Me.GridofSdn_Hky10.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        DataGridViewCellStyle32.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle32.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle32.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle32.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle32.SelectionBackColor = System.Drawing.Color.Navy
        DataGridViewCellStyle32.SelectionForeColor = System.Drawing.Color.White
        DataGridViewCellStyle32.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.GridofSdn_Hky10.DefaultCellStyle = DataGridViewCellStyle32
        Me.GridofSdn_Hky10.Location = New System.Drawing.Point(4, 18)
        Me.GridofSdn_Hky10.Margin = New System.Windows.Forms.Padding(4)
        Me.GridofSdn_Hky10.Name = "GridofSdn_Hky10"
        DataGridViewCellStyle33.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle33.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle33.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle33.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle33.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle33.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle33.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.GridofSdn_Hky10.RowHeadersDefaultCellStyle = DataGridViewCellStyle33
        Me.GridofSdn_Hky10.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.DisableResizing
        Me.GridofSdn_Hky10.RowTemplate.Height = 18
        Me.GridofSdn_Hky10.ShowCellToolTips = False
        Me.GridofSdn_Hky10.Size = New System.Drawing.Size(159, 61)
        Me.GridofSdn_Hky10.TabIndex = 1
        '
        'Chk_gm0301
        '
        Me.Chk_gm0301.AutoSize = True
        Me.Chk_gm0301.Location = New System.Drawing.Point(758, 19)
        Me.Chk_gm0301.Margin = New System.Windows.Forms.Padding(4)
        Me.Chk_gm0301.Name = "Chk_gm0301"
        Me.Chk_gm0301.Size = New System.Drawing.Size(133, 19)
        Me.Chk_gm0301.TabIndex = 3
        Me.Chk_gm0301.Text = "鉄筋の設定を行う"
        Me.Chk_gm0301.UseVisualStyleBackColor = True
        '
        'Bt_Help0302
        '
        Me.Bt_Help0302.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Bt_Help0302.Location = New System.Drawing.Point(863, 1)
        Me.Bt_Help0302.Margin = New System.Windows.Forms.Padding(4)
        Me.Bt_Help0302.Name = "Bt_Help0302"
        Me.Bt_Help0302.Size = New System.Drawing.Size(60, 22)
        Me.Bt_Help0302.TabIndex = 4
        Me.Bt_Help0302.Text = "ヘルプ"
        Me.Bt_Help0302.UseVisualStyleBackColor = True
        '
        'Gpb_gm0304
        '
        Me.Gpb_gm0304.Controls.Add(Me.Lbl_gm0306)
        Me.Gpb_gm0304.Controls.Add(Me.Gpb_gm0305)
        Me.Gpb_gm0304.Controls.Add(Me.Lbl_gm0305)
        Me.Gpb_gm0304.Controls.Add(Me.Label225)
        Me.Gpb_gm0304.Controls.Add(Me.Lbl_gm0304)
        Me.Gpb_gm0304.Controls.Add(Me.Label27)
        Me.Gpb_gm0304.Controls.Add(Me.Lbl_gm0303)
        Me.Gpb_gm0304.Controls.Add(Me.Label153)
        Me.Gpb_gm0304.Controls.Add(Me.Lbl_gm0302)
        Me.Gpb_gm0304.Controls.Add(Me.Label152)
        Me.Gpb_gm0304.Controls.Add(Me.Label150)
        Me.Gpb_gm0304.Controls.Add(Me.Label151)
        Me.Gpb_gm0304.Controls.Add(Me.Txt_gm0320)
        Me.Gpb_gm0304.Controls.Add(Me.Txt_gm0321)
        Me.Gpb_gm0304.Controls.Add(Me.Label149)
        Me.Gpb_gm0304.Controls.Add(Me.Label148)
        Me.Gpb_gm0304.Controls.Add(Me.Label147)
        Me.Gpb_gm0304.Controls.Add(Me.Label146)
        Me.Gpb_gm0304.Controls.Add(Me.Label145)
        Me.Gpb_gm0304.Controls.Add(Me.Txt_gm0319)
        Me.Gpb_gm0304.Controls.Add(Me.Label144)
        Me.Gpb_gm0304.Controls.Add(Me.Txt_gm0318)
        Me.Gpb_gm0304.Controls.Add(Me.Txt_gm0317)
        Me.Gpb_gm0304.Controls.Add(Me.Label143)
        Me.Gpb_gm0304.Controls.Add(Me.Txt_gm0316)
        Me.Gpb_gm0304.Controls.Add(Me.Txt_gm0315)
        Me.Gpb_gm0304.Controls.Add(Me.Label142)
        Me.Gpb_gm0304.Controls.Add(Me.Txt_gm0314)
        Me.Gpb_gm0304.Controls.Add(Me.Txt_gm0313)
        Me.Gpb_gm0304.Controls.Add(Me.Label141)
        Me.Gpb_gm0304.Controls.Add(Me.Txt_gm0312)
        Me.Gpb_gm0304.Controls.Add(Me.Label92)
        Me.Gpb_gm0304.Controls.Add(Me.Label93)
        Me.Gpb_gm0304.Controls.Add(Me.Txt_gm0311)
        Me.Gpb_gm0304.Controls.Add(Me.Label102)
        Me.Gpb_gm0304.Controls.Add(Me.Txt_gm0310)
        Me.Gpb_gm0304.Location = New System.Drawing.Point(696, 24)
        Me.Gpb_gm0304.Margin = New System.Windows.Forms.Padding(4)
        Me.Gpb_gm0304.Name = "Gpb_gm0304"
        Me.Gpb_gm0304.Padding = New System.Windows.Forms.Padding(4)
        Me.Gpb_gm0304.Size = New System.Drawing.Size(230, 248)
        Me.Gpb_gm0304.TabIndex = 5
        Me.Gpb_gm0304.TabStop = False
        Me.Gpb_gm0304.Text = "横桁"
        '
        'Lbl_gm0306
        '
        Me.Lbl_gm0306.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Lbl_gm0306.Location = New System.Drawing.Point(40, 170)
        Me.Lbl_gm0306.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Lbl_gm0306.Name = "Lbl_gm0306"
        Me.Lbl_gm0306.Size = New System.Drawing.Size(62, 22)
        Me.Lbl_gm0306.TabIndex = 0
        Me.Lbl_gm0306.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Gpb_gm0305
        '
        Me.Gpb_gm0305.Controls.Add(Me.Label249)
        Me.Gpb_gm0305.Controls.Add(Me.Txt_gm0322)
        Me.Gpb_gm0305.Controls.Add(Me.Label250)
        Me.Gpb_gm0305.Location = New System.Drawing.Point(8, 150)
        Me.Gpb_gm0305.Margin = New System.Windows.Forms.Padding(4)
        Me.Gpb_gm0305.Name = "Gpb_gm0305"
        Me.Gpb_gm0305.Padding = New System.Windows.Forms.Padding(4)
        Me.Gpb_gm0305.Size = New System.Drawing.Size(214, 48)
        Me.Gpb_gm0305.TabIndex = 1
        Me.Gpb_gm0305.TabStop = False
        Me.Gpb_gm0305.Text = "ヤング係数"
        Me.Gpb_gm0305.Visible = False
        '
        'Label249
        '
        Me.Label249.AutoSize = True
        Me.Label249.Location = New System.Drawing.Point(8, 22)
        Me.Label249.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label249.Name = "Label249"
        Me.Label249.Size = New System.Drawing.Size(37, 15)
        Me.Label249.TabIndex = 0
        Me.Label249.Text = "横桁"
        '
        'Txt_gm0322
        '
        Me.Txt_gm0322.Location = New System.Drawing.Point(56, 18)
        Me.Txt_gm0322.Margin = New System.Windows.Forms.Padding(4)
        Me.Txt_gm0322.Name = "Txt_gm0322"
        Me.Txt_gm0322.Size = New System.Drawing.Size(81, 22)
        Me.Txt_gm0322.TabIndex = 1
        Me.Txt_gm0322.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label250
        '
        Me.Label250.AutoSize = True
        Me.Label250.Location = New System.Drawing.Point(142, 22)
        Me.Label250.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label250.Name = "Label250"
        Me.Label250.Size = New System.Drawing.Size(66, 15)
        Me.Label250.TabIndex = 2
        Me.Label250.Text = "(kN/mm2)"
        '
        'Lbl_gm0305
        '
        Me.Lbl_gm0305.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Lbl_gm0305.Location = New System.Drawing.Point(40, 144)
        Me.Lbl_gm0305.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Lbl_gm0305.Name = "Lbl_gm0305"
        Me.Lbl_gm0305.Size = New System.Drawing.Size(62, 22)
        Me.Lbl_gm0305.TabIndex = 2
        Me.Lbl_gm0305.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label225
        '
        Me.Label225.AutoSize = True
        Me.Label225.Location = New System.Drawing.Point(8, 230)
        Me.Label225.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label225.Name = "Label225"
        Me.Label225.Size = New System.Drawing.Size(165, 15)
        Me.Label225.TabIndex = 3
        Me.Label225.Text = "寸法から設定されます"
        '
        'Lbl_gm0304
        '
        Me.Lbl_gm0304.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Lbl_gm0304.Location = New System.Drawing.Point(40, 118)
        Me.Lbl_gm0304.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Lbl_gm0304.Name = "Lbl_gm0304"
        Me.Lbl_gm0304.Size = New System.Drawing.Size(62, 22)
        Me.Lbl_gm0304.TabIndex = 4
        Me.Lbl_gm0304.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.Location = New System.Drawing.Point(8, 214)
        Me.Label27.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(187, 15)
        Me.Label27.TabIndex = 5
        Me.Label27.Text = "主桁部のH～H3はホロー桁の"
        '
        'Lbl_gm0303
        '
        Me.Lbl_gm0303.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Lbl_gm0303.Location = New System.Drawing.Point(106, 92)
        Me.Lbl_gm0303.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Lbl_gm0303.Name = "Lbl_gm0303"
        Me.Lbl_gm0303.Size = New System.Drawing.Size(62, 22)
        Me.Lbl_gm0303.TabIndex = 6
        Me.Lbl_gm0303.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label153
        '
        Me.Label153.AutoSize = True
        Me.Label153.Location = New System.Drawing.Point(112, 196)
        Me.Label153.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label153.Name = "Label153"
        Me.Label153.Size = New System.Drawing.Size(105, 15)
        Me.Label153.TabIndex = 7
        Me.Label153.Text = "B1：余幅（下）"
        '
        'Lbl_gm0302
        '
        Me.Lbl_gm0302.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Lbl_gm0302.Location = New System.Drawing.Point(40, 92)
        Me.Lbl_gm0302.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Lbl_gm0302.Name = "Lbl_gm0302"
        Me.Lbl_gm0302.Size = New System.Drawing.Size(62, 22)
        Me.Lbl_gm0302.TabIndex = 8
        Me.Lbl_gm0302.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label152
        '
        Me.Label152.AutoSize = True
        Me.Label152.Location = New System.Drawing.Point(8, 196)
        Me.Label152.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label152.Name = "Label152"
        Me.Label152.Size = New System.Drawing.Size(97, 15)
        Me.Label152.TabIndex = 9
        Me.Label152.Text = "B：余幅（上）"
        '
        'Label150
        '
        Me.Label150.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label150.Location = New System.Drawing.Point(40, 18)
        Me.Label150.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label150.Name = "Label150"
        Me.Label150.Size = New System.Drawing.Size(62, 20)
        Me.Label150.TabIndex = 10
        Me.Label150.Text = "主桁部"
        Me.Label150.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label151
        '
        Me.Label151.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label151.Location = New System.Drawing.Point(106, 18)
        Me.Label151.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label151.Name = "Label151"
        Me.Label151.Size = New System.Drawing.Size(62, 20)
        Me.Label151.TabIndex = 11
        Me.Label151.Text = "桁間部"
        Me.Label151.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Txt_gm0320
        '
        Me.Txt_gm0320.Location = New System.Drawing.Point(40, 170)
        Me.Txt_gm0320.Margin = New System.Windows.Forms.Padding(4)
        Me.Txt_gm0320.Name = "Txt_gm0320"
        Me.Txt_gm0320.Size = New System.Drawing.Size(62, 22)
        Me.Txt_gm0320.TabIndex = 12
        Me.Txt_gm0320.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Txt_gm0321
        '
        Me.Txt_gm0321.Location = New System.Drawing.Point(106, 170)
        Me.Txt_gm0321.Margin = New System.Windows.Forms.Padding(4)
        Me.Txt_gm0321.Name = "Txt_gm0321"
        Me.Txt_gm0321.Size = New System.Drawing.Size(62, 22)
        Me.Txt_gm0321.TabIndex = 13
        Me.Txt_gm0321.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label149
        '
        Me.Label149.AutoSize = True
        Me.Label149.Location = New System.Drawing.Point(8, 174)
        Me.Label149.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label149.Name = "Label149"
        Me.Label149.Size = New System.Drawing.Size(23, 15)
        Me.Label149.TabIndex = 14
        Me.Label149.Text = "H3"
        '
        'Label148
        '
        Me.Label148.AutoSize = True
        Me.Label148.Location = New System.Drawing.Point(172, 174)
        Me.Label148.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label148.Name = "Label148"
        Me.Label148.Size = New System.Drawing.Size(28, 15)
        Me.Label148.TabIndex = 15
        Me.Label148.Text = "(m)"
        '
        'Label147
        '
        Me.Label147.AutoSize = True
        Me.Label147.Location = New System.Drawing.Point(172, 148)
        Me.Label147.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label147.Name = "Label147"
        Me.Label147.Size = New System.Drawing.Size(28, 15)
        Me.Label147.TabIndex = 16
        Me.Label147.Text = "(m)"
        '
        'Label146
        '
        Me.Label146.AutoSize = True
        Me.Label146.Location = New System.Drawing.Point(172, 122)
        Me.Label146.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label146.Name = "Label146"
        Me.Label146.Size = New System.Drawing.Size(28, 15)
        Me.Label146.TabIndex = 17
        Me.Label146.Text = "(m)"
        '
        'Label145
        '
        Me.Label145.AutoSize = True
        Me.Label145.Location = New System.Drawing.Point(8, 148)
        Me.Label145.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label145.Name = "Label145"
        Me.Label145.Size = New System.Drawing.Size(23, 15)
        Me.Label145.TabIndex = 18
        Me.Label145.Text = "H2"
        '
        'Txt_gm0319
        '
        Me.Txt_gm0319.Location = New System.Drawing.Point(106, 144)
        Me.Txt_gm0319.Margin = New System.Windows.Forms.Padding(4)
        Me.Txt_gm0319.Name = "Txt_gm0319"
        Me.Txt_gm0319.Size = New System.Drawing.Size(62, 22)
        Me.Txt_gm0319.TabIndex = 19
        Me.Txt_gm0319.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label144
        '
        Me.Label144.AutoSize = True
        Me.Label144.Location = New System.Drawing.Point(172, 96)
        Me.Label144.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label144.Name = "Label144"
        Me.Label144.Size = New System.Drawing.Size(28, 15)
        Me.Label144.TabIndex = 20
        Me.Label144.Text = "(m)"
        '
        'Txt_gm0318
        '
        Me.Txt_gm0318.Location = New System.Drawing.Point(40, 144)
        Me.Txt_gm0318.Margin = New System.Windows.Forms.Padding(4)
        Me.Txt_gm0318.Name = "Txt_gm0318"
        Me.Txt_gm0318.Size = New System.Drawing.Size(62, 22)
        Me.Txt_gm0318.TabIndex = 21
        Me.Txt_gm0318.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Txt_gm0317
        '
        Me.Txt_gm0317.Location = New System.Drawing.Point(106, 118)
        Me.Txt_gm0317.Margin = New System.Windows.Forms.Padding(4)
        Me.Txt_gm0317.Name = "Txt_gm0317"
        Me.Txt_gm0317.Size = New System.Drawing.Size(62, 22)
        Me.Txt_gm0317.TabIndex = 22
        Me.Txt_gm0317.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label143
        '
        Me.Label143.AutoSize = True
        Me.Label143.Location = New System.Drawing.Point(8, 122)
        Me.Label143.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label143.Name = "Label143"
        Me.Label143.Size = New System.Drawing.Size(23, 15)
        Me.Label143.TabIndex = 23
        Me.Label143.Text = "H1"
        '
        'Txt_gm0316
        '
        Me.Txt_gm0316.Location = New System.Drawing.Point(40, 118)
        Me.Txt_gm0316.Margin = New System.Windows.Forms.Padding(4)
        Me.Txt_gm0316.Name = "Txt_gm0316"
        Me.Txt_gm0316.Size = New System.Drawing.Size(62, 22)
        Me.Txt_gm0316.TabIndex = 24
        Me.Txt_gm0316.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Txt_gm0315
        '
        Me.Txt_gm0315.Location = New System.Drawing.Point(106, 92)
        Me.Txt_gm0315.Margin = New System.Windows.Forms.Padding(4)
        Me.Txt_gm0315.Name = "Txt_gm0315"
        Me.Txt_gm0315.Size = New System.Drawing.Size(62, 22)
        Me.Txt_gm0315.TabIndex = 25
        Me.Txt_gm0315.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label142
        '
        Me.Label142.AutoSize = True
        Me.Label142.Location = New System.Drawing.Point(8, 96)
        Me.Label142.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label142.Name = "Label142"
        Me.Label142.Size = New System.Drawing.Size(16, 15)
        Me.Label142.TabIndex = 26
        Me.Label142.Text = "H"
        '
        'Txt_gm0314
        '
        Me.Txt_gm0314.Location = New System.Drawing.Point(40, 92)
        Me.Txt_gm0314.Margin = New System.Windows.Forms.Padding(4)
        Me.Txt_gm0314.Name = "Txt_gm0314"
        Me.Txt_gm0314.Size = New System.Drawing.Size(62, 22)
        Me.Txt_gm0314.TabIndex = 27
        Me.Txt_gm0314.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Txt_gm0313
        '
        Me.Txt_gm0313.Location = New System.Drawing.Point(106, 66)
        Me.Txt_gm0313.Margin = New System.Windows.Forms.Padding(4)
        Me.Txt_gm0313.Name = "Txt_gm0313"
        Me.Txt_gm0313.Size = New System.Drawing.Size(62, 22)
        Me.Txt_gm0313.TabIndex = 28
        Me.Txt_gm0313.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label141
        '
        Me.Label141.AutoSize = True
        Me.Label141.Location = New System.Drawing.Point(8, 70)
        Me.Label141.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label141.Name = "Label141"
        Me.Label141.Size = New System.Drawing.Size(23, 15)
        Me.Label141.TabIndex = 29
        Me.Label141.Text = "B1"
        '
        'Txt_gm0312
        '
        Me.Txt_gm0312.Location = New System.Drawing.Point(40, 66)
        Me.Txt_gm0312.Margin = New System.Windows.Forms.Padding(4)
        Me.Txt_gm0312.Name = "Txt_gm0312"
        Me.Txt_gm0312.Size = New System.Drawing.Size(62, 22)
        Me.Txt_gm0312.TabIndex = 30
        Me.Txt_gm0312.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label92
        '
        Me.Label92.AutoSize = True
        Me.Label92.Location = New System.Drawing.Point(172, 44)
        Me.Label92.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label92.Name = "Label92"
        Me.Label92.Size = New System.Drawing.Size(28, 15)
        Me.Label92.TabIndex = 31
        Me.Label92.Text = "(m)"
        '
        'Label93
        '
        Me.Label93.AutoSize = True
        Me.Label93.Location = New System.Drawing.Point(172, 70)
        Me.Label93.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label93.Name = "Label93"
        Me.Label93.Size = New System.Drawing.Size(28, 15)
        Me.Label93.TabIndex = 32
        Me.Label93.Text = "(m)"
        '
        'Txt_gm0311
        '
        Me.Txt_gm0311.Location = New System.Drawing.Point(106, 40)
        Me.Txt_gm0311.Margin = New System.Windows.Forms.Padding(4)
        Me.Txt_gm0311.Name = "Txt_gm0311"
        Me.Txt_gm0311.Size = New System.Drawing.Size(62, 22)
        Me.Txt_gm0311.TabIndex = 33
        Me.Txt_gm0311.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label102
        '
        Me.Label102.AutoSize = True
        Me.Label102.Location = New System.Drawing.Point(8, 44)
        Me.Label102.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label102.Name = "Label102"
        Me.Label102.Size = New System.Drawing.Size(16, 15)
        Me.Label102.TabIndex = 34
        Me.Label102.Text = "B"
        '
        'Txt_gm0310
        '
        Me.Txt_gm0310.Location = New System.Drawing.Point(40, 40)
        Me.Txt_gm0310.Margin = New System.Windows.Forms.Padding(4)
        Me.Txt_gm0310.Name = "Txt_gm0310"
        Me.Txt_gm0310.Size = New System.Drawing.Size(62, 22)
        Me.Txt_gm0310.TabIndex = 35
        Me.Txt_gm0310.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Tab_P033
        '
        Me.Tab_P033.Controls.Add(Me.Gpb_gm0316)
        Me.Tab_P033.Controls.Add(Me.Bt_Help0303)
        Me.Tab_P033.Controls.Add(Me.Gpb_gm0314)
        Me.Tab_P033.Controls.Add(Me.Gpb_gm0311)
        Me.Tab_P033.Controls.Add(Me.Gpb_gm0308)
        Me.Tab_P033.Controls.Add(Me.Gpb_gm0310)
        Me.Tab_P033.Controls.Add(Me.Gpb_gm0309)
        Me.Tab_P033.Location = New System.Drawing.Point(4, 28)
        Me.Tab_P033.Margin = New System.Windows.Forms.Padding(4)
        Me.Tab_P033.Name = "Tab_P033"
        Me.Tab_P033.Padding = New System.Windows.Forms.Padding(4)
        Me.Tab_P033.Size = New System.Drawing.Size(936, 534)
        Me.Tab_P033.TabIndex = 3
        Me.Tab_P033.Text = "プレストレス"
        Me.Tab_P033.UseVisualStyleBackColor = True
        '
        'Gpb_gm0316
        '
        Me.Gpb_gm0316.Controls.Add(Me.Label300)
        Me.Gpb_gm0316.Controls.Add(Me.Txt_gm0348)
        Me.Gpb_gm0316.Location = New System.Drawing.Point(480, 420)
        Me.Gpb_gm0316.Margin = New System.Windows.Forms.Padding(4)
        Me.Gpb_gm0316.Name = "Gpb_gm0316"
        Me.Gpb_gm0316.Padding = New System.Windows.Forms.Padding(4)
        Me.Gpb_gm0316.Size = New System.Drawing.Size(200, 56)
        Me.Gpb_gm0316.TabIndex = 0
        Me.Gpb_gm0316.TabStop = False
        Me.Gpb_gm0316.Text = "その他"
        '
        'Label300
        '
        Me.Label300.AutoSize = True
        Me.Label300.Location = New System.Drawing.Point(10, 26)
        Me.Label300.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label300.Name = "Label300"
        Me.Label300.Size = New System.Drawing.Size(37, 15)
        Me.Label300.TabIndex = 0
        Me.Label300.Text = "係数"
        '
        'Txt_gm0348
        '
        Me.Txt_gm0348.Location = New System.Drawing.Point(100, 22)
        Me.Txt_gm0348.Margin = New System.Windows.Forms.Padding(4)
        Me.Txt_gm0348.Name = "Txt_gm0348"
        Me.Txt_gm0348.Size = New System.Drawing.Size(81, 22)
        Me.Txt_gm0348.TabIndex = 1
        Me.Txt_gm0348.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Bt_Help0303
        '
        Me.Bt_Help0303.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Bt_Help0303.Location = New System.Drawing.Point(863, 1)
        Me.Bt_Help0303.Margin = New System.Windows.Forms.Padding(4)
        Me.Bt_Help0303.Name = "Bt_Help0303"
        Me.Bt_Help0303.Size = New System.Drawing.Size(60, 22)
        Me.Bt_Help0303.TabIndex = 1
        Me.Bt_Help0303.Text = "ヘルプ"
        Me.Bt_Help0303.UseVisualStyleBackColor = True
        '
        'Gpb_gm0314
        '
        Me.Gpb_gm0314.Controls.Add(Me.Label248)
        Me.Gpb_gm0314.Controls.Add(Me.Label186)
        Me.Gpb_gm0314.Controls.Add(Me.Txt_gm0357)
        Me.Gpb_gm0314.Controls.Add(Me.Txt_gm0356)
        Me.Gpb_gm0314.Location = New System.Drawing.Point(670, 26)
        Me.Gpb_gm0314.Margin = New System.Windows.Forms.Padding(4)
        Me.Gpb_gm0314.Name = "Gpb_gm0314"
        Me.Gpb_gm0314.Padding = New System.Windows.Forms.Padding(4)
        Me.Gpb_gm0314.Size = New System.Drawing.Size(256, 56)
        Me.Gpb_gm0314.TabIndex = 2
        Me.Gpb_gm0314.TabStop = False
        Me.Gpb_gm0314.Text = "応力－ひずみ曲線の係数"
        '
        'Label248
        '
        Me.Label248.AutoSize = True
        Me.Label248.Location = New System.Drawing.Point(14, 26)
        Me.Label248.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label248.Name = "Label248"
        Me.Label248.Size = New System.Drawing.Size(15, 15)
        Me.Label248.TabIndex = 0
        Me.Label248.Text = "α"
        '
        'Label186
        '
        Me.Label186.AutoSize = True
        Me.Label186.Location = New System.Drawing.Point(128, 26)
        Me.Label186.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label186.Name = "Label186"
        Me.Label186.Size = New System.Drawing.Size(15, 15)
        Me.Label186.TabIndex = 1
        Me.Label186.Text = "β"
        '
        'Txt_gm0357
        '
        Me.Txt_gm0357.Location = New System.Drawing.Point(148, 22)
        Me.Txt_gm0357.Margin = New System.Windows.Forms.Padding(4)
        Me.Txt_gm0357.Name = "Txt_gm0357"
        Me.Txt_gm0357.Size = New System.Drawing.Size(81, 22)
        Me.Txt_gm0357.TabIndex = 2
        Me.Txt_gm0357.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Txt_gm0356
        '
        Me.Txt_gm0356.Location = New System.Drawing.Point(34, 22)
        Me.Txt_gm0356.Margin = New System.Windows.Forms.Padding(4)
        Me.Txt_gm0356.Name = "Txt_gm0356"
        Me.Txt_gm0356.Size = New System.Drawing.Size(81, 22)
        Me.Txt_gm0356.TabIndex = 3
        Me.Txt_gm0356.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Gpb_gm0311
        '
        Me.Gpb_gm0311.Controls.Add(Me.Gpb_gm0312)
        Me.Gpb_gm0311.Controls.Add(Me.Gpb_gm0313)
        Me.Gpb_gm0311.Controls.Add(Me.Gpb_gm0315)
        Me.Gpb_gm0311.Location = New System.Drawing.Point(480, 88)
        Me.Gpb_gm0311.Margin = New System.Windows.Forms.Padding(4)
        Me.Gpb_gm0311.Name = "Gpb_gm0311"
        Me.Gpb_gm0311.Padding = New System.Windows.Forms.Padding(4)
        Me.Gpb_gm0311.Size = New System.Drawing.Size(446, 326)
        Me.Gpb_gm0311.TabIndex = 3
        Me.Gpb_gm0311.TabStop = False
        Me.Gpb_gm0311.Text = "主桁のプレストレス導入"
        '
        'Gpb_gm0312
        '
        Me.Gpb_gm0312.Controls.Add(Me.Label48)
        Me.Gpb_gm0312.Controls.Add(Me.Txt_gm0351)
        Me.Gpb_gm0312.Controls.Add(Me.Label89)
        Me.Gpb_gm0312.Controls.Add(Me.Label80)
        Me.Gpb_gm0312.Controls.Add(Me.Txt_gm0352)
        Me.Gpb_gm0312.Controls.Add(Me.Label79)
        Me.Gpb_gm0312.Controls.Add(Me.Txt_gm0350)
        Me.Gpb_gm0312.Location = New System.Drawing.Point(8, 20)
        Me.Gpb_gm0312.Margin = New System.Windows.Forms.Padding(4)
        Me.Gpb_gm0312.Name = "Gpb_gm0312"
        Me.Gpb_gm0312.Padding = New System.Windows.Forms.Padding(4)
        Me.Gpb_gm0312.Size = New System.Drawing.Size(430, 94)
        Me.Gpb_gm0312.TabIndex = 0
        Me.Gpb_gm0312.TabStop = False
        Me.Gpb_gm0312.Text = "導入前"
        '
        'Label48
        '
        Me.Label48.AutoSize = True
        Me.Label48.Location = New System.Drawing.Point(10, 46)
        Me.Label48.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(214, 15)
        Me.Label48.TabIndex = 0
        Me.Label48.Text = "レラクセーション率(高温養生)"
        '
        'Txt_gm0351
        '
        Me.Txt_gm0351.Location = New System.Drawing.Point(250, 42)
        Me.Txt_gm0351.Margin = New System.Windows.Forms.Padding(4)
        Me.Txt_gm0351.Name = "Txt_gm0351"
        Me.Txt_gm0351.Size = New System.Drawing.Size(81, 22)
        Me.Txt_gm0351.TabIndex = 1
        Me.Txt_gm0351.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label89
        '
        Me.Label89.AutoSize = True
        Me.Label89.Location = New System.Drawing.Point(336, 70)
        Me.Label89.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label89.Name = "Label89"
        Me.Label89.Size = New System.Drawing.Size(66, 15)
        Me.Label89.TabIndex = 2
        Me.Label89.Text = "(kN/mm2)"
        '
        'Label80
        '
        Me.Label80.AutoSize = True
        Me.Label80.Location = New System.Drawing.Point(10, 70)
        Me.Label80.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label80.Name = "Label80"
        Me.Label80.Size = New System.Drawing.Size(82, 15)
        Me.Label80.TabIndex = 3
        Me.Label80.Text = "ヤング係数"
        '
        'Txt_gm0352
        '
        Me.Txt_gm0352.Location = New System.Drawing.Point(250, 66)
        Me.Txt_gm0352.Margin = New System.Windows.Forms.Padding(4)
        Me.Txt_gm0352.Name = "Txt_gm0352"
        Me.Txt_gm0352.Size = New System.Drawing.Size(81, 22)
        Me.Txt_gm0352.TabIndex = 4
        Me.Txt_gm0352.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label79
        '
        Me.Label79.AutoSize = True
        Me.Label79.Location = New System.Drawing.Point(10, 22)
        Me.Label79.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label79.Name = "Label79"
        Me.Label79.Size = New System.Drawing.Size(142, 15)
        Me.Label79.TabIndex = 5
        Me.Label79.Text = "レラクセーション率"
        '
        'Txt_gm0350
        '
        Me.Txt_gm0350.Location = New System.Drawing.Point(250, 18)
        Me.Txt_gm0350.Margin = New System.Windows.Forms.Padding(4)
        Me.Txt_gm0350.Name = "Txt_gm0350"
        Me.Txt_gm0350.Size = New System.Drawing.Size(81, 22)
        Me.Txt_gm0350.TabIndex = 6
        Me.Txt_gm0350.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Gpb_gm0313
        '
        Me.Gpb_gm0313.Controls.Add(Me.Gpb_gm0317)
        Me.Gpb_gm0313.Controls.Add(Me.Label95)
        Me.Gpb_gm0313.Controls.Add(Me.Txt_gm0360)
        Me.Gpb_gm0313.Controls.Add(Me.Label57)
        Me.Gpb_gm0313.Controls.Add(Me.Label61)
        Me.Gpb_gm0313.Controls.Add(Me.Txt_gm0355)
        Me.Gpb_gm0313.Controls.Add(Me.Label58)
        Me.Gpb_gm0313.Controls.Add(Me.Label60)
        Me.Gpb_gm0313.Controls.Add(Me.Txt_gm0354)
        Me.Gpb_gm0313.Controls.Add(Me.Label94)
        Me.Gpb_gm0313.Controls.Add(Me.Txt_gm0353)
        Me.Gpb_gm0313.Location = New System.Drawing.Point(8, 118)
        Me.Gpb_gm0313.Margin = New System.Windows.Forms.Padding(4)
        Me.Gpb_gm0313.Name = "Gpb_gm0313"
        Me.Gpb_gm0313.Padding = New System.Windows.Forms.Padding(4)
        Me.Gpb_gm0313.Size = New System.Drawing.Size(430, 124)
        Me.Gpb_gm0313.TabIndex = 1
        Me.Gpb_gm0313.TabStop = False
        Me.Gpb_gm0313.Text = "摩擦・セット量"
        '
        'Gpb_gm0317
        '
        Me.Gpb_gm0317.Controls.Add(Me.Opt_gm0303)
        Me.Gpb_gm0317.Controls.Add(Me.Opt_gm0302)
        Me.Gpb_gm0317.Location = New System.Drawing.Point(330, 14)
        Me.Gpb_gm0317.Margin = New System.Windows.Forms.Padding(4)
        Me.Gpb_gm0317.Name = "Gpb_gm0317"
        Me.Gpb_gm0317.Padding = New System.Windows.Forms.Padding(4)
        Me.Gpb_gm0317.Size = New System.Drawing.Size(94, 54)
        Me.Gpb_gm0317.TabIndex = 0
        Me.Gpb_gm0317.TabStop = False
        Me.Gpb_gm0317.Text = "Mss"
        '
        'Opt_gm0303
        '
        Me.Opt_gm0303.Appearance = System.Windows.Forms.Appearance.Button
        Me.Opt_gm0303.Location = New System.Drawing.Point(48, 20)
        Me.Opt_gm0303.Margin = New System.Windows.Forms.Padding(4)
        Me.Opt_gm0303.Name = "Opt_gm0303"
        Me.Opt_gm0303.Size = New System.Drawing.Size(42, 24)
        Me.Opt_gm0303.TabIndex = 0
        Me.Opt_gm0303.TabStop = True
        Me.Opt_gm0303.Text = "入力"
        Me.Opt_gm0303.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Opt_gm0303.UseVisualStyleBackColor = True
        '
        'Opt_gm0302
        '
        Me.Opt_gm0302.Appearance = System.Windows.Forms.Appearance.Button
        Me.Opt_gm0302.Location = New System.Drawing.Point(4, 20)
        Me.Opt_gm0302.Margin = New System.Windows.Forms.Padding(4)
        Me.Opt_gm0302.Name = "Opt_gm0302"
        Me.Opt_gm0302.Size = New System.Drawing.Size(42, 24)
        Me.Opt_gm0302.TabIndex = 1
        Me.Opt_gm0302.TabStop = True
        Me.Opt_gm0302.Text = "計算"
        Me.Opt_gm0302.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Opt_gm0302.UseVisualStyleBackColor = True
        '
        'Label95
        '
        Me.Label95.AutoSize = True
        Me.Label95.Location = New System.Drawing.Point(10, 98)
        Me.Label95.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label95.Name = "Label95"
        Me.Label95.Size = New System.Drawing.Size(31, 15)
        Me.Label95.TabIndex = 1
        Me.Label95.Text = "Mss"
        '
        'Txt_gm0360
        '
        Me.Txt_gm0360.Location = New System.Drawing.Point(200, 94)
        Me.Txt_gm0360.Margin = New System.Windows.Forms.Padding(4)
        Me.Txt_gm0360.Name = "Txt_gm0360"
        Me.Txt_gm0360.Size = New System.Drawing.Size(81, 22)
        Me.Txt_gm0360.TabIndex = 2
        Me.Txt_gm0360.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label57
        '
        Me.Label57.AutoSize = True
        Me.Label57.Location = New System.Drawing.Point(10, 70)
        Me.Label57.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label57.Name = "Label57"
        Me.Label57.Size = New System.Drawing.Size(67, 15)
        Me.Label57.TabIndex = 3
        Me.Label57.Text = "セット量"
        '
        'Label61
        '
        Me.Label61.AutoSize = True
        Me.Label61.Location = New System.Drawing.Point(286, 70)
        Me.Label61.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label61.Name = "Label61"
        Me.Label61.Size = New System.Drawing.Size(38, 15)
        Me.Label61.TabIndex = 4
        Me.Label61.Text = "(mm)"
        '
        'Txt_gm0355
        '
        Me.Txt_gm0355.Location = New System.Drawing.Point(200, 66)
        Me.Txt_gm0355.Margin = New System.Windows.Forms.Padding(4)
        Me.Txt_gm0355.Name = "Txt_gm0355"
        Me.Txt_gm0355.Size = New System.Drawing.Size(81, 22)
        Me.Txt_gm0355.TabIndex = 5
        Me.Txt_gm0355.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label58
        '
        Me.Label58.AutoSize = True
        Me.Label58.Location = New System.Drawing.Point(10, 46)
        Me.Label58.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label58.Name = "Label58"
        Me.Label58.Size = New System.Drawing.Size(127, 15)
        Me.Label58.TabIndex = 6
        Me.Label58.Text = "引張端からの長さ"
        '
        'Label60
        '
        Me.Label60.AutoSize = True
        Me.Label60.Location = New System.Drawing.Point(286, 46)
        Me.Label60.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label60.Name = "Label60"
        Me.Label60.Size = New System.Drawing.Size(28, 15)
        Me.Label60.TabIndex = 7
        Me.Label60.Text = "(m)"
        '
        'Txt_gm0354
        '
        Me.Txt_gm0354.Location = New System.Drawing.Point(200, 42)
        Me.Txt_gm0354.Margin = New System.Windows.Forms.Padding(4)
        Me.Txt_gm0354.Name = "Txt_gm0354"
        Me.Txt_gm0354.Size = New System.Drawing.Size(81, 22)
        Me.Txt_gm0354.TabIndex = 8
        Me.Txt_gm0354.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label94
        '
        Me.Label94.AutoSize = True
        Me.Label94.Location = New System.Drawing.Point(10, 22)
        Me.Label94.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label94.Name = "Label94"
        Me.Label94.Size = New System.Drawing.Size(67, 15)
        Me.Label94.TabIndex = 9
        Me.Label94.Text = "摩擦係数"
        '
        'Txt_gm0353
        '
        Me.Txt_gm0353.Location = New System.Drawing.Point(200, 18)
        Me.Txt_gm0353.Margin = New System.Windows.Forms.Padding(4)
        Me.Txt_gm0353.Name = "Txt_gm0353"
        Me.Txt_gm0353.Size = New System.Drawing.Size(81, 22)
        Me.Txt_gm0353.TabIndex = 10
        Me.Txt_gm0353.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Gpb_gm0315
        '
        Me.Gpb_gm0315.Controls.Add(Me.Label81)
        Me.Gpb_gm0315.Controls.Add(Me.Txt_gm0359)
        Me.Gpb_gm0315.Controls.Add(Me.Label84)
        Me.Gpb_gm0315.Controls.Add(Me.Txt_gm0358)
        Me.Gpb_gm0315.Location = New System.Drawing.Point(8, 246)
        Me.Gpb_gm0315.Margin = New System.Windows.Forms.Padding(4)
        Me.Gpb_gm0315.Name = "Gpb_gm0315"
        Me.Gpb_gm0315.Padding = New System.Windows.Forms.Padding(4)
        Me.Gpb_gm0315.Size = New System.Drawing.Size(430, 72)
        Me.Gpb_gm0315.TabIndex = 2
        Me.Gpb_gm0315.TabStop = False
        Me.Gpb_gm0315.Text = "最終値"
        '
        'Label81
        '
        Me.Label81.AutoSize = True
        Me.Label81.Location = New System.Drawing.Point(10, 22)
        Me.Label81.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label81.Name = "Label81"
        Me.Label81.Size = New System.Drawing.Size(97, 15)
        Me.Label81.TabIndex = 0
        Me.Label81.Text = "クリープ係数"
        '
        'Txt_gm0359
        '
        Me.Txt_gm0359.Location = New System.Drawing.Point(200, 42)
        Me.Txt_gm0359.Margin = New System.Windows.Forms.Padding(4)
        Me.Txt_gm0359.Name = "Txt_gm0359"
        Me.Txt_gm0359.Size = New System.Drawing.Size(81, 22)
        Me.Txt_gm0359.TabIndex = 1
        Me.Txt_gm0359.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label84
        '
        Me.Label84.AutoSize = True
        Me.Label84.Location = New System.Drawing.Point(10, 46)
        Me.Label84.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label84.Name = "Label84"
        Me.Label84.Size = New System.Drawing.Size(82, 15)
        Me.Label84.TabIndex = 2
        Me.Label84.Text = "乾燥収縮度"
        '
        'Txt_gm0358
        '
        Me.Txt_gm0358.Location = New System.Drawing.Point(200, 18)
        Me.Txt_gm0358.Margin = New System.Windows.Forms.Padding(4)
        Me.Txt_gm0358.Name = "Txt_gm0358"
        Me.Txt_gm0358.Size = New System.Drawing.Size(81, 22)
        Me.Txt_gm0358.TabIndex = 3
        Me.Txt_gm0358.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Gpb_gm0308
        '
        Me.Gpb_gm0308.Controls.Add(Me.Pnl_gm0305)
        Me.Gpb_gm0308.Controls.Add(Me.Pnl_gm0304)
        Me.Gpb_gm0308.Controls.Add(Me.Chk_gm0305)
        Me.Gpb_gm0308.Controls.Add(Me.Chk_gm0303)
        Me.Gpb_gm0308.Controls.Add(Me.Btn_gm0305)
        Me.Gpb_gm0308.Controls.Add(Me.Txt_gm0363)
        Me.Gpb_gm0308.Controls.Add(Me.Txt_gm0362)
        Me.Gpb_gm0308.Controls.Add(Me.Txt_gm0361)
        Me.Gpb_gm0308.Controls.Add(Me.Txt_gm0336)
        Me.Gpb_gm0308.Controls.Add(Me.Label535)
        Me.Gpb_gm0308.Controls.Add(Me.Lbl_gm0309)
        Me.Gpb_gm0308.Controls.Add(Me.Lbl_gm0307)
        Me.Gpb_gm0308.Controls.Add(Me.Label78)
        Me.Gpb_gm0308.Controls.Add(Me.Label75)
        Me.Gpb_gm0308.Controls.Add(Me.Txt_gm0335)
        Me.Gpb_gm0308.Controls.Add(Me.Label70)
        Me.Gpb_gm0308.Controls.Add(Me.Label74)
        Me.Gpb_gm0308.Controls.Add(Me.Label69)
        Me.Gpb_gm0308.Controls.Add(Me.Label64)
        Me.Gpb_gm0308.Controls.Add(Me.Txt_gm0333)
        Me.Gpb_gm0308.Controls.Add(Me.Txt_gm0334)
        Me.Gpb_gm0308.Controls.Add(Me.Txt_gm0332)
        Me.Gpb_gm0308.Controls.Add(Me.Txt_gm0330)
        Me.Gpb_gm0308.Controls.Add(Me.Txt_gm0328)
        Me.Gpb_gm0308.Controls.Add(Me.Cmb_gm0303)
        Me.Gpb_gm0308.Controls.Add(Me.Txt_gm0326)
        Me.Gpb_gm0308.Controls.Add(Me.Txt_gm0324)
        Me.Gpb_gm0308.Controls.Add(Me.Label72)
        Me.Gpb_gm0308.Controls.Add(Me.Txt_gm0331)
        Me.Gpb_gm0308.Controls.Add(Me.Txt_gm0329)
        Me.Gpb_gm0308.Controls.Add(Me.Label68)
        Me.Gpb_gm0308.Controls.Add(Me.Label66)
        Me.Gpb_gm0308.Controls.Add(Me.Label156)
        Me.Gpb_gm0308.Controls.Add(Me.Txt_gm0327)
        Me.Gpb_gm0308.Controls.Add(Me.Label157)
        Me.Gpb_gm0308.Controls.Add(Me.Label73)
        Me.Gpb_gm0308.Controls.Add(Me.Label71)
        Me.Gpb_gm0308.Controls.Add(Me.Cmb_gm0302)
        Me.Gpb_gm0308.Controls.Add(Me.Txt_gm0325)
        Me.Gpb_gm0308.Controls.Add(Me.Txt_gm0323)
        Me.Gpb_gm0308.Controls.Add(Me.Label67)
        Me.Gpb_gm0308.Controls.Add(Me.Label65)
        Me.Gpb_gm0308.Controls.Add(Me.Label63)
        Me.Gpb_gm0308.Location = New System.Drawing.Point(10, 8)
        Me.Gpb_gm0308.Margin = New System.Windows.Forms.Padding(4)
        Me.Gpb_gm0308.Name = "Gpb_gm0308"
        Me.Gpb_gm0308.Padding = New System.Windows.Forms.Padding(4)
        Me.Gpb_gm0308.Size = New System.Drawing.Size(460, 376)
        Me.Gpb_gm0308.TabIndex = 4
        Me.Gpb_gm0308.TabStop = False
        Me.Gpb_gm0308.Text = "PC鋼材"
        '
        'Pnl_gm0305
        '
        Me.Pnl_gm0305.Controls.Add(Me.Txt_gm0364)
        Me.Pnl_gm0305.Controls.Add(Me.Txt_gm0365)
        Me.Pnl_gm0305.Location = New System.Drawing.Point(185, 69)
        Me.Pnl_gm0305.Margin = New System.Windows.Forms.Padding(4)
        Me.Pnl_gm0305.Name = "Pnl_gm0305"
        Me.Pnl_gm0305.Size = New System.Drawing.Size(200, 27)
        Me.Pnl_gm0305.TabIndex = 0
        '
        'Txt_gm0364
        '
        Me.Txt_gm0364.Location = New System.Drawing.Point(0, 2)
        Me.Txt_gm0364.Margin = New System.Windows.Forms.Padding(4)
        Me.Txt_gm0364.Name = "Txt_gm0364"
        Me.Txt_gm0364.Size = New System.Drawing.Size(81, 22)
        Me.Txt_gm0364.TabIndex = 0
        Me.Txt_gm0364.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Txt_gm0365
        '
        Me.Txt_gm0365.Location = New System.Drawing.Point(100, 2)
        Me.Txt_gm0365.Margin = New System.Windows.Forms.Padding(4)
        Me.Txt_gm0365.Name = "Txt_gm0365"
        Me.Txt_gm0365.Size = New System.Drawing.Size(81, 22)
        Me.Txt_gm0365.TabIndex = 1
        Me.Txt_gm0365.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Pnl_gm0304
        '
        Me.Pnl_gm0304.Controls.Add(Me.Cmb_gm0304)
        Me.Pnl_gm0304.Controls.Add(Me.Cmb_gm0305)
        Me.Pnl_gm0304.Controls.Add(Me.Lbl_gm0308)
        Me.Pnl_gm0304.Location = New System.Drawing.Point(185, 69)
        Me.Pnl_gm0304.Margin = New System.Windows.Forms.Padding(4)
        Me.Pnl_gm0304.Name = "Pnl_gm0304"
        Me.Pnl_gm0304.Size = New System.Drawing.Size(200, 27)
        Me.Pnl_gm0304.TabIndex = 1
        '
        'Cmb_gm0304
        '
        Me.Cmb_gm0304.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Cmb_gm0304.FormattingEnabled = True
        Me.Cmb_gm0304.Location = New System.Drawing.Point(0, 2)
        Me.Cmb_gm0304.Margin = New System.Windows.Forms.Padding(4)
        Me.Cmb_gm0304.Name = "Cmb_gm0304"
        Me.Cmb_gm0304.Size = New System.Drawing.Size(95, 23)
        Me.Cmb_gm0304.TabIndex = 0
        '
        'Cmb_gm0305
        '
        Me.Cmb_gm0305.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Cmb_gm0305.FormattingEnabled = True
        Me.Cmb_gm0305.Location = New System.Drawing.Point(100, 2)
        Me.Cmb_gm0305.Margin = New System.Windows.Forms.Padding(4)
        Me.Cmb_gm0305.Name = "Cmb_gm0305"
        Me.Cmb_gm0305.Size = New System.Drawing.Size(95, 23)
        Me.Cmb_gm0305.TabIndex = 1
        '
        'Lbl_gm0308
        '
        Me.Lbl_gm0308.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Lbl_gm0308.Location = New System.Drawing.Point(0, 2)
        Me.Lbl_gm0308.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Lbl_gm0308.Name = "Lbl_gm0308"
        Me.Lbl_gm0308.Size = New System.Drawing.Size(95, 22)
        Me.Lbl_gm0308.TabIndex = 2
        Me.Lbl_gm0308.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Chk_gm0305
        '
        Me.Chk_gm0305.AutoSize = True
        Me.Chk_gm0305.Location = New System.Drawing.Point(392, 73)
        Me.Chk_gm0305.Margin = New System.Windows.Forms.Padding(4)
        Me.Chk_gm0305.Name = "Chk_gm0305"
        Me.Chk_gm0305.Size = New System.Drawing.Size(60, 19)
        Me.Chk_gm0305.TabIndex = 2
        Me.Chk_gm0305.Text = "k入力"
        Me.Chk_gm0305.UseVisualStyleBackColor = True
        '
        'Chk_gm0303
        '
        Me.Chk_gm0303.AutoSize = True
        Me.Chk_gm0303.Location = New System.Drawing.Point(12, 292)
        Me.Chk_gm0303.Margin = New System.Windows.Forms.Padding(4)
        Me.Chk_gm0303.Name = "Chk_gm0303"
        Me.Chk_gm0303.Size = New System.Drawing.Size(206, 19)
        Me.Chk_gm0303.TabIndex = 3
        Me.Chk_gm0303.Text = "横桁端部の鋼材を設定する"
        Me.Chk_gm0303.UseVisualStyleBackColor = True
        '
        'Btn_gm0305
        '
        Me.Btn_gm0305.Location = New System.Drawing.Point(372, 312)
        Me.Btn_gm0305.Margin = New System.Windows.Forms.Padding(4)
        Me.Btn_gm0305.Name = "Btn_gm0305"
        Me.Btn_gm0305.Size = New System.Drawing.Size(80, 28)
        Me.Btn_gm0305.TabIndex = 4
        Me.Btn_gm0305.Text = "端部本数"
        Me.Btn_gm0305.UseVisualStyleBackColor = True
        '
        'Txt_gm0363
        '
        Me.Txt_gm0363.Location = New System.Drawing.Point(285, 343)
        Me.Txt_gm0363.Margin = New System.Windows.Forms.Padding(4)
        Me.Txt_gm0363.Name = "Txt_gm0363"
        Me.Txt_gm0363.Size = New System.Drawing.Size(81, 22)
        Me.Txt_gm0363.TabIndex = 5
        Me.Txt_gm0363.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Txt_gm0362
        '
        Me.Txt_gm0362.Location = New System.Drawing.Point(185, 343)
        Me.Txt_gm0362.Margin = New System.Windows.Forms.Padding(4)
        Me.Txt_gm0362.Name = "Txt_gm0362"
        Me.Txt_gm0362.Size = New System.Drawing.Size(81, 22)
        Me.Txt_gm0362.TabIndex = 6
        Me.Txt_gm0362.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Txt_gm0361
        '
        Me.Txt_gm0361.Location = New System.Drawing.Point(285, 316)
        Me.Txt_gm0361.Margin = New System.Windows.Forms.Padding(4)
        Me.Txt_gm0361.Name = "Txt_gm0361"
        Me.Txt_gm0361.Size = New System.Drawing.Size(81, 22)
        Me.Txt_gm0361.TabIndex = 7
        Me.Txt_gm0361.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Txt_gm0336
        '
        Me.Txt_gm0336.Location = New System.Drawing.Point(285, 260)
        Me.Txt_gm0336.Margin = New System.Windows.Forms.Padding(4)
        Me.Txt_gm0336.Name = "Txt_gm0336"
        Me.Txt_gm0336.Size = New System.Drawing.Size(81, 22)
        Me.Txt_gm0336.TabIndex = 8
        Me.Txt_gm0336.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label535
        '
        Me.Label535.AutoSize = True
        Me.Label535.Location = New System.Drawing.Point(30, 347)
        Me.Label535.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label535.Name = "Label535"
        Me.Label535.Size = New System.Drawing.Size(112, 15)
        Me.Label535.TabIndex = 9
        Me.Label535.Text = "偏心距離 (mm)"
        '
        'Lbl_gm0309
        '
        Me.Lbl_gm0309.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Lbl_gm0309.Location = New System.Drawing.Point(185, 98)
        Me.Lbl_gm0309.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Lbl_gm0309.Name = "Lbl_gm0309"
        Me.Lbl_gm0309.Size = New System.Drawing.Size(81, 22)
        Me.Lbl_gm0309.TabIndex = 10
        Me.Lbl_gm0309.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Lbl_gm0307
        '
        Me.Lbl_gm0307.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Lbl_gm0307.Location = New System.Drawing.Point(185, 44)
        Me.Lbl_gm0307.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Lbl_gm0307.Name = "Lbl_gm0307"
        Me.Lbl_gm0307.Size = New System.Drawing.Size(95, 22)
        Me.Lbl_gm0307.TabIndex = 11
        Me.Lbl_gm0307.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label78
        '
        Me.Label78.AutoSize = True
        Me.Label78.Location = New System.Drawing.Point(30, 320)
        Me.Label78.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label78.Name = "Label78"
        Me.Label78.Size = New System.Drawing.Size(106, 15)
        Me.Label78.TabIndex = 12
        Me.Label78.Text = "鋼材本数 (本)"
        '
        'Label75
        '
        Me.Label75.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label75.Location = New System.Drawing.Point(285, 20)
        Me.Label75.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label75.Name = "Label75"
        Me.Label75.Size = New System.Drawing.Size(95, 20)
        Me.Label75.TabIndex = 13
        Me.Label75.Text = "横桁部"
        Me.Label75.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Txt_gm0335
        '
        Me.Txt_gm0335.Location = New System.Drawing.Point(185, 260)
        Me.Txt_gm0335.Margin = New System.Windows.Forms.Padding(4)
        Me.Txt_gm0335.Name = "Txt_gm0335"
        Me.Txt_gm0335.Size = New System.Drawing.Size(81, 22)
        Me.Txt_gm0335.TabIndex = 14
        Me.Txt_gm0335.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label70
        '
        Me.Label70.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label70.Location = New System.Drawing.Point(185, 20)
        Me.Label70.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label70.Name = "Label70"
        Me.Label70.Size = New System.Drawing.Size(95, 20)
        Me.Label70.TabIndex = 15
        Me.Label70.Text = "主桁部"
        Me.Label70.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label74
        '
        Me.Label74.AutoSize = True
        Me.Label74.Location = New System.Drawing.Point(372, 264)
        Me.Label74.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label74.Name = "Label74"
        Me.Label74.Size = New System.Drawing.Size(38, 15)
        Me.Label74.TabIndex = 16
        Me.Label74.Text = "(mm)"
        '
        'Label69
        '
        Me.Label69.AutoSize = True
        Me.Label69.Location = New System.Drawing.Point(12, 264)
        Me.Label69.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label69.Name = "Label69"
        Me.Label69.Size = New System.Drawing.Size(67, 15)
        Me.Label69.TabIndex = 17
        Me.Label69.Text = "偏心距離"
        '
        'Label64
        '
        Me.Label64.AutoSize = True
        Me.Label64.Location = New System.Drawing.Point(12, 237)
        Me.Label64.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label64.Name = "Label64"
        Me.Label64.Size = New System.Drawing.Size(142, 15)
        Me.Label64.TabIndex = 18
        Me.Label64.Text = "引張強度の制限係数"
        '
        'Txt_gm0333
        '
        Me.Txt_gm0333.Location = New System.Drawing.Point(185, 233)
        Me.Txt_gm0333.Margin = New System.Windows.Forms.Padding(4)
        Me.Txt_gm0333.Name = "Txt_gm0333"
        Me.Txt_gm0333.Size = New System.Drawing.Size(81, 22)
        Me.Txt_gm0333.TabIndex = 19
        Me.Txt_gm0333.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Txt_gm0334
        '
        Me.Txt_gm0334.Location = New System.Drawing.Point(285, 233)
        Me.Txt_gm0334.Margin = New System.Windows.Forms.Padding(4)
        Me.Txt_gm0334.Name = "Txt_gm0334"
        Me.Txt_gm0334.Size = New System.Drawing.Size(81, 22)
        Me.Txt_gm0334.TabIndex = 20
        Me.Txt_gm0334.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Txt_gm0332
        '
        Me.Txt_gm0332.Location = New System.Drawing.Point(285, 206)
        Me.Txt_gm0332.Margin = New System.Windows.Forms.Padding(4)
        Me.Txt_gm0332.Name = "Txt_gm0332"
        Me.Txt_gm0332.Size = New System.Drawing.Size(81, 22)
        Me.Txt_gm0332.TabIndex = 21
        Me.Txt_gm0332.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Txt_gm0330
        '
        Me.Txt_gm0330.Location = New System.Drawing.Point(285, 179)
        Me.Txt_gm0330.Margin = New System.Windows.Forms.Padding(4)
        Me.Txt_gm0330.Name = "Txt_gm0330"
        Me.Txt_gm0330.Size = New System.Drawing.Size(81, 22)
        Me.Txt_gm0330.TabIndex = 22
        Me.Txt_gm0330.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Txt_gm0328
        '
        Me.Txt_gm0328.Location = New System.Drawing.Point(285, 152)
        Me.Txt_gm0328.Margin = New System.Windows.Forms.Padding(4)
        Me.Txt_gm0328.Name = "Txt_gm0328"
        Me.Txt_gm0328.Size = New System.Drawing.Size(81, 22)
        Me.Txt_gm0328.TabIndex = 23
        Me.Txt_gm0328.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Cmb_gm0303
        '
        Me.Cmb_gm0303.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Cmb_gm0303.FormattingEnabled = True
        Me.Cmb_gm0303.Location = New System.Drawing.Point(285, 44)
        Me.Cmb_gm0303.Margin = New System.Windows.Forms.Padding(4)
        Me.Cmb_gm0303.Name = "Cmb_gm0303"
        Me.Cmb_gm0303.Size = New System.Drawing.Size(95, 23)
        Me.Cmb_gm0303.TabIndex = 24
        '
        'Txt_gm0326
        '
        Me.Txt_gm0326.Location = New System.Drawing.Point(285, 125)
        Me.Txt_gm0326.Margin = New System.Windows.Forms.Padding(4)
        Me.Txt_gm0326.Name = "Txt_gm0326"
        Me.Txt_gm0326.Size = New System.Drawing.Size(81, 22)
        Me.Txt_gm0326.TabIndex = 25
        Me.Txt_gm0326.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Txt_gm0324
        '
        Me.Txt_gm0324.Location = New System.Drawing.Point(285, 98)
        Me.Txt_gm0324.Margin = New System.Windows.Forms.Padding(4)
        Me.Txt_gm0324.Name = "Txt_gm0324"
        Me.Txt_gm0324.Size = New System.Drawing.Size(81, 22)
        Me.Txt_gm0324.TabIndex = 26
        Me.Txt_gm0324.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label72
        '
        Me.Label72.AutoSize = True
        Me.Label72.Location = New System.Drawing.Point(12, 210)
        Me.Label72.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label72.Name = "Label72"
        Me.Label72.Size = New System.Drawing.Size(157, 15)
        Me.Label72.TabIndex = 27
        Me.Label72.Text = "降伏応力度の制限係数"
        '
        'Txt_gm0331
        '
        Me.Txt_gm0331.Location = New System.Drawing.Point(185, 206)
        Me.Txt_gm0331.Margin = New System.Windows.Forms.Padding(4)
        Me.Txt_gm0331.Name = "Txt_gm0331"
        Me.Txt_gm0331.Size = New System.Drawing.Size(81, 22)
        Me.Txt_gm0331.TabIndex = 28
        Me.Txt_gm0331.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Txt_gm0329
        '
        Me.Txt_gm0329.Location = New System.Drawing.Point(185, 179)
        Me.Txt_gm0329.Margin = New System.Windows.Forms.Padding(4)
        Me.Txt_gm0329.Name = "Txt_gm0329"
        Me.Txt_gm0329.Size = New System.Drawing.Size(81, 22)
        Me.Txt_gm0329.TabIndex = 29
        Me.Txt_gm0329.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label68
        '
        Me.Label68.AutoSize = True
        Me.Label68.Location = New System.Drawing.Point(372, 183)
        Me.Label68.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label68.Name = "Label68"
        Me.Label68.Size = New System.Drawing.Size(64, 15)
        Me.Label68.TabIndex = 30
        Me.Label68.Text = "(N/mm2)"
        '
        'Label66
        '
        Me.Label66.AutoSize = True
        Me.Label66.Location = New System.Drawing.Point(12, 183)
        Me.Label66.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label66.Name = "Label66"
        Me.Label66.Size = New System.Drawing.Size(112, 15)
        Me.Label66.TabIndex = 31
        Me.Label66.Text = "初期緊張応力度"
        '
        'Label156
        '
        Me.Label156.AutoSize = True
        Me.Label156.Location = New System.Drawing.Point(372, 156)
        Me.Label156.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label156.Name = "Label156"
        Me.Label156.Size = New System.Drawing.Size(64, 15)
        Me.Label156.TabIndex = 32
        Me.Label156.Text = "(N/mm2)"
        '
        'Txt_gm0327
        '
        Me.Txt_gm0327.Location = New System.Drawing.Point(185, 152)
        Me.Txt_gm0327.Margin = New System.Windows.Forms.Padding(4)
        Me.Txt_gm0327.Name = "Txt_gm0327"
        Me.Txt_gm0327.Size = New System.Drawing.Size(81, 22)
        Me.Txt_gm0327.TabIndex = 33
        Me.Txt_gm0327.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label157
        '
        Me.Label157.AutoSize = True
        Me.Label157.Location = New System.Drawing.Point(12, 156)
        Me.Label157.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label157.Name = "Label157"
        Me.Label157.Size = New System.Drawing.Size(67, 15)
        Me.Label157.TabIndex = 34
        Me.Label157.Text = "引張強度"
        '
        'Label73
        '
        Me.Label73.AutoSize = True
        Me.Label73.Location = New System.Drawing.Point(372, 129)
        Me.Label73.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label73.Name = "Label73"
        Me.Label73.Size = New System.Drawing.Size(64, 15)
        Me.Label73.TabIndex = 35
        Me.Label73.Text = "(N/mm2)"
        '
        'Label71
        '
        Me.Label71.AutoSize = True
        Me.Label71.Location = New System.Drawing.Point(12, 129)
        Me.Label71.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label71.Name = "Label71"
        Me.Label71.Size = New System.Drawing.Size(82, 15)
        Me.Label71.TabIndex = 36
        Me.Label71.Text = "降伏応力度"
        '
        'Cmb_gm0302
        '
        Me.Cmb_gm0302.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Cmb_gm0302.FormattingEnabled = True
        Me.Cmb_gm0302.Location = New System.Drawing.Point(185, 44)
        Me.Cmb_gm0302.Margin = New System.Windows.Forms.Padding(4)
        Me.Cmb_gm0302.Name = "Cmb_gm0302"
        Me.Cmb_gm0302.Size = New System.Drawing.Size(95, 23)
        Me.Cmb_gm0302.TabIndex = 37
        '
        'Txt_gm0325
        '
        Me.Txt_gm0325.Location = New System.Drawing.Point(185, 125)
        Me.Txt_gm0325.Margin = New System.Windows.Forms.Padding(4)
        Me.Txt_gm0325.Name = "Txt_gm0325"
        Me.Txt_gm0325.Size = New System.Drawing.Size(81, 22)
        Me.Txt_gm0325.TabIndex = 38
        Me.Txt_gm0325.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Txt_gm0323
        '
        Me.Txt_gm0323.Location = New System.Drawing.Point(185, 98)
        Me.Txt_gm0323.Margin = New System.Windows.Forms.Padding(4)
        Me.Txt_gm0323.Name = "Txt_gm0323"
        Me.Txt_gm0323.Size = New System.Drawing.Size(81, 22)
        Me.Txt_gm0323.TabIndex = 39
        Me.Txt_gm0323.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label67
        '
        Me.Label67.AutoSize = True
        Me.Label67.Location = New System.Drawing.Point(12, 102)
        Me.Label67.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label67.Name = "Label67"
        Me.Label67.Size = New System.Drawing.Size(106, 15)
        Me.Label67.TabIndex = 40
        Me.Label67.Text = "鋼材本数 (本)"
        '
        'Label65
        '
        Me.Label65.AutoSize = True
        Me.Label65.Location = New System.Drawing.Point(12, 75)
        Me.Label65.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label65.Name = "Label65"
        Me.Label65.Size = New System.Drawing.Size(52, 15)
        Me.Label65.TabIndex = 41
        Me.Label65.Text = "鋼材径"
        '
        'Label63
        '
        Me.Label63.AutoSize = True
        Me.Label63.Location = New System.Drawing.Point(12, 48)
        Me.Label63.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label63.Name = "Label63"
        Me.Label63.Size = New System.Drawing.Size(67, 15)
        Me.Label63.TabIndex = 42
        Me.Label63.Text = "鋼材種類"
        '
        'Gpb_gm0310
        '
        Me.Gpb_gm0310.Controls.Add(Me.Lbl_gm0310)
        Me.Gpb_gm0310.Controls.Add(Me.Label82)
        Me.Gpb_gm0310.Controls.Add(Me.Txt_gm0349)
        Me.Gpb_gm0310.Location = New System.Drawing.Point(480, 26)
        Me.Gpb_gm0310.Margin = New System.Windows.Forms.Padding(4)
        Me.Gpb_gm0310.Name = "Gpb_gm0310"
        Me.Gpb_gm0310.Padding = New System.Windows.Forms.Padding(4)
        Me.Gpb_gm0310.Size = New System.Drawing.Size(180, 56)
        Me.Gpb_gm0310.TabIndex = 5
        Me.Gpb_gm0310.TabStop = False
        Me.Gpb_gm0310.Text = "打設経過年数"
        '
        'Lbl_gm0310
        '
        Me.Lbl_gm0310.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Lbl_gm0310.Location = New System.Drawing.Point(16, 22)
        Me.Lbl_gm0310.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Lbl_gm0310.Name = "Lbl_gm0310"
        Me.Lbl_gm0310.Size = New System.Drawing.Size(81, 22)
        Me.Lbl_gm0310.TabIndex = 0
        Me.Lbl_gm0310.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label82
        '
        Me.Label82.AutoSize = True
        Me.Label82.Location = New System.Drawing.Point(104, 26)
        Me.Label82.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label82.Name = "Label82"
        Me.Label82.Size = New System.Drawing.Size(36, 15)
        Me.Label82.TabIndex = 1
        Me.Label82.Text = "(年)"
        '
        'Txt_gm0349
        '
        Me.Txt_gm0349.Location = New System.Drawing.Point(16, 22)
        Me.Txt_gm0349.Margin = New System.Windows.Forms.Padding(4)
        Me.Txt_gm0349.Name = "Txt_gm0349"
        Me.Txt_gm0349.Size = New System.Drawing.Size(81, 22)
        Me.Txt_gm0349.TabIndex = 2
        Me.Txt_gm0349.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Gpb_gm0309
        '
        Me.Gpb_gm0309.Controls.Add(Me.Label90)
        Me.Gpb_gm0309.Controls.Add(Me.Label91)
        Me.Gpb_gm0309.Controls.Add(Me.Label97)
        Me.Gpb_gm0309.Controls.Add(Me.Txt_gm0347)
        Me.Gpb_gm0309.Controls.Add(Me.Txt_gm0345)
        Me.Gpb_gm0309.Controls.Add(Me.Txt_gm0343)
        Me.Gpb_gm0309.Controls.Add(Me.Txt_gm0341)
        Me.Gpb_gm0309.Controls.Add(Me.Label85)
        Me.Gpb_gm0309.Controls.Add(Me.Txt_gm0342)
        Me.Gpb_gm0309.Controls.Add(Me.Label87)
        Me.Gpb_gm0309.Controls.Add(Me.Label86)
        Me.Gpb_gm0309.Controls.Add(Me.Txt_gm0346)
        Me.Gpb_gm0309.Controls.Add(Me.Txt_gm0344)
        Me.Gpb_gm0309.Controls.Add(Me.Label83)
        Me.Gpb_gm0309.Controls.Add(Me.Txt_gm0340)
        Me.Gpb_gm0309.Location = New System.Drawing.Point(10, 390)
        Me.Gpb_gm0309.Margin = New System.Windows.Forms.Padding(4)
        Me.Gpb_gm0309.Name = "Gpb_gm0309"
        Me.Gpb_gm0309.Padding = New System.Windows.Forms.Padding(4)
        Me.Gpb_gm0309.Size = New System.Drawing.Size(460, 138)
        Me.Gpb_gm0309.TabIndex = 6
        Me.Gpb_gm0309.TabStop = False
        Me.Gpb_gm0309.Text = "主桁連結時"
        '
        'Label90
        '
        Me.Label90.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label90.Location = New System.Drawing.Point(185, 16)
        Me.Label90.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label90.Name = "Label90"
        Me.Label90.Size = New System.Drawing.Size(95, 20)
        Me.Label90.TabIndex = 0
        Me.Label90.Text = "主桁部"
        Me.Label90.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label91
        '
        Me.Label91.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label91.Location = New System.Drawing.Point(285, 16)
        Me.Label91.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label91.Name = "Label91"
        Me.Label91.Size = New System.Drawing.Size(95, 20)
        Me.Label91.TabIndex = 1
        Me.Label91.Text = "横桁部"
        Me.Label91.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label97
        '
        Me.Label97.AutoSize = True
        Me.Label97.Location = New System.Drawing.Point(372, 66)
        Me.Label97.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label97.Name = "Label97"
        Me.Label97.Size = New System.Drawing.Size(66, 15)
        Me.Label97.TabIndex = 2
        Me.Label97.Text = "(kN/mm2)"
        '
        'Txt_gm0347
        '
        Me.Txt_gm0347.Location = New System.Drawing.Point(285, 110)
        Me.Txt_gm0347.Margin = New System.Windows.Forms.Padding(4)
        Me.Txt_gm0347.Name = "Txt_gm0347"
        Me.Txt_gm0347.Size = New System.Drawing.Size(81, 22)
        Me.Txt_gm0347.TabIndex = 3
        Me.Txt_gm0347.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Txt_gm0345
        '
        Me.Txt_gm0345.Location = New System.Drawing.Point(285, 86)
        Me.Txt_gm0345.Margin = New System.Windows.Forms.Padding(4)
        Me.Txt_gm0345.Name = "Txt_gm0345"
        Me.Txt_gm0345.Size = New System.Drawing.Size(81, 22)
        Me.Txt_gm0345.TabIndex = 4
        Me.Txt_gm0345.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Txt_gm0343
        '
        Me.Txt_gm0343.Location = New System.Drawing.Point(285, 62)
        Me.Txt_gm0343.Margin = New System.Windows.Forms.Padding(4)
        Me.Txt_gm0343.Name = "Txt_gm0343"
        Me.Txt_gm0343.Size = New System.Drawing.Size(81, 22)
        Me.Txt_gm0343.TabIndex = 5
        Me.Txt_gm0343.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Txt_gm0341
        '
        Me.Txt_gm0341.Location = New System.Drawing.Point(285, 38)
        Me.Txt_gm0341.Margin = New System.Windows.Forms.Padding(4)
        Me.Txt_gm0341.Name = "Txt_gm0341"
        Me.Txt_gm0341.Size = New System.Drawing.Size(81, 22)
        Me.Txt_gm0341.TabIndex = 6
        Me.Txt_gm0341.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label85
        '
        Me.Label85.AutoSize = True
        Me.Label85.Location = New System.Drawing.Point(12, 66)
        Me.Label85.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label85.Name = "Label85"
        Me.Label85.Size = New System.Drawing.Size(82, 15)
        Me.Label85.TabIndex = 7
        Me.Label85.Text = "ヤング係数"
        '
        'Txt_gm0342
        '
        Me.Txt_gm0342.Location = New System.Drawing.Point(185, 62)
        Me.Txt_gm0342.Margin = New System.Windows.Forms.Padding(4)
        Me.Txt_gm0342.Name = "Txt_gm0342"
        Me.Txt_gm0342.Size = New System.Drawing.Size(81, 22)
        Me.Txt_gm0342.TabIndex = 8
        Me.Txt_gm0342.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label87
        '
        Me.Label87.AutoSize = True
        Me.Label87.Location = New System.Drawing.Point(12, 114)
        Me.Label87.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label87.Name = "Label87"
        Me.Label87.Size = New System.Drawing.Size(82, 15)
        Me.Label87.TabIndex = 9
        Me.Label87.Text = "乾燥収縮度"
        '
        'Label86
        '
        Me.Label86.AutoSize = True
        Me.Label86.Location = New System.Drawing.Point(12, 90)
        Me.Label86.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label86.Name = "Label86"
        Me.Label86.Size = New System.Drawing.Size(97, 15)
        Me.Label86.TabIndex = 10
        Me.Label86.Text = "クリープ係数"
        '
        'Txt_gm0346
        '
        Me.Txt_gm0346.Location = New System.Drawing.Point(185, 110)
        Me.Txt_gm0346.Margin = New System.Windows.Forms.Padding(4)
        Me.Txt_gm0346.Name = "Txt_gm0346"
        Me.Txt_gm0346.Size = New System.Drawing.Size(81, 22)
        Me.Txt_gm0346.TabIndex = 11
        Me.Txt_gm0346.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Txt_gm0344
        '
        Me.Txt_gm0344.Location = New System.Drawing.Point(185, 86)
        Me.Txt_gm0344.Margin = New System.Windows.Forms.Padding(4)
        Me.Txt_gm0344.Name = "Txt_gm0344"
        Me.Txt_gm0344.Size = New System.Drawing.Size(81, 22)
        Me.Txt_gm0344.TabIndex = 12
        Me.Txt_gm0344.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label83
        '
        Me.Label83.AutoSize = True
        Me.Label83.Location = New System.Drawing.Point(12, 42)
        Me.Label83.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label83.Name = "Label83"
        Me.Label83.Size = New System.Drawing.Size(142, 15)
        Me.Label83.TabIndex = 13
        Me.Label83.Text = "レラクセーション率"
        '
        'Txt_gm0340
        '
        Me.Txt_gm0340.Location = New System.Drawing.Point(185, 38)
        Me.Txt_gm0340.Margin = New System.Windows.Forms.Padding(4)
        Me.Txt_gm0340.Name = "Txt_gm0340"
        Me.Txt_gm0340.Size = New System.Drawing.Size(81, 22)
        Me.Txt_gm0340.TabIndex = 14
        Me.Txt_gm0340.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'OpenFileDialog1
        '
        Me.OpenFileDialog1.FileName = "OpenFileDialog1"
        '
        'ImageList4
        '
        Me.ImageList4.ImageStream = CType(resources.GetObject("ImageList4.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ImageList4.TransparentColor = System.Drawing.Color.Transparent
        Me.ImageList4.Images.SetKeyName(0, "check_off.png")
        Me.ImageList4.Images.SetKeyName(1, "check_onn.png")
        '
        'FrmM_SelnovoHri
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1067, 960)
        Me.Controls.Add(Me.Tab_C003)
        Me.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Margin = New System.Windows.Forms.Padding(4)
        Me.Name = "FrmM_SelnovoHri"
        Me.Text = "FrmM_SelnovoHri"
        Me.Tab_C003.ResumeLayout(False)
        Me.Tab_P030.ResumeLayout(False)
        Me.Gpb_gm0301.ResumeLayout(False)
        Me.Gpb_gm0301.PerformLayout()
        Me.Gpb_gm0302.ResumeLayout(False)
        CType(Me.GridofSdn_Hky11, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Gpb_gm0331.ResumeLayout(False)
        CType(Me.Pic_gm0300, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Gpb_gm0300.ResumeLayout(False)
        Me.Panel125.ResumeLayout(False)
        Me.Panel125.PerformLayout()
        Me.Panel124.ResumeLayout(False)
        Me.Panel124.PerformLayout()
        Me.Pnl_gm0300.ResumeLayout(False)
        CType(Me.GridofHoro0, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridofHoro1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Pnl_gm0301.ResumeLayout(False)
        CType(Me.GridofHoro2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridofHoro3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel123.ResumeLayout(False)
        Me.Panel122.ResumeLayout(False)
        Me.Panel122.PerformLayout()
        Me.Panel117.ResumeLayout(False)
        Me.Tab_P031.ResumeLayout(False)
        CType(Me.Pic_gm0301, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Gpb_gm0303.ResumeLayout(False)
        Me.Gpb_gm0303.PerformLayout()
        CType(Me.GridofHoroLen, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Tab_P032.ResumeLayout(False)
        Me.Tab_P032.PerformLayout()
        Me.Pnl_gm0303.ResumeLayout(False)
        CType(Me.Pic_gm0304, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Pnl_gm0302.ResumeLayout(False)
        CType(Me.Pic_gm0302, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Pic_gm0303, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Gpb_gm0306.ResumeLayout(False)
        Me.Gpb_gm0306.PerformLayout()
        Me.GroupBox41.ResumeLayout(False)
        Me.Panel56.ResumeLayout(False)
        CType(Me.GridofSykPC, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel116.ResumeLayout(False)
        Me.Panel116.PerformLayout()
        CType(Me.GridofTKNum11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridofHrSgn10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridofTKNum10, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel143.ResumeLayout(False)
        Me.Gpb_gm0307.ResumeLayout(False)
        CType(Me.GridofSdn_Hky10, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Gpb_gm0304.ResumeLayout(False)
        Me.Gpb_gm0304.PerformLayout()
        Me.Gpb_gm0305.ResumeLayout(False)
        Me.Gpb_gm0305.PerformLayout()
        Me.Tab_P033.ResumeLayout(False)
        Me.Gpb_gm0316.ResumeLayout(False)
        Me.Gpb_gm0316.PerformLayout()
        Me.Gpb_gm0314.ResumeLayout(False)
        Me.Gpb_gm0314.PerformLayout()
        Me.Gpb_gm0311.ResumeLayout(False)
        Me.Gpb_gm0312.ResumeLayout(False)
        Me.Gpb_gm0312.PerformLayout()
        Me.Gpb_gm0313.ResumeLayout(False)
        Me.Gpb_gm0313.PerformLayout()
        Me.Gpb_gm0317.ResumeLayout(False)
        Me.Gpb_gm0315.ResumeLayout(False)
        Me.Gpb_gm0315.PerformLayout()
        Me.Gpb_gm0308.ResumeLayout(False)
        Me.Gpb_gm0308.PerformLayout()
        Me.Pnl_gm0305.ResumeLayout(False)
        Me.Pnl_gm0305.PerformLayout()
        Me.Pnl_gm0304.ResumeLayout(False)
        Me.Gpb_gm0310.ResumeLayout(False)
        Me.Gpb_gm0310.PerformLayout()
        Me.Gpb_gm0309.ResumeLayout(False)
        Me.Gpb_gm0309.PerformLayout()
        Me.ResumeLayout(False)

    End Sub

End Class
