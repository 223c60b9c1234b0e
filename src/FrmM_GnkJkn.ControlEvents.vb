Option Strict Off
Option Explicit On

Partial Public Class FrmM_GnkJkn
    Inherits System.Windows.Forms.Form

    '偶発荷重・積雪荷重データセット（Grid用）

#Region "変動・積雪データのセット"
    ''' <summary>
    ''' Builds the single-column classification grid with 13 fixed rows, no headers, and no adding,
    ''' deleting or resizing by the user.
    ''' </summary>
    Private Sub Set_Grid_Sdn_SHK(ByVal Grid As AEC_GRID)
        Dim J As Integer
        Dim K As Integer
        ' ReDim with upper bound 1 gives exactly two slots, 0 and 1, matching the K loop below.
        ' Without Preserve it drops any lists made by an earlier call, so building the grid again
        ' replaces both lists with new ones.
        ReDim Cmb_Data_KntJ(1)

        ' Each pass creates one list. K = 0 yields the two-entry list and K = 1 the three-entry
        ' list, so the array ends with no empty slot.
        For K = 0 To 1
            ' A BindingSource with no DataSource holds its items in its own internal list, so the
            ' Add calls below fill it directly with strings.
            Cmb_Data_KntJ(K) = New BindingSource
            ' List 0 leaves out 永久, so rows using it can only be variable or accidental.
            If K <> 0 Then Cmb_Data_KntJ(K).Add("永久")
            ' Entries keep the order they are added in, so list 1 reads 永久, 変動, 偶発 and list 0
            ' reads 変動, 偶発. The load and save routines compare against these exact strings.
            Cmb_Data_KntJ(K).Add("変動")
            Cmb_Data_KntJ(K).Add("偶発")
        Next K

        ' Every setting below acts on the grid passed in, so the same layout can be applied to any
        ' AEC_GRID given to this routine.
        With Grid
            .AllowUserToAddRows = False '行の追加を禁止
            .AllowUserToDeleteRows = False '行の削除を禁止
            .AllowUserToResizeRows = False      '行の高さは固定
            .AllowUserToResizeColumns = False   '列幅は固定
            ' Header height cannot be resized, in line with the fixed row heights and column
            ' widths set above.
            .ColumnHeadersHeightSizeMode = DataGridViewColumnHeadersHeightSizeMode.DisableResizing
            .RowHeadersDefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
            .ColumnHeadersDefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
            ' With StandardTab on, the Tab key moves focus out of the grid to the next control
            ' instead of stepping between cells.
            .StandardTab = True
            ' With both header bands hidden, the width and height summed below count only the
            ' single cell column and the rows.
            .RowHeadersVisible = False
            .ColumnHeadersVisible = False
            Dim GRIDBGWIDTH As Single = 1 '初期値において既にグリッドの幾何学線分がある場合はその幅を加える
            Dim GRIDBGHEIGHT As Single = 1
            '行単位メニュー表出フラグClass
            .AEC_LineMenuFlag = True

            '行数
            .Set_GridofRowCount_TxtAll(1)
            '列数
            .Set_GridofCol_DisabledComboBox(0, "変動|偶発", 0)    '選択項目
            ' The loops below address rows 0 to 12, so the row count is set before them. Rows 0 to
            ' 8 get list 0 (変動, 偶発) and rows 9 to 12 get list 1 (永久, 変動, 偶発).
            .RowCount = 13                      '行数
            ' The split between these two loops must stay in step with Set_Grid_Sdn_SHK_Data,
            ' whose Case 0 To 8 and Case 9 To 12 use the same boundaries. Moving one without the
            ' other would let a row show a label that is not in its list.
            For J = 0 To 8
                ' The same Cmb_Data_KntJ(0) reference is passed on each of the nine passes.
                .Set_GridofCell_DisabledComboBox(0, J, Cmb_Data_KntJ(0), 0)     '行選択項目番号
            Next J
            ' Rows 9 to 12 are the last four of the 13 rows, so the two loops together cover every
            ' row exactly once.
            For J = 9 To 12
                .Set_GridofCell_DisabledComboBox(0, J, Cmb_Data_KntJ(1), 0)     '行選択項目番号
            Next J

            ' Width is fixed at 61 pixels and the user cannot resize columns, so the sum taken
            ' next stays accurate.
            .Columns(0).Width = 61               '幅
            ' GRIDBGWIDTH is a Single. Adding the Integer width to it gives 1 + 61 = 62.
            GRIDBGWIDTH = GRIDBGWIDTH + .Columns(0).Width                          '幅  c01
            ' With 13 rows of 21 the height is 1 + 273 = 274, and the width above is 1 + 61 = 62.
            ' The control is sized to its cells plus the one-pixel allowance.
            For J = 0 To .RowCount - 1
                ' Heights are set inside the same loop that sums them, so each row is counted at
                ' its new height and not at whatever height the grid gave it first.
                .Rows(J).Height = 21
                GRIDBGHEIGHT = GRIDBGHEIGHT + .Rows(J).Height
            Next J
            ' With no border drawn, the computed size needs no extra pixels for a frame.
            .BorderStyle = BorderStyle.None
            ' Width and Height are Integer properties. Option Strict Off lets the Single sums be
            ' assigned directly, and because they hold whole numbers (62 and 274), nothing is
            ' rounded.
            .Width = GRIDBGWIDTH
            .Height = GRIDBGHEIGHT
        End With

    End Sub

    ''' <summary>
    ''' Loads each row's classification from Include.Blgdata.Gnk.Sgsw, where 0 is 永久, 1 is 変動 and 2
    ''' is 偶発. Expects the grid built by Set_Grid_Sdn_SHK, so that each label written exists in that
    ''' row's list.
    ''' </summary>
    Private Sub Set_Grid_Sdn_SHK_Data(ByVal Grid As AEC_GRID)
        Dim I As Integer
        Dim J As Integer

        ' The loop reads Sgsw(J) for every grid row, so Sgsw must have at least RowCount elements
        ' (13 after Set_Grid_Sdn_SHK), or the read throws an index error.
        For J = 0 To Grid.RowCount - 1
            I = J
            ' A row outside 0 to 12 would match no case and stay untouched, which cannot happen
            ' while the grid has exactly 13 rows.
            Select Case I
                Case 0 To 8
                    ' Rows map one-to-one onto Sgsw(0) to Sgsw(12). Rows 0 to 8 have no 永久 entry,
                    ' so a stored 0, or any value other than 1 or 2, is shown as 変動.
                    ' Get_Grid_Sdn_SHK_Data then saves it back as 1.
                    Select Case Include.Blgdata.Gnk.Sgsw(J)
                        ' For example, Sgsw(4) = 2 writes 偶発 into row 4, and Sgsw(4) = 1 writes
                        ' 変動.
                        Case 1
                            Grid.Rows(J).Cells(0).Value = "変動"
                        Case 2
                            Grid.Rows(J).Cells(0).Value = "偶発"
                        Case Else
                            Grid.Rows(J).Cells(0).Value = "変動"
                    End Select
                ' These four rows accept all three codes, matching list 1, so a stored 0 here
                ' survives a load and save unchanged.
                Case 9 To 12
                    ' For rows 9 to 12, any value outside 0 to 2 is shown as 変動 and saved back as
                    ' 1.
                    Select Case Include.Blgdata.Gnk.Sgsw(J)
                        ' 永久 may be written only on these rows, because only list 1 contains it.
                        Case 0
                            Grid.Rows(J).Cells(0).Value = "永久"
                        Case 1
                            Grid.Rows(J).Cells(0).Value = "変動"
                        Case 2
                            Grid.Rows(J).Cells(0).Value = "偶発"
                        Case Else
                            Grid.Rows(J).Cells(0).Value = "変動"
                    End Select
            End Select
        Next J

    End Sub

    '*****************************************************************************
    '*
    '*　　機能      : 荷重区分のデータの取得
    '*
    '*　戻り値      :　なし
    '*
    '*　機能説明    : データのセット
    '**/
    Private Sub Get_Grid_Sdn_SHK_Data(ByVal Grid As AEC_GRID)
        ' J indexes the same 13 rows that the load routine filled, so row J writes back to
        ' Sgsw(J).
        Dim J As Integer

        Grid.EndEdit() 'フォーカスがGridにあり最終セルで入力中のデータが残るため強制的にカーソルを非表示にする

        ' Reading starts only after EndEdit has committed the cell being edited, so a choice still
        ' open in the last cell is included in the values read here.
        For J = 0 To Grid.RowCount - 1
            ' A cell that matches none of the three labels, such as an empty one, leaves Sgsw(J)
            ' as it was. These labels must match the strings added to Cmb_Data_KntJ exactly.
            Select Case Grid.Rows(J).Cells(0).Value
                ' The codes written are the inverse of the load mapping: 永久 gives 0, 変動 gives 1
                ' and 偶発 gives 2. With Option Strict Off, the cell's Object value is compared as a
                ' string.
                Case "永久"
                    Include.Blgdata.Gnk.Sgsw(J) = 0
                Case "変動"
                    Include.Blgdata.Gnk.Sgsw(J) = 1
                Case "偶発"
                    Include.Blgdata.Gnk.Sgsw(J) = 2
            End Select
        Next J

    End Sub
#End Region

    ''' <summary>
    ''' Enables entries 27 to 29 only while Opt_gm1012 is checked. Entries 30 to 35 are enabled only
    ''' while Opt_gm1013 is checked and Include.Blgdata.Kihon.S_Sekkei is 0. S_Sekkei is read when
    ''' this runs, not watched, so a later change to it shows only on the next call.
    ''' </summary>
    Private Sub Enabled_Dk_Cal()
        Dim I As Integer
        '特定ラインの計算時のデータはコントロール不能とする
        For I = 0 To 2
            'スラブ厚 算定法
            Txt_gm10(I + 27).Enabled = Opt_gm1012.Checked
            '固定荷重　積載荷重
            Txt_gm10(I + 30).Enabled = Opt_gm1013.Checked And (Include.Blgdata.Kihon.S_Sekkei = 0)
            'gm1115表計算時
            Txt_gm10(I + 33).Enabled = Opt_gm1013.Checked And (Include.Blgdata.Kihon.S_Sekkei = 0)
        Next I

    End Sub

