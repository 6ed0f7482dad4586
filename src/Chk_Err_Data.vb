''' <summary>
''' Validates all input held under NORNELOR before calculation and turns calculation error codes
''' into user messages. Chk_Data runs its checks in a fixed order: geometry, selected cases, partial
''' factors, calculation settings, sheet pile, tie and waling selections, soil layers, other
''' external loads and user-defined earth pressures. At the first failure it writes a message,
''' dialog title and help link into the shared ErMsgMoji, ErMsgTitl and ErMsgPath and returns 1; if
''' every check passes it returns 0. Set_PosKnt_Mj appends location and case labels to such a
''' message, and Chck_Err_CPP fills the same three strings from Err_Flg.
''' </summary>
Module Chk_Err_Data
    ''' <summary>
    ''' 入力データチェック
    ''' </summary>
    ''' <returns>chck 0;正常　1:エラーあり</returns>
    Public Function Chk_Data() As Integer
        ' Only slots 0 to 3 are filled: four elevations, top down, and the Japanese labels that
        ' name them in the error text.
        Dim stj() As Double = New Double(4) {}, mj() As String = New String(4) {}
        ' selc is reused as a failure flag, a selection counter and, in the soil loop, a numeric
        ' error code. tmp is reused as a case counter and then as the 1-based layer number shown
        ' to the user. tanto_js is the pass index in the superstructure branch.
        Dim chck, selc, tanto_js, kgn_ps, tmp As Integer
        ' This is the base page of the help document. Each error adds an offset from 0 to 7 here,
        ' or 8 in Chck_Err_CPP, so the help link opens the matching section.
        Dim pages As Integer = 49
        ' tnm(k) becomes 1 when c_case(k) is set. Only tnm(1), the case that Set_PosKnt_Mj labels
        ' as seismic, is read later, to require a design seismic coefficient.
        Dim tnm(02) As Integer
        ' Slot 0 counts selected tie members and slot 1 counts selected walings.
        Dim tymsc(02) As Integer
        Dim sftmp, wrktmp As Double


        ' With sw_jbk = 0 the four elevations must strictly decrease. For every pair i<j, stj(i) <
        ' stj(j) is reported as an inversion, and equal values are rejected except when the sheet
        ' pile top equals the tie attachment point. Example: top 3.0, tie 3.0, seabed -10.0 and
        ' toe -20.0 pass, but a tie at 3.5 fails as top < tie.
        If (NORNELOR.khn.sw_jbk = 0) Then
            stj(0) = NORNELOR.khn.ti_tnb : mj(0) = "矢板天端高"
            stj(1) = NORNELOR.khn.tz_tnb : mj(1) = "タイ材取付点高"
            stj(2) = NORNELOR.khn.kt_lvl : mj(2) = "設計海底面高"
            stj(3) = NORNELOR.khn.kgn_ps : mj(3) = "矢板下端高"
            ' All six pairs are compared, not only neighbours, so the reported pair is the first
            ' inversion found in i-then-j order.
            For i As Integer = 0 To 3
                For j As Integer = i + 1 To 3
                    If stj(i) < stj(j) Then
                        ErMsgMoji = "次の形状寸法が正しく入力されていません" + vbCr + mj(i) + "<" + mj(j)
                        ErMsgTitl = "【基本条件】－条件その１"
                        ErMsgPath = HlpPathM + "#page=" + CStr(pages + 0)
                        chck = 1
                        Return chck
                    End If
                    If stj(i) = stj(j) Then
                        If Not (i = 0 And j = 1) Then
                            ErMsgMoji = "次の形状寸法で同じ値が入力されています" + vbCr + mj(i) + "=" + mj(j)
                            ErMsgTitl = "【基本条件】－条件その１"
                            ErMsgPath = HlpPathM + "#page=" + CStr(pages + 0)
                            chck = 1
                            Return chck
                        End If

                    End If
                Next
            Next
        Else
            ' Otherwise the order check runs twice with the same top, seabed and toe. Pass 0 uses
            ' the superstructure bottom as the second elevation and pass 1 uses the tie attachment
            ' point, so both must lie below the superstructure top and above the seabed.
            For tanto_js = 0 To 1
                stj(0) = NORNELOR.khn.ti_tnb : mj(0) = "上部工天端高"
                If (tanto_js = 0) Then
                    stj(1) = NORNELOR.khn.tn_tei : mj(1) = "上部工底面高"
                Else
                    stj(1) = NORNELOR.khn.tz_tnb : mj(1) = "タイ材取付点高"
                End If
                stj(2) = NORNELOR.khn.kt_lvl : mj(2) = "設計海底面高"
                stj(3) = NORNELOR.khn.kgn_ps : mj(3) = "矢板下端高"
                For i As Integer = 0 To 3
                    For j As Integer = i + 1 To 3
                        If stj(i) < stj(j) Then
                            ErMsgMoji = "次の形状寸法が正しく入力されていません" + vbCr + mj(i) + "<" + mj(j)
                            ErMsgTitl = "【基本条件】－条件その１"
                            ErMsgPath = HlpPathM + "#page=" + CStr(pages + 0)
                            chck = 1
                            Return chck

                        End If
                        If stj(i) = stj(j) Then
                            ' Equality with the superstructure top is tolerated only for the tie
                            ' point in pass 1. A superstructure bottom equal to its top is
                            ' rejected in pass 0.
                            If Not (i = 0 And j = 1 And tanto_js <> 0) Then
                                ErMsgMoji = "次の形状寸法で同じ値が入力されています" + vbCr + mj(i) + "=" + mj(j)
                                ErMsgTitl = "【基本条件】－条件その１"
                                ErMsgPath = HlpPathM + "#page=" + CStr(pages + 0)
                                chck = 1
                                Return chck
                            End If

                        End If
                    Next
                Next
            Next
        End If


        ' A non-positive tn_hba skips every remaining check. chck stays 1 and control falls
        ' through to the final Return rather than returning here.
        If (NORNELOR.khn.tn_hba <= 0.0R) Then
            ErMsgMoji = "矢板設置幅が正しく入力されていません"
            ErMsgTitl = "【基本条件】－条件その１"
            ErMsgPath = HlpPathM + "#page=" + CStr(pages + 0)
            chck = 1
        Else

            tmp = 0
            For Case_sw As Integer = 0 To 2
                If NORNELOR.khn.c_case(Case_sw) <> 0 Then tmp += 1 : tnm(Case_sw) = 1
            Next
            ' When none of the three cases is selected, everything below is skipped and the
            ' function ends by returning 1.
            If (tmp = 0) Then
                ErMsgMoji = "検討条件が選択されていません"
                ErMsgTitl = "【基本条件】－条件その１"
                ErMsgPath = HlpPathM + "#page=" + CStr(pages + 1)
                chck = 1
            Else
                ' With sw_BKS = 0, every group of partial factors needs nonzero GS, GR and mG at
                ' each of its indices: three for YNF, one for NKS and two for the others. Exit For
                ' leaves only the inner loop, so every group is still checked and the names of all
                ' incomplete groups pile up under one heading before a single error is returned.
                If (NORNELOR.khn.sw_BKS = 0) Then '道路橋での確認
                    selc = 0
                    ErMsgMoji = "次の部分係数が入力されていません"
                    For Hl As Integer = 0 To 2
                        If NORNELOR.BKS.YNF.GS(Hl) = 0.0R Or NORNELOR.BKS.YNF.GR(Hl) = 0.0R Or NORNELOR.BKS.YNF.mG(Hl) = 0.0R Then
                            ErMsgMoji = ErMsgMoji + vbCr + "矢板の根入れ長－フリーアースサポート法"
                            selc = 1 : Exit For
                        End If
                    Next
                    For Hl As Integer = 0 To 1
                        If NORNELOR.BKS.YNT.GS(Hl) = 0.0R Or NORNELOR.BKS.YNT.GR(Hl) = 0.0R Or NORNELOR.BKS.YNT.mG(Hl) = 0.0R Then
                            ErMsgMoji = ErMsgMoji + vbCr + "矢板の根入れ長－たわみ曲線法"
                            selc = 1 : Exit For
                        End If
                    Next
                    For Hl As Integer = 0 To 1
                        If NORNELOR.BKS.YOF.GS(Hl) = 0.0R Or NORNELOR.BKS.YOF.GR(Hl) = 0.0R Or NORNELOR.BKS.YOF.mG(Hl) = 0.0R Then
                            ErMsgMoji = ErMsgMoji + vbCr + "矢板壁の応力度－フリーアースサポート法"
                            selc = 1 : Exit For
                        End If
                    Next
                    For Hl As Integer = 0 To 1
                        If NORNELOR.BKS.YOT.GS(Hl) = 0.0R Or NORNELOR.BKS.YOT.GR(Hl) = 0.0R Or NORNELOR.BKS.YOT.mG(Hl) = 0.0R Then
                            ErMsgMoji = ErMsgMoji + vbCr + "矢板壁の応力度－たわみ曲線法"
                            selc = 1 : Exit For
                        End If
                    Next
                    For Hl As Integer = 0 To 0
                        If NORNELOR.BKS.NKS.GS(Hl) = 0.0R Or NORNELOR.BKS.NKS.GR(Hl) = 0.0R Or NORNELOR.BKS.NKS.mG(Hl) = 0.0R Then
                            ErMsgMoji = ErMsgMoji + vbCr + "中詰のせん断抵抗"
                            selc = 1 : Exit For
                        End If
                    Next
                    For Hl As Integer = 0 To 1
                        If NORNELOR.BKS.TOK.GS(Hl) = 0.0R Or NORNELOR.BKS.TOK.GR(Hl) = 0.0R Or NORNELOR.BKS.TOK.mG(Hl) = 0.0R Then
                            ErMsgMoji = ErMsgMoji + vbCr + "タイ材"
                            selc = 1 : Exit For
                        End If
                    Next
                    For Hl As Integer = 0 To 1
                        If NORNELOR.BKS.HOS.GS(Hl) = 0.0R Or NORNELOR.BKS.HOS.GR(Hl) = 0.0R Or NORNELOR.BKS.HOS.mG(Hl) = 0.0R Then
                            ErMsgMoji = ErMsgMoji + vbCr + "腹起し"
                            selc = 1 : Exit For
                        End If
                    Next
                    For Hl As Integer = 0 To 1
                        If NORNELOR.BKS.KTD.GS(Hl) = 0.0R Or NORNELOR.BKS.KTD.GR(Hl) = 0.0R Or NORNELOR.BKS.KTD.mG(Hl) = 0.0R Then
                            ErMsgMoji = ErMsgMoji + vbCr + "壁体の滑動"
                            selc = 1 : Exit For
                        End If
                    Next
                    ' The heading written before the loops reaches the user only when at least one
                    ' group was incomplete.
                    If (selc <> 0) Then
                        ErMsgTitl = "【基本条件】－条件その１"
                        ErMsgPath = HlpPathM + "#page=" + CStr(pages + 7)
                        chck = 1 : Return chck
                    End If
                End If


                '仮想梁法の検討面較べにて
                If (NORNELOR.khn.sw_kjn <> 0 And NORNELOR.Cal.Fre_sw_ktn = 0 And NORNELOR.Cal.Fre_Ks_Cal_sw = 1) Then
                    For Hl As Integer = 0 To 2
                        If (NORNELOR.Cal.Fre_Ks_Level(Hl) > NORNELOR.khn.kt_lvl) Then
                            ErMsgMoji = "検討面が正しく入力されていません"
                            ErMsgTitl = "【計算条件】－矢板(仮想ばり法)"
                            ErMsgPath = HlpPathM + "#page=" + CStr(pages + 1)
                            chck = 1 : Return chck
                        End If
                    Next
                End If
                ' With lnsw set, dlen must satisfy kgn_ps <= dlen < kt_lvl. Example: with seabed
                ' -10.0 and toe -20.0, dlen -15.0 passes, while -10.0 and -20.5 fail.
                If (NORNELOR.Cal.lnsw <> 0) Then
                    selc = 0
                    If (NORNELOR.Cal.dlen >= NORNELOR.khn.kt_lvl) Then selc = 1
                    If (NORNELOR.Cal.dlen < NORNELOR.khn.kgn_ps) Then selc = 1
                    If (selc <> 0) Then
                        ErMsgMoji = "根入れ深度が正しく入力されていません"
                        ErMsgTitl = "【計算条件】－矢板"
                        ErMsgPath = HlpPathM + "#page=" + CStr(pages + 7)
                        chck = 1 : Return chck
                    End If
                End If
                ' A positive design seismic coefficient is required only when case 1 is selected.
                ' The title wording follows the same sw_kjn/sw_BKS rule as Set_PosKnt_Mj.
                If (tnm(1) <> 0 And NORNELOR.Cal.snd <= 0.0R) Then
                    ErMsgMoji = "設計震度が入力されていません"
                    If ((NORNELOR.khn.sw_kjn = 0) And (NORNELOR.khn.sw_BKS = 0)) Then
                        ErMsgTitl = "【計算条件】－L1地震動"
                    Else
                        ErMsgTitl = "【計算条件】－地震時"
                    End If
                    ErMsgPath = HlpPathM + "#page=" + CStr(pages + 1)
                    chck = 1 : Return chck
                End If

                ' yit_sw 1 needs no check. Value 2 needs at least one nonzero entry among the
                ' first kycc kyno values and the first aycc ayno values. Value 3 needs a nonzero
                ' count in the kky entry chosen by Ktlog. Any other value passes.
                If (NORNELOR.Kzi.yit_sw <> 0) Then
                    If (NORNELOR.Kzi.yit_sw = 1) Then
                    ElseIf (NORNELOR.Kzi.yit_sw = 2) Then
                        selc = 0
                        For Kx As Integer = 0 To NORNELOR.Kzi.ny.kycc - 1
                            If (NORNELOR.Kzi.ny.kyno(Kx) <> 0) Then selc += 1
                        Next
                        For Kx As Integer = 0 To NORNELOR.Kzi.ny.aycc - 1
                            If (NORNELOR.Kzi.ny.ayno(Kx) <> 0) Then selc += 1
                        Next
                        If (selc = 0) Then
                            ErMsgMoji = "任意矢板が選択されていません"
                            ErMsgTitl = "【矢板】－矢板任意"
                            ErMsgPath = HlpPathM + "#page=" + CStr(pages + 2)
                            chck = 1 : Return chck
                        End If
                    ElseIf (NORNELOR.Kzi.yit_sw = 3) Then
                        If (NORNELOR.Kzi.kky(NORNELOR.Kzi.Ktlog).count = 0) Then
                            ErMsgMoji = "鋼管矢板が入力されていません"
                            ErMsgTitl = "【矢板】－鋼管矢板"
                            ErMsgPath = HlpPathM + "#page=" + CStr(pages + 2)
                            chck = 1 : Return chck
                        End If
                    End If
                End If

                ' Only the tie input that tdist_sw selects is checked: tdist when tdist_sw is 0,
                ' and tymsu otherwise.
                If (NORNELOR.Tai.tdist_sw = 0) Then
                    If (NORNELOR.Tai.tdist <= 0.0R) Then
                        ErMsgMoji = "タイ材負担幅が入力されていません"
                        ErMsgTitl = "【タイ材】－タイ材"
                        ErMsgPath = HlpPathM + "#page=" + CStr(pages + 2)
                        chck = 1 : Return chck
                    End If
                Else
                    If (NORNELOR.Tai.tymsu <= 0.0R) Then
                        ErMsgMoji = "タイ材負担幅（矢板枚数）が入力されていません"
                        ErMsgTitl = "【タイ材】－タイ材"
                        ErMsgPath = HlpPathM + "#page=" + CStr(pages + 3)
                        chck = 1 : Return chck
                    End If
                End If

                tymsc(0) = 0
                ' Counts the set flags across the whole sw array of the Tz entry chosen by tai_sw;
                ' at least one tie must be selected.
                For Zx As Integer = 0 To NORNELOR.Tai.Tz(NORNELOR.Tai.tai_sw).sw.Length - 1
                    If (NORNELOR.Tai.Tz(NORNELOR.Tai.tai_sw).sw(Zx) <> 0) Then tymsc(0) += 1
                Next
                If (tymsc(0) = 0) Then
                    ErMsgMoji = "タイ材が選択されていません"
                    ErMsgTitl = "【タイ材】－タイ材"
                    ErMsgPath = HlpPathM + "#page=" + CStr(pages + 3)
                    chck = 1 : Return chck
                End If

                tymsc(1) = 0
                ' At least one waling flag must be set for the check to pass.
                For Zx As Integer = 0 To NORNELOR.Hrs.count
                    If (NORNELOR.Tai.Hrs.sw(Zx) <> 0) Then tymsc(1) += 1
                Next
                If (tymsc(1) = 0) Then
                    ErMsgMoji = "腹起こし材が選択されていません"
                    ErMsgTitl = "【タイ材】－腹起こし材"
                    ErMsgPath = HlpPathM + "#page=" + CStr(pages + 3)
                    chck = 1 : Return chck
                End If

                ' Both SdhKaku values must be positive. The message refers to the prescribed
                ' active-side failure angle for clay.
                If (NORNELOR.Dos.SdhKaku(0) <= 0.0R Or NORNELOR.Dos.SdhKaku(1) <= 0.0R) Then
                    ErMsgMoji = "粘性土－主働側崩壊角規定値が入力されていません"
                    ErMsgTitl = "【計算条件】－土質"
                    ErMsgPath = HlpPathM + "#page=" + CStr(pages + 4)
                    chck = 1 : Return chck
                End If
                ' 各土質条件チェック
                For Tx As Integer = 0 To 2
                    ' Soil groups are checked in order 0, 1, 2, which the titles show as sea side,
                    ' infill and land side. An empty group is reported first, so lv(0) is read
                    ' only for groups with a nonzero count.
                    If (NORNELOR.Dos.Ds(Tx).count = 0) Then
                        ErMsgMoji = "土質条件が設定されていない箇所があります"
                        If (Tx = 0) Then ' 海側
                            ErMsgTitl = "【土質条件】－海側"
                        ElseIf (Tx = 1) Then ' 中詰
                            ErMsgTitl = "【土質条件】－中詰"
                        ElseIf (Tx = 2) Then ' 陸側
                            ErMsgTitl = "【土質条件】－陸側"
                        End If
                        ErMsgPath = HlpPathM + "#page=" + CStr(pages + 4)
                        chck = 1 : Return chck
                    End If
                    If Tx = 0 Then
                        ' The sea-side top layer must start at the design seabed. The 0.0001
                        ' tolerance absorbs floating-point noise, so -10.00005 against -10.0 still
                        ' counts as equal.
                        If System.Math.Abs(NORNELOR.Dos.Ds(Tx).lv(0) - NORNELOR.khn.kt_lvl) >= 0.0001 Then ' 計算誤差を考慮
                            ErMsgMoji = "土層の最上限位置での標高が設計海底面と一致しません"
                            ErMsgTitl = "【土質条件】－海側"
                            ErMsgPath = HlpPathM + "#page=" + CStr(pages + 5)
                            chck = 1 : Return chck
                        End If
                    ElseIf Tx = 1 Then ' 中詰の場合
                        ' The infill top must match the elevation it sits under. When sw_jbk = 0
                        ' that is yt_tnb or ti_tnb depending on sw_ytb; otherwise it is tn_tei.
                        If NORNELOR.khn.sw_jbk = 0 Then
                            If NORNELOR.khn.sw_ytb = 0 Then ' 矢板天端高
                                If System.Math.Abs(NORNELOR.Dos.Ds(Tx).lv(0) - NORNELOR.khn.yt_tnb) >= 0.0001 Then ' 計算誤差を考慮
                                    ErMsgMoji = "土層の最上限位置での標高が矢板天端高と一致しません"
                                    ErMsgTitl = "【土質条件】－中詰"
                                    ErMsgPath = HlpPathM + "#page=" + CStr(pages + 4)
                                    chck = 1 : Return chck
                                End If
                            Else ' 上部工天端高
                                If System.Math.Abs(NORNELOR.Dos.Ds(Tx).lv(0) - NORNELOR.khn.ti_tnb) >= 0.0001 Then ' 計算誤差を考慮
                                    ErMsgMoji = "土層の最上限位置での標高が上部工天端高と一致しません"
                                    ErMsgTitl = "【土質条件】－中詰"
                                    ErMsgPath = HlpPathM + "#page=" + CStr(pages + 4)
                                    chck = 1 : Return chck
                                End If
                            End If

                        Else
                            If System.Math.Abs(NORNELOR.Dos.Ds(Tx).lv(0) - NORNELOR.khn.tn_tei) >= 0.0001 Then ' 計算誤差を考慮
                                ErMsgMoji = "土層の最上限位置での標高が上部工底面高と一致しません"
                                ErMsgTitl = "【土質条件】－中詰"
                                ErMsgPath = HlpPathM + "#page=" + CStr(pages + 4)
                                chck = 1 : Return chck
                            End If

                        End If

                    ElseIf (Tx = 2) Then ' 陸側の場合
                        ' On the land side with sw_jbk = 0 and sw_ytb = 0, the top may sit at or
                        ' below yt_tnb; with sw_ytb set it must equal ti_tnb. With sw_jbk set it
                        ' may sit at or below ti_tnb. In every branch it must then lie strictly
                        ' above the seabed, as checked next.
                        If (NORNELOR.khn.sw_jbk = 0) Then
                            If NORNELOR.khn.sw_ytb = 0 Then ' 矢板天端高
                                If NORNELOR.Dos.Ds(Tx).lv(0) > NORNELOR.khn.yt_tnb Then
                                    ErMsgMoji = "土層の最上限位置での標高が矢板天端高を超えています"
                                    ErMsgTitl = "【土質条件】－陸側"
                                    ErMsgPath = HlpPathM + "#page=" + CStr(pages + 4)
                                    chck = 1 : Return chck
                                End If
                            Else ' 上部工天端高
                                If System.Math.Abs(NORNELOR.Dos.Ds(Tx).lv(0) - NORNELOR.khn.ti_tnb) >= 0.0001 Then ' 計算誤差を考慮
                                    ErMsgMoji = "土層の最上限位置での標高が上部工天端高と一致しません"
                                    ErMsgTitl = "【土質条件】－陸側"
                                    ErMsgPath = HlpPathM + "#page=" + CStr(pages + 4)
                                    chck = 1 : Return chck
                                End If
                            End If
                        Else
                            If NORNELOR.Dos.Ds(Tx).lv(0) > NORNELOR.khn.ti_tnb Then

                                ErMsgMoji = "土層の最上限位置での標高が上部工天端高を超えています"
                                ErMsgTitl = "【土質条件】－陸側"
                                ErMsgPath = HlpPathM + "#page=" + CStr(pages + 4)
                                chck = 1 : Return chck
                            End If

                        End If
                        If NORNELOR.Dos.Ds(Tx).lv(0) <= NORNELOR.khn.kt_lvl Then
                            ErMsgMoji = "土層の最上限位置での標高が設計海底面以下の値になっています"
                            ErMsgTitl = "【土質条件】－陸側"
                            ErMsgPath = HlpPathM + "#page=" + CStr(pages + 4)
                            chck = 1 : Return chck
                        End If
                    End If

                    ' Walks the layers top down and stops at the first failing one, leaving the
                    ' error code in selc and the 1-based layer number in tmp. selc is cleared for
                    ' each layer, so a clean pass ends with 0. Exit For inside the Select Case
                    ' blocks below also leaves this loop.
                    For ix As Integer = 0 To NORNELOR.Dos.Ds(Tx).count - 1
                        selc = 0
                        If (ix > 0) Then
                            ' lv must strictly decrease with ix. For example, -10.0 followed by
                            ' -12.0 passes, while -10.0 followed by -10.0 gives code 1 for layer
                            ' 2.
                            If (NORNELOR.Dos.Ds(Tx).lv(ix) >= NORNELOR.Dos.Ds(Tx).lv(ix - 1)) Then
                                tmp = ix + 1 : selc = 1 : Exit For
                            End If
                        End If
                        If (NORNELOR.Dos.Ds(Tx).sgnm(ix) <= 0.0R Or NORNELOR.Dos.Ds(Tx).hgnm(ix) <= 0.0R) Then
                            tmp = ix + 1 : selc = 2 : Exit For
                        End If
                        ' Code 9 fires only when sgnm exceeds hgnm by 0.01 or more: 18.0 against
                        ' 17.995 passes, while 18.0 against 17.9 fails. The message calls sgnm the
                        ' wet unit weight and hgnm the saturated unit weight.
                        If (Math.Abs(NORNELOR.Dos.Ds(Tx).sgnm(ix) - NORNELOR.Dos.Ds(Tx).hgnm(ix)) >= 0.01 And NORNELOR.Dos.Ds(Tx).sgnm(ix) > NORNELOR.Dos.Ds(Tx).hgnm(ix)) Then
                            tmp = ix + 1 : selc = 9 : Exit For
                        End If
                        ' An mdsFlag of 0 requires a positive mfai, reported as the friction angle
                        ' of sandy soil. With a nonzero mdsFlag, only sea-side layers get further
                        ' checks.
                        If (NORNELOR.Dos.Ds(Tx).mdsFlag(ix) = 0) Then
                            If (NORNELOR.Dos.Ds(Tx).mfai(ix) <= 0.0R) Then
                                tmp = ix + 1 : selc = 3 : Exit For
                            End If
                        Else ' 海側の粘性土層の場合
                            If (Tx = 0) Then
                                If (NORNELOR.Dos.Ds(Tx).c0(ix) = 0.0R And NORNELOR.Dos.Ds(Tx).ck(ix) = 0.0R) Then
                                    tmp = ix + 1 : selc = 5 : Exit For
                                End If
                                ' Only layers whose top lies above the pile toe are checked.
                                ' wrktmp becomes the layer bottom clipped at kgn_ps, or kgn_ps
                                ' itself for the last layer.
                                If (NORNELOR.Dos.Ds(Tx).lv(ix) > NORNELOR.khn.kgn_ps) Then
                                    If (ix < NORNELOR.Dos.Ds(Tx).count - 1) Then
                                        wrktmp = NORNELOR.Dos.Ds(Tx).lv(ix + 1)
                                        If (wrktmp < NORNELOR.khn.kgn_ps) Then wrktmp = NORNELOR.khn.kgn_ps
                                    Else
                                        wrktmp = NORNELOR.khn.kgn_ps
                                    End If

                                    ' c0 + ck*(ckjn - z) is linear in z, so testing it at the
                                    ' layer top and at wrktmp covers every depth in between.
                                    ' Example: with ckjn -10.0, c0 20, ck -5, top -12.0 and bottom
                                    ' -15.0, the top gives 20-10 = 10 and the bottom gives 20-25 =
                                    ' -5, so code 8 is set.
                                    sftmp = NORNELOR.Dos.Ds(Tx).ckjn - NORNELOR.Dos.Ds(Tx).lv(ix)
                                    If (NORNELOR.Dos.Ds(Tx).c0(ix) + NORNELOR.Dos.Ds(Tx).ck(ix) * sftmp < 0.0R) Then
                                        tmp = ix + 1 : selc = 8 : Exit For
                                    End If
                                    ' 任意の深度での土質チェック
                                    sftmp = NORNELOR.Dos.Ds(Tx).ckjn - wrktmp
                                    If (NORNELOR.Dos.Ds(Tx).c0(ix) + NORNELOR.Dos.Ds(Tx).ck(ix) * sftmp < 0.0R) Then
                                        tmp = ix + 1 : selc = 8 : Exit For
                                    End If
                                End If
                            End If
                        End If ' 粘性土または砂質土の層の場合

                        ' When Cal_sw(3, 0) is set, each sea-side layer needs the parameter its
                        ' ksw selects: Kh for 1, Nt for 2 to 4 (only when mdsFlag is 0) and E0 for
                        ' 5. Any other ksw needs nothing.
                        If Tx = 0 And NORNELOR.Cal.Cal_sw(3, 0) <> 0 Then ' 仮想梁法計算
                            Select Case NORNELOR.Dos.Ds(Tx).ksw(ix)
                                Case 1 ' Kh値
                                    If NORNELOR.Dos.Ds(Tx).Kh(ix) <= 0.0R Then tmp = ix + 1 : selc = 6 : Exit For
                                Case 2 To 4 ' Ｎ値
                                    If NORNELOR.Dos.Ds(Tx).Nt(ix) <= 0 And NORNELOR.Dos.Ds(Tx).mdsFlag(ix) = 0 Then tmp = ix + 1 : selc = 4 : Exit For
                                Case 5 ' 群杭
                                    If NORNELOR.Dos.Ds(Tx).E0(ix) <= 0.0R Then tmp = ix + 1 : selc = 7 : Exit For
                            End Select
                        End If

                        ' The same parameter rule applies to sea-side and infill layers when
                        ' Cal_sw(4, 0) is set.
                        If (Tx <> 2) And NORNELOR.Cal.Cal_sw(4, 0) <> 0 Then ' たわみ曲線法
                            Select Case NORNELOR.Dos.Ds(Tx).ksw(ix)
                                Case 1 ' Kh値
                                    If NORNELOR.Dos.Ds(Tx).Kh(ix) <= 0.0R Then tmp = ix + 1 : selc = 6 : Exit For
                                Case 2 To 4 ' Ｎ値
                                    If NORNELOR.Dos.Ds(Tx).Nt(ix) <= 0 And NORNELOR.Dos.Ds(Tx).mdsFlag(ix) = 0 Then tmp = ix + 1 : selc = 4 : Exit For
                                Case 5 ' 群杭
                                    If NORNELOR.Dos.Ds(Tx).E0(ix) <= 0.0R Then tmp = ix + 1 : selc = 7 : Exit For
                            End Select
                        End If
                    Next ' もう一層
                    ' Turns the code into a message and help page. Code 0 leaves the strings
                    ' untouched.
                    Select Case selc
                        Case 1 ' 層上限の標高設定のエラー
                            ErMsgPath = HlpPathM + "#page=" + CStr(pages + 5)
                            ErMsgMoji = "層上限の標高が正しく設定されていない箇所があります" + vbCr
                        Case 2 ' 単位体積重量未入力時エラーチェック
                            ErMsgPath = HlpPathM + "#page=" + CStr(pages + 5)
                            ErMsgMoji = "単位体積重量が正しく設定されていない箇所があります" + vbCr
                        Case 3 ' 内部摩擦角未入力時エラーチェック
                            ErMsgPath = HlpPathM + "#page=" + CStr(pages + 6)
                            ErMsgMoji = "砂質土の内部摩擦角が正しく設定されていない箇所があります" + vbCr
                        Case 4 '　Ｎ値未入力時
                            ErMsgPath = HlpPathM + "#page=" + CStr(pages + 6)
                            ErMsgMoji = "砂質土のＮ値が正しく設定されていない箇所があります" + vbCr
                        Case 5 ' 粘性土の場合未入力チェック
                            ErMsgPath = HlpPathM + "#page=" + CStr(pages + 6)
                            ErMsgMoji = "粘性土の諸元が正しく設定されていない箇所があります" + vbCr
                        Case 6 ' Kh値未入力チェック
                            ErMsgPath = HlpPathM + "#page=" + CStr(pages + 7)
                            ErMsgMoji = "Kh値が正しく設定されていない箇所があります" + vbCr
                        Case 7 ' E0値未入力エラーチェック
                            ErMsgPath = HlpPathM + "#page=" + CStr(pages + 7)
                            ErMsgMoji = "E0値が正しく設定されていない箇所があります" + vbCr
                        Case 8 ' 粘性土の粘着力（ck*z)チェック
                            ErMsgPath = HlpPathM + "#page=" + CStr(pages + 6)
                            ErMsgMoji = "粘性土の諸元が正しく設定されていない箇所があります" + vbCr
                        Case 9 ' 湿潤密度が飽和よりも大きい時
                            ErMsgPath = HlpPathM + "#page=" + CStr(pages + 6)
                            ErMsgMoji = "湿潤単位体積重量に飽和単位体積重量よりも大きな値が設定されています" + vbCr
                        Case 0
                    End Select
                    If (selc <> 0) Then
                        ' Appends the 1-based layer number, so a failure at ix = 2 is reported as
                        ' layer 3.
                        ErMsgMoji += "層" + CStr(tmp)
                        If (Tx = 0) Then
                            ErMsgTitl = "【土質条件】－海側"
                        ElseIf (Tx = 1) Then
                            ErMsgTitl = "【土質条件】－中詰"
                        ElseIf (Tx = 2) Then
                            ErMsgTitl = "【土質条件】－陸側"
                        End If
                        chck = 1 : Return chck
                    End If
                Next ' もう一つの土質チェック
                kgn_ps = 0
                For Hx As Integer = 0 To 2
                    tanto_js = NORNELOR.Dos.Ds(Hx).count - 1
                    tymsc(Hx) = 0
                    If (NORNELOR.khn.kgn_ps >= NORNELOR.Dos.Ds(Hx).lv(tanto_js)) Then tymsc(Hx) = 1 : kgn_ps = 1
                Next

                ' Unselected cases jump straight to NextCase and are not checked.
                For Hx As Integer = 0 To 2
                    If (NORNELOR.khn.c_case(Hx) = 0) Then GoTo NextCase

                    ' Within one case, the first gcnt gy positions must be pairwise distinct,
                    ' compared by exact equality, and none may lie below the design seabed kt_lvl.
                    For ix As Integer = 0 To NORNELOR.Gyk.Gk.gcnt(Hx) - 1
                        For Jx As Integer = ix + 1 To NORNELOR.Gyk.Gk.gcnt(Hx) - 1
                            If (NORNELOR.Gyk.Gk.gy(Hx, ix) = NORNELOR.Gyk.Gk.gy(Hx, Jx)) Then
                                ErMsgMoji = "作用位置が重複しています"
                                ErMsgTitl = "【他外力】"
                                ErMsgPath = HlpPathM + "#page=" + CStr(pages + 5)
                                chck = 1 : Return chck
                            End If
                        Next ' Jx

                        If (NORNELOR.Gyk.Gk.gy(Hx, ix) < NORNELOR.khn.kt_lvl) Then
                            ErMsgMoji = "作用位置が設計海底面以降に設定されています"
                            ErMsgTitl = "【他外力】"
                            ErMsgPath = HlpPathM + "#page=" + CStr(pages + 5)
                            chck = 1 : Return chck
                        End If
                    Next 'ix
NextCase:
                Next 'ケース毎
                ' For each soil group Nlt and each selected case whose NDsw is set: at least one
                ' entry is required, entries must be contiguous, and every entry needs lvd
                ' strictly below lvu.
                For Nlt As Integer = 0 To 2
                    For Hx As Integer = 0 To 2
                        If (NORNELOR.khn.c_case(Hx) <> 0 And NORNELOR.NDs.NLt(Nlt).Dkt(Hx).NDsw <> 0) Then
                            If (NORNELOR.NDs.NLt(Nlt).Dkt(Hx).count = 0) Then
                                ErMsgMoji = "任意土圧が設定されていません"
                                ' Adds the soil group and case labels so the user can find the
                                ' table that holds the problem.
                                Call Set_PosKnt_Mj(ErMsgMoji, Nlt, Hx)
                                ErMsgTitl = "【任意土圧】"
                                ErMsgPath = HlpPathM + "#page=" + CStr(pages + 5)
                                chck = 1 : Return chck
                            End If

                            For ix As Integer = 0 To NORNELOR.NDs.NLt(Nlt).Dkt(Hx).count - 1
                                If (ix < NORNELOR.NDs.NLt(Nlt).Dkt(Hx).count - 1) Then
                                    ' Example: if entry ix spans 5.0 down to 2.0, the next entry
                                    ' must start at 2.0. An upper bound of 2.0005 passes and 2.01
                                    ' fails.
                                    If Math.Abs(NORNELOR.NDs.NLt(Nlt).Dkt(Hx).lvd(ix) - NORNELOR.NDs.NLt(Nlt).Dkt(Hx).lvu(ix + 1)) > 0.001 Then
                                        ErMsgMoji = "作用位置が適切に設定されていない箇所があります"
                                        Call Set_PosKnt_Mj(ErMsgMoji, Nlt, Hx)
                                        ErMsgTitl = "【任意土圧】"
                                        ErMsgPath = HlpPathM + "#page=" + CStr(pages + 5) : chck = 1 : Return chck
                                    End If
                                End If
                                If (NORNELOR.NDs.NLt(Nlt).Dkt(Hx).lvd(ix) > NORNELOR.NDs.NLt(Nlt).Dkt(Hx).lvu(ix)) Then
                                    ErMsgMoji = "作用位置　下限位置が上限位置よりも大きい値となる箇所があります"
                                    Call Set_PosKnt_Mj(ErMsgMoji, Nlt, Hx)
                                    ErMsgTitl = "【任意土圧】"
                                    ErMsgPath = HlpPathM + "#page=" + CStr(pages + 5) : chck = 1 : Return chck
                                End If
                                If (NORNELOR.NDs.NLt(Nlt).Dkt(Hx).lvd(ix) = NORNELOR.NDs.NLt(Nlt).Dkt(Hx).lvu(ix)) Then
                                    ErMsgMoji = "作用位置　下限位置が上限位置と同値となる箇所があります"
                                    Call Set_PosKnt_Mj(ErMsgMoji, Nlt, Hx)
                                    ErMsgTitl = "【任意土圧】"
                                    ErMsgPath = HlpPathM + "#page=" + CStr(pages + 5) : chck = 1 : Return chck
                                End If
                            Next

                        End If
                    Next
                Next
                ' This line is reached only after every check above has passed.
                chck = 0

            End If

        End If
        Return chck
    End Function
    ''' <summary>
    ''' Appends two lines to Mj by reference: the soil group for p and the case for q. Values
    ''' outside 0 to 2 add nothing. Cases 0 and 1 use the permanent-state and L1-earthquake wording
    ''' only when both sw_kjn and sw_BKS are 0, and the normal-time and seismic wording otherwise.
    ''' Case 2 always gets the tsunami recession label.
    ''' </summary>
    Private Sub Set_PosKnt_Mj(ByRef Mj As String, ByVal p As Integer, ByVal q As Integer)
        Select Case p
            Case 0
                Mj += vbCr + "海側"
            Case 1
                Mj += vbCr + "中詰"
            Case 2
                Mj += vbCr + "陸側"
        End Select
        Select Case q
            Case 0
                If NORNELOR.khn.sw_kjn = 0 Then
                    If (NORNELOR.khn.sw_BKS = 0) Then Mj += vbCr + "永続状態" Else Mj += vbCr + "常時"
                Else
                    Mj += vbCr + "常時"
                End If
            Case 1
                If NORNELOR.khn.sw_kjn = 0 Then
                    If (NORNELOR.khn.sw_BKS = 0) Then Mj += vbCr + "L1地震動" Else Mj += vbCr + "地震時"
                Else
                    Mj += vbCr + "地震時"
                End If
            Case 2
                Mj += vbCr + "津波引波時"
        End Select
    End Sub
    ''' <summary>
    ''' Maps Err_Flg codes 10 to 14 to a message, a calculation-error title and a help link at page
    ''' 57 (49 + 8). Any other code leaves the three strings unchanged, and the return value is 0 in
    ''' every case.
    ''' </summary>
    Public Function Chck_Err_CPP()
        Dim pages As Integer = 49
        Select Case Err_Flg
            Case 10
                ErMsgMoji = "修正岡部式μの計算でルートの中がマイナス値になりました"
                ErMsgTitl = "【計算エラー】"
                ErMsgPath = HlpPathM + "#page=" + CStr(pages + 8)
            Case 11 ' 主働と受働のつり合い位置が不明
                ErMsgMoji = "主働土圧と受働土圧とのつり合い位置がありませんでした"
                ErMsgTitl = "【計算エラー】"
                ErMsgPath = HlpPathM + "#page=" + CStr(pages + 8)
            Case 12 ' 最大曲げモーメントのある位置が不明
                ErMsgMoji = "最大曲げモーメント位置が検索出来ませんでした"
                ErMsgTitl = "【計算エラー】"
                ErMsgPath = HlpPathM + "#page=" + CStr(pages + 8)
            Case 13 ' たわみ角Ｏ
                ErMsgMoji = "たわみ角０点が検索出来ませんでした"
                ErMsgTitl = "【計算エラー】"
                ErMsgPath = HlpPathM + "#page=" + CStr(pages + 8)
            Case 14
                ErMsgMoji = "たわみ角の符号変化は検出しましたが､その中にたわみ角０点は存在しません"
                ErMsgTitl = "【計算エラー】"
                ErMsgPath = HlpPathM + "#page=" + CStr(pages + 8)
            Case Else

        End Select
        Return 0
    End Function
End Module
