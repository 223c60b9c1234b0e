Option Strict Off
Option Explicit On

Module FILE_IO_TK

    ''' <summary>
    ''' Returns 1 on cancel, else 0.
    ''' </summary>
    Function File_Open_TK() As Object
        Dim Ans As String
        Dim Temp As String
        Ans = ""
        With frmTKList.OpenFileDialog1
            .FileName = ""
            .Filter = "荷重データ(*.TKH)|*.TKH|荷重データ(*.TKD)|*.TKD"
            .InitialDirectory = PCJ_TKDT
        End With
        If frmTKList.OpenFileDialog1.ShowDialog = System.Windows.Forms.DialogResult.OK Then
            Ans = frmTKList.OpenFileDialog1.FileName
            ' Case-sensitive match on the last four characters: only names ending in uppercase
            ' ".TKH" take the newer reader, and all others go to the TKD reader.
            Temp = Mid(Ans, Len(Ans) - 3)
            If Temp = ".TKH" Then
                Open_TK_Data(Ans)
            Else
                Open_TK_Data_TKD(Ans)
            End If
            File_Open_TK = 0
        Else
            File_Open_TK = 1
        End If
    End Function
    ''' <summary>
    ''' Saves only in TKH format. Returns 1 on cancel or an empty name, else 0.
    ''' </summary>
    Function File_Save_TK() As Object
        Dim Ans As String
        Dim Man As Integer
        Ans = ""
        With frmTKList.SaveFileDialog1
            .FileName = ""
            .Filter = "荷重データ(*.TKH)|*.TKH"
            .InitialDirectory = PCJ_TKDT
        End With
        If frmTKList.SaveFileDialog1.ShowDialog = System.Windows.Forms.DialogResult.OK Then
            Ans = frmTKList.SaveFileDialog1.FileName
            Do While Man = 0
                Man = 1
            Loop
            File_Save_TK = 0
        Else
            File_Save_TK = 1
            Exit Function
        End If
        If Ans <> "" Then
            Save_TK_Data(Ans)
        Else
            File_Save_TK = 1
        End If
    End Function
End Module
