''' <summary>
''' Copies pile, structure and calculation-condition data from one data set to another, one field at
''' a time. Copy_KuiData sizes the shared CKui grid from Blgdata.Kihon.KuiCount. It then fills each
''' cell from the matching Pile cell through the Fsk, Hky, Seko and Doso helpers and the cell's own
''' Copy_Pile_KuiData. Copy_Blgdata copies a whole Sanbashi_Data by calling the section copiers in a
''' fixed order, and runs Chk_Blg.Set_PC_Init_Hr between the KuiSun and Jobuko sections. Arrays are
''' copied with Clone, which makes a new top-level array, and scalars are assigned; many writes go
''' into target arrays that are never resized, so the target must already have the source's shape.
''' </summary>
Module Include_Copy

    '-------------------------
    '   くいデータのコピー
    '-------------------------
    Public Sub Copy_KuiData()
        Dim i, j As Integer

        '---------------
        '   配列確保
        '---------------
        ReDim Preserve CKui(Blgdata.Kihon.KuiCount(0))
        For i = 1 To Blgdata.Kihon.KuiCount(0)
            ' Each used row is resized to KuiCount(1) with Preserve, so cells already present keep
            ' their contents until the second pass writes over them.
            ReDim Preserve CKui(i).KRow(Blgdata.Kihon.KuiCount(1))
            For j = 1 To Blgdata.Kihon.KuiCount(1)
                ' Set_Pile_Array(0) runs on every cell in its own pass, so every cell has been
                ' through it before any data is copied in.
                CKui(i).KRow(j).Set_Pile_Array(0)

            Next j
        Next i

        '-----------------
        '   くいデータ
        '-----------------
        For i = 1 To Blgdata.Kihon.KuiCount(0)
            ' Reads Pile(i).KRow(j) over the same bounds, so Pile must hold at least KuiCount(0)
            ' rows of KuiCount(1) cells, or an IndexOutOfRangeException is thrown partway through
            ' the copy.
            For j = 1 To Blgdata.Kihon.KuiCount(1)
                '-----------
                '   符号
                '-----------
                Copy_Pile_FskData(Pile(i).KRow(j), CKui(i).KRow(j))

                '---------------
                '   くい本体
                '---------------
                CKui(i).KRow(j).Copy_Pile_KuiData(Pile(i).KRow(j))

                '------------
                '   方向
                '------------
                Copy_Pile_HkyData(Pile(i).KRow(j), CKui(i).KRow(j))

                '------------
                '   施工
                '------------
                Copy_Pile_SekData(Pile(i).KRow(j), CKui(i).KRow(j))

                '--------------
                '   杭種別
                '--------------
                Copy_Pile_DsoData(Pile(i).KRow(j), CKui(i).KRow(j))

            Next j
        Next i

    End Sub

    '------------------
    '   符号データ
    '------------------
    Private Sub Copy_Pile_FskData(ByVal mPil As Pile_Shgn_Data, ByRef sPil As Pile_Shgn_Data)

        ' Fsk holds two entries, 0 and 1, and both are copied. sPil is ByRef so that, if
        ' Pile_Shgn_Data is a structure, the writes reach the caller's CKui element rather than a
        ' local copy.
        For i As Integer = 0 To 1
            '-------------------------
            '   くい本数、くい番号
            '-------------------------
            sPil.Fsk(i).Np = mPil.Fsk(i).Np
            sPil.Fsk(i).Np = mPil.Fsk(i).Np

            '--------------
            '   荷重係数
            '--------------
            sPil.Fsk(i).Bosk = mPil.Fsk(i).Bosk.Clone
            ' Bosk and the three arrays here are cloned, so the target owns separate top-level
            ' arrays. Clone on a Nothing source array throws NullReferenceException.
            sPil.Fsk(i).DVal = mPil.Fsk(i).DVal.Clone  '値
            sPil.Fsk(i).LvHe = mPil.Fsk(i).LvHe.Clone  '水平力の値
            sPil.Fsk(i).LvSW = mPil.Fsk(i).LvSW.Clone  '有無
        Next

    End Sub

    '------------
    '   方向
    '------------
    Private Sub Copy_Pile_HkyData(ByVal mPil As Pile_Shgn_Data, ByRef sPil As Pile_Shgn_Data)

        '------------
        '   打設方向
        '------------
        sPil.Hky.sw_Hokyo = mPil.Hky.sw_Hokyo

        '------------
        '   表向き
        '------------
        sPil.Hky.Hyoko = mPil.Hky.Hyoko.Clone

        '--------------
        '   厚さ（master）
        '--------------
        sPil.Hky.Atsu_C = mPil.Hky.Atsu_C
        sPil.Hky.Atsu_S = mPil.Hky.Atsu_S
        sPil.Hky.m_dEss = mPil.Hky.m_dEss

    End Sub

    '------------
    '   施工
    '------------
    Public Sub Copy_Pile_SekData(ByVal mPil As Pile_Shgn_Data, ByRef sPil As Pile_Shgn_Data)

        ' p, q, r and s are arrays and are cloned, so later edits to the source's construction data
        ' leave the copy unchanged.
        sPil.Seko.p = mPil.Seko.p.Clone
        sPil.Seko.q = mPil.Seko.q.Clone
        sPil.Seko.r = mPil.Seko.r.Clone
        sPil.Seko.s = mPil.Seko.s.Clone

    End Sub

    '--------------
    '   杭形式選定
    '--------------
    Public Sub Copy_Pile_DsoData(ByVal mPil As Pile_Shgn_Data, ByRef sPil As Pile_Shgn_Data)

        ' Np is assigned directly and every other Doso field is cloned. Each source array must
        ' exist: a Nothing one throws at its Clone and leaves the fields before it already
        ' written.
        sPil.Doso.Np = mPil.Doso.Np
        sPil.Doso.Hyoko = mPil.Doso.Hyoko.Clone
        sPil.Doso.C0 = mPil.Doso.C0.Clone
        sPil.Doso.CKjun = mPil.Doso.CKjun.Clone
        sPil.Doso.kz = mPil.Doso.kz.Clone
        sPil.Doso.SijiSW = mPil.Doso.SijiSW.Clone
        sPil.Doso.khCal = mPil.Doso.khCal.Clone
        sPil.Doso.N0 = mPil.Doso.N0.Clone
        sPil.Doso.KH = mPil.Doso.KH.Clone
        sPil.Doso.E0 = mPil.Doso.E0.Clone

    End Sub

    '----------------------
    '   物件データのコピー
    '----------------------
    Public Sub Copy_Blgdata(ByVal mBlg As Sanbashi_Data, ByRef sBlg As Sanbashi_Data)
        ' Sections are copied in a fixed sequence. If any step throws, sBlg is left partly
        ' updated, with the earlier sections already replaced.
        sBlg.Num = mBlg.Num.Clone
        Copy_Kihon(mBlg.Kihon, sBlg.Kihon)  '基本データ
        Copy_KuiSun(mBlg.KuiSun, sBlg.KuiSun)  'アースオーガー杭選定床付中心砂山長－掘進長

        ' Acts on the module-level Chk_Blg, not on sBlg. It runs after Kihon and KuiSun are copied
        ' and before any Jobuko data is copied.
        Chk_Blg.Set_PC_Init_Hr()  'PC構台の初期化
        ' Copy_Uke and Copy_Syk both work on Jobuko but cover different parts. Copy_Uke handles
        ' RC(0), the Ukehari layout and the strength values; Copy_Syk handles RC(1), the Horo data
        ' and PStress.
        Copy_Uke(mBlg.Jobuko, sBlg.Jobuko, mBlg, sBlg)  '杭選定

        ' Copy_Syk starts with Copy_Hro, which reads the globals HoroNumber and HoroCstmNm, so
        ' those must be set before Copy_Blgdata is called.
        Copy_Syk(mBlg.Jobuko, sBlg.Jobuko, mBlg, sBlg)  '使用部材

        ' Passes Kihon a second time, because Copy_Doso copies Bunbo and alf, which Copy_Kihon
        ' leaves alone.
        Copy_Doso(mBlg.Kihon, sBlg.Kihon)  '動荷重選定
        ' Copy_GPow also writes sBlg.TK, DUk and DSk, so it needs the full records as well as GPw.
        Copy_GPow(mBlg.GPw, sBlg.GPw, mBlg, sBlg)  '外力

        Copy_CalJkn(mBlg.Cal, sBlg.Cal)  '計算条件

        Copy_KMWS(mBlg, sBlg)  'KMW配置

        Copy_Ekn(mBlg.Ekn, sBlg.Ekn)  '影響線
        Copy_Gnk(mBlg.Gnk, sBlg.Gnk)  '玄能

        Copy_sw_cpy_FLG(mBlg, sBlg)  'データコピーフラグ
    End Sub

    '-----------
    '   基本
    '-----------
    Public Sub Copy_Kihon(ByVal mKhn As KihonData, ByRef sKhn As KihonData)
        ' Scalar and string fields are assigned directly. .NET strings are immutable, so a later
        ' edit to one record replaces its string and does not change the other's.
        sKhn.G_Name = mKhn.G_Name        '現場名
        sKhn.UkehariPos = mKhn.UkehariPos  '受梁の位置
        sKhn.S_Sekkei = mKhn.S_Sekkei      '設計断面
        '--------------------
        '   構台寸法データ
        '--------------------
        sKhn.B_Length = mKhn.B_Length    '奥行長さ
        sKhn.B_Width = mKhn.B_Width   '奥行本数
        sKhn.Jobu_Up = mKhn.Jobu_Up    '上流側梁
        sKhn.Jobu_Dw = mKhn.Jobu_Dw    '下流側梁
        sKhn.W_Width = mKhn.W_Width   '歩廊幅
        sKhn.F_Suishin = mKhn.F_Suishin '床付面積（前申請）
        sKhn.B_Suishin = mKhn.B_Suishin '床付面積（後申請）

        sKhn.KobaiPos = mKhn.KobaiPos.Clone  '小梁（偏心、間隔)
        ' KuiCount(0) and KuiCount(1) are the row and column counts that Copy_KuiData uses to size
        ' CKui when it reads them from Blgdata.
        sKhn.KuiCount = mKhn.KuiCount.Clone  'くいデータ(くい本数)
        ' T_Kui and Y_Kui end up as clones of the source, so their length follows the source: a
        ' source with 5 entries gives bounds 0..4. Reading Length on a Nothing source array throws
        ' NullReferenceException.
        ReDim sKhn.T_Kui(mKhn.T_Kui.Length - 1)  '土留長さ
        sKhn.T_Kui = mKhn.T_Kui.Clone  'くいデータ
        ReDim sKhn.Y_Kui(mKhn.Y_Kui.Length - 1)  'やらず長さ
        sKhn.Y_Kui = mKhn.Y_Kui.Clone  'くいデータ
        sKhn.S_Hoko = mKhn.S_Hoko.Clone    '杭種の選定方向
        sKhn.Jishin = mKhn.Jishin.Clone    '地震時割増し
        sKhn.W_JA = mKhn.W_JA.Clone     '工種

        '----------------------------
        '   鋼材種別による設計基準強度
        '----------------------------
        sKhn.HoH = mKhn.HoH             '鋼材種別（矢板）
        sKhn.HoH_Moji = mKhn.HoH_Moji   '鋼材種別（矢板）（文字）
        sKhn.HoT = mKhn.HoT             '鋼材種別（鋼管杭）
        sKhn.HoT_Moji = mKhn.HoT_Moji   '鋼材種別（鋼管杭）（文字）

        sKhn.Fck_u = mKhn.Fck_u
        sKhn.Fck_s = mKhn.Fck_s
        sKhn.Fck_y = mKhn.Fck_y

        sKhn.UDanse = mKhn.UDanse
        sKhn.HDanse = mKhn.HDanse
        sKhn.KDanse = mKhn.KDanse
        sKhn.YDanse = mKhn.YDanse

        sKhn.Ess = mKhn.Ess

        sKhn.Fyk = mKhn.Fyk
        sKhn.Fuk = mKhn.Fuk

        sKhn.Ddmax = mKhn.Ddmax
        sKhn.Esps = mKhn.Esps
        sKhn.Espy = mKhn.Espy
    End Sub

    '-------------------------------------------------------
    '   アースオーガー杭選定床付中心砂山長－掘進長　データ
    '-------------------------------------------------------
    Public Sub Copy_KuiSun(ByVal mKsn As KuiSunpo, ByRef sKsn As KuiSunpo)

        sKsn.KuiTob = mKsn.KuiTob
        sKsn.KuiUme = mKsn.KuiUme
        sKsn.KuiHky = mKsn.KuiHky
        sKsn.Taiyo_Nensu = mKsn.Taiyo_Nensu.Clone
        sKsn.Denki_Nensu = mKsn.Denki_Nensu.Clone
        sKsn.Denki_Ritsu = mKsn.Denki_Ritsu.Clone

    End Sub

    '--------------------
    '   杭選定の部材データ
    '--------------------
    Public Sub Copy_Uke(ByVal mSelnovo As JobukoData, ByRef sSelnovo As JobukoData, ByVal mBlg As Sanbashi_Data, ByRef sBlg As Sanbashi_Data)

        '------------------
        '   PC構台の幅止め
        '------------------
        sSelnovo.PC.sw_Uke = mSelnovo.PC.sw_Uke '有無

        '-----------------------
        '   PC構台の幅止め配置
        '-----------------------
        sSelnovo.PC.Hr.np = mSelnovo.PC.Hr.np '幅止め本数
        ' np is a plain count, while L and H are cloned arrays. Nothing here ties the length of L
        ' or H to np, so each follows the source's own length.
        sSelnovo.PC.Hr.L = mSelnovo.PC.Hr.L.Clone   '長さ
        sSelnovo.PC.Hr.H = mSelnovo.PC.Hr.H.Clone   '高さ

        '----------------------
        '   PC構台の受け梁配置
        '----------------------
        sSelnovo.PC.Ukehari.a = mSelnovo.PC.Ukehari.a.Clone   '下部工A、B
        ' Np is copied before the ReDim because Dn is sized from the target's Np.
        sSelnovo.PC.Ukehari.Np = mSelnovo.PC.Ukehari.Np '受梁本数
        ' Dn gets Np+1 slots, but only 1..Np are filled. With Np = 3, Dn(0..3) exists and Dn(1..3)
        ' are copied, leaving Dn(0) at its default.
        ReDim sSelnovo.PC.Ukehari.Dn(sSelnovo.PC.Ukehari.Np)  '段数
        For i As Integer = 1 To sSelnovo.PC.Ukehari.Np  '段数×2

            ' SKj is given bounds 0..2 and then replaced by the source clone, so its final length
            ' follows mSelnovo.
            ReDim sSelnovo.PC.Ukehari.Dn(i).SKj(2)
            sSelnovo.PC.Ukehari.Dn(i).a = mSelnovo.PC.Ukehari.Dn(i).a  '補正値
            sSelnovo.PC.Ukehari.Dn(i).b = mSelnovo.PC.Ukehari.Dn(i).b  '補正値
            sSelnovo.PC.Ukehari.Dn(i).SKj = mSelnovo.PC.Ukehari.Dn(i).SKj.Clone

        Next i
        sSelnovo.PC.UkeDan = mSelnovo.PC.UkeDan  '標準段数
        sSelnovo.PC.U_Gnma = mSelnovo.PC.U_Gnma  'PC構台の受け梁配置PC構台の幅止め

        sSelnovo.PC.Ukehari.tsw = mSelnovo.PC.Ukehari.tsw.Clone  '梁板区分
        sSelnovo.PC.Ukehari.d = mSelnovo.PC.Ukehari.d.Clone
        sSelnovo.PC.Ukehari.e = mSelnovo.PC.Ukehari.e.Clone
        sSelnovo.PC.sw_UkeHri = mSelnovo.PC.sw_UkeHri.Clone 'PCC梁

        '-------------------------
        '   PC構台の受梁上部ジベル
        '-------------------------
        If mSelnovo.PC.PJhh.Length > 0 Then
            ' Copied only when the source has elements, so an empty source leaves the target's
            ' PJhh as it was. A Nothing source throws on Length.
            ReDim sSelnovo.PC.PJhh(mSelnovo.PC.PJhh.Length - 1)
            sSelnovo.PC.PJhh = mSelnovo.PC.PJhh.Clone
        End If

        '-------------------------
        '   PC構台の受梁下部ジベル
        '-------------------------
        If mSelnovo.PC.PJht.Length > 0 Then
            ' Same rule as PJhh: an empty source leaves the target's PJht unchanged.
            ReDim sSelnovo.PC.PJht(mSelnovo.PC.PJht.Length - 1)
            sSelnovo.PC.PJht = mSelnovo.PC.PJht.Clone
        End If

        '------------------------
        '   PC構台の バッチング
        '------------------------
        For j As Integer = 0 To 0
            ' Only RC(0) is handled here, and only when its np array exists; otherwise the
            ' target's RC(0) is left as it was.
            If Not IsNothing(mSelnovo.PC.RC(j).np) Then
                sSelnovo.PC.RC(j).np = mSelnovo.PC.RC(j).np.Clone
                sSelnovo.PC.RC(j).sw_TKK = mSelnovo.PC.RC(j).sw_TKK
                ' The count comes from np(2) of the array just cloned, so np(2) = 4 copies
                ' Hr(0..3). Hr is not resized, so the source and target Hr arrays must each
                ' already hold that many entries.
                For i As Integer = 0 To sSelnovo.PC.RC(j).np(2) - 1

                    sSelnovo.PC.RC(j).Hr(i).TKDan = mSelnovo.PC.RC(j).Hr(i).TKDan.Clone
                    sSelnovo.PC.RC(j).Hr(i).TKDN = mSelnovo.PC.RC(j).Hr(i).TKDN.Clone
                    sSelnovo.PC.RC(j).Hr(i).TKKN = mSelnovo.PC.RC(j).Hr(i).TKKN.Clone

                    sSelnovo.PC.RC(j).Hr(i).jkBh = mSelnovo.PC.RC(j).Hr(i).jkBh.Clone
                    sSelnovo.PC.RC(j).Hr(i).ykBh = mSelnovo.PC.RC(j).Hr(i).ykBh.Clone
                    sSelnovo.PC.RC(j).Hr(i).jkTK = mSelnovo.PC.RC(j).Hr(i).jkTK.Clone
                    sSelnovo.PC.RC(j).Hr(i).HKsm = mSelnovo.PC.RC(j).Hr(i).HKsm.Clone
                    sSelnovo.PC.RC(j).Hr(i).HKss = mSelnovo.PC.RC(j).Hr(i).HKss.Clone

                    ' HTK(0) and HTK(1) are copied field by field rather than cloned, so the
                    ' target keeps its own HTK array.
                    For k As Integer = 0 To 1
                        sSelnovo.PC.RC(j).Hr(i).HTK(k).TKei = mSelnovo.PC.RC(j).Hr(i).HTK(k).TKei
                        sSelnovo.PC.RC(j).Hr(i).HTK(k).Pich = mSelnovo.PC.RC(j).Hr(i).HTK(k).Pich
                        sSelnovo.PC.RC(j).Hr(i).HTK(k).Angl = mSelnovo.PC.RC(j).Hr(i).HTK(k).Angl
                        sSelnovo.PC.RC(j).Hr(i).HTK(k).Cple = mSelnovo.PC.RC(j).Hr(i).HTK(k).Cple
                    Next
                Next

            End If
        Next

        '------------
        '   鋼材強度
        '------------
        sSelnovo.PC.HosoAtsu = mSelnovo.PC.HosoAtsu  '厚さ

        '---------------
        '   鋼材強度
        '---------------
        sSelnovo.PC.Hoso_Gnma = mSelnovo.PC.Hoso_Gnma  '応答変位法のばね定数の補正係数
        sSelnovo.PC.T_Gnma = mSelnovo.PC.T_Gnma    '丁番の曲げ剛性を落とす補正係数
        sSelnovo.PC.CS_Gnma = mSelnovo.PC.CS_Gnma  '緩んだ場合の　鋼桁の連結によるばね定数の補正係数
        sSelnovo.PC.CS_b = mSelnovo.PC.CS_b
        sSelnovo.PC.CS_h = mSelnovo.PC.CS_h

        ' Tifuku, CS_sw and CS_Ps are written element by element into existing target arrays.
        ' Tifuku must have at least 2 entries, and CS_sw and CS_Ps at least 4.
        For i As Integer = 0 To 1
            sSelnovo.PC.Tifuku(i).Haba_d = mSelnovo.PC.Tifuku(i).Haba_d  '梁上面
            sSelnovo.PC.Tifuku(i).Haba_u = mSelnovo.PC.Tifuku(i).Haba_u  '梁下面
            sSelnovo.PC.Tifuku(i).Pattern = mSelnovo.PC.Tifuku(i).Pattern  '組み合わせパターン
        Next

        For i As Integer = 0 To 3  '添数　0:仮設時　1:前施工時　2:杭打ち時　3:後施工時
            sSelnovo.PC.CS_sw(i) = mSelnovo.PC.CS_sw(i)       '緩み有無
            sSelnovo.PC.CS_Ps(i) = mSelnovo.PC.CS_Ps(i)       '圧縮を見る力
        Next

    End Sub

    '------------------
    '   使用部材データ
    '------------------
    Public Sub Copy_Syk(ByVal mSelnovo As JobukoData, ByRef sSelnovo As JobukoData, ByVal mBlg As Sanbashi_Data, ByRef sBlg As Sanbashi_Data)

        '-------------------------
        '   使用部材データ（覚書）
        '-------------------------
        Copy_Hro(mSelnovo, sSelnovo, mBlg, sBlg)

        '------------------
        '   豆物本数
        '------------------
        sSelnovo.PC.HoroCnt = mSelnovo.PC.HoroCnt

        '------------------
        '   幅止め数
        '------------------
        sSelnovo.PC.WM_Hba = mSelnovo.PC.WM_Hba

        '------------------
        '   桟の材質
        '------------------
        sSelnovo.PC.H_Gnma = mSelnovo.PC.H_Gnma   '幅止めの補正係数
        sSelnovo.PC.K_Gnma = mSelnovo.PC.K_Gnma   '桁の補正係数
        sSelnovo.PC.HTK.TKei = mSelnovo.PC.HTK.TKei '形状
        sSelnovo.PC.HTK.Pich = mSelnovo.PC.HTK.Pich '幅止め間隔
        sSelnovo.PC.HTK.Angl = mSelnovo.PC.HTK.Angl '入射角
        sSelnovo.PC.HTK.Cple = mSelnovo.PC.HTK.Cple '台座幅止め縦方向

        '-----------------------------
        '   Add     1994/12/13
        '   桟座標（幅止め・台座関連）
        '-----------------------------
        ReDim sBlg.Horo(mBlg.HNum)
        ' Horo is sized from mBlg.HNum and filled 1..HNum. With HNum = 2, Horo(0..2) exists and
        ' Horo(1) and Horo(2) are copied. p1, p2 and Ny are assigned, while L, P and Q are cloned.
        For np As Integer = 1 To mBlg.HNum
            sBlg.Horo(np).p1 = mBlg.Horo(np).p1
            sBlg.Horo(np).p2 = mBlg.Horo(np).p2
            sBlg.Horo(np).Ny = mBlg.Horo(np).Ny
            sBlg.Horo(np).L = mBlg.Horo(np).L.Clone
            sBlg.Horo(np).P = mBlg.Horo(np).P.Clone
            sBlg.Horo(np).Q = mBlg.Horo(np).Q.Clone
        Next

        '--------------------------
        '   厚さ
        '   Add 1994/12/13
        '--------------------------
        For np As Integer = 0 To sSelnovo.PC.Rin.Length - 1
            ' The loop bound is the target's Rin length, so the source Rin must be at least as
            ' long or an IndexOutOfRangeException is thrown.
            sSelnovo.PC.Rin(np).Sykt = mSelnovo.PC.Rin(np).Sykt
            sSelnovo.PC.Rin(np).KTkn = mSelnovo.PC.Rin(np).KTkn
            sSelnovo.PC.Rin(np).Hoso = mSelnovo.PC.Rin(np).Hoso
            sSelnovo.PC.Rin(np).Tfk1 = mSelnovo.PC.Rin(np).Tfk1
            sSelnovo.PC.Rin(np).Tfk2 = mSelnovo.PC.Rin(np).Tfk2
            sSelnovo.PC.Rin(np).CSt1 = mSelnovo.PC.Rin(np).CSt1
            sSelnovo.PC.Rin(np).CSt2 = mSelnovo.PC.Rin(np).CSt2
        Next

        '------------------------
        '   PC構台の　バッチング
        '   Add     1994/12/13
        '   その２
        '------------------------
        For j As Integer = 1 To 1
            ' Handles RC(1), the counterpart of the RC(0) block in Copy_Uke. Here the count comes
            ' from np(0), only HTK(0) is copied, and PCkz is cloned as well.
            If Not IsNothing(mSelnovo.PC.RC(j).np) Then
                sSelnovo.PC.RC(j).np = mSelnovo.PC.RC(j).np.Clone
                sSelnovo.PC.RC(j).sw_TKK = mSelnovo.PC.RC(j).sw_TKK
                For i As Integer = 0 To sSelnovo.PC.RC(j).np(0) - 1
                    sSelnovo.PC.RC(j).Hr(i).TKDan = mSelnovo.PC.RC(j).Hr(i).TKDan.Clone
                    sSelnovo.PC.RC(j).Hr(i).TKDN = mSelnovo.PC.RC(j).Hr(i).TKDN.Clone
                    sSelnovo.PC.RC(j).Hr(i).TKKN = mSelnovo.PC.RC(j).Hr(i).TKKN.Clone

                    sSelnovo.PC.RC(j).Hr(i).jkBh = mSelnovo.PC.RC(j).Hr(i).jkBh.Clone
                    sSelnovo.PC.RC(j).Hr(i).ykBh = mSelnovo.PC.RC(j).Hr(i).ykBh.Clone
                    sSelnovo.PC.RC(j).Hr(i).jkTK = mSelnovo.PC.RC(j).Hr(i).jkTK.Clone
                    sSelnovo.PC.RC(j).Hr(i).HKsm = mSelnovo.PC.RC(j).Hr(i).HKsm.Clone
                    sSelnovo.PC.RC(j).Hr(i).HKss = mSelnovo.PC.RC(j).Hr(i).HKss.Clone

                    For k As Integer = 0 To 0
                        sSelnovo.PC.RC(j).Hr(i).HTK(k).TKei = mSelnovo.PC.RC(j).Hr(i).HTK(k).TKei
                        sSelnovo.PC.RC(j).Hr(i).HTK(k).Pich = mSelnovo.PC.RC(j).Hr(i).HTK(k).Pich
                        sSelnovo.PC.RC(j).Hr(i).HTK(k).Angl = mSelnovo.PC.RC(j).Hr(i).HTK(k).Angl
                        sSelnovo.PC.RC(j).Hr(i).HTK(k).Cple = mSelnovo.PC.RC(j).Hr(i).HTK(k).Cple
                    Next
                    sSelnovo.PC.RC(j).Hr(i).PCkz = mSelnovo.PC.RC(j).Hr(i).PCkz.Clone
                Next

            End If
        Next

        ' PCBnd is resized and then replaced by the source clone, so its length follows the
        ' source.
        ReDim sSelnovo.PC.PCBnd(mSelnovo.PC.PCBnd.Length - 1)
        sSelnovo.PC.PCBnd = mSelnovo.PC.PCBnd.Clone

        '--------------------------
        '   Master条件(鋼材)　設計
        '   Add     1994/12/13
        '   パート２
        '--------------------------
        For i As Integer = 0 To 1

            sSelnovo.PC.YkoKeta.B0 = mSelnovo.PC.YkoKeta.B0.Clone
            sSelnovo.PC.YkoKeta.B1 = mSelnovo.PC.YkoKeta.B1.Clone
            sSelnovo.PC.YkoKeta.H0 = mSelnovo.PC.YkoKeta.H0.Clone
            sSelnovo.PC.YkoKeta.H1 = mSelnovo.PC.YkoKeta.H1.Clone
            sSelnovo.PC.YkoKeta.H2 = mSelnovo.PC.YkoKeta.H2.Clone
            sSelnovo.PC.YkoKeta.H3 = mSelnovo.PC.YkoKeta.H3.Clone

            sSelnovo.PC.PStress.T_Kei = mSelnovo.PC.PStress.T_Kei.Clone
            sSelnovo.PC.PStress.K_Kei = mSelnovo.PC.PStress.K_Kei.Clone
            sSelnovo.PC.PStress.K_Apk = mSelnovo.PC.PStress.K_Apk.Clone
            sSelnovo.PC.PStress.HHons = mSelnovo.PC.PStress.HHons.Clone
            sSelnovo.PC.PStress.KOryk = mSelnovo.PC.PStress.KOryk.Clone
            sSelnovo.PC.PStress.InKyd = mSelnovo.PC.PStress.InKyd.Clone
            sSelnovo.PC.PStress.SKOyk = mSelnovo.PC.PStress.SKOyk.Clone
            sSelnovo.PC.PStress.S_Oyk = mSelnovo.PC.PStress.S_Oyk.Clone
            sSelnovo.PC.PStress.S_Kyd = mSelnovo.PC.PStress.S_Kyd.Clone
            sSelnovo.PC.PStress.R_Rls = mSelnovo.PC.PStress.R_Rls.Clone
            sSelnovo.PC.PStress.R_KEc = mSelnovo.PC.PStress.R_KEc.Clone
            sSelnovo.PC.PStress.R_Crp = mSelnovo.PC.PStress.R_Crp.Clone
            sSelnovo.PC.PStress.R_Eps = mSelnovo.PC.PStress.R_Eps.Clone
        Next i

        ' From here the PStress, YkoKeta and PC values are scalars assigned directly, except
        ' ykTks, which is cloned.
        sSelnovo.PC.PStress.sw_K_Apk = mSelnovo.PC.PStress.sw_K_Apk
        sSelnovo.PC.PStress.ykTks = mSelnovo.PC.PStress.ykTks.Clone

        sSelnovo.PC.PStress.D_Nsu = mSelnovo.PC.PStress.D_Nsu  '係数
        sSelnovo.PC.PStress.P_Rls = mSelnovo.PC.PStress.P_Rls  'ピッチ
        sSelnovo.PC.PStress.P_KEc = mSelnovo.PC.PStress.P_KEc  '弾性係数
        sSelnovo.PC.PStress.K_Rls = mSelnovo.PC.PStress.K_Rls  'λ
        sSelnovo.PC.PStress.PC_Mk = mSelnovo.PC.PStress.PC_Mk  'PCﾝｸﾘｰﾄ
        sSelnovo.PC.PStress.PC_IK = mSelnovo.PC.PStress.PC_IK  '楕円体
        sSelnovo.PC.PStress.T_SET = mSelnovo.PC.PStress.T_SET  '施工精度
        sSelnovo.PC.PStress.swMss = mSelnovo.PC.PStress.swMss

        sSelnovo.PC.PStress.T_Mss = mSelnovo.PC.PStress.T_Mss

        sSelnovo.PC.PStress.Z_Crp = mSelnovo.PC.PStress.Z_Crp  'クリープ比
        sSelnovo.PC.PStress.Z_Eps = mSelnovo.PC.PStress.Z_Eps  'ｴｯｼｭ

        sSelnovo.PC.Alph_p = mSelnovo.PC.Alph_p
        sSelnovo.PC.Beta_p = mSelnovo.PC.Beta_p

        sSelnovo.PC.PStress.YkkTnb = mSelnovo.PC.PStress.YkkTnb
        sSelnovo.PC.YkoKeta.sw_Ktkn = mSelnovo.PC.YkoKeta.sw_Ktkn
    End Sub


    '------------
    '   幅止め
    '------------
    Public Sub Copy_Hro(ByVal mSelnovo As JobukoData, ByRef sSelnovo As JobukoData, ByVal mBlg As Sanbashi_Data, ByRef sBlg As Sanbashi_Data)

        ' ChkHoroNumber, a module-level value, is the number of Horo entries copied. With
        ' HoroNumber = 5 and HoroCstmNm = 2 it is 7, so entries 0..6 are copied.
        ChkHoroNumber = HoroNumber + HoroCstmNm

        sBlg.HoroNum = mBlg.HoroNum
        ' This resizes Chk_Blg's Horo array, while the loop writes to sSelnovo.PC.Horo. So
        ' sSelnovo.PC.Horo and mSelnovo.PC.Horo must each already hold at least ChkHoroNumber entries.
        ReDim Chk_Blg.Jobuko.PC.Horo(ChkHoroNumber)
        For i As Integer = 0 To ChkHoroNumber - 1
            ' Init(1) is called on each target entry before any of its fields are set.
            sSelnovo.PC.Horo(i).Init(1)

            sSelnovo.PC.Horo(i).Name = mSelnovo.PC.Horo(i).Name
            sSelnovo.PC.Horo(i).Np = mSelnovo.PC.Horo(i).Np
            ' PCK is rebuilt with Np entries. Np = 0 gives ReDim(-1), an empty array, and the
            ' inner loop does not run.
            ReDim sSelnovo.PC.Horo(i).PCK(sSelnovo.PC.Horo(i).Np - 1)
            For j As Integer = 0 To sSelnovo.PC.Horo(i).Np - 1
                sSelnovo.PC.Horo(i).PCK(j).X = mSelnovo.PC.Horo(i).PCK(j).X
                sSelnovo.PC.Horo(i).PCK(j).Y = mSelnovo.PC.Horo(i).PCK(j).Y
                sSelnovo.PC.Horo(i).PCK(j).Kei = mSelnovo.PC.Horo(i).PCK(j).Kei
            Next

            ' The PC array is cloned as a whole, while the PCK points above are copied field by
            ' field into the newly allocated PCK.
            sSelnovo.PC.Horo(i).PC = mSelnovo.PC.Horo(i).PC.Clone
        Next

        '----------------------
        '   PC構台の幅止め有
        '----------------------
        sSelnovo.PC.sw_Hro = mSelnovo.PC.sw_Hro

        '-----------------------
        '   PC構台の幅止め補正
        '-----------------------
        sSelnovo.PC.Horo_T.PC = mSelnovo.PC.Horo_T.PC.Clone

    End Sub

    '-----------------
    '   動荷重選定
    '-----------------
    Public Sub Copy_Doso(ByVal mKhn As KihonData, ByRef sKhn As KihonData)
        sKhn.Bunbo = mKhn.Bunbo
        sKhn.alf = mKhn.alf.Clone  '係数
    End Sub

    '------------------
    '   その他加重
    '------------------
    Public Sub Copy_GPow(ByVal mGPw As GairyokuData, ByRef sGPw As GairyokuData, ByVal mBlg As Sanbashi_Data, ByRef sBlg As Sanbashi_Data)

        ' Jo_Kju, F_Kju, KT_Name and the PY arrays are cloned, and the switches and single load
        ' values are assigned.
        sGPw.Jo_Kju = mGPw.Jo_Kju.Clone  '上載荷重　f　KN／平米

        sGPw.sw_yat = mGPw.sw_yat  '矢板有無
        sGPw.sw_ycl = mGPw.sw_ycl
        sGPw.Setgn = mGPw.Setgn  '設計

        sGPw.Kenin = mGPw.Kenin  '建込方向
        sGPw.FKaju = mGPw.FKaju      '水平分布荷重
        sGPw.F_Kju = mGPw.F_Kju.Clone  '力

        sGPw.KT_Name = mGPw.KT_Name.Clone  '工種と資材名称

        sGPw.F_Kju = mGPw.F_Kju.Clone  '力Kn

        '---------------
        '   矢板連結力
        '---------------
        sGPw.yHH = mGPw.yHH      '主働側（kN/m)
        sGPw.yHT = mGPw.yHT      '受働側（kN/m)
        sGPw.PYhh = mGPw.PYhh.Clone
        sGPw.PYht = mGPw.PYht.Clone

        '----------
        '   土留
        '----------
        sBlg.TKNum = mBlg.TKNum
        ' TKNum is copied first because TK is sized from the target's count. TK(0..TKNum) is
        ' allocated and 1..TKNum are filled, so TKNum = 2 copies TK(1) and TK(2).
        ReDim sBlg.TK(sBlg.TKNum)
        For i As Integer = 1 To sBlg.TKNum
            ' Init runs on each new element before Copy fills it from the matching source element.
            sBlg.TK(i).Init()
            sBlg.TK(i).Copy(mBlg.TK(i))
        Next

        '----------
        '   動力
        '----------
        For k As Integer = 0 To 1
            '-----------
            '   上流側
            '-----------
            sBlg.DUk.KP(k).np = mBlg.DUk.KP(k).np
            ' np is copied before the loop so the bound uses the new count. Dmn is not resized, so
            ' for both KP(0) and KP(1), on the DUk side and the DSk side, the target must already
            ' hold np entries.
            For i As Integer = 0 To sBlg.DUk.KP(k).np - 1
                sBlg.DUk.KP(k).Dmn(i).M = mBlg.DUk.KP(k).Dmn(i).M.Clone
                sBlg.DUk.KP(k).Dmn(i).S = mBlg.DUk.KP(k).Dmn(i).S.Clone
            Next

            '-----------
            '   下流側
            '-----------
            sBlg.DSk.KP(k).np = mBlg.DSk.KP(k).np
            For i As Integer = 0 To sBlg.DSk.KP(k).np - 1
                sBlg.DSk.KP(k).Dmn(i).M = mBlg.DSk.KP(k).Dmn(i).M.Clone
                sBlg.DSk.KP(k).Dmn(i).S = mBlg.DSk.KP(k).Dmn(i).S.Clone
            Next
        Next

    End Sub


    '--------------
    '   計算条件
    '--------------
    Public Sub Copy_CalJkn(ByVal mCal As Cal_Joken_Data, ByRef sCal As Cal_Joken_Data)

        ' Switches and single conditions are assigned directly; array-valued settings such as
        ' sw_EDT_HR, KSHH and KSHT are cloned.
        sCal.KuiTop = mCal.KuiTop        'くいトップ余長
        sCal.JijuSW = mCal.JijuSW
        sCal.KuiBne = mCal.KuiBne
        sCal.Seko_H = mCal.Seko_H        '施工時地震deltak
        sCal.Naka_H = mCal.Naka_H
        sCal.sw_smsl = mCal.sw_smsl
        sCal.sw_EK_Jkj = mCal.sw_EK_Jkj  '荷重状態（施工時）同上
        sCal.sw_EK_Ykj = mCal.sw_EK_Ykj  '荷重状態（供用時）同上
        sCal.sw_Cal_TK = mCal.sw_Cal_TK  '断面力選定
        sCal.Sw_SetPVl = mCal.Sw_SetPVl  '土留設定されている場合の動力の値
        sCal.sw_TK_KBR = mCal.sw_TK_KBR  '土留－腹起し部分以外
        sCal.sw_KBR_mx = mCal.sw_KBR_mx  '腹起し最大時物件
        sCal.sw_Kt_TKK = mCal.sw_Kt_TKK  '桁の応答変位法のバネ定数
        sCal.sw_SktKju = mCal.sw_SktKju
        sCal.sw_GShgn = mCal.sw_GShgn  'グラフ使用上載荷重作用
        sCal.sw_GRptn = mCal.sw_GRptn  'グラフ出力パターン
        sCal.sw_Etptn = mCal.sw_Etptn
        sCal.sw_KuiNm = mCal.sw_KuiNm
        sCal.sw_SelSyk = mCal.sw_SelSyk
        sCal.sw_SelEKT = mCal.sw_SelEKT
        sCal.sw_EktPos = mCal.sw_EktPos  '影響線位置
        sCal.sw_HriSdn = mCal.sw_HriSdn  '断面力のための部材
        sCal.sw_EDT_HR = mCal.sw_EDT_HR.Clone  '影響線断面力の選定（幅止め・台座）
        sCal.KSHH = mCal.KSHH.Clone
        sCal.KSHT = mCal.KSHT.Clone

        sCal.sw_max_TK = mCal.sw_max_TK  '土留応力（最大）
        sCal.sw_min_TK = mCal.sw_min_TK  '土留応力（正負最大）

        sCal.Keta = mCal.Keta
        sCal.SykKeta = mCal.SykKeta
        sCal.sw_Ykt_dx = mCal.sw_Ykt_dx      '抗土圧計算のための鋼材の変更
        sCal.sw_Cal_As = mCal.sw_Cal_As      'くい形状選定

        '------------------------
        '   許容応力度、弾性係数
        '------------------------
        sCal.KYT.Kke = mCal.KYT.Kke.Clone
        ' Both KYT tables are cloned into separate arrays, so editing the target's tables does not
        ' change the source.
        sCal.KYT.Kss = mCal.KYT.Kss.Clone

        '--------------------
        '   Caseの名称（支保工）
        '--------------------
        sCal.CaseName = mCal.CaseName.Clone

        '------------------
        '   鋼材強度
        '------------------
        sCal.sw_SykSgn = mCal.sw_SykSgn.Clone

        sCal.sw_SykWmb = mCal.sw_SykWmb.Clone  '断面係数
        sCal.sw_SykCkb = mCal.sw_SykCkb.Clone  '応力度

        sCal.sw_Prn_Hr = mCal.sw_Prn_Hr.Clone  '印刷する幅止め
        '-------------
        '   使用鋼材
        '-------------
        sCal.sw_SykPst = mCal.sw_SykPst  '桁の引張り側のみ部材

        '-------------------------
        '   PC構台　幅止め弾性係数
        '-------------------------
        sCal.sw_HoroH = mCal.sw_HoroH

        sCal.sw_CalSdn = mCal.sw_CalSdn
    End Sub

    '------------
    '   KMW配置
    '------------
    Public Sub Copy_KMWS(ByVal mBlg As Sanbashi_Data, ByRef sBlg As Sanbashi_Data)

        '-----------------------
        '   桁用の配置
        '-----------------------
        For i As Integer = 0 To 1
            ' KpHK has two entries, 0 and 1, and each gets its own Kke and Kss clones. The
            ' target's KpHK array must already have both entries.
            sBlg.KpHK(i).Kke = mBlg.KpHK(i).Kke.Clone
            sBlg.KpHK(i).Kss = mBlg.KpHK(i).Kss.Clone
        Next

    End Sub

    '------------
    '   影響線
    '------------
    Public Sub Copy_Ekn(ByVal mEkn As EikyoSen_Data, ByRef sEkn As EikyoSen_Data)

        sEkn.sw_TK_Ptn = mEkn.sw_TK_Ptn.Clone
        sEkn.sw_EK_Ptn = mEkn.sw_EK_Ptn.Clone

    End Sub

    '----------
    '   玄能
    '----------
    Public Sub Copy_Gnk(ByVal mGnk As Genk_Data, ByRef sGnk As Genk_Data)

        ' Gnk arrays are cloned and switches and single coefficients are assigned. Each source
        ' array must exist, since Clone on Nothing throws NullReferenceException.
        sGnk.GanmaB = mGnk.GanmaB.Clone  '玄その他
        sGnk.GanmaM = mGnk.GanmaM.Clone  '玄主働
        sGnk.GanmaI = mGnk.GanmaI.Clone  '過去・上載・動荷重・戻り
        sGnk.GanmaF = mGnk.GanmaF.Clone  '玄 f　平米・K
        sGnk.Cal_Gk = mGnk.Cal_Gk.Clone  '工種と資材名称

        sGnk.sw_Wlim = mGnk.sw_Wlim

        sGnk.sw_SelKBR = mGnk.sw_SelKBR

        '---------------------
        '   入力単位系  雨水
        '---------------------
        sGnk.sw_Syk_sg = mGnk.sw_Syk_sg
        sGnk.sw_SykMsg = mGnk.sw_SykMsg
        sGnk.sw_SykRnt = mGnk.sw_SykRnt.Clone
        sGnk.WlimU = mGnk.WlimU.Clone
        sGnk.WlimS = mGnk.WlimS.Clone

        sGnk.EpF = mGnk.EpF.Clone
        sGnk.TKsg = mGnk.TKsg
        sGnk.Ks_PC = mGnk.Ks_PC
        sGnk.Ks_NC = mGnk.Ks_NC
        sGnk.Ks_MC = mGnk.Ks_MC

        sGnk.mdK2 = mGnk.mdK2

        '-----------------
        '   クーロン 3-2
        '-----------------
        sGnk.W_B = mGnk.W_B.Clone   '奥行き
        sGnk.W_C = mGnk.W_C.Clone   '幅
        sGnk.Ganmacb = mGnk.Ganmacb.Clone  '壁面摩擦角
        sGnk.Betae = mGnk.Betae.Clone  '地表面傾斜角
        sGnk.Ganmae = mGnk.Ganmae.Clone  '土の単位体重

        '-----------------------------
        '   切梁軸力　腹起し取り付き部
        '-----------------------------
        sGnk.Cb_C = mGnk.Cb_C.Clone  '粘着力
        sGnk.Cb_Ck = mGnk.Cb_Ck.Clone
        sGnk.Cb_Sk = mGnk.Cb_Sk.Clone

        sGnk.SW_NaCl = mGnk.SW_NaCl  'ナックル有無
        sGnk.SW_DDCAL = mGnk.SW_DDCAL
        sGnk.Clim = mGnk.Clim.Clone  '粘着力Ｃ
        sGnk.C0 = mGnk.C0.Clone     '（矢板）
        sGnk.Ci = mGnk.Ci.Clone     '（地表面）
        sGnk.D0 = mGnk.D0.Clone
        sGnk.Dk = mGnk.Dk.Clone     'Ｃｉと換算係数Ｋｉの積
        sGnk.Kk_a = mGnk.Kk_a.Clone   'Ｋｉ
        sGnk.Ganmasp = mGnk.Ganmasp.Clone
        sGnk.C_ep = mGnk.C_ep.Clone
        sGnk.Depd = mGnk.Depd.Clone  '換算係数Ｋｉ
        sGnk.C__F = mGnk.C__F.Clone
        sGnk.D_Fd = mGnk.D_Fd.Clone

        sGnk.SW_Ckval = mGnk.SW_Ckval.Clone  '切梁作用 動荷重
        sGnk.sw_HkyCl = mGnk.sw_HkyCl.Clone   '支保工 切梁軸力の計算とその方法
        sGnk.Ganmacl = mGnk.Ganmacl    '切梁重量算定時の粘着力
        sGnk.sw_TKhg = mGnk.sw_TKhg
        sGnk.SumKm = mGnk.SumKm.Clone    '折れ部

        '-----------------
        '   土工ﾓﾙﾀﾙ
        '-----------------
        sGnk.sw_Cmve = mGnk.sw_Cmve.Clone  '計算方法
        sGnk.sw_SG_case = mGnk.sw_SG_case

        sGnk.Sgsw = mGnk.Sgsw.Clone  'sw  x:受働 y:主働   a,b:他工事の影響
        sGnk.sw_RntNjp = mGnk.sw_RntNjp  '雨水, NTT
        sGnk.sw_SdnSyk = mGnk.sw_SdnSyk  '１点におけての土留の全ブロックの使用部材を１種類に

    End Sub

    '--------------------------
    '   データコピーフラグ
    '--------------------------
    Public Sub Copy_sw_cpy_FLG(ByVal mBlg As Sanbashi_Data, ByRef sBlg As Sanbashi_Data)

        ' Copied last in Copy_Blgdata. Each flag array is cloned, so the target's flags can change
        ' without affecting the source.
        sBlg.sw_cpy_Kui = mBlg.sw_cpy_Kui.Clone   ' くいデータの有無  添数＝０：くい本数 １：頭の高さ
        sBlg.sw_cpy_Fsk = mBlg.sw_cpy_Fsk.Clone   '     くい符号の有無
        sBlg.sw_cpy_Dos = mBlg.sw_cpy_Dos.Clone   '     くい動荷重の有無
        sBlg.sw_cpy_Gyk = mBlg.sw_cpy_Gyk.Clone   '     玄能のＤＢＡファイルの有無
        sBlg.sw_cpy_Cal = mBlg.sw_cpy_Cal.Clone   'データからの出力ファイルの有無
    End Sub


End Module
