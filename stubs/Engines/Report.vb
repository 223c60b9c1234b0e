' Stand-in for the print programs PCChkList and PCPrint_pcj and the viewer VIEWAEC2007: the print
' files (*.pdt, which the program deletes before each print) are plain text reports of the
' calculation files in the current folder, and the viewer shows them in a window.
Module Report

    Private ReadOnly Dirs() As String = {"法線平行方向", "法線直角方向"}

    Private Function Lines(ByVal name As String) As String()
        If IO.File.Exists(name) Then Return IO.File.ReadAllLines(name, SJIS)
        Return {}
    End Function

    ''' <summary>
    ''' Heading of a report: project title and folder (CAL_FL_DAT), date and time of the run
    ''' (TIMEDATE).
    ''' </summary>
    Private Sub Head(ByVal w As IO.StreamWriter, ByVal what As String)
        w.WriteLine(what)
        For Each s As String In Lines("CAL_FL_DAT").Concat(Lines("TIMEDATE"))
            w.WriteLine("  " & s)
        Next
        w.WriteLine()
    End Sub

    Private Sub Dump(ByVal w As IO.StreamWriter, ByVal name As String)
        If Not IO.File.Exists(name) Then Exit Sub
        w.WriteLine("■ " & name)
        For Each s As String In Lines(name)
            w.WriteLine(s)
        Next
        w.WriteLine()
    End Sub

    ''' <summary>
    ''' The check list: the state the calculation programs left (flags, input checks) and the
    ''' calculation files there are.
    ''' </summary>
    Function ChkList() As Integer
        Using w As New IO.StreamWriter("ChkList.pdt", False, SJIS)
            Head(w, "照査一覧")
            For Each f As String In {"CEK_FLG", "CAL_FLG", "CHK_DAT0", "CHK_DAT1"}
                Dim s() As String = Lines(f)
                If s.Length > 0 Then w.WriteLine(f.PadRight(10) & String.Join(" ", s.Select(Function(x) x.Trim())))
            Next
            w.WriteLine()
            For Each f As String In IO.Directory.GetFiles(".", "*.csv").Select(Function(x) IO.Path.GetFileName(x)).OrderBy(Function(x) x)
                w.WriteLine(f.PadRight(24) & Lines(f).Length & " 行")
            Next
        End Using
        Return 0
    End Function

    ''' <summary>
    ''' The report of the direction in CAL_DATA (line 3), numbered by line 6: the project's
    ''' basic values and the section data, section forces and results of the members checked in
    ''' that direction (line 5: 1 main and cross girders, 0 receiving beam).
    ''' </summary>
    Function Print() As Integer
        Dim cd() As String = Lines("CAL_DATA")
        Dim m As Integer = CInt(Val(cd(2)))
        Using w As New IO.StreamWriter("PCJ_" & CInt(Val(cd(5))) & ".pdt", False, SJIS)
            Head(w, "計算書　" & Dirs(m And 1) & "　（" & cd(0) & "）")
            Dump(w, "Cal_Shgn.csv")
            Dump(w, "Rslt_Data_khn.csv")
            Dim parts() As String = If(Val(cd(4)) <> 0, {"Syk", "Ykk"}, {"Uke"})
            For Each p As String In parts
                Dump(w, p & "_shgn.csv")
                Dump(w, "HRp_Data_" & p & ".csv")
                Dump(w, "Rslt_Data_" & p & ".csv")
            Next
        End Using
        Return 0
    End Function

    ''' <summary>
    ''' Shows the reports: with /PDTOPEN all *.pdt of the current folder, one tab each; /NotEdit
    ''' makes them read-only. Returns when the window is closed.
    ''' </summary>
    Function View(ByVal args() As String) As Integer
        Dim files() As String = {}
        If args.Contains("/PDTOPEN") Then files = IO.Directory.GetFiles(".", "*.pdt").OrderBy(Function(x) x).ToArray()
        Dim frm As New Form With {.Text = "VIEWAEC2007", .Width = 900, .Height = 700}
        Dim tabs As New TabControl With {.Dock = DockStyle.Fill}
        For Each f As String In files
            Dim page As New TabPage(IO.Path.GetFileName(f))
            page.Controls.Add(New TextBox With {.Multiline = True, .ScrollBars = ScrollBars.Both, .WordWrap = False, .Dock = DockStyle.Fill,
                                                .Font = New Font(FontFamily.GenericMonospace, 10), .Text = String.Join(vbCrLf, Lines(f)),
                                                .ReadOnly = args.Contains("/NotEdit")})
            tabs.TabPages.Add(page)
        Next
        frm.Controls.Add(tabs)
        Application.Run(frm)
        Return 0
    End Function

End Module
