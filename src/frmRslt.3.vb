' Fills a results form from the values held in Rst, showing each check as a measured value, a
' comparison sign and a limit, coloured blue when it passes and red when it fails. Set_Control
' collects the individual labels into indexed arrays so that the Set_Result_* routines can address
' them by row and column. On load, two independent case cursors, Index (stepping over Rst.wcnt
' cases) and IndexTz (stepping over Rst.vcnt cases), start at zero and drive Set_Result_Dyt and
' Set_Result_Dtz. The stepper buttons move those cursors with wrap-around and redraw only their
' own group. Set_Grid_Rslt condenses every check into a one-row pass/fail summary grid, and two
' list grids share one position and are swapped by Dsp_GridofRslt.
Partial Public Class frmRslt
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Has to run before any Set_Result_* routine, because those routines index Lbl_ork, Lbl_hni,
    ''' Lbl_nks, Lbl_ktd, Lbl_tzi and Lbl_hos, which are empty until these ReDim statements and
    ''' assignments fill them.
    ''' </summary>
    Private Sub Set_Control()
        ' ReDim gives inclusive upper bounds, so Lbl_ork holds 4×4 slots and Lbl_nks and Lbl_ktd
        ' hold 2×4. Slots 0–2 of a row are value, limit and sign, and slot 3 is the placeholder
        ' shown when that row is hidden.
        ReDim Lbl_ork(3, 3)
        ReDim Lbl_hni(3)
        ReDim Lbl_nks(1, 3)
        ReDim Lbl_ktd(1, 3)
        ReDim Lbl_tzi(3)
        ReDim Lbl_hos(3)

        '*** 矢板
        Dim ptn As Integer = 0
        Dim stg As Integer = 0
        ' Row ptn = 0 fills slots 0–3 of Lbl_ork, Lbl_nks and Lbl_ktd together with the
        ' one-dimensional arrays. Lbl_hni takes the Lbl_ydx_ labels.
        Lbl_ork(ptn, stg) = Lbl_ork_00
        Lbl_nks(ptn, stg) = Lbl_nks_00
        Lbl_ktd(ptn, stg) = Lbl_ktd_00

        Lbl_hni(stg) = Lbl_ydx_00
        Lbl_tzi(stg) = Lbl_tzi_00
        Lbl_hos(stg) = Lbl_hos_00

        stg = stg + 1
        Lbl_ork(ptn, stg) = Lbl_ork_01
        Lbl_nks(ptn, stg) = Lbl_nks_01
        Lbl_ktd(ptn, stg) = Lbl_ktd_01

        Lbl_hni(stg) = Lbl_ydx_01
        Lbl_tzi(stg) = Lbl_tzi_01
        Lbl_hos(stg) = Lbl_hos_01

        stg = stg + 1
        Lbl_ork(ptn, stg) = Lbl_ork_02
        Lbl_nks(ptn, stg) = Lbl_nks_02
        Lbl_ktd(ptn, stg) = Lbl_ktd_02

        Lbl_hni(stg) = Lbl_ydx_02
        Lbl_tzi(stg) = Lbl_tzi_02
        Lbl_hos(stg) = Lbl_hos_02

        stg = stg + 1
        Lbl_ork(ptn, stg) = Lbl_ork_03
        Lbl_nks(ptn, stg) = Lbl_nks_03
        Lbl_ktd(ptn, stg) = Lbl_ktd_03

        ' Only Lbl_hni gets a slot 3 here; Lbl_tzi(3) and Lbl_hos(3) stay unassigned, and neither
        ' is read in the code shown.
        Lbl_hni(stg) = Lbl_ydx_03
        '*** 1型
        ptn = 1
        ' Row 1 is filled only for Lbl_ork, Lbl_nks and Lbl_ktd. The stg increment after the last
        ' slot is not read.
        stg = 0
        Lbl_ork(ptn, stg) = Lbl_ork_10
        Lbl_nks(ptn, stg) = Lbl_nks_10
        Lbl_ktd(ptn, stg) = Lbl_ktd_10

        stg = stg + 1
        Lbl_ork(ptn, stg) = Lbl_ork_11
        Lbl_nks(ptn, stg) = Lbl_nks_11
        Lbl_ktd(ptn, stg) = Lbl_ktd_11

        stg = stg + 1
        Lbl_ork(ptn, stg) = Lbl_ork_12
        Lbl_nks(ptn, stg) = Lbl_nks_12
        Lbl_ktd(ptn, stg) = Lbl_ktd_12

        stg = stg + 1
        Lbl_ork(ptn, stg) = Lbl_ork_13
        Lbl_nks(ptn, stg) = Lbl_nks_13
        Lbl_ktd(ptn, stg) = Lbl_ktd_13

        stg = stg + 1

        '*** タイ材
        ptn = 2
        ' Rows 2 and 3 exist only in Lbl_ork, because Lbl_nks and Lbl_ktd stop at row 1.
        stg = 0
        Lbl_ork(ptn, stg) = Lbl_ork_20
        stg = stg + 1
        Lbl_ork(ptn, stg) = Lbl_ork_21
        stg = stg + 1
        Lbl_ork(ptn, stg) = Lbl_ork_22
        stg = stg + 1
        Lbl_ork(ptn, stg) = Lbl_ork_23
        stg = stg + 1
        '*** 腹起し
        ptn = 3
        stg = 0
        Lbl_ork(ptn, stg) = Lbl_ork_30
        stg = stg + 1
        Lbl_ork(ptn, stg) = Lbl_ork_31
        stg = stg + 1
        Lbl_ork(ptn, stg) = Lbl_ork_32
        stg = stg + 1
        Lbl_ork(ptn, stg) = Lbl_ork_33
        stg = stg + 1

        ' moFnt ends as the second font assigned. It is also used as the default cell font in
        ' Set_Grid_Rslt, so it must be set before that call.
        moFnt = New System.Drawing.Font("ＭＳ ゴシック", 11)
        moFnt = New System.Drawing.Font("MS UI Gothic", 11)
        GridofRslt0.Font = moFnt
        GridofRslt1.Font = moFnt

    End Sub
    Private Sub FrmRslt_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        ' Both case steppers start at the first case.
        Index = 0
        ' The Tz cursor is kept apart from Index because it steps over Rst.vcnt cases, not
        ' Rst.wcnt.
        IndexTz = 0

        '*****************************************
        '***     腹起し
        '*****************************************
        Lbl_gm_03.Text = Rst.tzsname
        '*****************************************
        '***     タイ材
        '*****************************************
        Lbl_gm_10.Text = Rst.tzsname

        Lbl_nm_00.Text = Rst.yt_name
        Lbl_nm_10.Text = Rst.tz_name
        Lbl_nm_20.Text = Rst.hk_name

        '*****************************************
        '***     地震時・津波時状態
        '*****************************************
        Call Set_Result_Dyt(Index, Lbl_gm00, Lbl_gm_00)
        ' Set_Result_Nre and Set_Result_Nks take no case index, so they are drawn once here and
        ' the stepper buttons never redraw them.
        Call Set_Result_Dtz(Index, Lbl_gm01, Lbl_gm_11)
        Call Set_Result_Nre()
        Call Set_Result_Nks()

        ' The summary grid counts over every case, so it is built once and stays the same while
        ' the cursors move.
        Call Set_Grid_Rslt(GridofRslt0)
        Call Set_Grid_RsltLst(GridofRslt1, 0)
        Call Set_Grid_RsltLst(GridofRslt2, 1)
        Call Dsp_GridofRslt(0)
        ' Putting both list grids at the same location lets Dsp_GridofRslt swap them in place by
        ' toggling visibility.
        GridofRslt2.Location = GridofRslt1.Location

    End Sub
    '*******************************************************
    '***     タイ材、切梁、腹起し、ジョイント、中詰せん断
    '***     照査結果一覧表の表示，時刻歴データ表示
    '***     腹起し、切梁、ジョイントは地震時の表示と津時室の時表示を
    '***     Time_Srs(wv)で選択されたものを表示
    '*******************************************************
    Private Sub Dsp_GridofRslt(ByVal psw As Integer)
        ' psw = 0 shows GridofRslt1; any other value shows GridofRslt2. Exactly one of the two is
        ' visible after each call.
        If psw = 0 Then
            GridofRslt1.Visible = True
            GridofRslt2.Visible = False
        Else
            GridofRslt1.Visible = False
            GridofRslt2.Visible = True
        End If
    End Sub
    '*****************************************
    '***     地震時・津波時状態
    '***     永続状態 19
    '***     地震時 5
    '***     津波時 21
    '************************
    Private Sub Set_Result_Dyt(ByVal wv As Integer,
                               ByVal Lbl0 As Label,
                               ByVal Lbl1 As Label)
        ' Builds the counter text from the zero-based index, so wv = 1 with Rst.wcnt = 5 shows
        ' "2/5".
        Lbl0.Text = (wv + 1) & "/" & Rst.wcnt

        ' Rst.sw_kjn chooses which wording is used for the state names, and the same switch also
        ' sets Pnl_gm_00. A Rst.ktj value outside 0–2 matches no Case, so the label keeps its
        ' previous text.
        If Rst.sw_kjn = 0 Then
            Pnl_gm_00.Visible = False
            ' Rst.ktj is indexed with the Index cursor here. In Set_Result_Dtz it is indexed with
            ' IndexTz, which allows a fourth state (3).
            Select Case Rst.ktj(wv)
                Case 0 : Lbl1.Text = "永続状態"
                Case 1 : Lbl1.Text = "L1地震動"
                Case 2 : Lbl1.Text = "津波引波時"
            End Select
        Else
            Pnl_gm_00.Visible = True
            Select Case Rst.ktj(wv)
                Case 0 : Lbl1.Text = "常時"
                Case 1 : Lbl1.Text = "地震時"
                Case 2 : Lbl1.Text = "津波引波時"
            End Select
        End If
        '*** 矢板応力
        Call Set_Result_Ork(wv)
        '*** 矢板変位
        Call Set_Result_Ydx(wv)
        '*** 矢板根入れ部
        Call Set_Result_Ktd(wv)

    End Sub
    '*****************************************
    '***     構面方向状態
    '***     T0または永続状態の場合にのみ表示
    '************************
    Private Sub Set_Result_Dtz(ByVal wv As Integer,
                               ByVal Lbl0 As Label,
                               ByVal Lbl1 As Label)
        ' Same counter format as Set_Result_Dyt, but taken over Rst.vcnt. For example, IndexTz = 0
        ' with vcnt = 3 shows "1/3".
        Lbl0.Text = (wv + 1) & "/" & Rst.vcnt

        ' Both panels follow Rst.sw_kjn in the same way as Pnl_gm_00 in the Dyt group.
        If Rst.sw_kjn = 0 Then
            Pnl_gm_01.Visible = False
            Pnl_gm_02.Visible = False
            Select Case Rst.ktj(wv)
                Case 0 : Lbl1.Text = "永続状態"
                Case 1 : Lbl1.Text = "L1地震動"
                Case 2 : Lbl1.Text = "津波引波時"
                Case 3 : Lbl1.Text = "船舶牽引時"
            End Select
        Else
            Pnl_gm_01.Visible = True
            Pnl_gm_02.Visible = True
            Select Case Rst.ktj(wv)
                Case 0 : Lbl1.Text = "常時"
                Case 1 : Lbl1.Text = "地震時"
                Case 2 : Lbl1.Text = "津波引波時"
                Case 3 : Lbl1.Text = "船舶牽引時"
            End Select
        End If
        '*** 動的応力度
        Call Set_Result_Tzi(wv)
        ' Only the two single-row checks belong to this cursor. Set_Result_Tzi and Set_Result_Hos
        ' read their arrays at IndexTz.
        Call Set_Result_Hos(wv)

    End Sub

    '*****************************************
    '***     矢板応力照査結果一覧表（３項目）
    '***     断面力の計算を行っていない時は非表示
    '***     永続状態はCal_sw(0)===1
    '*****************************************
    Private Sub Set_Result_Ork(ByVal wv As Integer)

        ' Repeats the Pnl_gm_00 setting made by Set_Result_Dyt, so the panel's state is the same
        ' whichever routine ran last.
        If Rst.sw_kjn = 0 Then
            Pnl_gm_00.Visible = False
        Else
            Pnl_gm_00.Visible = True
        End If
        '***テンプレートは永続状態を[0]で格納するため，永続状態が一番上
        For ptn = 0 To 3
            '*** 計算を行っていない時は非表示
            If Rst.Cal_sw(ptn) = 0 Then
                ' A row with Rst.Cal_sw(ptn) = 0 hides its three cells and shows only the slot-3
                ' placeholder at height 1, then skips to the next row through the NextPtn label.
                Lbl_ork(ptn, 0).Visible = False
                Lbl_ork(ptn, 1).Visible = False
                Lbl_ork(ptn, 2).Visible = False
                Lbl_ork(ptn, 3).Visible = True
                Lbl_ork(ptn, 3).Height = 1
                GoTo NextPtn
            End If
            '*** 計算データはある
            Lbl_ork(ptn, 0).Visible = True
            Lbl_ork(ptn, 1).Visible = True
            Lbl_ork(ptn, 2).Visible = True
            Lbl_ork(ptn, 3).Visible = False

            ' When sw_kjn = 0 the value Rst.moSR is compared with a fixed 1.000. Otherwise
            ' Rst.ysgm is compared with Rst.ysga, and ysgm gets the wider "##0.000" pattern.
            If Rst.sw_kjn = 0 Then
                Lbl_ork(ptn, 0).Text = ValToStr(Rst.moSR(ptn, wv), "#0.000", 8)
                Lbl_ork(ptn, 1).Text = ValToStr(1.0, "#0.000", 8)
            Else
                Lbl_ork(ptn, 0).Text = ValToStr(Rst.ysgm(ptn, wv), "##0.000", 8)
                Lbl_ork(ptn, 1).Text = ValToStr(Rst.ysga(ptn, wv), "#0.000", 8)
            End If
            ' The sign and colour come from the Rst.ohnt flag, not from comparing the two numbers
            ' shown. Zero gives "≦" in blue; any other value gives "＞" in red.
            If Rst.ohnt(ptn, wv) = 0 Then
                Lbl_ork(ptn, 2).Text = "≦"
                Lbl_ork(ptn, 0).ForeColor = Color.Blue
            Else
                Lbl_ork(ptn, 2).Text = "＞"
                Lbl_ork(ptn, 0).ForeColor = Color.Red
            End If
NextPtn:
        Next

    End Sub
    '*****************************************
    '***     矢板変位照査結果一覧表（３項目）
    '***     詳細組み合わせ結果のPMAXの同じ値を採用する
    '***     詳細組み合わせ結果は位相を区別して，その最大値を求める
    '***     永続状態の時は非表示
    '************************
    Private Sub Set_Result_Ydx(ByVal wv As Integer)

        ' Label13 starts hidden and is shown again only when the values are drawn below, so both
        ' early exits leave it hidden.
        Label13.Visible = False
        '*** 根入れ長を求める場合は非表示
        If Rst.cl_sw = 0 Then
            ' When Rst.cl_sw = 0 the whole displacement row collapses to the placeholder for every
            ' case. The Rst.hFlg test that follows does the same for one case only.
            Lbl_hni(0).Visible = False
            Lbl_hni(1).Visible = False
            Lbl_hni(2).Visible = False
            Lbl_hni(3).Visible = True
            Lbl_hni(3).Height = 1
            Exit Sub
        End If
        '*** 根入れ長が有効でない時は非表示にする
        If Rst.hFlg(wv) <> 0 Then
            Lbl_hni(0).Visible = False
            Lbl_hni(1).Visible = False
            Lbl_hni(2).Visible = False
            Lbl_hni(3).Visible = True
            Lbl_hni(3).Height = 1
            Exit Sub
        End If
        '*** 永続状態の時は吹き出しなし水平変位Dxのみ
        Lbl_hni(0).Visible = True
        Lbl_hni(1).Visible = True
        Lbl_hni(2).Visible = True
        Lbl_hni(3).Visible = False

        Label13.Visible = True
        ' The value Rst.dltx is drawn against the limit Rst.Kdtx. The sign and colour below follow
        ' Rst.chnt(wv), not the two numbers.
        Lbl_hni(0).Text = ValToStr(Rst.dltx(wv), "#0.000", 8)
        Lbl_hni(1).Text = ValToStr(Rst.Kdtx(wv), "#0.000", 8)

        If Rst.chnt(wv) = 0 Then
            Lbl_hni(2).Text = "≦"
            Lbl_hni(0).ForeColor = Color.Blue
        Else
            Lbl_hni(2).Text = "＞"
            Lbl_hni(0).ForeColor = Color.Red
        End If

    End Sub
    '*****************************************
    '***     タイ材引張照査結果一覧表（３項目）
    '************************
    Private Sub Set_Result_Tzi(ByVal wv As Integer)
        ' Same switch as the sheet-pile row: when sw_kjn = 0, Rst.mtSR is shown against 1.000;
        ' otherwise Rst.tsgm is shown against Rst.tsga.
        If Rst.sw_kjn = 0 Then
            Lbl_tzi_00.Text = ValToStr(Rst.mtSR(wv), "#0.000", 8)
            Lbl_tzi_01.Text = ValToStr(1.0, "#0.000", 8)
        Else
            Lbl_tzi_00.Text = ValToStr(Rst.tsgm(wv), "#0.000", 8)
            Lbl_tzi_01.Text = ValToStr(Rst.tsga(wv), "#0.000", 8)
        End If

        ' Rst.tz_sw picks the unit text shown in Label9, and Label8 is visible only together with
        ' the "(N/mm  )" text.
        If Rst.tz_sw = 0 Then
            Label8.Visible = True
            Label9.Text = "(N/mm  )"
        Else
            Label8.Visible = False
            Label9.Text = "(kN)"
        End If
        ' Rst.thnt(wv) = 0 marks a pass ("≦", blue). Any other value marks a fail ("＞", red).
        If Rst.thnt(wv) = 0 Then
            Lbl_tzi_02.Text = "≦"
            Lbl_tzi_00.ForeColor = Color.Blue
        Else
            Lbl_tzi_02.Text = "＞"
            Lbl_tzi_00.ForeColor = Color.Red
        End If

    End Sub
    '*****************************************
    '***     腹起し応力度照査結果一覧表（３項目）
    '***     詳細組み合わせ結果でのRMAXを採用する
    '************************
    Private Sub Set_Result_Hos(ByVal wv As Integer)
        ' Mirrors Set_Result_Tzi, using the mhSR, hsgm and hsga arrays and the hhnt flag at the
        ' same case index.
        If Rst.sw_kjn = 0 Then
            Lbl_hos_00.Text = ValToStr(Rst.mhSR(wv), "#0.000", 8)
            Lbl_hos_01.Text = ValToStr(1.0, "#0.000", 8)
        Else
            Lbl_hos_00.Text = ValToStr(Rst.hsgm(wv), "#0.000", 8)
            Lbl_hos_01.Text = ValToStr(Rst.hsga(wv), "#0.000", 8)
        End If
        If Rst.hhnt(wv) = 0 Then
            Lbl_hos_02.Text = "≦"
            Lbl_hos_00.ForeColor = Color.Blue
        Else
            Lbl_hos_02.Text = "＞"
            Lbl_hos_00.ForeColor = Color.Red
        End If

    End Sub
    '*****************************************
    '***     根入れ及び仮想アンカー長さ
    '***     状態=0の時は非表示
    '************************
    Private Sub Set_Result_Nre()
        ' These three levels do not depend on any case index, so they are written once when the
        ' form loads.
        Lbl_lvl_00.Text = ValToStr(Rst.kt_lvl, "#0.000", 8)
        Lbl_lvl_10.Text = ValToStr(Rst.nsmrm, "#0.000", 8)
        Lbl_lvl_20.Text = ValToStr(Rst.kgn_ps, "#0.000", 8)

    End Sub
    '*****************************************
    '***     土圧圧縮照査結果一覧表
    '***     ８Ｇ：砂礫など粒状土は詳細組み合わせの
    '***           土圧反力度を抜きだし，そのMax値を採用する
    '************************
    '○その他
    '　・上段，下段の両方とも根入れ長を求める場合，　「根入れ」表示。
    '　・上段のみ根入れ長を求める場合，　　　　　　　「根入れ」表示。
    '　・下段のみか，上段，下段とも根入れ長を求めない場合，　　　　「根入れ」表示。
    '***     壁体滑動のForce<0.0の時は計算を行っていない
    Private Sub Set_Result_Nks()
        ' Label19 is shown only when Rst.sw_kjn is non-zero, matching the branch below where a
        ' computed limit replaces the fixed 1.000.
        Label19.Visible = Rst.sw_kjn <> 0

        ' Only element 1 of Rst.nflg chooses the heading wording and colour for both rows.
        If Rst.nflg(1) = 1 Then
            Label15.Text = "根入れ深度"
            Label15.ForeColor = Color.Blue
        Else
            Label15.Text = "矢板下端面"
            Label15.ForeColor = Color.Green
        End If

        For ptn = 0 To 1
            '*** 計算を行わない時非表示
            If Rst.n_Ms(ptn) <= 0.0 Or Rst.nksw = 0 Then
                ' A row is hidden when its Rst.n_Ms value is zero or negative, or when Rst.nksw =
                ' 0 turns the whole check off. The same conditions make Set_Grid_Rslt leave that
                ' row out of its count.
                Lbl_nks(ptn, 0).Visible = False
                Lbl_nks(ptn, 1).Visible = False
                Lbl_nks(ptn, 2).Visible = False
                Lbl_nks(ptn, 3).Visible = True
                Lbl_nks(ptn, 3).Height = 1
                GoTo Next_ptn
            End If
            Lbl_nks(ptn, 0).Visible = True
            Lbl_nks(ptn, 1).Visible = True
            Lbl_nks(ptn, 2).Visible = True
            Lbl_nks(ptn, 3).Visible = False
            '* 常時なら応力度表示 kS>1.2
            If Rst.sw_kjn = 0 Then
                Lbl_nks(ptn, 0).Text = ValToStr(Rst.mnSR(ptn), "#0.000", 8)
                Lbl_nks(ptn, 1).Text = ValToStr(1.0, "#0.000", 8)
            Else
                ' In this branch the value is still Rst.mnSR, now compared with Rst.n_Mr, and both
                ' are formatted with a width of 10 instead of 8.
                Lbl_nks(ptn, 0).Text = ValToStr(Rst.mnSR(ptn), "#0.000", 10)
                Lbl_nks(ptn, 1).Text = ValToStr(Rst.n_Mr(ptn), "#0.000", 10)
            End If

            If Rst.nhnt(ptn) = 0 Then
                Lbl_nks(ptn, 2).Text = "≦"
                Lbl_nks(ptn, 0).ForeColor = Color.Blue
            Else
                Lbl_nks(ptn, 2).Text = "＞"
                Lbl_nks(ptn, 0).ForeColor = Color.Red
            End If
Next_ptn:
        Next

    End Sub

    '****************************************************
    '***     根入れ部
    '****************************************************
    Private Sub Set_Result_Ktd(ByVal wv As Integer)
        Dim ptn As Integer
        Dim I1 As Integer
        Dim I2 As Integer

        '*** 永続状態は kSS > 2.0
        If Rst.sw_kjn = 0 Then
            ' I1 is the column that receives Rst.mkSR and the pass/fail colour, and I2 receives
            ' the limit. When sw_kjn = 0 they are columns 0 and 1; otherwise the columns swap, so
            ' mkSR goes to column 1 and Rst.F to column 0.
            I1 = 0 : I2 = 1
        Else
            I1 = 1 : I2 = 0
        End If
        '*** 根入れ部
        If Rst.kflg(1, wv) = 1 Then
            ' Only Rst.kflg(1, wv) chooses the heading for both rows, and it is re-evaluated on
            ' each case step.
            Label12.Text = "根入れ深度"
            Label12.ForeColor = Color.Blue
        Else
            Label12.Text = "矢板下端面"
            Label12.ForeColor = Color.Green
        End If
        For ptn = 0 To 1
            ' Both value cells are reset to black first, because the colouring below touches only
            ' column I1. Without the reset, a colour left from an earlier case with the other
            ' sw_kjn setting would remain in the other column.
            Lbl_ktd(ptn, 0).ForeColor = Color.Black
            Lbl_ktd(ptn, 1).ForeColor = Color.Black
            '*** 計算を行わない時非表示
            If Rst.sg_H(ptn, wv) <= 0.0 Then
                ' A row with Rst.sg_H(ptn, wv) at zero or below counts as not computed and
                ' collapses to its placeholder. Set_Grid_Rslt uses the same test when it counts.
                Lbl_ktd(ptn, 0).Visible = False
                Lbl_ktd(ptn, 1).Visible = False
                Lbl_ktd(ptn, 2).Visible = False
                Lbl_ktd(ptn, 3).Visible = True
                Lbl_ktd(ptn, 3).Height = 1
                GoTo Next_ptn
            End If
            '*** データあり
            Lbl_ktd(ptn, 0).Visible = True
            Lbl_ktd(ptn, 1).Visible = True
            Lbl_ktd(ptn, 2).Visible = True
            Lbl_ktd(ptn, 3).Visible = False

            ' With sw_kjn = 0, mkSR = 2.5 goes to column 0 and "1.000" to column 1. Otherwise mkSR
            ' moves to column 1 and Rst.F fills column 0.
            If Rst.sw_kjn = 0 Then
                '* 常時なら応力度表示 kS>1.2
                Lbl_ktd(ptn, I1).Text = ValToStr(Rst.mkSR(ptn, wv), "#0.000", 8)
                Lbl_ktd(ptn, I2).Text = ValToStr(1.0, "#0.000", 8)
            Else
                Lbl_ktd(ptn, I1).Text = ValToStr(Rst.mkSR(ptn, wv), "#0.000", 8)
                Lbl_ktd(ptn, I2).Text = ValToStr(Rst.F(ptn, wv), "#0.000", 8)
            End If
            ' The comparison sign always sits in column 2, whichever way I1 and I2 are ordered.
            If Rst.khnt(ptn, wv) = 0 Then
                Lbl_ktd(ptn, 2).Text = "≦"
                Lbl_ktd(ptn, I1).ForeColor = Color.Blue
            Else
                Lbl_ktd(ptn, 2).Text = "＞"
                Lbl_ktd(ptn, I1).ForeColor = Color.Red
            End If
Next_ptn:
        Next

    End Sub
    '********************************************************
    '***     照査結果一覧表の表示非表示を押したときの処理
    '********************************************************
    Private Sub Btn_gm0_Click(sender As Object, e As EventArgs) Handles _
        Btn_gm00.Click, Btn_gm01.Click, Btn_gm02.Click, Btn_gm03.Click
        ' Mid takes the 8th character of the button name, which is its last digit. "Btn_gm03"
        ' gives 3, and so on through "Btn_gm00". This depends on the four fixed button names.
        Dim btn_no As Integer = Val(Mid(CType(sender, Button).Name, 8, 1))
        '**********
        Dim wv As Integer = Index
        ' 0 goes to the first case, 1 to the previous, 2 to the next and 3 to the last. Steps wrap
        ' around: with wcnt = 3, stepping back from 0 gives 2, and stepping forward from 2 gives
        ' 0.
        Select Case btn_no
            Case 0
                wv = 0
            Case 1
                wv = wv - 1
                If wv < 0 Then wv = Rst.wcnt - 1
            Case 2
                wv = wv + 1
                If wv > Rst.wcnt - 1 Then wv = 0
            Case 3
                wv = Rst.wcnt - 1   '最後へ
        End Select
        ' The cursor is stored before redrawing, so the next click starts from the new case.
        Index = wv

        '*****************************************
        '***     地震時・津波時状態
        '*****************************************
        Call Set_Result_Dyt(Index, Lbl_gm00, Lbl_gm_00)

    End Sub
    Private Sub Btn_gm1_Click(sender As Object, e As EventArgs) Handles _
        Btn_gm13.Click, Btn_gm12.Click, Btn_gm11.Click, Btn_gm10.Click
        ' Same name-digit parsing as Btn_gm0_Click. "Btn_gm12" gives 2, which means step forward.
        Dim btn_no As Integer = Val(Mid(CType(sender, Button).Name, 8, 1))
        '**********
        Dim wv As Integer = IndexTz
        Select Case btn_no
            Case 0
                wv = 0
            Case 1
                wv = wv - 1
                ' Wraps over Rst.vcnt rather than Rst.wcnt, so this group never shares the range
                ' of the Index cursor.
                If wv < 0 Then wv = Rst.vcnt - 1
            Case 2
                wv = wv + 1
                If wv > Rst.vcnt - 1 Then wv = 0
            Case 3
                wv = Rst.vcnt - 1   '最後へ
        End Select
        IndexTz = wv

        '*****************************************
        '***     地震時・津波時状態
        '*****************************************
        Call Set_Result_Dtz(IndexTz, Lbl_gm01, Lbl_gm_11)

    End Sub

    Private Sub Btn_gm0_MouseEnter(sender As Object, e As EventArgs) Handles _
    Btn_gm00.MouseEnter, Btn_gm01.MouseEnter, Btn_gm02.MouseEnter, Btn_gm03.MouseEnter

        ' Hovering over the first stepper group shows list grid 0. Hovering over the second group,
        ' below, shows list grid 1.
        Call Dsp_GridofRslt(0)
    End Sub

    Private Sub Btn_gm1_MouseEnter(sender As Object, e As EventArgs) Handles _
    Btn_gm10.MouseEnter, Btn_gm11.MouseEnter, Btn_gm12.MouseEnter, Btn_gm13.MouseEnter
        Call Dsp_GridofRslt(1)
    End Sub

    '****************************************************
    '***     Gridへのデータ設定
    '***     判定結果の表示方法
    '****************************************************
    Private Sub Set_Grid_Rslt(ByVal Grid As AEC_GRID)
        ' Writes a single summary row. Each column counts the checks that were actually computed
        ' (cnt) and how many of them have a non-zero fail flag (ng), using the same inclusion
        ' rules as the Set_Result_* routines.
        Dim i As Integer
        Dim ng As Integer
        Dim cnt As Integer
        Dim fnt As System.Drawing.Font = New System.Drawing.Font("MS UI Gothic", 20)

        Grid.BorderStyle = BorderStyle.None
        ' The code below addresses columns 0–5 directly, so the grid needs at least six columns
        ' once this call returns.
        Grid.Set_GridofRowCount_TxtAll(6)
        Grid.RowHeadersWidth = 179
        Grid.RowCount = 1
        Grid.Columns(0).HeaderCell.Value = "矢板" & vbCr & "応力"
        Grid.Columns(1).HeaderCell.Value = "矢板" & vbCr & "変位"
        Grid.Columns(2).HeaderCell.Value = "タイ材"
        Grid.Columns(3).HeaderCell.Value = "腹起こし"
        Grid.Columns(4).HeaderCell.Value = "壁体滑動"
        Grid.Columns(5).HeaderCell.Value = "中詰" & vbCr & "せん断"
        Grid.Rows(0).Height = 41
        Grid.DefaultCellStyle.Font = moFnt

        Dim wd As Single
        Dim ht As Single
        Dim j As Integer
        For j = 0 To Grid.Rows.Count - 1
            Grid.Rows(j).DefaultCellStyle.Font = fnt
        Next

        For col As Integer = 0 To 5
            ng = 0
            cnt = 0
            Select Case col
                Case 0
                    '*** 矢板応力
                    For i = 0 To Rst.wcnt - 1
                        ' Counts every computed row of every Rst.wcnt case. With wcnt = 2 and
                        ' Cal_sw = 1,1,0,0, cnt = 4, and any single non-zero ohnt makes the column
                        ' fail.
                        For ptn As Integer = 0 To 3
                            If Rst.Cal_sw(ptn) <> 0 Then
                                cnt = cnt + 1
                                If Rst.ohnt(ptn, i) <> 0 Then ng = ng + 1
                            End If
                        Next
                    Next
                Case 1
                    '*** 矢板変位
                    If Rst.cl_sw <> 0 Then
                        ' Cases are counted only when Rst.cl_sw is non-zero and that case's
                        ' Rst.hFlg is 0, the same cases Set_Result_Ydx would draw.
                        For i = 0 To Rst.wcnt - 1
                            If Rst.hFlg(i) = 0 Then
                                cnt = cnt + 1
                                If Rst.chnt(i) <> 0 Then ng = ng + 1
                            End If
                        Next
                    End If
                Case 2
                    '*** タイ材
                    For i = 0 To Rst.vcnt - 1
                        ' Every one of the Rst.vcnt cases counts, because Set_Result_Tzi has no
                        ' hidden state.
                        cnt = cnt + 1
                        If Rst.thnt(i) <> 0 Then ng = ng + 1
                    Next
                Case 3
                    '*** 腹起し
                    For i = 0 To Rst.vcnt - 1
                        cnt = cnt + 1
                        If Rst.hhnt(i) <> 0 Then ng = ng + 1
                    Next
                Case 5
                    '*** 中詰せん断
                    If Rst.nksw <> 0 Then
                        ' Counts at most two rows, and does not depend on any case, matching
                        ' Set_Result_Nks.
                        For i = 0 To 1
                            If Rst.n_Ms(i) > 0.0 Then
                                cnt = cnt + 1
                                If Rst.nhnt(i) <> 0 Then ng = ng + 1
                            End If
                        Next
                    End If
                Case 4
                    '*** 壁体滑動
                    For i = 0 To Rst.wcnt - 1
                        ' Counts each row with a positive Rst.sg_H in each Rst.wcnt case.
                        For ptn As Integer = 0 To 1
                            If Rst.sg_H(ptn, i) > 0.0 Then
                                cnt = cnt + 1
                                If Rst.khnt(ptn, i) <> 0 Then ng = ng + 1
                            End If
                        Next
                    Next
            End Select

            i = 0
            ' cnt = 0 gives "─" on gray, meaning nothing was checked. ng = 0 gives "〇" on blue.
            ' One or more failures gives "×" on red.
            If cnt = 0 Then
                Grid.Rows(i).Cells(col).Value = "─"
                Grid.Rows(i).Cells(col).Style.BackColor = Color.DarkGray
            ElseIf ng = 0 Then
                Grid.Rows(i).Cells(col).Value = "〇"
                Grid.Rows(i).Cells(col).Style.BackColor = Color.DeepSkyBlue
            Else
                Grid.Rows(i).Cells(col).Value = "×"
                Grid.Rows(i).Cells(col).Style.BackColor = Color.Tomato
            End If
            Grid.Rows(i).Cells(col).Style.Alignment = DataGridViewContentAlignment.MiddleCenter
            Grid.Rows(i).Cells(col).Style.ForeColor = Color.White
            Grid.Rows(i).Cells(col).ReadOnly = True
        Next

        Grid.ColumnHeadersHeightSizeMode = DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        Grid.BorderStyle = BorderStyle.None
        Grid.ColumnHeadersHeight = 52
        ' Fixed sizes make the grid exactly fit its content. Six columns of 73 plus 1 give a width
        ' of 439, and a header of 52 plus the visible row of 41 give a height of 93.
        For j = 0 To Grid.ColumnCount - 1
            Grid.Columns(j).Width = 73
        Next
        Grid.RowHeadersVisible = False

        wd = 1
        ht = Grid.ColumnHeadersHeight
        For j = 0 To Grid.Columns.Count - 1
            wd = wd + Grid.Columns(j).Width
        Next
        For j = 0 To Grid.Rows.Count - 1
            If Grid.Rows(j).Visible Then
                ht = ht + Grid.Rows(j).Height
            End If
        Next
        Grid.Width = CInt(wd)
        Grid.Height = CInt(ht)

        ' Moving the current cell to (0, 0) and clearing the selection leaves no cell highlighted.
        ' Any exception here is caught and ignored, so loading carries on.
        Try
            Grid.CurrentCell = Grid(0, 0)
            Grid.CurrentCell.Selected = False
            Grid.CurrentRow.Selected = False
        Catch ex As Exception
        End Try

    End Sub

End Class
