' Builds the context help text shown for controls on the input tabs, and builds links into the
' help PDFs. A caller first turns the control that raised an event into a type code with
' Set_Type_Number. It then passes the tab number, that code and the control's own index to
' Disp_Msg, which routes to one per-tab Dsp_Msg_* function. Each of those returns a fixed message,
' or the empty string when no case matches. Set_HelpName fills the shared public fields HlpPathM,
' HlpPathN, HlpPathE and the HlpNm table of page-anchored URIs, which stay Nothing until it has
' run. FindExecutableFile asks the Windows shell which program opens a given file.
Imports System.Text
Imports System.Runtime.InteropServices

Module Msg_Lst

    ''' <summary>
    ''' These three fields hold file URIs of the three help PDFs, with spaces escaped; they stay
    ''' Nothing until Set_HelpName has run.
    ''' </summary>
    Public HlpPathM As String
    Public HlpPathN As String
    Public HlpPathE As String
    ''' <summary>
    ''' Resized by Set_HelpName to upper bounds (12, 4), which gives 13 rows and 5 columns; each
    ''' filled cell is HlpPathM plus a "#page=" anchor, and each cell it does not assign, such as
    ''' all of row 4 or HlpNm(0,3), stays Nothing.
    ''' </summary>
    Public HlpNm(,) As String
    Public HlpEXE As String
    Public sw_Gnk As Integer

    'FindExecutable
    <DllImport("shell32.dll")> _
    Private Function FindExecutable( _
       ByVal lpFile As String, _
       ByVal lpDirectory As String, _
       ByVal lpResult As System.Text.StringBuilder) As Integer
    End Function
    'ファイルに関連付けられたプログラムのパスを取得する
    Public Function FindExecutableFile(ByVal fileName As String) As String

        ' The result buffer has a capacity of 255 characters, which the shell fills with the path
        ' of the associated program; lpDirectory is passed as Nothing, so only fileName identifies
        ' the file.
        Dim sb As New StringBuilder(255)

        ' Under the Win32 convention for this call, a return value of 32 or less is an error code
        ' rather than a success value. Any failure, for example a file that has no associated
        ' program or does not exist, therefore yields String.Empty, and callers must treat an
        ' empty result as "no program found".
        If FindExecutable(fileName, Nothing, sb) <= 32 Then
            'エラー
            Return String.Empty
        End If
        ' On success the text the shell wrote into the buffer is returned as the associated
        ' program's path.
        Return sb.ToString()

    End Function

    ''' <summary>
    ''' Rebuilds every help link from PCJ_PATH each time it is called; because ReDim without
    ''' Preserve discards the old table, a second call leaves no entries from an earlier path.
    ''' </summary>
    Public Sub Set_HelpName()

        ' The bounds are upper indices, not sizes: rows 0 to 12 and columns 0 to 4, all starting
        ' as Nothing.
        ReDim HlpNm(12, 4)
        ' PCJ_PATH must be set before this runs. System.Uri makes a file URI of the full path
        ' ("file:///C:/..." on Windows, "file:///home/..." on Linux).
        HlpPathM = New Uri(IO.Path.Combine(PCJ_PATH, "操作説明.pdf")).ToString()
        ' HlpPathN and HlpPathE are built the same way as HlpPathM; the page table below draws
        ' only on HlpPathM.
        HlpPathN = New Uri(IO.Path.Combine(PCJ_PATH, "商品概説.pdf")).ToString()
        HlpPathE = New Uri(IO.Path.Combine(PCJ_PATH, "エラーメッセージ_説明.pdf")).ToString()
        ' Spaces are escaped so the URI stays intact when "#page=" is appended. For example, a
        ' PCJ_PATH of "C:\Pier Data" gives "file:///C:/Pier%20Data/操作説明.pdf#page=26" for
        ' HlpNm(0,0). Only spaces are escaped; every other character passes through unchanged.
        HlpPathM = HlpPathM.Replace(" ", "%20")
        HlpPathN = HlpPathN.Replace(" ", "%20")
        HlpPathE = HlpPathE.Replace(" ", "%20")

        ' i only selects the row for the assignments that follow; rows are written one by one
        ' rather than in a loop, so any row or column not listed keeps Nothing.
        Dim i As Integer

        i = 0
        ' Row 0 fills columns 0 to 2 with pages 26, 28 and 30; reading HlpNm(0,3) or HlpNm(0,4)
        ' gives Nothing.
        HlpNm(i, 0) = HlpPathM & "#page=26"
        HlpNm(i, 1) = HlpPathM & "#page=28"
        HlpNm(i, 2) = HlpPathM & "#page=30"

        i = 1
        HlpNm(i, 0) = HlpPathM & "#page=32"
        HlpNm(i, 1) = HlpPathM & "#page=36"
        HlpNm(i, 2) = HlpPathM & "#page=38"

        i = 2
        HlpNm(i, 0) = HlpPathM & "#page=40"
        HlpNm(i, 1) = HlpPathM & "#page=43"
        HlpNm(i, 2) = HlpPathM & "#page=45"

        i = 3
        ' Rows 3 and 8 fill four columns (0 to 3); for example HlpNm(3,3) is HlpPathM &
        ' "#page=58".
        HlpNm(i, 0) = HlpPathM & "#page=46"
        HlpNm(i, 1) = HlpPathM & "#page=53"
        HlpNm(i, 2) = HlpPathM & "#page=56"
        HlpNm(i, 3) = HlpPathM & "#page=58"

        ' i jumps from 3 to 5, so row 4 is never assigned and all five of its cells remain
        ' Nothing.
        i = 5
        HlpNm(i, 0) = HlpPathM & "#page=60"

        i = 6
        ' Columns 1 and 2 of this row both point at page 71, and row 7 column 0 does too, so three
        ' cells open the same page.
        HlpNm(i, 0) = HlpPathM & "#page=63"
        HlpNm(i, 1) = HlpPathM & "#page=71"
        HlpNm(i, 2) = HlpPathM & "#page=71"

        i = 7
        HlpNm(i, 0) = HlpPathM & "#page=71"

        i = 8
        HlpNm(i, 0) = HlpPathM & "#page=72"
        HlpNm(i, 1) = HlpPathM & "#page=74"
        HlpNm(i, 2) = HlpPathM & "#page=78"
        HlpNm(i, 3) = HlpPathM & "#page=81"

        i = 9
        ' Columns 0 and 1 of row 9 both open page 82.
        HlpNm(i, 0) = HlpPathM & "#page=82"
        HlpNm(i, 1) = HlpPathM & "#page=82"
        HlpNm(i, 2) = HlpPathM & "#page=83"

        i = 10
        HlpNm(i, 0) = HlpPathM & "#page=84"

        i = 11
        ' Row 11 is the only row that fills all five columns, pages 86 to 93, and so the only one
        ' that reaches column 4, the upper bound set by the ReDim.
        HlpNm(i, 0) = HlpPathM & "#page=86"
        HlpNm(i, 1) = HlpPathM & "#page=87"
        HlpNm(i, 2) = HlpPathM & "#page=88"
        HlpNm(i, 3) = HlpPathM & "#page=90"
        HlpNm(i, 4) = HlpPathM & "#page=93"

        i = 12
        ' Row 12 is the last row the ReDim allows; its single entry points to page 19, earlier in
        ' the document than any other anchor in the table.
        HlpNm(i, 0) = HlpPathM & "#page=19"

    End Sub

    ''' <summary>
    ''' Routes on TabIndex alone and passes sw and Index through unchanged. j starts as "", so a tab
    ''' with no handler returns the empty string. For example, TabIndex 2, sw 5, Index 4 reaches
    ''' Dsp_Msg_Uke and returns the message about copying the displayed receiving-beam data to all
    ''' beam data.
    ''' </summary>
    Public Function Disp_Msg(ByVal TabIndex As Integer, _
                             ByVal sw As Integer, _
                             ByVal Index As Integer) As String
        Dim j As String

        j = ""
        Select Case TabIndex
            Case 0
                '' 基本条件設定
                j = Dsp_Msg_Khn(sw, Index)
            Case 1
                '' 杭データ
                j = Dsp_Msg_Kui(sw, Index)
            Case 2
                '' 受梁
                j = Dsp_Msg_Uke(sw, Index)
            Case 3
                '' 主桁
                j = Dsp_Msg_Syk(sw, Index)
            ' Tab 4 calls nothing, so every control on it gets the empty string.
            Case 4
                '' 主桁－配筋設計用
            Case 5
                '' 土層
                j = Dsp_Msg_Dos(sw, Index)
            Case 6
                '' 外力
                j = Dsp_Msg_Gyk(sw, Index)
            Case 7
                '' 補修条件
                j = Dsp_Msg_Msk(sw, Index)
            Case 8
                '' 計算条件設定
                j = Dsp_Msg_Cal(sw, Index)
            Case 9
                '' 荷重組合せ
                j = Dsp_Msg_KMS(sw, Index)
            Case 10
                '' 影響線
                j = Dsp_Msg_Ekn(sw, Index)
            ' Case Else catches every TabIndex outside 0 to 10, including 11 and above and
            ' negative values, and sends it to Dsp_Msg_Gnk.
            Case Else
                '' 技術基準
                j = Dsp_Msg_Gnk(sw, Index)
        End Select

        Return (j)
    End Function

    ''' <summary>
    ''' Maps a control to the type code used as sw by Disp_Msg and every Dsp_Msg_* function: 0
    ''' TextBox, 1 RadioButton, 2 ComboBox, 3 CheckBox, 4 GroupBox, 5 Button, 6 AEC_GRID. The
    ''' tests run in order and the first match wins.
    ''' </summary>
    Public Function Set_Type_Number(ByVal sender As Object) As Integer

        ' A sender that matches none of the types keeps 0, the same code as a TextBox, so an
        ' unrecognised control gets text-box guidance.
        Dim j As Integer = 0

        ' TypeOf ... Is also matches subclasses, so a control derived from one of these types gets
        ' that type's code; RadioButton, CheckBox and Button are siblings under ButtonBase in
        ' Windows Forms, so their relative order does not change the result.
        If TypeOf sender Is TextBox Then
            j = 0       ''  テキストボックス
        ElseIf TypeOf sender Is RadioButton Then
            j = 1       ''  ラジオボタン
        ElseIf TypeOf sender Is ComboBox Then
            j = 2       ''  コンボボックス
        ElseIf TypeOf sender Is CheckBox Then
            j = 3       ''  チェックボックス
        ElseIf TypeOf sender Is GroupBox Then
            j = 4       ''  グループボックス
        ElseIf TypeOf sender Is Button Then
            j = 5       ''  ボタン
        ElseIf TypeOf sender Is AEC_GRID Then
            ' AEC_GRID is tested last, so if it derives from any type tested earlier, it receives
            ' that type's code instead of 6.
            j = 6       ''  グリッド
        End If
        Return (j)
    End Function

    ''' <summary>
    ''' Messages for tab 0. Each sw case checks Index with If/ElseIf ranges and leaves j as "" for
    ''' indices it does not list; sw 6 has no case here and always returns "".
    ''' </summary>
    Private Function Dsp_Msg_Khn(ByVal sw As Integer, _
                                 ByVal Index As Integer) As String

        Dim j As String

        j = ""
        Select Case sw
            Case 0
                '' テキストボックス
                If Index = 0 Then
                    j = "業務名称を入力します(半角60文字まで)"
                ElseIf Index = 1 Then
                    j = "上部工の延長を入力します"
                ElseIf Index = 2 Then
                    j = "上部工の幅を入力します"
                ElseIf Index = 3 Then
                    j = "上部工天端高を入力します"
                ElseIf Index = 4 Then
                    j = "上部工下端高を入力します"
                ElseIf Index = 5 Then
                    j = "渡版幅を入力します（0.0 の場合、渡版はありません）"
                ElseIf Index >= 6 AndAlso Index <= 9 Then
                    j = "地表面の各諸元を入力します"
                ElseIf Index = 10 OrElse Index = 11 Then
                    j = "杭の本数を入力します"
                ElseIf Index = 12 OrElse Index = 13 Then
                    j = "設計震度を入力します"
                ElseIf Index = 14 Then
                    j = "コンクリート（受梁）の設計基準強度を入力します"
                ElseIf Index = 15 Then
                    j = "コンクリート（主桁）の設計基準強度を入力します"
                ElseIf Index = 16 Then
                    j = "コンクリート－ヤング係数を入力します"
                ElseIf Index = 17 Then
                    j = "粗骨材の最大寸法を入力します"
                ElseIf Index = 18 Then
                    j = "鉄筋－ヤング係数を入力します"
                ElseIf Index = 19 Then
                    j = "鉄筋－引張降伏強度を入力します"
                ElseIf Index = 20 Then
                    j = "鉄筋－引張強度を入力します"
                ElseIf (Index = 25 OrElse Index = 26) Then
                    j = "PC鋼材－ヤング係数を入力します"
                End If
            Case 1
                '' ラジオボタン
                If (Index >= 0 AndAlso Index <= 1) Then
                    j = "受梁の設置方向を指定します"
                End If
            Case 2
                '' コンボボックス
                If (Index >= 0 AndAlso Index <= 1) Then
                    j = "横桟橋の計算検討箇所を指定します"
                Else
                    j = "上部工と陸地部との結合条件を指定します"
                End If
            Case 3
                '' チェックボックス
                j = "横桟橋の計算検討箇所を指定します"
            Case 4
                '' グループボックス
                If (Index = 0) Then
                    j = "業務名称を入力します(半角60文字まで)"
                ElseIf (Index = 1) Then
                    j = "受梁の設置方向を指定します"
                ElseIf (Index = 3) Then
                    j = "上部工形状を入力します"
                ElseIf (Index = 4) Then
                    j = "地表面の各諸元を入力します"
                ElseIf (Index = 5) Then
                    j = "杭の本数・設置位置を入力します"
                ElseIf (Index = 6) Then
                    j = "横桟橋の計算検討箇所を指定します"
                End If
            ' Buttons on this tab receive no message.
            Case 5
                '' ボタン
        End Select

        Return (j)
    End Function

    ''' <summary>
    ''' Messages for tab 1, chosen with Select Case lists. Text boxes come in pairs 0/3, 1/4 and 2/5
    ''' that share a message, so Index 4 returns the same effective-years text as Index 1.
    ''' </summary>
    Private Function Dsp_Msg_Kui(ByVal sw As Integer, _
                                 ByVal Index As Integer) As String

        Dim j As String

        j = ""
        ' sw 2 and 3 (combo box and check box) have no case here and return "".
        Select Case sw
            Case 0
                '' テキストボックス
                Select Case Index
                    Case 0, 3
                        j = "電気防食率を入力します"
                    Case 1, 4
                        j = "電気防食有効年数を入力します"
                    Case 2, 5
                        j = "耐用年数を入力します"
                End Select
            Case 1
                '' ラジオボタン
                Select Case Index
                    Case 0, 1
                        j = "フレームモデルの杭頭位置の設定をします"
                    Case 2, 3
                        j = "フレームモデルの杭長の設定をします"
                    Case 4, 5
                        j = "杭に対する補強の有無を指定します"
                End Select
            Case 4
                '' グループボックス
                Select Case Index
                    Case 0
                        j = "フレームモデルの杭頭位置の設定をします"
                    Case 1
                        j = "フレームモデルの杭長の設定をします"
                    Case 2
                        j = "杭に対する補強の有無を指定します"
                End Select
            Case 5
                '' ボタン
                Select Case Index
                    Case 4
                        j = "選択している杭列での杭寸法データを各法線平行方向杭列の杭寸法データにコピーします"
                    Case 14
                        j = "選択している杭列での補強・補修データを各法線平行方向杭列の補強・補修データにコピーします"
                    Case 24, 25
                        j = "選択している杭列での腐食データを各法線平行方向杭列の腐食データにコピーします"
                    Case 34, 35
                        j = "現在表示している杭の腐食データを法線直角方向の杭の腐食データにコピーします"
                End Select
            Case 6
                '' グリッド
                Select Case (Index)
                    Case 0
                        j = "杭寸法に関する諸元を入力します（ダブルクリックで編集画面が表示されます）"
                    Case 1
                        j = "鋼管杭の補強に関する諸元を入力します（ダブルクリックで編集画面が表示されます）"
                End Select
        End Select

        Return (j)
    End Function

    ''' <summary>
    ''' Messages for tab 2. Text boxes 0 to 4 share one message and 5 to 6 another, while 7 and 8
    ''' match no branch and return "".
    ''' </summary>
    Private Function Dsp_Msg_Uke(ByVal sw As Integer, _
                                 ByVal Index As Integer) As String

        Dim j As String

        j = ""
        Select Case sw
            Case 0
                '' テキストボックス
                If (Index >= 0 AndAlso Index <= 4) Then
                    j = "受梁の各諸元（梁長）を入力します"
                ElseIf (Index = 5 OrElse Index = 6) Then
                    j = "受梁の各諸元（断面）を入力します"
                ElseIf (Index = 9) Then
                    j = "受梁の単位体積重量を入力します"
                ElseIf (Index = 10) Then
                    j = "上部工の舗装厚を入力します"
                ElseIf (Index = 11 OrElse Index = 12) Then
                    j = "地覆の幅を入力します"
                ElseIf (Index = 13) Then
                    j = "地覆の単位体積重量を入力します"
                ElseIf (Index = 14) Then
                    j = "舗装の単位体積重量を入力します"
                End If
            Case 1
                '' ラジオボタン
                If (Index >= 0 AndAlso Index <= 2) Then
                    j = "受梁（水平部）の断面性能の取り方を設定します"
                ElseIf (Index >= 3 AndAlso Index <= 6) Then
                    j = "地覆の形状を指定します"
                End If
            Case 2
                '' コンボボックス
                j = "受梁の断面諸元を設定します"
            Case 3
                '' チェックボックス
                If (Index = 1) Then
                    j = "受梁の入力形式の切替を行います"
                End If
            Case 4
                '' グループボックス
                Select Case Index
                    Case 0
                        j = "受梁の各諸元（桁長）を入力します"
                    Case 1
                        j = "受梁の各諸元（断面）を入力します"
                    Case 2
                        j = "受梁（水平部）の断面性能の取り方を設定します"
                    Case 3
                        j = "受梁の単位体積重量を入力します"
                    Case 6
                        j = "上部工の舗装厚を入力します"
                    Case 7, 8
                        j = "地覆の幅を入力します"
                    Case 9, 10
                        j = "地覆の形状を指定します"
                    Case 11
                        j = "地覆・舗装の単位体積重量を入力します"
                End Select
            Case 5
                '' ボタン
                Select Case Index
                    Case 4
                        j = "現在表示している受梁諸元データを全ての受梁諸元データにコピーします"
                    Case 5
                        j = "現在表示している受梁諸元データを支点部の受梁諸元データにコピーします"
                    Case 6
                        j = "現在表示している受梁諸元データを支間部の受梁諸元データにコピーします"
                End Select
        End Select

        Return (j)
    End Function

    ''' <summary>
    ''' Messages for tab 3, with the largest text-box table. Some messages serve non-adjacent
    ''' indices: 61 shares the strands-per-girder text with 23 and 24, and 62 and 63 share the
    ''' eccentricity text with 35 and 36. Indices 6 to 9, 37 to 39, 48 and 49, 60, and anything
    ''' above 63 return "".
    ''' </summary>
    Private Function Dsp_Msg_Syk(ByVal sw As Integer, _
                                 ByVal Index As Integer) As String

        Dim j As String

        j = ""
        Select Case sw
            Case 0
                '' テキストボックス
                If (Index = 0) Then
                    j = "ホロー桁の桁本数を入力します"
                ElseIf (Index = 1) Then
                    j = "連結部の割増厚を入力します"
                ElseIf (Index = 2) Then
                    j = "ホロー桁の単位体積重量を入力します"
                ElseIf (Index = 3) Then
                    j = "ホロー桁のヤング係数を入力します"
                ElseIf (Index = 4) Then
                    j = "桁間コンクリートの単位体積重量を入力します"
                ElseIf (Index = 5) Then
                    j = "桁間コンクリートのヤング係数を入力します"
                ElseIf (Index >= 10 AndAlso Index <= 21) Then
                    j = "横桁の各諸元を入力します"
                ElseIf (Index = 22) Then
                    j = "横桁のヤング係数を入力します"
                ElseIf (Index = 23 OrElse Index = 24 OrElse Index = 61) Then
                    j = "桁1本当たりのPC鋼材の配置本数を入力します"
                ElseIf (Index = 25 OrElse Index = 26) Then
                    j = "PC鋼材の降伏応力度を入力します"
                ElseIf (Index = 27 OrElse Index = 28) Then
                    j = "PC鋼材の引張強度を入力します"
                ElseIf (Index = 29 OrElse Index = 30) Then
                    j = "PC鋼材の初期緊張応力を入力します"
                ElseIf (Index = 31 OrElse Index = 32) Then
                    j = "降伏応力度の制限係数を入力します"
                ElseIf (Index = 33 OrElse Index = 34) Then
                    j = "引張強度の制限係数を入力します"
                ElseIf (Index = 35 OrElse Index = 36 _
                    OrElse Index = 62 OrElse Index = 63) Then
                    j = "PC鋼材の偏心距離を入力します"
                ElseIf (Index = 40 OrElse Index = 41) Then
                    j = "主桁連結時でのレラクセーション率を入力します"
                ElseIf (Index = 42 OrElse Index = 43) Then
                    j = "主桁連結時でのコンクリートのヤング係数を入力します"
                ElseIf (Index = 44 OrElse Index = 45) Then
                    j = "主桁連結後のクリープ係数を入力します"
                ElseIf (Index = 46 OrElse Index = 47) Then
                    j = "主桁連結後の乾燥収縮度を入力します"
                ElseIf (Index = 50) Then
                    j = "主桁のプレストレス導入前のレラクセーション率を入力します"
                ElseIf (Index = 51) Then
                    j = "主桁のプレストレス導入前のレラクセーション率(高温養生)を入力します"
                ElseIf (Index = 52) Then
                    j = "主桁のプレストレス導入前のヤング係数を入力します"
                ElseIf (Index = 53) Then
                    j = "PC鋼材1本当たりの摩擦係数を入力します"
                ElseIf (Index = 54) Then
                    j = "PC鋼材の引張端からの長さを入力します"
                ElseIf (Index = 55) Then
                    j = "定着具の標準セット量を入力します"
                ElseIf (Index = 56) Then
                    j = "PC鋼材の応力－ひずみ曲線で用いる係数αを入力します"
                ElseIf (Index = 57) Then
                    j = "PC鋼材の応力－ひずみ曲線で用いる係数βを入力します"
                ElseIf (Index = 58) Then
                    j = "クリープ係数の最終値を入力します"
                ElseIf (Index = 59) Then
                    j = "乾燥収縮度の最終値を入力します"
                End If
            ' Radio buttons (sw 1) and group boxes (sw 4) have no case on this tab and return "".
            Case 2
                '' コンボボックス
                Select Case Index
                    Case 0
                        j = "ホロー桁の規格を指定します"
                    Case 1
                        j = "連結部の断面諸元を設定します"
                    Case 2, 3
                        j = "鋼材種類を指定します"
                    Case 4, 5
                        j = "鋼材径を指定します"
                End Select
            Case 3
                '' チェックボックス
                If (Index = 2) Then
                    j = "ホロー桁支点部での中空部形状の変更の有無を選択します"
                End If
            Case 5
                '' ボタン
                Select Case Index
                    Case 16
                    Case 17, 18
                    Case 14
                        j = "現在表示している連結部諸元データを全ての連結部諸元データにコピーします"
                    Case 15
                        j = "現在表示している連結部諸元データを連結部A諸元データにコピーします"
                    Case 24
                        j = "ホロー桁支点部での中空部形状の変更画面を表示します"
                    Case 25
                        j = "ホロー桁内のPC鋼材のボンドレス区間画面を表示します"
                End Select
        End Select

        Return (j)
    End Function

    ''' <summary>
    ''' Messages for tab 5; only text boxes and buttons produce text, and every other sw returns "".
    ''' </summary>
    Private Function Dsp_Msg_Dos(ByVal sw As Integer, _
                                 ByVal Index As Integer) As String

        Dim j As String

        j = ""
        Select Case sw
            Case 0
                '' テキストボックス
                Select Case Index
                    Case 0
                        ' Messages 0 and 1 tell the user that 0.0 means the road bridge
                        ' specification is followed; this function only returns the text and
                        ' applies no such rule itself.
                        j = "地盤反力係数の推定に用いる係数α（N値→kh値）を入力します（0.0 の場合は道路橋示方書に従う）"
                    Case 1
                        j = "地盤反力係数の推定に用いる係数α（E0値→kh値）を入力します（0.0 の場合は道路橋示方書に従う）"
                    Case 2
                        ' Index 2 gives a typical range of 40.0 to 80.0 instead of naming the
                        ' input; nothing here checks the entered value against that range.
                        j = "通常 40.0 ～ 80.0 の値を入力します"
                End Select
            Case 5
                '' ボタン
                Select Case Index
                    ' Button 20 describes automatic calculation of each pile's virtual ground
                    ' surface; 21 and 22 describe copying soil-layer data along a pile row or to
                    ' the pile in the perpendicular direction.
                    Case 20
                        j = "各杭の仮想地表面を自動的に計算します"
                    Case 21
                        j = "選択している杭列での土層データを各法線平行方向杭列の土層データにコピーします"
                    Case 22
                        j = "現在表示している杭の土層データを法線直角方向の杭の土層データにコピーします"
                End Select
        End Select

        Return (j)
    End Function

    ''' <summary>
    ''' Messages for tab 6. Text boxes 7 to 14 all share the force-name message, and only text boxes
    ''' and radio buttons produce text; the sw 2 to 5 cases assign nothing and return "".
    ''' </summary>
    Private Function Dsp_Msg_Gyk(ByVal sw As Integer, _
                                 ByVal Index As Integer) As String

        Dim j As String

        j = ""
        Select Case sw
            Case 0
                '' テキストボックス
                If (Index = 0 OrElse Index = 1) Then
                    j = "上部工に作用する上載荷重を入力します"
                ElseIf (Index = 2) Then
                    j = "海水の単位体積重量を入力します"
                ElseIf (Index = 3) Then
                    j = "入射波高を入力します"
                ElseIf (Index = 4) Then
                    j = "接岸力を入力します"
                ElseIf (Index = 5) Then
                    j = "牽引力を入力します"
                ElseIf (Index = 6) Then
                    j = "風荷重を入力します"
                ElseIf (Index >= 7 AndAlso Index <= 14) Then
                    j = "作用力名称を入力します"
                End If
            Case 1
                '' ラジオボタン
                If (Index = 0 OrElse Index = 1) Then
                    j = "揚圧力の考慮を指定します"
                ElseIf (Index >= 2 AndAlso Index <= 4) Then
                    j = "揚圧力の計算方法を指定します"
                End If
            Case 2
                '' コンボボックス
            Case 3
                '' チェックボックス
            Case 4
                '' グループボックス
            Case 5
                '' ボタン
        End Select

        Return (j)
    End Function

    ''' <summary>
    ''' Messages for tab 7. Every sw case is empty, so this function returns the empty string for
    ''' any input.
    ''' </summary>
    Private Function Dsp_Msg_Msk(ByVal sw As Integer, _
                                 ByVal Index As Integer) As String

        Dim j As String

        j = ""
        Select Case sw
            Case 0
                '' テキストボックス
            Case 1
                '' ラジオボタン
            Case 2
                '' コンボボックス
            Case 3
                '' チェックボックス
            Case 4
                '' グループボックス
            Case 5
                '' ボタン
        End Select

        Return (j)
    End Function

    ''' <summary>
    ''' Messages for tab 8. Radio buttons 10 to 13, 18, 19 and above 40 return "". Group boxes 0, 5
    ''' to 8, 15 to 17, 22 and above 23 also return "", and text boxes and buttons get no message.
    ''' </summary>
    Private Function Dsp_Msg_Cal(ByVal sw As Integer, _
                                 ByVal Index As Integer) As String

        Dim j As String

        j = ""
        Select Case sw
            Case 1
                '' ラジオボタン
                If (Index >= 0 AndAlso Index <= 2) Then
                    j = "鋼管杭の先端支持条件を指定します"
                ElseIf (Index = 3 OrElse Index = 4) Then
                    j = "杭自重の考慮を指定します"
                ElseIf (Index = 5 OrElse Index = 6) Then
                    j = "杭軸方向のバネ定数に作用する係数aの考え方を指定します"
                ElseIf (Index >= 7 AndAlso Index <= 9) Then
                    j = "鋼管杭の打設工法を指定します"
                Else
                    If (Index = 14 OrElse Index = 15) Then
                        j = "剛性係数の算定における断面諸元の設定方法を指定します"
                    ElseIf (Index = 16 OrElse Index = 17) Then
                        j = "剛性係数の算定における連結桁の結合条件の設定方法を指定します"
                    ElseIf (Index = 20 OrElse Index = 21) Then
                        j = "多段配筋の照査方法を指定します"
                    ElseIf (Index = 22 OrElse Index = 23 OrElse Index = 24) Then
                        j = "受梁－部材の照査方法を指定します"
                    ElseIf (Index = 25 OrElse Index = 26) Then
                        j = "梁－設計用値の設定方法を指定します"
                    ElseIf (Index = 27 OrElse Index = 28 OrElse Index = 29) Then
                        j = "鉄筋の純かぶりの計算方法を指定します"
                    ElseIf (Index = 30 OrElse Index = 31) Then
                        j = "鉄筋本数の考え方を指定します"
                    ElseIf (Index = 32 OrElse Index = 33) Then
                        j = "桁丸めの設定方法を指定します"
                    ElseIf (Index = 34 OrElse Index = 35 OrElse Index = 36) Then
                        j = "主桁－部材の照査方法を指定します"
                    ElseIf (Index = 37 OrElse Index = 38) Then
                        j = "中桁・耳桁に作用する主桁・桁間荷重の考え方を指定します"
                    ElseIf (Index = 39 OrElse Index = 40) Then
                        j = "影響線縦距の分割ピッチを指定します"
                    End If

                End If
            Case 4
                '' グループボックス
                Select Case Index
                    Case 1
                        j = "鋼管杭の先端支持条件を指定します"
                    Case 2
                        j = "杭自重の考慮を指定します"
                    Case 3
                        j = "杭軸方向のバネ定数に作用する係数aの考え方を指定します"
                    Case 4
                        j = "鋼管杭の打設工法を指定します"
                    Case 9
                        j = "剛性係数の算定における断面諸元の設定方法を指定します"
                    Case 10
                        j = "剛性係数の算定における連結桁の結合条件の設定方法を指定します"
                    Case 11
                        j = "鉄筋の組合せ照査方法を指定します"
                    Case 12
                        j = "自動計算に使用する鉄筋径の上限値と下限値を指定します"
                    Case 13
                        j = "鉄筋の純かぶりの計算方法を指定します"
                    Case 14
                        j = "梁－設計用値の設定方法を指定します"
                    Case 18
                        j = "受梁－部材の照査方法を指定します"
                    Case 19
                        j = "主桁－部材の照査方法を指定します"
                    Case 20
                        j = "鉄筋本数の考え方を指定します"
                    Case 21
                        j = "桁丸めの設定方法を指定します"
                    Case 23
                        j = "影響線縦距の分割ピッチを指定します"
                End Select
            ' The text-box and button cases sit after the group-box case; because each sw value
            ' appears once, clause order does not matter, and both leave j as "".
            Case 0
                '' テキストボックス

            Case 5
                '' ボタン

        End Select

        Return (j)
    End Function

    ''' <summary>
    ''' Messages for tab 9. Only group boxes produce text: indices 0 and 1 describe receiving-beam
    ''' load combinations and 2 and 3 main-girder combinations; every other input returns "".
    ''' </summary>
    Private Function Dsp_Msg_KMS(ByVal sw As Integer, _
                                 ByVal Index As Integer) As String
        Dim j As String

        j = ""
        Select Case sw
            Case 4
                '' グループボックス
                Select Case (Index)
                    Case 0, 1
                        j = "受梁に作用する荷重の組合せを指定します"
                    Case 2, 3
                        j = "主桁に作用する荷重の組合せを指定します"
                End Select
            Case 0
                '' テキストボックス
            Case 1
                '' ラジオボタン
            Case 2
                '' コンボボックス
            Case 3
                '' チェックボックス
            Case 5
                '' ボタン
        End Select

        Return (j)
    End Function

    ''' <summary>
    ''' Messages for tab 10. Combo boxes 10 and 11 reuse the texts of 0 and 1, and group boxes 0 and
    ''' 1 repeat those two texts; text boxes, radio buttons and buttons return "".
    ''' </summary>
    Private Function Dsp_Msg_Ekn(ByVal sw As Integer, _
                                 ByVal Index As Integer) As String

        Dim j As String

        j = ""
        Select Case sw
            Case 2
                '' コンボボックス
                Select Case (Index)
                    Case 0, 10
                        j = "移動荷重の設置方法を指定します"
                    Case 1, 11
                        j = "影響線の使用方法を指定します"
                End Select
            ' This case is the group-box code 4 from Set_Type_Number, even though it lacks the
            ' type label the other cases carry.
            Case 4
                Select Case (Index)
                    Case 0
                        j = "移動荷重の設置方法を指定します"
                    Case 1
                        j = "影響線の使用方法を指定します"
                End Select
            Case 0
                '' テキストボックス
            Case 1
                '' ラジオボタン
            Case 5
                '' ボタン
        End Select

        Return (j)
    End Function

    ''' <summary>
    ''' Messages for tab 11 and every TabIndex Disp_Msg does not list. Text-box indices mostly come
    ''' in groups of three that share one message, and two groups change their text with
    ''' Blgdata.Kihon.S_Sekkei, read at the time of each call.
    ''' </summary>
    Private Function Dsp_Msg_Gnk(ByVal sw As Integer, _
                                 ByVal Index As Integer) As String

        Dim j As String

        j = ""
        Select Case sw
            Case 0
                '' テキストボックス
                If (Index >= 0 AndAlso Index <= 2) Then
                    j = "有効水結合材比を入力します"
                ElseIf (Index >= 3 AndAlso Index <= 5) Then
                    j = "中性化深さの設計用値のばらつきを考慮した部分係数を入力します"
                ElseIf (Index >= 6 AndAlso Index <= 8) Then
                    j = "環境作用の程度を表す係数を入力します"
                ElseIf (Index >= 9 AndAlso Index <= 11) Then
                    j = "コンクリートの中性化速度係数の予測値の精度に関する安全係数を入力します"
                ElseIf (Index >= 12 AndAlso Index <= 14) Then
                    j = "かぶりの設計値を入力します"
                ElseIf (Index >= 15 AndAlso Index <= 17) Then
                    j = "中性化残りを入力します"
                ElseIf (Index >= 18 AndAlso Index <= 20) Then
                    j = "鉄筋腐食発生限界濃度を入力します"
                ElseIf (Index >= 21 AndAlso Index <= 23) Then
                    j = "表面塩化物イオン濃度を入力します"
                ElseIf (Index >= 24 AndAlso Index <= 26) Then
                    ' A Blgdata.Kihon.S_Sekkei of 0 selects the text quoting 200.0 as the value
                    ' used for 0.0; any other value selects the text quoting 400.0. For example,
                    ' Index 25 with S_Sekkei 1 returns the 400.0 message. Only the message changes
                    ' here.
                    If (Blgdata.Kihon.S_Sekkei = 0) Then
                        j = "コンクリート中の塩化物イオンの移動に及ぼすひび割れの影響を表す定数を入力します．0.0の場合は200.0を設定します"
                    Else
                        j = "コンクリート中の塩化物イオンの移動に及ぼすひび割れの影響を表す定数を入力します．0.0の場合は400.0を設定します"
                    End If
                ElseIf (Index >= 27 AndAlso Index <= 29) Then
                    j = "コンクリートの塩化物イオンに対する拡散係数の特性値を入力します"
                ElseIf (Index >= 30 AndAlso Index <= 32) Then
                    j = "換算係数を入力します"
                ElseIf (Index >= 33 AndAlso Index <= 35) Then
                    j = "コンクリートの拡散係数の予測値の精度に関する安全係数を入力します"
                ElseIf (Index >= 36 AndAlso Index <= 38) Then
                    j = "エポキシ樹脂塗膜の厚さを入力します"
                ElseIf (Index >= 39 AndAlso Index <= 41) Then
                    j = "エポキシ樹脂塗膜内への塩化物イオンの侵入を拡散現象とみなした場合の拡散係数を入力します"
                ElseIf (Index >= 42 AndAlso Index <= 44) Then
                    j = "埋設型枠の厚さを入力します"
                ElseIf (Index >= 45 AndAlso Index <= 47) Then
                    j = "埋設型枠内への塩化物イオンの侵入を拡散現象とみなした場合の拡散係数を入力します"
                ElseIf (Index = 48) Then
                    j = "鋼材位置における塩化物イオン濃度の設計用値のばらつきを考慮した安全係数を入力します"
                ElseIf (Index = 49) Then
                    j = "取扱総貨物量を入力します"
                ElseIf (Index = 50) Then
                    j = "総取扱コンテナ数を入力します"
                ElseIf (Index >= 51 AndAlso Index <= 53) Then
                    j = "水セメント比を入力します"
                ElseIf (Index >= 54 AndAlso Index <= 56) Then
                    j = "かぶりの施工誤差を入力します"
                ElseIf (Index >= 57 AndAlso Index <= 59) Then
                    ' The same flag decides whether the message adds that 0.0 is replaced by 0.3:
                    ' only a nonzero S_Sekkei adds it.
                    If (Blgdata.Kihon.S_Sekkei = 0) Then
                        j = "初期塩化物イオン濃度を入力します"
                    Else
                        j = "初期塩化物イオン濃度を入力します．0.0の場合は0.3を設定します"
                    End If
                ElseIf (Index >= 100 AndAlso Index <= 147) _
                    OrElse (Index >= 200 AndAlso Index <= 247) Then
                    j = "荷重係数を入力します"
                ElseIf (Index >= 148 AndAlso Index <= 159) Then
                    j = "部材係数を入力します"
                ElseIf (Index >= 160 AndAlso Index <= 165) Then
                    j = "材料係数を入力します"
                ElseIf (Index >= 166 AndAlso Index <= 171) _
                        OrElse (Index >= 186 AndAlso Index <= 191) Then
                    j = "構造物係数を入力します"
                ElseIf (Index >= 172 AndAlso Index <= 177) Then
                    j = "許容ひび割れ幅の係数を入力します"
                ElseIf (Index >= 178 AndAlso Index <= 180) Then
                    j = "コンクリートの乾燥収縮及びクリープによるひび割れを考慮するための係数を入力します"
                ElseIf (Index = 181) Then
                    j = "鉄筋応力度増加量の制限値を入力します"
                ElseIf (Index = 182) Then
                    j = "PC鋼材引張応力度の制限値を入力します"
                ElseIf (Index = 183) Then
                    j = "PC鋼材斜め引張応力度の制限値を入力します"
                ElseIf (Index = 184) Then
                    j = "コンクリートの曲げ圧縮応力度の制限係数を入力します"
                ElseIf (Index = 185) Then
                    j = "変動荷重の頻度の影響を考慮する係数を入力します"
                End If
            Case 1
                '' ラジオボタン
                If (Index = 0 OrElse Index = 1) Then
                    j = "かぶりの設定方法を指定します"
                ElseIf (Index = 4 OrElse Index = 5) Then
                    j = "塩化物イオンの拡散係数 Ddの算定方法を指定します"
                ElseIf (Index >= 6 AndAlso Index <= 11) Then
                    j = "使用するコンクリートの種類を指定します"
                ElseIf (Index = 12 OrElse Index = 13) Then
                    j = "コンクリートの塩化物イオンに対する拡散係数の特性値 Dkの算定の指定及び諸元を入力します"
                ElseIf (Index = 14 OrElse Index = 15) Then
                    j = "純かぶりの設定方法を指定します"
                ElseIf (Index = 16 OrElse Index = 17) Then
                    j = "主桁の変動作用の方法を指定します"
                ElseIf (Index = 20 OrElse Index = 21) Then
                    j = "鉄筋径の採用方法を指定します"
                ElseIf (Index = 22 OrElse Index = 23) Then
                    j = "受梁に作用するクレーンの移動方法を指定します"
                ElseIf (Index = 24 OrElse Index = 25) Then
                    j = "主桁に作用するクレーンの移動方法を指定します"
                End If
            Case 3
                '' チェックボックス
                If (Index >= 0 AndAlso Index <= 5) Then
                    j = "塩化物イオン濃度－補修方法を指定します"
                End If
            Case 4
                '' グループボックス
                If (Index = 1 OrElse Index = 2 _
                    OrElse (Index >= 38 AndAlso Index <= 40)) Then
                    j = "構造物係数を入力します"
                ElseIf (Index = 3) Then
                    j = "材料係数を入力します"
                ElseIf (Index = 4) Then
                    j = "部材係数を入力します"
                ElseIf (Index >= 5 AndAlso Index <= 6) Then
                    j = "荷重係数を入力します"
                ElseIf (Index = 8) Then
                    j = "かぶりの設定方法を指定します"
                ElseIf (Index = 9) Then
                    j = "許容ひび割れ幅の係数を入力します"
                ElseIf (Index = 10) Then
                    j = "コンクリートの乾燥収縮及びクリープによるひび割れを考慮するための係数を入力します"
                ElseIf (Index = 11) Then
                    j = "変動荷重の頻度の影響を考慮する係数を入力します"
                ElseIf (Index >= 18 AndAlso Index <= 21) Then
                    j = "塩化物イオン濃度－補修方法を指定します"
                ElseIf (Index >= 22 AndAlso Index <= 25) Then
                    j = "使用するコンクリートを指定します"
                ElseIf (Index = 30) Then
                    j = "鉄筋径の採用方法を指定します"
                ElseIf (Index = 32) Then
                    j = "受梁に作用するクレーンの移動方法を指定します"
                ElseIf (Index = 33) Then
                    j = "主桁に作用するクレーンの移動方法を指定します"
                ElseIf (Index = 36) Then
                    j = "純かぶりの設定方法を指定します"
                ElseIf (Index = 37) Then
                    j = "主桁の変動作用の方法を指定します"
                End If
            Case 5
                '' ボタン
        End Select

        Return (j)
    End Function

End Module
