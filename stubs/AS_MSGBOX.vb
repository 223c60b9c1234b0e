' Stand-in for the outside message box library AS_MSGBOX: AS_MSG shows the message in a
' MessageBox with the buttons, icon and default button that the MsgBoxStyle asks for and returns
' the button pressed. It stands in the global namespace, so AS_MSG is reached bare and as
' AS_MSG_BOX.AS_MSG from every file.
Namespace Global

    Public Module AS_MSG_BOX

        Public Function AS_MSG(ByVal Prompt As String, ByVal Style As MsgBoxStyle, ByVal Title As String, Optional ByVal Owner As IWin32Window = Nothing) As MsgBoxResult
            ' MsgBoxStyle's button, icon and default-button bits have the values of MessageBox's
            ' enums, and DialogResult those of MsgBoxResult.
            Return CType(MessageBox.Show(Owner, Prompt, Title, CType(Style And &H7, MessageBoxButtons), CType(Style And &H70, MessageBoxIcon), CType(Style And &H300, MessageBoxDefaultButton)), MsgBoxResult)
        End Function

    End Module

End Namespace
