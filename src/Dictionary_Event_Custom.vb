''' <summary>
''' Paints input controls yellow by property name and restores their earlier colour when the user
''' reaches them. HighlightError stores the earlier colour in the control's Tag, and ClearErrorColor
''' reads it back, so each mapped control's Tag must be a Color or Nothing; any other value makes
''' the cast throw. RegisterInputHandlers covers only controls mapped beforehand.
''' Register_ClearBackColor restores every control at once and leaves Err_Ocr_Flg alone.
''' </summary>
Class Dictionary_Event_Custom
    Private PropertyControlMap As New Dictionary(Of String, Control)
    Public Err_Ocr_Flg As Integer = 0
    Public Sub HighlightError(propertyName As String)
        If PropertyControlMap.ContainsKey(propertyName) Then
            ' A Tag of Nothing converts to Color.Empty here rather than throwing.
            Dim b_col As Color = CType(PropertyControlMap(propertyName).Tag, Color)

            ' すでに黄色に設定されている場合は処理をスキップ
            If b_col = Color.Yellow Then
                Exit Sub
            End If

            ' すでに黄色に設定されていない場合にのみ色を更新
            If PropertyControlMap(propertyName).BackColor <> Color.Yellow Then
                ' The colour is saved only while the control is not yet yellow, so repeated calls
                ' keep the first saved colour. Example: a white box is highlighted, giving Tag
                ' White; a second call sees yellow and leaves Tag White.
                PropertyControlMap(propertyName).Tag = PropertyControlMap(propertyName).BackColor
            End If

            PropertyControlMap(propertyName).BackColor = Color.Yellow
        End If
    End Sub

    Private Sub ClearErrorColor(sender As Object, e As EventArgs, Optional sw As Integer = 0)
        Dim ctrl As Control = CType(sender, Control)
        ' Controls that are not yellow are skipped, so the flag is reset only when a highlighted
        ' control is actually cleared.
        If ctrl.BackColor = Color.Yellow Then
            ctrl.BackColor = CType(ctrl.Tag, Color)
            ' sw is 0 when the user enters a control, which resets the flag; sw is 1 for the bulk
            ' clear, which keeps it.
            If sw = 0 Then
                Err_Ocr_Flg = 0
            End If
        End If
    End Sub

    Public Sub RegisterInputHandlers()
        ' 各コントロールにEnterイベントのハンドラを登録
        For Each ctrl In PropertyControlMap.Values
            If TypeOf ctrl Is TextBox Then
                ' Each handler is a new lambda, so calling this method twice adds a second handler
                ' that cannot be removed with RemoveHandler.
                AddHandler ctrl.Enter, Sub(o, ev) ClearErrorColor(sender:=o, e:=ev, sw:=0)
            ElseIf TypeOf ctrl Is RadioButton Then
                AddHandler CType(ctrl, RadioButton).Enter, Sub(o, ev) ClearErrorColor(sender:=o, e:=ev, sw:=0)
            ElseIf TypeOf ctrl Is ComboBox Then
                AddHandler CType(ctrl, ComboBox).Enter, Sub(o, ev) ClearErrorColor(sender:=o, e:=ev, sw:=0)
            ElseIf TypeOf ctrl Is CheckBox Then
                AddHandler CType(ctrl, CheckBox).Enter, Sub(o, ev) ClearErrorColor(sender:=o, e:=ev, sw:=0)
            ElseIf TypeOf ctrl Is GroupBox Then
                ' GroupBox, Panel and Button are cleared when the mouse moves over them, not when
                ' they get focus.
                AddHandler ctrl.MouseEnter, Sub(o, ev) ClearErrorColor(sender:=o, e:=ev, sw:=0)
            ElseIf TypeOf ctrl Is Panel Then
                AddHandler ctrl.MouseEnter, Sub(o, ev) ClearErrorColor(sender:=o, e:=ev, sw:=0)
            ElseIf TypeOf ctrl Is Button Then
                AddHandler ctrl.MouseEnter, Sub(o, ev) ClearErrorColor(sender:=o, e:=ev, sw:=0)
            End If
        Next
    End Sub

    Public Sub Register_ClearBackColor()
        For Each ctrl In PropertyControlMap.Values
            ' Passing e as Nothing is fine because ClearErrorColor never reads e.
            ClearErrorColor(sender:=ctrl, e:=Nothing, sw:=1)
        Next
    End Sub

    Public Sub Set_PropertyControlMap(mj As String, Ctrl As Control)
        PropertyControlMap(mj) = Ctrl
    End Sub

End Class
