''' <summary>
''' Lets files or text be dropped onto any child control of a container. AddHandlerToDragEvent walks
''' the control tree recursively, turning on AllowDrop and attaching the two handlers.
''' Control_DragEnter shows a copy cursor only for a single file accepted by File_Open_Check or
''' File_Import_Check (a return of 0), or for any text. Control_DragDrop repeats those checks after
''' frmMain.ChkPCJData and SaveCheck, opens or imports the file, and then calls
''' frmMain.Set_FileOpen_Form with 0 for open or 1 for import.
''' </summary>
Module Custom_DragEvent
    ''' <summary>自分自身と子コントロールのDragコントロールにイベントハンドラを追加</summary>
    ''' <param name="parent">このコントロールにはすでにイベントハンドラが追加されているかコンテナコントロール</param>
    ''' <remarks></remarks>
    Public Sub AddHandlerToDragEvent(ByVal parent As Control)
        ' Only the children are handled, never parent itself, so the caller must wire parent
        ' separately if it should accept drops.
        For Each Ctr As Control In parent.Controls
            Ctr.AllowDrop = True
            AddHandler Ctr.DragEnter, AddressOf Control_DragEnter
            AddHandler Ctr.DragDrop, AddressOf Control_DragDrop
            ' Recursing here reaches controls nested inside panels and group boxes at any depth.
            If Ctr.HasChildren Then AddHandlerToDragEvent(Ctr)
        Next Ctr
    End Sub

    Private Sub Control_DragEnter(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs)
        If e.Data.GetDataPresent(DataFormats.FileDrop) = True Then
            Dim a_file() As String = CType(e.Data.GetData(DataFormats.FileDrop, False), String())
            ' Dropping two or more files is refused outright, even if each one would pass the
            ' checks.
            If a_file.Length = 1 Then
                ' The open check runs before the import check, so a file that passes both is
                ' opened rather than imported.
                If File_Open_Check(a_file(0)) = 0 Then
                    e.Effect = DragDropEffects.Copy
                ElseIf File_Import_Check(a_file(0)) = 0 Then
                    e.Effect = DragDropEffects.Copy
                Else
                    e.Effect = DragDropEffects.None
                End If
            Else
                e.Effect = DragDropEffects.None
            End If
        ElseIf e.Data.GetDataPresent(DataFormats.StringFormat) Then
            e.Effect = DragDropEffects.Copy
        Else
            e.Effect = DragDropEffects.None
        End If
    End Sub

    Private Sub Control_DragDrop(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs)
        If e.Data.GetDataPresent(DataFormats.FileDrop) = True Then
            Dim a_file() As String = CType(e.Data.GetData(DataFormats.FileDrop, False), String())
            If a_file.Length = 1 Then
                frmMain.ChkPCJData()
                Dim file_ck As Integer = SaveCheck()
                ' A SaveCheck result of 2 cancels the whole drop; any other result goes on and is
                ' passed to the import.
                If file_ck <> 2 Then
                    If File_Open_Check(a_file(0)) = 0 Then
                        File_Open_SetFMenu(a_file(0))
                        frmMain.Set_FileOpen_Form(0)
                        Return
                    ElseIf File_Import_Check(a_file(0)) = 0 Then
                        File_Import_SetFMenu(a_file(0), file_ck)
                        frmMain.Set_FileOpen_Form(1)
                        Return
                    End If
                End If
            End If
        ElseIf e.Data.GetDataPresent(DataFormats.StringFormat) Then
            Dim s As String = e.Data.GetData(DataFormats.StringFormat)
            ' Text counts as a path only if it ends in "prz" in any letter case and the file
            ' exists, for example "data.PRZ".
            If StrConv(Right(s, 3), VbStrConv.Lowercase) = "prz" AndAlso System.IO.File.Exists(s) Then
                frmMain.ChkPCJData()
                Dim file_ck As Integer = SaveCheck()
                If file_ck <> 2 Then
                    ' Unlike a dropped file, a dropped path clears every ToolBL flag before the
                    ' import.
                    For i As Integer = 0 To frmMain.ToolBL.Length - 1
                        frmMain.ToolBL(i) = False
                    Next i
                    File_Import_SetFMenu(s, file_ck)
                    frmMain.Set_FileOpen_Form(1)
                    Return
                End If
            End If
        End If
    End Sub

End Module
