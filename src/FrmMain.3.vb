' Keeps the main form's tab pages in step with two parallel data structures, NORNELOR and CDY.
' SetTabData fills a tab's controls from NORNELOR and GetTabData routes to the matching read-back
' routine. ChkTabData compares NORNELOR with CDY field by field for the selected tab, and falls
' through to the menu-condition comparison when the tab shows no difference. A difference found by
' either stage sets FState.Dirty and FState.CAL to -1, and nothing here clears them. Indices 0 and
' 9 are handled by routines of this form, while most other indices are forwarded to per-tab forms
' such as FrmM_JbkSgn and FrmM_YitSgn.
Imports Microsoft.VisualBasic
Imports System.Math
Imports System.Windows.Forms
Partial Public Class FrmMain 'v2.0.32
    Inherits System.Windows.Forms.Form

    '********************************************************************************************
    'MODULE       :: フォームＭ＿メイン
    '機能         :: メイン画面入力を行う
    '********************************************************************************************

    '************************************************
    '機能      :: TabItemデータのチェック処理 *2.0.7
    '入力      :: Index
    '処理      :: 
    '出力      :: 0=NG -1=OK
    '備考      ::
    '************************************************
    Private Sub ChkTabData(ByVal Index As Integer)
        ' Method is 0 when NORNELOR matches CDY and -1 when any compared field differs, whatever the
        ' header says.
        Dim Method As Integer = 0
        ' A negative Index skips both comparison stages and leaves FState untouched.
        If Index >= 0 Then
            ' Indices 7 and 10, and any index above 11, match no case, so Method stays 0 and only
            ' the menu comparison below decides the result.
            Select Case Index
                Case 0 : Method = Chk_TabData_Khn()
                Case 1 : Method = Chk_TabData_Jbk()
                Case 2 : Method = FrmM_YitSgn.Chk_TabData_Yit()
                Case 3 : Method = FrmM_TziSgn.Chk_TabData_Tzi()
                Case 4 : Method = FrmM_DosJkn.Chk_TabData_Dos()
                ' CInt converts the result to the Integer that Method holds; a Boolean True would
                ' become -1, the same value the other checks use for a difference.
                Case 5 : Method = CInt(FrmM_NinDos.Chk_TabData_NDs()) ' *v4.0.7#15
                Case 6 : Method = FrmM_FskSgn.Chk_TabData_Fsk()
                Case 8 : Method = FrmM_CalJkn.Chk_TabData_Cal()
                ' The result of this call is not assigned, so for tab 9 Method stays 0 and the
                ' outcome rests on Chk_MnuData alone.
                Case 9 : Call Chk_TabData_Gnk()
                Case 11 : Method = FrmM_OthGyk.Chk_TabData_Gyk()
            End Select
            ' The menu-level comparison runs only when the tab found no difference, because a tab
            ' difference already settles the outcome.
            If Method = 0 Then Method = Chk_MnuData()
            '2.0.22
            If Method = -1 Then
                ' Both flags receive -1 here; when nothing differs they keep whatever value they
                ' already had, so this routine can raise them but never lower them.
                FState.Dirty = Method : FState.CAL = Method
            End If
        End If
    End Sub
    '************************************************
    '機能      :: MnuItemデータのチェック処理
    '入力      ::
    '処理      :: 
    '出力      :: 0=NG -1=OK
    '備考      ::
    '************************************************
    Private Function Chk_MnuData() As Integer
        ' Each block compares counts first, so the loops only index arrays when NORNELOR and CDY have
        ' the same length. Method is never reset once set to -1.
        Dim Method As Integer = 0
        '******** 条文選択条件 ********
        If NORNELOR.Kzi.ny.aycc <> CDY.Kzi.ny.aycc Then
            Method = -1
        Else
            For i = 0 To NORNELOR.Kzi.ny.aycc - 1
                ' Every position is visited even after a difference is found; unlike the point
                ' loop in Chk_TabData_Jbk, there is no early exit.
                If NORNELOR.Kzi.ny.ayno(i) <> CDY.Kzi.ny.ayno(i) Then Method = -1
            Next
        End If
        '******** ナビ表示条件 ********
        If NORNELOR.Nya.count <> CDY.Nya.count Then
            Method = -1
        Else
            For i = 0 To NORNELOR.Nya.count - 1
                ' Five parallel arrays are compared per entry; with count 2, for example, indices
                ' 0 and 1 of ZZ, II, ysw, W and nm are all checked.
                If NORNELOR.Nya.ZZ(i) <> CDY.Nya.ZZ(i) Then Method = -1
                If NORNELOR.Nya.II(i) <> CDY.Nya.II(i) Then Method = -1
                If NORNELOR.Nya.ysw(i) <> CDY.Nya.ysw(i) Then Method = -1
                If NORNELOR.Nya.W(i) <> CDY.Nya.W(i) Then Method = -1
                If NORNELOR.Nya.nm(i) <> CDY.Nya.nm(i) Then Method = -1
            Next
        End If
        '******** ナビ表示 (Hrs0644) ********
        If NORNELOR.Hrs.count <> CDY.Hrs.count Then
            Method = -1
        Else
            ' sw is compared for every entry. The name and the ii/zz values are compared only when
            ' NORNELOR's dsw is nonzero.
            For i = 0 To NORNELOR.Hrs.count
                ' sw is read through the Tai member on both sides, while the other fields of this
                ' block come straight from Hrs.
                If NORNELOR.Tai.Hrs.sw(i) <> CDY.Tai.Hrs.sw(i) Then Method = -1
                If NORNELOR.Hrs.dsw(i) <> 0 Then
                    If NORNELOR.Hrs.hnm(i) <> CDY.Hrs.hnm(i) Then Method = -1
                    If NORNELOR.Hrs.ii(i) <> CDY.Hrs.ii(i) Then Method = -1
                    If NORNELOR.Hrs.zz(i) <> CDY.Hrs.zz(i) Then Method = -1
                End If
            Next
        End If
        ' Returns -1 if any of the three blocks found a difference, otherwise 0.
        Chk_MnuData = Method
    End Function

    '************************************************
    '機能      :: 共通条件入力画面のチェック処理
    '入力      :: 
    '処理      :: 
    '出力      :: 0=NG -1=OK
    '備考      ::
    '************************************************
    Private Function Chk_TabData_Khn() As Integer
        ' Every comparison runs even after one has failed, and Method only ever moves from 0 to
        ' -1, so the order of the checks does not affect the result.
        Dim Method As Integer = 0
        If NORNELOR.khn.sw_Twd <> CDY.khn.sw_Twd Then Method = -1
        If NORNELOR.khn.gname <> CDY.khn.gname Then Method = -1
        If NORNELOR.khn.sw_kjn <> CDY.khn.sw_kjn Then Method = -1
        If NORNELOR.khn.sw_BKS <> CDY.khn.sw_BKS Then Method = -1
        If NORNELOR.khn.sw_jbk <> CDY.khn.sw_jbk Then Method = -1
        If NORNELOR.khn.sw_kzo <> CDY.khn.sw_kzo Then Method = -1
        If NORNELOR.khn.ti_tnb <> CDY.khn.ti_tnb Then Method = -1
        If NORNELOR.khn.tn_tei <> CDY.khn.tn_tei Then Method = -1
        If NORNELOR.khn.tz_tnb <> CDY.khn.tz_tnb Then Method = -1
        If NORNELOR.khn.yt_tnb <> CDY.khn.yt_tnb Then Method = -1
        If NORNELOR.khn.tn_hba <> CDY.khn.tn_hba Then Method = -1
        If NORNELOR.khn.kt_lvl <> CDY.khn.kt_lvl Then Method = -1
        If NORNELOR.khn.kt_bet <> CDY.khn.kt_bet Then Method = -1
        If NORNELOR.khn.kgn_ps <> CDY.khn.kgn_ps Then Method = -1
        If NORNELOR.khn.sw_ytb <> CDY.khn.sw_ytb Then Method = -1
        ' ngbk_h has two entries, which Set_TabData_Khn shows in Txt_gm000(17) and Txt_gm000(18).
        For i = 0 To 1
            If NORNELOR.khn.ngbk_h(i) <> CDY.khn.ngbk_h(i) Then Method = -1
        Next
        ' Three entries each of c_case, rwl, hwl, lwl and n_choi are compared, including index 1
        ' and hwl(2), which Set_TabData_Khn does not place on the tab.
        For i = 0 To 3 - 1
            If NORNELOR.khn.c_case(i) <> CDY.khn.c_case(i) Then Method = -1
            If NORNELOR.khn.rwl(i) <> CDY.khn.rwl(i) Then Method = -1
            If NORNELOR.khn.hwl(i) <> CDY.khn.hwl(i) Then Method = -1
            If NORNELOR.khn.lwl(i) <> CDY.khn.lwl(i) Then Method = -1
            If NORNELOR.khn.n_choi(i) <> CDY.khn.n_choi(i) Then Method = -1
        Next
        If NORNELOR.khn.rwl_sw <> CDY.khn.rwl_sw Then Method = -1
        If NORNELOR.khn.t_case <> CDY.khn.t_case Then Method = -1
        If NORNELOR.khn.sig_s <> CDY.khn.sig_s Then Method = -1
        If NORNELOR.khn.gnm_w <> CDY.khn.gnm_w Then Method = -1
        ' pdw_sayo_sw is compared here, although Set_TabData_Khn sets no control from it.
        If NORNELOR.khn.pdw_sayo_sw <> CDY.khn.pdw_sayo_sw Then Method = -1
        '******** 爆轟設定入力 ********
        If NORNELOR.BKS.d_Sh <> CDY.BKS.d_Sh Then Method = -1
        For i = 0 To 2
            If NORNELOR.BKS.YNF.GR(i) <> CDY.BKS.YNF.GR(i) Then Method = -1
            If NORNELOR.BKS.YNF.GS(i) <> CDY.BKS.YNF.GS(i) Then Method = -1
            If NORNELOR.BKS.YNF.mG(i) <> CDY.BKS.YNF.mG(i) Then Method = -1
        Next
        For i = 0 To 1
            If NORNELOR.BKS.YNT.GR(i) <> CDY.BKS.YNT.GR(i) Then Method = -1
            If NORNELOR.BKS.YNT.GS(i) <> CDY.BKS.YNT.GS(i) Then Method = -1
            If NORNELOR.BKS.YNT.mG(i) <> CDY.BKS.YNT.mG(i) Then Method = -1
            If NORNELOR.BKS.YOF.GR(i) <> CDY.BKS.YOF.GR(i) Then Method = -1
            If NORNELOR.BKS.YOF.GS(i) <> CDY.BKS.YOF.GS(i) Then Method = -1
            If NORNELOR.BKS.YOF.mG(i) <> CDY.BKS.YOF.mG(i) Then Method = -1
            If NORNELOR.BKS.YOT.GR(i) <> CDY.BKS.YOT.GR(i) Then Method = -1
            If NORNELOR.BKS.YOT.GS(i) <> CDY.BKS.YOT.GS(i) Then Method = -1
            If NORNELOR.BKS.YOT.mG(i) <> CDY.BKS.YOT.mG(i) Then Method = -1
            If NORNELOR.BKS.TOK.GR(i) <> CDY.BKS.TOK.GR(i) Then Method = -1
            If NORNELOR.BKS.TOK.GS(i) <> CDY.BKS.TOK.GS(i) Then Method = -1
            If NORNELOR.BKS.TOK.mG(i) <> CDY.BKS.TOK.mG(i) Then Method = -1
            If NORNELOR.BKS.HOS.GR(i) <> CDY.BKS.HOS.GR(i) Then Method = -1
            If NORNELOR.BKS.HOS.GS(i) <> CDY.BKS.HOS.GS(i) Then Method = -1
            If NORNELOR.BKS.HOS.mG(i) <> CDY.BKS.HOS.mG(i) Then Method = -1
            If NORNELOR.BKS.NKS.GR(i) <> CDY.BKS.NKS.GR(i) Then Method = -1
            If NORNELOR.BKS.NKS.GS(i) <> CDY.BKS.NKS.GS(i) Then Method = -1
            If NORNELOR.BKS.NKS.mG(i) <> CDY.BKS.NKS.mG(i) Then Method = -1
            If NORNELOR.BKS.KTD.GR(i) <> CDY.BKS.KTD.GR(i) Then Method = -1
            If NORNELOR.BKS.KTD.GS(i) <> CDY.BKS.KTD.GS(i) Then Method = -1
            If NORNELOR.BKS.KTD.mG(i) <> CDY.BKS.KTD.mG(i) Then Method = -1
        Next
        '******** 風圧より設計荷重 ********
        If NORNELOR.SFE.f_sw <> CDY.SFE.f_sw Then Method = -1
        ' Four arrays of three entries are compared, matching the twelve Txt_gmSAF boxes filled by
        ' Set_TabData_Khn.
        For i = 0 To 2  'v3.0.12+
            If NORNELOR.SFE.Free_Nir_K(i) <> CDY.SFE.Free_Nir_K(i) Then Method = -1
            If NORNELOR.SFE.Twam_Nir_K(i) <> CDY.SFE.Twam_Nir_K(i) Then Method = -1
            If NORNELOR.SFE.NKD_Sndn_K(i) <> CDY.SFE.NKD_Sndn_K(i) Then Method = -1
            If NORNELOR.SFE.Blck_KTD_K(i) <> CDY.SFE.Blck_KTD_K(i) Then Method = -1
        Next
        Chk_TabData_Khn = Method
    End Function
    '************************************************
    '機能      :: 一般条件入力画面のチェック処理
    '入力      :: 
    '処理      :: 
    '出力      :: 0=NG -1=OK
    '備考      ::
    '************************************************
    Private Function Chk_TabData_Jbk() As Integer
        Dim Method As Integer = 0
        ' A changed point count marks the tab as different without reading any coordinates.
        If NORNELOR.jbk.np <> CDY.jbk.np Then
            Method = -1
        Else
            For m = 0 To NORNELOR.jbk.np - 1
                ' Exit For leaves only the point loop once a coordinate differs; the gm and yit_ps
                ' checks below still run, though they can no longer change the result.
                If NORNELOR.jbk.xx(m) <> CDY.jbk.xx(m) Then Method = -1 : Exit For  ' *2.0.31
                If NORNELOR.jbk.yy(m) <> CDY.jbk.yy(m) Then Method = -1 : Exit For  ' *2.0.31
            Next
        End If
        ' Both gm entries are compared regardless of the outcome of the point check.
        For i = 0 To 1
            If NORNELOR.jbk.gm(i) <> CDY.jbk.gm(i) Then Method = -1
        Next
        If NORNELOR.jbk.yit_ps <> CDY.jbk.yit_ps Then Method = -1
        Chk_TabData_Jbk = Method
    End Function
    '************************************************
    '機能      :: ９_自重・荷重 入力画面のチェック処理
    '入力      :: 
    '処理      :: 0=NG -1=OK
    '出力      ::
    '備考      ::
    '************************************************
    Private Function Chk_TabData_Nmi() As Integer
        ' The checks cover vertical loads (htd 2 by 2, htg 6 by 2), wind loads (4 entries of 15
        ' arrays) and seismic loads (8 entries of 15 arrays).
        Dim Method As Integer = 0, iv As Integer, ix As Integer
        '******** 鉛直方向荷重 ********
        If NORNELOR.Njk.kij <> CDY.Njk.kij Then Method = -1
        ' htd holds two records, each with two switch values and two position values; iv selects
        ' the record and irk selects the slot.
        For iv = 0 To 1 'v4.0.3#4
            For irk = 0 To 1
                If NORNELOR.Njk.htd(iv).hts_sw(irk) <> CDY.Njk.htd(iv).hts_sw(irk) Then Method = -1
                If NORNELOR.Njk.htd(iv).hts_ps(irk) <> CDY.Njk.htd(iv).hts_ps(irk) Then Method = -1
            Next
        Next
        ' htg uses the same two-slot layout across six records.
        For iv = 0 To 5 'v4.0.3#4
            For ix = 0 To 1
                If NORNELOR.Njk.htg(iv).hts_ps(ix) <> CDY.Njk.htg(iv).hts_ps(ix) Then Method = -1
                If NORNELOR.Njk.htg(iv).hts_sw(ix) <> CDY.Njk.htg(iv).hts_sw(ix) Then Method = -1
            Next
        Next
        '******** 風荷重 ********
        For iv = 0 To 3 'v4.0.3#4
            If NORNELOR.Njk.sw1(iv) <> CDY.Njk.sw1(iv) Then Method = -1
            If NORNELOR.Njk.sw2(iv) <> CDY.Njk.sw2(iv) Then Method = -1
            If NORNELOR.Njk.sw3(iv) <> CDY.Njk.sw3(iv) Then Method = -1
            If NORNELOR.Njk.sw4(iv) <> CDY.Njk.sw4(iv) Then Method = -1
            If NORNELOR.Njk.hy(iv) <> CDY.Njk.hy(iv) Then Method = -1
            If NORNELOR.Njk.hd(iv) <> CDY.Njk.hd(iv) Then Method = -1
            If NORNELOR.Njk.ll(iv) <> CDY.Njk.ll(iv) Then Method = -1
            If NORNELOR.Njk.tt(iv) <> CDY.Njk.tt(iv) Then Method = -1
            If NORNELOR.Njk.bt(iv) <> CDY.Njk.bt(iv) Then Method = -1
            If NORNELOR.Njk.hb(iv) <> CDY.Njk.hb(iv) Then Method = -1
            If NORNELOR.Njk.sw_ram(iv) <> CDY.Njk.sw_ram(iv) Then Method = -1
            If NORNELOR.Njk.h0d(iv) <> CDY.Njk.h0d(iv) Then Method = -1
            If NORNELOR.Njk.ram0(iv) <> CDY.Njk.ram0(iv) Then Method = -1
            If NORNELOR.Njk.ram1(iv) <> CDY.Njk.ram1(iv) Then Method = -1
            If NORNELOR.Njk.ram2(iv) <> CDY.Njk.ram2(iv) Then Method = -1
        Next
        '******** 地震荷重 ********
        For iv = 0 To 7 'v4.0.3#4
            If NORNELOR.Njk.swTnm(iv) <> CDY.Njk.swTnm(iv) Then Method = -1
            If NORNELOR.Njk.sw_cA(iv) <> CDY.Njk.sw_cA(iv) Then Method = -1
            If NORNELOR.Njk.swhHD(iv) <> CDY.Njk.swhHD(iv) Then Method = -1
            If NORNELOR.Njk.sw_nk(iv) <> CDY.Njk.sw_nk(iv) Then Method = -1
            If NORNELOR.Njk.AlphI(iv) <> CDY.Njk.AlphI(iv) Then Method = -1
            If NORNELOR.Njk.Eetaf(iv) <> CDY.Njk.Eetaf(iv) Then Method = -1
            If NORNELOR.Njk.EetaB(iv) <> CDY.Njk.EetaB(iv) Then Method = -1
            If NORNELOR.Njk.Alphf(iv) <> CDY.Njk.Alphf(iv) Then Method = -1
            If NORNELOR.Njk.Alphr(iv) <> CDY.Njk.Alphr(iv) Then Method = -1
            If NORNELOR.Njk.smlaI(iv) <> CDY.Njk.smlaI(iv) Then Method = -1
            If NORNELOR.Njk.smlaB(iv) <> CDY.Njk.smlaB(iv) Then Method = -1
            If NORNELOR.Njk.Alph_(iv) <> CDY.Njk.Alph_(iv) Then Method = -1
            If NORNELOR.Njk.ramda(iv) <> CDY.Njk.ramda(iv) Then Method = -1
            If NORNELOR.Njk.ChoiN(iv) <> CDY.Njk.ChoiN(iv) Then Method = -1
            If NORNELOR.Njk.setwH(iv) <> CDY.Njk.setwH(iv) Then Method = -1
        Next
        Chk_TabData_Nmi = Method
    End Function


    ''' <summary>
    ''' With an empty body the function returns Integer's default of 0, so it never reports a
    ''' difference.
    ''' </summary>
    Private Function Chk_TabData_Gnk() As Integer

    End Function
    '************************************************
    '機能      :: TabItemのデータをフォームへセット
    '入力      :: Index
    '処理      :: 
    '出力      :: 
    '備考      ::
    '************************************************
    Private Sub SetTabData(ByVal Index As Integer)
        ' Each case hands the tab's fill work to one routine and then leaves. Index 7 is filled
        ' here although ChkTabData and GetTabData have no case for it; 10 and any other unmatched
        ' index do nothing.
        Select Case Index
            Case 0 : Call Set_TabData_Khn() : Exit Sub
            Case 1 : Call FrmM_JbkSgn.Set_TabData_Jbk() : Exit Sub  '*2.0.31
            Case 2 : Call FrmM_YitSgn.Set_TabData_Yit() : Exit Sub  '*2.0.31
            Case 3 : Call FrmM_TziSgn.Set_TabData_Tzi() : Exit Sub  '*2.0.31
            Case 4 : Call FrmM_DosJkn.Set_TabData_Dos() : Exit Sub  '*2.0.31
            Case 5 : Call FrmM_NinDos.Set_TabData_NDs() : Exit Sub  '*2.0.31
            Case 6 : Call FrmM_FskSgn.Set_TabData_Fsk() : Exit Sub  '*2.0.31
            Case 7 : Call FrmM_MskDat.Set_TabData_Msk() : Exit Sub
            Case 8 : Call FrmM_CalJkn.Set_TabData_Cal() : Exit Sub  '*2.0.31
            Case 9 : Call Set_TabData_Gnk() : Exit Sub
            Case 11 : Call FrmM_OthGyk.Set_TabData_Gyk() : Exit Sub  '*2.0.31
            Case Else : Exit Sub
        End Select

    End Sub

    '************************************************
    '機能      :: TabItem 共通条件 のデータをフォームへセット
    '入力      :: 
    '処理      :: 
    '出力      :: 
    '備考      ::
    '************************************************
    Private Sub Set_TabData_Khn()
        Dim i3 As Integer
        Txt_gm0000.Text = NORNELOR.khn.gname
        ' Opt_gm000 is one control array split into groups of option buttons. Each switch value
        ' plus its group offset picks the button, so sw_kzo = 1 checks Opt_gm000(3) and sw_BKS = 0
        ' checks Opt_gm000(4).
        Opt_gm000(NORNELOR.khn.sw_kjn + 0).Checked = True
        Opt_gm000(NORNELOR.khn.sw_kzo + 2).Checked = True
        Opt_gm000(NORNELOR.khn.sw_BKS + 4).Checked = True    ' *v4.0.0
        '
        Select Case NORNELOR.khn.sw_Twd
            ' Only 0 and 1 select a button; any other sw_Twd value leaves both buttons as they
            ' were, and the same holds for sw_jbk below.
            Case 0 : Opt_gm0006.Checked = True
            Case 1 : Opt_gm0007.Checked = True
        End Select
        Select Case NORNELOR.khn.sw_jbk
            Case 0 : Opt_gm0008.Checked = True
            Case 1 : Opt_gm0009.Checked = True
        End Select
        '
        Txt_gm000(1).Text = Format(NORNELOR.khn.ti_tnb, "#0.000")
        Txt_gm000(2).Text = Format(NORNELOR.khn.tz_tnb, "#0.000")
        Txt_gm000(3).Text = Format(NORNELOR.khn.tn_tei, "#0.000")
        Txt_gm000(4).Text = Format(NORNELOR.khn.kt_lvl, "#0.000")

        Txt_gm000(5).Text = Format(NORNELOR.khn.tn_hba, "#0.000")
        Txt_gm000(6).Text = Format(NORNELOR.khn.kgn_ps, "#0.000")
        ' kt_bet is the only value in this block shown with one decimal, so 12.34 appears as 12.3.
        Txt_gm000(7).Text = Format(NORNELOR.khn.kt_bet, "#0.0")
        Txt_gm000(19).Text = Format(NORNELOR.khn.yt_tnb, "#0.000") 'v2.0.25

        For i = 0 To 1
            ' ngbk_h(0) and ngbk_h(1) go to Txt_gm000(17) and (18), between sig_s and gnm_w at 15
            ' and 16 and yt_tnb at 19.
            Txt_gm000(i + 17).Text = Format(NORNELOR.khn.ngbk_h(i), "#0.000")
        Next

        Select Case NORNELOR.khn.sw_ytb
            ' The check box is inverted: sw_ytb = 0 checks Chk_gm0010, and any other value clears
            ' it.
            Case 0 : Chk_gm0010.Checked = True
            Case Else : Chk_gm0010.Checked = False
        End Select
        For i = 0 To 2
            ' For c_case values 0 or 1 this clears the box, and other values leave it as it is;
            ' the loop after the water levels sets each box again from c_case, so that later
            ' assignment decides the final state.
            Select Case NORNELOR.khn.c_case(i)
                Case 0 : Chk_gm000(i).Checked = False
                Case 1 : Chk_gm000(i).Checked = False
            End Select
        Next
        If NORNELOR.khn.t_case = 0 Then
            Chk_gm0003.Checked = False
        Else
            Chk_gm0003.Checked = True
        End If
        ' rwl_sw uses offset 10 in the same option array, so rwl_sw = 1 checks Opt_gm000(11).
        Opt_gm000(NORNELOR.khn.rwl_sw + 10).Checked = True
        i3 = 8
        ' With i3 = 8, the water levels fill Txt_gm000(8) to (14): hwl, lwl, n_choi and rwl of
        ' entry 0, then lwl, rwl and n_choi of entry 2. Entry 1 and hwl(2) have no box here.
        Txt_gm000(i3 + 0).Text = Format(NORNELOR.khn.hwl(0), "#0.000")
        Txt_gm000(i3 + 1).Text = Format(NORNELOR.khn.lwl(0), "#0.000")
        Txt_gm000(i3 + 2).Text = Format(NORNELOR.khn.n_choi(0), "#0.000")
        Txt_gm000(i3 + 3).Text = Format(NORNELOR.khn.rwl(0), "#0.000")

        Txt_gm000(i3 + 4).Text = Format(NORNELOR.khn.lwl(2), "#0.000")
        Txt_gm000(i3 + 5).Text = Format(NORNELOR.khn.rwl(2), "#0.000")
        Txt_gm000(i3 + 6).Text = Format(NORNELOR.khn.n_choi(2), "#0.000")

        For i = 0 To 2
            ' Assigning the Integer to Checked converts it to Boolean, so 0 clears the box and any
            ' nonzero value checks it.
            Chk_gm000(i).Checked = NORNELOR.khn.c_case(i)
        Next
        Txt_gm000(15).Text = Format(NORNELOR.khn.sig_s, "#0.0")
        Txt_gm000(16).Text = Format(NORNELOR.khn.gnm_w, "#0.0")
        '******** 爆轟設定入力 ********
        Select Case NORNELOR.BKS.d_Sh
            ' d_Sh = 0 picks Opt_BKS000 and every other value picks Opt_BKS001, so one of the two
            ' buttons is always set.
            Case 0 : Opt_BKS000.Checked = True
            Case Else : Opt_BKS001.Checked = True
        End Select
        For i = 0 To 2
            ' YNF has three entries per array, so its GR, GS and mG values take Txt_gmBKS(0 to 2),
            ' (3 to 5) and (6 to 8).
            Txt_gmBKS(i + 0).Text = Format(NORNELOR.BKS.YNF.GR(i), "#0.00")
            Txt_gmBKS(i + 3).Text = Format(NORNELOR.BKS.YNF.GS(i), "#0.00")
            Txt_gmBKS(i + 6).Text = Format(NORNELOR.BKS.YNF.mG(i), "#0.00")
        Next
        For i = 0 To 1
            ' From here on, each group has two entries per array and takes six boxes in GR, GS, mG
            ' order, starting at 9, 15, 21, 27, 33, 39 and 45; NKS.GS(1), for example, lands in
            ' Txt_gmBKS(42).
            Txt_gmBKS(i + 9).Text = Format(NORNELOR.BKS.YNT.GR(i), "#0.00")
            Txt_gmBKS(i + 11).Text = Format(NORNELOR.BKS.YNT.GS(i), "#0.00")
            Txt_gmBKS(i + 13).Text = Format(NORNELOR.BKS.YNT.mG(i), "#0.00")
        Next
        For i = 0 To 1
            Txt_gmBKS(i + 15).Text = Format(NORNELOR.BKS.YOF.GR(i), "#0.00")
            Txt_gmBKS(i + 17).Text = Format(NORNELOR.BKS.YOF.GS(i), "#0.00")
            Txt_gmBKS(i + 19).Text = Format(NORNELOR.BKS.YOF.mG(i), "#0.00")
        Next
        For i = 0 To 1
            Txt_gmBKS(i + 21).Text = Format(NORNELOR.BKS.YOT.GR(i), "#0.00")
            Txt_gmBKS(i + 23).Text = Format(NORNELOR.BKS.YOT.GS(i), "#0.00")
            Txt_gmBKS(i + 25).Text = Format(NORNELOR.BKS.YOT.mG(i), "#0.00")
        Next
        For i = 0 To 1
            Txt_gmBKS(i + 27).Text = Format(NORNELOR.BKS.TOK.GR(i), "#0.00")
            Txt_gmBKS(i + 29).Text = Format(NORNELOR.BKS.TOK.GS(i), "#0.00")
            Txt_gmBKS(i + 31).Text = Format(NORNELOR.BKS.TOK.mG(i), "#0.00")
        Next
        For i = 0 To 1
            Txt_gmBKS(i + 33).Text = Format(NORNELOR.BKS.HOS.GR(i), "#0.00")
            Txt_gmBKS(i + 35).Text = Format(NORNELOR.BKS.HOS.GS(i), "#0.00")
            Txt_gmBKS(i + 37).Text = Format(NORNELOR.BKS.HOS.mG(i), "#0.00")
        Next
        For i = 0 To 1
            Txt_gmBKS(i + 39).Text = Format(NORNELOR.BKS.NKS.GR(i), "#0.00")
            Txt_gmBKS(i + 41).Text = Format(NORNELOR.BKS.NKS.GS(i), "#0.00")
            Txt_gmBKS(i + 43).Text = Format(NORNELOR.BKS.NKS.mG(i), "#0.00")
        Next
        For i = 0 To 1
            Txt_gmBKS(i + 45).Text = Format(NORNELOR.BKS.KTD.GR(i), "#0.00")
            Txt_gmBKS(i + 47).Text = Format(NORNELOR.BKS.KTD.GS(i), "#0.00")
            Txt_gmBKS(i + 49).Text = Format(NORNELOR.BKS.KTD.mG(i), "#0.00")
        Next
        '******** 風圧より設計荷重 ********
        Select Case NORNELOR.SFE.f_sw
            ' Only f_sw values 0 and 1 set a button; any other value leaves both buttons
            ' unchanged.
            Case 0 : Opt_SAF000.Checked = True
            Case 1 : Opt_SAF001.Checked = True
        End Select
        For i = 0 To 2
            ' The four three-entry arrays fill Txt_gmSAF in blocks of three, so Twam_Nir_K(2) goes
            ' to Txt_gmSAF(5).
            Txt_gmSAF(i + 0).Text = Format(NORNELOR.SFE.Free_Nir_K(i), "#0.0")
            Txt_gmSAF(i + 3).Text = Format(NORNELOR.SFE.Twam_Nir_K(i), "#0.0")
            Txt_gmSAF(i + 6).Text = Format(NORNELOR.SFE.NKD_Sndn_K(i), "#0.0")
            Txt_gmSAF(i + 9).Text = Format(NORNELOR.SFE.Blck_KTD_K(i), "#0.0")
        Next
    End Sub

    '************************************************
    '機能      :: TabItem 幹構造　のデータをフォームへセット
    '入力      :: 
    '処理      :: 
    '出力      :: 
    '備考      ::
    '************************************************
    Private Sub Set_TabData_Gnk()
    End Sub

    '************************************************
    '機能      :: フォームのデータをTabItemへセット
    '入力      :: 
    '処理      :: 
    '出力      :: 
    '備考      ::
    '************************************************
    Private Sub GetTabData(ByVal Index As Integer)
        ' Indices 0 and 9 are read back by routines of this form and the rest by the per-tab
        ' forms. Unlike SetTabData there is no case 7, so tab 7 is filled but not read back here.
        Select Case Index
            Case 0 : Call Get_TabData_Khn() : Exit Sub
            Case 1 : Call FrmM_JbkSgn.Get_TabData_Jbk() : Exit Sub  '*2.0.31
            Case 2 : Call FrmM_YitSgn.Get_TabData_Yit() : Exit Sub  '*2.0.31
            Case 3 : Call FrmM_TziSgn.Get_TabData_Tzi() : Exit Sub  '*2.0.31
            Case 4 : Call FrmM_DosJkn.Get_TabData_Dos() : Exit Sub  '*2.0.31
            Case 5 : Call FrmM_NinDos.Get_TabData_NDs() : Exit Sub  '*2.0.31
            Case 6 : Call FrmM_FskSgn.Get_TabData_Fsk() : Exit Sub  '*2.0.31
            Case 8 : Call FrmM_CalJkn.Get_TabData_Cal() : Exit Sub  '*2.0.31
            Case 9 : Call Get_TabData_Gnk() : Exit Sub
            Case 11 : Call FrmM_OthGyk.Get_TabData_Gyk() : Exit Sub  '*2.0.31
        End Select
    End Sub

End Class