#Region "混構造標準？"
    ''' <summary>
    ''' Bound to both buttons so the enable states are recomputed whichever one changes. The result
    ''' depends only on the current Checked values, so repeated calls give the same outcome.
    ''' </summary>
    Private Sub Opt_gm1012_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Opt_gm1012.CheckedChanged, Opt_gm1013.CheckedChanged
        ' All nine enable states are recomputed from scratch on each call, not only those tied to
        ' the button that changed.
        Enabled_Dk_Cal()
    End Sub
#End Region

#Region "イベント"
    ''' <summary>
    ''' Shows the hint for the focused field in the status bar, after remapping the tab and field
    ''' numbers taken from the control name.
    ''' </summary>
    Private Sub Txt_gm_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _
            Txt_gm1300.Enter,
            Txt_gm1301.Enter,
            Txt_gm1302.Enter,
            Txt_gm1303.Enter,
            Txt_gm1304.Enter,
            Txt_gm1305.Enter,
            Txt_gm1306.Enter,
            Txt_gm1307.Enter,
            Txt_gm1308.Enter,
            Txt_gm1309.Enter,
            Txt_gm1310.Enter,
            Txt_gm1311.Enter,
            Txt_gm1312.Enter,
            Txt_gm1313.Enter,
            Txt_gm1314.Enter,
            Txt_gm1315.Enter,
            Txt_gm1316.Enter,
            Txt_gm1317.Enter,
            Txt_gm1318.Enter,
            Txt_gm1319.Enter,
            Txt_gm1320.Enter,
            Txt_gm1321.Enter,
            Txt_gm1322.Enter,
            Txt_gm1323.Enter,
            Txt_gm1324.Enter,
            Txt_gm1325.Enter,
            Txt_gm1326.Enter,
            Txt_gm1327.Enter,
            Txt_gm1328.Enter,
            Txt_gm1329.Enter,
            Txt_gm1200.Enter,
            Txt_gm1201.Enter,
            Txt_gm1202.Enter,
            Txt_gm1203.Enter,
            Txt_gm1204.Enter,
            Txt_gm1205.Enter,
            Txt_gm1206.Enter,
            Txt_gm1207.Enter,
            Txt_gm1208.Enter,
            Txt_gm1209.Enter,
            Txt_gm1210.Enter,
            Txt_gm1211.Enter,
            Txt_gm1212.Enter,
            Txt_gm1213.Enter,
            Txt_gm1214.Enter,
            Txt_gm1215.Enter,
            Txt_gm1216.Enter,
            Txt_gm1217.Enter,
            Txt_gm1218.Enter,
            Txt_gm1219.Enter,
            Txt_gm1220.Enter,
            Txt_gm1221.Enter,
            Txt_gm1222.Enter,
            Txt_gm1223.Enter,
            Txt_gm1224.Enter,
            Txt_gm1225.Enter,
            Txt_gm1226.Enter,
            Txt_gm1227.Enter,
            Txt_gm1228.Enter,
            Txt_gm1229.Enter,
            Txt_gm1100.Enter,
            Txt_gm1101.Enter,
            Txt_gm1102.Enter,
            Txt_gm1103.Enter,
            Txt_gm1104.Enter,
            Txt_gm1105.Enter,
            Txt_gm1106.Enter,
            Txt_gm1107.Enter,
            Txt_gm1108.Enter,
            Txt_gm1109.Enter,
            Txt_gm1110.Enter,
            Txt_gm1111.Enter,
            Txt_gm1112.Enter,
            Txt_gm1113.Enter,
            Txt_gm1114.Enter,
            Txt_gm1115.Enter,
            Txt_gm1116.Enter,
            Txt_gm1117.Enter,
            Txt_gm1118.Enter,
            Txt_gm1119.Enter,
            Txt_gm1120.Enter,
            Txt_gm1121.Enter,
            Txt_gm1122.Enter,
            Txt_gm1123.Enter,
            Txt_gm1124.Enter,
            Txt_gm1125.Enter,
            Txt_gm1126.Enter,
            Txt_gm1127.Enter,
            Txt_gm1128.Enter,
            Txt_gm1129.Enter,
            Txt_gm1000.Enter,
            Txt_gm1001.Enter,
            Txt_gm1002.Enter,
            Txt_gm1003.Enter,
            Txt_gm1004.Enter,
            Txt_gm1005.Enter,
            Txt_gm1006.Enter,
            Txt_gm1007.Enter,
            Txt_gm1008.Enter,
            Txt_gm1009.Enter,
            Txt_gm1010.Enter,
            Txt_gm1011.Enter,
            Txt_gm1012.Enter,
            Txt_gm1013.Enter,
            Txt_gm1014.Enter,
            Txt_gm1015.Enter,
            Txt_gm1016.Enter,
            Txt_gm1017.Enter,
            Txt_gm1018.Enter,
            Txt_gm1019.Enter,
            Txt_gm1020.Enter,
            Txt_gm1021.Enter,
            Txt_gm1022.Enter,
            Txt_gm1023.Enter,
            Txt_gm1024.Enter,
            Txt_gm1025.Enter,
            Txt_gm1026.Enter,
            Txt_gm1027.Enter,
            Txt_gm1028.Enter,
            Txt_gm1029.Enter,
            Txt_gm1030.Enter,
            Txt_gm1031.Enter,
            Txt_gm1032.Enter,
            Txt_gm1033.Enter,
            Txt_gm1034.Enter,
            Txt_gm1035.Enter,
            Txt_gm1036.Enter,
            Txt_gm1037.Enter,
            Txt_gm1038.Enter,
            Txt_gm1039.Enter,
            Txt_gm1040.Enter,
            Txt_gm1041.Enter,
            Txt_gm1042.Enter,
            Txt_gm1043.Enter,
            Txt_gm1044.Enter,
            Txt_gm1045.Enter,
            Txt_gm1046.Enter,
            Txt_gm1047.Enter,
            Txt_gm1048.Enter,
            Txt_gm1049.Enter,
            Txt_gm1050.Enter,
            Txt_gm1051.Enter,
            Txt_gm1052.Enter,
            Txt_gm1053.Enter,
            Txt_gm1054.Enter,
            Txt_gm1055.Enter,
            Txt_gm1056.Enter,
            Txt_gm1057.Enter,
            Txt_gm1058.Enter,
            Txt_gm1059.Enter,
            Txt_gm1130.Enter,
            Txt_gm1131.Enter,
            Txt_gm1132.Enter,
            Txt_gm1133.Enter,
            Txt_gm1134.Enter,
            Txt_gm1135.Enter,
            Txt_gm1136.Enter,
            Txt_gm1137.Enter,
            Txt_gm1138.Enter,
            Txt_gm1139.Enter,
            Txt_gm1140.Enter,
            Txt_gm1141.Enter,
            Txt_gm1142.Enter,
            Txt_gm1143.Enter,
            Txt_gm1144.Enter,
            Txt_gm1145.Enter,
            Txt_gm1146.Enter,
            Txt_gm1147.Enter,
            Txt_gm1148.Enter,
            Txt_gm1149.Enter,
            Txt_gm1150.Enter,
            Txt_gm1151.Enter,
            Txt_gm1152.Enter,
            Txt_gm1153.Enter,
            Txt_gm1154.Enter,
            Txt_gm1155.Enter,
            Txt_gm1156.Enter,
            Txt_gm1157.Enter,
            Txt_gm1158.Enter,
            Txt_gm1159.Enter,
            Txt_gm1230.Enter,
            Txt_gm1231.Enter,
            Txt_gm1232.Enter,
            Txt_gm1233.Enter,
            Txt_gm1234.Enter,
            Txt_gm1235.Enter,
            Txt_gm1236.Enter,
            Txt_gm1237.Enter,
            Txt_gm1238.Enter,
            Txt_gm1239.Enter,
            Txt_gm1240.Enter,
            Txt_gm1241.Enter,
            Txt_gm1242.Enter,
            Txt_gm1243.Enter,
            Txt_gm1244.Enter,
            Txt_gm1245.Enter,
            Txt_gm1246.Enter,
            Txt_gm1247.Enter,
            Txt_gm1248.Enter,
            Txt_gm1249.Enter,
            Txt_gm1250.Enter,
            Txt_gm1251.Enter,
            Txt_gm1252.Enter,
            Txt_gm1253.Enter,
            Txt_gm1254.Enter,
            Txt_gm1255.Enter,
            Txt_gm1256.Enter,
            Txt_gm1257.Enter,
            Txt_gm1258.Enter,
            Txt_gm1259.Enter,
            Txt_gm1330.Enter,
            Txt_gm1331.Enter,
            Txt_gm1332.Enter,
            Txt_gm1333.Enter,
            Txt_gm1334.Enter,
            Txt_gm1335.Enter,
            Txt_gm1336.Enter,
            Txt_gm1337.Enter,
            Txt_gm1338.Enter,
            Txt_gm1339.Enter,
            Txt_gm1340.Enter,
            Txt_gm1341.Enter,
            Txt_gm1342.Enter,
            Txt_gm1343.Enter

        Dim I(1) As Integer
        ' Txt is the text box that gained focus. Its Name supplies both numbers used to pick the
        ' hint.
        Dim Txt As System.Windows.Forms.TextBox
        Dim Kaisu_index1 As Integer '描画インデックス
        Dim Txt_index1 As Integer

        'キャストして取得
        Txt = CType(sender, System.Windows.Forms.TextBox)
        'セットされている数値を取得
        Kaisu_index1 = Val(Mid(Txt.Name, 9, 2)) '＊流用に付き注意
        ' The name positions assume the six-character prefix Txt_gm: characters 7 and 8 are the
        ' tab and characters 9 and 10 the field. Val turns "05" into 5 and "13" into 13.
        Txt_index1 = Val(Mid(Txt.Name, 7, 2))    'テキストインデックス
        ' Tabs 10 and 11 both report message group 11. Tab 11 fields are shifted by 100 so they do
        ' not collide with tab 10. Tab 12 keeps group 12 and is shifted by 200, and tab 13 passes
        ' through unchanged. Txt_gm1005 gives (11, 5), Txt_gm1105 gives (11, 105), Txt_gm1205
        ' gives (12, 205) and Txt_gm1305 gives (13, 5).
        Select Case Txt_index1
            Case 10
                Txt_index1 = Txt_index1 + 1
            ' Tab 11 keeps its group and only the field moves, so its fields 0 to 59 become 100 to
            ' 159.
            Case 11
                Kaisu_index1 = Kaisu_index1 + 100
            ' Tab 12 fields 0 to 59 become 200 to 259 under group 12.
            Case 12
                Kaisu_index1 = Kaisu_index1 + 200
        End Select
        ' Disp_Msg receives the remapped group, a type number that Msg_Lst.Set_Type_Number derives
        ' from the control itself, and the remapped field. Its result replaces the status bar
        ' text. Tab 13 reaches this call with both numbers exactly as read from the name.
        ToolStripStatusLabel1.Text = Msg_Lst.Disp_Msg(Txt_index1, Msg_Lst.Set_Type_Number(sender), Kaisu_index1)

    End Sub

    ''' <summary>
    ''' Alternates, on each mouse press in a field, between selecting all of its text and normal
    ''' caret placement.
    ''' </summary>
    Private Sub Txt_gm_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles _
            Txt_gm1300.MouseDown,
            Txt_gm1301.MouseDown,
            Txt_gm1302.MouseDown,
            Txt_gm1303.MouseDown,
            Txt_gm1304.MouseDown,
            Txt_gm1305.MouseDown,
            Txt_gm1306.MouseDown,
            Txt_gm1307.MouseDown,
            Txt_gm1308.MouseDown,
            Txt_gm1309.MouseDown,
            Txt_gm1310.MouseDown,
            Txt_gm1311.MouseDown,
            Txt_gm1312.MouseDown,
            Txt_gm1313.MouseDown,
            Txt_gm1314.MouseDown,
            Txt_gm1315.MouseDown,
            Txt_gm1316.MouseDown,
            Txt_gm1317.MouseDown,
            Txt_gm1318.MouseDown,
            Txt_gm1319.MouseDown,
            Txt_gm1320.MouseDown,
            Txt_gm1321.MouseDown,
            Txt_gm1322.MouseDown,
            Txt_gm1323.MouseDown,
            Txt_gm1324.MouseDown,
            Txt_gm1325.MouseDown,
            Txt_gm1326.MouseDown,
            Txt_gm1327.MouseDown,
            Txt_gm1328.MouseDown,
            Txt_gm1329.MouseDown,
            Txt_gm1200.MouseDown,
            Txt_gm1201.MouseDown,
            Txt_gm1202.MouseDown,
            Txt_gm1203.MouseDown,
            Txt_gm1204.MouseDown,
            Txt_gm1205.MouseDown,
            Txt_gm1206.MouseDown,
            Txt_gm1207.MouseDown,
            Txt_gm1208.MouseDown,
            Txt_gm1209.MouseDown,
            Txt_gm1210.MouseDown,
            Txt_gm1211.MouseDown,
            Txt_gm1212.MouseDown,
            Txt_gm1213.MouseDown,
            Txt_gm1214.MouseDown,
            Txt_gm1215.MouseDown,
            Txt_gm1216.MouseDown,
            Txt_gm1217.MouseDown,
            Txt_gm1218.MouseDown,
            Txt_gm1219.MouseDown,
            Txt_gm1220.MouseDown,
            Txt_gm1221.MouseDown,
            Txt_gm1222.MouseDown,
            Txt_gm1223.MouseDown,
            Txt_gm1224.MouseDown,
            Txt_gm1225.MouseDown,
            Txt_gm1226.MouseDown,
            Txt_gm1227.MouseDown,
            Txt_gm1228.MouseDown,
            Txt_gm1229.MouseDown,
            Txt_gm1100.MouseDown,
            Txt_gm1101.MouseDown,
            Txt_gm1102.MouseDown,
            Txt_gm1103.MouseDown,
            Txt_gm1104.MouseDown,
            Txt_gm1105.MouseDown,
            Txt_gm1106.MouseDown,
            Txt_gm1107.MouseDown,
            Txt_gm1108.MouseDown,
            Txt_gm1109.MouseDown,
            Txt_gm1110.MouseDown,
            Txt_gm1111.MouseDown,
            Txt_gm1112.MouseDown,
            Txt_gm1113.MouseDown,
            Txt_gm1114.MouseDown,
            Txt_gm1115.MouseDown,
            Txt_gm1116.MouseDown,
            Txt_gm1117.MouseDown,
            Txt_gm1118.MouseDown,
            Txt_gm1119.MouseDown,
            Txt_gm1120.MouseDown,
            Txt_gm1121.MouseDown,
            Txt_gm1122.MouseDown,
            Txt_gm1123.MouseDown,
            Txt_gm1124.MouseDown,
            Txt_gm1125.MouseDown,
            Txt_gm1126.MouseDown,
            Txt_gm1127.MouseDown,
            Txt_gm1128.MouseDown,
            Txt_gm1129.MouseDown,
            Txt_gm1000.MouseDown,
            Txt_gm1001.MouseDown,
            Txt_gm1002.MouseDown,
            Txt_gm1003.MouseDown,
            Txt_gm1004.MouseDown,
            Txt_gm1005.MouseDown,
            Txt_gm1006.MouseDown,
            Txt_gm1007.MouseDown,
            Txt_gm1008.MouseDown,
            Txt_gm1009.MouseDown,
            Txt_gm1010.MouseDown,
            Txt_gm1011.MouseDown,
            Txt_gm1012.MouseDown,
            Txt_gm1013.MouseDown,
            Txt_gm1014.MouseDown,
            Txt_gm1015.MouseDown,
            Txt_gm1016.MouseDown,
            Txt_gm1017.MouseDown,
            Txt_gm1018.MouseDown,
            Txt_gm1019.MouseDown,
            Txt_gm1020.MouseDown,
            Txt_gm1021.MouseDown,
            Txt_gm1022.MouseDown,
            Txt_gm1023.MouseDown,
            Txt_gm1024.MouseDown,
            Txt_gm1025.MouseDown,
            Txt_gm1026.MouseDown,
            Txt_gm1027.MouseDown,
            Txt_gm1028.MouseDown,
            Txt_gm1029.MouseDown,
            Txt_gm1030.MouseDown,
            Txt_gm1031.MouseDown,
            Txt_gm1032.MouseDown,
            Txt_gm1033.MouseDown,
            Txt_gm1034.MouseDown,
            Txt_gm1035.MouseDown,
            Txt_gm1036.MouseDown,
            Txt_gm1037.MouseDown,
            Txt_gm1038.MouseDown,
            Txt_gm1039.MouseDown,
            Txt_gm1040.MouseDown,
            Txt_gm1041.MouseDown,
            Txt_gm1042.MouseDown,
            Txt_gm1043.MouseDown,
            Txt_gm1044.MouseDown,
            Txt_gm1045.MouseDown,
            Txt_gm1046.MouseDown,
            Txt_gm1047.MouseDown,
            Txt_gm1048.MouseDown,
            Txt_gm1049.MouseDown,
            Txt_gm1050.MouseDown,
            Txt_gm1051.MouseDown,
            Txt_gm1052.MouseDown,
            Txt_gm1053.MouseDown,
            Txt_gm1054.MouseDown,
            Txt_gm1055.MouseDown,
            Txt_gm1056.MouseDown,
            Txt_gm1057.MouseDown,
            Txt_gm1058.MouseDown,
            Txt_gm1059.MouseDown,
            Txt_gm1130.MouseDown,
            Txt_gm1131.MouseDown,
            Txt_gm1132.MouseDown,
            Txt_gm1133.MouseDown,
            Txt_gm1134.MouseDown,
            Txt_gm1135.MouseDown,
            Txt_gm1136.MouseDown,
            Txt_gm1137.MouseDown,
            Txt_gm1138.MouseDown,
            Txt_gm1139.MouseDown,
            Txt_gm1140.MouseDown,
            Txt_gm1141.MouseDown,
            Txt_gm1142.MouseDown,
            Txt_gm1143.MouseDown,
            Txt_gm1144.MouseDown,
            Txt_gm1145.MouseDown,
            Txt_gm1146.MouseDown,
            Txt_gm1147.MouseDown,
            Txt_gm1148.MouseDown,
            Txt_gm1149.MouseDown,
            Txt_gm1150.MouseDown,
            Txt_gm1151.MouseDown,
            Txt_gm1152.MouseDown,
            Txt_gm1153.MouseDown,
            Txt_gm1154.MouseDown,
            Txt_gm1155.MouseDown,
            Txt_gm1156.MouseDown,
            Txt_gm1157.MouseDown,
            Txt_gm1158.MouseDown,
            Txt_gm1159.MouseDown,
            Txt_gm1230.MouseDown,
            Txt_gm1231.MouseDown,
            Txt_gm1232.MouseDown,
            Txt_gm1233.MouseDown,
            Txt_gm1234.MouseDown,
            Txt_gm1235.MouseDown,
            Txt_gm1236.MouseDown,
            Txt_gm1237.MouseDown,
            Txt_gm1238.MouseDown,
            Txt_gm1239.MouseDown,
            Txt_gm1240.MouseDown,
            Txt_gm1241.MouseDown,
            Txt_gm1242.MouseDown,
            Txt_gm1243.MouseDown,
            Txt_gm1244.MouseDown,
            Txt_gm1245.MouseDown,
            Txt_gm1246.MouseDown,
            Txt_gm1247.MouseDown,
            Txt_gm1248.MouseDown,
            Txt_gm1249.MouseDown,
            Txt_gm1250.MouseDown,
            Txt_gm1251.MouseDown,
            Txt_gm1252.MouseDown,
            Txt_gm1253.MouseDown,
            Txt_gm1254.MouseDown,
            Txt_gm1255.MouseDown,
            Txt_gm1256.MouseDown,
            Txt_gm1257.MouseDown,
            Txt_gm1258.MouseDown,
            Txt_gm1259.MouseDown,
            Txt_gm1330.MouseDown,
            Txt_gm1331.MouseDown,
            Txt_gm1332.MouseDown,
            Txt_gm1333.MouseDown,
            Txt_gm1334.MouseDown,
            Txt_gm1335.MouseDown,
            Txt_gm1336.MouseDown,
            Txt_gm1337.MouseDown,
            Txt_gm1338.MouseDown,
            Txt_gm1339.MouseDown,
            Txt_gm1340.MouseDown,
            Txt_gm1341.MouseDown,
            Txt_gm1342.MouseDown,
            Txt_gm1343.MouseDown
        Dim Txt As System.Windows.Forms.TextBox

        ' CType throws InvalidCastException if sender is not a TextBox. Every event listed above
        ' comes from a text box, so the cast holds for each of them.
        Txt = CType(sender, System.Windows.Forms.TextBox)
        ' Include.MD_TXT_SEL_FLG is shared by all fields and flips on every press. The press after
        ' a Leave selects all; the one after that leaves the caret where the user clicked, and so
        ' on alternately.
        If Include.MD_TXT_SEL_FLG = False Then
            ' The two branches invert the flag: False becomes True and True becomes False.
            Include.MD_TXT_SEL_FLG = True
        Else
            Include.MD_TXT_SEL_FLG = False
        End If
        ' The test reads the value just written. A press that turns the flag on selects all the
        ' text, and a press that turns it off does nothing, so the default caret placement stands.
        If Include.MD_TXT_SEL_FLG = True Then
            Txt.SelectAll()
        End If

    End Sub

    ''' <summary>
    ''' Reformats the field that lost focus according to its tab and field number, and resets the
    ''' select-all toggle.
    ''' </summary>
    Private Sub Txt_gm_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _
            Txt_gm1300.Leave,
            Txt_gm1301.Leave,
            Txt_gm1302.Leave,
            Txt_gm1303.Leave,
            Txt_gm1304.Leave,
            Txt_gm1305.Leave,
            Txt_gm1306.Leave,
            Txt_gm1307.Leave,
            Txt_gm1308.Leave,
            Txt_gm1309.Leave,
            Txt_gm1310.Leave,
            Txt_gm1311.Leave,
            Txt_gm1312.Leave,
            Txt_gm1313.Leave,
            Txt_gm1314.Leave,
            Txt_gm1315.Leave,
            Txt_gm1316.Leave,
            Txt_gm1317.Leave,
            Txt_gm1318.Leave,
            Txt_gm1319.Leave,
            Txt_gm1320.Leave,
            Txt_gm1321.Leave,
            Txt_gm1322.Leave,
            Txt_gm1323.Leave,
            Txt_gm1324.Leave,
            Txt_gm1325.Leave,
            Txt_gm1326.Leave,
            Txt_gm1327.Leave,
            Txt_gm1328.Leave,
            Txt_gm1329.Leave,
            Txt_gm1200.Leave,
            Txt_gm1201.Leave,
            Txt_gm1202.Leave,
            Txt_gm1203.Leave,
            Txt_gm1204.Leave,
            Txt_gm1205.Leave,
            Txt_gm1206.Leave,
            Txt_gm1207.Leave,
            Txt_gm1208.Leave,
            Txt_gm1209.Leave,
            Txt_gm1210.Leave,
            Txt_gm1211.Leave,
            Txt_gm1212.Leave,
            Txt_gm1213.Leave,
            Txt_gm1214.Leave,
            Txt_gm1215.Leave,
            Txt_gm1216.Leave,
            Txt_gm1217.Leave,
            Txt_gm1218.Leave,
            Txt_gm1219.Leave,
            Txt_gm1220.Leave,
            Txt_gm1221.Leave,
            Txt_gm1222.Leave,
            Txt_gm1223.Leave,
            Txt_gm1224.Leave,
            Txt_gm1225.Leave,
            Txt_gm1226.Leave,
            Txt_gm1227.Leave,
            Txt_gm1228.Leave,
            Txt_gm1229.Leave,
            Txt_gm1100.Leave,
            Txt_gm1101.Leave,
            Txt_gm1102.Leave,
            Txt_gm1103.Leave,
            Txt_gm1104.Leave,
            Txt_gm1105.Leave,
            Txt_gm1106.Leave,
            Txt_gm1107.Leave,
            Txt_gm1108.Leave,
            Txt_gm1109.Leave,
            Txt_gm1110.Leave,
            Txt_gm1111.Leave,
            Txt_gm1112.Leave,
            Txt_gm1113.Leave,
            Txt_gm1114.Leave,
            Txt_gm1115.Leave,
            Txt_gm1116.Leave,
            Txt_gm1117.Leave,
            Txt_gm1118.Leave,
            Txt_gm1119.Leave,
            Txt_gm1120.Leave,
            Txt_gm1121.Leave,
            Txt_gm1122.Leave,
            Txt_gm1123.Leave,
            Txt_gm1124.Leave,
            Txt_gm1125.Leave,
            Txt_gm1126.Leave,
            Txt_gm1127.Leave,
            Txt_gm1128.Leave,
            Txt_gm1129.Leave,
            Txt_gm1000.Leave,
            Txt_gm1001.Leave,
            Txt_gm1002.Leave,
            Txt_gm1003.Leave,
            Txt_gm1004.Leave,
            Txt_gm1005.Leave,
            Txt_gm1006.Leave,
            Txt_gm1007.Leave,
            Txt_gm1008.Leave,
            Txt_gm1009.Leave,
            Txt_gm1010.Leave,
            Txt_gm1011.Leave,
            Txt_gm1012.Leave,
            Txt_gm1013.Leave,
            Txt_gm1014.Leave,
            Txt_gm1015.Leave,
            Txt_gm1016.Leave,
            Txt_gm1017.Leave,
            Txt_gm1018.Leave,
            Txt_gm1019.Leave,
            Txt_gm1020.Leave,
            Txt_gm1021.Leave,
            Txt_gm1022.Leave,
            Txt_gm1023.Leave,
            Txt_gm1024.Leave,
            Txt_gm1025.Leave,
            Txt_gm1026.Leave,
            Txt_gm1027.Leave,
            Txt_gm1028.Leave,
            Txt_gm1029.Leave,
            Txt_gm1030.Leave,
            Txt_gm1031.Leave,
            Txt_gm1032.Leave,
            Txt_gm1033.Leave,
            Txt_gm1034.Leave,
            Txt_gm1035.Leave,
            Txt_gm1036.Leave,
            Txt_gm1037.Leave,
            Txt_gm1038.Leave,
            Txt_gm1039.Leave,
            Txt_gm1040.Leave,
            Txt_gm1041.Leave,
            Txt_gm1042.Leave,
            Txt_gm1043.Leave,
            Txt_gm1044.Leave,
            Txt_gm1045.Leave,
            Txt_gm1046.Leave,
            Txt_gm1047.Leave,
            Txt_gm1048.Leave,
            Txt_gm1049.Leave,
            Txt_gm1050.Leave,
            Txt_gm1051.Leave,
            Txt_gm1052.Leave,
            Txt_gm1053.Leave,
            Txt_gm1054.Leave,
            Txt_gm1055.Leave,
            Txt_gm1056.Leave,
            Txt_gm1057.Leave,
            Txt_gm1058.Leave,
            Txt_gm1059.Leave,
            Txt_gm1130.Leave,
            Txt_gm1131.Leave,
            Txt_gm1132.Leave,
            Txt_gm1133.Leave,
            Txt_gm1134.Leave,
            Txt_gm1135.Leave,
            Txt_gm1136.Leave,
            Txt_gm1137.Leave,
            Txt_gm1138.Leave,
            Txt_gm1139.Leave,
            Txt_gm1140.Leave,
            Txt_gm1141.Leave,
            Txt_gm1142.Leave,
            Txt_gm1143.Leave,
            Txt_gm1144.Leave,
            Txt_gm1145.Leave,
            Txt_gm1146.Leave,
            Txt_gm1147.Leave,
            Txt_gm1148.Leave,
            Txt_gm1149.Leave,
            Txt_gm1150.Leave,
            Txt_gm1151.Leave,
            Txt_gm1152.Leave,
            Txt_gm1153.Leave,
            Txt_gm1154.Leave,
            Txt_gm1155.Leave,
            Txt_gm1156.Leave,
            Txt_gm1157.Leave,
            Txt_gm1158.Leave,
            Txt_gm1159.Leave,
            Txt_gm1230.Leave,
            Txt_gm1231.Leave,
            Txt_gm1232.Leave,
            Txt_gm1233.Leave,
            Txt_gm1234.Leave,
            Txt_gm1235.Leave,
            Txt_gm1236.Leave,
            Txt_gm1237.Leave,
            Txt_gm1238.Leave,
            Txt_gm1239.Leave,
            Txt_gm1240.Leave,
            Txt_gm1241.Leave,
            Txt_gm1242.Leave,
            Txt_gm1243.Leave,
            Txt_gm1244.Leave,
            Txt_gm1245.Leave,
            Txt_gm1246.Leave,
            Txt_gm1247.Leave,
            Txt_gm1248.Leave,
            Txt_gm1249.Leave,
            Txt_gm1250.Leave,
            Txt_gm1251.Leave,
            Txt_gm1252.Leave,
            Txt_gm1253.Leave,
            Txt_gm1254.Leave,
            Txt_gm1255.Leave,
            Txt_gm1256.Leave,
            Txt_gm1257.Leave,
            Txt_gm1258.Leave,
            Txt_gm1259.Leave,
            Txt_gm1330.Leave,
            Txt_gm1331.Leave,
            Txt_gm1332.Leave,
            Txt_gm1333.Leave,
            Txt_gm1334.Leave,
            Txt_gm1335.Leave,
            Txt_gm1336.Leave,
            Txt_gm1337.Leave,
            Txt_gm1338.Leave,
            Txt_gm1339.Leave,
            Txt_gm1340.Leave,
            Txt_gm1341.Leave,
            Txt_gm1342.Leave,
            Txt_gm1343.Leave
        ' Txt is the text box losing focus. Only its Name and Text are used.
        Dim Txt As TextBox
        Dim Txt_index2 As Integer           'テキストインデックス(2桁目～4桁目)
        Dim Tab_index As Integer            'タブインデックス

        'キャストして取得
        Txt = CType(sender, TextBox)
        'セットされている数値を取得
        Txt_index2 = Mid(Txt.Name, 7, 4)
        ' Under Option Strict Off, the four-character Mid result is converted to an integer
        ' implicitly, so the name must end in four digits. Int of the division keeps only the tab
        ' part: 1305 / 100 = 13.05 gives tab 13, and 1305 - 1300 leaves field 5.
        Tab_index = Int(Txt_index2 / 100)
        Txt_index2 = Txt_index2 - (Tab_index * 100)
        ' Clearing the shared flag here means the next mouse press in any field selects its whole
        ' text again.
        Include.MD_TXT_SEL_FLG = False
        ' A tab number other than 10 to 13 matches no case, so such a field is left as typed. The
        ' flag above is cleared either way.
        Select Case Tab_index
            Case 10
                ' Each tab has its own formatter because the same field number means a different
                ' value on each tab. Txt_gm1039 gets seven decimals, but Txt_gm1339 gets one.
                Leave_Txt_gm10(Txt_index2, Txt)
            Case 11
                Leave_Txt_gm11(Txt_index2, Txt)
            Case 12
                Leave_Txt_gm12(Txt_index2, Txt)
            Case 13
                Leave_Txt_gm13(Txt_index2, Txt)
        End Select


    End Sub
