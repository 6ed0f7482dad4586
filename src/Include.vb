''' <summary>
''' Holds the program-wide constants, shared global fields and the nested value-type records that
''' make up one design data set, with DblYaita_Data at the root. Most records follow one pattern.
''' Init allocates their arrays at fixed sizes and initialises nested records. Copy fills an
''' instance from another one and clones the arrays, so the two stop sharing array storage.
''' DblYaita_Data.Init and Copy call the Init and Copy of each nested record, and many Copy loops
''' run over the target's own arrays, so a target normally needs Init before Copy is called on it.
''' The module-level instances NORNELOR and CDY, plus the path, title, error and flag fields, are
''' visible to the rest of the program.
''' </summary>
Module Include
    '***************************************************************************
    '*  >>> VELRAVIA Include.VB <<<
    '***************************************************************************

    Public Const Pai As Double = 3.14159265358979

    Public g_VerCheckFlag As Boolean
    Public F_size As Integer
    Public N_twip As Integer
    Public N_pixel As Integer

    '初期値
    Public Const Cal_Frk As Double = 10.0
    Public Const SY295K As Double = 295 '降伏点応力度
    Public Const SY295G As Double = 180 '降伏点強度 2種ワイヤー
    Public Const SY390K As Double = 390 '降伏点応力度
    Public Const SY390G As Double = 235 '降伏点強度
    Public Const SKY400K As Double = 235.0 '降伏点応力度
    Public Const SKY400G As Double = 140.0 '降伏点強度
    Public Const SKY490K As Double = 315.0 '降伏点応力度
    Public Const SKY490G As Double = 185.0 '降伏点強度
    Public Const Yng_K As Double = 200.0
    Public Const Yng_G As Double = 200.0
    Public Const Yng_PC As Double = 34.3 'ヤング係数 E

    '***************************************************************************
    '基本条件データ
    '***************************************************************************
    Public Structure Kihon_Joken
        Public gname As String '現場名
        Public sw_kjn As Integer   '作成モードの選択スイッチ
        Public sw_BKS As Integer   '本数選択チェック有り
        Public sw_kzo As Integer   '工事中フラグチェック有 : 0,1,-1(判断ミス)
        Public ktcase As Integer '考慮
        Public sw_jbk As Integer '1 ボタンセル種類選択チェック有り
        ''' <summary>
        ''' Init gives this array upper bound 2, so it has three entries, indices 0 to 2.
        ''' </summary>
        Public c_case() As Integer ' ボタンの選択チェック番号0(円)の時
        Public t_case As Integer 'テラス
        '共通
        Public ti_tnb As Double   '板厚
        Public yt_tnb As Double   '溶接等加工
        Public tz_tnb As Double   '耐震補強指針(1995)γd=4.0/2.1
        Public tn_tei As Double   '底版幅
        Public tn_hba As Double '逆T字型への対応 0901
        Public kt_lvl As Double   '底版部下面水位
        Public kgn_ps As Double   '1.橋軸方向の水位差反映
        Public kt_bet As Double   'コンクリートの密度(KN/m3)
        Public sw_ytb As Integer   '1 溶接等に対する補強
        '円形
        Public n_choi() As Double
        '前面の乗り手部付加
        Public ngbk_h() As Double '前面(0)の乗り手部付加(1:ブーツ形状)
        Public sw_Twd As Integer '背面に他のコンクリートへの接触あり
        '角形
        Public hwl() As Double
        Public lwl() As Double
        Public rwl() As Double
        Public rwl_sw As Integer   '1 上流の下に小段
        Public sig_s As Double   '(1,2)橋軸直角方向の水位差反映
        Public gnm_w As Double   '水の単位体積重量(KN/m3)
        Public pdw_sayo_sw As Integer
        ''' <summary>
        ''' Allocates fresh arrays with fixed bounds: c_case, hwl, lwl and rwl get three entries
        ''' each, n_choi four and ngbk_h two. Of the scalars only sw_kzo is reset. The others keep
        ''' their current values, because a Structure method works on the instance itself.
        ''' </summary>
        Sub Init()
            ReDim c_case(2), n_choi(3), ngbk_h(1), hwl(2), lwl(2), rwl(2)
            sw_kzo = 0
        End Sub
        ''' <summary>
        ''' Copies field by field from mkhn and replaces each array with a clone, so later edits to
        ''' one instance's arrays do not show in the other. Clone is called on each source array, so
        ''' mkhn must have been through Init; a source array that is Nothing raises
        ''' NullReferenceException. Clone returns Object, so these array assignments depend on
        ''' implicit conversion.
        ''' </summary>
        Sub Copy(ByVal mkhn As Kihon_Joken)
            gname = mkhn.gname
            sw_kjn = mkhn.sw_kjn '作成モードの選択スイッチ
            sw_BKS = mkhn.sw_BKS
            sw_kzo = mkhn.sw_kzo '工事フラグチェック有 :0,1,-1(判断ミス)
            ktcase = mkhn.ktcase '考慮
            sw_jbk = mkhn.sw_jbk '1 ボタンセル種類選択チェック有り
            c_case = mkhn.c_case.Clone() ' ボタンの選択チェック番号0(円)の時
            t_case = mkhn.t_case
            '共通
            ti_tnb = mkhn.ti_tnb '板厚
            yt_tnb = mkhn.yt_tnb '溶接等加工
            tz_tnb = mkhn.tz_tnb '耐震補強指針(1995)γd=4.0/2.1
            tn_tei = mkhn.tn_tei '底版幅
            tn_hba = mkhn.tn_hba '逆T字型への対応 0901
            kt_lvl = mkhn.kt_lvl '底版部下面水位
            kgn_ps = mkhn.kgn_ps '1.橋軸方向の水位差反映
            kt_bet = mkhn.kt_bet 'コンクリートの密度(KN/m3)
            sw_ytb = mkhn.sw_ytb '1 溶接等に対する補強
            '円形
            n_choi = mkhn.n_choi.Clone()
            hwl = mkhn.hwl.Clone() ' ボタンの選択チェック番号1(角)の時
            lwl = mkhn.lwl.Clone() ' ボタンの選択チェック番号1(角)の時
            rwl = mkhn.rwl.Clone() ' ボタンの選択チェック番号1(角)の時
            rwl_sw = mkhn.rwl_sw ' 1 上流の下に小段
            sig_s = mkhn.sig_s '(1,2)橋軸直角方向の水位差反映
            gnm_w = mkhn.gnm_w
            pdw_sayo_sw = mkhn.pdw_sayo_sw

            ngbk_h = mkhn.ngbk_h.Clone()
            sw_Twd = mkhn.sw_Twd '前面の他のコンクリートへの接触あり
        End Sub
    End Structure
    ''' <summary>
    ''' Holds a pair of two-entry arrays used inside Nami_Joken. It has no Copy of its own, so
    ''' Nami_Joken.Copy clones hts_sw and hts_ps directly.
    ''' </summary>
    Structure hts_jgn_kgn_Data
        Public hts_sw() As Integer
        Public hts_ps() As Double
        Sub Init()
            ReDim hts_ps(1)
            ReDim hts_sw(1)
        End Sub
    End Structure
    '***************************************************************************
    '設計基本データ定義
    '***************************************************************************

#Region "１　共通"

    '***************************************************************************
    '   共通條件
    '***************************************************************************
#Region "城布工"
    '１　城布工1.
    Public NORNELOR As DblYaita_Data
    Public Structure jyobukou
        Public np As Integer '城布工
        Public xx() As Double '始点から終点までの橋軸方向距離(m)
        Public yy() As Double '始点から終点までの橋軸直角方向距離(m)
        Public gm() As Double '各節点の水位
        Public yit_ps As Double
        ''' <summary>
        ''' xx and yy get upper bound 50, giving 51 entries for node values, and gm gets three. np
        ''' is not set here, and any index above 50 into xx or yy throws, whatever np holds.
        ''' </summary>
        Sub Init()
            ReDim xx(50), yy(50), gm(2)
        End Sub
        ''' <summary>
        ''' Every array is cloned, so the copy keeps the source's array lengths even if they differ
        ''' from what Init allocated.
        ''' </summary>
        Sub Copy(ByVal c_jbk As jyobukou)
            np = c_jbk.np
            xx = c_jbk.xx.Clone()
            yy = c_jbk.yy.Clone()
            gm = c_jbk.gm.Clone()
            yit_ps = c_jbk.yit_ps
        End Sub
    End Structure
    '２　共通条件
    Public Structure Kozi_Joken
        Public yit_sw As Integer
        Public ugt_sw As Integer
        Public sgm_sw() As Integer
        Public sgm() As Double
        Public Es As Double '鋼材のヤング係数
        ''' <summary>
        ''' Nested record; Init and Copy of this structure hand off to NiniYaita_Joken's own Init
        ''' and Copy.
        ''' </summary>
        Public ny As NiniYaita_Joken
        Public Ktlog As Integer '構築条件ログファイル
        ''' <summary>
        ''' After Init this holds three Kokan_Joken records, each sized by Init(20) to 21 entries
        ''' per array.
        ''' </summary>
        Public kky() As Kokan_Joken
        Sub Init()
            '水理
            ReDim sgm_sw(2), sgm(2)
            ny.Init()
            ReDim kky(2)
            ' The bound comes from kky.Length, so it always matches the ReDim just above: three
            ' records, indices 0 to 2.
            For i As Integer = 0 To kky.Length - 1
                kky(i).Init(20)
            Next
        End Sub
        ''' <summary>
        ''' The kky loop bound is taken from this instance, not from the source. The target
        ''' therefore needs Init first, otherwise kky is Nothing and Length throws, and the source
        ''' needs at least as many kky entries as the target.
        ''' </summary>
        Sub Copy(ByVal mKzj As Kozi_Joken)
            yit_sw = mKzj.yit_sw
            ugt_sw = mKzj.ugt_sw
            sgm_sw = mKzj.sgm_sw.Clone()
            sgm = mKzj.sgm.Clone() '鉄筋の基本許容応力度（常時）
            Es = mKzj.Es
            Ktlog = mKzj.Ktlog '構築条件ログ
            ' Calling Copy on the field updates it in place, because inside a Structure method the
            ' fields of Me are changed directly rather than through a temporary copy.
            ny.Copy(mKzj.ny)
            For i As Integer = 0 To kky.Length - 1
                kky(i).Copy(mKzj.kky(i))
            Next
        End Sub
    End Structure

    ''' <summary>
    ''' Init gives sw 101 entries, indices 0 to 100; Copy replaces the array with a clone of the
    ''' source's.
    ''' </summary>
    Public Structure Select_Data
        Public sw() As Integer
        Sub Init()
            ReDim sw(100)
        End Sub
        Sub Copy(ByVal mSd As Select_Data)
            sw = mSd.sw.Clone()
        End Sub
    End Structure

    ' 設計上の荷重
    Public Structure Taizai_Joken
        Public tai_sw As Integer
        Public tirdd_sw As Integer   '耐震設計時の地震動のレベル
        Public tdist_sw As Integer   '雪荷重
        Public tymsu As Double      '載荷荷重(KN/m2)
        Public tdist As Double     '雪荷重　地上積雪量
        Public tkaku As Double     '雪荷重　自重
        ''' <summary>
        ''' After Init this holds four Select_Data records (upper bound 3), each with its own
        ''' 101-entry switch array.
        ''' </summary>
        Public Tz() As Select_Data
        Public sgmT() As Double
        Public sgsT() As Double
        Public swTr() As Integer
        Public sw_TysTyk As Integer
        Public Hrs As Select_Data
        Public sgmH() As Double
        ''' <summary>
        ''' Hrs is initialised before Tz, but the two are independent, so the order does not matter
        ''' here.
        ''' </summary>
        Sub Init()
            Hrs.Init()
            ReDim Tz(3)
            For i As Integer = 0 To Tz.Length - 1
                Tz(i).Init()
            Next
            ' sgmT and sgmH get three entries, sgsT six and swTr two.
            ReDim sgmT(2), sgmH(2), sgsT(5), swTr(1)
        End Sub
        ''' <summary>
        ''' The Tz loop runs over the target's own Tz array, so Init must have run on the target
        ''' first, and the source needs at least four Tz entries.
        ''' </summary>
        Sub Copy(ByVal mTai As Taizai_Joken)
            tai_sw = mTai.tai_sw
            tirdd_sw = mTai.tirdd_sw '耐震設計時の地震動のレベル
            tdist = mTai.tdist '地上積雪量(cm)
            tkaku = mTai.tkaku '雪荷重　自重
            tdist_sw = mTai.tdist_sw '屋根雪荷重の採り方
            tymsu = mTai.tymsu    '載荷荷重
            For i As Integer = 0 To Tz.Length - 1
                Tz(i).Copy(mTai.Tz(i))
            Next
            Hrs.Copy(mTai.Hrs)
            sgmT = mTai.sgmT.Clone()
            sgsT = mTai.sgsT.Clone()
            sgmH = mTai.sgmH.Clone()
            swTr = mTai.swTr.Clone()
            sw_TysTyk = mTai.sw_TysTyk
        End Sub
    End Structure
    ''' <summary>
    ''' Init gives kyno and ayno 101 entries each (indices 0 to 100). kycc and aycc are plain values
    ''' copied as they stand.
    ''' </summary>
    Public Structure NiniYaita_Joken
        Public kycc As Integer
        Public kyno() As Integer
        Public aycc As Integer
        Public ayno() As Integer
        Sub Init()
            ReDim kyno(100), ayno(100)
        End Sub
        Sub Copy(ByVal mNy As NiniYaita_Joken)
            kycc = mNy.kycc
            ' Clone without parentheses is the same call as Clone(); the result is a separate
            ' array with the same values.
            kyno = mNy.kyno.Clone
            aycc = mNy.aycc
            ayno = mNy.ayno.Clone
        End Sub
    End Structure
    ''' <summary>
    ''' Init(n) gives every array n + 1 entries, indices 0 to n. Kozi_Joken calls it with 20, so
    ''' each array has 21 entries. count is not touched by Init.
    ''' </summary>
    Public Structure Kokan_Joken
        Public count As Integer
        Public tg() As Integer '第n-1接点と第n接点の区間の中に存在するセル数
        Public gk() As Double  '第n-1接点と第n接点の区間の中に存在するセルの高さ
        Public at() As Double  '第n-1接点と第n接点の区間の中に存在するセルの厚さ
        Public ty() As Double  'この区間のコンクリートの単位体積重量
        Public m_I() As Double
        Public m_Z() As Double
        Public m_A() As Double
        Sub Init(ByVal n As Integer)
            ReDim tg(n), gk(n), at(n), ty(n), m_I(n), m_Z(n), m_A(n)
        End Sub
        ''' <summary>
        ''' Each array is cloned on its own, so after Copy the arrays take the source's lengths,
        ''' whatever Init gave the target.
        ''' </summary>
        Sub Copy(ByVal mKkn As Kokan_Joken)
            count = mKkn.count
            tg = mKkn.tg.Clone()
            gk = mKkn.gk.Clone()
            at = mKkn.at.Clone()
            ty = mKkn.ty.Clone()
            m_I = mKkn.m_I.Clone()
            m_Z = mKkn.m_Z.Clone()
            m_A = mKkn.m_A.Clone()
        End Sub
    End Structure
