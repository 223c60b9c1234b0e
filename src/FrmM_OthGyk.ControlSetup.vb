' Moves one tab's data between the Blgdata structures and this form's controls. Set_Control_Gyk
' must run first. It collects the designer controls into the arrays GridofDMN (2x2), Lbl_gm06
' (2x4) and Txt_gm06 (23 text boxes), formats the grids and numeric boxes, and calls Init on TKC,
' TKD and TKI. SetTabData_Gyk then writes the values from Blgdata into those arrays, and
' GetTabData_Gyk reads them back using the same index layout. Any change to an index in one of
' these two methods must be made in the other as well.
Partial Public Class FrmM_OthGyk
    Inherits System.Windows.Forms.Form

    Private Sub FrmM_OthGyk_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) _
              Handles MyBase.Load


    End Sub
    Public Sub Set_Control_Gyk(ByVal sw As Integer, _
                               ByVal Grid_On_BkColor As System.Drawing.Color)

        'ガードレール部材
        ImgLst = ImageList1
        ' GcImg holds three entries, and slot 2 reuses image 0, so ImageList1 only needs images 0
        ' and 1.
        ReDim GcImg(2)
        GcImg(0) = ImgLst.Images(0)
        GcImg(1) = ImgLst.Images(1)
        GcImg(2) = ImgLst.Images(0)

        ' When sw is zero, the grid keeps its existing check-on cell colour, and Grid_On_BkColor
        ' is ignored.
        If sw <> 0 Then
            GridofTKList.AEC_CellColorCheckOn = Grid_On_BkColor
        End If

        '指定種類一覧
        Set_Grid_TKList(GridofTKList)

        '腹起材質一覧
        ReDim GridofDMN(1, 1)
        ' The 2x2 grid array is filled row by row: j moves along row 0, then i moves to row 1 and
        ' j is reset.
        Dim i As Integer = 0
        Dim j As Integer = 0
        GridofDMN(i, j) = GridofDMN00 : j = j + 1
        GridofDMN(i, j) = GridofDMN01 : i = i + 1

        j = 0
        GridofDMN(i, j) = GridofDMN10 : j = j + 1
        GridofDMN(i, j) = GridofDMN11

        For i = 0 To 1
            For j = 0 To 1
                Set_Grid_DMN(GridofDMN(i, j))
            Next
        Next

        ' Each row of Lbl_gm06 holds four labels. Row 0 holds Lbl_gm0600 to 0603 and row 1 holds
        ' Lbl_gm0604 to 0607. SetTabData_Gyk sets their texts later.
        ReDim Lbl_gm06(1, 3)
        i = 0
        j = 0
        Lbl_gm06(i, j) = Lbl_gm0600 : j = j + 1
        Lbl_gm06(i, j) = Lbl_gm0601 : j = j + 1
        Lbl_gm06(i, j) = Lbl_gm0602 : j = j + 1
        Lbl_gm06(i, j) = Lbl_gm0603 : i = i + 1
        j = 0
        Lbl_gm06(i, j) = Lbl_gm0604 : j = j + 1
        Lbl_gm06(i, j) = Lbl_gm0605 : j = j + 1
        Lbl_gm06(i, j) = Lbl_gm0606 : j = j + 1
        Lbl_gm06(i, j) = Lbl_gm0607

        '数量
        ReDim Txt_gm06(22)
        i = 0
        Txt_gm06(i) = Txt_gm0600 : i = i + 1
        Txt_gm06(i) = Txt_gm0601 : i = i + 1
        Txt_gm06(i) = Txt_gm0602 : i = i + 1
        Txt_gm06(i) = Txt_gm0603 : i = i + 1
        Txt_gm06(i) = Txt_gm0604 : i = i + 1
        Txt_gm06(i) = Txt_gm0605 : i = i + 1
        Txt_gm06(i) = Txt_gm0606 : i = i + 1
        Txt_gm06(i) = Txt_gm0607 : i = i + 1
        Txt_gm06(i) = Txt_gm0608 : i = i + 1
        Txt_gm06(i) = Txt_gm0609 : i = i + 1
        Txt_gm06(i) = Txt_gm0610 : i = i + 1
        Txt_gm06(i) = Txt_gm0611 : i = i + 1
        Txt_gm06(i) = Txt_gm0612 : i = i + 1
        Txt_gm06(i) = Txt_gm0613 : i = i + 1
        Txt_gm06(i) = Txt_gm0614 : i = i + 1
        Txt_gm06(i) = Txt_gm0615 : i = i + 1
        Txt_gm06(i) = Txt_gm0616 : i = i + 1
        Txt_gm06(i) = Txt_gm0617 : i = i + 1
        Txt_gm06(i) = Txt_gm0618 : i = i + 1
        Txt_gm06(i) = Txt_gm0619 : i = i + 1
        Txt_gm06(i) = Txt_gm0620 : i = i + 1
        Txt_gm06(i) = Txt_gm0621 : i = i + 1
        Txt_gm06(i) = Txt_gm0622

        ' Only boxes 0 to 6 and 15 to 22 hold numbers, so only they get right alignment and moFnt.
        ' Boxes 7 to 14 hold the KT_Name text.
        For i = 0 To 6
            Txt_gm06(i).TextAlign = HorizontalAlignment.Right
            Txt_gm06(i).Font = moFnt
        Next

        For i = 15 To 22
            Txt_gm06(i).TextAlign = HorizontalAlignment.Right
            Txt_gm06(i).Font = moFnt
        Next

        'KENZAI CLASS INIT
        TKC.Init()
        TKD.Init()
        TKI.Init()

    End Sub

    Public Sub SetTabData_Gyk()

        '指定種類一覧
        Set_Grid_TKList_Data(GridofTKList)

        Dim i As Integer
        Dim j As Integer

        '腹起材質一覧
        For i = 0 To 1
            For j = 0 To 1
                Set_Grid_DMN_Data(GridofDMN(i, j), i, j)
            Next
        Next

        Pnl_gm0600.Visible = False

        '地盤ジャッキアップ力
        For i = 0 To 1
            ' Boxes 0 and 1 show Jo_Kju with three decimals; for example, 2.5 becomes "2.500".
            Txt_gm06(i).Text = Format$(Blgdata.GPw.Jo_Kju(i), "#0.000")
        Next

        '湧水評価
        Select Case Blgdata.GPw.sw_yat
            Case 0 : Opt_gm0600.Checked = True
            Case 1 : Opt_gm0601.Checked = True
        End Select

        '岩盤掘削方法
        Select Case Blgdata.GPw.sw_ycl
            Case 0 : Opt_gm0602.Checked = True
            Case 1 : Opt_gm0603.Checked = True
            Case 2 : Opt_gm0604.Checked = True
        End Select

        '腹起アーム配置
        If Blgdata.Kihon.UkehariPos = 0 Then
            '第１腹起：水平配置・第２腹起：垂直配置
            i = 1
            ' When UkehariPos is 0, row 1 gets the left/right texts and row 0 gets the sea/land
            ' texts. Any other value swaps the two rows.
            Lbl_gm06(i, 0).Text = "→左側"
            Lbl_gm06(i, 1).Text = "→右側"
            Lbl_gm06(i, 2).Text = "左側←"
            Lbl_gm06(i, 3).Text = "右側←"
            i = 0
            Lbl_gm06(i, 0).Text = "→海側"
            Lbl_gm06(i, 1).Text = "→陸側"
            Lbl_gm06(i, 2).Text = "海側←"
            Lbl_gm06(i, 3).Text = "陸側←"
        Else
            '第１腹起：垂直配置・第２腹起：水平配置
            i = 0
            Lbl_gm06(i, 0).Text = "→左側"
            Lbl_gm06(i, 1).Text = "→右側"
            Lbl_gm06(i, 2).Text = "左側←"
            Lbl_gm06(i, 3).Text = "右側←"
            i = 1
            Lbl_gm06(i, 0).Text = "→海側"
            Lbl_gm06(i, 1).Text = "→陸側"
            Lbl_gm06(i, 2).Text = "海側←"
            Lbl_gm06(i, 3).Text = "陸側←"
        End If

        '重み
        i = 2 : Txt_gm06(i).Text = Format$(Blgdata.GPw.Wm, "#0.0")
        '掘削深さ
        i = 3 : Txt_gm06(i).Text = Format$(Blgdata.GPw.Hm, "#0.000")
        '切梁間隔
        i = 4 : Txt_gm06(i).Text = Format$(Blgdata.GPw.Setgn, "#0.000")
        '腹起間隔
        i = 5 : Txt_gm06(i).Text = Format$(Blgdata.GPw.Kenin, "#0.000")
        '荷重-覆工等
        i = 6 : Txt_gm06(i).Text = Format$(Blgdata.GPw.FKaju, "#0.000")

        For i = 0 To 1
            For j = 0 To 3
                ' Row i and column j map to name box i*4+j+7 and load box i*4+j+15. For example,
                ' i=1 and j=2 give name box 13 and load box 21.
                Txt_gm06(i * 4 + j + 7).Text = Blgdata.GPw.KT_Name(i, j)
                Txt_gm06(i * 4 + j + 15).Text = Format$(Blgdata.GPw.F_Kju(i, j), "#0.000")
            Next
        Next

    End Sub

    Public Sub GetTabData_Gyk()

        '指定種類一覧
        Get_Grid_TKList_Data(GridofTKList)

        Dim i As Integer
        Dim j As Integer

        '腹起材質一覧
        For i = 0 To 1
            For j = 0 To 1
                Get_Grid_DMN_Data(GridofDMN(i, j), i, j)
            Next
        Next

        '地盤ジャッキアップ力
        For i = 0 To 1
            ' Val reads the leading number in the text, so empty or non-numeric text gives 0, and
            ' "1.5m" gives 1.5.
            Blgdata.GPw.Jo_Kju(i) = Val(Txt_gm06(i).Text)
        Next

        '湧水評価
        If Opt_gm0600.Checked = True Then Blgdata.GPw.sw_yat = 0 Else Blgdata.GPw.sw_yat = 1

        '岩盤掘削方法
        If Opt_gm0602.Checked = True Then
            ' The options are tested in order. If neither Opt_gm0602 nor Opt_gm0603 is checked,
            ' sw_ycl becomes 2. In the same way, sw_yat becomes 1 whenever Opt_gm0600 is
            ' unchecked.
            Blgdata.GPw.sw_ycl = 0
        ElseIf Opt_gm0603.Checked = True Then
            Blgdata.GPw.sw_ycl = 1
        Else
            Blgdata.GPw.sw_ycl = 2
        End If

        '重み
        i = 2 : Blgdata.GPw.Wm = Val(Txt_gm06(i).Text)
        '掘削深さ
        i = 3 : Blgdata.GPw.Hm = Val(Txt_gm06(i).Text)
        '切梁間隔
        i = 4 : Blgdata.GPw.Setgn = Val(Txt_gm06(i).Text)
        '腹起間隔
        i = 5 : Blgdata.GPw.Kenin = Val(Txt_gm06(i).Text)
        '荷重-覆工等
        i = 6 : Blgdata.GPw.FKaju = Val(Txt_gm06(i).Text)

        For i = 0 To 1
            For j = 0 To 3
                ' Uses the same index mapping as SetTabData_Gyk. Names are trimmed before they are
                ' stored, and loads go through Val.
                Blgdata.GPw.KT_Name(i, j) = Trim(Txt_gm06(i * 4 + j + 7).Text)
                Blgdata.GPw.F_Kju(i, j) = Val(Txt_gm06(i * 4 + j + 15).Text)
            Next
        Next

    End Sub

End Class
