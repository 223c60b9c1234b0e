Option Strict Off
Option Explicit On

''' <summary>
''' Loads and saves one moving-load record held in the shared TKI object, using the open and save
''' dialogs on frmTKList. File_Open_TK lets the user pick a file and sends it to one of two readers
''' by extension. Each reader resets TKI with Init, slices fixed 11-character columns with
''' Val(Mid$), and then reads the two load groups through Read_TK_Hari, TKh first and TKp second.
''' File_Save_TK writes TKI back only in the TKH layout, so a record read from a TKD file can only
''' be saved as TKH. Both directions use Shift-JIS and report I/O or parse failures with AS_MSG
''' instead of raising them.
''' </summary>
Module FILE_IO_TK

    ''' <summary>
    ''' Returns 1 on cancel, else 0.
    ''' </summary>
    Function File_Open_TK() As Object
        Dim Ans As String
        Dim Temp As String
        Ans = ""
        With frmTKList.OpenFileDialog1
            ' Clearing FileName stops the dialog from offering the previous selection.
            .FileName = ""
            .Filter = "荷重データ(*.TKH)|*.TKH|荷重データ(*.TKD)|*.TKD"
            .InitialDirectory = PCJ_TKDT
        End With
        If frmTKList.OpenFileDialog1.ShowDialog = System.Windows.Forms.DialogResult.OK Then
            Ans = frmTKList.OpenFileDialog1.FileName
            ' Case-insensitive match on the last four characters: only names ending in
            ' ".TKH" take the newer reader, and all others go to the TKD reader.
            Temp = Mid(Ans, Len(Ans) - 3)
            If UCase(Temp) = ".TKH" Then
                Open_TK_Data(Ans)
            Else
                Open_TK_Data_TKD(Ans)
            End If
            ' Returns 0 even when the chosen file fails to read, because each reader catches its
            ' own exceptions and only shows a message.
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
            ' Save_TK_Data serialises whatever TKI currently holds, so callers must have filled
            ' TKI before saving.
            Save_TK_Data(Ans)
        Else
            File_Save_TK = 1
        End If
    End Function

    '******************************************************************************
    '機能      :移動荷重データ（*.TKH）の読込　TKI へ
    '備考      :プロジェクトファイルの移動荷重１件と同じ形（名称、梁の検討、種類＆定格荷重＆全荷重、
    '         :全幅＆全長、載荷数、スイッチ、作用荷重 梁×２、作用荷重 梁－計算用×２）
    '******************************************************************************
    Sub Open_TK_Data(ByVal FileName As String)
        Dim d As String
        Dim i As Integer
        ' Init runs before the Try, so a read that fails partway leaves TKI holding a fresh record
        ' with only the fields read before the error.
        TKI.Init()
        Try
            Using reader As New System.IO.StreamReader(FileName, System.Text.Encoding.GetEncoding("Shift-JIS"))
                TKI.Name = reader.ReadLine
                d = reader.ReadLine
                For i = 0 To 1
                    ' Column n starts at 1 + 11 * n, so for i = 1 this reads characters 12 to 22;
                    ' blank or non-numeric text gives 0 through Val.
                    TKI.sw_h(i) = Val(Mid$(d, 1 + 11 * i, 11))
                Next i
                d = reader.ReadLine
                TKI.Sers = Val(Mid$(d, 1, 11))
                TKI.STTK = Val(Mid$(d, 1 + 11, 11))
                TKI.ALTK = Val(Mid$(d, 1 + 2 * 11, 11))
                d = reader.ReadLine
                TKI.TK_leng(0) = Val(Mid$(d, 1, 11))
                TKI.TK_leng(1) = Val(Mid$(d, 1 + 11, 11))
                d = reader.ReadLine
                TKI.Sk_Ds_Et(0) = Val(Mid$(d, 1, 11))
                TKI.Sk_Ds_Et(1) = Val(Mid$(d, 1 + 11, 11))
                TKI.Sk_Ds_Ek(0) = Val(Mid$(d, 1 + 2 * 11, 11))
                TKI.Sk_Ds_Ek(1) = Val(Mid$(d, 1 + 3 * 11, 11))
                d = reader.ReadLine
                TKI.KntJ = Val(Mid$(d, 1, 11))
                TKI.sw_CalB = Val(Mid$(d, 1 + 11, 11))
                TKI.sw_TKptnB = Val(Mid$(d, 1 + 2 * 11, 11))
                TKI.sw_EKptnB = Val(Mid$(d, 1 + 3 * 11, 11))
                TKI.sw_CalBkj = Val(Mid$(d, 1 + 4 * 11, 11))
                ' The TKh groups come before the TKp groups, matching the order Save_TK_Data
                ' writes them.
                Read_TK_Hari(reader, TKI.TKh)
                Read_TK_Hari(reader, TKI.TKp)
            End Using
        Catch ex As Exception
            AS_MSG("ファイルが読み込めません", MsgBoxStyle.OkOnly, "エラー", Nothing)
        End Try
    End Sub

    '******************************************************************************
    '機能      :旧形式の移動荷重データ（*.TKD）の読込　TKI へ
    '備考      :旧プロジェクトファイル（.pcj）の移動荷重１件と同じ形（名称、梁の検討、種類、
    '         :全幅・全長・スイッチ・載荷数の１行、作用荷重 梁×２、作用荷重 梁－計算用×２）
    '******************************************************************************
    Sub Open_TK_Data_TKD(ByVal FileName As String)
        Dim d As String
        TKI.Init()
        Try
            Using reader As New System.IO.StreamReader(FileName, System.Text.Encoding.GetEncoding("Shift-JIS"))
                TKI.Name = reader.ReadLine
                d = reader.ReadLine
                TKI.sw_h(0) = Val(Mid$(d, 1, 11))
                TKI.sw_h(1) = Val(Mid$(d, 1, 11))
                ' The TKD line holds only the type, so STTK and ALTK keep their Init values.
                d = reader.ReadLine
                TKI.Sers = Val(Mid$(d, 1, 11))
                d = reader.ReadLine
                ' In the TKD layout the lengths, switches and load counts share one line of ten
                ' 11-character fields starting at columns 1, 12, 23 and so on up to 100, in a
                ' different order from the TKH lines.
                TKI.TK_leng(0) = Val(Mid$(d, 1, 11))
                TKI.TK_leng(1) = Val(Mid$(d, 12, 11))
                TKI.KntJ = Val(Mid$(d, 23, 11))
                TKI.sw_CalB = Val(Mid$(d, 34, 11))
                TKI.sw_TKptnB = Val(Mid$(d, 45, 11))
                TKI.sw_EKptnB = Val(Mid$(d, 56, 11))
                TKI.Sk_Ds_Et(0) = Val(Mid$(d, 67, 11))
                TKI.Sk_Ds_Et(1) = Val(Mid$(d, 78, 11))
                TKI.Sk_Ds_Ek(0) = Val(Mid$(d, 89, 11))
                TKI.Sk_Ds_Ek(1) = Val(Mid$(d, 100, 11))
                ' TKD files have no field for this switch, so it is set to 0 explicitly.
                TKI.sw_CalBkj = 0
                Read_TK_Hari(reader, TKI.TKh)
                Read_TK_Hari(reader, TKI.TKp)
            End Using
        Catch ex As Exception
            AS_MSG("ファイルが読み込めません", MsgBoxStyle.OkOnly, "エラー", Nothing)
        End Try
    End Sub

    '------------------------------------------------------------------------------
    '　作用荷重２組：それぞれ荷重数の行と荷重数行の「作用位置・荷重」
    '------------------------------------------------------------------------------
    Private Sub Read_TK_Hari(ByVal reader As System.IO.StreamReader, ByVal TKh() As TK_HariData)
        Dim d As String
        ' Each of the two groups is a count line followed by Ns rows of position and load; with Ns
        ' = 0 no rows are read and the next line starts the next group. The array reference is
        ' passed, so the assignments land in the caller's TKh or TKp elements.
        For i As Integer = 0 To 1
            d = reader.ReadLine
            TKh(i).Ns = Val(Mid$(d, 1, 11))
            For k As Integer = 0 To TKh(i).Ns - 1
                d = reader.ReadLine
                ' DDx and Dpp must have at least Ns elements; a larger count raises an index
                ' error, which the caller's Try turns into the read-failure message.
                TKh(i).DDx(k) = Val(Mid$(d, 1, 11))
                TKh(i).Dpp(k) = Val(Mid$(d, 1 + 11, 11))
            Next k
        Next i
    End Sub

    '******************************************************************************
    '機能      :移動荷重データ（*.TKH）の保存　TKI から（Open_TK_Data と同じ形）
    '******************************************************************************
    Sub Save_TK_Data(ByVal FileName As String)
        Dim J, P As Integer
        Try
            ' Passing False overwrites any existing file rather than appending to it.
            Using sw As New System.IO.StreamWriter(FileName, False, System.Text.Encoding.GetEncoding("Shift-JIS"))
                sw.WriteLine(TKI.Name)
                ' The trailing "$" labels sit after the fixed numeric columns, and the readers
                ' slice only those columns, so the labels are ignored when the file is read back.
                sw.WriteLine(ValToStr(TKI.sw_h(0), "0", 11) + ValToStr(TKI.sw_h(1), "0", 11) + "     $梁の検討")
                sw.WriteLine(ValToStr(TKI.Sers, "0", 11) + ValToStr(TKI.STTK, "##0.000", 11) +
                             ValToStr(TKI.ALTK, "##0.000", 11) + "     $移動荷重種類＆定格荷重＆全荷重")
                sw.WriteLine(ValToStr(TKI.TK_leng(0), "#0.000", 11) + ValToStr(TKI.TK_leng(1), "#0.000", 11) + "     $全幅＆全長")
                sw.WriteLine(ValToStr(TKI.Sk_Ds_Et(0), "#0", 11) + ValToStr(TKI.Sk_Ds_Et(1), "#0", 11) +
                             ValToStr(TKI.Sk_Ds_Ek(0), "#0", 11) + ValToStr(TKI.Sk_Ds_Ek(1), "#0", 11) + "     $載荷数　全幅方向＆全長方向")
                ' This line is written without a label; its five switches occupy columns 1 to 55,
                ' matching the Mid$ offsets in Open_TK_Data.
                sw.WriteLine(ValToStr(TKI.KntJ, "0", 11) + ValToStr(TKI.sw_CalB, "0", 11) + ValToStr(TKI.sw_TKptnB, "0", 11) +
                             ValToStr(TKI.sw_EKptnB, "0", 11) + ValToStr(TKI.sw_CalBkj, "0", 11))
                For J = 0 To 1
                    ' The count written here is also the loop bound below, so the reader knows how
                    ' many position and load rows follow.
                    sw.WriteLine(ValToStr(TKI.TKh(J).Ns, "#0", 11) + "     $作用荷重数　梁")
                    For P = 0 To TKI.TKh(J).Ns - 1
                        ' Position and load are written with width 11, matching the two
                        ' 11-character slices that Read_TK_Hari takes from each row.
                        sw.WriteLine(ValToStr(TKI.TKh(J).DDx(P), "##0.000", 11) + ValToStr(TKI.TKh(J).Dpp(P), "##0.000", 11))
                    Next P
                Next J
                For J = 0 To 1
                    ' The calculation-use groups follow all TKh rows, in the same order
                    ' Read_TK_Hari is called for TKp.
                    sw.WriteLine(ValToStr(TKI.TKp(J).Ns, "#0", 11) + "     $作用荷重数　梁－計算用")
                    For P = 0 To TKI.TKp(J).Ns - 1
                        sw.WriteLine(ValToStr(TKI.TKp(J).DDx(P), "##0.000", 11) + ValToStr(TKI.TKp(J).Dpp(P), "##0.000", 11))
                    Next P
                Next J
            End Using
        Catch ex As Exception
            AS_MSG("ファイルが保存できません", MsgBoxStyle.OkOnly, "エラー", Nothing)
        End Try
    End Sub
End Module
