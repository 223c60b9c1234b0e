' Sets up the result form as it loads, taking all of its choices from FILE_IO_RT.khn. It moves to
' the main form's position and handles each of two indices by S_Hoko and psw, enabling toolbar
' buttons and filling combo rows. It then checks the lowest of buttons 0 and 1 that qualified.
' YkkTnb decides whether one group of grids and panels is visible, and S_Sekkei picks one of two
' caption sets for the group boxes.
Option Explicit On
Partial Public Class frmRslt
    Inherits System.Windows.Forms.Form

    Private Sub frmRslt_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.Left = frmMain.Left
        Me.Top = frmMain.Top
        ' All four buttons start disabled, so only the branches below turn any back on, and only
        ' for indices whose S_Hoko is nonzero.
        For j As Integer = 0 To 3
            ToolBt(j).Enabled = False
        Next
        Draw_Ion_Cl.Chk_Genk_sg_Ion_max(Pic_Hr000)

        ' 999 means no index qualified; otherwise it holds the lowest button number, 0 or 1, seen
        ' among the qualifying indices.
        Dim ChkFS_MIN As Integer = 999
        For k As Integer = 0 To 1
            If FILE_IO_RT.khn.S_Hoko(k) <> 0 Then
                ' A psw of zero enables button 0 and fills the row-0 combos; any other value
                ' enables buttons 1 to 3 and fills rows 1 to 4.
                If FILE_IO_RT.khn.psw(k) = 0 Then
                    ToolBt(0).Enabled = True
                    For i As Integer = 0 To 1
                        Set_Cmb_Uk(Cmb_HR_gm(0, i))
                    Next
                    If 0 < ChkFS_MIN Then
                        ChkFS_MIN = 0
                    End If
                Else
                    ToolBt(1).Enabled = True
                    ToolBt(2).Enabled = True
                    ToolBt(3).Enabled = True
                    For i As Integer = 0 To 1
                        Set_Cmb_Rn(Cmb_HR_gm(1, i))
                        Set_Cmb_Sk(Cmb_HR_gm(2, i))
                        Set_Cmb_Yk(Cmb_HR_gm(3, i))
                        Set_Cmb_Sr(Cmb_HR_gm(4, i))
                    Next
                    If 1 < ChkFS_MIN Then
                        ChkFS_MIN = 1
                    End If
                End If
            End If
            ' Runs for both indices even when S_Hoko is zero; sw_EDT_HR(k) must be -1 or a valid
            ' item index, or the assignment throws.
            Cmb_Edt(k).SelectedIndex = FILE_IO_RT.khn.sw_EDT_HR(k)
        Next
        ' Example: index 0 with psw 1 sets the value to 1, then index 1 with psw 0 lowers it to 0,
        ' so button 0 is checked; if both S_Hoko are zero, no button is checked.
        If ChkFS_MIN <> 999 Then ToolBt(ChkFS_MIN).Checked = True

        ' Zero hides the same eight controls that any other value shows.
        If FILE_IO_RT.khn.YkkTnb = 0 Then
            GridofTK_Yk10.Visible = False
            Label476.Visible = False
            Panel252.Visible = False
            Panel253.Visible = False
            GridofTK_Yk11.Visible = False
            Label605.Visible = False
            Panel523.Visible = False
            Panel517.Visible = False
        Else
            GridofTK_Yk10.Visible = True
            Label476.Visible = True
            Panel252.Visible = True
            Panel253.Visible = True
            GridofTK_Yk11.Visible = True
            Label605.Visible = True
            Panel523.Visible = True
            Panel517.Visible = True
        End If

        ' Zero gives limit-state captions, and any other value gives safety, serviceability and
        ' durability captions; Gpb_Syk has four rows, the other group boxes two.
        If FILE_IO_RT.khn.S_Sekkei = 0 Then
            For j As Integer = 0 To 1
                Gpb_Uke(j, 0).Text = "終局限界状態の検討"
                Gpb_Uke(j, 1).Text = "使用限界状態の検討"
                Gpb_Uke(j, 2).Text = "性能の経時変化の検討"
                Gpb_Uke(j, 3).Text = "疲労限界状態の検討"

                Gpb_Rnt(j, 0).Text = "終局限界状態の検討"
                Gpb_Rnt(j, 1).Text = "使用限界状態の検討"
                Gpb_Rnt(j, 2).Text = "性能の経時変化の検討"
                Gpb_Rnt(j, 3).Text = "疲労限界状態の検討"

                Gpb_Ykk(j, 0).Text = "終局限界状態の検討"
                Gpb_Ykk(j, 1).Text = "使用限界状態の検討"

            Next

            For j As Integer = 0 To 3
                Gpb_Syk(j, 0).Text = "終局限界状態の検討"
                Gpb_Syk(j, 1).Text = "使用限界状態の検討"
                Gpb_Syk(j, 2).Text = "性能の経時変化の検討"
                Gpb_Syk(j, 3).Text = "疲労限界状態の検討"
            Next
        Else
            For j As Integer = 0 To 1
                Gpb_Uke(j, 0).Text = "安全性(断面破壊)の検討"
                Gpb_Uke(j, 1).Text = "使用性の検討"
                Gpb_Uke(j, 2).Text = "耐久性の検討"
                Gpb_Uke(j, 3).Text = "安全性(疲労破壊)の検討"

                Gpb_Rnt(j, 0).Text = "安全性(断面破壊)の検討"
                Gpb_Rnt(j, 1).Text = "使用性の検討"
                Gpb_Rnt(j, 2).Text = "耐久性の検討"
                Gpb_Rnt(j, 3).Text = "安全性(疲労破壊)の検討"

                Gpb_Ykk(j, 0).Text = "安全性(断面破壊)の検討"
                Gpb_Ykk(j, 1).Text = "使用限界状態の検討"
            Next

            For j As Integer = 0 To 3
                Gpb_Syk(j, 0).Text = "安全性(断面破壊)の検討"
                Gpb_Syk(j, 1).Text = "使用性の検討"
                Gpb_Syk(j, 2).Text = "耐久性の検討"
                Gpb_Syk(j, 3).Text = "安全性(疲労破壊)の検討"
            Next
        End If
        '検討結果一覧は本画面のモーダルループが始まってから表示する（Load 中に表示するとループに無効にされる）
        Me.BeginInvoke(New MethodInvoker(AddressOf frmRTList.Show))
    End Sub

End Class
