''' <summary>
''' Takes one settlement value, shows it with three decimals when the box is left, and on OK passes
''' it to frmMain.Set_Cal_Chinka before closing with an OK result.
''' </summary>
Public Class frmChinka

    '沈下量の入力値を整える
    Private Sub Txt_gm0000_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Txt_gm0000.Leave
        ' Val gives 0 for non-numbers, so "abc" becomes "0.000" and "1.5" becomes "1.500".
        Txt_gm0000.Text = Format(Val(Txt_gm0000.Text), "#0.000")
    End Sub

    '沈下量を上部工・水深・土層・腐食・補強の各標高へ反映する
    Private Sub Bt_OK_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Bt_OK.Click
        Call frmMain.Set_Cal_Chinka(Val(Txt_gm0000.Text))
        Me.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub

End Class
