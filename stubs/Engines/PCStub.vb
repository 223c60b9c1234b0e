' Stand-in for the outside programs that TALLALOR starts from its program folder: the calculation
' programs PCCreateData, PCEffect and PCExamine, PCFileCreate, the print programs PCChkList and
' PCPrint_pcj, the viewer VIEWAEC2007, the updater AutoVerUp, and PCMatrix (only checked for).
' One exe, copied under each of these names; it does the job of the name it was started under,
' in the current folder, on the files the program hands over there.
Module PCStub

    Public ReadOnly SJIS As System.Text.Encoding = System.Text.Encoding.GetEncoding("Shift-JIS")

    Function Main() As Integer
        Dim name As String = IO.Path.GetFileNameWithoutExtension(Reflection.Assembly.GetEntryAssembly().Location)
        Select Case name.ToUpperInvariant()
            Case "PCCREATEDATA" : Return Engine.CreateData()
            Case "PCEFFECT" : Return Engine.Effect()
            Case "PCEXAMINE" : Return Engine.Examine()
            Case "PCFILECREATE" : Return FileCreate()
            Case "PCCHKLIST" : Return Report.ChkList()
            Case "PCPRINT_PCJ" : Return Report.Print()
            Case "VIEWAEC2007" : Return Report.View(Environment.GetCommandLineArgs().Skip(1).ToArray())
        End Select
        ' AutoVerUp: no update is looked for, so none is found (exit code 0). PCMatrix: nothing.
        Return 0
    End Function

    ''' <summary>
    ''' A path as the program writes it (with "\") for the file calls of this machine.
    ''' </summary>
    Function LocalPath(ByVal p As String) As String
        Return p.Replace("\"c, IO.Path.DirectorySeparatorChar)
    End Function

    ''' <summary>
    ''' CAL_FILE (Save_CAL_FILE): archive name, work folder (PCJ_CPATH, zipped into the project
    ''' file when it is saved), n. n = 0 after a calculation: the calculation files of the current
    ''' folder go into the archive in the work folder. n &lt;&gt; 0 before printing and showing
    ''' results: they come back from it, and without an archive PCJ_WIN_SI.CAL is gone, which the
    ''' program reads as "not calculated".
    ''' </summary>
    Function FileCreate() As Integer
        Dim p() As String = IO.File.ReadAllLines("CAL_FILE", SJIS)
        Dim zip As String = IO.Path.Combine(LocalPath(p(1)), p(0) & ".zip")
        If Val(p(2)) = 0 Then
            If IO.File.Exists(zip) Then IO.File.Delete(zip)
            Using a = IO.Compression.ZipFile.Open(zip, IO.Compression.ZipArchiveMode.Create)
                For Each f As String In IO.Directory.GetFiles(".")
                    Dim nm As String = IO.Path.GetFileName(f)
                    If nm.EndsWith(".csv", StringComparison.OrdinalIgnoreCase) OrElse {"PCJ_WIN_SI.CAL", "CEK_FLG", "CAL_FLG"}.Contains(nm) Then
                        IO.Compression.ZipFileExtensions.CreateEntryFromFile(a, f, nm)
                    End If
                Next
            End Using
        Else
            If IO.File.Exists("PCJ_WIN_SI.CAL") Then IO.File.Delete("PCJ_WIN_SI.CAL")
            If IO.File.Exists(zip) Then
                Using a = IO.Compression.ZipFile.OpenRead(zip)
                    For Each e In a.Entries
                        IO.Compression.ZipFileExtensions.ExtractToFile(e, e.Name, True)
                    Next
                End Using
            End If
        End If
        Return 0
    End Function

End Module