#End Region

    ''' <summary>
    ''' Rewrites a tab 10 field in a fixed number format when focus leaves. Val reads only the
    ''' leading number, so "abc" becomes 0 and "1,234" becomes 1. Under "#0.00", "3.14159" becomes
    ''' "3.14". Every field from 0 to 59 falls in exactly one case; first match wins.
    ''' </summary>
    Private Sub Leave_Txt_gm10(ByVal Index As Integer, ByVal Txt As System.Windows.Forms.TextBox)
        Select Case Index
            Case 0 To 2, 12 To 17, 42 To 44, 51 To 56
                ' Val("12.7") is 12.7, and "#0" rounds it to "13". The 0 placeholder forces at
                ' least one digit, so 0.2 shows as "0".
                Txt.Text = Format(Val(Txt.Text), "#0")
            Case 24 To 26
                ' One decimal: "7" becomes "7.0" and "2.46" becomes "2.5".
                Txt.Text = Format(Val(Txt.Text), "#0.0")
            Case 3 To 11, 30 To 35, 48
                ' Two decimals: "4" becomes "4.00" and "1.256" becomes "1.26".
                Txt.Text = Format(Val(Txt.Text), "#0.00")
            Case 18 To 23, 27 To 29, 36 To 38, 45 To 47, 57 To 59
                ' Three decimals: 0.5 becomes "0.500".
                Txt.Text = Format(Val(Txt.Text), "#0.000")
            Case 39 To 41
                ' Seven decimals: 1 becomes "1.0000000", and digits beyond the seventh are rounded
                ' away.
                Txt.Text = Format(Val(Txt.Text), "#0.0000000")
            ' Leading # placeholders set no limit on integer digits, and the whole integer part is
            ' always printed.
            Case 49
                Txt.Text = Format(Val(Txt.Text), "######0.0")
            Case 50
                ' Whole number with no decimal part: 1234.6 becomes "1235".
                Txt.Text = Format(Val(Txt.Text), "######0")
        End Select
    End Sub

    ''' <summary>
    ''' All 60 fields on tab 11 are shown with two decimals, for example 5 becomes "5.00".
    ''' </summary>
    Private Sub Leave_Txt_gm11(ByVal Index As Integer, ByVal Txt As System.Windows.Forms.TextBox)
        ' Index can range from 0 to 99 as read from the name. Only 0 to 59 are reformatted, which
        ' covers every tab 11 field wired to Txt_gm_Leave.
        Select Case Index
            Case 0 To 59
                ' "##0.00" prints the whole integer part however long it is, so 1234.5 becomes
                ' "1234.50". The extra # gives the same output as "#0.00".
                Txt.Text = Format(Val(Txt.Text), "##0.00")
        End Select
    End Sub

    ''' <summary>
    ''' All 60 fields on tab 12 are shown with two decimals, the same as tab 11.
    ''' </summary>
    Private Sub Leave_Txt_gm12(ByVal Index As Integer, ByVal Txt As System.Windows.Forms.TextBox)
        Select Case Index
            Case 0 To 59
                ' Negative input keeps its sign, so "-3" becomes "-3.00".
                Txt.Text = Format(Val(Txt.Text), "##0.00")
        End Select
    End Sub

    ''' <summary>
    ''' Tab 13 fields run from 0 to 43, and each falls in exactly one case. Case 39 is tested first
    ''' but does not overlap the ranges below it.
    ''' </summary>
    Private Sub Leave_Txt_gm13(ByVal Index As Integer, ByVal Txt As System.Windows.Forms.TextBox)
        ' Field numbers 0 to 43 are the tab 13 fields wired to Txt_gm_Leave. Any other index
        ' leaves the text as typed.
        Select Case Index
            Case 39
                ' Field 39 alone gets one decimal, so "12.34" becomes "12.3".
                Txt.Text = Format(Val(Txt.Text), "#0.0")
            Case 0 To 29, 40 To 43
                Txt.Text = Format(Val(Txt.Text), "##0.00")
            Case 30 To 35
                ' Four decimals: 0.12346 becomes "0.1235".
                Txt.Text = Format(Val(Txt.Text), "##0.0000")
            Case 36 To 38
                ' Seven decimals, as for tab 10 fields 39 to 41: 2 becomes "2.0000000".
                Txt.Text = Format(Val(Txt.Text), "##0.0000000")
        End Select
    End Sub

#Region "イベント"
    '*****************************************************************************
    '*　機能説明    : サブウインドウのコントロールにカーソルが来た時の処理
    '*****************************************************************************
    Private Sub Chk_gm_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _
            Chk_gm1005.Enter,
            Chk_gm1004.Enter,
            Chk_gm1003.Enter,
            Chk_gm1002.Enter,
            Chk_gm1001.Enter,
            Chk_gm1000.Enter,
            Chk_gm1005.MouseHover,
            Chk_gm1004.MouseHover,
            Chk_gm1003.MouseHover,
            Chk_gm1002.MouseHover,
            Chk_gm1001.MouseHover,
            Chk_gm1000.MouseHover
        ' Also bound to MouseHover, so hovering updates the status bar the same way focusing does.
        Dim Chk As CheckBox
        Dim Win_no As Integer
        Dim Chk_no As Integer
        ' Focus and hover both arrive here, and every listed sender is a CheckBox, so the cast
        ' holds for both kinds of event.
        Chk = CType(sender, CheckBox)
        ' Same name layout as the text boxes: Chk_gm1003 gives 10 and 3, and 10 is then reported
        ' as group 11. No 100 shift is applied here.
        Chk_no = Val(Mid(Chk.Name, 7, 2))
        ' Chk_gm1003 gives window 3, because Val of "03" is 3.
        Win_no = Val(Mid(Chk.Name, 9, 2))
        If Chk_no = 10 Then Chk_no = Chk_no + 1
        ' The window number is never shifted here. A check box and a tab 10 text box with the same
        ' last two digits therefore pass the same group and window and differ only in the type
        ' number.
        ToolStripStatusLabel1.Text = Msg_Lst.Disp_Msg(Chk_no, Msg_Lst.Set_Type_Number(sender), Win_no)
    End Sub

    '*****************************************************************************
    '*　機能説明    : サブウインドウのコントロールにカーソルが来た時の処理
    '*****************************************************************************
    Private Sub Gpb_gm_MouseHover(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _
            Gpb_gm1100.MouseHover,
            Gpb_gm1101.MouseHover,
            Gpb_gm1102.MouseHover,
            Gpb_gm1103.MouseHover,
            Gpb_gm1104.MouseHover,
            Gpb_gm1105.MouseHover,
            Gpb_gm1106.MouseHover,
            Gpb_gm1107.MouseHover,
            Gpb_gm1108.MouseHover,
            Gpb_gm1109.MouseHover,
            Gpb_gm1110.MouseHover,
            Gpb_gm1111.MouseHover,
            Gpb_gm1112.MouseHover,
            Gpb_gm1113.MouseHover,
            Gpb_gm1115.MouseHover,
            Gpb_gm1116.MouseHover,
            Gpb_gm1117.MouseHover,
            Gpb_gm1118.MouseHover,
            Gpb_gm1119.MouseHover,
            Gpb_gm1120.MouseHover,
            Gpb_gm1121.MouseHover,
            Gpb_gm1122.MouseHover,
            Gpb_gm1123.MouseHover,
            Gpb_gm1124.MouseHover,
            Gpb_gm1125.MouseHover,
            Gpb_gm1126.MouseHover,
            Gpb_gm1127.MouseHover,
            Gpb_gm1128.MouseHover,
            Gpb_gm1129.MouseHover,
            Gpb_gm1130.MouseHover,
            Gpb_gm1131.MouseHover,
            Gpb_gm1132.MouseHover,
            Gpb_gm1133.MouseHover,
            Gpb_gm1134.MouseHover,
            Gpb_gm1135.MouseHover,
            Gpb_gm1136.MouseHover,
            Gpb_gm1137.MouseHover,
            Gpb_gm1138.MouseHover,
            Gpb_gm1139.MouseHover,
            Gpb_gm1140.MouseHover
        ' Every group box handled here is named Gpb_gm11xx, so Gpb_no is 11 on each call.
        Dim Gpb As GroupBox
        Dim Win_no As Integer
        Dim Gpb_no As Integer
        Gpb = CType(sender, GroupBox)
        ' Gpb_gm1105 gives group 11 and window 5 with no remapping. Group box hints therefore do
        ' not get the 100 shift used for tab 11 text boxes.
        Gpb_no = Val(Mid(Gpb.Name, 7, 2))
        Win_no = Val(Mid(Gpb.Name, 9, 2))
        ' The two name numbers are passed straight through, and the type number again comes from
        ' Set_Type_Number on the sender.
        ToolStripStatusLabel1.Text = Msg_Lst.Disp_Msg(Gpb_no, Msg_Lst.Set_Type_Number(sender), Win_no)
    End Sub

    '*****************************************************************************
    '*　機能説明    : サブウインドウのコントロールにカーソルが来た時の処理
    '*****************************************************************************
    Private Sub Opt_gm_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _
            Opt_gm1005.Enter,
            Opt_gm1004.Enter,
            Opt_gm1003.Enter,
            Opt_gm1002.Enter,
            Opt_gm1001.Enter,
            Opt_gm1000.Enter,
            Opt_gm1011.Enter,
            Opt_gm1010.Enter,
            Opt_gm1009.Enter,
            Opt_gm1008.Enter,
            Opt_gm1007.Enter,
            Opt_gm1006.Enter,
            Opt_gm1013.Enter,
            Opt_gm1012.Enter,
            Opt_gm1015.Enter,
            Opt_gm1014.Enter,
            Opt_gm1017.Enter,
            Opt_gm1016.Enter,
            Opt_gm1005.MouseHover,
            Opt_gm1004.MouseHover,
            Opt_gm1003.MouseHover,
            Opt_gm1002.MouseHover,
            Opt_gm1001.MouseHover,
            Opt_gm1000.MouseHover,
            Opt_gm1011.MouseHover,
            Opt_gm1010.MouseHover,
            Opt_gm1009.MouseHover,
            Opt_gm1008.MouseHover,
            Opt_gm1007.MouseHover,
            Opt_gm1006.MouseHover,
            Opt_gm1013.MouseHover,
            Opt_gm1012.MouseHover,
            Opt_gm1015.MouseHover,
            Opt_gm1014.MouseHover,
            Opt_gm1017.MouseHover,
            Opt_gm1016.MouseHover,
            Opt_gm1021.Enter,
            Opt_gm1020.Enter,
            Opt_gm1023.Enter,
            Opt_gm1022.Enter,
            Opt_gm1025.Enter,
            Opt_gm1024.Enter,
            Opt_gm1021.MouseHover,
            Opt_gm1020.MouseHover,
            Opt_gm1023.MouseHover,
            Opt_gm1022.MouseHover,
            Opt_gm1025.MouseHover,
            Opt_gm1024.MouseHover

        Dim Opt As RadioButton
        Dim Win_no As Integer
        Dim Opt_no As Integer

        ' Every listed option button is named Opt_gm10xx, so each call reports group 11 after the
        ' adjustment below. The windows run 0 to 17 and 20 to 25.
        Opt = CType(sender, RadioButton)
        ' Opt_gm1013 gives 10 and 13, reported as group 11 and window 13.
        Opt_no = Val(Mid(Opt.Name, 7, 2))
        Win_no = Val(Mid(Opt.Name, 9, 2))
        If Opt_no = 10 Then Opt_no = Opt_no + 1

        ToolStripStatusLabel1.Text = Msg_Lst.Disp_Msg(Opt_no, Msg_Lst.Set_Type_Number(sender), Win_no)
    End Sub

#End Region

    ''' <summary>
    ''' Pnl_gm1000 and the controls inside it are usable only while Opt_gm1019 is checked. Handling
    ''' both buttons keeps the panel in step whichever one changes.
    ''' </summary>
    Private Sub Opt_gm1018_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Opt_gm1018.CheckedChanged, Opt_gm1019.CheckedChanged
        ' A disabled panel also disables the controls it contains, so one assignment covers all of
        ' them. The value reads only Opt_gm1019, so the result is the same whichever event fired.
        Pnl_gm1000.Enabled = Opt_gm1019.Checked
    End Sub

    '***********************************
    '特定て部材追加ヘルプボタン
    '***********************************
    Private Sub Bt_Help0000_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _
        Bt_Help1100.Click,
        Bt_Help1101.Click,
        Bt_Help1102.Click,
        Bt_Help1103.Click,
        Bt_Help1104.Click
        Dim Bt As System.Windows.Forms.Button
        ' For the five buttons listed, Bt_Index is always 11 and Win_Index runs from 0 to 4.
        Dim Bt_Index As Integer
        Dim Win_Index As Integer
        'キャストして取得
        Bt = CType(sender, System.Windows.Forms.Button)
        ' "Bt_Help" is seven characters, so the digits start at position 8. Bt_Help1102 gives
        ' button 11 and window 2.
        Bt_Index = CInt(Val(Mid(Bt.Name, 8, 2)))    'ボタンインデックス
        ' Val of "04" gives 4, and CInt turns Val's Double result into an Integer.
        Win_Index = CInt(Val(Mid(Bt.Name, 10, 2)))
        ' The help name is looked up by button and window number, so each of the five buttons can
        ' open its own help topic.
        Dim FileName = Msg_Lst.HlpNm(Bt_Index, Win_Index)
        ' Starts Msg_Lst.HlpEXE with the help file name as its argument, without waiting for it to
        ' close. If the program cannot be started, Process.Start throws, and nothing here catches
        ' it.
        System.Diagnostics.Process.Start(Msg_Lst.HlpEXE, FileName)
    End Sub

End Class
