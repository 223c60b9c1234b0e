''' <summary>
''' Colours button-style RadioButtons to show whether they are checked and enabled.
''' AddHandlerToRadioButtons searches a parent recursively and hooks CheckedChanged and
''' EnabledChanged on every RadioButton whose Appearance is Button. Both handlers call
''' UpdateRadioButtonBackColor, so colours change only when one of those events fires, not at
''' registration.
''' </summary>
Module Custom_Opt
    ''' <summary>
    '''スタイルがボタンに設定されているRadioButtonコントロールにコントロール色を設定
    '''</summary>
    ''' <param name="parent"></param>
    ''' <remarks></remarks>
    Public Sub AddHandlerToRadioButtons(ByVal parent As Control)
        For Each Ctr As Control In parent.Controls
            If TypeOf Ctr Is RadioButton Then
                If CType(Ctr, RadioButton).Appearance = Appearance.Button Then
                    AddHandler CType(Ctr, RadioButton).CheckedChanged, AddressOf RadioButton_CheckedChanged
                    AddHandler CType(Ctr, RadioButton).EnabledChanged, AddressOf RadioButton_EnabledChanged
                End If
            ElseIf Ctr.HasChildren Then
                AddHandlerToRadioButtons(Ctr)
            End If
        Next Ctr
    End Sub

    Private Sub RadioButton_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        UpdateRadioButtonBackColor(CType(sender, RadioButton))
    End Sub

    Private Sub RadioButton_EnabledChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        UpdateRadioButtonBackColor(CType(sender, RadioButton))
    End Sub

    ''' <summary>
    ''' There are four back colours: checked and enabled gives SkyBlue; checked and disabled gives
    ''' LightGray at alpha 192; unchecked and enabled gives RGB 235,235,248; unchecked and disabled
    ''' gives Transparent.
    ''' </summary>
    Private Sub UpdateRadioButtonBackColor(ByVal radioButton As RadioButton)
        If radioButton.Checked Then
            If radioButton.Enabled Then
                radioButton.BackColor = Color.SkyBlue
            Else
                radioButton.BackColor = Color.FromArgb(192,Color.LightGray)
            End If
        Else
            If radioButton.Enabled Then
                radioButton.BackColor =  Color.FromArgb(235,235,248)
            Else
                radioButton.BackColor = Color.Transparent
            End If
        End If
        ' The text colour depends only on Enabled: ControlText when enabled, RGB 205,205,205 when
        ' disabled.
        If radioButton.Enabled Then
            radioButton.ForeColor = SystemColors.ControlText
        Else
            radioButton.ForeColor = Color.FromArgb(205, 205, 205)
            radioButton.Invalidate() 'Form.ActivateとWindowActivateの間に色が変わらないので再描画
        End If
    End Sub

End Module
