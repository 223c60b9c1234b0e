' Resets the shared Blgdata record to built-in defaults, keeps a four-slot most-recently-used list
' of import files in the VB settings store, and exchanges small Shift-JIS control files in the
' PCJ_PATH folder with the external PCFileCreate.exe step. Reset_PIR_Data fills the basic and
' prestress values and calls Set_Gnk_Data for the factor tables. UpdateFileMenu_Imp runs the
' recent-file helpers in a fixed order: find the slot, shift the stored names, then reload the
' menu items. Every file helper first switches the current drive and directory to PCJ_PATH, so the
' bare file names resolve there, and most of them swallow I/O exceptions.
Partial Module FILE_IO

    ''' <summary>
    ''' Two integer flags, each documented as holding 0 or 1.
    ''' </summary>
    Public Structure FormState
        Public CAL As Integer '0 or 1 ‘ŒvZŽÀs(1CON_FILE)
        Public Dirty As Integer '0 or 1
    End Structure

    ''' <summary>
    ''' Overwrites the prestress and basic sections of Blgdata with fixed defaults. Most per-index
    ''' arrays get the same value at index 0 and index 1, so the two entries start out identical.
    ''' </summary>
    Private Sub Reset_PIR_Data()
        Dim I1 As Integer
        Dim I2 As Integer
        'KIHON=======================================================================
        Blgdata.Kihon.Ess = 200  'Õ“Ë‰æ“Íh(m)
        Blgdata.Kihon.Esps = 200    '‘¥•ûŒü‰æ“®‘Ï‹vŠÔŠu(m)
        Blgdata.Kihon.Espy = 200    'Œü‰æ“®‘Ï‹vŠÔŠu(m)
        Blgdata.Kihon.Fyk = 345  'Œ`ó‰ñë®²Ý¸(F)
        Blgdata.Kihon.Fuk = 490  'Œ`ó‰ñèŽfÌÞ(F)
        '========================================================
        Set_Gnk_Data()
        '=======================================================================
        For I1 = 0 To 1
            ' Zeroes all six section dimensions for both indices 0 and 1.
            Blgdata.Jobuko.PC.YkoKeta.B0(I1) = 0
            Blgdata.Jobuko.PC.YkoKeta.B1(I1) = 0
            Blgdata.Jobuko.PC.YkoKeta.H0(I1) = 0
            Blgdata.Jobuko.PC.YkoKeta.H1(I1) = 0
            Blgdata.Jobuko.PC.YkoKeta.H2(I1) = 0
            Blgdata.Jobuko.PC.YkoKeta.H3(I1) = 0
        Next I1
        '----------------------------------------------------
        For I1 = 0 To 1
            ' Both indices get identical default strengths and ratios here.
            Blgdata.Jobuko.PC.PStress.HHons(I1) = 0
            Blgdata.Jobuko.PC.PStress.KOryk(I1) = 1570
            Blgdata.Jobuko.PC.PStress.InKyd(I1) = 1810
            Blgdata.Jobuko.PC.PStress.SKOyk(I1) = 1360
            Blgdata.Jobuko.PC.PStress.S_Oyk(I1) = 0.9
            Blgdata.Jobuko.PC.PStress.S_Kyd(I1) = 0.7
            Blgdata.Jobuko.PC.PStress.R_Rls(I1) = 0.05
            Blgdata.Jobuko.PC.PStress.R_KEc(I1) = 0
            Blgdata.Jobuko.PC.PStress.R_Crp(I1) = 0
            Blgdata.Jobuko.PC.PStress.R_Eps(I1) = 0
        Next I1
        ' HHons has a third element that the two-pass loop above does not reach, so it is cleared
        ' separately.
        Blgdata.Jobuko.PC.PStress.HHons(2) = 0

        For I1 = 0 To 1
            ' Only ykTks is reset by this loop.
            Blgdata.Jobuko.PC.PStress.ykTks(I1) = 0
            For I2 = 0 To 1
            Next I2
        Next I1
        Blgdata.Jobuko.PC.PStress.D_Nsu = 90
        Blgdata.Jobuko.PC.PStress.P_Rls = 0.06
        Blgdata.Jobuko.PC.PStress.K_Rls = 0
        Blgdata.Jobuko.PC.PStress.P_KEc = 0
        Blgdata.Jobuko.PC.PStress.T_Mss = 0
        Blgdata.Jobuko.PC.PStress.PC_Mk = 0
        Blgdata.Jobuko.PC.PStress.PC_IK = 0
        Blgdata.Jobuko.PC.PStress.T_SET = 0
        Blgdata.Jobuko.PC.PStress.T_Mss = 0
        Blgdata.Jobuko.PC.PStress.swMss = 0

        ' Z_Crp and Z_Eps are scalar defaults, unlike the per-index R_Crp and R_Eps arrays above,
        ' which are set to 0.
        Blgdata.Jobuko.PC.PStress.Z_Crp = 3
        Blgdata.Jobuko.PC.PStress.Z_Eps = 0.0002
        Blgdata.Jobuko.PC.Alph_p = 0.84
        Blgdata.Jobuko.PC.Beta_p = 0.93
        ' Both calculation switches start at 1.
        Blgdata.Cal.sw_EK_Jkj = 1
        Blgdata.Cal.sw_EK_Ykj = 1

    End Sub
    ''' <summary>
    ''' Fills the factor tables GanmaM (2 by 3), GanmaF (2 by 15 by 4), GanmaI (2 by 6) and GanmaB
    ''' (3 by 4), plus the three-element per-index arrays. Each value is fixed and is rewritten on
    ''' every call.
    ''' </summary>
    Private Sub Set_Gnk_Data()
        Dim I1 As Integer
        Dim I2 As Integer
        Blgdata.Gnk.GanmaM(0, 0) = 1.3
        Blgdata.Gnk.GanmaM(0, 1) = 1
        Blgdata.Gnk.GanmaM(0, 2) = 1.3
        Blgdata.Gnk.GanmaM(1, 0) = 1
        Blgdata.Gnk.GanmaM(1, 1) = 1
        Blgdata.Gnk.GanmaM(1, 2) = 1
        For I1 = 0 To 1
            ' Gnk_wrk is the only value that differs between the two outer passes: 0.5 when I1 = 0
            ' and 1.0 when I1 = 1. It goes into column 2 of rows 1, 2, 4, 5, 6, 13 and 14. For
            ' example, GanmaF(0, 1, 2) = 0.5 and GanmaF(1, 1, 2) = 1.0, while every other cell is
            ' the same in both passes.
            Dim Gnk_wrk As Double
            Select Case I1
                Case 0
                    Gnk_wrk = 0.5
                Case 1
                    Gnk_wrk = 1.0
            End Select
            ' Each block sets the row I2 and then writes its four columns.
            I2 = 0
            Blgdata.Gnk.GanmaF(I1, I2, 0) = 1.1
            Blgdata.Gnk.GanmaF(I1, I2, 1) = 0.9
            Blgdata.Gnk.GanmaF(I1, I2, 2) = 1
            Blgdata.Gnk.GanmaF(I1, I2, 3) = 1
            I2 = 1
            Blgdata.Gnk.GanmaF(I1, I2, 0) = 1.2
            Blgdata.Gnk.GanmaF(I1, I2, 1) = 0.8
            Blgdata.Gnk.GanmaF(I1, I2, 2) = Gnk_wrk
            Blgdata.Gnk.GanmaF(I1, I2, 3) = 1
            I2 = 2
            Blgdata.Gnk.GanmaF(I1, I2, 0) = 1
            Blgdata.Gnk.GanmaF(I1, I2, 1) = 1
            Blgdata.Gnk.GanmaF(I1, I2, 2) = Gnk_wrk
            Blgdata.Gnk.GanmaF(I1, I2, 3) = 1
            I2 = 3
            Blgdata.Gnk.GanmaF(I1, I2, 0) = 1
            Blgdata.Gnk.GanmaF(I1, I2, 1) = 1
            Blgdata.Gnk.GanmaF(I1, I2, 2) = 1
            Blgdata.Gnk.GanmaF(I1, I2, 3) = 1
            I2 = 4
            Blgdata.Gnk.GanmaF(I1, I2, 0) = 1.2
            Blgdata.Gnk.GanmaF(I1, I2, 1) = 0.8
            Blgdata.Gnk.GanmaF(I1, I2, 2) = Gnk_wrk
            Blgdata.Gnk.GanmaF(I1, I2, 3) = 1
            I2 = 5
            Blgdata.Gnk.GanmaF(I1, I2, 0) = 1.2
            Blgdata.Gnk.GanmaF(I1, I2, 1) = 0.8
            Blgdata.Gnk.GanmaF(I1, I2, 2) = Gnk_wrk
            Blgdata.Gnk.GanmaF(I1, I2, 3) = 1
            I2 = 6
            Blgdata.Gnk.GanmaF(I1, I2, 0) = 1.2
            Blgdata.Gnk.GanmaF(I1, I2, 1) = 0.8
            Blgdata.Gnk.GanmaF(I1, I2, 2) = Gnk_wrk
            Blgdata.Gnk.GanmaF(I1, I2, 3) = 1
            I2 = 7
            Blgdata.Gnk.GanmaF(I1, I2, 0) = 1.2
            Blgdata.Gnk.GanmaF(I1, I2, 1) = 1.2
            Blgdata.Gnk.GanmaF(I1, I2, 2) = 1
            Blgdata.Gnk.GanmaF(I1, I2, 3) = 1
            I2 = 8
            Blgdata.Gnk.GanmaF(I1, I2, 0) = 1.2
            Blgdata.Gnk.GanmaF(I1, I2, 1) = 0.8
            Blgdata.Gnk.GanmaF(I1, I2, 2) = 0.5
            Blgdata.Gnk.GanmaF(I1, I2, 3) = 1
            I2 = 9
            Blgdata.Gnk.GanmaF(I1, I2, 0) = 1.0
            Blgdata.Gnk.GanmaF(I1, I2, 1) = 1.0
            Blgdata.Gnk.GanmaF(I1, I2, 2) = 1
            Blgdata.Gnk.GanmaF(I1, I2, 3) = 1
            I2 = 10
            Blgdata.Gnk.GanmaF(I1, I2, 0) = 1
            Blgdata.Gnk.GanmaF(I1, I2, 1) = 1
            Blgdata.Gnk.GanmaF(I1, I2, 2) = 0.5
            Blgdata.Gnk.GanmaF(I1, I2, 3) = 1
            I2 = 11
            Blgdata.Gnk.GanmaF(I1, I2, 0) = 1
            Blgdata.Gnk.GanmaF(I1, I2, 1) = 1
            Blgdata.Gnk.GanmaF(I1, I2, 2) = 0.5
            Blgdata.Gnk.GanmaF(I1, I2, 3) = 1
            I2 = 12
            Blgdata.Gnk.GanmaF(I1, I2, 0) = 1
            Blgdata.Gnk.GanmaF(I1, I2, 1) = 1
            Blgdata.Gnk.GanmaF(I1, I2, 2) = 1
            Blgdata.Gnk.GanmaF(I1, I2, 3) = 1
            I2 = 13
            Blgdata.Gnk.GanmaF(I1, I2, 0) = 1.2
            Blgdata.Gnk.GanmaF(I1, I2, 1) = 0.8
            Blgdata.Gnk.GanmaF(I1, I2, 2) = Gnk_wrk
            Blgdata.Gnk.GanmaF(I1, I2, 3) = 1
            I2 = 14
            Blgdata.Gnk.GanmaF(I1, I2, 0) = 1.2
            Blgdata.Gnk.GanmaF(I1, I2, 1) = 0.8
            Blgdata.Gnk.GanmaF(I1, I2, 2) = Gnk_wrk
            Blgdata.Gnk.GanmaF(I1, I2, 3) = 1
        Next I1
        '----------------------------------------------------
        I1 = 0
        ' GanmaI rows 0 and 1 differ only in their first two columns: 1.1 for row 0 and 1.2 for
        ' row 1.
        Blgdata.Gnk.GanmaI(I1, 0) = 1.1
        Blgdata.Gnk.GanmaI(I1, 1) = 1.1
        Blgdata.Gnk.GanmaI(I1, 2) = 1
        Blgdata.Gnk.GanmaI(I1, 3) = 1
        Blgdata.Gnk.GanmaI(I1, 4) = 1
        Blgdata.Gnk.GanmaI(I1, 5) = 1
        I1 = 1
        Blgdata.Gnk.GanmaI(I1, 0) = 1.2
        Blgdata.Gnk.GanmaI(I1, 1) = 1.2
        Blgdata.Gnk.GanmaI(I1, 2) = 1
        Blgdata.Gnk.GanmaI(I1, 3) = 1
        Blgdata.Gnk.GanmaI(I1, 4) = 1
        Blgdata.Gnk.GanmaI(I1, 5) = 1
        '----------------------------------------------------
        I1 = 0
        ' GanmaB rows 0 and 2 are the same, and row 1 uses 1.3 in its first two columns.
        Blgdata.Gnk.GanmaB(I1, 0) = 1.1
        Blgdata.Gnk.GanmaB(I1, 1) = 1.1
        Blgdata.Gnk.GanmaB(I1, 2) = 1
        Blgdata.Gnk.GanmaB(I1, 3) = 1
        I1 = 1
        Blgdata.Gnk.GanmaB(I1, 0) = 1.3
        Blgdata.Gnk.GanmaB(I1, 1) = 1.3
        Blgdata.Gnk.GanmaB(I1, 2) = 1
        Blgdata.Gnk.GanmaB(I1, 3) = 1
        I1 = 2
        Blgdata.Gnk.GanmaB(I1, 0) = 1.1
        Blgdata.Gnk.GanmaB(I1, 1) = 1.1
        Blgdata.Gnk.GanmaB(I1, 2) = 1
        Blgdata.Gnk.GanmaB(I1, 3) = 1
        Blgdata.Gnk.mdK2 = 1.0
        ' Indices 0 to 2 of every per-index array get the same default.
        For I1 = 0 To 2
            Blgdata.Gnk.W_B(I1) = 50
            Blgdata.Gnk.W_C(I1) = 50
            Blgdata.Gnk.Ganmacb(I1) = 1.15
            Blgdata.Gnk.Betae(I1) = 1
            Blgdata.Gnk.Ganmae(I1) = 1
            '---
            Blgdata.Gnk.Cb_C(I1) = 70
            Blgdata.Gnk.Cb_Ck(I1) = 60
            Blgdata.Gnk.Cb_Sk(I1) = 0
            Blgdata.Gnk.Clim(I1) = 2
            Blgdata.Gnk.C0(I1) = 13
            Blgdata.Gnk.Dk(I1) = 0.1
            Blgdata.Gnk.Kk_a(I1) = 1
            Blgdata.Gnk.Ganmasp(I1) = 1

            Blgdata.Gnk.Depd(I1) = 0.000002
            Blgdata.Gnk.D_Fd(I1) = 0.02
        Next I1

        Blgdata.Gnk.Ganmacl = 1.3

    End Sub
    ''' <summary>
    ''' The order of the three calls matters. The lookup supplies nPos, the shift uses nPos to move
    ''' older names down, and the reload reads the result back into the menu. For a list A, B, C, D,
    ''' opening C gives nPos = 3 and yields C, A, B, D. Opening a new name E gives nPos = 4, so D
    ''' drops off and the list becomes E, A, B, C.
    ''' </summary>
    Sub UpdateFileMenu_Imp(FileName As String)
        Dim nPos As Integer
        OnRecentFileList_Imp(FileName, nPos)
        WriteRecentFile_Imp(FileName, nPos)
        GetRecentFile_Imp()
    End Sub
    ''' <summary>
    ''' Searches the four menu items for an exact text match. When one is found it returns -1 and
    ''' sets nPos to that slot. Otherwise it returns 0 and sets nPos to 4. The caller only uses
    ''' nPos.
    ''' </summary>
    Function OnRecentFileList_Imp(FileName As String, ByRef nPos As Integer) As Integer
        '------------------------------------------------------------------------------------------–{ŠÖ”‚Ìà–¾
        '       ‚P‚D‘ÎÛ•¶Žš—ñ‚²‚ÆÀs
        '       ‚QD[recent file list]‚ÌŒ»ÝˆÊ’u‚â— 
        '       3.‚Ô
        '       4.‚Ô
        '         ‚ 
        '       8.‚Ô
        Dim I1 As Integer
        For I1 = 1 To 4
            If RecentImpFile(I1).Text = FileName Then
                OnRecentFileList_Imp = -1
                nPos = I1
                Exit Function
            End If
        Next I1
        OnRecentFileList_Imp = 0
        ' Slot 4 is chosen when the name is absent, so the oldest entry is the one that gets
        ' overwritten.
        nPos = 4
    End Function
    ''' <summary>
    ''' Copies each stored name in slots nPos-1 down to 1 into the slot below it, then writes
    ''' FileName to slot 1. Walking downward means each slot is read before it is overwritten. When
    ''' nPos is 1 the loop does not run and only slot 1 is rewritten.
    ''' </summary>
    Sub WriteRecentFile_Imp(FileName As String, nPos As Integer)
        Dim FName As String
        Dim KNum As String
        Dim I1 As Integer
        For I1 = nPos - 1 To 1 Step -1
            KNum = "RecentImpFile" & CStr(I1)
            FName = GetSetting(ThisApp, ThisKey_Imp, KNum, "")
            ' An empty slot is not copied, so the slot below it keeps its earlier value.
            If FName <> "" Then
                KNum = "RecentImpFile" & CStr(I1 + 1)
                SaveSetting(ThisApp, ThisKey_Imp, KNum, FName)
            End If
        Next I1
        SaveSetting(ThisApp, ThisKey_Imp, "RecentImpFile1", FileName)
    End Sub
    ''' <summary>
    ''' Rebuilds the menu only when slot 1 holds a name. It hides all four items and then shows one
    ''' item for each stored key, so slots with no key stay hidden.
    ''' </summary>
    Sub GetRecentFile_Imp()
        Dim FName As String
        Dim sValue As Object
        Dim Value As Integer
        FName = GetSetting(ThisApp, ThisKey_Imp, "RecentImpFile1", "")
        If FName <> vbNullString Then
            ' Each slot is filled by its key's number, as GetAllSettings need not return the keys
            ' in order.
            sValue = GetAllSettings(ThisApp, ThisKey_Imp)
            For Value = 0 To 3
                RecentImpFile(Value + 1).Text = ""
                RecentImpFile(Value + 1).Visible = False
            Next Value
            For Value = 0 To UBound(sValue)
                ' "RecentImpFile" is 13 characters long, so Mid from position 14 leaves the slot
                ' number. For example, "RecentImpFile3" gives "3", which Val turns into 3.
                ' GetAllSettings returns rows of key and value, indexed 0 and 1.
                RecentImpFile(Val(Mid(sValue(Value, 0), 14))).Text = sValue(Value, 1)
                RecentImpFile(Val(Mid(sValue(Value, 0), 14))).Visible = True
            Next Value
        End If
    End Sub
    '=========================================================
    Sub Save_TIME_AND_CAL_DATA()
        ' CAL_FL_DAT is written before TIMEDATE. Each write replaces its file.
        Call Save_CAL_FL_DAT()      '@@@2018/11/13@@@add
        Call Save_TIME()
    End Sub
    ''' <summary>
    ''' Overwrites TIMEDATE with two lines, the date as yy/MM/dd and the time as HH:mm:ss. Each line
    ''' comes from its own read of Now.
    ''' </summary>
    Sub Save_TIME()
        ChDrive(PCJ_PATH)                   'PCJ_PATH‚É•ÏX
        ChDir(PCJ_PATH)
        Try
            Using sw = New System.IO.StreamWriter("TIMEDATE", False, System.Text.Encoding.GetEncoding("Shift-JIS"))
                sw.WriteLine(Format(Now, "yy/MM/dd"))
                sw.WriteLine(Format(Now, "HH:mm:ss"))
                sw.Close()
            End Using
        Catch ex As Exception
        End Try
    End Sub
    ''' <summary>
    ''' Writes six lines to CAL_DATA: the title without its last four characters, PCJ_FPath, m, HoH
    ''' or HoT chosen by m, a 0/1 flag, and n.
    ''' </summary>
    Sub Save_CAL_DATA(m As Integer, n As Integer)
        ChDrive(PCJ_PATH)                   'PCJ_PATH‚É•ÏX
        ChDir(PCJ_PATH)
        Try
            Using sw = New System.IO.StreamWriter("CAL_DATA", False, System.Text.Encoding.GetEncoding("Shift-JIS"))
                ' Left drops the last four characters, so "Model.xyz" becomes "Model". A title
                ' shorter than four characters gives Left a negative length, which throws, and the
                ' Catch ends the write.
                sw.WriteLine(Left(PCJ_FTitle, Len(PCJ_FTitle) - 4))
                sw.WriteLine(PCJ_FPath)
                sw.WriteLine(m)
                If m = 0 Then
                    sw.WriteLine(Blgdata.Kihon.HoH)
                Else
                    sw.WriteLine(Blgdata.Kihon.HoT)
                End If
                ' The flag is 1 when UkehariPos and m are both zero or both nonzero, and 0
                ' otherwise. For example, UkehariPos = 0 with m = 1 writes 0.
                If Blgdata.Kihon.UkehariPos = 0 Then '@@@2022/10/10@@@
                    If m = 0 Then
                        sw.WriteLine(1)
                    Else
                        sw.WriteLine(0)
                    End If
                Else     '@@@2022/10/10@@@
                    If m = 0 Then
                        sw.WriteLine(0)
                    Else
                        sw.WriteLine(1)
                    End If
                End If     '@@@2022/10/10@@@
                sw.WriteLine(n)
                sw.Close()
            End Using
        Catch ex As Exception
        End Try
    End Sub
    ''' <summary>
    ''' Writes the same first two lines as CAL_DATA, the trimmed title and PCJ_FPath, to CAL_FL_DAT.
    ''' </summary>
    Sub Save_CAL_FL_DAT()
        ChDrive(PCJ_PATH)                   'PCJ_PATH‚É•ÏX
        ChDir(PCJ_PATH)
        Try
            Using sw = New System.IO.StreamWriter("CAL_FL_DAT", False, System.Text.Encoding.GetEncoding("Shift-JIS"))
                sw.WriteLine(Left(PCJ_FTitle, Len(PCJ_FTitle) - 4))
                sw.WriteLine(PCJ_FPath)
                sw.Close()
            End Using
        Catch ex As Exception
        End Try
    End Sub
    ''' <summary>
    ''' Writes the fixed tag line, PCJ_CPATH and n to CAL_FILE. Run_PCFileCreate writes this file
    ''' just before it starts the external program.
    ''' </summary>
    Sub Save_CAL_FILE(n As Integer)
        ChDrive(PCJ_PATH)                   'PCJ_PATH‚É•ÏX
        ChDir(PCJ_PATH)
        Try
            Using sw = New System.IO.StreamWriter("CAL_FILE", False, System.Text.Encoding.GetEncoding("Shift-JIS"))
                sw.WriteLine("Cal_PCj3")
                sw.WriteLine(PCJ_CPATH)
                sw.WriteLine(CStr(n))
                sw.Close()
            End Using
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' A nonzero n first deletes every .csv file and both flag files in PCJ_PATH, so any of them
    ''' found afterwards came from this run. Nothing here catches errors, so a failed delete or
    ''' start reaches the caller.
    ''' </summary>
    Sub Run_PCFileCreate(n As Integer)
        ChDrive(PCJ_PATH)                   'PCJ_PATH‚É•ÏX
        ChDir(PCJ_PATH)
        If n <> 0 Then
            If Dir("*.csv", FileAttribute.Normal) <> "" Then Kill("*.csv")
            If Dir("CEK_FLG", FileAttribute.Normal) <> "" Then Kill("CEK_FLG")
            If Dir("CAL_FLG", FileAttribute.Normal) <> "" Then Kill("CAL_FLG")
        End If
        Call Save_CAL_FILE(n)

        Dim pcf As System.Diagnostics.Process
        pcf = System.Diagnostics.Process.Start("PCFileCreate.exe")
        ' Blocks the calling thread until PCFileCreate.exe exits, so files read after this call
        ' are complete.
        pcf.WaitForExit()
        pcf.Close()
        pcf.Dispose()

    End Sub
    ''' <summary>
    ''' Returns Val of the first line of the named file in PCJ_PATH, and returns 1 if the file
    ''' cannot be opened or read. Val parses only the leading number, so "12abc" gives 12.
    ''' </summary>
    Function Read_Cal_FLG(FlgFileName As String) As Integer
        ChDrive(PCJ_PATH)                   'PCJ_PATH‚É•ÏX
        ChDir(PCJ_PATH)
        Try
            Using sr = New System.IO.StreamReader(FlgFileName, System.Text.Encoding.GetEncoding("Shift-JIS"))
                Read_Cal_FLG = Val(sr.ReadLine())
                sr.Close()
            End Using
        Catch ex As Exception
            Read_Cal_FLG = 1
            Exit Function
        End Try
    End Function

    ''' <summary>
    ''' Skips the first line of PC_SW and stores the number at the start of the second line in the
    ''' shared PC_SW_SPn. Callers get the value through PC_SW_SPn, because the function's own return
    ''' value is 0.
    ''' </summary>
    Function Read_PC_SW() As Integer
        ChDrive(PCJ_PATH)                   'PCJ_PATH‚É•ÏX
        ChDir(PCJ_PATH)
        Try
            Using sr = New System.IO.StreamReader("PC_SW", System.Text.Encoding.GetEncoding("Shift-JIS"))
                sr.ReadLine()
                ' Only the first 11 characters are parsed. For example, "        3.0 rest" yields
                ' 3.
                PC_SW_SPn = Val(Mid(sr.ReadLine(), 1, 11))
                sr.Close()
            End Using
        Catch ex As Exception
            Read_PC_SW = 0
            Exit Function
        End Try
    End Function
    ''' <summary>
    ''' Replaces HTML_EXE_PATH with EXE_Path as its only line.
    ''' </summary>
    Sub Save_HTML_EXEPATH_FILE(EXE_Path As String)
        ChDrive(PCJ_PATH)                   'PCJ_PATH‚É•ÏX
        ChDir(PCJ_PATH)
        Try
            Using sw = New System.IO.StreamWriter("HTML_EXE_PATH", False, System.Text.Encoding.GetEncoding("Shift-JIS"))
                sw.WriteLine(EXE_Path)

            End Using
        Catch ex As Exception
        End Try
    End Sub


    ''' <summary>
    ''' Writes the form's X, Y, width and height to MF_POS, one per line in that order. Each value
    ''' is passed through StrTool.ValToStr with format "####0.0" and 11.
    ''' </summary>
    Sub Save_MF_POS(Form As Form)
        ChDrive(PCJ_PATH)                   'PCJ_PATH‚É•ÏX
        ChDir(PCJ_PATH)
        Dim strx As String

        Try
            Using sw = New System.IO.StreamWriter("MF_POS", False, System.Text.Encoding.GetEncoding("Shift-JIS"))
                strx = StrTool.ValToStr(Form.Location.X, "####0.0", 11)
                sw.WriteLine(strx)

                strx = StrTool.ValToStr(Form.Location.Y, "####0.0", 11)
                sw.WriteLine(strx)

                strx = StrTool.ValToStr(Form.Size.Width, "####0.0", 11)
                sw.WriteLine(strx)

                strx = StrTool.ValToStr(Form.Size.Height, "####0.0", 11)
                sw.WriteLine(strx)

            End Using
        Catch ex As Exception
        End Try

    End Sub

End Module
