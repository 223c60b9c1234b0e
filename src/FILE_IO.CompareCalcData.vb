Partial Module FILE_IO
    '******************************************************************************
    '機能      :計算時のデータ（PCJ_WIN_SI.CAL）と現在のデータ（PCJ_WIN.CAL）の比較
    '返り値    :0 同じ　1 計算時のバージョンが古い　2 計算時のバージョンが新しい
    '         :3 データが異なる　4 計算されていない（計算時のデータが無い）
    '備考      :１行目はバージョン（SaveFileAs）
    '******************************************************************************
    Public Function OpenFileAs_CHK(ByVal CalFileName As String, ByVal SiFileName As String) As Integer
        Dim Cal() As String
        Dim Si() As String
        Try
            ' Both files are read as Shift-JIS, and any read failure, such as a missing
            ' calculation file, returns 4.
            Cal = System.IO.File.ReadAllLines(CalFileName, System.Text.Encoding.GetEncoding("Shift-JIS"))
            Si = System.IO.File.ReadAllLines(SiFileName, System.Text.Encoding.GetEncoding("Shift-JIS"))
        Catch ex As Exception
            Return 4
        End Try
        If Cal.Length = 0 Or Si.Length = 0 Then Return 4

        If Val(Si(0)) < Val(Cal(0)) Then Return 1
        If Val(Si(0)) > Val(Cal(0)) Then Return 2

        If Si.Length <> Cal.Length Then Return 3
        ' Starts at 1 because the version line was already compared, and the first differing line
        ' returns 3.
        For i As Integer = 1 To Cal.Length - 1
            If Si(i) <> Cal(i) Then Return 3
        Next i

        Return 0
    End Function
End Module