#End Region

#Region "４　計算条件"

    '１　解析条件
    Public Structure Cal_Joken
        ''' <summary>
        ''' Two-dimensional switch table, 5 rows by 2 columns after Init (bounds 4 and 1). Clone of
        ''' a rectangular array keeps both dimensions.
        ''' </summary>
        Public Cal_sw(,) As Integer
        Public sw_Cal_YT As Integer  '傘の部材有　０．なし　1か2．部材を入れる
        Public sw_Nkd_sd As Integer
        Public Alph As Double
        Public Cal_yt_Ork As Integer
        Public Cal_kgn As Integer   '水位差（水理、耐震）
        Public Fre_sw_ktn As Integer   '自由地水平震度
        Public Fre_Ks_Cal_sw As Integer  '自由地震度補間
        Public Fre_Ks_Level() As Double '自由地震度補間
        Public lh As Double '延長
        Public mtsw As Integer   '1 長方形
        Public row_mtsw As Integer
        Public row_lh As Double
        Public Tzi_sw_ktn As Integer '背面土水平震度
        Public Tzi_Ks_Cal_sw As Integer   '耐震    補間
        Public Tzi_Ks_level() As Double
        Public Tzi_DS_Cal_sw As Integer  '土質　1 案 2 案
        Public Tzi_DS_level() As Double
        ''' <summary>
        ''' Init gives this and the three level arrays above three entries each (upper bound 2).
        ''' </summary>
        Public Cell_Kyy_hni() As Double

        Public mrm_nir As Double  '根入れ率
        Public lnsw As Integer    '断面形状スイッチ0:長方形断面,1:円形断面
        Public dlen As Double     '直径
        Public sw_Ghn_dn As Integer '片柱
        Public hki_up As Integer  ' -1 固定 , 0 自動計算(許容支圧力度), 1 自動計算(せん断力)
        Public not_tn As Integer
        Public rwl_sw As Integer
        Public lwl_sw As Integer
        Public hokan_sw As Integer

        Public mComp_SW_DL10 As Integer

        Public mComp_SW_10Dp As Integer
        Public snd As Double   '仮底版
        Public mkk_snd_sw As Integer
        Public mkk_snd As Double
        Public sw_Cel_Ds As Integer
        Public pdw_sw As Integer
        Public sw_Marume As Integer
        ''' <summary>
        ''' Nested record; Cal_Joken.Init and Copy call its Init and Copy, so it is sized and copied
        ''' together with its owner.
        ''' </summary>
        Public Sj As Siji_Joken
        ''' <summary>
        ''' Fixes the array shapes: Cal_sw 5 by 2, the four level and range arrays three entries
        ''' each, then Sj through its own Init.
        ''' </summary>
        Sub Init()
            ReDim Cal_sw(4, 1)
            ReDim Fre_Ks_Level(2)
            ReDim Tzi_Ks_level(2)
            ReDim Tzi_DS_level(2)
            ReDim Cell_Kyy_hni(2)
            Sj.Init()
        End Sub
        ''' <summary>
        ''' Transfers each field declared in this structure and clones the arrays, then copies Sj
        ''' last through its own Copy. Because Copy clones the source arrays directly, it does not
        ''' need the target to have been initialised, but the source does.
        ''' </summary>
        Sub Copy(ByVal c_Cal As Cal_Joken)
            Cal_sw = c_Cal.Cal_sw.Clone()
            Fre_sw_ktn = c_Cal.Fre_sw_ktn '自由地水平震度
            Fre_Ks_Cal_sw = c_Cal.Fre_Ks_Cal_sw '自由地震度補間
            Fre_Ks_Level = c_Cal.Fre_Ks_Level.Clone() '自由地震度補間
            Cell_Kyy_hni = c_Cal.Cell_Kyy_hni.Clone()
            lh = c_Cal.lh '延長
            mtsw = c_Cal.mtsw ' 1 長方形
            Tzi_sw_ktn = c_Cal.Tzi_sw_ktn '背面土水平震度
            Tzi_Ks_Cal_sw = c_Cal.Tzi_Ks_Cal_sw '耐震    補間
            Tzi_DS_Cal_sw = c_Cal.Tzi_DS_Cal_sw '土質　1 案 2 案

            Tzi_Ks_level = c_Cal.Tzi_Ks_level.Clone()
            Tzi_DS_level = c_Cal.Tzi_DS_level.Clone()

            sw_Cal_YT = c_Cal.sw_Cal_YT '傘の部材があるとき
            sw_Nkd_sd = c_Cal.sw_Nkd_sd
            mrm_nir = c_Cal.mrm_nir '根入れ率
            lnsw = c_Cal.lnsw '断面形状スイッチ0:長方形断面,1:円形断面
            dlen = c_Cal.dlen '直径
            sw_Ghn_dn = c_Cal.sw_Ghn_dn '片柱
            hki_up = c_Cal.hki_up '-1 固定 , 0 自動計算(許容支圧力度), 1 自動計算(せん断力)
            not_tn = c_Cal.not_tn

            row_mtsw = c_Cal.row_mtsw
            row_lh = c_Cal.row_lh

            rwl_sw = c_Cal.rwl_sw
            lwl_sw = c_Cal.lwl_sw
            hokan_sw = c_Cal.hokan_sw

            mComp_SW_DL10 = c_Cal.mComp_SW_DL10
            mComp_SW_10Dp = c_Cal.mComp_SW_10Dp


            Cal_kgn = c_Cal.Cal_kgn
            Cal_yt_Ork = c_Cal.Cal_yt_Ork
            Alph = c_Cal.Alph
            '仮底版
            snd = c_Cal.snd
            mkk_snd_sw = c_Cal.mkk_snd_sw
            mkk_snd = c_Cal.mkk_snd
            pdw_sw = c_Cal.pdw_sw
            sw_Cel_Ds = c_Cal.sw_Cel_Ds
            sw_Marume = c_Cal.sw_Marume
            Sj.Copy(c_Cal.Sj)
        End Sub
    End Structure
    ''' <summary>
    ''' Init gives Fsd 2 rows by 3 columns (bounds 1 and 2) and Gnm two entries. The scalar fields
    ''' are left as they are.
    ''' </summary>
    Public Structure Siji_Joken
        Public swS As Integer
        Public Fsd(,) As Double 'せん断破壊による照査条件
        Public Gnm() As Double  '常時の照査条件
        Public Bta As Double
        Public Fai As Double
        Public Nrs As Double
        Public Nqs As Double
        Public C0d As Double
        Public Ckd As Double
        Public Kjn As Double
        Sub Init()
            ReDim Fsd(1, 2), Gnm(1)
        End Sub
        Sub Copy(ByVal c_Sj As Siji_Joken)
            swS = c_Sj.swS
            Fsd = c_Sj.Fsd.Clone() 'せん断破壊による照査条件
            Gnm = c_Sj.Gnm.Clone()    '常時の照査条件
            Bta = c_Sj.Bta
            Fai = c_Sj.Fai
            Nrs = c_Sj.Nrs
            Nqs = c_Sj.Nqs
            C0d = c_Sj.C0d
            Ckd = c_Sj.Ckd
            Kjn = c_Sj.Kjn
        End Sub
    End Structure
    ''' <summary>
    ''' Init sizes the per-node arrays to nine entries (indices 0 to 8); the two-dimensional ones
    ''' are 9 by 2.
    ''' </summary>
    Public Structure Fusyoku
        Public Np As Integer                '傾斜データ数
        Public StLv() As Double         '節点高さ
        Public LvHe() As Double         '　(cm)
        Public DVal(,) As Double        '傾斜量(cm)
        Public Bosk(,) As Integer
        Public FkSr(,) As Double
        Public Tegn() As Double
        Public X() As Double
        Public Y() As Double
        ''' <summary>
        ''' With sw = 0, Np becomes 0 and every array is reallocated, zero-filled. With any other
        ''' value the arrays are resized with Preserve and keep their existing values. For the 2-D
        ''' arrays Preserve may only change the last dimension, so their first bound must already be
        ''' 8, or the call throws. Arrays that are still Nothing are simply created.
        ''' </summary>
        Sub Init(ByVal sw As Integer)
            If sw = 0 Then
                Np = 0
                ReDim StLv(8), LvHe(8), DVal(8, 1), Bosk(8, 1), FkSr(8, 1), Tegn(8), X(8), Y(8)
            Else
                ReDim Preserve StLv(8), LvHe(8), DVal(8, 1), Bosk(8, 1), FkSr(8, 1), Tegn(8), X(8), Y(8)
            End If
        End Sub
        ''' <summary>
        ''' Np is copied as a plain value and each array is cloned, so StLv, DVal and the rest take
        ''' the source's sizes.
        ''' </summary>
        Public Sub Copy(ByVal c_FskY As Fusyoku)
            Np = c_FskY.Np
            StLv = c_FskY.StLv.Clone()          '節点高さ
            LvHe = c_FskY.LvHe.Clone()          '節点高さ
            DVal = c_FskY.DVal.Clone()
            Bosk = c_FskY.Bosk.Clone()
            FkSr = c_FskY.FkSr.Clone()
            Tegn = c_FskY.Tegn.Clone()
            X = c_FskY.X.Clone()
            Y = c_FskY.Y.Clone()
        End Sub
    End Structure
    ''' <summary>
    ''' Holds only scalars, so it needs no Init; Copy is a plain field-by-field transfer.
    ''' </summary>
    Public Structure Fusyoku_Data_Tzi
        Public FkSr As Double
        Public DVal As Double
        Public Taiyo_Nensu As Double
        Public Sub Copy(ByVal c_FskT As Fusyoku_Data_Tzi)
            FkSr = c_FskT.FkSr
            DVal = c_FskT.DVal
            Taiyo_Nensu = c_FskT.Taiyo_Nensu
        End Sub
    End Structure
    ''' <summary>
    ''' KYT forms a 4 by 2 grid of Fusyoku records, and HTz holds two scalar-only records.
    ''' </summary>
    Public Structure Fusyoku_Joken
        Public KYT(,) As Fusyoku
        Public HTz() As Fusyoku_Data_Tzi
        Public Taiyo_Nensu As Double
        Public Denki_Nensu As Double                '電気
        Public Denki_Ritsu As Double                '電気
        Public Teigen As Double                     '低減係数
        Public Danmen_sw As Integer
        Public yketa As Integer                    '以下の桁数での計算を行う
        Public sktsw As Integer
        ''' <summary>
        ''' Builds the 4 by 2 KYT grid and calls Init(0) on each cell, so all eight cells start with
        ''' Np = 0 and fresh nine-entry arrays. The two HTz records are scalar-only and need no
        ''' Init.
        ''' </summary>
        Sub Init()
            ReDim KYT(3, 1)
            ReDim HTz(1)
            For i1 As Integer = 0 To 3
                For i2 As Integer = 0 To 1
                    Call KYT(i1, i2).Init(0)
                Next
            Next
        End Sub
        ''' <summary>
        ''' The loop bounds are fixed at 0 to 3, 0 to 1 and 0 to 1 rather than read from the arrays,
        ''' so both instances must hold KYT and HTz at least that large, which Init provides.
        ''' </summary>
        Public Sub Copy(ByVal c_Fsk As Fusyoku_Joken)
            For i1 As Integer = 0 To 3
                For i2 As Integer = 0 To 1
                    Call KYT(i1, i2).Copy(c_Fsk.KYT(i1, i2))
                Next
            Next
            For i1 As Integer = 0 To 1
                Call HTz(i1).Copy(c_Fsk.HTz(i1))
            Next
            Taiyo_Nensu = c_Fsk.Taiyo_Nensu
            Denki_Nensu = c_Fsk.Denki_Nensu
            Denki_Ritsu = c_Fsk.Denki_Ritsu
            Teigen = c_Fsk.Teigen
            Danmen_sw = c_Fsk.Danmen_sw
            yketa = c_Fsk.yketa
            sktsw = c_Fsk.sktsw
        End Sub
    End Structure
    Public Structure Doshitsu_Joken
        Public SdhKaku() As Double
        Public SshKaku() As Double
        Public CBunbo As Double
        Public BH_doj As Double
        Public joj_ndt_sw As Integer
        Public jsn_ndt_sw As Integer
        Public jsn_ndfusw As Integer
        Public KhAlpha() As Double
        Public Ds() As Doshitsu_Data
        Public nks_f() As Double
        Public sw_nf As Integer
        ''' <summary>
        ''' SdhKaku, SshKaku and KhAlpha get two entries, Ds four Doshitsu_Data records of 21-entry
        ''' arrays via Init(20), and nks_f three entries.
        ''' </summary>
        Public Sub Init()
            ReDim SdhKaku(1), SshKaku(1), KhAlpha(1), Ds(3)
            For i As Integer = 0 To Ds.Length - 1
                Ds(i).Init(20)
            Next
            ReDim nks_f(2)
        End Sub
        ''' <summary>
        ''' The Ds loop runs over the target's own Ds, so Init must have run on the target, and the
        ''' source needs at least four Ds records.
        ''' </summary>
        Public Sub Copy(ByVal c_Dos As Doshitsu_Joken)
            SdhKaku = c_Dos.SdhKaku.Clone()
            SshKaku = c_Dos.SshKaku.Clone()
            KhAlpha = c_Dos.KhAlpha.Clone()
            joj_ndt_sw = c_Dos.joj_ndt_sw
            jsn_ndt_sw = c_Dos.jsn_ndt_sw
            jsn_ndfusw = c_Dos.jsn_ndfusw
            CBunbo = c_Dos.CBunbo
            BH_doj = c_Dos.BH_doj
            For i As Integer = 0 To Ds.Length - 1
                Ds(i).Copy(c_Dos.Ds(i))
            Next
            nks_f = c_Dos.nks_f.Clone()
            sw_nf = c_Dos.sw_nf
        End Sub
    End Structure
    ''' <summary>
    ''' Init(n) gives each array n + 1 entries; Doshitsu_Joken calls it with 20, giving indices 0 to
    ''' 20. count and ckjn are left alone by Init.
    ''' </summary>
    Public Structure Doshitsu_Data
        Public count As Integer
        Public lv() As Double  '各位置の土質高さ(m)
        Public sgnm() As Double
        Public hgnm() As Double '常時
        Public mdsFlag() As Integer
        Public mfai() As Double ' 内部摩擦角Φ
        Public c0() As Double 'c,粘着力
        Public ck() As Double
        Public fsw() As Integer  ' 粘土 0 砂又は礫 1
        Public ksw() As Integer  ' 粘土 0 砂又は礫 1
        Public Nt() As Double
        Public Kh() As Double
        Public E0() As Double
        Public SLsw() As Integer
        Public ckjn As Double
        Public ccsw() As Integer

        ''' <summary>
        ''' ccsw, fsw, ksw, mdsFlag and SLsw are Integer arrays; the rest are Double, all sized by
        ''' the same n.
        ''' </summary>
        Public Sub Init(ByVal n As Integer)
            ReDim lv(n), sgnm(n), hgnm(n), mdsFlag(n), mfai(n), c0(n), ck(n), fsw(n), ksw(n), Nt(n), Kh(n), E0(n), SLsw(n), ccsw(n)
        End Sub
        Public Sub Copy(ByVal c_Ds As Doshitsu_Data)
            count = c_Ds.count
            ckjn = c_Ds.ckjn
            lv = c_Ds.lv.Clone()
            sgnm = c_Ds.sgnm.Clone()
            hgnm = c_Ds.hgnm.Clone()
            mdsFlag = c_Ds.mdsFlag.Clone()
            mfai = c_Ds.mfai.Clone()
            c0 = c_Ds.c0.Clone()
            ck = c_Ds.ck.Clone()
            fsw = c_Ds.fsw.Clone()
            ksw = c_Ds.ksw.Clone()
            Nt = c_Ds.Nt.Clone()
            Kh = c_Ds.Kh.Clone()
            E0 = c_Ds.E0.Clone()
            SLsw = c_Ds.SLsw.Clone()
            ccsw = c_Ds.ccsw.Clone()
        End Sub
    End Structure
    ''' <summary>
    ''' Unlike most Init methods in this module, Init(n) here gives n entries (upper bound n - 1)
    ''' and resets count to 0. Init(20) gives indices 0 to 19, and Init(0) gives empty arrays.
    ''' </summary>
    Public Structure NinniDatsu_Data
        Public NDsw As Integer
        Public count As Integer
        Public lvu() As Double
        Public lvd() As Double
        Public Psu() As Double
        Public Psd() As Double
        Public kda() As Double
        Public kdp() As Double
        Public Sub Init(ByVal n As Integer)
            count = 0
            ReDim lvu(n - 1), lvd(n - 1), Psu(n - 1), Psd(n - 1), kda(n - 1), kdp(n - 1)
        End Sub
        ''' <summary>
        ''' Init(mND.count) first sizes the arrays to the source count and sets count to 0. count
        ''' and NDsw are then taken from mND. Each loop pass replaces the arrays with clones of the
        ''' source arrays, so they end with the source's full lengths. When the source count is 0
        ''' the loop does not run, and the arrays stay empty from Init(0).
        ''' </summary>
        Public Sub Copy(ByVal mND As NinniDatsu_Data)
            Init(mND.count)
            count = mND.count
            NDsw = mND.NDsw
            For i As Integer = 0 To count - 1
                lvu = mND.lvu.Clone()
                lvd = mND.lvd.Clone()
                Psu = mND.Psu.Clone()
                Psd = mND.Psd.Clone()
                kda = mND.kda.Clone()
                kdp = mND.kdp.Clone()
            Next
        End Sub
    End Structure
    ''' <summary>
    ''' Init(n) creates n Dkt records (upper bound n - 1), each with 20-entry arrays via Init(20).
    ''' </summary>
    Public Structure NinniDatsu_Pos
        Public Dkt() As NinniDatsu_Data
        Public Sub Init(ByVal n As Integer)
            ReDim Dkt(n - 1)
            For i As Integer = 0 To Dkt.Length - 1
                Dkt(i).Init(20)
            Next
        End Sub
        ''' <summary>
        ''' Dkt is resized to the source's length before the loop, so this Copy works even on a
        ''' target that never went through Init; only the source's Dkt must exist.
        ''' </summary>
        Public Sub Copy(ByVal mND As NinniDatsu_Pos)
            ReDim Dkt(mND.Dkt.Length - 1)
            For i As Integer = 0 To Dkt.Length - 1
                Dkt(i).Copy(mND.Dkt(i))
            Next
        End Sub
    End Structure
    ''' <summary>
    ''' Init(n) creates n positions, each holding three Dkt records. DblYaita_Data calls Init(3),
    ''' giving 3 × 3 = 9 NinniDatsu_Data records with 20-entry arrays each.
    ''' </summary>
    Public Structure NinniDatsu
        Public NLt() As NinniDatsu_Pos
        Public Sub Init(ByVal n As Integer)
            ReDim NLt(n - 1)
            For i As Integer = 0 To n - 1
                NLt(i).Init(3)
            Next
        End Sub
        ''' <summary>
        ''' As in NinniDatsu_Pos, NLt is resized to the source's length first, so the target's
        ''' earlier shape does not matter.
        ''' </summary>
        Public Sub Copy(ByVal mND As NinniDatsu)
            ReDim NLt(mND.NLt.Length - 1)
            For i As Integer = 0 To NLt.Length - 1
                NLt(i).Copy(mND.NLt(i))
            Next
        End Sub
    End Structure
    Public Structure Nami_Joken
        Public swa As Integer
        Public swb As Integer
        Public sw_jgn() As Integer
        Public ps_jgn() As Double
        Public sw_kgn() As Integer
        Public ps_kgn() As Double
        Public kij As Integer
        Public hy() As Double
        Public hd() As Double
        Public ll() As Double
        Public tt() As Double
        Public bt() As Double
        Public sw1() As Integer
        Public sw2() As Integer
        Public sw3() As Integer
        Public sw4() As Integer
        Public ram1() As Double
        Public ram2() As Double
        Public ram0() As Double
        Public hb() As Double
        Public sw_ram() As Integer
        Public h0d() As Double
        Public swTnm() As Integer
        Public AlphI() As Double
        Public Eetaf() As Double
        Public EetaB() As Double
        Public Alphf() As Double
        Public Alphr() As Double
        Public smlaI() As Double
        Public smlaB() As Double
        Public Alph_() As Double
        Public ramda() As Double
        Public ChoiN() As Double
        Public sw_nk() As Integer
        Public sw_cA() As Integer
        Public swhHD() As Integer
        Public setwH() As Double
        Public htd() As hts_jgn_kgn_Data
        Public htg() As hts_jgn_kgn_Data
        ''' <summary>
        ''' p sets the sizes. The first group gets p entries (indices 0 to p - 1) and the second 2p.
        ''' DblYaita_Data calls Init(4), so hy has indices 0 to 3 and AlphI 0 to 7. htd gets three
        ''' and htg six hts_jgn_kgn_Data records, each with two-entry arrays.
        ''' </summary>
        Public Sub Init(ByVal p As Integer)
            Dim n As Integer = p - 1
            ReDim hy(n), hd(n), ll(n), tt(n), bt(n), sw1(n), sw2(n), sw3(n), sw4(n), hb(n), ram0(n), ram1(n), ram2(n), sw_ram(n), h0d(n)
            ' n is reused for the second group: 2 * p - 1 is its upper bound, so these arrays hold
            ' twice as many entries as those above.
            n = 2 * p - 1
            ReDim swTnm(n), AlphI(n), Alphf(n), Alphr(n), Alph_(n), Eetaf(n), EetaB(n), smlaI(n), smlaB(n), ramda(n), ChoiN(n), sw_nk(n), sw_cA(n), swhHD(n), setwH(n)
            ReDim htd(2)
            For i As Integer = 0 To htd.Length - 1
                htd(i).Init()
            Next
            ReDim htg(5)
            For i As Integer = 0 To htg.Length - 1
                htg(i).Init()
            Next
        End Sub
        ''' <summary>
        ''' Scalars and the arrays named here are cloned from c_njk. The htd and htg loops index the
        ''' target's arrays, so the target must already have been through Init, and the source needs
        ''' at least as many entries.
        ''' </summary>
        Public Sub Copy(ByVal c_njk As Nami_Joken)
            swa = c_njk.swa
            swb = c_njk.swb
            kij = c_njk.kij
            hy = c_njk.hy.Clone()
            hd = c_njk.hd.Clone()
            ll = c_njk.ll.Clone()
            tt = c_njk.tt.Clone()
            bt = c_njk.bt.Clone()
            hb = c_njk.hb.Clone()
            sw1 = c_njk.sw1.Clone()
            sw2 = c_njk.sw2.Clone()
            sw3 = c_njk.sw3.Clone()
            sw4 = c_njk.sw4.Clone()
            ram0 = c_njk.ram0.Clone()
            ram1 = c_njk.ram1.Clone()
            ram2 = c_njk.ram2.Clone()
            sw_ram = c_njk.sw_ram.Clone()
            h0d = c_njk.h0d.Clone()
            hb = c_njk.hb.Clone()
            For i As Integer = 0 To htd.Length - 1
                ' Assigning into a field of htd(i) changes the stored record, because array
                ' elements of a structure type are variables rather than temporary copies.
                htd(i).hts_ps = c_njk.htd(i).hts_ps.Clone()
                htd(i).hts_sw = c_njk.htd(i).hts_sw.Clone()
            Next
            For i As Integer = 0 To htg.Length - 1
                htg(i).hts_ps = c_njk.htg(i).hts_ps.Clone()
                htg(i).hts_sw = c_njk.htg(i).hts_sw.Clone()
            Next
            swTnm = c_njk.swTnm.Clone()
            AlphI = c_njk.AlphI.Clone()
            Eetaf = c_njk.Eetaf.Clone()
            EetaB = c_njk.EetaB.Clone()
            Alphf = c_njk.Alphf.Clone()
            Alphr = c_njk.Alphr.Clone()
            smlaI = c_njk.smlaI.Clone()
            smlaB = c_njk.smlaB.Clone()
            Alph_ = c_njk.Alph_.Clone()
            ramda = c_njk.ramda.Clone()
            ChoiN = c_njk.ChoiN.Clone()
            sw_nk = c_njk.sw_nk.Clone()
            sw_cA = c_njk.sw_cA.Clone()
            swhHD = c_njk.swhHD.Clone()
            setwH = c_njk.setwH.Clone()
        End Sub
    End Structure
    Public Structure Gairyoku_Joken
        Public J_kju(,) As Double  '支持力
        Public Gk As Gairyoku_Data
        Public sw_cnkd() As Integer
        Public alph() As Double 'alph 深底版
        Public Kenin As Double
        Public Tz_hn As Integer    '背面土より水平水圧を受ける時
        Sub Init()

            ' J_kju is 3 by 3 (bounds 2 and 2), sw_cnkd gets two entries and alph four.
            ReDim J_kju(2, 2)
            ' Init(2) here gives Gk three rows, so np is 3 and each of gname, gh and gy is 3 by 6.
            Gk.Init(2)
            ReDim sw_cnkd(1), alph(3)
        End Sub
        ''' <summary>
        ''' Gk is copied through its own Copy, and the arrays here are cloned from c_gyk.
        ''' </summary>
        Sub Copy(ByVal c_gyk As Gairyoku_Joken)
            J_kju = c_gyk.J_kju.Clone()  '支持力
            Gk.Copy(c_gyk.Gk)
            alph = c_gyk.alph.Clone() 'べた基礎の広がり角　deg 深底版
            Kenin = c_gyk.Kenin
            Tz_hn = c_gyk.Tz_hn    '背面土より水平水圧を受ける時
            sw_cnkd = c_gyk.sw_cnkd.Clone()
        End Sub
    End Structure
    ''' <summary>
    ''' Init(n) sets np to n + 1 and sizes gcnt to n + 1 entries and the three 2-D arrays to (n + 1)
    ''' by 6. With Init(2), np is 3 and gh has bounds 2 and 5. The loop sets each gcnt entry to 0.
    ''' </summary>
    Public Structure Gairyoku_Data
        Public np As Integer
        Public gcnt() As Integer
        Public gname(,) As String  '名前
        Public gh(,) As Double '設置高さ
        Public gy(,) As Double '水位傾斜
        Sub Init(ByVal n As Integer)
            np = n + 1
            ReDim gcnt(n), gname(n, 5), gh(n, 5), gy(n, 5)
            For i As Integer = 0 To gcnt.Length - 1
                gcnt(i) = 0
            Next
        End Sub
        Sub Copy(ByVal c_gyk As Gairyoku_Data)
            gcnt = c_gyk.gcnt.Clone()
            ' Cloning a String array copies references to the same strings; since strings are
            ' immutable, edits made by replacing entries stay separate.
            gname = c_gyk.gname.Clone()
            gh = c_gyk.gh.Clone()
            gy = c_gyk.gy.Clone()
        End Sub
    End Structure
#End Region

#End Region

#Region "６ゲート構造計算"


    Public Structure SFE_LST_Data
        Public f_sw As Integer
        Public Free_Nir_K() As Double
        Public Twam_Nir_K() As Double
        Public NKD_Sndn_K() As Double
        Public Blck_KTD_K() As Double
        ''' <summary>
        ''' All four arrays get three entries (upper bound 2); f_sw is left as it is.
        ''' </summary>
        Public Sub Init()
            ReDim Free_Nir_K(2), Twam_Nir_K(2), NKD_Sndn_K(2), Blck_KTD_K(2)
        End Sub
        Public Sub Copy(ByVal c_Sfe As SFE_LST_Data)
            f_sw = c_Sfe.f_sw
            Free_Nir_K = c_Sfe.Free_Nir_K.Clone()
            Twam_Nir_K = c_Sfe.Twam_Nir_K.Clone()
            NKD_Sndn_K = c_Sfe.NKD_Sndn_K.Clone()
            Blck_KTD_K = c_Sfe.Blck_KTD_K.Clone()
        End Sub
    End Structure
    '***************************************************************************
    Public Structure BKS_LST_Data
        Public GR() As Double
        Public GS() As Double
        Public mG() As Double
        Public sw() As Double
        ''' <summary>
        ''' Init(n) gives all four arrays n + 1 entries.
        ''' </summary>
        Public Sub Init(ByVal n As Integer)
            ReDim GR(n), GS(n), mG(n), sw(n)
        End Sub
        Public Sub Copy(ByVal c_BKS As BKS_LST_Data)
            GR = c_BKS.GR.Clone()
            GS = c_BKS.GS.Clone()
            mG = c_BKS.mG.Clone()
            sw = c_BKS.sw.Clone()
        End Sub
    End Structure
    Public Structure BKS_Data
        Public d_Sh As Integer         '本数選択 0 Shrt　１ フル
        Public YNF As BKS_LST_Data     '   横軸方向,　一列
        Public YNT As BKS_LST_Data     '   横軸方向,　二列
        Public YOF As BKS_LST_Data     '   横軸方向, shrt 一列
        Public YOT As BKS_LST_Data     '   横軸方向, shrt 二列
        Public TOK As BKS_LST_Data
        Public HOS As BKS_LST_Data
        Public NKS As BKS_LST_Data
        Public KTD As BKS_LST_Data
        ''' <summary>
        ''' YNF gets three entries per array through Init(2); the other seven lists get two through
        ''' Init(1).
        ''' </summary>
        Sub Init()
            YNF.Init(2)
            YNT.Init(1)
            YOF.Init(1)
            YOT.Init(1)
            TOK.Init(1)
            HOS.Init(1)
            NKS.Init(1)
            KTD.Init(1)
        End Sub
        ''' <summary>
        ''' Each list is copied through its own Copy, so every array is cloned and takes the
        ''' source's length.
        ''' </summary>
        Public Sub Copy(ByVal c_BKS As BKS_Data)
            d_Sh = c_BKS.d_Sh
            YNF.Copy(c_BKS.YNF)
            YNT.Copy(c_BKS.YNT)
            YOF.Copy(c_BKS.YOF)
            YOT.Copy(c_BKS.YOT)
            TOK.Copy(c_BKS.TOK)
            HOS.Copy(c_BKS.HOS)
            NKS.Copy(c_BKS.NKS)
            KTD.Copy(c_BKS.KTD)
        End Sub
    End Structure

    ''' <summary>
    ''' Gathers one complete data set. Assigning one DblYaita_Data to another copies the field
    ''' values but shares every array reference, so Copy is the way to get independent array
    ''' storage.
    ''' </summary>
    Public Structure DblYaita_Data
        Public khn As Kihon_Joken
        Public jbk As jyobukou
        Public Kzi As Kozi_Joken
        Public Tai As Taizai_Joken
        Public Fsk As Fusyoku_Joken
        Public Dos As Doshitsu_Joken
        Public NDs As NinniDatsu
        Public Njk As Nami_Joken
        Public Gyk As Gairyoku_Joken
        Public Cal As Cal_Joken
        Public Nya As Include_NYaita.Yaita_Data
        Public Tzi() As Include_TaiZai.Taizai_Data
        Public Hrs As Include_Hroks.Hroks_Data
        Public BKS As BKS_Data
        Public SFE As SFE_LST_Data
        ''' <summary>
        ''' The sizes passed here fix the shapes used later: NDs gets three positions of three
        ''' records each, and Njk is sized for p = 4.
        ''' </summary>
        Sub Init()
            khn.Init() '現場名
            jbk.Init() '城布工
            Kzi.Init()
            Tai.Init()
            Fsk.Init()
            Dos.Init()
            NDs.Init(3)
            Gyk.Init()
            Njk.Init(4)
            Cal.Init()
            BKS.Init()
            SFE.Init()
        End Sub
        ''' <summary>
        ''' Hands off to each nested Copy in turn. Several of those loop over the target's own
        ''' arrays, so this instance should have been through Init before Copy is called on it.
        ''' </summary>
        Public Sub Copy(ByVal mNORNELOR As DblYaita_Data)
            khn.Copy(mNORNELOR.khn)
            jbk.Copy(mNORNELOR.jbk)
            Kzi.Copy(mNORNELOR.Kzi)
            Tai.Copy(mNORNELOR.Tai)
            Fsk.Copy(mNORNELOR.Fsk)
            Dos.Copy(mNORNELOR.Dos)
            NDs.Copy(mNORNELOR.NDs)
            Njk.Copy(mNORNELOR.Njk)
            Gyk.Copy(mNORNELOR.Gyk)
            Cal.Copy(mNORNELOR.Cal)
            Nya.Copy(mNORNELOR.Nya)
            Hrs.Copy(mNORNELOR.Hrs)
            BKS.Copy(mNORNELOR.BKS)
            SFE.Copy(mNORNELOR.SFE)
        End Sub
    End Structure

