' Collects the form's separately named controls into indexed arrays so later code can reach them
' by position, then sets their starting state. Each picture box gets a blank bitmap, with a
' Graphics object kept in Pic_bm for drawing onto it. Text boxes are right-aligned with the shared
' font, the grid setup helpers run, and the five TK combos are hidden. Code that indexes these
' arrays depends on Set_Control_Uke having run first.
Imports AS_MSGBOX.MsgBox
Imports AECLicense2.License

Partial Public Class FrmM_SelnovoUke
    Inherits System.Windows.Forms.Form

    '***▼テキストボックス▼***

    '***▼ラジオボタン▼***
    '***▼チェックボックス▼***

    '■ラベル

    '■グリッド

    '***▼コンボ▼***

    'Hrコンボ（共通 0=内から 1=右 2=左）

    'TK杭芯記号コンボボックス

    '***▼ピクチャーボックス▼***

    '(0=外側から 1=右 2=左)
    'PictureBox格納

    'PictureBox格納（こっちにするのが主流になるのかと）

    'FrmM_SelnovoUke.ToolStripStatusLabel1

    Private Sub FrmM_SelnovoUke_Load(sender As Object, e As EventArgs)

    End Sub

    Public Sub Set_Control_Uke()

        ' Cmb_Hr and Chk_Hr point at the first combo and check box, so code using them acts on
        ' those same controls.
        Cmb_Hr = Cmb_gm0200

        Chk_Hr = Chk_gm0200

        ' An upper bound of 2 gives three slots, 0 to 2, matching Pic_gm0200 to Pic_gm0202, and
        ' Pic_bm must be as long as Pic_gm for the loop below.
        ReDim Pic_bm(2)                                         'PICTUREサイズ特定
        ReDim Pic_gm(2)
        Pic_gm(0) = Pic_gm0200
        Pic_gm(1) = Pic_gm0201
        Pic_gm(2) = Pic_gm0202

        'ビットマップの設定
        Dim p As Integer
        ' Each bitmap takes the box's current client size, and Pic_bm(p) draws straight onto the
        ' image the box shows.
        For p = 0 To Pic_gm.Length - 1

            'ビットマップの初期設定
            Pic_gm(p).Image = New System.Drawing.Bitmap(Pic_gm(p).ClientRectangle.Width, Pic_gm(p).ClientRectangle.Height)
            Pic_bm(p) = Graphics.FromImage(Pic_gm(p).Image)

        Next

        'テキストボックス
        ReDim Txt_gm02(27)

        ' An upper bound of 27 gives 28 slots, and s walks from 0 to 27, so s = 5 holds
        ' Txt_gm0205.
        Dim s As Integer
        s = 0
        Txt_gm02(s) = Txt_gm0200
        s += 1
        Txt_gm02(s) = Txt_gm0201
        s += 1
        Txt_gm02(s) = Txt_gm0202
        s += 1
        Txt_gm02(s) = Txt_gm0203
        s += 1
        Txt_gm02(s) = Txt_gm0204
        s += 1
        Txt_gm02(s) = Txt_gm0205
        s += 1
        Txt_gm02(s) = Txt_gm0206
        s += 1
        Txt_gm02(s) = Txt_gm0207
        s += 1
        Txt_gm02(s) = Txt_gm0208
        s += 1
        Txt_gm02(s) = Txt_gm0209
        s += 1
        Txt_gm02(s) = Txt_gm0210
        s += 1
        Txt_gm02(s) = Txt_gm0211
        s += 1
        Txt_gm02(s) = Txt_gm0212
        s += 1
        Txt_gm02(s) = Txt_gm0213
        s += 1
        Txt_gm02(s) = Txt_gm0214
        s += 1
        Txt_gm02(s) = Txt_gm0215
        s += 1
        Txt_gm02(s) = Txt_gm0216
        s += 1
        Txt_gm02(s) = Txt_gm0217
        s += 1
        Txt_gm02(s) = Txt_gm0218
        s += 1
        Txt_gm02(s) = Txt_gm0219
        s += 1
        Txt_gm02(s) = Txt_gm0220
        s += 1
        Txt_gm02(s) = Txt_gm0221
        s += 1
        Txt_gm02(s) = Txt_gm0222
        s += 1
        Txt_gm02(s) = Txt_gm0223
        s += 1
        Txt_gm02(s) = Txt_gm0224
        s += 1
        Txt_gm02(s) = Txt_gm0225
        s += 1
        Txt_gm02(s) = Txt_gm0226
        s += 1
        Txt_gm02(s) = Txt_gm0227


        Dim l As Integer
        ' Every slot is touched, so an unassigned slot would throw here; the array size and the
        ' assignments above must stay in step.
        For l = 0 To Txt_gm02.Length - 1

            '右寄せ
            Txt_gm02(l).TextAlign = HorizontalAlignment.Right
            Txt_gm02(l).Font = Include.moFnt

        Next

        'チェックボックス
        ReDim Chk_gm02(7)
        ' s restarts at zero, and eight check boxes fill indexes 0 to 7.
        s = 0
        Chk_gm02(s) = Chk_gm0200
        s += 1
        Chk_gm02(s) = Chk_gm0201
        s += 1
        Chk_gm02(s) = Chk_gm0202
        s += 1
        Chk_gm02(s) = Chk_gm0203
        s += 1
        Chk_gm02(s) = Chk_gm0204
        s += 1
        Chk_gm02(s) = Chk_gm0205
        s += 1
        Chk_gm02(s) = Chk_gm0206
        s += 1
        Chk_gm02(s) = Chk_gm0207

        'ラベル
        ReDim Lbl_gm02(4)
        ' Five labels fill indexes 0 to 4.
        s = 0
        Lbl_gm02(s) = Lbl_gm0200
        s += 1
        Lbl_gm02(s) = Lbl_gm0201
        s += 1
        Lbl_gm02(s) = Lbl_gm0202
        s += 1
        Lbl_gm02(s) = Lbl_gm0203
        s += 1
        Lbl_gm02(s) = Lbl_gm0204

        'ラジオボタン
        ReDim Opt_gm02(8)
        ' Nine radio buttons fill indexes 0 to 8.
        s = 0
        Opt_gm02(s) = Opt_gm0200
        s += 1
        Opt_gm02(s) = Opt_gm0201
        s += 1
        Opt_gm02(s) = Opt_gm0202
        s += 1
        Opt_gm02(s) = Opt_gm0203
        s += 1
        Opt_gm02(s) = Opt_gm0204
        s += 1
        Opt_gm02(s) = Opt_gm0205
        s += 1
        Opt_gm02(s) = Opt_gm0206
        s += 1
        Opt_gm02(s) = Opt_gm0207
        s += 1
        Opt_gm02(s) = Opt_gm0208

        'TK杭芯記号コンボボックス
        ReDim Cmb_TKK(2)
        ' Cmb_HTK fills in step with the first two Cmb_TKK slots, so index 0 pairs Cmb_TK0200 with
        ' Cmb_TK0203 and index 1 pairs Cmb_TK0201 with Cmb_TK0204.
        ReDim Cmb_HTK(1)
        s = 0
        Cmb_TKK(s) = Cmb_TK0200
        Cmb_HTK(s) = Cmb_TK0203
        s += 1
        Cmb_TKK(s) = Cmb_TK0201
        Cmb_HTK(s) = Cmb_TK0204
        s += 1
        Cmb_TKK(s) = Cmb_TK0202

        ' The three Cmb_TKK combos get arguments 1, 0 and the two Cmb_HTK combos get 0, 0, and all
        ' five start hidden.
        Set_Cmb_TKK(Cmb_TK0200, 1, 0)
        Cmb_TK0200.Visible = False
        Set_Cmb_TKK(Cmb_TK0201, 1, 0)
        Cmb_TK0201.Visible = False
        Set_Cmb_TKK(Cmb_TK0202, 1, 0)
        Cmb_TK0202.Visible = False
        Set_Cmb_TKK(Cmb_TK0203, 0, 0)
        Cmb_TK0203.Visible = False
        Set_Cmb_TKK(Cmb_TK0204, 0, 0)
        Cmb_TK0204.Visible = False

        'Grid抗体重量、Glength、PileMode
        Set_Grid_PC_Hr(GridofPCJBK_Uke)
        Set_Grid_GLength(GridofGLength)
        Set_Grid_PileMode(GridofPil_Mode)

        ReDim GridofTKNm_Uke(2)
        ReDim GridofSdnHky_U(1)

        GridofTKNm_Uke(0) = GridofTKNum00
        GridofTKNm_Uke(1) = GridofTKNum01
        GridofTKNm_Uke(2) = GridofTKNum02
        GridofSdnHky_U(0) = GridofSdn_Hky00
        GridofSdnHky_U(1) = GridofSdn_Hky01

        'Gridの初期設定
        For s = 0 To 2
            ' Each TK grid is set up with the status label passed in as well.
            Call Set_Grid_TKNum_Hr(GridofTKNm_Uke(s), ToolStripStatusLabel1)
        Next s

        Set_Grid_Uk_Sgn(GridofHrSgn00)
        For s = 0 To 1
            Call Set_Grid_Sdn_Hky(GridofSdnHky_U(s), ToolStripStatusLabel1)
        Next s

        Set_Grid_UkeGPow(GridofUkSKj)

        '「Hr」にチェックを初期設定
        Chk_gm0201.Checked = True
        ' Setting True then False leaves the box unchecked, but any CheckedChanged handler runs
        ' for both changes.
        Chk_gm0201.Checked = False

        ' The grid takes the panel's Location, so with a shared parent it sits at the panel's
        ' top-left corner.
        GridofPCJBK_Uke.Location = Pnl_gm0200.Location

    End Sub

End Class
