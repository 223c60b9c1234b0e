Partial Class FrmM_GnkJkn
    Inherits System.Windows.Forms.Form

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim _2DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim _2DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim _2DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Me.Tab_C011 = New System.Windows.Forms.TabControl
        Me.Tab_P110 = New System.Windows.Forms.TabPage
        Me.Gpb_gm1142 = New System.Windows.Forms.GroupBox
        Me.Gpb_gm1143 = New System.Windows.Forms.GroupBox
        Me.Chk_gm1011 = New System.Windows.Forms.CheckBox
        Me.Chk_gm1010 = New System.Windows.Forms.CheckBox
        Me.Gpb_gm1145 = New System.Windows.Forms.GroupBox
        Me.Chk_gm1015 = New System.Windows.Forms.CheckBox
        Me.Chk_gm1014 = New System.Windows.Forms.CheckBox
        Me.Gpb_gm1144 = New System.Windows.Forms.GroupBox
        Me.Chk_gm1013 = New System.Windows.Forms.CheckBox
        Me.Chk_gm1012 = New System.Windows.Forms.CheckBox
        Me.Gpb_gm1138 = New System.Windows.Forms.GroupBox
        Me.Gpb_gm1140 = New System.Windows.Forms.GroupBox
        Me.Txt_gm1311 = New System.Windows.Forms.TextBox
        Me.Txt_gm1310 = New System.Windows.Forms.TextBox
        Me.Lbl_gm1111 = New System.Windows.Forms.Label
        Me.Gpb_gm1139 = New System.Windows.Forms.GroupBox
        Me.Lbl_gm1106 = New System.Windows.Forms.Label
        Me.Lbl_gm1109 = New System.Windows.Forms.Label
        Me.Txt_gm1306 = New System.Windows.Forms.TextBox
        Me.Txt_gm1307 = New System.Windows.Forms.TextBox
        Me.Lbl_gm1108 = New System.Windows.Forms.Label
        Me.Lbl_gm1107 = New System.Windows.Forms.Label
        Me.Txt_gm1309 = New System.Windows.Forms.TextBox
        Me.Txt_gm1308 = New System.Windows.Forms.TextBox
        Me.Lbl_gm1110 = New System.Windows.Forms.Label
        Me.Gpb_gm1101 = New System.Windows.Forms.GroupBox
        Me.Txt_gm1305 = New System.Windows.Forms.TextBox
        Me.Lbl_gm1105 = New System.Windows.Forms.Label
        Me.Gpb_gm1102 = New System.Windows.Forms.GroupBox
        Me.Lbl_gm1100 = New System.Windows.Forms.Label
        Me.Lbl_gm1103 = New System.Windows.Forms.Label
        Me.Txt_gm1300 = New System.Windows.Forms.TextBox
        Me.Txt_gm1301 = New System.Windows.Forms.TextBox
        Me.Lbl_gm1102 = New System.Windows.Forms.Label
        Me.Lbl_gm1101 = New System.Windows.Forms.Label
        Me.Txt_gm1303 = New System.Windows.Forms.TextBox
        Me.Txt_gm1302 = New System.Windows.Forms.TextBox
        Me.Txt_gm1304 = New System.Windows.Forms.TextBox
        Me.Lbl_gm1104 = New System.Windows.Forms.Label
        Me.Bt_Help1100 = New System.Windows.Forms.Button
        Me.Gpb_gm1100 = New System.Windows.Forms.GroupBox
        Me.GridofGnk0 = New TALLALOR.AEC_GRID
        Me.Gpb_gm1104 = New System.Windows.Forms.GroupBox
        Me.Txt_gm1323 = New System.Windows.Forms.TextBox
        Me.Txt_gm1322 = New System.Windows.Forms.TextBox
        Me.Txt_gm1321 = New System.Windows.Forms.TextBox
        Me.Txt_gm1320 = New System.Windows.Forms.TextBox
        Me.Txt_gm1319 = New System.Windows.Forms.TextBox
        Me.Txt_gm1318 = New System.Windows.Forms.TextBox
        Me.Txt_gm1317 = New System.Windows.Forms.TextBox
        Me.Txt_gm1316 = New System.Windows.Forms.TextBox
        Me.Txt_gm1315 = New System.Windows.Forms.TextBox
        Me.Lbl_gm1115 = New System.Windows.Forms.Label
        Me.Txt_gm1314 = New System.Windows.Forms.TextBox
        Me.Lbl_gm1113 = New System.Windows.Forms.Label
        Me.Txt_gm1313 = New System.Windows.Forms.TextBox
        Me.Label379 = New System.Windows.Forms.Label
        Me.Txt_gm1312 = New System.Windows.Forms.TextBox
        Me.Label380 = New System.Windows.Forms.Label
        Me.Label381 = New System.Windows.Forms.Label
        Me.Lbl_gm1114 = New System.Windows.Forms.Label
        Me.Lbl_gm1112 = New System.Windows.Forms.Label
        Me.Gpb_gm1103 = New System.Windows.Forms.GroupBox
        Me.Txt_gm1329 = New System.Windows.Forms.TextBox
        Me.Txt_gm1328 = New System.Windows.Forms.TextBox
        Me.Txt_gm1327 = New System.Windows.Forms.TextBox
        Me.Txt_gm1326 = New System.Windows.Forms.TextBox
        Me.Txt_gm1325 = New System.Windows.Forms.TextBox
        Me.Txt_gm1324 = New System.Windows.Forms.TextBox
        Me.Lbl_gm1118 = New System.Windows.Forms.Label
        Me.Label317 = New System.Windows.Forms.Label
        Me.Label318 = New System.Windows.Forms.Label
        Me.Lbl_gm1117 = New System.Windows.Forms.Label
        Me.Lbl_gm1116 = New System.Windows.Forms.Label
        Me.Tab_P111 = New System.Windows.Forms.TabPage
        Me.Gpb_gm1106 = New System.Windows.Forms.GroupBox
        Me.Txt_gm1255 = New System.Windows.Forms.TextBox
        Me.Txt_gm1254 = New System.Windows.Forms.TextBox
        Me.Txt_gm1253 = New System.Windows.Forms.TextBox
        Me.Txt_gm1252 = New System.Windows.Forms.TextBox
        Me.Txt_gm1259 = New System.Windows.Forms.TextBox
        Me.Txt_gm1258 = New System.Windows.Forms.TextBox
        Me.Txt_gm1257 = New System.Windows.Forms.TextBox
        Me.Txt_gm1256 = New System.Windows.Forms.TextBox
        Me.Label382 = New System.Windows.Forms.Label
        Me.Label383 = New System.Windows.Forms.Label
        Me.Txt_gm1251 = New System.Windows.Forms.TextBox
        Me.Txt_gm1250 = New System.Windows.Forms.TextBox
        Me.Label575 = New System.Windows.Forms.Label
        Me.Txt_gm1249 = New System.Windows.Forms.TextBox
        Me.Txt_gm1248 = New System.Windows.Forms.TextBox
        Me.Txt_gm1223 = New System.Windows.Forms.TextBox
        Me.Txt_gm1219 = New System.Windows.Forms.TextBox
        Me.Txt_gm1222 = New System.Windows.Forms.TextBox
        Me.Label504 = New System.Windows.Forms.Label
        Me.Txt_gm1221 = New System.Windows.Forms.TextBox
        Me.Txt_gm1220 = New System.Windows.Forms.TextBox
        Me.Txt_gm1218 = New System.Windows.Forms.TextBox
        Me.Label505 = New System.Windows.Forms.Label
        Me.Txt_gm1217 = New System.Windows.Forms.TextBox
        Me.Txt_gm1216 = New System.Windows.Forms.TextBox
        Me.Txt_gm1247 = New System.Windows.Forms.TextBox
        Me.Txt_gm1243 = New System.Windows.Forms.TextBox
        Me.Txt_gm1239 = New System.Windows.Forms.TextBox
        Me.Txt_gm1235 = New System.Windows.Forms.TextBox
        Me.Txt_gm1231 = New System.Windows.Forms.TextBox
        Me.Txt_gm1227 = New System.Windows.Forms.TextBox
        Me.Txt_gm1215 = New System.Windows.Forms.TextBox
        Me.Txt_gm1211 = New System.Windows.Forms.TextBox
        Me.Txt_gm1207 = New System.Windows.Forms.TextBox
        Me.Txt_gm1203 = New System.Windows.Forms.TextBox
        Me.Lbl_gm1124 = New System.Windows.Forms.Label
        Me.Label507 = New System.Windows.Forms.Label
        Me.Label508 = New System.Windows.Forms.Label
        Me.Label509 = New System.Windows.Forms.Label
        Me.Label510 = New System.Windows.Forms.Label
        Me.Label511 = New System.Windows.Forms.Label
        Me.Txt_gm1246 = New System.Windows.Forms.TextBox
        Me.Txt_gm1245 = New System.Windows.Forms.TextBox
        Me.Txt_gm1244 = New System.Windows.Forms.TextBox
        Me.Txt_gm1242 = New System.Windows.Forms.TextBox
        Me.Txt_gm1241 = New System.Windows.Forms.TextBox
        Me.Txt_gm1240 = New System.Windows.Forms.TextBox
        Me.Txt_gm1238 = New System.Windows.Forms.TextBox
        Me.Txt_gm1237 = New System.Windows.Forms.TextBox
        Me.Txt_gm1236 = New System.Windows.Forms.TextBox
        Me.Txt_gm1234 = New System.Windows.Forms.TextBox
        Me.Txt_gm1233 = New System.Windows.Forms.TextBox
        Me.Txt_gm1232 = New System.Windows.Forms.TextBox
        Me.Txt_gm1230 = New System.Windows.Forms.TextBox
        Me.Txt_gm1229 = New System.Windows.Forms.TextBox
        Me.Txt_gm1228 = New System.Windows.Forms.TextBox
        Me.Txt_gm1226 = New System.Windows.Forms.TextBox
        Me.Label512 = New System.Windows.Forms.Label
        Me.Txt_gm1225 = New System.Windows.Forms.TextBox
        Me.Txt_gm1224 = New System.Windows.Forms.TextBox
        Me.Txt_gm1214 = New System.Windows.Forms.TextBox
        Me.Label513 = New System.Windows.Forms.Label
        Me.Txt_gm1213 = New System.Windows.Forms.TextBox
        Me.Txt_gm1212 = New System.Windows.Forms.TextBox
        Me.Txt_gm1210 = New System.Windows.Forms.TextBox
        Me.Label514 = New System.Windows.Forms.Label
        Me.Txt_gm1209 = New System.Windows.Forms.TextBox
        Me.Txt_gm1208 = New System.Windows.Forms.TextBox
        Me.Txt_gm1206 = New System.Windows.Forms.TextBox
        Me.Label515 = New System.Windows.Forms.Label
        Me.Txt_gm1205 = New System.Windows.Forms.TextBox
        Me.Txt_gm1204 = New System.Windows.Forms.TextBox
        Me.Txt_gm1202 = New System.Windows.Forms.TextBox
        Me.Label516 = New System.Windows.Forms.Label
        Me.Lbl_gm1123 = New System.Windows.Forms.Label
        Me.Txt_gm1201 = New System.Windows.Forms.TextBox
        Me.Lbl_gm1122 = New System.Windows.Forms.Label
        Me.Txt_gm1200 = New System.Windows.Forms.TextBox
        Me.Bt_Help1101 = New System.Windows.Forms.Button
        Me.Gpb_gm1105 = New System.Windows.Forms.GroupBox
        Me.Txt_gm1155 = New System.Windows.Forms.TextBox
        Me.Txt_gm1154 = New System.Windows.Forms.TextBox
        Me.Txt_gm1153 = New System.Windows.Forms.TextBox
        Me.Txt_gm1152 = New System.Windows.Forms.TextBox
        Me.Txt_gm1159 = New System.Windows.Forms.TextBox
        Me.Txt_gm1158 = New System.Windows.Forms.TextBox
        Me.Txt_gm1157 = New System.Windows.Forms.TextBox
        Me.Txt_gm1156 = New System.Windows.Forms.TextBox
        Me.Label378 = New System.Windows.Forms.Label
        Me.Label325 = New System.Windows.Forms.Label
        Me.Label574 = New System.Windows.Forms.Label
        Me.Txt_gm1123 = New System.Windows.Forms.TextBox
        Me.Txt_gm1151 = New System.Windows.Forms.TextBox
        Me.Txt_gm1119 = New System.Windows.Forms.TextBox
        Me.Txt_gm1122 = New System.Windows.Forms.TextBox
        Me.Label495 = New System.Windows.Forms.Label
        Me.Txt_gm1121 = New System.Windows.Forms.TextBox
        Me.Txt_gm1120 = New System.Windows.Forms.TextBox
        Me.Txt_gm1118 = New System.Windows.Forms.TextBox
        Me.Label496 = New System.Windows.Forms.Label
        Me.Txt_gm1117 = New System.Windows.Forms.TextBox
        Me.Txt_gm1116 = New System.Windows.Forms.TextBox
        Me.Txt_gm1147 = New System.Windows.Forms.TextBox
        Me.Txt_gm1143 = New System.Windows.Forms.TextBox
        Me.Txt_gm1139 = New System.Windows.Forms.TextBox
        Me.Txt_gm1150 = New System.Windows.Forms.TextBox
        Me.Txt_gm1135 = New System.Windows.Forms.TextBox
        Me.Txt_gm1131 = New System.Windows.Forms.TextBox
        Me.Txt_gm1127 = New System.Windows.Forms.TextBox
        Me.Txt_gm1115 = New System.Windows.Forms.TextBox
        Me.Txt_gm1149 = New System.Windows.Forms.TextBox
        Me.Txt_gm1111 = New System.Windows.Forms.TextBox
        Me.Txt_gm1107 = New System.Windows.Forms.TextBox
        Me.Txt_gm1103 = New System.Windows.Forms.TextBox
        Me.Txt_gm1148 = New System.Windows.Forms.TextBox
        Me.Lbl_gm1121 = New System.Windows.Forms.Label
        Me.Label384 = New System.Windows.Forms.Label
        Me.Label385 = New System.Windows.Forms.Label
        Me.Label386 = New System.Windows.Forms.Label
        Me.Label387 = New System.Windows.Forms.Label
        Me.Label388 = New System.Windows.Forms.Label
        Me.Txt_gm1146 = New System.Windows.Forms.TextBox
        Me.Txt_gm1145 = New System.Windows.Forms.TextBox
        Me.Txt_gm1144 = New System.Windows.Forms.TextBox
        Me.Txt_gm1142 = New System.Windows.Forms.TextBox
        Me.Txt_gm1141 = New System.Windows.Forms.TextBox
        Me.Txt_gm1140 = New System.Windows.Forms.TextBox
        Me.Txt_gm1138 = New System.Windows.Forms.TextBox
        Me.Txt_gm1137 = New System.Windows.Forms.TextBox
        Me.Txt_gm1136 = New System.Windows.Forms.TextBox
        Me.Txt_gm1134 = New System.Windows.Forms.TextBox
        Me.Txt_gm1133 = New System.Windows.Forms.TextBox
        Me.Txt_gm1132 = New System.Windows.Forms.TextBox
        Me.Txt_gm1130 = New System.Windows.Forms.TextBox
        Me.Txt_gm1129 = New System.Windows.Forms.TextBox
        Me.Txt_gm1128 = New System.Windows.Forms.TextBox
        Me.Txt_gm1126 = New System.Windows.Forms.TextBox
        Me.Label389 = New System.Windows.Forms.Label
        Me.Txt_gm1125 = New System.Windows.Forms.TextBox
        Me.Txt_gm1124 = New System.Windows.Forms.TextBox
        Me.Txt_gm1114 = New System.Windows.Forms.TextBox
        Me.Label390 = New System.Windows.Forms.Label
        Me.Txt_gm1113 = New System.Windows.Forms.TextBox
        Me.Txt_gm1112 = New System.Windows.Forms.TextBox
        Me.Txt_gm1110 = New System.Windows.Forms.TextBox
        Me.Label391 = New System.Windows.Forms.Label
        Me.Txt_gm1109 = New System.Windows.Forms.TextBox
        Me.Txt_gm1108 = New System.Windows.Forms.TextBox
        Me.Txt_gm1106 = New System.Windows.Forms.TextBox
        Me.Label392 = New System.Windows.Forms.Label
        Me.Txt_gm1105 = New System.Windows.Forms.TextBox
        Me.Txt_gm1104 = New System.Windows.Forms.TextBox
        Me.Txt_gm1102 = New System.Windows.Forms.TextBox
        Me.Label393 = New System.Windows.Forms.Label
        Me.Lbl_gm1120 = New System.Windows.Forms.Label
        Me.Txt_gm1101 = New System.Windows.Forms.TextBox
        Me.Lbl_gm1119 = New System.Windows.Forms.Label
        Me.Txt_gm1100 = New System.Windows.Forms.TextBox
        Me.Tab_P112 = New System.Windows.Forms.TabPage
        Me.Gpb_gm1112 = New System.Windows.Forms.GroupBox
        Me.Panel164 = New System.Windows.Forms.Panel
        Me.Label599 = New System.Windows.Forms.Label
        Me.Label598 = New System.Windows.Forms.Label
        Me.Label597 = New System.Windows.Forms.Label
        Me.Panel74 = New System.Windows.Forms.Panel
        Me.Txt_gm1056 = New System.Windows.Forms.TextBox
        Me.Txt_gm1054 = New System.Windows.Forms.TextBox
        Me.Txt_gm1055 = New System.Windows.Forms.TextBox
        Me.Label488 = New System.Windows.Forms.Label
        Me.Label489 = New System.Windows.Forms.Label
        Me.Txt_gm1014 = New System.Windows.Forms.TextBox
        Me.Label490 = New System.Windows.Forms.Label
        Me.Txt_gm1012 = New System.Windows.Forms.TextBox
        Me.Txt_gm1013 = New System.Windows.Forms.TextBox
        Me.Label474 = New System.Windows.Forms.Label
        Me.Gpb_gm1113 = New System.Windows.Forms.GroupBox
        Me.Label595 = New System.Windows.Forms.Label
        Me.Label596 = New System.Windows.Forms.Label
        Me.Label576 = New System.Windows.Forms.Label
        Me.Txt_gm1001 = New System.Windows.Forms.TextBox
        Me.Txt_gm1017 = New System.Windows.Forms.TextBox
        Me.Txt_gm1002 = New System.Windows.Forms.TextBox
        Me.Txt_gm1000 = New System.Windows.Forms.TextBox
        Me.Txt_gm1011 = New System.Windows.Forms.TextBox
        Me.Txt_gm1015 = New System.Windows.Forms.TextBox
        Me.Txt_gm1016 = New System.Windows.Forms.TextBox
        Me.Txt_gm1008 = New System.Windows.Forms.TextBox
        Me.Txt_gm1005 = New System.Windows.Forms.TextBox
        Me.Txt_gm1010 = New System.Windows.Forms.TextBox
        Me.Txt_gm1007 = New System.Windows.Forms.TextBox
        Me.Txt_gm1004 = New System.Windows.Forms.TextBox
        Me.Txt_gm1009 = New System.Windows.Forms.TextBox
        Me.Txt_gm1006 = New System.Windows.Forms.TextBox
        Me.Label467 = New System.Windows.Forms.Label
        Me.Label468 = New System.Windows.Forms.Label
        Me.Label469 = New System.Windows.Forms.Label
        Me.Label470 = New System.Windows.Forms.Label
        Me.Label471 = New System.Windows.Forms.Label
        Me.Label473 = New System.Windows.Forms.Label
        Me.Label475 = New System.Windows.Forms.Label
        Me.Label476 = New System.Windows.Forms.Label
        Me.Label477 = New System.Windows.Forms.Label
        Me.Label478 = New System.Windows.Forms.Label
        Me.Txt_gm1003 = New System.Windows.Forms.TextBox
        Me.Label480 = New System.Windows.Forms.Label
        Me.Label481 = New System.Windows.Forms.Label
        Me.Label482 = New System.Windows.Forms.Label
        Me.Gpb_gm1107 = New System.Windows.Forms.GroupBox
        Me.Gpb_gm1146 = New System.Windows.Forms.GroupBox
        Me.Opt_gm1029 = New System.Windows.Forms.RadioButton
        Me.Opt_gm1028 = New System.Windows.Forms.RadioButton
        Me.Gpb_gm1137 = New System.Windows.Forms.GroupBox
        Me.Opt_gm1017 = New System.Windows.Forms.RadioButton
        Me.Opt_gm1016 = New System.Windows.Forms.RadioButton
        Me.GroupBox21 = New System.Windows.Forms.GroupBox
        Me.Opt_gm1031 = New System.Windows.Forms.RadioButton
        Me.Opt_gm1030 = New System.Windows.Forms.RadioButton
        Me.Panel159 = New System.Windows.Forms.Panel
        Me.Gpb_gm1108 = New System.Windows.Forms.GroupBox
        Me.Gpb_gm1136 = New System.Windows.Forms.GroupBox
        Me.Opt_gm1015 = New System.Windows.Forms.RadioButton
        Me.Opt_gm1014 = New System.Windows.Forms.RadioButton
        Me.Opt_gm1001 = New System.Windows.Forms.RadioButton
        Me.Opt_gm1000 = New System.Windows.Forms.RadioButton
        Me.Gpb_gm1111 = New System.Windows.Forms.GroupBox
        Me.Txt_gm1343 = New System.Windows.Forms.TextBox
        Me.Gpb_gm1110 = New System.Windows.Forms.GroupBox
        Me.Txt_gm1338 = New System.Windows.Forms.TextBox
        Me.Txt_gm1337 = New System.Windows.Forms.TextBox
        Me.Txt_gm1336 = New System.Windows.Forms.TextBox
        Me.Label484 = New System.Windows.Forms.Label
        Me.Label400 = New System.Windows.Forms.Label
        Me.Label401 = New System.Windows.Forms.Label
        Me.Gpb_gm1109 = New System.Windows.Forms.GroupBox
        Me.Gpb_gm1148 = New System.Windows.Forms.GroupBox
        Me.Txt_gm1333 = New System.Windows.Forms.TextBox
        Me.Txt_gm1334 = New System.Windows.Forms.TextBox
        Me.Txt_gm1332 = New System.Windows.Forms.TextBox
        Me.Label582 = New System.Windows.Forms.Label
        Me.Label581 = New System.Windows.Forms.Label
        Me.Label577 = New System.Windows.Forms.Label
        Me.Label580 = New System.Windows.Forms.Label
        Me.Gpb_gm1147 = New System.Windows.Forms.GroupBox
        Me.Txt_gm1331 = New System.Windows.Forms.TextBox
        Me.Txt_gm1330 = New System.Windows.Forms.TextBox
        Me.Label397 = New System.Windows.Forms.Label
        Me.Label396 = New System.Windows.Forms.Label
        Me.Label483 = New System.Windows.Forms.Label
        Me.Txt_gm1335 = New System.Windows.Forms.TextBox
        Me.GroupBox6 = New System.Windows.Forms.GroupBox
        Me.GroupBox7 = New System.Windows.Forms.GroupBox
        Me.Opt_gm1019 = New System.Windows.Forms.RadioButton
        Me.Opt_gm1018 = New System.Windows.Forms.RadioButton
        Me.Pnl_gm1000 = New System.Windows.Forms.Panel
        Me.Label349 = New System.Windows.Forms.Label
        Me.GridofSdn_SHK = New TALLALOR.AEC_GRID
        Me.Label545 = New System.Windows.Forms.Label
        Me.Label350 = New System.Windows.Forms.Label
        Me.Label542 = New System.Windows.Forms.Label
        Me.Label303 = New System.Windows.Forms.Label
        Me.Label543 = New System.Windows.Forms.Label
        Me.Label304 = New System.Windows.Forms.Label
        Me.Label544 = New System.Windows.Forms.Label
        Me.Label348 = New System.Windows.Forms.Label
        Me.Label286 = New System.Windows.Forms.Label
        Me.Label290 = New System.Windows.Forms.Label
        Me.Label287 = New System.Windows.Forms.Label
        Me.Label295 = New System.Windows.Forms.Label
        Me.Label289 = New System.Windows.Forms.Label
        Me.Label301 = New System.Windows.Forms.Label
        Me.Label288 = New System.Windows.Forms.Label
        Me.Bt_Help1102 = New System.Windows.Forms.Button
        Me.Gpb_gm1149 = New System.Windows.Forms.GroupBox
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.Txt_gm1342 = New System.Windows.Forms.TextBox
        Me.Label405 = New System.Windows.Forms.Label
        Me.Txt_gm1341 = New System.Windows.Forms.TextBox
        Me.Label403 = New System.Windows.Forms.Label
        Me.Txt_gm1340 = New System.Windows.Forms.TextBox
        Me.Label402 = New System.Windows.Forms.Label
        Me.Txt_gm1339 = New System.Windows.Forms.TextBox
        Me.Label406 = New System.Windows.Forms.Label
        Me.Label407 = New System.Windows.Forms.Label
        Me.Tab_P113 = New System.Windows.Forms.TabPage
        Me.Bt_Help1103 = New System.Windows.Forms.Button
        Me.Gpb_gm1115 = New System.Windows.Forms.GroupBox
        Me.Gpb_gm1122 = New System.Windows.Forms.GroupBox
        Me.Gpb_gm1125 = New System.Windows.Forms.GroupBox
        Me.Opt_gm1011 = New System.Windows.Forms.RadioButton
        Me.Opt_gm1010 = New System.Windows.Forms.RadioButton
        Me.Gpb_gm1124 = New System.Windows.Forms.GroupBox
        Me.Opt_gm1009 = New System.Windows.Forms.RadioButton
        Me.Opt_gm1008 = New System.Windows.Forms.RadioButton
        Me.Gpb_gm1123 = New System.Windows.Forms.GroupBox
        Me.Opt_gm1007 = New System.Windows.Forms.RadioButton
        Me.Opt_gm1006 = New System.Windows.Forms.RadioButton
        Me.Gpb_gm1135 = New System.Windows.Forms.GroupBox
        Me.Panel126 = New System.Windows.Forms.Panel
        Me.Label25 = New System.Windows.Forms.Label
        Me.Label26 = New System.Windows.Forms.Label
        Me.Label524 = New System.Windows.Forms.Label
        Me.Txt_gm1052 = New System.Windows.Forms.TextBox
        Me.Txt_gm1053 = New System.Windows.Forms.TextBox
        Me.Txt_gm1051 = New System.Windows.Forms.TextBox
        Me.Gpb_gm1128 = New System.Windows.Forms.GroupBox
        Me.Txt_gm1046 = New System.Windows.Forms.TextBox
        Me.Txt_gm1047 = New System.Windows.Forms.TextBox
        Me.Txt_gm1045 = New System.Windows.Forms.TextBox
        Me.Label408 = New System.Windows.Forms.Label
        Me.Txt_gm1044 = New System.Windows.Forms.TextBox
        Me.Label410 = New System.Windows.Forms.Label
        Me.Label411 = New System.Windows.Forms.Label
        Me.Label413 = New System.Windows.Forms.Label
        Me.Txt_gm1043 = New System.Windows.Forms.TextBox
        Me.Label414 = New System.Windows.Forms.Label
        Me.Label415 = New System.Windows.Forms.Label
        Me.Txt_gm1042 = New System.Windows.Forms.TextBox
        Me.Gpb_gm1126 = New System.Windows.Forms.GroupBox
        Me.Txt_gm1057 = New System.Windows.Forms.TextBox
        Me.Txt_gm1059 = New System.Windows.Forms.TextBox
        Me.Txt_gm1058 = New System.Windows.Forms.TextBox
        Me.Label537 = New System.Windows.Forms.Label
        Me.Label588 = New System.Windows.Forms.Label
        Me.Txt_gm1021 = New System.Windows.Forms.TextBox
        Me.Label409 = New System.Windows.Forms.Label
        Me.Label486 = New System.Windows.Forms.Label
        Me.Label487 = New System.Windows.Forms.Label
        Me.Txt_gm1023 = New System.Windows.Forms.TextBox
        Me.Txt_gm1026 = New System.Windows.Forms.TextBox
        Me.Txt_gm1020 = New System.Windows.Forms.TextBox
        Me.Txt_gm1022 = New System.Windows.Forms.TextBox
        Me.Txt_gm1025 = New System.Windows.Forms.TextBox
        Me.Txt_gm1019 = New System.Windows.Forms.TextBox
        Me.Label679 = New System.Windows.Forms.Label
        Me.Label651 = New System.Windows.Forms.Label
        Me.Txt_gm1024 = New System.Windows.Forms.TextBox
        Me.Txt_gm1018 = New System.Windows.Forms.TextBox
        Me.Gpb_gm1134 = New System.Windows.Forms.GroupBox
        Me.Txt_gm1032 = New System.Windows.Forms.TextBox
        Me.Txt_gm1035 = New System.Windows.Forms.TextBox
        Me.Txt_gm1029 = New System.Windows.Forms.TextBox
        Me.Txt_gm1031 = New System.Windows.Forms.TextBox
        Me.Txt_gm1034 = New System.Windows.Forms.TextBox
        Me.Txt_gm1028 = New System.Windows.Forms.TextBox
        Me.Label670 = New System.Windows.Forms.Label
        Me.Label589 = New System.Windows.Forms.Label
        Me.Label559 = New System.Windows.Forms.Label
        Me.Txt_gm1030 = New System.Windows.Forms.TextBox
        Me.Label560 = New System.Windows.Forms.Label
        Me.Txt_gm1033 = New System.Windows.Forms.TextBox
        Me.Label561 = New System.Windows.Forms.Label
        Me.Txt_gm1027 = New System.Windows.Forms.TextBox
        Me.Opt_gm1013 = New System.Windows.Forms.RadioButton
        Me.Opt_gm1012 = New System.Windows.Forms.RadioButton
        Me.Label562 = New System.Windows.Forms.Label
        Me.Label563 = New System.Windows.Forms.Label
        Me.Label564 = New System.Windows.Forms.Label
        Me.Label565 = New System.Windows.Forms.Label
        Me.Label579 = New System.Windows.Forms.Label
        Me.Gpb_gm1127 = New System.Windows.Forms.GroupBox
        Me.Txt_gm1040 = New System.Windows.Forms.TextBox
        Me.Txt_gm1041 = New System.Windows.Forms.TextBox
        Me.Txt_gm1039 = New System.Windows.Forms.TextBox
        Me.Txt_gm1037 = New System.Windows.Forms.TextBox
        Me.Label416 = New System.Windows.Forms.Label
        Me.Label417 = New System.Windows.Forms.Label
        Me.Label418 = New System.Windows.Forms.Label
        Me.Txt_gm1038 = New System.Windows.Forms.TextBox
        Me.Label420 = New System.Windows.Forms.Label
        Me.Label421 = New System.Windows.Forms.Label
        Me.Label422 = New System.Windows.Forms.Label
        Me.Txt_gm1036 = New System.Windows.Forms.TextBox
        Me.Panel76 = New System.Windows.Forms.Panel
        Me.Txt_gm1048 = New System.Windows.Forms.TextBox
        Me.Label557 = New System.Windows.Forms.Label
        Me.Label590 = New System.Windows.Forms.Label
        Me.Label558 = New System.Windows.Forms.Label
        Me.Gpb_gm1118 = New System.Windows.Forms.GroupBox
        Me.Gpb_gm1121 = New System.Windows.Forms.GroupBox
        Me.Chk_gm1005 = New System.Windows.Forms.CheckBox
        Me.Chk_gm1004 = New System.Windows.Forms.CheckBox
        Me.Gpb_gm1120 = New System.Windows.Forms.GroupBox
        Me.Chk_gm1003 = New System.Windows.Forms.CheckBox
        Me.Chk_gm1002 = New System.Windows.Forms.CheckBox
        Me.Gpb_gm1119 = New System.Windows.Forms.GroupBox
        Me.Chk_gm1001 = New System.Windows.Forms.CheckBox
        Me.Chk_gm1000 = New System.Windows.Forms.CheckBox
        Me.Gpb_gm1117 = New System.Windows.Forms.GroupBox
        Me.Opt_gm1005 = New System.Windows.Forms.RadioButton
        Me.Opt_gm1004 = New System.Windows.Forms.RadioButton
        Me.Gpb_gm1116 = New System.Windows.Forms.GroupBox
        Me.Opt_gm1003 = New System.Windows.Forms.RadioButton
        Me.Opt_gm1002 = New System.Windows.Forms.RadioButton
        Me.Tab_P114 = New System.Windows.Forms.TabPage
        Me.GroupBox14 = New System.Windows.Forms.GroupBox
        Me.GroupBox16 = New System.Windows.Forms.GroupBox
        Me.RadioButton3 = New System.Windows.Forms.RadioButton
        Me.RadioButton4 = New System.Windows.Forms.RadioButton
        Me.GroupBox17 = New System.Windows.Forms.GroupBox
        Me.RadioButton5 = New System.Windows.Forms.RadioButton
        Me.RadioButton6 = New System.Windows.Forms.RadioButton
        Me.GroupBox15 = New System.Windows.Forms.GroupBox
        Me.RadioButton1 = New System.Windows.Forms.RadioButton
        Me.RadioButton2 = New System.Windows.Forms.RadioButton
        Me.GroupBox13 = New System.Windows.Forms.GroupBox
        Me.Opt_gm10310 = New System.Windows.Forms.RadioButton
        Me.Opt_gm10300 = New System.Windows.Forms.RadioButton
        Me.Gpb_gm1141 = New System.Windows.Forms.GroupBox
        Me.Opt_gm1027 = New System.Windows.Forms.RadioButton
        Me.Opt_gm1026 = New System.Windows.Forms.RadioButton
        Me.Gpb_gm1129 = New System.Windows.Forms.GroupBox
        Me.Gpb_gm1133 = New System.Windows.Forms.GroupBox
        Me.Opt_gm1025 = New System.Windows.Forms.RadioButton
        Me.Opt_gm1024 = New System.Windows.Forms.RadioButton
        Me.Gpb_gm1132 = New System.Windows.Forms.GroupBox
        Me.Opt_gm1023 = New System.Windows.Forms.RadioButton
        Me.Opt_gm1022 = New System.Windows.Forms.RadioButton
        Me.Gpb_gm1131 = New System.Windows.Forms.GroupBox
        Me.Txt_gm1050 = New System.Windows.Forms.TextBox
        Me.Label594 = New System.Windows.Forms.Label
        Me.Txt_gm1049 = New System.Windows.Forms.TextBox
        Me.Label593 = New System.Windows.Forms.Label
        Me.Label592 = New System.Windows.Forms.Label
        Me.Label591 = New System.Windows.Forms.Label
        Me.Gpb_gm1130 = New System.Windows.Forms.GroupBox
        Me.Opt_gm1021 = New System.Windows.Forms.RadioButton
        Me.Opt_gm1020 = New System.Windows.Forms.RadioButton
        Me.Bt_Help1104 = New System.Windows.Forms.Button
        Me.ImageList1 = New System.Windows.Forms.ImageList(Me.components)
        Me.Tab_C011.SuspendLayout()
        Me.Tab_P110.SuspendLayout()
        Me.Gpb_gm1142.SuspendLayout()
        Me.Gpb_gm1143.SuspendLayout()
        Me.Gpb_gm1145.SuspendLayout()
        Me.Gpb_gm1144.SuspendLayout()
        Me.Gpb_gm1138.SuspendLayout()
        Me.Gpb_gm1140.SuspendLayout()
        Me.Gpb_gm1139.SuspendLayout()
        Me.Gpb_gm1101.SuspendLayout()
        Me.Gpb_gm1102.SuspendLayout()
        Me.Gpb_gm1100.SuspendLayout()
        CType(Me.GridofGnk0, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Gpb_gm1104.SuspendLayout()
        Me.Gpb_gm1103.SuspendLayout()
        Me.Tab_P111.SuspendLayout()
        Me.Gpb_gm1106.SuspendLayout()
        Me.Gpb_gm1105.SuspendLayout()
        Me.Tab_P112.SuspendLayout()
        Me.Gpb_gm1112.SuspendLayout()
        Me.Panel164.SuspendLayout()
        Me.Panel74.SuspendLayout()
        Me.Gpb_gm1113.SuspendLayout()
        Me.Gpb_gm1107.SuspendLayout()
        Me.Gpb_gm1146.SuspendLayout()
        Me.Gpb_gm1137.SuspendLayout()
        Me.GroupBox21.SuspendLayout()
        Me.Panel159.SuspendLayout()
        Me.Gpb_gm1108.SuspendLayout()
        Me.Gpb_gm1136.SuspendLayout()
        Me.Gpb_gm1111.SuspendLayout()
        Me.Gpb_gm1110.SuspendLayout()
        Me.Gpb_gm1109.SuspendLayout()
        Me.Gpb_gm1148.SuspendLayout()
        Me.Gpb_gm1147.SuspendLayout()
        Me.GroupBox6.SuspendLayout()
        Me.GroupBox7.SuspendLayout()
        Me.Pnl_gm1000.SuspendLayout()
        CType(Me.GridofSdn_SHK, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Gpb_gm1149.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.Tab_P113.SuspendLayout()
        Me.Gpb_gm1115.SuspendLayout()
        Me.Gpb_gm1122.SuspendLayout()
        Me.Gpb_gm1125.SuspendLayout()
        Me.Gpb_gm1124.SuspendLayout()
        Me.Gpb_gm1123.SuspendLayout()
        Me.Gpb_gm1135.SuspendLayout()
        Me.Panel126.SuspendLayout()
        Me.Gpb_gm1128.SuspendLayout()
        Me.Gpb_gm1126.SuspendLayout()
        Me.Gpb_gm1134.SuspendLayout()
        Me.Gpb_gm1127.SuspendLayout()
        Me.Panel76.SuspendLayout()
        Me.Gpb_gm1118.SuspendLayout()
        Me.Gpb_gm1121.SuspendLayout()
        Me.Gpb_gm1120.SuspendLayout()
        Me.Gpb_gm1119.SuspendLayout()
        Me.Gpb_gm1117.SuspendLayout()
        Me.Gpb_gm1116.SuspendLayout()
        Me.Tab_P114.SuspendLayout()
        Me.GroupBox14.SuspendLayout()
        Me.GroupBox16.SuspendLayout()
        Me.GroupBox17.SuspendLayout()
        Me.GroupBox15.SuspendLayout()
        Me.GroupBox13.SuspendLayout()
        Me.Gpb_gm1141.SuspendLayout()
        Me.Gpb_gm1129.SuspendLayout()
        Me.Gpb_gm1133.SuspendLayout()
        Me.Gpb_gm1132.SuspendLayout()
        Me.Gpb_gm1131.SuspendLayout()
        Me.Gpb_gm1130.SuspendLayout()
        Me.SuspendLayout()
        '
        'Tab_C011
        '
        Me.Tab_C011.Controls.Add(Me.Tab_P110)
        Me.Tab_C011.Controls.Add(Me.Tab_P111)
        Me.Tab_C011.Controls.Add(Me.Tab_P112)
        Me.Tab_C011.Controls.Add(Me.Tab_P113)
        Me.Tab_C011.Controls.Add(Me.Tab_P114)
        Me.Tab_C011.ItemSize = New System.Drawing.Size(160, 24)
        Me.Tab_C011.Location = New System.Drawing.Point(36, 44)
        Me.Tab_C011.Margin = New System.Windows.Forms.Padding(4)
        Me.Tab_C011.Name = "Tab_C011"
        Me.Tab_C011.SelectedIndex = 0
        Me.Tab_C011.Size = New System.Drawing.Size(944, 566)
        Me.Tab_C011.SizeMode = System.Windows.Forms.TabSizeMode.Fixed
        Me.Tab_C011.TabIndex = 29
        '
        'Tab_P110
        '
        Me.Tab_P110.Controls.Add(Me.Gpb_gm1142)
        Me.Tab_P110.Controls.Add(Me.Gpb_gm1138)
        Me.Tab_P110.Controls.Add(Me.Bt_Help1100)
        Me.Tab_P110.Controls.Add(Me.Gpb_gm1100)
        Me.Tab_P110.Controls.Add(Me.Gpb_gm1104)
        Me.Tab_P110.Controls.Add(Me.Gpb_gm1103)
        Me.Tab_P110.Location = New System.Drawing.Point(4, 28)
        Me.Tab_P110.Margin = New System.Windows.Forms.Padding(4)
        Me.Tab_P110.Name = "Tab_P110"
        Me.Tab_P110.Size = New System.Drawing.Size(936, 534)
        Me.Tab_P110.TabIndex = 4
        Me.Tab_P110.Text = "部分係数"
        Me.Tab_P110.UseVisualStyleBackColor = True
        '
        'Gpb_gm1142
        '
        Me.Gpb_gm1142.Controls.Add(Me.Gpb_gm1143)
        Me.Gpb_gm1142.Controls.Add(Me.Gpb_gm1145)
        Me.Gpb_gm1142.Controls.Add(Me.Gpb_gm1144)
        Me.Gpb_gm1142.Location = New System.Drawing.Point(454, 416)
        Me.Gpb_gm1142.Margin = New System.Windows.Forms.Padding(4)
        Me.Gpb_gm1142.Name = "Gpb_gm1142"
        Me.Gpb_gm1142.Padding = New System.Windows.Forms.Padding(4)
        Me.Gpb_gm1142.Size = New System.Drawing.Size(385, 100)
        Me.Gpb_gm1142.TabIndex = 24
        Me.Gpb_gm1142.TabStop = False
        Me.Gpb_gm1142.Text = "主桁部の検討"
        '
        'Gpb_gm1143
        '
        Me.Gpb_gm1143.Controls.Add(Me.Chk_gm1011)
        Me.Gpb_gm1143.Controls.Add(Me.Chk_gm1010)
        Me.Gpb_gm1143.Location = New System.Drawing.Point(7, 21)
        Me.Gpb_gm1143.Margin = New System.Windows.Forms.Padding(4)
        Me.Gpb_gm1143.Name = "Gpb_gm1143"
        Me.Gpb_gm1143.Padding = New System.Windows.Forms.Padding(4)
        Me.Gpb_gm1143.Size = New System.Drawing.Size(121, 72)
        Me.Gpb_gm1143.TabIndex = 21
        Me.Gpb_gm1143.TabStop = False
        Me.Gpb_gm1143.Text = "連結部A"
        '
        'Chk_gm1011
        '
        Me.Chk_gm1011.AutoSize = True
        Me.Chk_gm1011.Location = New System.Drawing.Point(17, 41)
        Me.Chk_gm1011.Margin = New System.Windows.Forms.Padding(4)
        Me.Chk_gm1011.Name = "Chk_gm1011"
        Me.Chk_gm1011.Size = New System.Drawing.Size(56, 19)
        Me.Chk_gm1011.TabIndex = 1
        Me.Chk_gm1011.Text = "鉄筋"
        Me.Chk_gm1011.UseVisualStyleBackColor = True
        '
        'Chk_gm1010
        '
        Me.Chk_gm1010.AutoSize = True
        Me.Chk_gm1010.Location = New System.Drawing.Point(17, 19)
        Me.Chk_gm1010.Margin = New System.Windows.Forms.Padding(4)
        Me.Chk_gm1010.Name = "Chk_gm1010"
        Me.Chk_gm1010.Size = New System.Drawing.Size(75, 19)
        Me.Chk_gm1010.TabIndex = 0
        Me.Chk_gm1010.Text = "PC鋼材"
        Me.Chk_gm1010.UseVisualStyleBackColor = True
        '
        'Gpb_gm1145
        '
        Me.Gpb_gm1145.Controls.Add(Me.Chk_gm1015)
        Me.Gpb_gm1145.Controls.Add(Me.Chk_gm1014)
        Me.Gpb_gm1145.Location = New System.Drawing.Point(257, 20)
        Me.Gpb_gm1145.Margin = New System.Windows.Forms.Padding(4)
        Me.Gpb_gm1145.Name = "Gpb_gm1145"
        Me.Gpb_gm1145.Padding = New System.Windows.Forms.Padding(4)
        Me.Gpb_gm1145.Size = New System.Drawing.Size(121, 72)
        Me.Gpb_gm1145.TabIndex = 23
        Me.Gpb_gm1145.TabStop = False
        Me.Gpb_gm1145.Text = "連結部C"
        '
        'Chk_gm1015
        '
        Me.Chk_gm1015.AutoSize = True
        Me.Chk_gm1015.Location = New System.Drawing.Point(17, 41)
        Me.Chk_gm1015.Margin = New System.Windows.Forms.Padding(4)
        Me.Chk_gm1015.Name = "Chk_gm1015"
        Me.Chk_gm1015.Size = New System.Drawing.Size(56, 19)
        Me.Chk_gm1015.TabIndex = 1
        Me.Chk_gm1015.Text = "鉄筋"
        Me.Chk_gm1015.UseVisualStyleBackColor = True
        '
        'Chk_gm1014
        '
        Me.Chk_gm1014.AutoSize = True
        Me.Chk_gm1014.Location = New System.Drawing.Point(17, 19)
        Me.Chk_gm1014.Margin = New System.Windows.Forms.Padding(4)
        Me.Chk_gm1014.Name = "Chk_gm1014"
        Me.Chk_gm1014.Size = New System.Drawing.Size(75, 19)
        Me.Chk_gm1014.TabIndex = 0
        Me.Chk_gm1014.Text = "PC鋼材"
        Me.Chk_gm1014.UseVisualStyleBackColor = True
        '
        'Gpb_gm1144
        '
        Me.Gpb_gm1144.Controls.Add(Me.Chk_gm1013)
        Me.Gpb_gm1144.Controls.Add(Me.Chk_gm1012)
        Me.Gpb_gm1144.Location = New System.Drawing.Point(132, 21)
        Me.Gpb_gm1144.Margin = New System.Windows.Forms.Padding(4)
        Me.Gpb_gm1144.Name = "Gpb_gm1144"
        Me.Gpb_gm1144.Padding = New System.Windows.Forms.Padding(4)
        Me.Gpb_gm1144.Size = New System.Drawing.Size(121, 72)
        Me.Gpb_gm1144.TabIndex = 22
        Me.Gpb_gm1144.TabStop = False
        Me.Gpb_gm1144.Text = "連結部B"
        '
        'Chk_gm1013
        '
        Me.Chk_gm1013.AutoSize = True
        Me.Chk_gm1013.Location = New System.Drawing.Point(17, 41)
        Me.Chk_gm1013.Margin = New System.Windows.Forms.Padding(4)
        Me.Chk_gm1013.Name = "Chk_gm1013"
        Me.Chk_gm1013.Size = New System.Drawing.Size(56, 19)
        Me.Chk_gm1013.TabIndex = 1
        Me.Chk_gm1013.Text = "鉄筋"
        Me.Chk_gm1013.UseVisualStyleBackColor = True
        '
        'Chk_gm1012
        '
        Me.Chk_gm1012.AutoSize = True
        Me.Chk_gm1012.Location = New System.Drawing.Point(17, 19)
        Me.Chk_gm1012.Margin = New System.Windows.Forms.Padding(4)
        Me.Chk_gm1012.Name = "Chk_gm1012"
        Me.Chk_gm1012.Size = New System.Drawing.Size(75, 19)
        Me.Chk_gm1012.TabIndex = 0
        Me.Chk_gm1012.Text = "PC鋼材"
        Me.Chk_gm1012.UseVisualStyleBackColor = True
        '
        'Gpb_gm1138
        '
        Me.Gpb_gm1138.Controls.Add(Me.Gpb_gm1140)
        Me.Gpb_gm1138.Controls.Add(Me.Gpb_gm1101)
        Me.Gpb_gm1138.Location = New System.Drawing.Point(28, 190)
        Me.Gpb_gm1138.Margin = New System.Windows.Forms.Padding(4)
        Me.Gpb_gm1138.Name = "Gpb_gm1138"
        Me.Gpb_gm1138.Padding = New System.Windows.Forms.Padding(4)
        Me.Gpb_gm1138.Size = New System.Drawing.Size(397, 285)
        Me.Gpb_gm1138.TabIndex = 1
        Me.Gpb_gm1138.TabStop = False
        Me.Gpb_gm1138.Text = "構造物係数"
        '
        'Gpb_gm1140
        '
        Me.Gpb_gm1140.Controls.Add(Me.Txt_gm1311)
        Me.Gpb_gm1140.Controls.Add(Me.Txt_gm1310)
        Me.Gpb_gm1140.Controls.Add(Me.Lbl_gm1111)
        Me.Gpb_gm1140.Controls.Add(Me.Gpb_gm1139)
        Me.Gpb_gm1140.Controls.Add(Me.Lbl_gm1110)
        Me.Gpb_gm1140.Location = New System.Drawing.Point(8, 155)
        Me.Gpb_gm1140.Margin = New System.Windows.Forms.Padding(4)
        Me.Gpb_gm1140.Name = "Gpb_gm1140"
        Me.Gpb_gm1140.Padding = New System.Windows.Forms.Padding(4)
        Me.Gpb_gm1140.Size = New System.Drawing.Size(382, 124)
        Me.Gpb_gm1140.TabIndex = 2
        Me.Gpb_gm1140.TabStop = False
        Me.Gpb_gm1140.Text = "主桁・連結部"
        '
        'Txt_gm1311
        '
        Me.Txt_gm1311.Location = New System.Drawing.Point(292, 93)
        Me.Txt_gm1311.Margin = New System.Windows.Forms.Padding(4)
        Me.Txt_gm1311.Name = "Txt_gm1311"
        Me.Txt_gm1311.Size = New System.Drawing.Size(70, 22)
        Me.Txt_gm1311.TabIndex = 2
        '
        'Txt_gm1310
        '
        Me.Txt_gm1310.Location = New System.Drawing.Point(136, 93)
        Me.Txt_gm1310.Margin = New System.Windows.Forms.Padding(4)
        Me.Txt_gm1310.Name = "Txt_gm1310"
        Me.Txt_gm1310.Size = New System.Drawing.Size(70, 22)
        Me.Txt_gm1310.TabIndex = 1
        '
        'Lbl_gm1111
        '
        Me.Lbl_gm1111.AutoSize = True
        Me.Lbl_gm1111.Location = New System.Drawing.Point(218, 97)
        Me.Lbl_gm1111.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Lbl_gm1111.Name = "Lbl_gm1111"
        Me.Lbl_gm1111.Size = New System.Drawing.Size(67, 15)
        Me.Lbl_gm1111.TabIndex = 42
        Me.Lbl_gm1111.Text = "疲労限界"
        '
        'Gpb_gm1139
        '
        Me.Gpb_gm1139.Controls.Add(Me.Lbl_gm1106)
        Me.Gpb_gm1139.Controls.Add(Me.Lbl_gm1109)
        Me.Gpb_gm1139.Controls.Add(Me.Txt_gm1306)
        Me.Gpb_gm1139.Controls.Add(Me.Txt_gm1307)
        Me.Gpb_gm1139.Controls.Add(Me.Lbl_gm1108)
        Me.Gpb_gm1139.Controls.Add(Me.Lbl_gm1107)
        Me.Gpb_gm1139.Controls.Add(Me.Txt_gm1309)
        Me.Gpb_gm1139.Controls.Add(Me.Txt_gm1308)
        Me.Gpb_gm1139.Location = New System.Drawing.Point(11, 19)
        Me.Gpb_gm1139.Margin = New System.Windows.Forms.Padding(4)
        Me.Gpb_gm1139.Name = "Gpb_gm1139"
        Me.Gpb_gm1139.Padding = New System.Windows.Forms.Padding(4)
        Me.Gpb_gm1139.Size = New System.Drawing.Size(362, 70)
        Me.Gpb_gm1139.TabIndex = 0
        Me.Gpb_gm1139.TabStop = False
        Me.Gpb_gm1139.Text = "終局限界"
        '
        'Lbl_gm1106
        '
        Me.Lbl_gm1106.AutoSize = True
        Me.Lbl_gm1106.Location = New System.Drawing.Point(51, 20)
        Me.Lbl_gm1106.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Lbl_gm1106.Name = "Lbl_gm1106"
        Me.Lbl_gm1106.Size = New System.Drawing.Size(67, 15)
        Me.Lbl_gm1106.TabIndex = 31
        Me.Lbl_gm1106.Text = "永続状態"
        '
        'Lbl_gm1109
        '
        Me.Lbl_gm1109.AutoSize = True
        Me.Lbl_gm1109.Location = New System.Drawing.Point(223, 44)
        Me.Lbl_gm1109.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Lbl_gm1109.Name = "Lbl_gm1109"
        Me.Lbl_gm1109.Size = New System.Drawing.Size(52, 15)
        Me.Lbl_gm1109.TabIndex = 39
        Me.Lbl_gm1109.Text = "接岸時"
        '
        'Txt_gm1306
        '
        Me.Txt_gm1306.Location = New System.Drawing.Point(125, 16)
        Me.Txt_gm1306.Margin = New System.Windows.Forms.Padding(4)
        Me.Txt_gm1306.Name = "Txt_gm1306"
        Me.Txt_gm1306.Size = New System.Drawing.Size(70, 22)
        Me.Txt_gm1306.TabIndex = 0
        '
        'Txt_gm1307
        '
        Me.Txt_gm1307.Location = New System.Drawing.Point(125, 41)
        Me.Txt_gm1307.Margin = New System.Windows.Forms.Padding(4)
        Me.Txt_gm1307.Name = "Txt_gm1307"
        Me.Txt_gm1307.Size = New System.Drawing.Size(70, 22)
        Me.Txt_gm1307.TabIndex = 1
        '
        'Lbl_gm1108
        '
        Me.Lbl_gm1108.AutoSize = True
        Me.Lbl_gm1108.Location = New System.Drawing.Point(223, 19)
        Me.Lbl_gm1108.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Lbl_gm1108.Name = "Lbl_gm1108"
        Me.Lbl_gm1108.Size = New System.Drawing.Size(52, 15)
        Me.Lbl_gm1108.TabIndex = 37
        Me.Lbl_gm1108.Text = "牽引時"
        '
        'Lbl_gm1107
        '
        Me.Lbl_gm1107.AutoSize = True
        Me.Lbl_gm1107.Location = New System.Drawing.Point(51, 45)
        Me.Lbl_gm1107.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Lbl_gm1107.Name = "Lbl_gm1107"
        Me.Lbl_gm1107.Size = New System.Drawing.Size(67, 15)
        Me.Lbl_gm1107.TabIndex = 33
        Me.Lbl_gm1107.Text = "変動状態"
        '
        'Txt_gm1309
        '
        Me.Txt_gm1309.Location = New System.Drawing.Point(282, 40)
        Me.Txt_gm1309.Margin = New System.Windows.Forms.Padding(4)
        Me.Txt_gm1309.Name = "Txt_gm1309"
        Me.Txt_gm1309.Size = New System.Drawing.Size(70, 22)
        Me.Txt_gm1309.TabIndex = 3
        '
        'Txt_gm1308
        '
        Me.Txt_gm1308.Location = New System.Drawing.Point(282, 15)
        Me.Txt_gm1308.Margin = New System.Windows.Forms.Padding(4)
        Me.Txt_gm1308.Name = "Txt_gm1308"
        Me.Txt_gm1308.Size = New System.Drawing.Size(70, 22)
        Me.Txt_gm1308.TabIndex = 2
        '
        'Lbl_gm1110
        '
        Me.Lbl_gm1110.AutoSize = True
        Me.Lbl_gm1110.Location = New System.Drawing.Point(61, 97)
        Me.Lbl_gm1110.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Lbl_gm1110.Name = "Lbl_gm1110"
        Me.Lbl_gm1110.Size = New System.Drawing.Size(67, 15)
        Me.Lbl_gm1110.TabIndex = 35
        Me.Lbl_gm1110.Text = "使用限界"
        '
        'Gpb_gm1101
        '
        Me.Gpb_gm1101.Controls.Add(Me.Txt_gm1305)
        Me.Gpb_gm1101.Controls.Add(Me.Lbl_gm1105)
        Me.Gpb_gm1101.Controls.Add(Me.Gpb_gm1102)
        Me.Gpb_gm1101.Controls.Add(Me.Txt_gm1304)
        Me.Gpb_gm1101.Controls.Add(Me.Lbl_gm1104)
        Me.Gpb_gm1101.Location = New System.Drawing.Point(8, 20)
        Me.Gpb_gm1101.Margin = New System.Windows.Forms.Padding(4)
        Me.Gpb_gm1101.Name = "Gpb_gm1101"
        Me.Gpb_gm1101.Padding = New System.Windows.Forms.Padding(4)
        Me.Gpb_gm1101.Size = New System.Drawing.Size(382, 124)
        Me.Gpb_gm1101.TabIndex = 1
        Me.Gpb_gm1101.TabStop = False
        Me.Gpb_gm1101.Text = "受梁"
        '
        'Txt_gm1305
        '
        Me.Txt_gm1305.Location = New System.Drawing.Point(292, 93)
        Me.Txt_gm1305.Margin = New System.Windows.Forms.Padding(4)
        Me.Txt_gm1305.Name = "Txt_gm1305"
        Me.Txt_gm1305.Size = New System.Drawing.Size(70, 22)
        Me.Txt_gm1305.TabIndex = 2
        '
        'Lbl_gm1105
        '
        Me.Lbl_gm1105.AutoSize = True
        Me.Lbl_gm1105.Location = New System.Drawing.Point(218, 97)
        Me.Lbl_gm1105.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Lbl_gm1105.Name = "Lbl_gm1105"
        Me.Lbl_gm1105.Size = New System.Drawing.Size(67, 15)
        Me.Lbl_gm1105.TabIndex = 42
        Me.Lbl_gm1105.Text = "疲労限界"
        '
        'Gpb_gm1102
        '
        Me.Gpb_gm1102.Controls.Add(Me.Lbl_gm1100)
        Me.Gpb_gm1102.Controls.Add(Me.Lbl_gm1103)
        Me.Gpb_gm1102.Controls.Add(Me.Txt_gm1300)
        Me.Gpb_gm1102.Controls.Add(Me.Txt_gm1301)
        Me.Gpb_gm1102.Controls.Add(Me.Lbl_gm1102)
        Me.Gpb_gm1102.Controls.Add(Me.Lbl_gm1101)
        Me.Gpb_gm1102.Controls.Add(Me.Txt_gm1303)
        Me.Gpb_gm1102.Controls.Add(Me.Txt_gm1302)
        Me.Gpb_gm1102.Location = New System.Drawing.Point(11, 19)
        Me.Gpb_gm1102.Margin = New System.Windows.Forms.Padding(4)
        Me.Gpb_gm1102.Name = "Gpb_gm1102"
        Me.Gpb_gm1102.Padding = New System.Windows.Forms.Padding(4)
        Me.Gpb_gm1102.Size = New System.Drawing.Size(362, 70)
        Me.Gpb_gm1102.TabIndex = 0
        Me.Gpb_gm1102.TabStop = False
        Me.Gpb_gm1102.Text = "終局限界"
        '
        'Lbl_gm1100
        '
        Me.Lbl_gm1100.AutoSize = True
        Me.Lbl_gm1100.Location = New System.Drawing.Point(51, 20)
        Me.Lbl_gm1100.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Lbl_gm1100.Name = "Lbl_gm1100"
        Me.Lbl_gm1100.Size = New System.Drawing.Size(67, 15)
        Me.Lbl_gm1100.TabIndex = 31
        Me.Lbl_gm1100.Text = "永続状態"
        '
        'Lbl_gm1103
        '
        Me.Lbl_gm1103.AutoSize = True
        Me.Lbl_gm1103.Location = New System.Drawing.Point(223, 44)
        Me.Lbl_gm1103.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Lbl_gm1103.Name = "Lbl_gm1103"
        Me.Lbl_gm1103.Size = New System.Drawing.Size(52, 15)
        Me.Lbl_gm1103.TabIndex = 39
        Me.Lbl_gm1103.Text = "接岸時"
        '
        'Txt_gm1300
        '
        Me.Txt_gm1300.Location = New System.Drawing.Point(125, 16)
        Me.Txt_gm1300.Margin = New System.Windows.Forms.Padding(4)
        Me.Txt_gm1300.Name = "Txt_gm1300"
        Me.Txt_gm1300.Size = New System.Drawing.Size(70, 22)
        Me.Txt_gm1300.TabIndex = 0
        '
        'Txt_gm1301
        '
        Me.Txt_gm1301.Location = New System.Drawing.Point(125, 41)
        Me.Txt_gm1301.Margin = New System.Windows.Forms.Padding(4)
        Me.Txt_gm1301.Name = "Txt_gm1301"
        Me.Txt_gm1301.Size = New System.Drawing.Size(70, 22)
        Me.Txt_gm1301.TabIndex = 1
        '
        'Lbl_gm1102
        '
        Me.Lbl_gm1102.AutoSize = True
        Me.Lbl_gm1102.Location = New System.Drawing.Point(223, 19)
        Me.Lbl_gm1102.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Lbl_gm1102.Name = "Lbl_gm1102"
        Me.Lbl_gm1102.Size = New System.Drawing.Size(52, 15)
        Me.Lbl_gm1102.TabIndex = 37
        Me.Lbl_gm1102.Text = "牽引時"
        '
        'Lbl_gm1101
        '
        Me.Lbl_gm1101.AutoSize = True
        Me.Lbl_gm1101.Location = New System.Drawing.Point(51, 45)
        Me.Lbl_gm1101.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Lbl_gm1101.Name = "Lbl_gm1101"
        Me.Lbl_gm1101.Size = New System.Drawing.Size(67, 15)
        Me.Lbl_gm1101.TabIndex = 33
        Me.Lbl_gm1101.Text = "変動状態"
        '
        'Txt_gm1303
        '
        Me.Txt_gm1303.Location = New System.Drawing.Point(282, 40)
        Me.Txt_gm1303.Margin = New System.Windows.Forms.Padding(4)
        Me.Txt_gm1303.Name = "Txt_gm1303"
        Me.Txt_gm1303.Size = New System.Drawing.Size(70, 22)
        Me.Txt_gm1303.TabIndex = 3
        '
        'Txt_gm1302
        '
        Me.Txt_gm1302.Location = New System.Drawing.Point(282, 15)
        Me.Txt_gm1302.Margin = New System.Windows.Forms.Padding(4)
        Me.Txt_gm1302.Name = "Txt_gm1302"
        Me.Txt_gm1302.Size = New System.Drawing.Size(70, 22)
        Me.Txt_gm1302.TabIndex = 2
        '
        'Txt_gm1304
        '
        Me.Txt_gm1304.Location = New System.Drawing.Point(136, 93)
        Me.Txt_gm1304.Margin = New System.Windows.Forms.Padding(4)
        Me.Txt_gm1304.Name = "Txt_gm1304"
        Me.Txt_gm1304.Size = New System.Drawing.Size(70, 22)
        Me.Txt_gm1304.TabIndex = 1
        '
        'Lbl_gm1104
        '
        Me.Lbl_gm1104.AutoSize = True
        Me.Lbl_gm1104.Location = New System.Drawing.Point(61, 98)
        Me.Lbl_gm1104.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Lbl_gm1104.Name = "Lbl_gm1104"
        Me.Lbl_gm1104.Size = New System.Drawing.Size(67, 15)
        Me.Lbl_gm1104.TabIndex = 35
        Me.Lbl_gm1104.Text = "使用限界"
        '
        'Bt_Help1100
        '
        Me.Bt_Help1100.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Bt_Help1100.Location = New System.Drawing.Point(863, 1)
        Me.Bt_Help1100.Margin = New System.Windows.Forms.Padding(4)
        Me.Bt_Help1100.Name = "Bt_Help1100"
        Me.Bt_Help1100.Size = New System.Drawing.Size(60, 22)
        Me.Bt_Help1100.TabIndex = 20
        Me.Bt_Help1100.Text = "ヘルプ"
        Me.Bt_Help1100.UseVisualStyleBackColor = True
        '
        'Gpb_gm1100
        '
        Me.Gpb_gm1100.Controls.Add(Me.GridofGnk0)
        Me.Gpb_gm1100.Location = New System.Drawing.Point(195, 16)
        Me.Gpb_gm1100.Margin = New System.Windows.Forms.Padding(4)
        Me.Gpb_gm1100.Name = "Gpb_gm1100"
        Me.Gpb_gm1100.Padding = New System.Windows.Forms.Padding(4)
        Me.Gpb_gm1100.Size = New System.Drawing.Size(561, 164)
        Me.Gpb_gm1100.TabIndex = 0
        Me.Gpb_gm1100.TabStop = False
        '
        'GridofGnk0
        '
        Me.GridofGnk0.AEC_Cell_Col_Flg = True
        Me.GridofGnk0.AEC_Cell_EditFlg = True
        Me.GridofGnk0.AEC_Cell_MAX_Value = 0
        Me.GridofGnk0.AEC_Cell_MIN_Value = 0
        Me.GridofGnk0.AEC_CellBackColorNotEdit = System.Drawing.Color.LightGray
        Me.GridofGnk0.AEC_CellColorCheckOn = System.Drawing.Color.LightGreen
        Me.GridofGnk0.AEC_CellForeColorNotEdit = System.Drawing.Color.Black
        Me.GridofGnk0.AEC_CellPst_ReadOnlyFlg = False
        Me.GridofGnk0.AEC_EnterFlg = False
        Me.GridofGnk0.AEC_GridName = ""
        Me.GridofGnk0.AEC_Gyo_CFlg = False
        Me.GridofGnk0.AEC_Gyo_Nmax = 0
        Me.GridofGnk0.AEC_HelpMsgCtl = Nothing
        Me.GridofGnk0.AEC_HelpMsgFlag = False
        Me.GridofGnk0.Aec_Img_Click_Flg = True
        Me.GridofGnk0.AEC_Img_Enb_Change = 0
        Me.GridofGnk0.AEC_KeyCmdDelFlg = False
        Me.GridofGnk0.AEC_LeaveEv_Flg = 0
        Me.GridofGnk0.AEC_LineMenuFlag = False
        Me.GridofGnk0.AEC_LineNoFlag = False
        Me.GridofGnk0.AEC_ReadOnly_Flg = False
        Me.GridofGnk0.AEC_RowCount = 0
        Me.GridofGnk0.AEC_SelectCellColor_Flg = False
        Me.GridofGnk0.AEC_Txt_Enb_Change = 0
        Me.GridofGnk0.AllowUserToAddRows = False
        Me.GridofGnk0.AllowUserToDeleteRows = False
        Me.GridofGnk0.AllowUserToResizeColumns = False
        Me.GridofGnk0.AllowUserToResizeRows = False
        Me.GridofGnk0.ClipboardCopyMode = System.Windows.Forms.DataGridViewClipboardCopyMode.EnableWithoutHeaderText
        _2DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        _2DataGridViewCellStyle1.BackColor = System.Drawing.SystemColors.Control
        _2DataGridViewCellStyle1.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        _2DataGridViewCellStyle1.ForeColor = System.Drawing.SystemColors.WindowText
        _2DataGridViewCellStyle1.SelectionBackColor = System.Drawing.SystemColors.Highlight
        _2DataGridViewCellStyle1.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        _2DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.GridofGnk0.ColumnHeadersDefaultCellStyle = _2DataGridViewCellStyle1
        Me.GridofGnk0.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        _2DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        _2DataGridViewCellStyle2.BackColor = System.Drawing.Color.White
        _2DataGridViewCellStyle2.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        _2DataGridViewCellStyle2.ForeColor = System.Drawing.Color.Black
        _2DataGridViewCellStyle2.SelectionBackColor = System.Drawing.Color.Navy
        _2DataGridViewCellStyle2.SelectionForeColor = System.Drawing.Color.White
        _2DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.GridofGnk0.DefaultCellStyle = _2DataGridViewCellStyle2
        Me.GridofGnk0.Location = New System.Drawing.Point(13, 14)
        Me.GridofGnk0.Margin = New System.Windows.Forms.Padding(4)
        Me.GridofGnk0.Name = "GridofGnk0"
        _2DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        _2DataGridViewCellStyle3.BackColor = System.Drawing.SystemColors.Control
        _2DataGridViewCellStyle3.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        _2DataGridViewCellStyle3.ForeColor = System.Drawing.SystemColors.WindowText
        _2DataGridViewCellStyle3.SelectionBackColor = System.Drawing.SystemColors.Highlight
        _2DataGridViewCellStyle3.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        _2DataGridViewCellStyle3.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.GridofGnk0.RowHeadersDefaultCellStyle = _2DataGridViewCellStyle3
        Me.GridofGnk0.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.DisableResizing
        Me.GridofGnk0.RowTemplate.Height = 18
        Me.GridofGnk0.ShowCellToolTips = False
        Me.GridofGnk0.Size = New System.Drawing.Size(533, 142)
        Me.GridofGnk0.TabIndex = 0
        '
        'Gpb_gm1104
        '
        Me.Gpb_gm1104.Controls.Add(Me.Txt_gm1323)
        Me.Gpb_gm1104.Controls.Add(Me.Txt_gm1322)
        Me.Gpb_gm1104.Controls.Add(Me.Txt_gm1321)
        Me.Gpb_gm1104.Controls.Add(Me.Txt_gm1320)
        Me.Gpb_gm1104.Controls.Add(Me.Txt_gm1319)
        Me.Gpb_gm1104.Controls.Add(Me.Txt_gm1318)
        Me.Gpb_gm1104.Controls.Add(Me.Txt_gm1317)
        Me.Gpb_gm1104.Controls.Add(Me.Txt_gm1316)
        Me.Gpb_gm1104.Controls.Add(Me.Txt_gm1315)
        Me.Gpb_gm1104.Controls.Add(Me.Lbl_gm1115)
        Me.Gpb_gm1104.Controls.Add(Me.Txt_gm1314)
        Me.Gpb_gm1104.Controls.Add(Me.Lbl_gm1113)
        Me.Gpb_gm1104.Controls.Add(Me.Txt_gm1313)
        Me.Gpb_gm1104.Controls.Add(Me.Label379)
        Me.Gpb_gm1104.Controls.Add(Me.Txt_gm1312)
        Me.Gpb_gm1104.Controls.Add(Me.Label380)
        Me.Gpb_gm1104.Controls.Add(Me.Label381)
        Me.Gpb_gm1104.Controls.Add(Me.Lbl_gm1114)
        Me.Gpb_gm1104.Controls.Add(Me.Lbl_gm1112)
        Me.Gpb_gm1104.Location = New System.Drawing.Point(454, 189)
        Me.Gpb_gm1104.Margin = New System.Windows.Forms.Padding(4)
        Me.Gpb_gm1104.Name = "Gpb_gm1104"
        Me.Gpb_gm1104.Padding = New System.Windows.Forms.Padding(4)
        Me.InitializeComponentPart2()
        Me.InitializeComponentPart3()
        Me.InitializeComponentPart4()
        Me.InitializeComponentPart5()
    End Sub

End Class
