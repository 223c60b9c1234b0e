Module Include_Pile

    '----------------------------------------------------------------
    '   杭データ  Pile(0..KuiCount(0)).KRow(0..KuiCount(1))
    '   CKui は変更確認用のコピー、PKui は奥行方向の一列分
    '----------------------------------------------------------------
    Public Pile() As Pile_Data
    Public CKui() As Pile_Data
    Public PKui() As Pile_Shgn_Data
    Public sw_Pile_KRow As Integer      '0:杭データなし 1:杭データあり

    '   タブ毎の選択中の杭（1から、-1:未選択）とコンボの文字
    Public kuiNum(4) As Integer         '法線直角方向（KRow）
    Public KuHNum(4) As Integer         '法線平行方向（Pile）
    Public Kui_Mj(4) As String
    Public KuH_Mj(4) As String

    '   杭配置図の列
    Public Das() As Pile_Das_Data
    Public HoTP() As Pile_Pos_Data      '法線直角方向の列（重複は最初の番号）
    Public HoHP() As Pile_Pos_Data      '法線平行方向の列
    Public zkHoTP() As Pile_Pos_Data    '杭毎
    Public zkHoHP() As Pile_Pos_Data

    '   Pile_Shgn_Data の可変個数の配列の上限（土層は1から、他は0から）
    Private Const PILE_MAXN As Integer = 20

    Public Structure Pile_Data
        Dim KRow() As Pile_Shgn_Data
    End Structure

    '------------
    '   腐食
    '------------
    Public Structure Pile_Fsk_Data
        Dim Np As Integer           '設定数
        Dim LvHe() As Double        '位置
        Dim DVal() As Double        '値
        Dim Bosk() As Integer
        Dim LvSW() As Integer       '地表面起点フラグ
        Dim X() As Double           '0:杭頭 8:地表面
        Dim Y() As Double
    End Structure

    '---------------
    '   くい本体
    '---------------
    Public Structure Pile_Kui_Data
        Dim kui() As Integer        '杭種類 0:接合より上 1:下
        Dim Length As Double        '杭全長
        Dim Ume_Len As Double
        Dim Keisya As Double        '傾斜角
        Dim Kuikei As Double        '杭径
        Dim Atsusa() As Double      '肉厚 0:接合より上 1:下
        Dim HenkaPos As Double      '断面変化位置
        Dim Ktlog As Integer        'カタログ値
        Dim m_dEss As Double        '鋼管杭のヤング係数
        Dim m_dEjt As Double        '充填材のヤング係数
        Dim Jtn_N As Integer        '充填材の設定数
        Dim JtnHyoko() As Double
        Dim Jtn_Hnti() As Integer
        Dim sw_JCl As Integer       '杭自重の算定方法
        Dim P_Jiju As Double        '杭自重
        Dim J_Jiju As Double        '充填材自重
        Dim W_Jiju As Double
        Dim Tgtsw As Integer
        Dim Tgt_N As Integer
        Dim Tgt_Hyok() As Double
        Dim Tgt_Kuik() As Double
        Dim Tgt_Atsu() As Double
        Dim Tgt_Tegn() As Double
        Dim Tgt_Kuis() As Integer
        Dim Teigen As Double        '低減率
    End Structure

    '------------
    '   補修
    '------------
    Public Structure Pile_Hky_Data
        Dim H_Jiju As Double        '補強材自重
        Dim sw_Hokyo As Integer     '補修の有無
        Dim Hyoko() As Double       '補修位置 0:上限 1:下限
        Dim Atsu_C As Double        '版厚 コンクリート
        Dim Atsu_S As Double        '版厚 鉄板
        Dim sw_Kei_S As Integer
        Dim KuiKei_S As Double
        Dim m_dEss As Double        '補強材のヤング係数
    End Structure

    '------------
    '   施工
    '------------
    Public Structure Pile_Seko_Data
        Dim p() As Double
        Dim q() As Double
        Dim r() As Double
        Dim s() As Double           '0:中堀工法
    End Structure

    '------------
    '   土層（1..Np）
    '------------
    Public Structure Pile_Doso_Data
        Dim Np As Integer
        Dim Hyoko() As Double       '土層標高
        Dim C0() As Double          '粘着力
        Dim kz() As Double          '粘着勾配
        Dim CKjun() As Double       '粘着力基準高
        Dim SijiSW() As Integer     '地盤の判定
        Dim khCal() As Integer      'Kh値の計算方法
        Dim N0() As Double          'N値
        Dim KH() As Double          '地盤反力係数
        Dim E0() As Double          '弾性係数
    End Structure

    Public Structure Pile_Shgn_Data
        Dim Fsk() As Pile_Fsk_Data      '腐食 0:現況 1:耐用
        Dim Kui As Pile_Kui_Data
        Dim Hky As Pile_Hky_Data
        Dim Seko As Pile_Seko_Data
        Dim Doso As Pile_Doso_Data

        ''' <summary>
        ''' sw = 0 starts fresh (every value cleared); any other value keeps the data already
        ''' there. Either way every array exists afterwards at its full size.
        ''' </summary>
        Sub Set_Pile_Array(sw As Integer)
            If sw = 0 Then
                Fsk = Nothing
                Kui = Nothing
                Hky = Nothing
                Seko = Nothing
                Doso = Nothing
            End If
            ReDim Preserve Fsk(1)
            For i As Integer = 0 To 1
                ReDim Preserve Fsk(i).LvHe(PILE_MAXN)
                ReDim Preserve Fsk(i).DVal(PILE_MAXN)
                ReDim Preserve Fsk(i).Bosk(PILE_MAXN)
                ReDim Preserve Fsk(i).LvSW(PILE_MAXN)
                ReDim Preserve Fsk(i).X(8)
                ReDim Preserve Fsk(i).Y(8)
            Next
            ReDim Preserve Kui.kui(1)
            ReDim Preserve Kui.Atsusa(1)
            ReDim Preserve Kui.JtnHyoko(PILE_MAXN)
            ReDim Preserve Kui.Jtn_Hnti(PILE_MAXN)
            ReDim Preserve Kui.Tgt_Hyok(PILE_MAXN)
            ReDim Preserve Kui.Tgt_Kuik(PILE_MAXN)
            ReDim Preserve Kui.Tgt_Atsu(PILE_MAXN)
            ReDim Preserve Kui.Tgt_Tegn(PILE_MAXN)
            ReDim Preserve Kui.Tgt_Kuis(PILE_MAXN)
            ReDim Preserve Hky.Hyoko(1)
            ReDim Preserve Seko.p(2)
            ReDim Preserve Seko.q(4)
            ReDim Preserve Seko.r(1)
            ReDim Preserve Seko.s(0)
            ReDim Preserve Doso.Hyoko(PILE_MAXN)
            ReDim Preserve Doso.C0(PILE_MAXN)
            ReDim Preserve Doso.kz(PILE_MAXN)
            ReDim Preserve Doso.CKjun(PILE_MAXN)
            ReDim Preserve Doso.SijiSW(PILE_MAXN)
            ReDim Preserve Doso.khCal(PILE_MAXN)
            ReDim Preserve Doso.N0(PILE_MAXN)
            ReDim Preserve Doso.KH(PILE_MAXN)
            ReDim Preserve Doso.E0(PILE_MAXN)
        End Sub

        ''' <summary>
        ''' くい本体: scalars assigned, arrays cloned.
        ''' </summary>
        Sub Copy_Pile_KuiData(mPil As Pile_Shgn_Data)
            Kui = mPil.Kui
            Kui.kui = mPil.Kui.kui.Clone
            Kui.Atsusa = mPil.Kui.Atsusa.Clone
            Kui.JtnHyoko = mPil.Kui.JtnHyoko.Clone
            Kui.Jtn_Hnti = mPil.Kui.Jtn_Hnti.Clone
            Kui.Tgt_Hyok = mPil.Kui.Tgt_Hyok.Clone
            Kui.Tgt_Kuik = mPil.Kui.Tgt_Kuik.Clone
            Kui.Tgt_Atsu = mPil.Kui.Tgt_Atsu.Clone
            Kui.Tgt_Tegn = mPil.Kui.Tgt_Tegn.Clone
            Kui.Tgt_Kuis = mPil.Kui.Tgt_Kuis.Clone
        End Sub

        ''' <summary>
        ''' 施工: Include_Copy.Copy_Pile_SekData on a copy of this entry (Me cannot be passed
        ''' ByRef from a structure), whose Seko is then taken back.
        ''' </summary>
        Sub Copy_Pile_SekData(mPil As Pile_Shgn_Data)
            Dim sPil As Pile_Shgn_Data = Me
            Include_Copy.Copy_Pile_SekData(mPil, sPil)
            Seko = sPil.Seko
        End Sub

        ''' <summary>
        ''' 土層: Include_Copy.Copy_Pile_DsoData, taken back the same way.
        ''' </summary>
        Sub Copy_Pile_DsoData(mPil As Pile_Shgn_Data)
            Dim sPil As Pile_Shgn_Data = Me
            Include_Copy.Copy_Pile_DsoData(mPil, sPil)
            Doso = sPil.Doso
        End Sub
    End Structure

    '---------------------------------------------
    '   杭配置図: 同じ位置の杭 PNr(1..Num)
    '---------------------------------------------
    Public Structure Pile_Das_Data
        Dim Num As Integer          'その列の本数
        Dim Pos As Double           '位置
        Dim PNr() As Integer        '列の配置番号
        Sub Init()
            Num = 0
            Pos = 0.0#
            ReDim PNr(Kui_P(1))
        End Sub
    End Structure

    Public Structure Pile_Pos_Data
        Dim Num As Integer          '杭番号
        Dim Jufuku As Integer       '並列の本数－１
    End Structure

End Module
