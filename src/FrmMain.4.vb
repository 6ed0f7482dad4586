' Handles the main input form's events: status-bar hints and select-all behaviour for text boxes,
' option buttons that add or remove tab pages and relabel check boxes, and the file, print and
' menu commands. Every text-box leave reformats that box by an index built from its name, then
' Get_TabData_Khn re-reads all entry controls into NORNELOR.khn, NORNELOR.BKS and NORNELOR.SFE.
' FrmM_MskDat is then refreshed when its Tab_C007 tag is non-zero. Several handlers pull digits
' out of the sender's control name with Mid and Val to choose a branch, so renaming a control
' changes what it does. New, open and recent-file commands run ChkNornelorData first, clear ToolBL
' and File_Moshiki_Flg, and finish through Set_FileOpen_Form.
Imports System.IO
Imports VB = Microsoft.VisualBasic
Imports System.Math
Imports System.IO.Compression

Partial Public Class FrmMain
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Copies every entry tab into NORNELOR.khn, NORNELOR.BKS and NORNELOR.SFE. Each option pair becomes 0 for the
    ''' first choice and 1 otherwise, so a pair with neither button checked reads as 1. This runs on
    ''' every box leave.
    ''' </summary>
    Private Sub Get_TabData_Khn()
        Const ON_St As Boolean = True
        Const OFF_St As Boolean = False
        Dim i As Integer

        ' Val turns each box's text into a Double. It reads the leading number and yields 0 for
        ' text that does not start with one, so an empty or non-numeric box stores 0 rather than
        ' raising an error. For example, "12.5m" gives 12.5.
        With NORNELOR.khn
            .gname = Txt_gm0000.Text                                            ' 構造物名称
            If Opt_gm000(0).Checked = ON_St Then                                ' 設計法(限界状態設計法)
                .sw_kjn = 0
            Else                                                                '          (許容応力度設計法)
                .sw_kjn = 1
            End If

            If Opt_gm000(2).Checked = ON_St Then                                ' 荷重(L1)
                .sw_kzo = 0
            Else                                                                '          (L1+L2)
                .sw_kzo = 1
            End If

            If Opt_gm000(4).Checked = ON_St Then                                ' 水域部分
                .sw_BKS = 0
            Else                                                                ' 非水域部分
                .sw_BKS = 1
            End If
            ' sw_Twd ends at 0 when Opt_gm0006 is checked and at 1 otherwise.
            If Opt_gm0006.Checked = True Then                                   ' 津波外力
                If Opt_gm0006.Checked = ON_St Then                              ' 津波作用時
                    .sw_Twd = 0
                End If
            Else                                                                ' 津波引波時
                .sw_Twd = 1
            End If

            If Opt_gm0008.Checked = ON_St Then                                  ' 鋼管杭(ｸｲ打ち方向)
                .sw_jbk = 0
            Else                                                                ' H形鋼杭(腹打ち)
                .sw_jbk = 1
            End If

            ' The polarity here is the reverse of c_case and t_case below: a checked box stores 0
            ' and an unchecked one stores 1.
            If Chk_gm0010.Checked = ON_St Then
                .sw_ytb = 0                                                     ' 床付面を考慮する場合
            Else
                .sw_ytb = 1
            End If
            .ti_tnb = Val(Txt_gm000(1).Text)                                    ' 構造物天端高さ
            .tz_tnb = Val(Txt_gm000(2).Text)                                    ' 構造物前面位置
            .tn_tei = Val(Txt_gm000(3).Text)                                    ' 構造物背面位置
            .kt_lvl = Val(Txt_gm000(4).Text)                                    ' 構造物幅
            .tn_hba = Val(Txt_gm000(5).Text)                                    ' HWLより天端までの高さ
            .kgn_ps = Val(Txt_gm000(6).Text)                                    ' 杭基礎平面図 法線方向の杭配置
            .kt_bet = Val(Txt_gm000(7).Text)                                    ' 構造物繰り返し幅
            .yt_tnb = Val(Txt_gm000(19).Text)                                   ' 既設構造物天端高さ
            ' Boxes 17 and 18 fill ngbk_h(0) and ngbk_h(1).
            For i = 0 To 1
                .ngbk_h(i) = Val(Txt_gm000(i + 17).Text)                           ' 法線水深 初期値=10m
            Next i
            ' Each of the three load-case boxes maps to one element, 0 when unchecked and 1 when
            ' checked.
            For i = 0 To 2
                If Chk_gm000(i).Checked = OFF_St Then                           ' 荷重ケースの組み合わせ
                    .c_case(i) = 0
                ElseIf Chk_gm000(i).Checked = ON_St Then
                    .c_case(i) = 1
                End If
            Next i
            If Chk_gm0003.Checked = OFF_St Then                                 ' 陸上部の背面側荷重
                .t_case = 0                                                     ' なしの場合
            Else
                .t_case = 1                                                     ' 考慮する場合
            End If

            ' rwl_sw is a three-way choice: 0 when Opt_gm000(10) is checked, 1 when only (11) is,
            ' and 2 when neither is.
            If Opt_gm000(10).Checked = True Then
                .rwl_sw = 0
            ElseIf Opt_gm000(11).Checked = True Then
                .rwl_sw = 1
            Else
                .rwl_sw = 2
            End If

            '==========================================================
            i = 8
            '==========================================================
            .hwl(0) = Val(Txt_gm000(i + 0).Text)                              ' HWL
            ' i was set to 8 just above, so hwl(0) came from box 8 and this block goes on through
            ' boxes 9 to 14. For example, n_choi(2) reads box 8 + 6 = 14.
            .lwl(0) = Val(Txt_gm000(i + 1).Text)                              ' LWL
            .n_choi(0) = Val(Txt_gm000(i + 2).Text)                           ' 潮位供用年
            .rwl(0) = Val(Txt_gm000(i + 3).Text)                              ' 朔望平均満潮面（H.H.W.L)

            ' Only lwl, rwl and n_choi of case 2 are filled from the form; hwl(2) is not assigned
            ' in this routine.
            .lwl(2) = Val(Txt_gm000(i + 4).Text)                              ' 高潮時の平均水面（H.W.L)
            .rwl(2) = Val(Txt_gm000(i + 5).Text)                              ' 朔望平均干潮面（L.L.W.L)
            .n_choi(2) = Val(Txt_gm000(i + 6).Text)                           ' 潮位供用年
            For i = 0 To 2
                If Chk_gm000(i).Checked = OFF_St Then                           ' 荷重ケースの組み合わせ
                    .c_case(i) = 0
                Else
                    .c_case(i) = 1
                End If
            Next i
            ' Case 1 copies case 0, so these copies must come after the index-0 reads above.
            ' Otherwise they would take the values left over from the previous call.
            .hwl(1) = .hwl(0)
            .lwl(1) = .lwl(0)
            .rwl(1) = .rwl(0)
            .n_choi(1) = .n_choi(0)
            ' Boxes 15 and 16 close the Txt_gm000 range; with the blocks above, every index from 1
            ' to 19 is read.
            .sig_s = Val(Txt_gm000(15).Text)                                    ' 鋼管杭の許容応力度
            .gnm_w = Val(Txt_gm000(16).Text)                                    ' 鋼管杭の経験評価係数
        End With

        With NORNELOR.BKS
            ' d_Sh is 0 only when Opt_BKS000 is checked.
            If Opt_BKS000.Checked = True Then
                .d_Sh = 0                                                       '  永続状態[津波なし/施工状態]
            Else
                .d_Sh = 1                                                       ' 施工状態[津波あり]
            End If
            ' Txt_gmBKS is read in consecutive blocks per group: GR first, then GS, then mG. This
            ' first group takes three values each (boxes 0 to 8). Every later group takes two
            ' each, so a group starting at box b uses b and b+1 for GR, b+2 and b+3 for GS, and
            ' b+4 and b+5 for mG.
            For i = 0 To 2                                                      ' 主鉄筋
                .YNF.GR(i) = Val(Txt_gmBKS(i + 0).Text)                            ' 鉛直荷重永続=γbm*γfd
                .YNF.GS(i) = Val(Txt_gmBKS(i + 3).Text)                            ' 鉛直荷重L1  =γbn*γfd
                .YNF.mG(i) = Val(Txt_gmBKS(i + 6).Text)                            ' 鉛直荷重L2  =γbL*γfd
            Next i

            ' YNT starts at box 9; for example, YNT.mG(1) reads box 1 + 13 = 14.
            For i = 0 To 1                                                      ' 帯鉄筋
                .YNT.GR(i) = Val(Txt_gmBKS(i + 9).Text)                          ' 鉛直荷重永続L1=γbm*γfd
                .YNT.GS(i) = Val(Txt_gmBKS(i + 11).Text)                         ' 鉛直荷重L1  =γbn*γfd
                .YNT.mG(i) = Val(Txt_gmBKS(i + 13).Text)                         ' 鉛直荷重L2  =γbL*γfd
            Next i
            For i = 0 To 1                                                      ' 主鉄筋(引張)
                .YOF.GR(i) = Val(Txt_gmBKS(i + 15).Text)                      ' 鉛直荷重永続=γbm*γfd
                .YOF.GS(i) = Val(Txt_gmBKS(i + 17).Text)                      ' 鉛直荷重L1  =γbn*γfd
                .YOF.mG(i) = Val(Txt_gmBKS(i + 19).Text)                      ' 鉛直荷重L2  =γbL*γfd
            Next i

            ' Example: YOT.GS(1) reads box 1 + 23 = 24.
            For i = 0 To 1                                                      ' 帯鉄筋(引張)
                .YOT.GR(i) = Val(Txt_gmBKS(i + 21).Text)                      ' 鉛直荷重永続=γbm*γfd
                .YOT.GS(i) = Val(Txt_gmBKS(i + 23).Text)                      ' 鉛直荷重L1  =γbn*γfd
                .YOT.mG(i) = Val(Txt_gmBKS(i + 25).Text)                      ' 鉛直荷重L2  =γbL*γfd
            Next i

            For i = 0 To 1                                                      ' 主鉄筋
                .TOK.GR(i) = Val(Txt_gmBKS(i + 27).Text)                      ' 鉛直荷重永続=γbm*γfd
                .TOK.GS(i) = Val(Txt_gmBKS(i + 29).Text)                      ' 鉛直荷重L1  =γbn*γfd
                .TOK.mG(i) = Val(Txt_gmBKS(i + 31).Text)                      ' 鉛直荷重L2  =γbL*γfd
            Next i

            For i = 0 To 1                                                      ' 帯鉄筋
                .HOS.GR(i) = Val(Txt_gmBKS(i + 33).Text)                         ' 鉛直荷重永続=γbm*γfd
                .HOS.GS(i) = Val(Txt_gmBKS(i + 35).Text)                         ' 鉛直荷重L1  =γbn*γfd
                .HOS.mG(i) = Val(Txt_gmBKS(i + 37).Text)                         ' 鉛直荷重L2  =γbL*γfd
            Next i

            For i = 0 To 1                                                      ' 主部材
                .NKS.GR(i) = Val(Txt_gmBKS(i + 39).Text)                        ' 鉛直荷重永続=γbm*γfd
                .NKS.GS(i) = Val(Txt_gmBKS(i + 41).Text)                        ' 鉛直荷重L1  =γbn*γfd
                .NKS.mG(i) = Val(Txt_gmBKS(i + 43).Text)                        ' 鉛直荷重L2  =γbL*γfd
            Next i

            ' KTD ends the sequence at box 50, so Txt_gmBKS is read from 0 to 50 without gaps.
            For i = 0 To 1                                                      ' 連結鉄筋
                .KTD.GR(i) = Val(Txt_gmBKS(i + 45).Text)                          ' 鉛直荷重永続=γbm*γfd
                .KTD.GS(i) = Val(Txt_gmBKS(i + 47).Text)                          ' 鉛直荷重L1  =γbn*γfd
                .KTD.mG(i) = Val(Txt_gmBKS(i + 49).Text)                          ' 鉛直荷重L2  =γbL*γfd
            Next i

        End With

        With NORNELOR.SFE
            If Opt_SAF000.Checked = ON_St Then                                  ' 液状化の検討(検討する)
                .f_sw = 0
            Else                                                                '           (検討しない)
                .f_sw = 1
            End If
            ' Txt_gmSAF boxes 0 to 11 fill the four arrays in blocks of three; for example,
            ' Blck_KTD_K(2) reads box 2 + 9 = 11.
            For i = 0 To 2
                .Free_Nir_K(i) = Val(Txt_gmSAF(i + 0).Text)                     ' 自由地盤の動的せん断変化率 G0/Gmax=(σr/σv0).F-f
                .Twam_Nir_K(i) = Val(Txt_gmSAF(i + 3).Text)                     ' 液状化後の地盤の動的せん断変化率 過剰間隙水圧の影響係数P
                .NKD_Sndn_K(i) = Val(Txt_gmSAF(i + 6).Text)                     ' 液状化後の地盤の動的せん断変化率 室内せん断試験による終局せん断抵抗率 (kt.U)
                .Blck_KTD_K(i) = Val(Txt_gmSAF(i + 9).Text)                     ' ブロック上記強度増加率
            Next i
        End With
    End Sub

    Private Sub Get_TabData_Gnk()
        Const ON_St As Boolean = True
        Const OFF_St As Boolean = False

    End Sub

    ''' <summary>
    ''' The two digits at positions 7-8 of the sender's name give IX0, and those at 9-10 give IX1.
    ''' For example, Opt_gm0004 gives IX0 = 0 and IX1 = 4. A name whose first pair is not 00 leaves
    ''' without changing anything.
    ''' </summary>
    Private Sub Opt_gm0000_CheckedChanged(sender As Object, e As EventArgs) Handles Opt_gm0001.CheckedChanged, Opt_gm0000.CheckedChanged,
            Opt_gm0003.CheckedChanged, Opt_gm0002.CheckedChanged, Opt_gm0005.CheckedChanged, Opt_gm0004.CheckedChanged
        Dim IX0 As Integer, IX1 As Integer
        Dim i As Integer, n As Integer, Mode As Integer, Mode_Wv As Integer
        Dim St(3) As String
        Const ON_St As Boolean = True

        Dim Opt As RadioButton = CType(sender, RadioButton)
        IX0 = Val(Mid(Opt.Name, 7, 2))
        IX1 = Val(Mid(Opt.Name, 9, 2))

        If IX0 <> 0 Then Exit Sub

        Select Case IX1
            ' Buttons 0, 1, 4 and 5 together decide Mode and Mode_Wv. Mode is 0 only when
            ' Opt_gm0000 and Opt_gm0004 are both checked, and Mode_Wv is 0 exactly when Opt_gm0000
            ' is checked.
            Case 0, 1, 4, 5

                n = 0

                If Opt_gm0000.Checked = True Then
                    If Opt_gm0004.Checked = True Then
                        Mode = 0
                    Else
                        Mode = 1
                    End If
                    Mode_Wv = 0
                Else
                    Mode = 1
                    Mode_Wv = 1
                End If
                ' With Opt_gm0000 unchecked, Mode_Wv is 1 and Gpb_gm0009 and Chk_gm0002 become
                ' usable; Gpb_gm0014 follows Opt_gm0000 directly.
                Gpb_gm0009.Enabled = (Mode_Wv = 1)                  ' 震度計算で使用する地下水比重の有り/無し
                Gpb_gm0014.Enabled = Opt_gm0000.Checked
                Chk_gm0002.Enabled = (Mode_Wv = 1)

                ' Mode 0 shows Tab_P002 and drops Tab_P003, and Mode 1 does the opposite. Pages
                ' are looked up by Name first, so a page already present is not added a second
                ' time.
                If Mode = 0 Then

                    For i = 0 To Tab_gm(0).TabPages.Count - 1               ' レビュー()の表示
                        If Tab_gm(0).TabPages.Item(i).Name = "Tab_P002" Then
                            n = 1
                            Exit For
                        End If
                    Next i
                    If n = 0 Then
                        Tab_gm(0).TabPages.Add(Tab_P002)                    ' レビュー()の表示
                    End If

                    For i = 0 To Tab_gm(0).TabPages.Count - 1
                        If Tab_gm(0).TabPages.Item(i).Name = "Tab_P003" Then              ' タブページが存在する場合
                            n = 1
                            Exit For
                        End If
                    Next i
                    If n = 1 Then                                           ' レビュー()の非表示
                        Tab_gm(0).TabPages.Remove(Tab_P003)
                    End If
                Else
                    For i = 0 To Tab_gm(0).TabPages.Count - 1               ' レビュー()の表示
                        If Tab_gm(0).TabPages.Item(i).Name = "Tab_P002" Then
                            n = 1
                            Exit For
                        End If
                    Next i
                    If n = 1 Then
                        Tab_gm(0).TabPages.Remove(Tab_P002)                ' レビュー()の非表示
                    End If

                    ' n is cleared here so that the search for Tab_P003 starts from not-found,
                    ' whatever the Tab_P002 search found.
                    n = 0
                    For i = 0 To Tab_gm(0).TabPages.Count - 1
                        If Tab_gm(0).TabPages.Item(i).Name = "Tab_P003" Then              ' タブページが存在する場合
                            n = 1
                            Exit For
                        End If
                    Next i
                    If n = 0 Then                                           ' レビュー(杭基礎)の表示
                        Tab_gm(0).TabPages.Add(Tab_P003)
                    End If

                End If

                ' Only St(0) and St(1) reach the form in this case, as the captions of Chk_gm0000
                ' and Chk_gm0001.
                If Mode = 0 Then
                    'レイアウト図のラベルの言い回し
                    St(0) = "永続状態"
                    St(1) = "L1地震動"
                    St(2) = "永続状態"
                    St(3) = "L1地震動"
                Else
                    St(0) = "常時"
                    St(1) = "地震時"
                    St(2) = "　常時　"
                    St(3) = " 地震時 "
                End If

                Chk_gm0000.Text = St(0)
                Chk_gm0001.Text = St(1)

            ' The branch depends only on which of buttons 2 and 3 raised the event, not on its
            ' Checked value. Button 2 disables Tool_Bt01 and hides Gpb_gm0012 and Pnl_gm0012.
            ' Button 3 reverses this and also enables Tool_Bt05, which the button 2 branch leaves
            ' as it is.
            Case 2, 3

                n = 0
                For i = 0 To Tab_gm(5).TabPages.Count - 1
                    If Tab_gm(5).TabPages.Item(i).Name = "Tab_P051" Then   ' 津波作用のための設定
                        n = 1
                        Exit For
                    End If
                Next i
                If IX1 = 2 Then
                    St(0) = "津波引波時"
                    St(1) = "津波引波時"
                    Gpb_gm0006.Enabled = True
                    Tool_Bt01.Enabled = False                                       ' 計算実行ボタンの無効化
                    Gpb_gm0012.Visible = False
                    Pnl_gm0012.Visible = False
                Else
                    St(0) = "津波作用時"
                    St(1) = "津波時"
                    Gpb_gm0006.Enabled = False
                    Tool_Bt01.Enabled = True                                        ' 計算実行ボタンの有効化
                    Tool_Bt05.Enabled = True                                        ' 鋼管杭柱状図の出力実行ボタンの有効化
                    Gpb_gm0012.Visible = True
                    Pnl_gm0012.Visible = True
                End If
                Chk_gm0002.Text = St(0)

        End Select
    End Sub

    ''' <summary>
    ''' Runs when focus or the mouse enters one of three group boxes, and digits 9-10 of the name
    ''' choose the drawing call. Gpb_gm0009 gives 9 and passes 2 as the last argument, while 05 and
    ''' 06 pass 1. Opt_gm0009.Checked goes in as the third argument.
    ''' </summary>
    Private Sub Gpb_gm00_Enter(sender As Object, e As EventArgs) Handles Gpb_gm0005.Enter, Gpb_gm0005.MouseEnter, Gpb_gm0006.Enter,
                                    Gpb_gm0006.MouseEnter, Gpb_gm0009.Enter, Gpb_gm0009.MouseEnter

        Dim Gpb As GroupBox = CType(sender, GroupBox)
        Select Case CInt(Val(Mid(Gpb.Name, 9, 2)))
            Case 5, 6
                Call Draw_Gmn.Draw_Khn(Pic_bm(1), Pic_gm(1), Opt_gm0009.Checked, 1)      '  0=水域  1=非水域
            Case 9
                Call Draw_Gmn.Draw_Khn(Pic_bm(1), Pic_gm(1), Opt_gm0009.Checked, 2)      '  0=水域  1=非水域
            Case Else
                Exit Sub
        End Select
    End Sub

    ''' <summary>
    ''' The check list on FrmM_YitSgn is filled before the dialog opens, and ShowDialog holds this
    ''' handler until the dialog closes.
    ''' </summary>
    Private Sub MenuItem_APD00_Click(sender As Object, e As EventArgs) Handles MenuItem_APD00.Click

        FrmM_YitSgn.Get_List_Yaita_Data(FrmM_YitSgn.ChkLst_gm01)
        frmAPDKouYaita.ShowDialog()

    End Sub

    Private Sub MenuItem_APD01_Click(sender As Object, e As EventArgs) Handles MenuItem_APD01.Click

        ' The list on FrmM_TziSgn is filled first, so the modal dialog opens with current data.
        FrmM_TziSgn.Get_List_Hroks_Data(FrmM_TziSgn.ChkLst_gm02H)
        frmAPDHaraOks.ShowDialog()

    End Sub

    Private Sub FrmMain_Shown(sender As Object, e As EventArgs) Handles Me.Shown
        ' The splash form is disposed only once the main form is first displayed, so it stays
        ' visible while the main form loads.
        frmSplash.Dispose()
    End Sub

    Private Sub Opt_gm_Enter(sender As Object, e As EventArgs) Handles Opt_SAF001.Enter, Opt_SAF000.Enter, Opt_gm0007.Enter,
                                    Opt_gm0006.Enter
        Dim sw As Integer
        Dim Index As Integer

        ' Builds the status-bar hint for the option button gaining focus. Val stops at the first
        ' non-digit, so for Opt_SAF000 the pair at 7-8 ("F0") reads as 0 and the index is 0.
        Index = Val(Mid(sender.Name, 9, 2))                     ' コントロールニーム(Opt_gm00[DD]_[DD])
        sw = Val(Mid(sender.Name, 7, 2))                        ' コントロールニーム(Opt_gm[DD][DD]_[DD])
        ' Names whose digits 7-8 read 50 or more are split as one digit and three digits instead,
        ' with 100 added. For example, a name ending in 5012 gives sw = 5 and Index = 12 + 100 =
        ' 112.
        If sw >= 50 Then
            sw = Val(Mid(sender.Name, 7, 1))                    ' コントロールニーム(Txt_gm[D][DDD])
            Index = Val(Mid(sender.Name, 8, 3))
            Index += 100
        End If
        ToolStripStatusLabel1.Text = Disp_Msg(sw, Set_Type_Number(sender), Index)
    End Sub

    Private Sub Txt_gm_Click(sender As Object, e As EventArgs) Handles Txt_gm0000.Click, Txt_gm0005.Click, Txt_gm0004.Click,
            Txt_gm0003.Click, Txt_gm0001.Click, Txt_gm0013.Click, Txt_gm0008.Click, Txt_SAF002.Click, Txt_SAF001.Click, Txt_SAF000.Click,
            Txt_gm0002.Click, Txt_SAF005.Click, Txt_SAF003.Click, Txt_BKS014.Click, Txt_BKS013.Click, Txt_BKS011.Click, Txt_BKS012.Click,
            Txt_BKS009.Click, Txt_BKS010.Click, Txt_BKS008.Click, Txt_BKS007.Click, Txt_BKS006.Click, Txt_BKS005.Click, Txt_BKS004.Click,
            Txt_BKS003.Click, Txt_BKS002.Click, Txt_BKS001.Click, Txt_BKS000.Click, Txt_gm0011.Click, Txt_gm0009.Click, Txt_gm0012.Click,
            Txt_gm0015.Click, Txt_SAF004.Click, Txt_gm0018.Click, Txt_gm0016.Click, Txt_gm0017.Click, Txt_gm0014.Click, Txt_gm0010.Click,
            Txt_BKS022.Click, Txt_BKS021.Click, Txt_BKS023.Click, Txt_BKS024.Click, Txt_BKS025.Click, Txt_BKS026.Click, Txt_BKS016.Click,
            Txt_BKS015.Click, Txt_BKS017.Click, Txt_BKS018.Click, Txt_BKS019.Click, Txt_BKS020.Click, Txt_BKS034.Click, Txt_BKS033.Click,
            Txt_BKS035.Click, Txt_BKS036.Click, Txt_BKS037.Click, Txt_BKS038.Click, Txt_BKS028.Click, Txt_BKS027.Click, Txt_BKS029.Click,
            Txt_BKS030.Click, Txt_BKS031.Click, Txt_BKS032.Click, Txt_SAF007.Click, Txt_SAF006.Click, Txt_SAF008.Click, Txt_SAF010.Click,
            Txt_SAF009.Click, Txt_SAF011.Click, Txt_gm0006.Click, Txt_gm0019.Click, Txt_gm0007.Click

        ' Works with Txt_gm_Enter through Txt_Enter_Flg. Enter selects all and clears the flag,
        ' and the first click after that selects all again and sets the flag. A click that gives
        ' the box focus therefore still ends with the whole text selected, while later clicks
        ' place the caret normally.
        Dim Txt As TextBox = CType(sender, TextBox)
        If Txt_Enter_Flg = 0 Then
            Txt.SelectAll()
            Txt_Enter_Flg = 1
        End If
    End Sub

    Private Sub Txt_gm_Enter(sender As Object, e As EventArgs) Handles Txt_gm0000.Enter, Txt_gm0005.Enter, Txt_gm0004.Enter,
            Txt_gm0003.Enter, Txt_gm0001.Enter, Txt_gm0013.Enter, Txt_gm0008.Enter, Txt_SAF002.Enter, Txt_SAF001.Enter, Txt_SAF000.Enter,
            Txt_gm0002.Enter, Txt_SAF005.Enter, Txt_SAF003.Enter, Txt_BKS014.Enter, Txt_BKS013.Enter, Txt_BKS011.Enter, Txt_BKS012.Enter,
            Txt_BKS009.Enter, Txt_BKS010.Enter, Txt_BKS008.Enter, Txt_BKS007.Enter, Txt_BKS006.Enter, Txt_BKS005.Enter, Txt_BKS004.Enter,
            Txt_BKS003.Enter, Txt_BKS002.Enter, Txt_BKS001.Enter, Txt_BKS000.Enter, Txt_gm0011.Enter, Txt_gm0009.Enter, Txt_gm0012.Enter,
            Txt_gm0015.Enter, Txt_SAF004.Enter, Txt_gm0018.Enter, Txt_gm0016.Enter, Txt_gm0017.Enter, Txt_gm0014.Enter, Txt_gm0010.Enter,
            Txt_BKS022.Enter, Txt_BKS021.Enter, Txt_BKS023.Enter, Txt_BKS024.Enter, Txt_BKS025.Enter, Txt_BKS026.Enter, Txt_BKS016.Enter,
            Txt_BKS015.Enter, Txt_BKS017.Enter, Txt_BKS018.Enter, Txt_BKS019.Enter, Txt_BKS020.Enter, Txt_BKS034.Enter, Txt_BKS033.Enter,
            Txt_BKS035.Enter, Txt_BKS036.Enter, Txt_BKS037.Enter, Txt_BKS038.Enter, Txt_BKS028.Enter, Txt_BKS027.Enter, Txt_BKS029.Enter,
            Txt_BKS030.Enter, Txt_BKS031.Enter, Txt_BKS032.Enter, Txt_BKS046.Enter, Txt_BKS045.Enter, Txt_BKS047.Enter, Txt_BKS048.Enter,
            Txt_BKS049.Enter, Txt_BKS050.Enter, Txt_BKS040.Enter, Txt_BKS039.Enter, Txt_BKS041.Enter, Txt_BKS042.Enter, Txt_BKS043.Enter,
            Txt_BKS044.Enter, Txt_SAF007.Enter, Txt_SAF006.Enter, Txt_SAF008.Enter, Txt_SAF010.Enter, Txt_SAF009.Enter, Txt_SAF011.Enter,
            Txt_gm0006.Enter, Txt_gm0019.Enter, Txt_gm0007.Enter
        Dim Txt As TextBox = CType(sender, TextBox)
        Dim sw As Integer
        Dim Index As Integer
        ' For BKS and SAF boxes the letters at positions 7-8 make sw read as 0, and 100 or 200 is
        ' added to the digits at 9-10. For example, Txt_BKS014 gives sw = 0 and Index = 114,
        ' Txt_SAF011 gives 211, and Txt_gm0013 gives 13.
        Index = Val(Mid(Txt.Name, 9, 2))                    ' コントロールニーム(Txt_gm00[DD]_[DD])
        sw = Val(Mid(Txt.Name, 7, 2))                       ' コントロールニーム(Txt_gm[DD][DD]_[DD])

        Dim pt As Integer = 0
        If Txt.Name.IndexOf("BKS") > 0 Then
            pt = 1
        ElseIf Txt.Name.IndexOf("SAF") > 0 Then
            pt = 2
        End If
        Index += pt * 100
        ToolStripStatusLabel1.Text = Disp_Msg(sw, Set_Type_Number(sender), Index)
        Txt.SelectAll()
        ' Clearing the flag lets the next click in Txt_gm_Click select all once more.
        Txt_Enter_Flg = 0
    End Sub

    Private Sub Txt_gm_MouseEnter(sender As Object, e As EventArgs) Handles Txt_gm0000.MouseEnter, Txt_gm0005.MouseEnter, Txt_gm0004.MouseEnter,
            Txt_gm0003.MouseEnter, Txt_gm0001.MouseEnter, Txt_gm0013.MouseEnter, Txt_gm0008.MouseEnter, Txt_SAF002.MouseEnter, Txt_SAF001.MouseEnter,
            Txt_SAF000.MouseEnter, Txt_gm0002.MouseEnter, Txt_SAF005.MouseEnter, Txt_SAF003.MouseEnter, Txt_BKS014.MouseEnter, Txt_BKS013.MouseEnter,
            Txt_BKS011.MouseEnter, Txt_BKS012.MouseEnter, Txt_BKS009.MouseEnter, Txt_BKS010.MouseEnter, Txt_BKS008.MouseEnter, Txt_BKS007.MouseEnter,
            Txt_BKS006.MouseEnter, Txt_BKS005.MouseEnter, Txt_BKS004.MouseEnter, Txt_BKS003.MouseEnter, Txt_BKS002.MouseEnter, Txt_BKS001.MouseEnter,
            Txt_BKS000.MouseEnter, Txt_gm0011.MouseEnter, Txt_gm0009.MouseEnter, Txt_gm0012.MouseEnter, Txt_gm0015.MouseEnter, Txt_SAF004.MouseEnter,
            Txt_gm0018.MouseEnter, Txt_gm0016.MouseEnter, Txt_gm0017.MouseEnter, Txt_gm0014.MouseEnter, Txt_gm0010.MouseEnter, Txt_BKS022.MouseEnter,
            Txt_BKS021.MouseEnter, Txt_BKS023.MouseEnter, Txt_BKS024.MouseEnter, Txt_BKS025.MouseEnter, Txt_BKS026.MouseEnter, Txt_BKS016.MouseEnter,
            Txt_BKS015.MouseEnter, Txt_BKS017.MouseEnter, Txt_BKS018.MouseEnter, Txt_BKS019.MouseEnter, Txt_BKS020.MouseEnter, Txt_BKS034.MouseEnter,
            Txt_BKS033.MouseEnter, Txt_BKS035.MouseEnter, Txt_BKS036.MouseEnter, Txt_BKS037.MouseEnter, Txt_BKS038.MouseEnter, Txt_BKS028.MouseEnter,
            Txt_BKS027.MouseEnter, Txt_BKS029.MouseEnter, Txt_BKS030.MouseEnter, Txt_BKS031.MouseEnter, Txt_BKS032.MouseEnter, Txt_BKS046.MouseEnter,
            Txt_BKS045.MouseEnter, Txt_BKS047.MouseEnter, Txt_BKS048.MouseEnter, Txt_BKS049.MouseEnter, Txt_BKS050.MouseEnter, Txt_BKS040.MouseEnter,
            Txt_BKS039.MouseEnter, Txt_BKS041.MouseEnter, Txt_BKS042.MouseEnter, Txt_BKS043.MouseEnter, Txt_BKS044.MouseEnter, Txt_SAF007.MouseEnter,
            Txt_SAF006.MouseEnter, Txt_SAF008.MouseEnter, Txt_SAF010.MouseEnter, Txt_SAF009.MouseEnter, Txt_SAF011.MouseEnter, Txt_gm0006.MouseEnter,
            Txt_gm0019.MouseEnter, Txt_gm0007.MouseEnter

        ' Shows the same hint as Txt_gm_Enter with the same index scheme when the mouse hovers,
        ' but leaves the selection and Txt_Enter_Flg untouched.
        Dim Txt As TextBox = CType(sender, TextBox)
        Dim sw As Integer
        Dim Index As Integer
        Index = Val(Mid(Txt.Name, 9, 2))                    ' コントロールニーム(Txt_gm00[DD]_[DD])
        sw = Val(Mid(Txt.Name, 7, 2))                       ' コントロールニーム(Txt_gm[DD][DD]_[DD])

        Dim pt As Integer = 0
        If Txt.Name.IndexOf("BKS") > 0 Then
            pt = 1
        ElseIf Txt.Name.IndexOf("SAF") > 0 Then
            pt = 2
        End If
        Index += pt * 100
        ToolStripStatusLabel1.Text = Disp_Msg(sw, Set_Type_Number(sender), Index)
    End Sub

    Private Sub Txt_gm_Leave(sender As Object, e As EventArgs) Handles Txt_gm0000.Leave, Txt_gm0005.Leave, Txt_gm0004.Leave,
            Txt_gm0003.Leave, Txt_gm0001.Leave, Txt_gm0013.Leave, Txt_gm0008.Leave, Txt_SAF002.Leave, Txt_SAF001.Leave, Txt_SAF000.Leave,
            Txt_gm0002.Leave, Txt_SAF005.Leave, Txt_SAF003.Leave, Txt_BKS014.Leave, Txt_BKS013.Leave, Txt_BKS011.Leave, Txt_BKS012.Leave,
            Txt_BKS009.Leave, Txt_BKS010.Leave, Txt_BKS008.Leave, Txt_BKS007.Leave, Txt_BKS006.Leave, Txt_BKS005.Leave, Txt_BKS004.Leave,
            Txt_BKS003.Leave, Txt_BKS002.Leave, Txt_BKS001.Leave, Txt_BKS000.Leave, Txt_gm0011.Leave, Txt_gm0009.Leave, Txt_gm0012.Leave,
            Txt_gm0015.Leave, Txt_SAF004.Leave, Txt_gm0018.Leave, Txt_gm0016.Leave, Txt_gm0017.Leave, Txt_gm0014.Leave, Txt_gm0010.Leave,
            Txt_BKS022.Leave, Txt_BKS021.Leave, Txt_BKS023.Leave, Txt_BKS024.Leave, Txt_BKS025.Leave, Txt_BKS026.Leave, Txt_BKS016.Leave,
            Txt_BKS015.Leave, Txt_BKS017.Leave, Txt_BKS018.Leave, Txt_BKS019.Leave, Txt_BKS020.Leave, Txt_BKS034.Leave, Txt_BKS033.Leave,
            Txt_BKS035.Leave, Txt_BKS036.Leave, Txt_BKS037.Leave, Txt_BKS038.Leave, Txt_BKS028.Leave, Txt_BKS027.Leave, Txt_BKS029.Leave,
            Txt_BKS030.Leave, Txt_BKS031.Leave, Txt_BKS032.Leave, Txt_BKS046.Leave, Txt_BKS045.Leave, Txt_BKS047.Leave, Txt_BKS048.Leave,
            Txt_BKS049.Leave, Txt_BKS050.Leave, Txt_BKS040.Leave, Txt_BKS039.Leave, Txt_BKS041.Leave, Txt_BKS042.Leave, Txt_BKS043.Leave,
            Txt_BKS044.Leave, Txt_SAF007.Leave, Txt_SAF006.Leave, Txt_SAF008.Leave, Txt_SAF010.Leave, Txt_SAF009.Leave, Txt_SAF011.Leave,
            Txt_gm0006.Leave, Txt_gm0019.Leave, Txt_gm0007.Leave

        Dim Txt As TextBox = CType(sender, TextBox)
        Dim Index As Integer
        Dim S_Text As String

        Index = Val(Mid(Txt.Name, 9, 2))                    ' コントロールニーム(Txt_gm00[DD]_[DD])
        ' Leave uses its own offsets, SAF +100 and BKS +200, the reverse of Enter and MouseEnter,
        ' and Leave_Txt_gm00 picks its format by these ranges. For example, Txt_BKS014 gives 214
        ' here.
        If Txt.Name.IndexOf("SAF") >= 0 Then Index += 100
        If Txt.Name.IndexOf("BKS") >= 0 Then Index += 200

        ' Only Txt_gm0000 reaches index 0, since SAF and BKS boxes are lifted to 100 and above.
        ' Its text is cut with LeftB when Char_Length reports more than 60.
        If Index = 0 Then
            S_Text = Txt.Text
            If S_Text <> "" Then
                If Char_Length(S_Text) > 60 Then
                    S_Text = LeftB(S_Text, 60)
                    Txt.Text = S_Text
                End If
            End If
        End If

        ' Formatting runs before Get_TabData_Khn, so Val reads the rounded text. For example,
        ' 1.23456 typed in a plain Txt_gm box becomes "1.235", and 1.235 is stored. The Tab_C007
        ' test after that decides whether the Moshiki data on FrmM_MskDat is rebuilt.
        Call Leave_Txt_gm00(Index, Txt)
        Call Get_TabData_Khn()

        If FrmM_MskDat.Tab_C007.Tag <> 0 Then
            File_Moshiki_Flg = True
            FrmM_MskDat.Get_Moshiki_Data()
        End If
    End Sub
    Private Sub Leave_Txt_gm00(ByVal Index As Integer, ByVal Txt As TextBox)
        ' Listed cases are tested first, so 7, 15 and 16 get one decimal. Otherwise 200 and up
        ' (BKS) get two decimals, 100 to 199 (SAF) get one, and the rest get three; index 0 is
        ' left as typed. For example, Txt_SAF004 gives 104, so "2.46" becomes "2.5".
        Select Case Index
            Case 0              ' 構造物名称

            Case 7, 15, 16
                Txt.Text = Format(Val(Txt.Text), "#0.0")            ' 構造物繰り返し数
            Case 20
                Txt.Text = Format(Val(Txt.Text), "0.00")
            Case Else
                If Index >= 200 Then
                    Txt.Text = Format(Val(Txt.Text), "#0.00")
                ElseIf Index >= 100 Then
                    Txt.Text = Format(Val(Txt.Text), "#0.0")
                Else
                    Txt.Text = Format(Val(Txt.Text), "#0.000")
                End If

        End Select
    End Sub

    Private Sub MenuItem_New_Click(sender As System.Object, e As System.EventArgs) Handles MenuItem_New.Click, ToolStripButton1.Click

        ' ChkNornelorData runs before File_Open_New, and a result of 2 cancels, leaving all state
        ' as it was. Otherwise the new-file, dirty and calculation flags are reset, every ToolBL
        ' entry is cleared and the form is retitled before Set_FileOpen_Form(0).
        ChkNornelorData()

        Dim nf As Integer = File_Open_New()
        If nf = 2 Then Exit Sub

        FILE_NEW_FLG = 1
        FState.Dirty = 0
        FState.CAL = 0
        Dirty_state = 0

        For i As Integer = 0 To ToolBL.Length - 1
            ToolBL(i) = False
        Next
        File_Moshiki_Flg = False

        Me.Text = nornelor_newName

        Call Set_FileOpen_Form(0)

    End Sub
    Private Sub MenuItem_Open_Click(sender As System.Object, e As System.EventArgs) Handles MenuItem_Open.Click, ToolStripButton2.Click

        Dim nf As Integer
        ' The working drive and folder are set to NORNELOR_PATH before the open dialog.
        ChDrive(NORNELOR_PATH)
        ChDir(NORNELOR_PATH)
        FILE_NEW_FLG = 0
        For i As Integer = 0 To ToolBL.Length - 1
            ToolBL(i) = False
        Next
        File_Moshiki_Flg = False
        ChkNornelorData()
        ' The value File_Open returns goes straight to Set_FileOpen_Form, so the tool-button reset
        ' there happens only when it returns 0.
        nf = File_Open(0, "")             ' 0=OpenDialog  1=File Open
        Call Set_FileOpen_Form(nf)
    End Sub
    Public Sub Set_FileOpen_Form(ByVal sw As Integer)
        ' With sw = 0, SelPtnB becomes -1 and tool button 0 is selected. Set_Tool_Bt_Click(0) is
        ' called directly only when ToolBt(0) is already checked, because assigning True again
        ' would leave Checked unchanged. For any sw the two check lists are emptied, and the
        ' Moshiki data is reloaded under the same Tab_C007 tag test as in Txt_gm_Leave.
        If sw = 0 Then
            SelPtnB = -1
            If ToolBt(0).Checked = True Then
                Set_Tool_Bt_Click(0)
            Else
                ToolBt(0).Checked = True
            End If
        End If
        FrmM_YitSgn.ChkLst_gm01.Items.Clear()
        FrmM_TziSgn.ChkLst_gm02H.Items.Clear()
        If FrmM_MskDat.Tab_C007.Tag <> 0 Then
            File_Moshiki_Flg = True
            FrmM_MskDat.Get_Moshiki_Data()
        End If
    End Sub

    Private Sub MenuItem_Save_Click(sender As System.Object, e As System.EventArgs) Handles MenuItem_Save.Click, ToolStripButton3.Click

        ' ChkNornelorData runs before both Save and Save As.
        ChkNornelorData()
        File_Save()
    End Sub

    Private Sub MenuItem_SaveAs_Click(sender As System.Object, e As System.EventArgs) Handles MenuItem_SaveAs.Click

        ChkNornelorData()
        File_SaveAs()
    End Sub

    Private Sub MenuItem_Print_Click(sender As System.Object, e As System.EventArgs) Handles MenuItem_Print.Click, ToolStripButton5.Click

        Dim p As System.Diagnostics.Process

        ' Print_View runs only when SP_MODE is zero or above after Chk_Protect_Attest; a negative
        ' value ends the command here.
        Call Chk_Protect_Attest()
        If SP_MODE < 0 Then Exit Sub
        Call Print_View()
    End Sub

    '-----------------------------------------------------------------------
    ' 帳票の表示（使用登録のチェックの後）
    '-----------------------------------------------------------------------
    Friend Sub Print_View()
        Dim p As System.Diagnostics.Process

        ' Starts the external viewer with its two switches, then polls every 10 ms until it exits.
        ' This thread, and with it the form, waits for the viewer to close before going on.
        p = System.Diagnostics.Process.Start("VIEWAEC2007.EXE", "/NotEdit /PDTOPEN")
        'wait until process ends
        While p.HasExited <> True
            System.Threading.Thread.Sleep(10)
        End While
        p.Dispose()
    End Sub

    Private Sub MenuItem_RecentFile_Click(sender As System.Object, e As System.EventArgs) Handles MenuItem_RecentFile00.Click,
            MenuItem_RecentFile01.Click, MenuItem_RecentFile02.Click, MenuItem_RecentFile03.Click, MenuItem_RecentFile04.Click

        Dim n As Integer, i As Integer

        ' The digits from position 20 of the item name give n; for example, MenuItem_RecentFile03
        ' yields 3.
        n = Val(Mid(sender.name, 20))

        Call ChkNornelorData()
        ChDrive(NORNELOR_PATH)
        ChDir(NORNELOR_PATH)
        For i = 0 To ToolBL.Length - 1
            ToolBL(i) = False
        Next
        File_Moshiki_Flg = False
        ' A missing file removes its registry entry under W2Y_KX and moves each later non-empty
        ' entry down one slot, up to slot 4, before GetRecentFile reloads the list. For example,
        ' with slot 1 missing, slots 2, 3 and 4 become 1, 2 and 3.
        If System.IO.File.Exists(RecentFile(n).Text) = False Then
            AS_MSG_BOX.AS_MSG(RecentFile(n).Text + "を開けません。移動または削除されている可能性があります",
                              MsgBoxStyle.Critical, "読み込みエラー", Nothing)
            DeleteSetting("W2Y_KX", "Recent Files", "RecentFile" & n)
            For i = n + 1 To 4
                Dim SetReg As String = GetSetting("W2Y_KX", "Recent Files", "RecentFile" & i, "")
                If SetReg <> "" Then
                    SaveSetting("W2Y_KX", "Recent Files", "RecentFile" & i - 1, SetReg)
                    DeleteSetting("W2Y_KX", "Recent Files", "RecentFile" & i)
                End If
            Next i
            GetRecentFile()
            Exit Sub
        End If

        ' Unlike the Open command, this always finishes with Set_FileOpen_Form(0), whatever
        ' File_Open returns.
        Call File_Open(1, RecentFile(n).Text)
        FILE_NEW_FLG = 0

        Call Set_FileOpen_Form(0)
    End Sub

    Private Sub MenuItem_End_Click(sender As System.Object, e As System.EventArgs) Handles MenuItem_End.Click

        Me.Close()
    End Sub

    Private Sub MenuItem_Input_Click(sender As System.Object, e As System.EventArgs) Handles MenuItem_Input000.Click, MenuItem_Input011.Click,
            MenuItem_Input001.Click, MenuItem_Input002.Click, MenuItem_Input003.Click, MenuItem_Input006.Click, MenuItem_Input004.Click,
            MenuItem_Input005.Click, MenuItem_Input008.Click, MenuItem_Input009.Click, MenuItem_Input010.Click, MenuItem_Input007.Click

        Dim sw As Integer

        ' The digits from position 16 of the item name pick the tool button; for example,
        ' MenuItem_Input007 checks ToolBt(7).
        sw = Val(Mid(sender.name, 16))
        ToolBt(sw).Checked = True
    End Sub

End Class