#End Region

    '***************************************************************************
    '作図そのほか条件
    '***************************************************************************

    Public CDY As DblYaita_Data


    Public nornelor_newName As String
    Public frmMainName As String
    Public NORNELOR_PATH As String    '設計画面ワークディレクトリのフルパス名を保存
    Public NORNELOR_FPath As String
    Public File_Moshiki_Flg As Boolean '入力データ画面を立ち上げる必要あり
    Public NORNELOR_FTITL As String '現場名
    Public SystemVer As String

    Public NORNELOR_New_F As String

    Public NORNELOR_BPATH As String
    Public NORNELOR_BTTLE As String  'ターゲットのタイトル
    Public NORNELOR_TKTL As String   'デフォルト(マスター)のタイトル
    Public NORNELOR_CPATH As String 'WorkDirectry の中のファイル名

    '***************************************************************************
    '印刷条件
    '***************************************************************************
    Public SelPtnB As Integer

    '------------------------------------------------------------------------------
    ' エラー処理用定数定義
    '------------------------------------------------------------------------------
    Public ErrIndex As Integer
    Public ErNumber As Integer
    Public ErMsgMoji As String
    Public ErMsgTitl As String
    Public ErMsgPath As String

    '変数宣言
    Public Cal_Flg As Integer
    Public Err_Flg As Integer

    Public Txt_Enter_Flg As Integer
    Public Ds_SKj0_sw As Integer
    Public Ds_Knin_sw As Integer
    Public Base_BackColor As Color

    ''' <summary>
    ''' Returns the desktop window handle, usable as the owner window passed to ShellExecute.
    ''' </summary>
    ''' <summary>
    ''' The ANSI entry point is used, so the file, parameter and directory strings are marshalled as
    ''' ANSI text. A return value greater than 32 means the operation started; 32 or less is an
    ''' error code.
    ''' </summary>
    Public ZIP_SW As Integer = 0

End Module
