' Prepares the controls of a form so later code can reach them by index instead of by name.
' Set_Control_Gnk gathers numbered TextBoxes into four one-dimensional arrays, right-aligns them
' and gives them the font moFnt, then packs pairs of CheckBoxes and option buttons into two-column
' arrays. It also fills a three-slot image array from ImageList1, optionally sets a check-on cell
' color on GridofGnk0 before handing that grid to Set_Grid_Gnk_Lst, passes GridofSdn_SHK to
' Set_Grid_Sdn_SHK, and finally hides GroupBox21. The control arrays are fields of the form, so
' they hold these controls only after this method has run.
Imports AS_MSGBOX
Partial Public Class FrmM_GnkJkn
    Inherits System.Windows.Forms.Form

    Private Sub FrmM_GnkJkn_Load(sender As Object, e As EventArgs)
    End Sub

    ''' <summary>
    ''' sw only decides whether Grid_On_BkColor is applied to GridofGnk0; every other step below
    ''' runs the same way for any value of sw.
    ''' </summary>
    Public Sub Set_Control_Gnk(ByVal sw As Integer, ByVal Grid_On_BkColor As Color)

        ' ImageList is a reference type, so ImgLst and ImageList1 name the same list afterwards
        ' rather than two copies.
        ImgLst = ImageList1
        ' ReDim takes an upper bound, so (2) gives three slots, 0 to 2; without Preserve any
        ' earlier contents are dropped, and a repeated call rebuilds the array from scratch.
        ReDim GcImg(2)
        ' Slots 0 and 2 both take image 0 of the list and slot 1 takes image 1, so ImageList1 must
        ' hold at least two images or Item(1) throws an index-out-of-range error.
        GcImg(0) = ImgLst.Images.Item(0) : GcImg(1) = ImgLst.Images.Item(1) : GcImg(2) = ImgLst.Images.Item(0)

        ' Upper bound 59 means sixty slots, 0 to 59, one for each TextBox from Txt_gm1000 to
        ' Txt_gm1059; the next two arrays are sized the same way for their own sixty controls.
        ReDim Txt_gm10(59)
        ReDim Txt_gm11(59)
        ReDim Txt_gm12(59)
        ' Upper bound 43 gives forty-four slots, matching Txt_gm1300 to Txt_gm1343, so this group
        ' is shorter than the other three.
        ReDim Txt_gm13(43)
        ' n is the running write index: each assignment stores at n and then advances it, so slot
        ' n holds the control whose last two digits equal n, for example Txt_gm10(17) holds
        ' Txt_gm1017.
        Dim n As Integer = 0

        ' グループボックス内 TextBox 

        Txt_gm10(n) = Txt_gm1000 : n = n + 1
        Txt_gm10(n) = Txt_gm1001 : n = n + 1
        Txt_gm10(n) = Txt_gm1002 : n = n + 1
        Txt_gm10(n) = Txt_gm1003 : n = n + 1
        Txt_gm10(n) = Txt_gm1004 : n = n + 1
        Txt_gm10(n) = Txt_gm1005 : n = n + 1
        Txt_gm10(n) = Txt_gm1006 : n = n + 1
        Txt_gm10(n) = Txt_gm1007 : n = n + 1
        Txt_gm10(n) = Txt_gm1008 : n = n + 1
        Txt_gm10(n) = Txt_gm1009 : n = n + 1
        Txt_gm10(n) = Txt_gm1010 : n = n + 1
        Txt_gm10(n) = Txt_gm1011 : n = n + 1
        Txt_gm10(n) = Txt_gm1012 : n = n + 1
        Txt_gm10(n) = Txt_gm1013 : n = n + 1
        Txt_gm10(n) = Txt_gm1014 : n = n + 1
        Txt_gm10(n) = Txt_gm1015 : n = n + 1
        Txt_gm10(n) = Txt_gm1016 : n = n + 1
        Txt_gm10(n) = Txt_gm1017 : n = n + 1
        Txt_gm10(n) = Txt_gm1018 : n = n + 1
        Txt_gm10(n) = Txt_gm1019 : n = n + 1
        Txt_gm10(n) = Txt_gm1020 : n = n + 1
        Txt_gm10(n) = Txt_gm1021 : n = n + 1
        Txt_gm10(n) = Txt_gm1022 : n = n + 1
        Txt_gm10(n) = Txt_gm1023 : n = n + 1
        Txt_gm10(n) = Txt_gm1024 : n = n + 1
        Txt_gm10(n) = Txt_gm1025 : n = n + 1
        Txt_gm10(n) = Txt_gm1026 : n = n + 1
        Txt_gm10(n) = Txt_gm1027 : n = n + 1
        Txt_gm10(n) = Txt_gm1028 : n = n + 1
        Txt_gm10(n) = Txt_gm1029 : n = n + 1
        Txt_gm10(n) = Txt_gm1030 : n = n + 1
        Txt_gm10(n) = Txt_gm1031 : n = n + 1
        Txt_gm10(n) = Txt_gm1032 : n = n + 1
        Txt_gm10(n) = Txt_gm1033 : n = n + 1
        Txt_gm10(n) = Txt_gm1034 : n = n + 1
        Txt_gm10(n) = Txt_gm1035 : n = n + 1
        Txt_gm10(n) = Txt_gm1036 : n = n + 1
        Txt_gm10(n) = Txt_gm1037 : n = n + 1
        Txt_gm10(n) = Txt_gm1038 : n = n + 1
        Txt_gm10(n) = Txt_gm1039 : n = n + 1
        Txt_gm10(n) = Txt_gm1040 : n = n + 1
        Txt_gm10(n) = Txt_gm1041 : n = n + 1
        Txt_gm10(n) = Txt_gm1042 : n = n + 1
        Txt_gm10(n) = Txt_gm1043 : n = n + 1
        Txt_gm10(n) = Txt_gm1044 : n = n + 1
        Txt_gm10(n) = Txt_gm1045 : n = n + 1
        Txt_gm10(n) = Txt_gm1046 : n = n + 1
        Txt_gm10(n) = Txt_gm1047 : n = n + 1
        Txt_gm10(n) = Txt_gm1048 : n = n + 1
        Txt_gm10(n) = Txt_gm1049 : n = n + 1
        Txt_gm10(n) = Txt_gm1050 : n = n + 1
        Txt_gm10(n) = Txt_gm1051 : n = n + 1
        Txt_gm10(n) = Txt_gm1052 : n = n + 1
        Txt_gm10(n) = Txt_gm1053 : n = n + 1
        Txt_gm10(n) = Txt_gm1054 : n = n + 1
        Txt_gm10(n) = Txt_gm1055 : n = n + 1
        Txt_gm10(n) = Txt_gm1056 : n = n + 1
        Txt_gm10(n) = Txt_gm1057 : n = n + 1
        Txt_gm10(n) = Txt_gm1058 : n = n + 1
        ' After this line n is 60, equal to the length of Txt_gm10, one past its last valid index.
        Txt_gm10(n) = Txt_gm1059 : n = n + 1

        ' n must go back to zero before each group, or the first store would target Txt_gm11(60)
        ' and raise an index-out-of-range error on a sixty-slot array.
        n = 0
        Txt_gm11(n) = Txt_gm1100 : n = n + 1
        Txt_gm11(n) = Txt_gm1101 : n = n + 1
        Txt_gm11(n) = Txt_gm1102 : n = n + 1
        Txt_gm11(n) = Txt_gm1103 : n = n + 1
        Txt_gm11(n) = Txt_gm1104 : n = n + 1
        Txt_gm11(n) = Txt_gm1105 : n = n + 1
        Txt_gm11(n) = Txt_gm1106 : n = n + 1
        Txt_gm11(n) = Txt_gm1107 : n = n + 1
        Txt_gm11(n) = Txt_gm1108 : n = n + 1
        Txt_gm11(n) = Txt_gm1109 : n = n + 1
        Txt_gm11(n) = Txt_gm1110 : n = n + 1
        Txt_gm11(n) = Txt_gm1111 : n = n + 1
        Txt_gm11(n) = Txt_gm1112 : n = n + 1
        Txt_gm11(n) = Txt_gm1113 : n = n + 1
        Txt_gm11(n) = Txt_gm1114 : n = n + 1
        Txt_gm11(n) = Txt_gm1115 : n = n + 1
        Txt_gm11(n) = Txt_gm1116 : n = n + 1
        Txt_gm11(n) = Txt_gm1117 : n = n + 1
        Txt_gm11(n) = Txt_gm1118 : n = n + 1
        Txt_gm11(n) = Txt_gm1119 : n = n + 1
        Txt_gm11(n) = Txt_gm1120 : n = n + 1
        Txt_gm11(n) = Txt_gm1121 : n = n + 1
        Txt_gm11(n) = Txt_gm1122 : n = n + 1
        Txt_gm11(n) = Txt_gm1123 : n = n + 1
        Txt_gm11(n) = Txt_gm1124 : n = n + 1
        Txt_gm11(n) = Txt_gm1125 : n = n + 1
        Txt_gm11(n) = Txt_gm1126 : n = n + 1
        Txt_gm11(n) = Txt_gm1127 : n = n + 1
        Txt_gm11(n) = Txt_gm1128 : n = n + 1
        Txt_gm11(n) = Txt_gm1129 : n = n + 1
        Txt_gm11(n) = Txt_gm1130 : n = n + 1
        Txt_gm11(n) = Txt_gm1131 : n = n + 1
        Txt_gm11(n) = Txt_gm1132 : n = n + 1
        Txt_gm11(n) = Txt_gm1133 : n = n + 1
        Txt_gm11(n) = Txt_gm1134 : n = n + 1
        Txt_gm11(n) = Txt_gm1135 : n = n + 1
        Txt_gm11(n) = Txt_gm1136 : n = n + 1
        Txt_gm11(n) = Txt_gm1137 : n = n + 1
        Txt_gm11(n) = Txt_gm1138 : n = n + 1
        Txt_gm11(n) = Txt_gm1139 : n = n + 1
        Txt_gm11(n) = Txt_gm1140 : n = n + 1
        Txt_gm11(n) = Txt_gm1141 : n = n + 1
        Txt_gm11(n) = Txt_gm1142 : n = n + 1
        Txt_gm11(n) = Txt_gm1143 : n = n + 1
        Txt_gm11(n) = Txt_gm1144 : n = n + 1
        Txt_gm11(n) = Txt_gm1145 : n = n + 1
        Txt_gm11(n) = Txt_gm1146 : n = n + 1
        Txt_gm11(n) = Txt_gm1147 : n = n + 1
        Txt_gm11(n) = Txt_gm1148 : n = n + 1
        Txt_gm11(n) = Txt_gm1149 : n = n + 1
        Txt_gm11(n) = Txt_gm1150 : n = n + 1
        Txt_gm11(n) = Txt_gm1151 : n = n + 1
        Txt_gm11(n) = Txt_gm1152 : n = n + 1
        Txt_gm11(n) = Txt_gm1153 : n = n + 1
        Txt_gm11(n) = Txt_gm1154 : n = n + 1
        Txt_gm11(n) = Txt_gm1155 : n = n + 1
        Txt_gm11(n) = Txt_gm1156 : n = n + 1
        Txt_gm11(n) = Txt_gm1157 : n = n + 1
        Txt_gm11(n) = Txt_gm1158 : n = n + 1
        Txt_gm11(n) = Txt_gm1159 : n = n + 1

        ' Restarted for the third group; when it finishes, Txt_gm12(59) holds Txt_gm1259.
        n = 0
        Txt_gm12(n) = Txt_gm1200 : n = n + 1
        Txt_gm12(n) = Txt_gm1201 : n = n + 1
        Txt_gm12(n) = Txt_gm1202 : n = n + 1
        Txt_gm12(n) = Txt_gm1203 : n = n + 1
        Txt_gm12(n) = Txt_gm1204 : n = n + 1
        Txt_gm12(n) = Txt_gm1205 : n = n + 1
        Txt_gm12(n) = Txt_gm1206 : n = n + 1
        Txt_gm12(n) = Txt_gm1207 : n = n + 1
        Txt_gm12(n) = Txt_gm1208 : n = n + 1
        Txt_gm12(n) = Txt_gm1209 : n = n + 1
        Txt_gm12(n) = Txt_gm1210 : n = n + 1
        Txt_gm12(n) = Txt_gm1211 : n = n + 1
        Txt_gm12(n) = Txt_gm1212 : n = n + 1
        Txt_gm12(n) = Txt_gm1213 : n = n + 1
        Txt_gm12(n) = Txt_gm1214 : n = n + 1
        Txt_gm12(n) = Txt_gm1215 : n = n + 1
        Txt_gm12(n) = Txt_gm1216 : n = n + 1
        Txt_gm12(n) = Txt_gm1217 : n = n + 1
        Txt_gm12(n) = Txt_gm1218 : n = n + 1
        Txt_gm12(n) = Txt_gm1219 : n = n + 1
        Txt_gm12(n) = Txt_gm1220 : n = n + 1
        Txt_gm12(n) = Txt_gm1221 : n = n + 1
        Txt_gm12(n) = Txt_gm1222 : n = n + 1
        Txt_gm12(n) = Txt_gm1223 : n = n + 1
        Txt_gm12(n) = Txt_gm1224 : n = n + 1
        Txt_gm12(n) = Txt_gm1225 : n = n + 1
        Txt_gm12(n) = Txt_gm1226 : n = n + 1
        Txt_gm12(n) = Txt_gm1227 : n = n + 1
        Txt_gm12(n) = Txt_gm1228 : n = n + 1
        Txt_gm12(n) = Txt_gm1229 : n = n + 1
        Txt_gm12(n) = Txt_gm1230 : n = n + 1
        Txt_gm12(n) = Txt_gm1231 : n = n + 1
        Txt_gm12(n) = Txt_gm1232 : n = n + 1
        Txt_gm12(n) = Txt_gm1233 : n = n + 1
        Txt_gm12(n) = Txt_gm1234 : n = n + 1
        Txt_gm12(n) = Txt_gm1235 : n = n + 1
        Txt_gm12(n) = Txt_gm1236 : n = n + 1
        Txt_gm12(n) = Txt_gm1237 : n = n + 1
        Txt_gm12(n) = Txt_gm1238 : n = n + 1
        Txt_gm12(n) = Txt_gm1239 : n = n + 1
        Txt_gm12(n) = Txt_gm1240 : n = n + 1
        Txt_gm12(n) = Txt_gm1241 : n = n + 1
        Txt_gm12(n) = Txt_gm1242 : n = n + 1
        Txt_gm12(n) = Txt_gm1243 : n = n + 1
        Txt_gm12(n) = Txt_gm1244 : n = n + 1
        Txt_gm12(n) = Txt_gm1245 : n = n + 1
        Txt_gm12(n) = Txt_gm1246 : n = n + 1
        Txt_gm12(n) = Txt_gm1247 : n = n + 1
        Txt_gm12(n) = Txt_gm1248 : n = n + 1
        Txt_gm12(n) = Txt_gm1249 : n = n + 1
        Txt_gm12(n) = Txt_gm1250 : n = n + 1
        Txt_gm12(n) = Txt_gm1251 : n = n + 1
        Txt_gm12(n) = Txt_gm1252 : n = n + 1
        Txt_gm12(n) = Txt_gm1253 : n = n + 1
        Txt_gm12(n) = Txt_gm1254 : n = n + 1
        Txt_gm12(n) = Txt_gm1255 : n = n + 1
        Txt_gm12(n) = Txt_gm1256 : n = n + 1
        Txt_gm12(n) = Txt_gm1257 : n = n + 1
        Txt_gm12(n) = Txt_gm1258 : n = n + 1
        Txt_gm12(n) = Txt_gm1259 : n = n + 1

        ' Restarted again; after this group n stops at 44, one past the last filled slot 43.
        n = 0
        Txt_gm13(n) = Txt_gm1300 : n = n + 1
        Txt_gm13(n) = Txt_gm1301 : n = n + 1
        Txt_gm13(n) = Txt_gm1302 : n = n + 1
        Txt_gm13(n) = Txt_gm1303 : n = n + 1
        Txt_gm13(n) = Txt_gm1304 : n = n + 1
        Txt_gm13(n) = Txt_gm1305 : n = n + 1
        Txt_gm13(n) = Txt_gm1306 : n = n + 1
        Txt_gm13(n) = Txt_gm1307 : n = n + 1
        Txt_gm13(n) = Txt_gm1308 : n = n + 1
        Txt_gm13(n) = Txt_gm1309 : n = n + 1
        Txt_gm13(n) = Txt_gm1310 : n = n + 1
        Txt_gm13(n) = Txt_gm1311 : n = n + 1
        Txt_gm13(n) = Txt_gm1312 : n = n + 1
        Txt_gm13(n) = Txt_gm1313 : n = n + 1
        Txt_gm13(n) = Txt_gm1314 : n = n + 1
        Txt_gm13(n) = Txt_gm1315 : n = n + 1
        Txt_gm13(n) = Txt_gm1316 : n = n + 1
        Txt_gm13(n) = Txt_gm1317 : n = n + 1
        Txt_gm13(n) = Txt_gm1318 : n = n + 1
        Txt_gm13(n) = Txt_gm1319 : n = n + 1
        Txt_gm13(n) = Txt_gm1320 : n = n + 1
        Txt_gm13(n) = Txt_gm1321 : n = n + 1
        Txt_gm13(n) = Txt_gm1322 : n = n + 1
        Txt_gm13(n) = Txt_gm1323 : n = n + 1
        Txt_gm13(n) = Txt_gm1324 : n = n + 1
        Txt_gm13(n) = Txt_gm1325 : n = n + 1
        Txt_gm13(n) = Txt_gm1326 : n = n + 1
        Txt_gm13(n) = Txt_gm1327 : n = n + 1
        Txt_gm13(n) = Txt_gm1328 : n = n + 1
        Txt_gm13(n) = Txt_gm1329 : n = n + 1
        Txt_gm13(n) = Txt_gm1330 : n = n + 1
        Txt_gm13(n) = Txt_gm1331 : n = n + 1
        Txt_gm13(n) = Txt_gm1332 : n = n + 1
        Txt_gm13(n) = Txt_gm1333 : n = n + 1
        Txt_gm13(n) = Txt_gm1334 : n = n + 1
        Txt_gm13(n) = Txt_gm1335 : n = n + 1
        Txt_gm13(n) = Txt_gm1336 : n = n + 1
        Txt_gm13(n) = Txt_gm1337 : n = n + 1
        Txt_gm13(n) = Txt_gm1338 : n = n + 1
        Txt_gm13(n) = Txt_gm1339 : n = n + 1
        Txt_gm13(n) = Txt_gm1340 : n = n + 1
        Txt_gm13(n) = Txt_gm1341 : n = n + 1
        Txt_gm13(n) = Txt_gm1342 : n = n + 1
        Txt_gm13(n) = Txt_gm1343 : n = n + 1

        ' Only a nonzero sw changes the grid's check-on cell color to Grid_On_BkColor; with sw
        ' equal to 0 the grid keeps whatever value it already had and the color argument is
        ' ignored.
        If sw <> 0 Then
            GridofGnk0.AEC_CellColorCheckOn = Grid_On_BkColor
        End If

        ' Runs after the optional color assignment, so when sw is nonzero GridofGnk0 already
        ' carries Grid_On_BkColor by the time Set_Grid_Gnk_Lst receives it.
        Call Set_Grid_Gnk_Lst(GridofGnk0)

        ' Each loop walks from 0 to Length - 1 and dereferences every slot, so every slot must
        ' have been filled above; a slot still holding Nothing would throw here. All TextBoxes in
        ' the four groups get right-aligned text and the shared font moFnt.
        For n = 0 To Txt_gm10.Length - 1
            Txt_gm10(n).TextAlign = HorizontalAlignment.Right : Txt_gm10(n).Font = moFnt
        Next

        For n = 0 To Txt_gm11.Length - 1
            Txt_gm11(n).TextAlign = HorizontalAlignment.Right : Txt_gm11(n).Font = moFnt
        Next

        For n = 0 To Txt_gm12.Length - 1
            Txt_gm12(n).TextAlign = HorizontalAlignment.Right : Txt_gm12(n).Font = moFnt
        Next

        ' Length is 44 here, so n runs 0 to 43, matching the forty-four controls stored for this
        ' group.
        For n = 0 To Txt_gm13.Length - 1
            Txt_gm13(n).TextAlign = HorizontalAlignment.Right : Txt_gm13(n).Font = moFnt
        Next

        'グループボックス内 CheckBox 
        ReDim Chk_gm10(5, 1)
        ' Chk_gm10 has six rows of two columns (bounds 5 and 1); each row holds a pair of
        ' CheckBoxes, column 0 the even-numbered one and column 1 the odd-numbered one, so rows 0
        ' to 2 come from Chk_gm1000 to Chk_gm1005.
        Chk_gm10(0, 0) = Chk_gm1000
        Chk_gm10(0, 1) = Chk_gm1001
        Chk_gm10(1, 0) = Chk_gm1002
        Chk_gm10(1, 1) = Chk_gm1003
        Chk_gm10(2, 0) = Chk_gm1004
        Chk_gm10(2, 1) = Chk_gm1005

        ' Rows 3 to 5 continue from Chk_gm1010 rather than Chk_gm1006, so from here on the row
        ' does not follow the name: Chk_gm10(3, 0) is Chk_gm1010.
        Chk_gm10(3, 0) = Chk_gm1010
        Chk_gm10(3, 1) = Chk_gm1011
        Chk_gm10(4, 0) = Chk_gm1012
        Chk_gm10(4, 1) = Chk_gm1013
        Chk_gm10(5, 0) = Chk_gm1014
        Chk_gm10(5, 1) = Chk_gm1015

        'グループボックス内 OptionButton
        ReDim Opt_gm10(2, 1)
        ' Opt_gm10 is three rows by two columns, filled the same way in pairs; rows 0 and 1 take
        ' Opt_gm1006 to Opt_gm1009.
        Opt_gm10(0, 0) = Opt_gm1006
        Opt_gm10(0, 1) = Opt_gm1007
        Opt_gm10(1, 0) = Opt_gm1008
        Opt_gm10(1, 1) = Opt_gm1009

        ' Row 2 takes Opt_gm1010 and Opt_gm1011, so the option-button numbering runs on from 1006
        ' without a gap, unlike the CheckBox rows above.
        Opt_gm10(2, 0) = Opt_gm1010
        Opt_gm10(2, 1) = Opt_gm1011

        ' Unlike GridofGnk0, GridofSdn_SHK gets no color setting from sw before it is passed on,
        ' and it is handed over only after all control arrays are filled and formatted.
        Call Set_Grid_Sdn_SHK(GridofSdn_SHK)

        ' GroupBox21 is hidden as the last step on every call, whatever the value of sw.
        GroupBox21.Visible = False

    End Sub

End Class
