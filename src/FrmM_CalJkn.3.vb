' Moves the calculation-condition tab's settings between the form controls and NORNELOR, checks
' them against the saved copy in CDY, and lays out the grid of calculation methods.
' Get_TabData_Cal reads the grid into NORNELOR.Cal.Cal_sw through Get_Grid_CalJoken_Data, then
' reads radio buttons, check boxes and the Txt_gm80, Txt_gm82, Txt_gm84 and Txt_Siji arrays.
' Chk_TabData_Cal then compares the result with CDY. Set_Grid_CalJoken sizes the grid,
' Set_Grid_CalJoken_Data paints it from Cal_sw, and Set_Visible_And_Dsp_Cal hides rows and columns
' and resizes it again. Shared event handlers find which control fired by reading the digits in
' its name, and Txt_Enter_Flg links each text box's Enter and Click handlers.
Partial Class FrmM_CalJkn
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Copies the calculation settings from the form into NORNELOR. Text boxes go through Val, which
    ''' reads the leading number and yields 0 for empty or non-numeric text; "12.5m" gives 12.5 and
    ''' "" gives 0.
    ''' </summary>
    Sub Get_TabData_Cal()
        '計算条件の取得
        Dim i_Cnt As Integer
        ' Each two-way radio test compares Checked with sw (True), so the field gets 0 only when
        ' the first-named button is checked and 1 in every other case, including when no button of
        ' the pair is checked.
        Dim sw As Boolean = True
        '＊＊＊＊＊計算条件
        '----タブ1
        Get_Grid_CalJoken_Data(GridofCalJoken)

        '計算方法
        If Opt_gm0800.Checked = sw Then
            ' By this point the grid has already been copied into Cal_sw, because
            ' Get_Grid_CalJoken_Data runs first and commits any open cell edit before reading.
            NORNELOR.Cal.Fre_sw_ktn = 0
        Else
            NORNELOR.Cal.Fre_sw_ktn = 1
        End If
        If Opt_gm0802.Checked = sw Then
            NORNELOR.Cal.Fre_Ks_Cal_sw = 0
        Else
            NORNELOR.Cal.Fre_Ks_Cal_sw = 1
        End If
        If Opt_gm0805.Checked = sw Then
            NORNELOR.Cal.row_mtsw = 0
        Else
            NORNELOR.Cal.row_mtsw = 1
        End If
        If Opt_gm0807.Checked = sw Then
            ' sw_Nkd_sd picks which input drives the embedment calculation, as the inline codes
            ' show; anything other than Opt_gm0807 gives 1.
            NORNELOR.Cal.sw_Nkd_sd = 0 '0:根入れ長を入力
        Else
            NORNELOR.Cal.sw_Nkd_sd = 1 '1:内部摩擦角を入力
        End If

        ' Each pass reads one of three levels from four separate blocks of Txt_gm80: boxes 0-2,
        ' 4-6, 13-15 and 10-12. For example, i_Cnt = 1 reads boxes 1, 5, 14 and 11. Box 3 and
        ' boxes 7-9 hold single values, so the whole array from 0 to 15 is read exactly once.
        For i_Cnt = 0 To 2
            NORNELOR.Cal.Fre_Ks_Level(i_Cnt) = Val(Txt_gm80(i_Cnt + 0).Text) 'NKs係数
            NORNELOR.Cal.Cell_Kyy_hni(i_Cnt) = Val(Txt_gm80(i_Cnt + 4).Text) '変位係数
            NORNELOR.Cal.Tzi_Ks_level(i_Cnt) = Val(Txt_gm80(i_Cnt + 13).Text)   '地盤反力係数
            NORNELOR.Cal.Tzi_DS_level(i_Cnt) = Val(Txt_gm80(i_Cnt + 10).Text) '土圧係数
        Next i_Cnt
        '相対剛比
        i_Cnt = 3
        ' i_Cnt is reused as a plain index here; box 3 is the single slot between the first two
        ' three-box blocks.
        NORNELOR.Cal.row_lh = Val(Txt_gm80(i_Cnt).Text)
        'ロウ法
        '地中反力係数
        If Opt_gm0816.Checked = sw Then
            NORNELOR.Cal.Tzi_sw_ktn = 0
        Else
            NORNELOR.Cal.Tzi_sw_ktn = 1
        End If
        '地盤が粘性土の場合
        If Opt_gm0810.Checked = sw Then
            ' Three-way choice: 0 for Opt_gm0810, 1 for Opt_gm0811, and 2 for everything else,
            ' which includes the case where neither button is checked.
            NORNELOR.Cal.Tzi_Ks_Cal_sw = 0
        ElseIf Opt_gm0811.Checked = sw Then
            NORNELOR.Cal.Tzi_Ks_Cal_sw = 1
        Else
            NORNELOR.Cal.Tzi_Ks_Cal_sw = 2
        End If
        '土留め壁の土圧係数
        If Opt_gm0813.Checked = sw Then
            ' Same three-way pattern as the subgrade switch above: 2 is the fallback when neither
            ' Opt_gm0813 nor Opt_gm0814 is checked.
            NORNELOR.Cal.Tzi_DS_Cal_sw = 0
        ElseIf Opt_gm0814.Checked = sw Then
            NORNELOR.Cal.Tzi_DS_Cal_sw = 1
        Else
            NORNELOR.Cal.Tzi_DS_Cal_sw = 2
        End If
        ' Boxes 7, 8 and 9 are scalars, read outside the loop; an empty box stores 0.
        NORNELOR.Cal.mrm_nir = Val(Txt_gm80(7).Text) 'メリアム・ニーラムの土圧力
        NORNELOR.Cal.dlen = Val(Txt_gm80(8).Text)  '掘削長
        NORNELOR.Cal.Alph = Val(Txt_gm80(9).Text)  '長さ補正値α

        '＊計算書
        For i_Cnt = 0 To Cmb_gm0801.Items.Count - 1
            ' Finds the combo's current text among its items and stores that item's position; Exit
            ' For keeps the first match. If the typed text matches no item, nothing is assigned
            ' and Cal_kgn keeps its previous value.
            If Cmb_gm0801.Text = Cmb_gm0801.Items(i_Cnt) Then  '計算書

                NORNELOR.Cal.Cal_kgn = i_Cnt
                Exit For
            End If
        Next i_Cnt

        '＊土圧モ－メント計算位置
        '   セル位置からの深さボタン
        If Opt_gm0818.Checked = sw Then
            ' sw_Cel_Ds chooses the reference for the earth-pressure moment depth: 0 measures from
            ' the cell position and 1 from the excavation face.
            NORNELOR.Cal.sw_Cel_Ds = 0 '0:セル位置からの深さ
        Else
            NORNELOR.Cal.sw_Cel_Ds = 1 '1:掘削面からの深さ
        End If

        '＊乱数を丸める部分
        If Opt_gm0820.Checked = sw Then
            NORNELOR.Cal.sw_Marume = 0
        Else
            NORNELOR.Cal.sw_Marume = 1
        End If

        '==========================================================
        '   切梁（腹起し）部材の計算条件をクラスに移送
        '==========================================================
        With NORNELOR.Dos
            ' Txt_gm82 layout: 0 is the denominator, 1-2 KhAlpha, 3-4 SdhKaku, 5-6 SshKaku, 7
            ' BH_doj, 8-10 Ds().ckjn and 11-13 nks_f.
            .CBunbo = Val(Txt_gm82(0).Text)  '分母
            For i_Cnt = 0 To 1
                ' For i_Cnt = 0 this reads boxes 1, 3 and 5; for i_Cnt = 1 it reads boxes 2, 4 and
                ' 6.
                .KhAlpha(i_Cnt) = Val(Txt_gm82(i_Cnt + 1).Text)
                .SdhKaku(i_Cnt) = Val(Txt_gm82(i_Cnt + 3).Text)
                .SshKaku(i_Cnt) = Val(Txt_gm82(i_Cnt + 5).Text)
            Next i_Cnt
            .BH_doj = Val(Txt_gm82(7).Text)  '腹起し問等分布

            For i_Cnt = 0 To 2
                .Ds(i_Cnt).ckjn = Val(Txt_gm82(i_Cnt + 8).Text)
            Next i_Cnt

            For i_Cnt = 0 To 2
                ' Opt_gm83 0-2 set joj_ndt_sw and 3-5 set jsn_ndt_sw. There is no Exit For, so the
                ' last checked index wins, and if none is checked the field keeps its earlier
                ' value.
                If Opt_gm83(i_Cnt).Checked = True Then 'Opt_gm83
                    .joj_ndt_sw = i_Cnt
                End If
            Next i_Cnt

            For i_Cnt = 0 To 2
                If Opt_gm83(i_Cnt + 3).Checked = True Then 'Opt_gm83
                    .jsn_ndt_sw = i_Cnt
                End If
            Next i_Cnt
            ' SelectedIndex is stored as is, so it is -1 when nothing is selected in Cmb_gm0800.
            .jsn_ndfusw = Cmb_gm0800.SelectedIndex
            For i_Cnt = 0 To 2
                .nks_f(i_Cnt) = Val(Txt_gm82(i_Cnt + 11).Text)
            Next i_Cnt

            If Opt_gm0836.Checked = sw Then
                .sw_nf = 0
            Else
                .sw_nf = 1
            End If
        End With
        '地表面上の上載荷重
        NORNELOR.Cal.snd = Val(Txt_gm84(0).Text)         '地表面上の上載荷重
        NORNELOR.Cal.mkk_snd = Val(Txt_gm84(1).Text)     '全周面積を受ける全周幅
        ' Opt_gm86 is shared by three groups: 0-3 set hokan_sw, 4-5 set pdw_sw and 6-9 set
        ' mkk_snd_sw. Here Opt_gm86(8) gives 2, and Exit For keeps the lowest checked index. If
        ' none is checked, the old value stays.
        For i_Cnt = 0 To 3
            If Opt_gm86(i_Cnt + 6).Checked = True Then
                NORNELOR.Cal.mkk_snd_sw = i_Cnt
                Exit For
            End If
        Next i_Cnt

        For i_Cnt = 0 To 1
            ' Opt_gm86(4) gives pdw_sw = 0 and Opt_gm86(5) gives 1; with neither checked the
            ' previous value is kept.
            If Opt_gm86(i_Cnt + 4).Checked = True Then '土圧差(水圧差)
                NORNELOR.Cal.pdw_sw = i_Cnt
                Exit For
            End If
        Next i_Cnt

        '土と水の限界流速
        '地上水または浸透水の流速計算
        If Opt_gm0810.Checked = sw Then
            NORNELOR.Cal.Cal_yt_Ork = 0
        Else
            NORNELOR.Cal.Cal_yt_Ork = 1
        End If
        '檜枝岐の式を採用する，しない(1の数を変更するので，I_Cnt=1を代入する)
        If Chk_gm0810.Checked = False Then
            ' A check box is either checked or not, so the two tests between them always leave
            ' lnsw at 0 or 1.
            NORNELOR.Cal.lnsw = 0
        ElseIf Chk_gm0810.Checked = sw Then
            NORNELOR.Cal.lnsw = 1
        End If

        '地上水の求め方
        '自由地下水面が存在する場合の計算式
        If Opt_gm0850.Checked = sw Then
            NORNELOR.Cal.rwl_sw = 0
        Else
            NORNELOR.Cal.rwl_sw = 1
        End If
        '被圧地下水が存在する場合の計算式
        If Opt_gm0852.Checked = sw Then
            NORNELOR.Cal.lwl_sw = 0
        Else
            NORNELOR.Cal.lwl_sw = 1
        End If
        For i_Cnt = 0 To 3 '法線方向，水平方向，鉛直方向，垂線角度
            ' Unlike the two Opt_gm86 loops above, this one has no Exit For, so a later checked
            ' index overrides an earlier one.
            If Opt_gm86(i_Cnt).Checked = True Then
                NORNELOR.Cal.hokan_sw = i_Cnt
            End If
        Next i_Cnt

        ''地盤定数の求め方
        If Chk_gm0860.Checked = False Then
            ' Same pattern as lnsw: mComp_SW_DL10 and mComp_SW_10Dp each mirror one check box as 0
            ' or 1.
            NORNELOR.Cal.mComp_SW_DL10 = 0
        ElseIf Chk_gm0860.Checked = sw Then
            NORNELOR.Cal.mComp_SW_DL10 = 1
        End If

        If Chk_gm0861.Checked = False Then
            NORNELOR.Cal.mComp_SW_10Dp = 0
        ElseIf Chk_gm0861.Checked = sw Then
            NORNELOR.Cal.mComp_SW_10Dp = 1
        End If

        ''------タブ2-----（地盤選定）
        If Opt_gm0880.Checked = sw Then
            ' swS is 0 only when Opt_gm0880 is checked; any other state gives 1.
            NORNELOR.Cal.Sj.swS = 0 '自動選定単なる選定
        Else
            NORNELOR.Cal.Sj.swS = 1  '勘定に combo  ""CLAYx, SAND x
        End If
        '---地盤の諸元を設定する
        For i_Cnt = 0 To 1
            For icnt2 = 0 To 2
                ' Txt_Siji holds a 2-by-3 table in row order, so row i_Cnt uses boxes i_Cnt*3 to
                ' i_Cnt*3+2 (row 0 uses 0-2, row 1 uses 3-5). Gnm then takes boxes 6 and 7.
                NORNELOR.Cal.Sj.Fsd(i_Cnt, icnt2) = Val(Txt_Siji(i_Cnt * 3 + icnt2).Text)
            Next icnt2
            NORNELOR.Cal.Sj.Gnm(i_Cnt) = Val(Txt_Siji(i_Cnt + 6).Text)
        Next i_Cnt

        ' Each statement reads box i_Cnt and then moves on, giving Bta = 8, Fai = 9, Nrs = 10, Nqs
        ' = 11, C0d = 12, Ckd = 13 and Kjn = 14. Inserting a field in the middle shifts every
        ' later box.
        i_Cnt = 8
        NORNELOR.Cal.Sj.Bta = Val(Txt_Siji(i_Cnt).Text) : i_Cnt = i_Cnt + 1
        NORNELOR.Cal.Sj.Fai = Val(Txt_Siji(i_Cnt).Text) : i_Cnt = i_Cnt + 1
        NORNELOR.Cal.Sj.Nrs = Val(Txt_Siji(i_Cnt).Text) : i_Cnt = i_Cnt + 1
        NORNELOR.Cal.Sj.Nqs = Val(Txt_Siji(i_Cnt).Text) : i_Cnt = i_Cnt + 1
        NORNELOR.Cal.Sj.C0d = Val(Txt_Siji(i_Cnt).Text) : i_Cnt = i_Cnt + 1
        NORNELOR.Cal.Sj.Ckd = Val(Txt_Siji(i_Cnt).Text) : i_Cnt = i_Cnt + 1
        NORNELOR.Cal.Sj.Kjn = Val(Txt_Siji(i_Cnt).Text)
    End Sub

    ''' <summary>
    ''' Returns 0 when every compared value in NORNELOR equals its saved copy in CDY, and -1 when any
    ''' differs. All fields are checked, with no early exit. NORNELOR takes the form values only through
    ''' Get_TabData_Cal, so that must run first for fresh edits to count.
    ''' </summary>
    Function Chk_TabData_Cal() As Integer

        '画面情報のCH
        Chk_TabData_Cal = 0
        Dim i_Cnt As Integer
        Dim j_Cnt As Integer

        '＊＊＊＊＊計算条件
        '----タブ1
        '計算方法
        For i_Cnt = 0 To 4
            For j_Cnt = 0 To 1
                ' Cal_sw is compared as 5 by 2, matching the five method rows and the two columns
                ' that Set_Grid_CalJoken labels.
                If NORNELOR.Cal.Cal_sw(i_Cnt, j_Cnt) <> CDY.Cal.Cal_sw(i_Cnt, j_Cnt) Then Chk_TabData_Cal = -1
            Next j_Cnt
        Next i_Cnt
        If NORNELOR.Cal.Fre_sw_ktn <> CDY.Cal.Fre_sw_ktn Then Chk_TabData_Cal = -1
        If NORNELOR.Cal.Fre_Ks_Cal_sw <> CDY.Cal.Fre_Ks_Cal_sw Then Chk_TabData_Cal = -1
        If NORNELOR.Cal.Cal_yt_Ork <> CDY.Cal.Cal_yt_Ork Then Chk_TabData_Cal = -1
        If NORNELOR.Cal.sw_Cal_YT <> CDY.Cal.sw_Cal_YT Then Chk_TabData_Cal = -1

        If NORNELOR.Cal.Cal_kgn <> CDY.Cal.Cal_kgn Then Chk_TabData_Cal = -1  '計算書

        ' Numbers are compared exactly. Because both sides come through Val, text such as "1.50"
        ' and "1.5" give the same value and count as unchanged.
        If NORNELOR.Cal.Alph <> CDY.Cal.Alph Then Chk_TabData_Cal = -1  '長さ補正値α
        If NORNELOR.Cal.row_mtsw <> CDY.Cal.row_mtsw Then Chk_TabData_Cal = -1
        If NORNELOR.Cal.row_lh <> CDY.Cal.row_lh Then Chk_TabData_Cal = -1 '相対剛比L/h
        ' The result is only ever set to -1, never back to 0, so the order of these checks does
        ' not change the outcome.
        If NORNELOR.Cal.sw_Nkd_sd <> CDY.Cal.sw_Nkd_sd Then Chk_TabData_Cal = -1 '根入れ長の求め方'0:根入れ長を入力,1:内部摩擦角を入力

        '結果での処理
        If NORNELOR.Cal.sw_Marume <> CDY.Cal.sw_Marume Then Chk_TabData_Cal = -1 '丸める処理
        For i_Cnt = 0 To 2

            ' The three level arrays are compared index by index, and a difference at any one
            ' level marks the tab as changed.
            If NORNELOR.Cal.Fre_Ks_Level(i_Cnt) <> CDY.Cal.Fre_Ks_Level(i_Cnt) Then Chk_TabData_Cal = -1
            If NORNELOR.Cal.Cell_Kyy_hni(i_Cnt) <> CDY.Cal.Cell_Kyy_hni(i_Cnt) Then Chk_TabData_Cal = -1
            If NORNELOR.Cal.Tzi_DS_level(i_Cnt) <> CDY.Cal.Tzi_DS_level(i_Cnt) Then Chk_TabData_Cal = -1
            If NORNELOR.Cal.Tzi_Ks_level(i_Cnt) <> CDY.Cal.Tzi_Ks_level(i_Cnt) Then Chk_TabData_Cal = -1
        Next i_Cnt

        If NORNELOR.Cal.Tzi_sw_ktn <> CDY.Cal.Tzi_sw_ktn Then Chk_TabData_Cal = -1  '地中反力係数
        If NORNELOR.Cal.Tzi_DS_Cal_sw <> CDY.Cal.Tzi_DS_Cal_sw Then Chk_TabData_Cal = -1
        If NORNELOR.Cal.Tzi_Ks_Cal_sw <> CDY.Cal.Tzi_Ks_Cal_sw Then Chk_TabData_Cal = -1
        'タブ番号６（腹起し，切梁部材の計算条件）
        With NORNELOR.Dos
            If .CBunbo <> CDY.Dos.CBunbo Then Chk_TabData_Cal = -1
            If .BH_doj <> CDY.Dos.BH_doj Then Chk_TabData_Cal = -1
            For i_Cnt = 0 To 1
                If .KhAlpha(i_Cnt) <> CDY.Dos.KhAlpha(i_Cnt) Then Chk_TabData_Cal = -1
                If .SdhKaku(i_Cnt) <> CDY.Dos.SdhKaku(i_Cnt) Then Chk_TabData_Cal = -1
                If .SshKaku(i_Cnt) <> CDY.Dos.SshKaku(i_Cnt) Then Chk_TabData_Cal = -1
            Next i_Cnt
            For i_Cnt = 0 To 2
                If .Ds(i_Cnt).ckjn <> CDY.Dos.Ds(i_Cnt).ckjn Then Chk_TabData_Cal = -1
            Next i_Cnt

            ' These switches keep their old value when none of their buttons is checked, so in
            ' that case they compare equal to CDY unless CDY itself differs.
            If .joj_ndt_sw <> CDY.Dos.joj_ndt_sw Then Chk_TabData_Cal = -1
            If .jsn_ndt_sw <> CDY.Dos.jsn_ndt_sw Then Chk_TabData_Cal = -1
            If .jsn_ndfusw <> CDY.Dos.jsn_ndfusw Then Chk_TabData_Cal = -1
            For i_Cnt = 0 To 2
                If .nks_f(i_Cnt) <> CDY.Dos.nks_f(i_Cnt) Then Chk_TabData_Cal = -1
            Next i_Cnt

            If .sw_nf <> CDY.Dos.sw_nf Then Chk_TabData_Cal = -1
        End With
        If NORNELOR.Cal.sw_Cel_Ds <> CDY.Cal.sw_Cel_Ds Then Chk_TabData_Cal = -1

        If NORNELOR.Cal.mrm_nir <> CDY.Cal.mrm_nir Then Chk_TabData_Cal = -1 '土圧力
        If NORNELOR.Cal.dlen <> CDY.Cal.dlen Then Chk_TabData_Cal = -1 '掘削長
        If NORNELOR.Cal.lnsw <> CDY.Cal.lnsw Then Chk_TabData_Cal = -1
        If NORNELOR.Cal.rwl_sw <> CDY.Cal.rwl_sw Then Chk_TabData_Cal = -1
        If NORNELOR.Cal.lwl_sw <> CDY.Cal.lwl_sw Then Chk_TabData_Cal = -1
        If NORNELOR.Cal.hokan_sw <> CDY.Cal.hokan_sw Then Chk_TabData_Cal = -1 '法線
        If NORNELOR.Cal.mComp_SW_10Dp <> CDY.Cal.mComp_SW_10Dp Then Chk_TabData_Cal = -1
        If NORNELOR.Cal.mComp_SW_DL10 <> CDY.Cal.mComp_SW_DL10 Then Chk_TabData_Cal = -1
        If NORNELOR.Cal.Sj.swS <> CDY.Cal.Sj.swS Then Chk_TabData_Cal = -1
        For i_Cnt = 0 To 1
            For icnt2 = 0 To 2
                ' Fsd uses the same 2-by-3 indexing that Get_TabData_Cal fills from Txt_Siji.
                If NORNELOR.Cal.Sj.Fsd(i_Cnt, icnt2) <> CDY.Cal.Sj.Fsd(i_Cnt, icnt2) Then Chk_TabData_Cal = -1
            Next
            If NORNELOR.Cal.Sj.Gnm(i_Cnt) <> CDY.Cal.Sj.Gnm(i_Cnt) Then Chk_TabData_Cal = -1
        Next i_Cnt
        If NORNELOR.Cal.Sj.Bta <> CDY.Cal.Sj.Bta Then Chk_TabData_Cal = -1
        If NORNELOR.Cal.Sj.Fai <> CDY.Cal.Sj.Fai Then Chk_TabData_Cal = -1
        If NORNELOR.Cal.Sj.Nrs <> CDY.Cal.Sj.Nrs Then Chk_TabData_Cal = -1
        If NORNELOR.Cal.Sj.Nqs <> CDY.Cal.Sj.Nqs Then Chk_TabData_Cal = -1
        If NORNELOR.Cal.Sj.C0d <> CDY.Cal.Sj.C0d Then Chk_TabData_Cal = -1
        If NORNELOR.Cal.Sj.Ckd <> CDY.Cal.Sj.Ckd Then Chk_TabData_Cal = -1
        If NORNELOR.Cal.Sj.Kjn <> CDY.Cal.Sj.Kjn Then Chk_TabData_Cal = -1

        ' The surcharge fields come last in this order, but Get_TabData_Cal fills them before the
        ' ground-selection block.
        If NORNELOR.Cal.snd <> CDY.Cal.snd Then Chk_TabData_Cal = -1
        If NORNELOR.Cal.mkk_snd <> CDY.Cal.mkk_snd Then Chk_TabData_Cal = -1
        If NORNELOR.Cal.mkk_snd_sw <> CDY.Cal.mkk_snd_sw Then Chk_TabData_Cal = -1
        If NORNELOR.Cal.pdw_sw <> CDY.Cal.pdw_sw Then Chk_TabData_Cal = -1
    End Function

    ''' <summary>
    ''' Lays out the method grid: a 200-pixel row header, 41-pixel columns, 21-pixel rows, and a
    ''' control sized to fit exactly. With two columns the width is 200 + 2×41 = 282 and the height
    ''' is 20 + 5×21 = 125.
    ''' </summary>
    Private Sub Set_Grid_CalJoken(ByVal Grid As GARDENIA_GRID)
        Grid.Set_GridofRowCount_ImgAll(2, GcImg0(0))
        ' Five rows, one per method named below; row i lines up with the first index of Cal_sw.
        Grid.RowCount = 5


        Grid.RowHeadersDefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
        Grid.ColumnHeadersHeightSizeMode = DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        Grid.RowHeadersDefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
        Grid.ColumnHeadersDefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
        Grid.RowHeadersWidth = 200
        Grid.ColumnHeadersHeight = 20

        '基本セルの拡大率１
        Dim w_GridWidth As Single = Grid.RowHeadersWidth
        ' The size totals start from the header sizes and then add each column width and row
        ' height set below.
        Dim w_GridHigh As Single = Grid.ColumnHeadersHeight

        For i_Cnt = 0 To Grid.Columns.Count - 1
            Grid.Columns(i_Cnt).Width = 41
            Grid.Columns(i_Cnt).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
            w_GridWidth = w_GridWidth + Grid.Columns(i_Cnt).Width
        Next i_Cnt

        For i_Cnt = 0 To Grid.Rows.Count - 1
            Grid.Rows(i_Cnt).Height = 21
            w_GridHigh = w_GridHigh + Grid.Rows(i_Cnt).Height
        Next i_Cnt

        For i_Cnt = 0 To Grid.ColumnCount - 1
            ' Each column shows image 0 for an off or disabled cell and image 1 for an on cell.
            Grid.Img_Val_False(i_Cnt) = GcImg0(0)
            Grid.Img_Val_True(i_Cnt) = GcImg0(1)
            Grid.Img_Enb_False(i_Cnt) = GcImg0(0)
        Next i_Cnt
        Grid.BorderStyle = BorderStyle.None
        Grid.Width = w_GridWidth
        Grid.Height = w_GridHigh


        Grid.Columns.Item(0).HeaderCell.Value = "根入れの検討"
        Grid.Columns.Item(1).HeaderCell.Value = "応力の検討"

        '行
        Grid.Rows.Item(0).HeaderCell.Value = "フリーアースサポート法"
        Grid.Rows.Item(1).HeaderCell.Value = "たわみ曲線法"
        Grid.Rows.Item(2).HeaderCell.Value = "ロウの方法"
        Grid.Rows.Item(3).HeaderCell.Value = "セルの計算法(矢板変位)"
        Grid.Rows.Item(4).HeaderCell.Value = "大堀らの方法"

        Grid.GARDENIA_Gyo_CFlg = True
        Grid.GARDENIA_SelectCellColor_Flg = True

        Try
            ' Making cell (0,0) current and then clearing the selection leaves no highlighted
            ' cell. Any exception is ignored, so the rest of the layout is kept.
            Grid.CurrentCell = Grid.Item(0, 0)
            Grid.CurrentCell.Selected = False
            Grid.CurrentRow.Selected = False

        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Hides the column headers and column 1, shows row 2 only when sw1 is 0 (and enables
    ''' Gpb_gm0802 with it), shows row 4 only when sw2 is 0, then resizes the grid to the visible
    ''' cells. Height starts at 1 because the header row is hidden. Example with two columns, sw1 =
    ''' 0 and sw2 = 1: width = RowHeadersWidth + 41 and height = 1 + 4×21 = 85.
    ''' </summary>
    Private Sub Set_Visible_And_Dsp_Cal(ByVal Grid As GARDENIA_GRID, ByVal sw1 As Integer, ByVal sw2 As Integer)
        '計算項目の表示－非表示と配置を行う
        '行、列、幅，高さ
        '   列　非表示
        '  行　非表示

        Grid.ColumnHeadersVisible = False

        Dim i_Cnt As Integer
        Dim w_GridWidth As Single = Grid.RowHeadersWidth
        Dim w_GridHigh As Single = 1
        i_Cnt = 1
        ' Column 1 is hidden every time this runs, so only column 0 adds to the width.
        Grid.Columns.Item(i_Cnt).Visible = False

        i_Cnt = 2
        If sw1 = 0 Then
            Gpb_gm0802.Enabled = True
            Grid.Rows.Item(i_Cnt).Visible = True
        Else
            Gpb_gm0802.Enabled = False
            Grid.Rows.Item(i_Cnt).Visible = False
        End If

        i_Cnt = 4
        If sw2 = 0 Then
            Grid.Rows.Item(i_Cnt).Visible = True
        Else
            Grid.Rows.Item(i_Cnt).Visible = False
        End If


        ' Every column is reset to 41 pixels, but only visible columns count toward the width;
        ' rows are treated the same way below.
        For i_Cnt = 0 To Grid.Columns.Count - 1
            Grid.Columns(i_Cnt).Width = 41
            If Grid.Columns(i_Cnt).Visible = True Then
                w_GridWidth = w_GridWidth + Grid.Columns(i_Cnt).Width
            End If
        Next i_Cnt

        For i_Cnt = 0 To Grid.Rows.Count - 1
            Grid.Rows(i_Cnt).Height = 21
            If Grid.Rows(i_Cnt).Visible = True Then
                w_GridHigh = w_GridHigh + Grid.Rows(i_Cnt).Height
            End If
        Next i_Cnt
        Grid.Width = w_GridWidth
        Grid.Height = w_GridHigh
    End Sub

    ''' <summary>
    ''' Paints the grid from Cal_sw: 0 turns a cell off and any nonzero value turns it on. The loops
    ''' follow the grid's size, so Cal_sw must be at least as large as the grid.
    ''' </summary>
    Private Sub Set_Grid_CalJoken_Data(ByVal Grid As GARDENIA_GRID)
        Dim i_Cnt As Integer
        Dim j_Cnt As Integer

        For i_Cnt = 0 To Grid.Rows.Count - 1
            For j_Cnt = 0 To Grid.Columns.Count - 1
                If NORNELOR.Cal.Cal_sw(i_Cnt, j_Cnt) = 0 Then
                    Grid.ImgValue(i_Cnt, j_Cnt) = False
                Else
                    Grid.ImgValue(i_Cnt, j_Cnt) = True
                End If
                ' Each cell's image is refreshed right after its value is set, so the picture
                ' always matches Cal_sw.
                Grid.GARDENIA_Set_Image(i_Cnt, j_Cnt)
            Next j_Cnt
        Next i_Cnt

        Grid.Set_GridofCellEditData()
    End Sub
    Private Sub Get_Grid_CalJoken_Data(ByVal Grid As GARDENIA_GRID)
        ' Commits a cell that is still being edited, so the value just changed is included in what
        ' is read below.
        Grid.EndEdit()

        Dim i_Cnt As Integer
        Dim j_Cnt As Integer

        For i_Cnt = 0 To Grid.Rows.Count - 1
            For j_Cnt = 0 To Grid.Columns.Count - 1
                ' Values are written back as 0 or 1 only, so a nonzero value other than 1 that was
                ' loaded earlier comes back as 1.
                If Grid.ImgValue(i_Cnt, j_Cnt) = False Then
                    NORNELOR.Cal.Cal_sw(i_Cnt, j_Cnt) = 0
                Else
                    NORNELOR.Cal.Cal_sw(i_Cnt, j_Cnt) = 1
                End If
            Next j_Cnt
        Next i_Cnt
    End Sub

    ''' <summary>
    ''' Fills the combo with four fixed entries. Its SelectedIndex 0-3 follows this order, so
    ''' reordering changes the meaning of any stored index. Clearing first prevents duplicates when
    ''' the method is called again.
    ''' </summary>
    Private Sub Set_Cmb_Snd_C(ByRef Cmb As ComboBox)
        Cmb.Items.Clear()
        Cmb.Items.Add("崩壊角規定値")
        Cmb.Items.Add("岡部式")
        Cmb.Items.Add("常時土圧式")
        Cmb.Items.Add("Σγｈ＋ｗ")
    End Sub

    ''' <summary>
    ''' Three fixed tolerance entries; the item position, not the text, is what an index-based
    ''' reader sees.
    ''' </summary>
    Private Sub Set_Cmb_Sta_E(ByRef Cmb As ComboBox)
        Cmb.Items.Clear()
        Cmb.Items.Add("1.0e-4")
        Cmb.Items.Add("1.0e-5")
        Cmb.Items.Add("1.0e-6")
    End Sub

    Private Sub Opt_gm_Jsn_C_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) _
        Handles Opt_gm0863.CheckedChanged, Opt_gm0861.CheckedChanged, Opt_gm0862.CheckedChanged, Opt_gm0860.CheckedChanged
        ' Reads the tenth character of the name, so Opt_gm0862 gives 2. CheckedChanged fires for
        ' both the button being unchecked and the one being checked, and only the newly checked
        ' one draws.
        Dim Rbo As RadioButton = DirectCast(sender, RadioButton)
        Dim i_Cnt As Integer
        i_Cnt = Val(Mid(Rbo.Name, 10, 1))
        If Rbo.Checked = True Then Draw_Gmn.Draw_Jsn_CD(Pic_bm, Pic_gm, i_Cnt)
    End Sub
    Private Sub Gpb_gm085_Enter(sender As Object, e As EventArgs) _
        Handles Gpb_gm0854.Enter, Gpb_gm0854.MouseEnter, Gpb_gm0853.Enter, Gpb_gm0853.MouseEnter, _
                Gpb_gm0856.Enter, Gpb_gm0856.MouseEnter, Gpb_gm0855.Enter, Gpb_gm0855.MouseEnter, _
                Gpb_gm0850.Enter, Gpb_gm0850.MouseEnter, Gpb_gm0852.Enter, Gpb_gm0852.MouseEnter, _
                Gpb_gm0851.Enter, Gpb_gm0851.MouseEnter
        Dim Gpb As GroupBox = DirectCast(sender, GroupBox)

        Dim i_Cnt As Integer
        Dim icnt2 As Integer
        Dim WJSN(1) As Integer
        Dim hngk As Integer
        '------項目別の先頭の不変県を取得する
        '5 圧密沈下量		障害物なし
        '6 鉛直支持の把握	捨杭
        '7   地震時の照査	微増地震の照査（杭体）		1：杭体の照査	2：ＭＣ層の照査		障害物なし
        '-3 障害物なし　4 捨杭　5 地震時の照査（杭体）
        hngk = Val(Mid(Gpb.Name, 10, 1))
        Select Case hngk
            ' Draws with the first checked Opt_gm86 among 0-3. When none is checked the loop runs
            ' out with i_Cnt = 4, which is reset to 0.
            Case 3, 4, 5
                For i_Cnt = 0 To 3
                    If Opt_gm86(i_Cnt).Checked = True Then Exit For
                Next i_Cnt
                If i_Cnt >= 4 Then i_Cnt = 0
                Draw_Gmn.Draw_Jsn_CD(Pic_bm, Pic_gm, i_Cnt)
            Case 6
                ' WJSN has two slots, so this assumes Chk_gm86 has at most two boxes; each slot
                ' becomes 1 when its box is checked and 0 otherwise.
                For i_Cnt = 0 To Chk_gm86.Length - 1
                    If Chk_gm86(i_Cnt).Checked = True Then
                        WJSN(i_Cnt) = 1
                    Else
                        WJSN(i_Cnt) = 0
                    End If
                Next i_Cnt
                ' hngk is reused to hold the direction index from Opt_gm86 0-3, defaulting to 0
                ' when none is checked.
                hngk = 0
                For i_Cnt = 0 To 3
                    If Opt_gm86(i_Cnt).Checked = True Then
                        hngk = i_Cnt
                        Exit For
                    End If
                Next i_Cnt

                Draw_Gmn.Draw_Jsn_CD_h(Pic_bm, Pic_gm, hngk, WJSN(0), WJSN(1))
        End Select
    End Sub
    ''' <summary>
    ''' Redraws with the same inputs as case 6 of Gpb_gm085_Enter, so the picture follows both check
    ''' boxes as soon as either one changes.
    ''' </summary>
    Private Sub Chk_gm086_CheckedChanged(sender As Object, e As EventArgs) _
        Handles Chk_gm0861.CheckedChanged, Chk_gm0860.CheckedChanged
        Dim i_Cnt As Integer
        Dim icnt2 As Integer
        Dim WJSN(1) As Integer
        Dim hngk As Integer
        For i_Cnt = 0 To Chk_gm86.Length - 1
            If Chk_gm86(i_Cnt).Checked = True Then
                WJSN(i_Cnt) = 1
            Else
                WJSN(i_Cnt) = 0
            End If
        Next i_Cnt
        hngk = 0
        For i_Cnt = 0 To 3
            If Opt_gm86(i_Cnt).Checked = True Then
                hngk = i_Cnt
                Exit For
            End If
        Next i_Cnt
        Draw_Gmn.Draw_Jsn_CD_h(Pic_bm, Pic_gm, hngk, WJSN(0), WJSN(1))
    End Sub
    Private Sub Opt_gm040_CheckedChanged(sender As Object, e As EventArgs) _
        Handles Opt_gm0832.CheckedChanged, Opt_gm0831.CheckedChanged, Opt_gm0830.CheckedChanged
        '地盤定数を求めるボタンを押した場合
        'Opt_Jbr_Set_040
        If Opt_gm0830.Checked = True Then
            Pnl_gm0850.Visible = True
            Pnl_gm0851.Visible = True
        ElseIf Opt_gm0831.Checked = True Then
            Pnl_gm0850.Visible = True
            Pnl_gm0851.Visible = False
        Else
            Pnl_gm0850.Visible = False
            Pnl_gm0851.Visible = True
        End If
    End Sub

    Private Sub Opt_gm085_CheckedChanged(sender As Object, e As EventArgs) _
        Handles Opt_gm0835.CheckedChanged, Opt_gm0834.CheckedChanged, Opt_gm0833.CheckedChanged
        '地盤影響範囲を求める
        'Opt_Jbr_Set_085
        If Opt_gm0833.Checked = True Then
            Pnl_gm0860.Visible = True
            Pnl_gm0861.Visible = True
            Pnl_gm0862.Visible = True
        ElseIf Opt_gm0834.Checked = True Then
            Pnl_gm0860.Visible = True
            Pnl_gm0861.Visible = False
            Pnl_gm0862.Visible = True
        Else
            Pnl_gm0860.Visible = False
            Pnl_gm0861.Visible = True
            Pnl_gm0862.Visible = False
        End If
    End Sub

    Private Sub Txt_gm_Leave(sender As System.Object, e As System.EventArgs) _
        Handles Txt_gm0803.Leave, Txt_gm0804.Leave, Txt_gm0806.Leave, Txt_gm0805.Leave, Txt_gm0807.Leave, _
                Txt_gm0808.Leave, Txt_gm0802.Leave, Txt_gm0801.Leave, Txt_gm0800.Leave, Txt_gm0809.Leave, _
                Txt_gm0827.Leave, Txt_gm0830.Leave, Txt_gm0829.Leave, Txt_gm0828.Leave, Txt_gm0820.Leave, _
                Txt_gm0822.Leave, Txt_gm0821.Leave, Txt_gm0826.Leave, Txt_gm0825.Leave, Txt_gm0824.Leave, _
                Txt_gm0823.Leave, Txt_gm0841.Leave, Txt_gm0840.Leave, Txt_gm0853.Leave, Txt_gm0854.Leave, _
                Txt_gm0855.Leave, Txt_gm0850.Leave, Txt_gm0851.Leave, Txt_gm0852.Leave, Txt_gm0859.Leave, _
                Txt_gm0861.Leave, Txt_gm0860.Leave, Txt_gm0858.Leave, Txt_gm0864.Leave, Txt_gm0863.Leave, _
                Txt_gm0862.Leave, Txt_gm0856.Leave, Txt_gm0857.Leave, Txt_gm0812.Leave, Txt_gm0811.Leave, _
                Txt_gm0810.Leave, Txt_gm0813.Leave, Txt_gm0815.Leave, Txt_gm0814.Leave, Txt_gm0833.Leave, _
                Txt_gm0832.Leave, Txt_gm0831.Leave
        Dim Txt As TextBox = DirectCast(sender, TextBox)
        ' Characters 9-10 of the name are the item number, so Txt_gm0853 gives Bcnt = 53, which is
        ' passed on together with the box itself.
        Dim Bcnt As Integer = Val(Mid(Txt.Name, 9, 2))

        Leave_Txt_gm08(Bcnt, Txt)

    End Sub
    Private Sub Txt_gm_MouseEnter(sender As Object, e As EventArgs) _
        Handles Txt_gm0803.MouseEnter, Txt_gm0804.MouseEnter, Txt_gm0806.MouseEnter, Txt_gm0805.MouseEnter, Txt_gm0807.MouseEnter, _
                Txt_gm0808.MouseEnter, Txt_gm0802.MouseEnter, Txt_gm0801.MouseEnter, Txt_gm0800.MouseEnter, Txt_gm0809.MouseEnter, _
                Txt_gm0827.MouseEnter, Txt_gm0830.MouseEnter, Txt_gm0829.MouseEnter, Txt_gm0828.MouseEnter, Txt_gm0820.MouseEnter, _
                Txt_gm0822.MouseEnter, Txt_gm0821.MouseEnter, Txt_gm0826.MouseEnter, Txt_gm0825.MouseEnter, Txt_gm0824.MouseEnter, _
                Txt_gm0823.MouseEnter, Txt_gm0841.MouseEnter, Txt_gm0840.MouseEnter, Txt_gm0853.MouseEnter, Txt_gm0854.MouseEnter, _
                Txt_gm0855.MouseEnter, Txt_gm0850.MouseEnter, Txt_gm0851.MouseEnter, Txt_gm0852.MouseEnter, Txt_gm0859.MouseEnter, _
                Txt_gm0861.MouseEnter, Txt_gm0860.MouseEnter, Txt_gm0858.MouseEnter, Txt_gm0864.MouseEnter, Txt_gm0863.MouseEnter, _
                Txt_gm0862.MouseEnter, Txt_gm0856.MouseEnter, Txt_gm0857.MouseEnter, Txt_gm0812.MouseEnter, Txt_gm0811.MouseEnter, _
                Txt_gm0810.MouseEnter, Txt_gm0813.MouseEnter, Txt_gm0815.MouseEnter, Txt_gm0814.MouseEnter, Txt_gm0833.MouseEnter, _
                Txt_gm0832.MouseEnter, Txt_gm0831.MouseEnter
        Dim Txt As TextBox = DirectCast(sender, TextBox)
        Dim Bcnt As Integer = Val(Mid(Txt.Name, 9, 2))
        ' Characters 7-8 are the group number, so Txt_gm0853 gives Gcnt = 8 and Bcnt = 53, and
        ' both choose the status-bar message.
        Dim Gcnt As Integer = Val(Mid(Txt.Name, 7, 2))
        ToolStripStatusLabel1.Text = Msg_Lst.Disp_Msg(Gcnt, Msg_Lst.Set_Type_Number(sender), Bcnt)
    End Sub
    Private Sub Opt_gm_Enter(sender As Object, e As EventArgs) _
        Handles Opt_gm0808.Enter, Opt_gm0807.Enter, Opt_gm0806.Enter, Opt_gm0805.Enter, Opt_gm0803.Enter, _
                Opt_gm0804.Enter, Opt_gm0802.Enter, Opt_gm0801.Enter, Opt_gm0800.Enter, Opt_gm0832.Enter, _
                Opt_gm0831.Enter, Opt_gm0830.Enter, Opt_gm0835.Enter, Opt_gm0834.Enter, Opt_gm0833.Enter, _
                Opt_gm0864.Enter, Opt_gm0863.Enter, Opt_gm0861.Enter, Opt_gm0862.Enter, Opt_gm0860.Enter, _
                Opt_gm0853.Enter, Opt_gm0852.Enter, Opt_gm0851.Enter, Opt_gm0850.Enter, Opt_gm0881.Enter, _
                Opt_gm0880.Enter, Opt_gm0813.Enter, Opt_gm0814.Enter, Opt_gm0815.Enter, Opt_gm0816.Enter, _
                Opt_gm0817.Enter, Opt_gm0812.Enter, Opt_gm0810.Enter, Opt_gm0811.Enter
        ' sender is read by name through late binding, so Opt_gm0881 gives Gcnt = 8 and Bcnt = 81.
        Dim Bcnt As Integer = Val(Mid(sender.Name, 9, 2))
        Dim Gcnt As Integer = Val(Mid(sender.Name, 7, 2))
        ToolStripStatusLabel1.Text = Msg_Lst.Disp_Msg(Gcnt, Msg_Lst.Set_Type_Number(sender), Bcnt)
    End Sub

    Private Sub Txt_gm_Click(sender As Object, e As EventArgs) _
        Handles Txt_gm0803.Click, Txt_gm0804.Click, Txt_gm0806.Click, Txt_gm0805.Click, Txt_gm0807.Click, _
                Txt_gm0808.Click, Txt_gm0802.Click, Txt_gm0801.Click, Txt_gm0800.Click, Txt_gm0809.Click, _
                Txt_gm0827.Click, Txt_gm0830.Click, Txt_gm0829.Click, Txt_gm0828.Click, Txt_gm0820.Click, _
                Txt_gm0822.Click, Txt_gm0821.Click, Txt_gm0826.Click, Txt_gm0825.Click, Txt_gm0824.Click, _
                Txt_gm0823.Click, Txt_gm0841.Click, Txt_gm0840.Click, Txt_gm0853.Click, Txt_gm0854.Click, _
                Txt_gm0855.Click, Txt_gm0850.Click, Txt_gm0851.Click, Txt_gm0852.Click, Txt_gm0859.Click, _
                Txt_gm0861.Click, Txt_gm0860.Click, Txt_gm0858.Click, Txt_gm0864.Click, Txt_gm0863.Click, _
                Txt_gm0862.Click, Txt_gm0856.Click, Txt_gm0857.Click, Txt_gm0812.Click, Txt_gm0811.Click, _
                Txt_gm0810.Click, Txt_gm0813.Click, Txt_gm0815.Click, Txt_gm0814.Click, Txt_gm0833.Click, _
                Txt_gm0832.Click, Txt_gm0831.Click
        Dim Txt As TextBox = DirectCast(sender, TextBox)

        ' Enter selects all and clears the flag, so only the first click after focus arrives
        ' selects the whole text again; later clicks place the caret normally.
        If Txt_Enter_Flg = 0 Then
            Txt.SelectAll()
            Txt_Enter_Flg = 1
        End If
    End Sub

    Private Sub Txt_gm_Enter(sender As Object, e As EventArgs) _
        Handles Txt_gm0803.Enter, Txt_gm0804.Enter, Txt_gm0806.Enter, Txt_gm0805.Enter, Txt_gm0807.Enter, _
                Txt_gm0808.Enter, Txt_gm0802.Enter, Txt_gm0801.Enter, Txt_gm0800.Enter, Txt_gm0809.Enter, _
                Txt_gm0827.Enter, Txt_gm0830.Enter, Txt_gm0829.Enter, Txt_gm0828.Enter, Txt_gm0820.Enter, _
                Txt_gm0822.Enter, Txt_gm0821.Enter, Txt_gm0826.Enter, Txt_gm0825.Enter, Txt_gm0824.Enter, _
                Txt_gm0823.Enter, Txt_gm0841.Enter, Txt_gm0840.Enter, Txt_gm0853.Enter, Txt_gm0854.Enter, _
                Txt_gm0855.Enter, Txt_gm0850.Enter, Txt_gm0851.Enter, Txt_gm0852.Enter, Txt_gm0859.Enter, _
                Txt_gm0861.Enter, Txt_gm0860.Enter, Txt_gm0858.Enter, Txt_gm0864.Enter, Txt_gm0863.Enter, _
                Txt_gm0862.Enter, Txt_gm0856.Enter, Txt_gm0857.Enter, Txt_gm0812.Enter, Txt_gm0811.Enter, _
                Txt_gm0810.Enter, Txt_gm0813.Enter, Txt_gm0815.Enter, Txt_gm0814.Enter, Txt_gm0833.Enter, _
                Txt_gm0832.Enter, Txt_gm0831.Enter

        Dim Txt As TextBox = DirectCast(sender, TextBox)

        Dim Bcnt As Integer = Val(Mid(Txt.Name, 9, 2))
        Dim Gcnt As Integer = Val(Mid(Txt.Name, 7, 2))
        ToolStripStatusLabel1.Text = Msg_Lst.Disp_Msg(Gcnt, Msg_Lst.Set_Type_Number(sender), Bcnt)

        ' Selecting all here and resetting the flag lets the next Click know that focus has just
        ' arrived.
        Txt.SelectAll()
        Txt_Enter_Flg = 0
    End Sub

End Class
