Imports System.IO

'******************************************************************************
'機能      :外部入力データ（鋼管杭カタログ・PC鋼材カタログ・ホロー桁）の読込と保存
'備考      :Shift-JIS、11桁固定の数値欄（FILE_IO と同じ形）
'******************************************************************************
Module Gaibu_Input

    '------------------------------------------------------------------------------
    '　鋼管杭カタログ値（Kt_s_jpn.kui）
    '　タイトル行、杭径数、杭径ごとに「杭径・肉厚数」と肉厚数行の「肉厚・A・I・Z・r」
    '------------------------------------------------------------------------------
    Public Sub Read_KokanKui_Data(ByVal FileName As String)
        Dim d As String
        Dim i, j As Integer
        ' Any exception ends the read and is discarded, so Blgdata keeps whatever was filled in up
        ' to that point and the caller gets no signal.
        Try
            Using sr As New StreamReader(FileName, System.Text.Encoding.GetEncoding("Shift-JIS"))
                d = sr.ReadLine         'タイトル
                d = sr.ReadLine
                ' Every numeric field is 11 columns wide, so field k starts at column 1 + 11k. Val
                ' skips leading spaces and gives 0 for a blank field. A count of 0 gives ReDim
                ' (-1), which is an empty array, and the loop below does not run.
                Blgdata.Kt_Num = Val(Mid$(d, 1, 11))
                ReDim Blgdata.Kt_Kui(Blgdata.Kt_Num - 1)
                For i = 0 To Blgdata.Kt_Num - 1
                    With Blgdata.Kt_Kui(i)
                        d = sr.ReadLine
                        ' Each diameter line holds the diameter in columns 1-11 and the number of
                        ' wall thicknesses in columns 12-22.
                        .Kuikei = Val(Mid$(d, 1, 11))
                        .Ns = Val(Mid$(d, 12, 11))
                        ' Five parallel arrays share index j, so row j of every array describes
                        ' the same thickness of this diameter.
                        ReDim .Atsu(.Ns - 1)
                        ReDim .a(.Ns - 1)
                        ReDim .Im(.Ns - 1)
                        ReDim .z(.Ns - 1)
                        ReDim .r(.Ns - 1)
                        For j = 0 To .Ns - 1
                            d = sr.ReadLine
                            ' The five values sit at columns 1, 12, 23, 34 and 45.
                            .Atsu(j) = Val(Mid$(d, 1, 11))
                            .a(j) = Val(Mid$(d, 12, 11))
                            .Im(j) = Val(Mid$(d, 23, 11))
                            .z(j) = Val(Mid$(d, 34, 11))
                            .r(j) = Val(Mid$(d, 45, 11))
                        Next j
                    End With
                Next i
            End Using
        Catch ex As Exception
        End Try
    End Sub

    '------------------------------------------------------------------------------
    '　PC鋼材カタログ値（PCK_z_jpn.pcz）
    '　タイトル行、材料数、材料ごとに名称行・径数行と径数行の「径・公称断面積」
    '------------------------------------------------------------------------------
    Public Sub Read_PCKozai_Data(ByVal FileName As String)
        Dim d As String
        Dim i, j As Integer
        Try
            Using sr As New StreamReader(FileName, System.Text.Encoding.GetEncoding("Shift-JIS"))
                d = sr.ReadLine         'タイトル
                d = sr.ReadLine
                ' The file has the same shape as the pile catalog. The difference is that each
                ' material adds a name line before its count line.
                Blgdata.PC_Num = Val(Mid$(d, 1, 11))
                ReDim Blgdata.PC_Kzi(Blgdata.PC_Num - 1)
                For i = 0 To Blgdata.PC_Num - 1
                    With Blgdata.PC_Kzi(i)
                        ' The name line is taken whole and trimmed, with no fixed columns.
                        .Name = Trim(sr.ReadLine)
                        d = sr.ReadLine
                        .Ns = Val(Mid$(d, 1, 11))
                        ReDim .Kei(.Ns - 1)
                        ReDim .Aps(.Ns - 1)
                        For j = 0 To .Ns - 1
                            d = sr.ReadLine
                            .Kei(j) = Val(Mid$(d, 1, 11))
                            .Aps(j) = Val(Mid$(d, 12, 11))
                        Next j
                    End With
                Next i
            End Using
        Catch ex As Exception
        End Try
    End Sub

    '------------------------------------------------------------------------------
    '　PC鋼材径を含む材料の番号（PC_Kzi の添字）、無い時は0
    '------------------------------------------------------------------------------
    Public Function Set_Horo_PCK_Kzi_Data(ByVal dia As Double) As Integer
        ' This is a linear search in file order, so the first material holding the diameter wins.
        ' The 0.001 tolerance lets a diameter such as 12.7004 match a catalog 12.7. The not-found
        ' result 0 is also the index of the first material.
        For i As Integer = 0 To Blgdata.PC_Num - 1
            For j As Integer = 0 To Blgdata.PC_Kzi(i).Ns - 1
                If Math.Abs(Blgdata.PC_Kzi(i).Kei(j) - dia) < 0.001 Then Return i
            Next j
        Next i
        Return 0
    End Function

    '------------------------------------------------------------------------------
    '　PC鋼材径の公称断面積(mm2)、無い時は0
    '------------------------------------------------------------------------------
    Public Function Set_Horo_PCK_Aps_Data(ByVal dia As Double) As Double
        ' This uses the same search as Set_Horo_PCK_Kzi_Data, but it returns the matching area
        ' instead of the material index.
        For i As Integer = 0 To Blgdata.PC_Num - 1
            For j As Integer = 0 To Blgdata.PC_Kzi(i).Ns - 1
                If Math.Abs(Blgdata.PC_Kzi(i).Kei(j) - dia) < 0.001 Then Return Blgdata.PC_Kzi(i).Aps(j)
            Next j
        Next i
        Return 0.0#
    End Function

    '------------------------------------------------------------------------------
    '　標準ホロー桁（HoroData.hro3）：Horo(0)からHoroNumber点、作成桁は無くなる
    '------------------------------------------------------------------------------
    Public Sub Read_Horo_Data_PCK(ByVal FileName As String)
        Dim d As String
        Try
            Using sr As New StreamReader(FileName, System.Text.Encoding.GetEncoding("Shift-JIS"))
                d = sr.ReadLine
                ' The standard girders fill Horo(0..HoroNumber-1). Custom girders are appended
                ' after them, so the custom count is reset to 0 here: a fresh standard list has
                ' none.
                HoroNumber = Val(Mid$(d, 1, 11))
                HoroCstmNm = 0
                Blgdata.Set_Horo_Array(HoroNumber)
                For i As Integer = 0 To HoroNumber - 1
                    ' Flag 0 is stored in sw_Edt to mark each entry as standard.
                    Read_Horo_PCK(sr, i, 0)
                Next i
            End Using
        Catch ex As Exception
        End Try
    End Sub

    '------------------------------------------------------------------------------
    '　作成ホロー桁（Hor_Data.txt・*.hor）：標準・作成済みの後ろに追加
    '------------------------------------------------------------------------------
    Public Sub Read_Horo_Data_PCK_Cstm(ByVal FileName As String)
        Try
            Using sr As New StreamReader(FileName, System.Text.Encoding.GetEncoding("Shift-JIS"))
                ' Any exception from the stream overload is swallowed here.
                Read_Horo_Data_PCK_Cstm(sr)
            End Using
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' This overload has no Try of its own, so a read failure goes to the caller.
    ''' </summary>
    Public Sub Read_Horo_Data_PCK_Cstm(ByVal sr As StreamReader)
        Dim d As String
        Dim n, m As Integer
        d = sr.ReadLine
        n = Val(Mid$(d, 1, 11))
        ' New entries start after the standard and already-read custom girders. For example, with
        ' HoroNumber 10 and HoroCstmNm 3, n = 2 fills Horo(13) and Horo(14), and the array is
        ' sized for 15.
        m = HoroNumber + HoroCstmNm
        Blgdata.Set_Horo_Array(m + n)
        For i As Integer = 0 To n - 1
            Read_Horo_PCK(sr, m + i, 1)
            ' The count rises after each entry, so after a failed read it matches the entries
            ' actually stored.
            HoroCstmNm = HoroCstmNm + 1
        Next i
    End Sub

    '------------------------------------------------------------------------------
    '　ホロー桁一覧（標準＋作成）の保存（HoroDataPC.hro は計算用）
    '------------------------------------------------------------------------------
    Public Sub Save_Horo_Data_PCK(ByVal FileName As String)
        ' This writes every girder, standard and custom, starting at index 0.
        Save_Horo_PCK_File(FileName, 0, HoroNumber + HoroCstmNm)
    End Sub

    '------------------------------------------------------------------------------
    '　作成ホロー桁の保存（Read_Horo_Data_PCK_Cstm で読める）
    '------------------------------------------------------------------------------
    Public Sub Save_Horo_Data_PCK_Cstm(ByVal FileName As String)
        ' This writes only the custom block starting at HoroNumber. The result has the same
        ' count-then-entries layout that Read_Horo_Data_PCK_Cstm expects.
        Save_Horo_PCK_File(FileName, HoroNumber, HoroCstmNm)
    End Sub

    Private Sub Save_Horo_PCK_File(ByVal FileName As String, ByVal m As Integer, ByVal n As Integer)
        Try
            Using sw As New StreamWriter(FileName, False, System.Text.Encoding.GetEncoding("Shift-JIS"))
                ' The count fills columns 1-11, and the "$" remark after it is ignored on reading.
                ' With n = 0 only this line is written.
                sw.WriteLine(ValToStr(n, "#0", 11) + "     $ホロー桁数")
                For i As Integer = m To m + n - 1
                    Save_Horo_PCK(sw, i)
                Next i
            End Using
        Catch ex As Exception
        End Try
    End Sub

    '------------------------------------------------------------------------------
    '　ホロー桁１点：名称、形状寸法（PC 0,4,5,7,12,14,15,17,11,16,18,20,10）、
    '　「鋼材数・材料・径番号・径」、鋼材数行の「径・Aps・X・Y」
    '------------------------------------------------------------------------------
    Private Sub Read_Horo_PCK(ByVal sr As StreamReader, ByVal n As Integer, ByVal sw As Integer)
        Dim d As String
        With Blgdata.Jobuko.PC.Horo(n)
            .Init(0)
            ' The name line is stored untrimmed.
            .Name = sr.ReadLine
            d = sr.ReadLine
            ' The 13 shape values are read in the order PC 0, 4, 5, 7, 12, 14, 15, 17, 11, 16, 18,
            ' 20, 10. Save_Horo_PCK writes them in the same order.
            .PC(0) = Val(Mid$(d, 1, 11))
            .PC(4) = Val(Mid$(d, 1 + 11, 11))
            .PC(5) = Val(Mid$(d, 1 + 2 * 11, 11))
            .PC(7) = Val(Mid$(d, 1 + 3 * 11, 11))
            .PC(12) = Val(Mid$(d, 1 + 4 * 11, 11))
            .PC(14) = Val(Mid$(d, 1 + 5 * 11, 11))
            .PC(15) = Val(Mid$(d, 1 + 6 * 11, 11))
            .PC(17) = Val(Mid$(d, 1 + 7 * 11, 11))
            .PC(11) = Val(Mid$(d, 1 + 8 * 11, 11))
            .PC(16) = Val(Mid$(d, 1 + 9 * 11, 11))
            .PC(18) = Val(Mid$(d, 1 + 10 * 11, 11))
            .PC(20) = Val(Mid$(d, 1 + 11 * 11, 11))
            .PC(10) = Val(Mid$(d, 1 + 12 * 11, 11))
            ' PC(3) and PC(13) are never written to the file; they are rebuilt on every read. For
            ' example, PC(7) 700, PC(4) 100 and PC(5) 150 give PC(3) = 450.
            .PC(3) = .PC(7) - .PC(4) - .PC(5)
            ' For example, PC(0) 1000 and PC(17) 600 give PC(13) = 200.
            .PC(13) = (.PC(0) - .PC(17)) / 2.0#
            d = sr.ReadLine
            ' The steel count goes to Set_PCK before the loop, because the loop bound is .Np.
            .Set_PCK(Val(Mid$(d, 1, 11)))
            .PCKzi = Val(Mid$(d, 1 + 11, 11))
            .PCKei = Val(Mid$(d, 1 + 2 * 11, 11))
            .PCKed = Val(Mid$(d, 1 + 3 * 11, 11))
            For p As Integer = 0 To .Np - 1
                d = sr.ReadLine
                .PCK(p).Kei = Val(Mid$(d, 1, 11))
                .PCK(p).Aps = Val(Mid$(d, 1 + 11, 11))
                .PCK(p).X = Val(Mid$(d, 1 + 2 * 11, 11))
                .PCK(p).Y = Val(Mid$(d, 1 + 3 * 11, 11))
            Next p
            ' This runs only after all shape values and steel rows are in place.
            .Set_Horo_PCK_Sunpo_Data()
            ' The flag is 0 for standard girders and 1 for custom ones, as passed by the two
            ' readers.
            .sw_Edt = sw
        End With
    End Sub

    Private Sub Save_Horo_PCK(ByVal sw As StreamWriter, ByVal n As Integer)
        With Blgdata.Jobuko.PC.Horo(n)
            sw.WriteLine(.Name)
            ' This follows the reader's field order. The "#0" format writes shape values as whole
            ' numbers, so any decimals are rounded on save.
            sw.WriteLine(ValToStr(.PC(0), "#0", 11) + ValToStr(.PC(4), "#0", 11) + ValToStr(.PC(5), "#0", 11) +
                         ValToStr(.PC(7), "#0", 11) + ValToStr(.PC(12), "#0", 11) + ValToStr(.PC(14), "#0", 11) +
                         ValToStr(.PC(15), "#0", 11) + ValToStr(.PC(17), "#0", 11) + ValToStr(.PC(11), "#0", 11) +
                         ValToStr(.PC(16), "#0", 11) + ValToStr(.PC(18), "#0", 11) + ValToStr(.PC(20), "#0", 11) +
                         ValToStr(.PC(10), "#0", 11))
            ' The count, material index and diameter number are whole numbers. The diameter is
            ' written with two decimals, and the remark starts after column 44, where the reader
            ' stops.
            sw.WriteLine(ValToStr(.Np, "#0", 11) + ValToStr(.PCKzi, "#0", 11) + ValToStr(.PCKei, "#0", 11) +
                         ValToStr(.PCKed, "#0.00", 11) + "     $PC鋼材数＆材料＆径")
            For p As Integer = 0 To .Np - 1
                ' Each steel row holds diameter, Aps, X and Y, each with two decimals. They sit in
                ' the same four 11-column fields that Read_Horo_PCK reads back.
                sw.WriteLine(ValToStr(.PCK(p).Kei, "##0.00", 11) + ValToStr(.PCK(p).Aps, "##0.00", 11) +
                             ValToStr(.PCK(p).X, "##0.00", 11) + ValToStr(.PCK(p).Y, "##0.00", 11))
            Next p
        End With
    End Sub

End Module
