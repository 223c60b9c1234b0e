' Moves the calculation-condition settings between Blgdata.Cal (plus the sw_cpy_Cal and Nm_cpy_Cal
' copy fields) and this form's option buttons, check boxes, combo boxes and grids. SetTabData_Cal
' pushes stored values into the controls, GetTabData_Cal reads them back, and ChkTabData_Cal then
' compares Blgdata with Chk_Blg to report whether anything changed. Set_Grid_TKK lays out a
' read-only grid that Set_Grid_TKK_Data fills with circle areas computed from KTK, recomputed
' whenever the Opt_gm0880/0879 choice flips. Set_Cmb_gm_Cal builds the pile-row list and keeps the
' stored copy index within it.
Option Strict Off
Option Explicit On

Imports BASE
Imports DBA
Imports PUB
Partial Public Class FrmM_CalJkn
	Inherits System.Windows.Forms.Form
	
	''' <summary>
	''' Lays out the TKK grid as a fixed 13-row, one-column table with no column header, sized to
	''' its content: width 58 + 133 = 191 and height 1 + 13 × 21 = 274. It must run before
	''' Set_Grid_TKK_Data, which writes rows by index.
	''' </summary>
	Private Sub Set_Grid_TKK(ByVal Grid As AEC_GRID)
        Grid.ColumnHeadersHeightSizeMode = DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        Grid.RowHeadersDefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
        Grid.ColumnHeadersDefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter

        Grid.ColumnHeadersHeight = 20
        Grid.RowHeadersWidth = 58
        Grid.BorderStyle = BorderStyle.None
        Grid.ColumnHeadersVisible = False
        ' HeaderWidth and HeaderHeight accumulate the outer size; the height starts at 1, so the
        ' total is one pixel more than the summed row heights.
        Dim HeaderWidth As Single = Grid.RowHeadersWidth + 0
        Dim HeaderHeight As Single = 1.0!
        Grid.Set_GridofRowCount_TxtAll(1)
        Grid.Font = moFnt
        Grid.RowCount = 13

        Dim row As Integer
        For row = 0 To Grid.RowCount - 1
            Grid.Rows(row).Height = 21
            HeaderHeight = HeaderHeight + Grid.Rows(row).Height
            Grid.Rows(row).Cells(0).Style.Font = moFnt
        Next

        Grid.Columns(0).Width = 133
        HeaderWidth = HeaderWidth + Grid.Columns(0).Width

        Grid.Width = HeaderWidth
        Grid.Height = HeaderHeight

        Try

            ' Selecting cell (0,0) and then clearing its cell and row selection leaves a current
            ' cell with no highlight; any exception here is swallowed so the layout above stands.
            Grid.CurrentCell = Grid(0, 0)
            Grid.CurrentCell.Selected = False
            Grid.CurrentRow.Selected = False
        Catch ex As Exception


        End Try

    End Sub

	''' <summary>
	''' Fills one row per TKK element: the header is "D" plus the TKK value, and the cell holds
	''' KTK(i)²/4·π, the area of a circle of diameter KTK(i). TKK.Length must not exceed the 13
	''' laid-out rows, and KTK must have at least as many elements, or Rows(i) or KTK(i) throws.
	''' </summary>
	Private Sub Set_Grid_TKK_Data(ByVal Grid As AEC_GRID)

		Dim bf As Double
		Dim i As Integer

		For i = 0 To TKK.Length - 1
			Grid.Rows(i).HeaderCell.Value = "D" & ValToStr(TKK(i), "##", 2)
			' Example: KTK(i) = 10 gives 100 / 4 × π ≈ 78.5398; with Opt_gm0880 checked it goes
			' through rnd455 with 3 and is shown with "##0.000", otherwise through KetaMarume with
			' 4 and ValToStr_ykk.
			If Opt_gm0880.Checked = True Then
				bf = Marume.rnd455(KTK(i) * KTK(i) / 4 * 3.14159265358979, 3, 0)
				Grid.Rows(i).Cells(0).Value = Format(bf, "##0.000")
			Else
				bf = Marume.KetaMarume(KTK(i) * KTK(i) / 4 * 3.14159265358979, 4)
				Grid.Rows(i).Cells(0).Value = ValToStr_ykk(bf, 4, 4)
			End If
		Next 

		' Cells are locked and grayed only after filling; rows beyond TKK.Length keep whatever
		' state they had.
		For i = 0 To TKK.Length - 1
			Grid.Rows(i).Cells(0).ReadOnly = True
			Grid.Rows(i).Cells(0).Style.BackColor = Color.LightGray
		Next 

	End Sub


    ''' <summary>
    ''' A switch raises CheckedChanged on both buttons, one gaining and one losing the check, so the
    ''' grid is refilled twice; the fill overwrites the same cells, so the repeat changes nothing.
    ''' Setting these buttons in SetTabData_Cal also lands here.
    ''' </summary>
    Private Sub Opt_gm_Cal_As_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Opt_gm0880.CheckedChanged, Opt_gm0879.CheckedChanged
        Set_Grid_TKK_Data(GridofTKK)
    End Sub
	
	''' <summary>
	''' Loads Blgdata.Cal and the copy settings into the tab's controls; GetTabData_Cal performs the
	''' reverse mapping. Checking one option button clears the others in its container, so each
	''' Select picks one button of a group. Where a Select has no Case Else, a value outside the
	''' listed cases leaves the group as it was.
	''' </summary>
	Public Sub SetTabData_Cal()
		Gpb_gm0806.Visible = False
		Gpb_gm0820.Visible = False
		Gpb_gm0825.Visible = False
		
		' sw_HriSdn is set to 0 before being read below, so Opt_gm0851 is the one checked on load.
		Blgdata.Cal.sw_HriSdn = 0
		Select Case Blgdata.Cal.KuiTop
			Case 0
				Opt_gm0800.Checked = True
			Case 1
				Opt_gm0801.Checked = True
			Case Else
				Opt_gm0802.Checked = True
		End Select
		Select Case Blgdata.Cal.JijuSW
			Case 0
				Opt_gm0803.Checked = True
			Case Else
				Opt_gm0804.Checked = True
		End Select
		
		Select Case Blgdata.Cal.KuiBne
			Case 0
				Opt_gm0806.Checked = True
			Case 1
				Opt_gm0805.Checked = True
			Case Else
				Opt_gm0881.Checked = True
		End Select
		
		' Saving maps Opt_gm0808 to 3, so a stored 3 lands in Case Else here and round-trips
		' unchanged; a stored 2 also selects Opt_gm0808 but is saved back as 3.
		Select Case Blgdata.Cal.Seko_H
			Case 0
				Opt_gm0807.Checked = True
			Case 1
				Opt_gm0809.Checked = True
			Case Else
				Opt_gm0808.Checked = True
		End Select
		
		If Blgdata.Cal.Naka_H = 0 Then
			Opt_gm0884.Checked = True
		ElseIf Blgdata.Cal.Naka_H = 1 Then 
			Opt_gm0885.Checked = True
		ElseIf Blgdata.Cal.Naka_H = 2 Then 
			Opt_gm0886.Checked = True
		Else
			Opt_gm0887.Checked = True
		End If
		
		If Blgdata.Cal.sw_smsl = 0 Then 
			Opt_gm0882.Checked = True
		Else
			Opt_gm0883.Checked = True
		End If


		If Blgdata.sw_cpy_Cal(0) = 0 Then
			Chk_KC80(0).Checked = False
		Else
			Chk_KC80(0).Checked = True
		End If
		
		' A stored index at or beyond the combo's item count falls back to 0, so SelectedIndex is
		' not set past the end.
		If Cmb_gm0800.Items.Count > Blgdata.Nm_cpy_Cal(0) Then
			Cmb_gm0800.SelectedIndex = Blgdata.Nm_cpy_Cal(0)
		Else
			Cmb_gm0800.SelectedIndex = 0
		End If
		
		Set_Grid_KuiSeko_Data(GridofKuiSeko)
		Set_Grid_KuiSeko(GridofKuiSeko, 4, 0, False)
		
		Select Case Blgdata.Cal.sw_EK_Jkj
			Case 0
				Opt_gm0810.Checked = True
			Case Else
				Opt_gm0811.Checked = True
		End Select
		
		Select Case Blgdata.Cal.sw_EK_Ykj
			Case 0
				Opt_gm0812.Checked = True
			Case Else
				Opt_gm0813.Checked = True
		End Select
		
		Select Case Blgdata.Cal.sw_GShgn
			Case 0
				Opt_gm0814.Checked = True
			Case Else
				Opt_gm0815.Checked = True
		End Select
		
		Select Case Blgdata.Cal.sw_GRptn
			Case 0
				Opt_gm0816.Checked = True
			Case Else
				Opt_gm0817.Checked = True
		End Select
		
		Select Case Blgdata.Cal.sw_KuiNm
			Case 0
				Opt_gm0818.Checked = True
			Case Else
				Opt_gm0819.Checked = True
		End Select
		
		Select Case Blgdata.Cal.sw_Cal_TK
			Case 0
				Opt_gm0820.Checked = True
			Case 1
				Opt_gm0821.Checked = True
		End Select
		
		Select Case Blgdata.Cal.sw_EDT_HR(0) '法線
			Case 0
				Opt_gm0822.Checked = True
			Case 1
				Opt_gm0823.Checked = True
			Case Else
				Opt_gm0824.Checked = True
		End Select
		Select Case Blgdata.Cal.sw_EDT_HR(1) '打越し荷重
			Case 0
				Opt_gm0834.Checked = True
			Case 1
				Opt_gm0835.Checked = True
			Case Else
				Opt_gm0836.Checked = True
		End Select
		
		Select Case Blgdata.Cal.Sw_SetPVl
			Case 0
				Opt_gm0825.Checked = True
			Case 1
				Opt_gm0826.Checked = True
		End Select
		
		Select Case Blgdata.Cal.sw_TK_KBR
			Case 0
				Opt_gm0827.Checked = True
			Case 1
				Opt_gm0828.Checked = True
			Case Else
				Opt_gm0829.Checked = True
		End Select
		
		Select Case Blgdata.Cal.sw_KBR_mx
			Case 0
				Chk_gm0810.Checked = False
			Case 1
				Chk_gm0810.Checked = True
		End Select
		
		Select Case Blgdata.Cal.sw_Kt_TKK
			Case 0
				Opt_gm0830.Checked = True
			Case 1
				Opt_gm0831.Checked = True
		End Select
		
		Select Case Blgdata.Cal.sw_SktKju
			Case 0
				Opt_gm0837.Checked = True
			Case 1
				Opt_gm0838.Checked = True
		End Select
		
		Select Case Blgdata.Cal.sw_Etptn
			Case 0
				Opt_gm0839.Checked = True
			Case Else
				Opt_gm0840.Checked = True
		End Select
		
		Select Case Blgdata.Cal.sw_SelSyk
			Case 0
				Opt_gm0845.Checked = True
			Case 1
				Opt_gm0846.Checked = True
		End Select
		
		Select Case Blgdata.Cal.sw_SykPst
			Case 0
				Opt_gm0847.Checked = True
			Case 1
				Opt_gm0848.Checked = True
		End Select
		Select Case Blgdata.Cal.sw_EktPos
			Case 0
				Opt_gm0849.Checked = True
			Case 1
				Opt_gm0850.Checked = True
		End Select
		
		
		Select Case Blgdata.Cal.sw_HriSdn
			Case 0
				Opt_gm0851.Checked = True
			Case 1
				Opt_gm0852.Checked = True
		End Select
		
		Select Case Blgdata.Cal.sw_Ykt_dx
			Case 0
				Opt_gm0855.Checked = True
			Case 1
				Opt_gm0856.Checked = True
		End Select
		
		Select Case Blgdata.Cal.sw_SelEKT
			Case 0
				Opt_gm0875.Checked = True
			Case 1
				Opt_gm0876.Checked = True
		End Select
		
		
		Select Case Blgdata.Cal.sw_CalSdn
			Case 0
				Opt_gm0877.Checked = True
			Case 1
				Opt_gm0878.Checked = True
		End Select
		
		' Called explicitly because setting Checked to the value it already has raises no
		' CheckedChanged, so the handler may not have run for the loaded sw_SelEKT.
		Call Set_Syk_EKT_OptTxt()
		
		
		' No range guard here: sw_max_TK and sw_min_TK must be valid item indices (or -1), or
		' SelectedIndex throws ArgumentOutOfRangeException.
		Cmb_gm0810.SelectedIndex = Blgdata.Cal.sw_max_TK
		Cmb_gm0811.SelectedIndex = Blgdata.Cal.sw_min_TK
		Select Case Blgdata.Cal.Keta
			Case 0
				Opt_gm0832.Checked = True
			Case 1
				Opt_gm0833.Checked = True
		End Select
		
		
		Select Case Blgdata.Cal.SykKeta
			Case 0
				Opt_gm0853.Checked = True
			Case 1
				Opt_gm0854.Checked = True
		End Select
		
		' If this changes which button is checked, Opt_gm_Cal_As_CheckedChanged refills GridofTKK
		' using the matching rounding.
		Select Case Blgdata.Cal.sw_Cal_As
			Case 0
				Opt_gm0880.Checked = True
			Case 1
				Opt_gm0879.Checked = True
		End Select
		
		Call Set_Grid_CaseName_Data(GridofCaseName)
		
		' Opt_gm08s holds button pairs: indexes 0–5 for sw_SykSgn, 6–9 for sw_SykWmb, 10–15 for
		' sw_SykCkb, with 0 selecting the even member and 1 the odd one; e.g. sw_SykCkb(2) uses 14
		' and 15.
		Dim i As Integer
		For i = 0 To 2
			Select Case Blgdata.Cal.sw_SykSgn(i)
				Case 0
					Opt_gm08s(i * 2 + 0).Checked = True
				Case 1
					Opt_gm08s(i * 2 + 1).Checked = True
			End Select

			' sw_Prn_Hr is inverted relative to the check box: 0 checks Chk_gm08(i), 1 clears it.
			Select Case Blgdata.Cal.sw_Prn_Hr(i)
				Case 0
					Chk_gm08(i).Checked = True
				Case 1
					Chk_gm08(i).Checked = False
			End Select
			
		Next 
		
		For i = 0 To 1
			
			Select Case Blgdata.Cal.sw_SykWmb(i)
				Case 0
					Opt_gm08s(i * 2 + 6).Checked = True
				Case 1
					Opt_gm08s(i * 2 + 7).Checked = True
			End Select
			
		Next 
		
		
		For i = 0 To 2
			
			Select Case Blgdata.Cal.sw_SykCkb(i)
				Case 0
					Opt_gm08s(i * 2 + 10).Checked = True
				Case 1
					Opt_gm08s(i * 2 + 11).Checked = True
			End Select
			
		Next 
		
		Select Case Blgdata.Cal.sw_HoroH
			Case 0
				Opt_gm0874.Checked = True
			Case 1
				Opt_gm0873.Checked = True
		End Select
		
	End Sub
	
	''' <summary>
	''' Writes the tab's controls back into Blgdata.Cal and the copy settings, mirroring
	''' SetTabData_Cal. Each two-way group stores 0 for its first button and 1 otherwise, so a group
	''' with no button checked still yields 1. Grid contents are read through Get_Grid_KuiSeko_Data
	''' and Get_Grid_CaseName_Data.
	''' </summary>
	Public Sub GetTabData_Cal()
		
		If Opt_gm0800.Checked = True Then
			Blgdata.Cal.KuiTop = 0
		ElseIf Opt_gm0801.Checked = True Then 
			Blgdata.Cal.KuiTop = 1
		Else
			Blgdata.Cal.KuiTop = 2
		End If

		If Opt_gm0803.Checked = True Then
			Blgdata.Cal.JijuSW = 0
		Else
			Blgdata.Cal.JijuSW = 1
		End If
		
		If Opt_gm0806.Checked = True Then
			Blgdata.Cal.KuiBne = 0
		ElseIf Opt_gm0805.Checked = True Then 
			Blgdata.Cal.KuiBne = 1
		Else
			Blgdata.Cal.KuiBne = 2
		End If
		
		If Opt_gm0807.Checked = True Then
			Blgdata.Cal.Seko_H = 0
		ElseIf Opt_gm0809.Checked = True Then 
			Blgdata.Cal.Seko_H = 1
		Else
			' The third button is saved as 3, not 2; SetTabData_Cal's Case Else maps it back to
			' Opt_gm0808.
			Blgdata.Cal.Seko_H = 3
		End If
	
		If Opt_gm0884.Checked = True Then
			Blgdata.Cal.Naka_H = 0
		ElseIf Opt_gm0885.Checked = True Then 
			Blgdata.Cal.Naka_H = 1
		ElseIf Opt_gm0886.Checked = True Then 
			Blgdata.Cal.Naka_H = 2
		Else
			Blgdata.Cal.Naka_H = 3
		End If
		
		If Opt_gm0882.Checked = True Then
			Blgdata.Cal.sw_smsl = 0
		Else
			Blgdata.Cal.sw_smsl = 1
		End If
		
		Call Get_Grid_KuiSeko_Data(GridofKuiSeko)
		
		If Chk_KC80(0).Checked = False Then
			Blgdata.sw_cpy_Cal(0) = 0
		Else
			Blgdata.sw_cpy_Cal(0) = 1
		End If
		
		' SelectedIndex is -1 when nothing is selected, and that value is stored as is.
		Blgdata.Nm_cpy_Cal(0) = Cmb_gm0800.SelectedIndex
		
		If Opt_gm0810.Checked = True Then
			Blgdata.Cal.sw_EK_Jkj = 0
		Else
			Blgdata.Cal.sw_EK_Jkj = 1
		End If
		If Opt_gm0812.Checked = True Then
			Blgdata.Cal.sw_EK_Ykj = 0
		Else
			Blgdata.Cal.sw_EK_Ykj = 1
		End If
		
		If Opt_gm0814.Checked = True Then
			Blgdata.Cal.sw_GShgn = 0
		Else
			Blgdata.Cal.sw_GShgn = 1
		End If
		
		If Opt_gm0816.Checked = True Then
			Blgdata.Cal.sw_GRptn = 0
		Else
			Blgdata.Cal.sw_GRptn = 1
		End If
		
		If Opt_gm0818.Checked = True Then
			Blgdata.Cal.sw_KuiNm = 0
		Else
			Blgdata.Cal.sw_KuiNm = 1
		End If
		
		If Opt_gm0820.Checked = True Then
			Blgdata.Cal.sw_Cal_TK = 0
		Else
			Blgdata.Cal.sw_Cal_TK = 1
		End If
		
		If Opt_gm0822.Checked = True Then
			Blgdata.Cal.sw_EDT_HR(0) = 0
		ElseIf Opt_gm0823.Checked = True Then 
			Blgdata.Cal.sw_EDT_HR(0) = 1
		Else
			Blgdata.Cal.sw_EDT_HR(0) = 2 '無
		End If
		
		If Opt_gm0834.Checked = True Then
			Blgdata.Cal.sw_EDT_HR(1) = 0
		ElseIf Opt_gm0835.Checked = True Then 
			Blgdata.Cal.sw_EDT_HR(1) = 1
		Else
			Blgdata.Cal.sw_EDT_HR(1) = 2 '無
		End If
		
		If Opt_gm0825.Checked = True Then
			Blgdata.Cal.Sw_SetPVl = 0
		Else
			Blgdata.Cal.Sw_SetPVl = 1
		End If
		
		
		If Opt_gm0827.Checked = True Then
			Blgdata.Cal.sw_TK_KBR = 0
		ElseIf Opt_gm0828.Checked = True Then 
			Blgdata.Cal.sw_TK_KBR = 1
		Else
			Blgdata.Cal.sw_TK_KBR = 2 '無
		End If
		
		If Chk_gm0810.Checked = False Then
			Blgdata.Cal.sw_KBR_mx = 0
		Else
			Blgdata.Cal.sw_KBR_mx = 1
			
		End If
		
		If Opt_gm0830.Checked = True Then
			Blgdata.Cal.sw_Kt_TKK = 0
		Else
			Blgdata.Cal.sw_Kt_TKK = 1
		End If
		
		Blgdata.Cal.sw_max_TK = Cmb_gm0810.SelectedIndex
		Blgdata.Cal.sw_min_TK = Cmb_gm0811.SelectedIndex
		
		If Opt_gm0832.Checked = True Then
			Blgdata.Cal.Keta = 0
		Else
			Blgdata.Cal.Keta = 1
		End If
		Call Get_Grid_CaseName_Data(GridofCaseName)
		
		If Opt_gm0837.Checked = True Then
			Blgdata.Cal.sw_SktKju = 0
		Else
			Blgdata.Cal.sw_SktKju = 1
		End If
		
		If Opt_gm0839.Checked = True Then
			Blgdata.Cal.sw_Etptn = 0
		Else
			Blgdata.Cal.sw_Etptn = 1
		End If
		
		If Opt_gm0845.Checked = True Then
			Blgdata.Cal.sw_SelSyk = 0
		Else
			Blgdata.Cal.sw_SelSyk = 1
		End If
		If Opt_gm0875.Checked = True Then
			Blgdata.Cal.sw_SelEKT = 0
		Else
			Blgdata.Cal.sw_SelEKT = 1
		End If
		
		If Opt_gm0877.Checked = True Then
			Blgdata.Cal.sw_CalSdn = 0
		Else
			Blgdata.Cal.sw_CalSdn = 1
		End If
		
		' Select Case True takes the first Case whose expression is True, so this is a two-way
		' test on Opt_gm0847.
		Select Case True
			Case Opt_gm0847.Checked
				Blgdata.Cal.sw_SykPst = 0
			Case Else
				Blgdata.Cal.sw_SykPst = 1
		End Select
		Select Case True
			Case Opt_gm0849.Checked
				Blgdata.Cal.sw_EktPos = 0
			Case Else
				Blgdata.Cal.sw_EktPos = 1
		End Select
		

		If Opt_gm0851.Checked = True Then
			Blgdata.Cal.sw_HriSdn = 0
		Else
			Blgdata.Cal.sw_HriSdn = 1
		End If
		
		Select Case True
			Case Opt_gm0853.Checked
				Blgdata.Cal.SykKeta = 0
			Case Else
				Blgdata.Cal.SykKeta = 1
		End Select
		
		Select Case True
			Case Opt_gm0880.Checked
				Blgdata.Cal.sw_Cal_As = 0
			Case Else
				Blgdata.Cal.sw_Cal_As = 1
		End Select
		
		Select Case True
			Case Opt_gm0855.Checked
				Blgdata.Cal.sw_Ykt_dx = 0
			Case Else
				Blgdata.Cal.sw_Ykt_dx = 1
		End Select
		
		Dim i As Integer
		For i = 0 To 2
			Select Case True
				Case Opt_gm08s(i * 2 + 0).Checked
					Blgdata.Cal.sw_SykSgn(i) = 0
				Case Else
					Blgdata.Cal.sw_SykSgn(i) = 1
			End Select
			Select Case True
				' Inverse of the load mapping: a checked box stores 0.
				Case Chk_gm08(i).Checked
					Blgdata.Cal.sw_Prn_Hr(i) = 0
				Case Else
					Blgdata.Cal.sw_Prn_Hr(i) = 1
			End Select
		Next 
		
		For i = 0 To 1
			
			Select Case True
				Case Opt_gm08s(i * 2 + 6).Checked
					Blgdata.Cal.sw_SykWmb(i) = 0
				Case Else
					Blgdata.Cal.sw_SykWmb(i) = 1
			End Select
		Next 
		
		
		For i = 0 To 2
			
			Select Case True
				Case Opt_gm08s(i * 2 + 10).Checked
					Blgdata.Cal.sw_SykCkb(i) = 0
				Case Else
					Blgdata.Cal.sw_SykCkb(i) = 1
			End Select
			
		Next 
		
		
		Select Case True
			Case Opt_gm0874.Checked
				Blgdata.Cal.sw_HoroH = 0
			Case Else
				Blgdata.Cal.sw_HoroH = 1
		End Select
		
	End Sub
    ''' <summary>
    ''' Returns -1 if any compared field of Blgdata differs from Chk_Blg, and 0 if all match;
    ''' checking continues after a difference, so the result says only whether something changed,
    ''' not what. Blgdata reflects the screen only after GetTabData_Cal has run. Nm_cpy_Cal is not
    ''' among the compared fields, so a change to it alone leaves the result 0.
    ''' </summary>
    Function ChkTabData_Cal() As Integer

        Dim ii As Integer
        Dim jj As Integer
        Dim rtn As Integer

        rtn = 0

        'タブ　
        If Blgdata.Cal.KuiTop <> Chk_Blg.Cal.KuiTop Then rtn = -1
        If Blgdata.Cal.JijuSW <> Chk_Blg.Cal.JijuSW Then rtn = -1

        If Blgdata.Cal.KuiBne <> Chk_Blg.Cal.KuiBne Then rtn = -1
        If Blgdata.Cal.Seko_H <> Chk_Blg.Cal.Seko_H Then rtn = -1
        If Blgdata.Cal.Naka_H <> Chk_Blg.Cal.Naka_H Then rtn = -1
        If Blgdata.Cal.sw_smsl <> Chk_Blg.Cal.sw_smsl Then rtn = -1

        ii = 0
        If Blgdata.sw_cpy_Cal(ii) <> Chk_Blg.sw_cpy_Cal(ii) Then rtn = -1

        If Blgdata.Cal.sw_EK_Jkj <> Chk_Blg.Cal.sw_EK_Jkj Then rtn = -1
        If Blgdata.Cal.sw_EK_Ykj <> Chk_Blg.Cal.sw_EK_Ykj Then rtn = -1

        If Blgdata.Cal.sw_Cal_TK <> Chk_Blg.Cal.sw_Cal_TK Then rtn = -1

        If Blgdata.Cal.sw_GShgn <> Chk_Blg.Cal.sw_GShgn Then rtn = -1
        If Blgdata.Cal.sw_GRptn <> Chk_Blg.Cal.sw_GRptn Then rtn = -1

        If Blgdata.Cal.sw_KuiNm <> Chk_Blg.Cal.sw_KuiNm Then rtn = -1

        If Blgdata.Cal.sw_Etptn <> Chk_Blg.Cal.sw_Etptn Then rtn = -1
        If Blgdata.Cal.sw_SelSyk <> Chk_Blg.Cal.sw_SelSyk Then rtn = -1

        If Blgdata.Cal.sw_SelEKT <> Chk_Blg.Cal.sw_SelEKT Then rtn = -1

        If Blgdata.Cal.sw_EktPos <> Chk_Blg.Cal.sw_EktPos Then rtn = -1
        If Blgdata.Cal.Sw_SetPVl <> Chk_Blg.Cal.Sw_SetPVl Then rtn = -1

        If Blgdata.Cal.sw_TK_KBR <> Chk_Blg.Cal.sw_TK_KBR Then rtn = -1
        If Blgdata.Cal.sw_KBR_mx <> Chk_Blg.Cal.sw_KBR_mx Then rtn = -1
        If Blgdata.Cal.sw_Kt_TKK <> Chk_Blg.Cal.sw_Kt_TKK Then rtn = -1
        If Blgdata.Cal.sw_SktKju <> Chk_Blg.Cal.sw_SktKju Then rtn = -1

        If Blgdata.Cal.Keta <> Chk_Blg.Cal.Keta Then rtn = -1

        If Blgdata.Cal.sw_SykPst <> Chk_Blg.Cal.sw_SykPst Then rtn = -1
        If Blgdata.Cal.sw_HriSdn <> Chk_Blg.Cal.sw_HriSdn Then rtn = -1
        If Blgdata.Cal.SykKeta <> Chk_Blg.Cal.SykKeta Then rtn = -1

        If Blgdata.Cal.sw_Cal_As <> Chk_Blg.Cal.sw_Cal_As Then rtn = -1
        If Blgdata.Cal.sw_Ykt_dx <> Chk_Blg.Cal.sw_Ykt_dx Then rtn = -1

        For ii = 0 To 1
            If Blgdata.Cal.sw_EDT_HR(ii) <> Chk_Blg.Cal.sw_EDT_HR(ii) Then rtn = -1
        Next

        If Blgdata.Cal.sw_max_TK <> Chk_Blg.Cal.sw_max_TK Then rtn = -1
        If Blgdata.Cal.sw_min_TK <> Chk_Blg.Cal.sw_min_TK Then rtn = -1

        ' CaseName is compared as a 2 × 5 table, indices 0–1 by 0–4.
        For ii = 0 To 1
            For jj = 0 To 4
                If Blgdata.Cal.CaseName(ii, jj) <> Chk_Blg.Cal.CaseName(ii, jj) Then rtn = -1

            Next
        Next


        For ii = 0 To 2

            If Blgdata.Cal.sw_SykSgn(ii) <> Chk_Blg.Cal.sw_SykSgn(ii) Then rtn = -1
            If Blgdata.Cal.sw_Prn_Hr(ii) <> Chk_Blg.Cal.sw_Prn_Hr(ii) Then rtn = -1
        Next

        For ii = 0 To 1
            If Blgdata.Cal.sw_SykWmb(ii) <> Chk_Blg.Cal.sw_SykWmb(ii) Then rtn = -1
        Next

        For ii = 0 To 2
            If Blgdata.Cal.sw_SykCkb(ii) <> Chk_Blg.Cal.sw_SykCkb(ii) Then rtn = -1
        Next
        If Blgdata.Cal.sw_HoroH <> Chk_Blg.Cal.sw_HoroH Then rtn = -1
        If Blgdata.Cal.sw_CalSdn <> Chk_Blg.Cal.sw_CalSdn Then rtn = -1

        ChkTabData_Cal = rtn

    End Function
	
	''' <summary>
	''' Relabels the Opt_gm0845/0846 pair for the mode chosen by Opt_gm0875/0876 and
	''' Blgdata.Kihon.UkehariPos: with Opt_gm0875 checked the labels name an order (sea→land or
	''' left→right, and the reverse), otherwise a side. UkehariPos values other than 0 and 1 leave
	''' the labels unchanged.
	''' </summary>
	Private Sub Set_Syk_EKT_OptTxt() Handles Opt_gm0876.CheckedChanged, Opt_gm0875.CheckedChanged
		If Opt_gm0875.Checked = True Then
			Select Case Blgdata.Kihon.UkehariPos
				Case 0
					Opt_gm0845.Text = "海→陸順"
					Opt_gm0846.Text = "陸→海順"
				Case 1
					Opt_gm0845.Text = "左→右順"
					Opt_gm0846.Text = "右→左順"
			End Select
		Else
			Select Case Blgdata.Kihon.UkehariPos
				Case 0
					Opt_gm0845.Text = "海側"
					Opt_gm0846.Text = "陸側"
				Case 1
					Opt_gm0845.Text = "左側"
					Opt_gm0846.Text = "右側"
			End Select
		End If
	End Sub
	
	''' <summary>
	''' Rebuilds the Cmb_gm80(0) list with one pile-row entry for each of 1 to KuiCount(0), selects
	''' the first, stores its text in KuH_Mj(4), then clamps Nm_cpy_Cal(0).
	''' </summary>
	Public Sub Set_Cmb_gm_Cal()
		Dim i As Integer
		Dim tabInd As Integer
		
		tabInd = 0
		If Tab_C008.Enabled = False Then Tab_C008.Enabled = True
		Cmb_gm80(tabInd).Items.Clear()
		For i = 1 To Blgdata.Kihon.KuiCount(0)
			Cmb_gm80(tabInd).Items.Add("法線平行方向 杭" & ValToStr(i, "#0", 4) & "列目")
		Next 
		' With KuiCount(0) below 1 the list is empty, and setting SelectedIndex to 0 throws
		' ArgumentOutOfRangeException.
		Cmb_gm80(tabInd).SelectedIndex = 0
		KuH_Mj(tabInd + 4) = Cmb_gm80(tabInd).Text
		' Example: KuiCount(0) = 3 gives items 0–2, so a stored 3 is reset to 0; this runs after
		' the list is rebuilt, so the count is current.
		If Cmb_gm80(0).Items.Count <= Blgdata.Nm_cpy_Cal(0) Then
			Blgdata.Nm_cpy_Cal(0) = 0
		End If
		
		
	End Sub
End Class
