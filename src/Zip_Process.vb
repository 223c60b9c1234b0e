' Moves a working directory in and out of one temporary archive, SYS_PATH\ZIPData.zip, and checks
' the directory against it. File_to_Zip packs SYS_CPATH into that file and copies it to
' ZipFileName. Zip_to_File copies ZipFileName there and extracts it into SYS_CPATH, and ChkZIPData
' later reopens the same file and marks FILE_IO.FState on a mismatch. Copy steps poll
' IsFileLocked, and Zip_OpenFile reads one named text entry from any archive.
Imports System.IO
Imports System.IO.Compression

Module Zip_Process

    '<summary>
    '一つのファイルからディレクトリをZIP圧縮.
    '<summary>
    '<remarks>
    '2017/6/16 PCK_PC統合
    '<remarks>
    Public Sub File_to_Zip(ByVal SYS_PATH As String, ByVal SYS_CPATH As String, ByVal ZipFileName As String)

        Dim TmpZipPath = SYS_PATH + "\ZIPData.zip"
        ' Any error is passed on to the caller, so an archive that was not written is reported.
        Try
            ' CreateFromDirectory throws IOException when its destination exists, so any earlier
            ' temp archive is removed first.
            Delete_File(TmpZipPath)
            ZipFile.CreateFromDirectory(SYS_CPATH, TmpZipPath)
            'ZIPファイルがあるか
            While Not System.IO.File.Exists(TmpZipPath)
                ' These loops poll once a second with no limit. They return only once the file
                ' exists and can be opened exclusively.
                System.Threading.Thread.Sleep(1000)
            End While
            'ZIPが使用中か
            While IsFileLocked(TmpZipPath)
                System.Threading.Thread.Sleep(1000)
            End While
            System.IO.File.Copy(TmpZipPath, ZipFileName, True)

            'ZIPファイルがあるか
            While Not System.IO.File.Exists(ZipFileName)
                System.Threading.Thread.Sleep(1000)
            End While
            'ZIPが使用中か
            While IsFileLocked(ZipFileName)
                System.Threading.Thread.Sleep(1000)
            End While

        Catch ex As Exception
            Throw
        End Try

    End Sub


    '<summary>
    'ファイル削除.
    '<summary>
    '<remarks>
    '2017/6/16 PCK_PC統合
    '<remarks>
    Public Sub Delete_File(ByVal FileName As String)

        ' My.Computer.FileSystem.DeleteFile throws FileNotFoundException for a missing file, so
        ' this check makes a missing file a no-op. Its default options delete permanently rather
        ' than to the Recycle Bin.
        If System.IO.File.Exists(FileName) Then
            My.Computer.FileSystem.DeleteFile(FileName)
        End If

    End Sub


    '<summary>
    'フォルダの中身を削除（フォルダは残す）.
    '<summary>
    Public Sub DeleteFolder(ByVal FolderName As String)

        ' A missing folder is skipped silently. Subfolders are removed recursively, so only
        ' FolderName itself survives.
        If Directory.Exists(FolderName) Then
            For Each f As String In Directory.GetFiles(FolderName)
                File.Delete(f)
            Next
            For Each d As String In Directory.GetDirectories(FolderName)
                Directory.Delete(d, True)
            Next
        End If

    End Sub


    '<summary>
    '一つのファイルからディレクトリをZIP解凍.
    '<summary>
    '<remarks>
    '2017/6/16 PCK_PC統合
    '<remarks>
    Public Sub Zip_to_File(ByVal SYS_PATH As String, ByVal SYS_CPATH As String, ByVal ZipFileName As String)

        Dim TmpZipPath = SYS_PATH + "\ZIPData.zip"

        ' A missing ZipFileName leaves SYS_CPATH and any existing temp archive untouched, without
        ' raising an error.
        If System.IO.File.Exists(ZipFileName) Then
            ' ExtractToDirectory does not overwrite, so a file already present in SYS_CPATH raises
            ' IOException. The Catch swallows it and removes the temp copy, and the caller sees no
            ' error.
            Try
                System.IO.File.Copy(ZipFileName, TmpZipPath, True)

                'ZIPファイルがあるか
                While Not System.IO.File.Exists(TmpZipPath)
                    System.Threading.Thread.Sleep(1000)
                End While
                'ZIPが使用中か
                While IsFileLocked(TmpZipPath)
                    System.Threading.Thread.Sleep(1000)
                End While

                'ZIP解凍
                ZipFile.ExtractToDirectory(TmpZipPath, SYS_CPATH)
                'ZIPファイルがあるか
                While Not System.IO.File.Exists(TmpZipPath)
                    System.Threading.Thread.Sleep(1000)
                End While
                'ZIPが使用中か
                While IsFileLocked(TmpZipPath)
                    System.Threading.Thread.Sleep(1000)
                End While

            Catch ex As Exception
                '解凍できなかった写しは残さない（ChkZIPData が読むため）
                System.IO.File.Delete(TmpZipPath)
            End Try
        End If

    End Sub


    '<summary>
    'ファイルが使われているか.
    '<summary>
    '<remarks>
    '2017/6/16 PCK_PC統合
    '<remarks>
    Public Function IsFileLocked(ByVal filePath As String) As Boolean

        ' ファイルオブジェクトを作成し、読み書きモードでファイルを開けるか試す. 
        Dim fi As New System.IO.FileInfo(filePath)
        Dim fs As System.IO.FileStream = Nothing
        Try
            ' FileShare.None fails while any other handle is open. FileNotFoundException derives
            ' from IOException, so a missing file also returns True, which is why callers wait for
            ' existence first. UnauthorizedAccessException is not caught and reaches the caller.
            fs = fi.Open(IO.FileMode.Open, _
                         IO.FileAccess.ReadWrite, _
                         IO.FileShare.None)
        Catch ex As System.IO.IOException
            Return True
        Finally
            If Not fs Is Nothing Then fs.Close()
        End Try
        Return False
    End Function


    '<summary>
    'ZIPデータの確認
    '<summary>
    '<remarks>
    '2017/6/16 PCK_PC統合
    '2018/12/14 業務統計改造 ファイルパス取得方法を変更
    '<remarks>
    Public Sub ChkZIPData(ByVal SYS_PATH As String, ByVal SYS_CPATH As String)
        Dim i, j As Integer, Flg As Integer
        ' FileCount counts only top-level files and sizes every later array and loop. FileList
        ' includes subfolders, and only its first FileCount items are examined.
        Dim FileCount As Integer = Directory.GetFiles(SYS_CPATH, "*", System.IO.SearchOption.TopDirectoryOnly).Length

        Flg = 0

        Dim FileList As String() = System.IO.Directory.GetFiles(SYS_CPATH, "*", System.IO.SearchOption.AllDirectories)
        Dim FileInfo(FileCount - 1) As Long
        For i = 0 To FileCount - 1
            Dim tmp_f As FileInfo = New FileInfo(FileList(i))
            Dim PathStr As String = ""
            ' tmp_f was built from the full path beforehand, so the size and deletion below use
            ' that path. The later name comparison uses whatever FileList(i) holds after this
            ' call.
            FILE_IO.GetFilePath(FileList(i), PathStr, FileList(i))
            FileInfo(i) = tmp_f.Length
            ' Each examined file is deleted right after its size is recorded, so running the check
            ' removes those files from SYS_CPATH.
            tmp_f.Delete()
        Next
        Dim ZipFileName As String
        Dim ZipFCount As Integer = 0
        Dim f_c As Integer = 0

        ZipFileName = SYS_PATH & "\ZIPData.zip"
        If System.IO.File.Exists(ZipFileName) Then
            Using archive As ZipArchive = ZipFile.OpenRead(ZipFileName)
                ZipFCount = archive.Entries.Count
            End Using

            If FileCount <> ZipFCount Then
                f_c = -1
            Else
                'ZIPデータ対応 2017/06/01
                Dim ZipFile_N(ZipFCount - 1) As String
                Dim ZipFile_S(ZipFCount - 1) As Long
                '圧縮データ確認。
                i = 0
                Using archive As ZipArchive = ZipFile.OpenRead(ZipFileName)
                    For Each entry As ZipArchiveEntry In archive.Entries
                        ' entry.Name is the part after the last slash, and entry.Length is the
                        ' uncompressed size. A match therefore needs FileList(i) to hold a bare
                        ' file name and an equal byte count.
                        ZipFile_N(i) = entry.Name
                        ZipFile_S(i) = entry.Length
                        i += 1
                    Next
                End Using

                '流用ファイルが格納されているか確認する
                For i = 0 To FileCount - 1
                    ' f_c restarts at 0 for each file and stays 0 when no name matches, so a
                    ' missing name fails just like a size difference. For example, a.txt of 120
                    ' bytes against an entry a.txt of 118 sets Flg to -1 and stops the loop.
                    f_c = 0
                    For j = 0 To ZipFile_N.Length - 1
                        If FileList(i) = ZipFile_N(j) Then
                            If FileInfo(i) = ZipFile_S(j) Then
                                f_c = 1
                                Exit For
                            Else
                                f_c = 0
                                Exit For
                            End If
                        End If
                    Next
                    If f_c = 0 Then
                        Flg = -1
                        Exit For
                    End If
                Next
            End If

        Else
            ' Without a temp archive there is no verdict: f_c stays 0 and FState is left as it
            ' was.
            f_c = 0
        End If

        If Flg = -1 Then f_c = -1
        ' FState is written only on a mismatch, setting Dirty and CAL to -1. A passing check does
        ' not reset them.
        If f_c = -1 Then
            'データ不整合
            FILE_IO.FState.Dirty = f_c '編集中
            FILE_IO.FState.CAL = f_c   '集計済み
        End If
    End Sub

    '<summary>
    'Zipファイルの読み込み処理
    '<summary>
    '<remarks>
    '2017/6/16 PCK_PC統合
    '<remarks>
    Public Function Zip_OpenFile(ByVal OpenFileName As String, ByVal sw As Integer) As Integer
        ' Returns 0 unless sw is 0 and PR3_Data.txt exists, in which case it returns
        ' FILE_IO.OpenFileAs_pr3's result. Any other sw value always returns 0.
        Zip_OpenFile = 0
        Using archive As ZipArchive = ZipFile.OpenRead(OpenFileName)
            Select Case sw
                Case 0 'PR3
                    ' GetEntry matches the entry's full path, case included, so the file must sit
                    ' at the archive root under exactly this name. A missing entry is skipped
                    ' silently.
                    Dim entry As ZipArchiveEntry = archive.GetEntry("PR3_Data.txt")
                    If Not entry Is Nothing Then
                        'PR3設定ファイルの読み込み
                        Using sr As New StreamReader(entry.Open(), System.Text.Encoding.GetEncoding("shift_jis"))
                            Zip_OpenFile = FILE_IO.OpenFileAs_pr3(sr)
                        End Using
                    End If
                Case 1 'ホロ
                    Dim entry As ZipArchiveEntry = archive.GetEntry("Hor_Data.txt")
                    If Not entry Is Nothing Then
                        'ホロデータの処理
                        Using sr As New StreamReader(entry.Open(), System.Text.Encoding.GetEncoding("shift_jis"))
                            Gaibu_Input.Read_Horo_Data_PCK_Cstm(sr)
                        End Using
                    End If
            End Select
        End Using
    End Function

End Module
