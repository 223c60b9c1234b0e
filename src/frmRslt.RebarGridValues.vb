' Fills the result form's grids with numbers formatted to three decimals. Most values come from
' the Syk.jbp(n).Hr(p).Skr results, and the rest come from khn. After the values are written,
' selected cells are coloured according to Syk.jbp(n).Chk_Genk_Rslt_Sr: zero gives OK_Color, a
' positive result gives NG_Color, and a negative result gives a white background. The 3-argument
' routines use n and p to pick the result set and the panel column. Where a section value mdAs is
' zero, cells are blanked instead.
Imports System.Security.Cryptography
Imports TALLALOR.frmInp
Imports TALLALOR.frmSyk

Imports AS_MSGBOX.MsgBox


Partial Public Class frmRslt
    Inherits System.Windows.Forms.Form



#Region "グリッド　値　設定ルーチン"

    ''' <summary>
    ''' Fills rows 0 to 2 of column 0 at fixed index 2 and colours no cell. Row 2 is Gi(1, 4) *
    ''' mdYd(2) / Ylim(2): with Gi 1.2, mdYd 0.5 and Ylim 2.0 the result is 0.6 / 2.0 = 0.3, which
    ''' "##0.000" shows as "0.300".
    ''' </summary>
    Private Sub Set_Grid_Gk_Sr_Data_kg_y(ByVal Grid As AEC_GRID)

        Dim i As Integer
        i = 2
        Grid.Rows(0).Cells(0).Value = Format(khn.mdYd(i), "##0.000")
        Grid.Rows(1).Cells(0).Value = Format(khn.Ylim(i), "##0.000")
        Grid.Rows(2).Cells(0).Value = Format(khn.Gi(1, 4) * khn.mdYd(i) / khn.Ylim(i), "##0.000")

    End Sub

    Private Sub Set_Grid_Gk_Sr_Data_kg_c(ByVal Grid As AEC_GRID, ByVal n As Integer, ByVal p As Integer)

        Dim i As Integer

        ' Index 1 selects Clim(1) and is also passed to Disp_Ion_Graph and to the check below.
        i = 1

        Grid.Rows(0).Cells(0).Value = Format(Syk.jbp(n).Hr(p).Skr.Cd, "##0.000")
        Grid.Rows(1).Cells(0).Value = Format(khn.Clim(i), "##0.000")
        Grid.Rows(2).Cells(0).Value = Format(Syk.jbp(n).Hr(p).Skr.CdClim, "##0.000")

        ' A zero mdAs(1) hides column p's panel and labels and blanks the three rows already
        ' written above. The colouring step after this If still runs either way.
        If Syk.jbp(n).Sk.mdAs(1) = 0 Then
            Pnl_Cl(3, p).Visible = False
            Lbl_Hr(3, p).Visible = False
            Lbl_Cn(3, p).Visible = False

            Grid.Rows(0).Cells(0).Value = ""
            Grid.Rows(1).Cells(0).Value = ""
            Grid.Rows(2).Cells(0).Value = ""

        Else
            ' Disp_Ion_Graph draws into the two picture boxes for column p and returns the label
            ' text. A return of "XXX" hides both labels, while any other text shows them.
            Lbl_Hr(3, p).Text = Disp_Ion_Graph(Pic_Hg(3, p), Pic_Hr(3, p), i, Syk.jbp(n).Hr(p).Skr.Dd, Syk.jbp(n).Hr(p).Skr.Cjkg(1))
            If Lbl_Hr(3, p).Text = "XXX" Then
                Lbl_Hr(3, p).Visible = False
                Lbl_Cn(3, p).Visible = False
            Else
                Lbl_Hr(3, p).Visible = True
                Lbl_Cn(3, p).Visible = True

            End If
        End If


        ' Only row 2 is coloured. The negative case resets just BackColor, so the cell keeps
        ' whatever ForeColor it had before.
        Select Case CInt(Syk.jbp(n).Chk_Genk_Rslt_Sr(5, p, i, n, 0))
            Case 0
                Grid.Rows(2).Cells(0).Style.ForeColor = Mj_Color
                Grid.Rows(2).Cells(0).Style.BackColor = OK_Color
            Case Is > 0
                Grid.Rows(2).Cells(0).Style.ForeColor = Mj_Color
                Grid.Rows(2).Cells(0).Style.BackColor = NG_Color
            Case Is < 0
                Grid.Rows(2).Cells(0).Style.BackColor = Color.White
        End Select
    End Sub


    Private Sub Set_Grid_Gk_Sr_Data_hg_m(ByVal Grid As AEC_GRID, ByVal n As Integer, ByVal p As Integer)

        Dim i As Integer
        ' Columns 0 and 1 each take element i of the Skr arrays.
        For i = 0 To 1

            ' Values are shown only when both mdAs(0) and mdAs(1) are nonzero; if either is zero,
            ' both columns are blanked.
            If Syk.jbp(n).Sk.mdAs(0) <> 0 And Syk.jbp(n).Sk.mdAs(1) <> 0 Then
                Grid.Rows(0).Cells(i).Value = Format(Syk.jbp(n).Hr(p).Skr.Fsrd(i), "##0.000")
                Grid.Rows(1).Cells(i).Value = Format(Syk.jbp(n).Hr(p).Skr.hgSgFsrd(i), "##0.000")
                Grid.Rows(2).Cells(i).Value = Format(Syk.jbp(n).Hr(p).Skr.Fcrd(i), "##0.000")
                Grid.Rows(3).Cells(i).Value = Format(Syk.jbp(n).Hr(p).Skr.hgSgFcrd(i), "##0.000")

                ' The fifth argument (sw) picks the check: 1 colours the row 1 cell and 2 colours the
                ' row 3 cell.
                Select Case CInt(Syk.jbp(n).Chk_Genk_Rslt_Sr(6, p, i, n, 1))
                    Case 0
                        Grid.Rows(1).Cells(i).Style.ForeColor = Mj_Color
                        Grid.Rows(1).Cells(i).Style.BackColor = OK_Color
                    Case Is > 0
                        Grid.Rows(1).Cells(i).Style.ForeColor = Mj_Color
                        Grid.Rows(1).Cells(i).Style.BackColor = NG_Color
                    Case Is < 0
                        Grid.Rows(1).Cells(i).Style.BackColor = Color.White
                End Select
                Select Case CInt(Syk.jbp(n).Chk_Genk_Rslt_Sr(6, p, i, n, 2))
                    Case 0
                        Grid.Rows(3).Cells(i).Style.ForeColor = Mj_Color
                        Grid.Rows(3).Cells(i).Style.BackColor = OK_Color
                    Case Is > 0
                        Grid.Rows(3).Cells(i).Style.ForeColor = Mj_Color
                        Grid.Rows(3).Cells(i).Style.BackColor = NG_Color
                    Case Is < 0
                        Grid.Rows(3).Cells(i).Style.BackColor = Color.White

                End Select
            Else
                ' Besides blanking the values, the backgrounds of rows 1 and 3 are reset so that
                ' colours from an earlier fill do not remain on empty cells.
                Grid.Rows(0).Cells(i).Value = ""
                Grid.Rows(1).Cells(i).Value = ""
                Grid.Rows(2).Cells(i).Value = ""
                Grid.Rows(3).Cells(i).Value = ""
                Grid.Rows(1).Cells(i).Style.BackColor = Color.White
                Grid.Rows(3).Cells(i).Style.BackColor = Color.White
            End If
        Next
    End Sub

    Private Sub Set_Grid_Gk_Sr_Data_hg_s(ByVal Grid As AEC_GRID, ByVal n As Integer, ByVal p As Integer)

        Dim i As Integer
        For i = 0 To 1

            ' Unlike the routine above, this one fills the grid when either mdAs value is nonzero.
            If Syk.jbp(n).Sk.mdAs(0) <> 0 Or Syk.jbp(n).Sk.mdAs(1) <> 0 Then
                ' HTK.Kei decides which pair of rows carries numbers. A value above zero fills
                ' rows 2 and 3 and puts dashes in rows 0 and 1; otherwise the roles are swapped.
                If Syk.jbp(n).Sk.HTK.Kei > 0 Then
                    Grid.Rows(0).Cells(i).Value = "───"
                    Grid.Rows(1).Cells(i).Value = "───"
                    Grid.Rows(2).Cells(i).Value = Format(Syk.jbp(n).Hr(p).Skr.Fwsrd(i), "##0.000")
                    Grid.Rows(3).Cells(i).Value = Format(Syk.jbp(n).Hr(p).Skr.hgSgFwsrd(i), "##0.000")
                    ' This branch colours only row 3, the ratio row filled just above.
                    Select Case CInt(Syk.jbp(n).Chk_Genk_Rslt_Sr(7, p, i, n, 0))
                        Case 0
                            Grid.Rows(3).Cells(i).Style.ForeColor = Mj_Color
                            Grid.Rows(3).Cells(i).Style.BackColor = OK_Color
                        Case Is > 0
                            Grid.Rows(3).Cells(i).Style.ForeColor = Mj_Color
                            Grid.Rows(3).Cells(i).Style.BackColor = NG_Color
                        Case Is < 0
                            Grid.Rows(3).Cells(i).Style.BackColor = Color.White
                    End Select
                Else
                    Grid.Rows(0).Cells(i).Value = Format(Syk.jbp(n).Hr(p).Skr.Vrcdhg(i), "##0.000")
                    Grid.Rows(1).Cells(i).Value = Format(Syk.jbp(n).Hr(p).Skr.hgVrdVrcd(i), "##0.000")
                    Grid.Rows(2).Cells(i).Value = "───"
                    Grid.Rows(3).Cells(i).Value = "───"

                    ' The check is called with the same arguments as in the other branch, but only
                    ' row 1 is coloured here.
                    Select Case CInt(Syk.jbp(n).Chk_Genk_Rslt_Sr(7, p, i, n, 0))
                        Case 0
                            Grid.Rows(1).Cells(i).Style.ForeColor = Mj_Color
                            Grid.Rows(1).Cells(i).Style.BackColor = OK_Color
                        Case Is > 0
                            Grid.Rows(1).Cells(i).Style.ForeColor = Mj_Color
                            Grid.Rows(1).Cells(i).Style.BackColor = NG_Color

                        Case Is < 0
                            Grid.Rows(1).Cells(i).Style.BackColor = Color.White
                    End Select
                End If
            Else
                ' Blanks the whole column and resets the backgrounds of both rows that either
                ' branch may have coloured.
                Grid.Rows(0).Cells(i).Value = ""
                Grid.Rows(1).Cells(i).Value = ""
                Grid.Rows(2).Cells(i).Value = ""
                Grid.Rows(3).Cells(i).Value = ""
                Grid.Rows(1).Cells(i).Style.BackColor = Color.White
                Grid.Rows(3).Cells(i).Style.BackColor = Color.White
            End If
        Next
    End Sub


#End Region

End Class
