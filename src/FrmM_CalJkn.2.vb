' Binds one form's calculation-condition tab to the shared settings in Include.NORNELOR.
' Set_Control_Cal runs first: it prepares the drawing surface and fonts and gathers the numbered
' controls into arrays. Set_TabData_Cal then fills every control from Include.NORNELOR.Cal and
' .Dos. It writes into those arrays by fixed positions and offsets, so the order in which the
' arrays are filled is the contract between the two methods. Set_Dsp picks the load-case captions
' from the khn switches before any values are shown.
Partial Public Class FrmM_CalJkn
    Inherits System.Windows.Forms.Form

    Private Sub FrmM_CalJkn_Load(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Sub Set_Control_Cal(ByVal sw As Integer, ByVal Grid_On_BkColor As Color)
        ' The font is applied only to the four text-box arrays, in the loops further down.
        moFnt = New Font("ＭＳ ゴシック", 11)
        Pic_gm = Pic_gm0800
        ' The bitmap is sized to the picture box's current client area, and Pic_bm draws into it.
        ' Pic_bm must exist before Set_TabData_Cal hands it to Draw_Gmn.Draw_Jsn_CD.
        Pic_gm.Image = New Bitmap(Pic_gm.ClientRectangle.Width, Pic_gm.ClientRectangle.Height)
        Pic_bm = Graphics.FromImage(Pic_gm.Image)

        ' ReDim(2) gives three slots. Slots 0 and 2 hold the same ImageList image and slot 1 holds
        ' the other.
        ReDim GcImg0(2)
        GcImg0(0) = ImageList1.Images(0)
        GcImg0(1) = ImageList1.Images(1)
        GcImg0(2) = ImageList1.Images(0)

        ' A zero sw keeps the grid's existing check-on colour, so Grid_On_BkColor is ignored.
        If sw <> 0 Then
            GridofCalJoken.AEC_CellColorCheckOn = Grid_On_BkColor
        End If

        Call Set_Grid_CalJoken(GridofCalJoken)

        ' ReDim(5) makes six slots. Set_TabData_Cal treats slots 0-2 and 3-5 as two separate
        ' groups, addressed by a switch value plus offset 0 or 3.
        ReDim Opt_gm83(5)

        Dim INx As Integer
        INx = 0
        Opt_gm83(INx) = Opt_gm0830
        INx = INx + 1
        Opt_gm83(INx) = Opt_gm0831
        INx = INx + 1
        Opt_gm83(INx) = Opt_gm0832
        INx = INx + 1
        Opt_gm83(INx) = Opt_gm0833
        INx = INx + 1
        Opt_gm83(INx) = Opt_gm0834
        INx = INx + 1
        Opt_gm83(INx) = Opt_gm0835

        ReDim Opt_gm85(3)
        ' Opt_gm86 has ten slots. Set_TabData_Cal reaches slots 4 and up through pdw_sw plus 4,
        ' and slots 6 to 9 through mkk_snd_sw plus 6.
        ReDim Opt_gm86(9)

        INx = 0
        Opt_gm85(INx) = Opt_gm0850
        INx = INx + 1
        Opt_gm85(INx) = Opt_gm0851
        INx = INx + 1
        Opt_gm85(INx) = Opt_gm0852
        INx = INx + 1
        Opt_gm85(INx) = Opt_gm0853

        INx = 0
        Opt_gm86(INx) = Opt_gm0860
        INx = INx + 1
        Opt_gm86(INx) = Opt_gm0861
        INx = INx + 1
        Opt_gm86(INx) = Opt_gm0862
        INx = INx + 1
        Opt_gm86(INx) = Opt_gm0863
        INx = INx + 1
        Opt_gm86(INx) = Opt_gm0864
        INx = INx + 1
        Opt_gm86(INx) = Opt_gm0865
        INx = INx + 1
        Opt_gm86(INx) = Opt_gm0866
        INx = INx + 1
        Opt_gm86(INx) = Opt_gm0867
        INx = INx + 1
        Opt_gm86(INx) = Opt_gm0868
        INx = INx + 1
        Opt_gm86(INx) = Opt_gm0869

        ReDim Chk_gm86(1)
        Chk_gm86(0) = Chk_gm0860
        Chk_gm86(1) = Chk_gm0861

        'JKNHNS ﾄﾋﾞﾗ ｼｷｼﾀ
        ReDim Txt_gm80(15)
        ' The array position is the field slot used in Set_TabData_Cal. For example, 0-2 hold
        ' Fre_Ks_Level, 3 holds row_lh and 13-15 hold Tzi_Ks_level. Reordering these assignments
        ' would show values in the wrong boxes.
        INx = 0
        Txt_gm80(INx) = Txt_gm0800
        INx = INx + 1
        Txt_gm80(INx) = Txt_gm0801
        INx = INx + 1
        Txt_gm80(INx) = Txt_gm0802
        INx = INx + 1
        Txt_gm80(INx) = Txt_gm0803
        INx = INx + 1
        Txt_gm80(INx) = Txt_gm0804
        INx = INx + 1
        Txt_gm80(INx) = Txt_gm0805
        INx = INx + 1
        Txt_gm80(INx) = Txt_gm0806
        INx = INx + 1
        Txt_gm80(INx) = Txt_gm0807
        INx = INx + 1
        Txt_gm80(INx) = Txt_gm0808
        INx = INx + 1
        Txt_gm80(INx) = Txt_gm0809
        INx = INx + 1
        Txt_gm80(INx) = Txt_gm0810
        INx = INx + 1
        Txt_gm80(INx) = Txt_gm0811
        INx = INx + 1
        Txt_gm80(INx) = Txt_gm0812
        INx = INx + 1
        Txt_gm80(INx) = Txt_gm0813
        INx = INx + 1
        Txt_gm80(INx) = Txt_gm0814
        INx = INx + 1
        Txt_gm80(INx) = Txt_gm0815

        'JKNHNS 適用範囲
        ReDim Txt_gm82(13)
        ' Positions here are fixed field slots too: 0 holds CBunbo, 1-2 KhAlpha, 3-4 SdhKaku, 5-6
        ' SshKaku, 7 BH_doj, 8-10 the Ds ckjn values and 11-13 nks_f.
        INx = 0
        Txt_gm82(INx) = Txt_gm0820
        INx = INx + 1
        Txt_gm82(INx) = Txt_gm0821
        INx = INx + 1
        Txt_gm82(INx) = Txt_gm0822
        INx = INx + 1
        Txt_gm82(INx) = Txt_gm0823
        INx = INx + 1
        Txt_gm82(INx) = Txt_gm0824
        INx = INx + 1
        Txt_gm82(INx) = Txt_gm0825
        INx = INx + 1
        Txt_gm82(INx) = Txt_gm0826
        INx = INx + 1
        Txt_gm82(INx) = Txt_gm0827
        INx = INx + 1
        Txt_gm82(INx) = Txt_gm0828
        INx = INx + 1
        Txt_gm82(INx) = Txt_gm0829
        INx = INx + 1
        Txt_gm82(INx) = Txt_gm0830
        INx = INx + 1
        Txt_gm82(INx) = Txt_gm0831
        INx = INx + 1
        Txt_gm82(INx) = Txt_gm0832
        INx = INx + 1
        Txt_gm82(INx) = Txt_gm0833

        ReDim Txt_Siji(14)
        ' Fifteen slots. Set_TabData_Cal puts the six Fsd values in 0-5, Gnm in 6-7 and the single
        ' Sj values in 8-14.
        INx = 0
        Txt_Siji(INx) = Txt_gm0850
        INx = INx + 1
        Txt_Siji(INx) = Txt_gm0851
        INx = INx + 1
        Txt_Siji(INx) = Txt_gm0852
        INx = INx + 1
        Txt_Siji(INx) = Txt_gm0853
        INx = INx + 1
        Txt_Siji(INx) = Txt_gm0854
        INx = INx + 1
        Txt_Siji(INx) = Txt_gm0855
        INx = INx + 1
        Txt_Siji(INx) = Txt_gm0856
        INx = INx + 1
        Txt_Siji(INx) = Txt_gm0857
        INx = INx + 1
        Txt_Siji(INx) = Txt_gm0858
        INx = INx + 1
        Txt_Siji(INx) = Txt_gm0859
        INx = INx + 1
        Txt_Siji(INx) = Txt_gm0860
        INx = INx + 1
        Txt_Siji(INx) = Txt_gm0861
        INx = INx + 1
        Txt_Siji(INx) = Txt_gm0862
        INx = INx + 1
        Txt_Siji(INx) = Txt_gm0863
        INx = INx + 1
        Txt_Siji(INx) = Txt_gm0864

        Call Set_Cmb_Snd_C(Cmb_gm0800)
        Call Set_Cmb_Sta_E(Cmb_gm0801)

        Call Include_NrNq.Get_NrNq_Data()

        ReDim Txt_gm84(1)
        INx = 0
        Txt_gm84(INx) = Txt_gm0840
        INx = INx + 1
        Txt_gm84(INx) = Txt_gm0841

        ' These loops read Length, so each runs over every slot created by its ReDim. That is 16,
        ' 15, 14 and 2 boxes; the arrays must be filled before these loops run.
        For INx = 0 To Txt_gm80.Length - 1
            Txt_gm80(INx).Font = moFnt
        Next
        For INx = 0 To Txt_Siji.Length - 1
            Txt_Siji(INx).Font = moFnt
        Next
        For INx = 0 To Txt_gm82.Length - 1
            Txt_gm82(INx).Font = moFnt
        Next
        For INx = 0 To Txt_gm84.Length - 1
            Txt_gm84(INx).Font = moFnt
        Next

        ' Removing the page takes Tab_P082 out of Tab_C008 entirely, not just out of view.
        Tab_C008.TabPages.Remove(Tab_P082)

        GroupBox45.Visible = False

        Opt_gm0810.Visible = False

        ' The last assignment wins, so the box ends unchecked. Because each change raises
        ' CheckedChanged, any handler on it runs once for each state.
        Chk_gm0810.Checked = True
        Chk_gm0810.Checked = False
    End Sub

    ''' <summary>
    ''' Sgn is 0 only when both sw_kjn and sw_BKS are zero, which gives the 永続状態/L1地震動 captions. Any
    ''' nonzero switch gives 常時/地震時.
    ''' </summary>
    Private Sub Set_Dsp()
        Dim Sgn As Integer
        If Include.NORNELOR.khn.sw_kjn = 0 Then
            If Include.NORNELOR.khn.sw_BKS = 0 Then
                Sgn = 0
            Else
                Sgn = 1
            End If
        Else
            Sgn = 1
        End If

        Dim str(3) As String

        '永続状態   L1地震動  永続状態   L1地震動
        '常時   地震時   常時　  地震時
        If Sgn = 0 Then
            str(0) = "永続状態"
            str(1) = "L1地震動"
            str(2) = "永続状態"
            str(3) = "L1地震動"
        Else
            str(0) = "常時"
            str(1) = "地震時"
            str(2) = "　常時　"
            str(3) = " 地震時 "
        End If

        '計算条件
        Label61.Text = str(0)
        Label62.Text = str(1)

        '適用範囲
        Label623.Text = str(0)
        Label622.Text = str(1)

        '適用範囲
        Label705.Text = str(0)
        Label150.Text = str(1)

        '手動計算
        Gpb_gm0400.Text = str(0)
        Gpb_gm0854.Text = str(1)

        '保有耐力
        Tab_P081.Text = str(3)

    End Sub

    ''' <summary>
    ''' Set_Control_Cal must have run, because this method writes through its control arrays and
    ''' Pic_bm.
    ''' </summary>
    Public Sub Set_TabData_Cal()
        Call Set_Dsp()

        ' The group box is usable only when sw_kjn is nonzero, the same switch that helps choose
        ' the captions in Set_Dsp.
        Gpb_gm0800.Enabled = (Include.NORNELOR.khn.sw_kjn <> 0)
        Call Draw_Gmn.Draw_Jsn_CD(Pic_bm, Pic_gm, 0)

        Call Set_Visible_And_Dsp_Cal(GridofCalJoken, Include.NORNELOR.khn.sw_kjn, Include.NORNELOR.khn.sw_jbk)
        Call Set_Grid_CalJoken_Data(GridofCalJoken)

        Dim I As Integer

        ' A switch value that matches no Case leaves the radio buttons as they were, so stale
        ' selections can remain.
        Select Case Include.NORNELOR.Cal.Fre_sw_ktn
            Case 0 : Opt_gm0800.Checked = True
            Case 1 : Opt_gm0801.Checked = True
        End Select

        Select Case Include.NORNELOR.Cal.Fre_Ks_Cal_sw
            Case 0 : Opt_gm0802.Checked = True
            Case 1 : Opt_gm0803.Checked = True
        End Select

        Select Case Include.NORNELOR.Cal.row_mtsw
            Case 0 : Opt_gm0805.Checked = True
            Case 1 : Opt_gm0806.Checked = True
        End Select

        Select Case Include.NORNELOR.Cal.sw_Nkd_sd
            Case 0 : Opt_gm0807.Checked = True
            Case Else : Opt_gm0808.Checked = True
        End Select

        ' One pass fills four slots, since the layout is not contiguous. For example, I = 2 writes
        ' slots 2, 6, 15 and 12. Slot 3 is skipped here and filled with row_lh just below.
        For I = 0 To 3 - 1
            Txt_gm80(I + 0).Text = Format(Include.NORNELOR.Cal.Fre_Ks_Level(I), "#0.000")
            Txt_gm80(I + 4).Text = Format(Include.NORNELOR.Cal.Cell_Kyy_hni(I), "#0.000")
            Txt_gm80(I + 13).Text = Format(Include.NORNELOR.Cal.Tzi_Ks_level(I), "#0.000")
            Txt_gm80(I + 10).Text = Format(Include.NORNELOR.Cal.Tzi_DS_level(I), "#0.000")
        Next

        I = 3
        Txt_gm80(I).Text = Format(Include.NORNELOR.Cal.row_lh, "#0.0")

        Select Case Include.NORNELOR.Cal.Tzi_sw_ktn
            Case 0 : Opt_gm0816.Checked = True
            Case 1 : Opt_gm0817.Checked = True
        End Select

        '以下はVB6用

        Select Case Include.NORNELOR.Cal.Tzi_Ks_Cal_sw
            Case 0 : Opt_gm0810.Checked = True
            Case 1 : Opt_gm0811.Checked = True
            Case 2 : Opt_gm0812.Checked = True
        End Select

        Select Case Include.NORNELOR.Cal.Tzi_DS_Cal_sw
            Case 0 : Opt_gm0813.Checked = True
            Case 1 : Opt_gm0814.Checked = True
            Case 2 : Opt_gm0815.Checked = True
        End Select

        Txt_gm80(7).Text = Format(Include.NORNELOR.Cal.mrm_nir, "#0.000")
        Txt_gm80(8).Text = Format(Include.NORNELOR.Cal.dlen, "#0.000")

        Txt_gm80(9).Text = Format(Include.NORNELOR.Cal.Alph, "#0.00")

        Select Case Include.NORNELOR.Cal.Cal_yt_Ork
            Case 0 : Opt_gm0810.Checked = True
            Case 1 : Opt_gm0811.Checked = True
        End Select

        ' Items is indexed by Cal_kgn directly, so Cal_kgn must be a valid index into the list
        ' built by Set_Cmb_Sta_E. Otherwise the call throws.
        Cmb_gm0801.Text = CStr(Cmb_gm0801.Items(Include.NORNELOR.Cal.Cal_kgn))

        Select Case Include.NORNELOR.Cal.lnsw
            Case 0 : Chk_gm0810.Checked = False
            Case 1 : Chk_gm0810.Checked = True
        End Select

        Select Case Include.NORNELOR.Cal.sw_Cel_Ds
            Case 0 : Opt_gm0818.Checked = True
            Case Else : Opt_gm0819.Checked = True
        End Select

        Select Case Include.NORNELOR.Cal.sw_Marume
            Case 0 : Opt_gm0820.Checked = True
            Case 1 : Opt_gm0821.Checked = True
        End Select

        'JKNHNS0820
        Txt_gm82(0).Text = Format(Include.NORNELOR.Dos.CBunbo, "#0.0")

        For I = 0 To 1
            ' KhAlpha, SdhKaku and SshKaku are two-element series laid out side by side. I = 1
            ' writes slots 2, 4 and 6.
            Txt_gm82(I + 1).Text = Format(Include.NORNELOR.Dos.KhAlpha(I), "#0.0")
            Txt_gm82(I + 3).Text = Format(Include.NORNELOR.Dos.SdhKaku(I), "#0.0")
            Txt_gm82(I + 5).Text = Format(Include.NORNELOR.Dos.SshKaku(I), "#0.0")
        Next

        For I = 0 To 2
            Txt_gm82(I + 8).Text = Format(Include.NORNELOR.Dos.Ds(I).ckjn, "#0.000")
        Next

        Txt_gm82(7).Text = Format(Include.NORNELOR.Dos.BH_doj, "#0.0")
        ' joj_ndt_sw chooses among Opt_gm0830-0832, and jsn_ndt_sw plus 3 chooses among
        ' Opt_gm0833-0835. For example, jsn_ndt_sw = 1 checks slot 4, Opt_gm0834. Values outside
        ' 0-2 either land in the wrong group or throw.
        Opt_gm83(Include.NORNELOR.Dos.joj_ndt_sw + 0).Checked = True
        Opt_gm83(Include.NORNELOR.Dos.jsn_ndt_sw + 3).Checked = True
        ' SelectedIndex takes -1 to clear, or an index below the item count from Set_Cmb_Snd_C.
        ' Other values throw.
        Cmb_gm0800.SelectedIndex = Include.NORNELOR.Dos.jsn_ndfusw
        For I = 0 To 2
            Txt_gm82(I + 11).Text = Format(Include.NORNELOR.Dos.nks_f(I), "#0.0")
        Next

        Select Case Include.NORNELOR.Dos.sw_nf
            Case 0 : Opt_gm0836.Checked = True
            Case Else : Opt_gm0837.Checked = True
        End Select

        'JKNHNS 200804スタート
        Txt_gm84(0).Text = Format(Include.NORNELOR.Cal.snd, "0.00")
        Txt_gm84(1).Text = Format(Include.NORNELOR.Cal.mkk_snd, "0.00")

        ' mkk_snd_sw plus 6 maps 0-3 onto Opt_gm0866-0869. The label then copies that same
        ' button's caption.
        Opt_gm86(Include.NORNELOR.Cal.mkk_snd_sw + 6).Checked = True
        'JKNHNS 200805ADD  END
        Opt_gm86(Include.NORNELOR.Cal.pdw_sw + 4).Checked = True
        'JKNHNS 200805ADD  END
        Lbl_gm0001.Text = Opt_gm86(Include.NORNELOR.Cal.mkk_snd_sw + 6).Text

        Select Case Include.NORNELOR.Cal.rwl_sw  '20050628_0911
            Case 0 : Opt_gm0850.Checked = True
            Case 1 : Opt_gm0851.Checked = True
        End Select

        Select Case Include.NORNELOR.Cal.lwl_sw  '20050628_1021
            Case 0 : Opt_gm0852.Checked = True
            Case 1 : Opt_gm0853.Checked = True
        End Select

        Select Case Include.NORNELOR.Cal.hokan_sw  '20050628_1532
            ' Opt_gm0860-0863 are also Opt_gm86 slots 0-3, so hokan_sw picks within the buttons
            ' that slots 0-3 address.
            Case 0 : Opt_gm0860.Checked = True
            Case 1 : Opt_gm0861.Checked = True
            Case 2 : Opt_gm0862.Checked = True
            Case 3 : Opt_gm0863.Checked = True
        End Select

        Select Case Include.NORNELOR.Cal.mComp_SW_DL10
            Case 0 : Chk_gm0860.Checked = False
            Case 1 : Chk_gm0860.Checked = True
        End Select

        Select Case Include.NORNELOR.Cal.mComp_SW_10Dp
            Case 0 : Chk_gm0861.Checked = False
            Case 1 : Chk_gm0861.Checked = True
        End Select
        Gpb_gm0850.Visible = False '（一時的に確認用）

        Select Case Include.NORNELOR.Cal.Sj.swS
            Case 0 : Opt_gm0880.Checked = True
            Case 1 : Opt_gm0881.Checked = True
        End Select

        For I = 0 To 1
            For J As Integer = 0 To 2
                ' The two-by-three Fsd table is stored row by row. For example, Fsd(1, 2) goes to
                ' slot 1*3+2 = 5.
                Txt_Siji(I * 3 + J).Text = Format(Include.NORNELOR.Cal.Sj.Fsd(I, J), "#0.00")
            Next
            Txt_Siji(I + 6).Text = Format(Include.NORNELOR.Cal.Sj.Gnm(I), "#0.000")
        Next

        ' The single Sj values follow the Gnm pair, so Bta starts at slot 8 and Kjn ends at slot
        ' 14, the last one.
        I = 8 : Txt_Siji(I).Text = Format(Include.NORNELOR.Cal.Sj.Bta, "#0.00")
        I = I + 1 : Txt_Siji(I).Text = Format(Include.NORNELOR.Cal.Sj.Fai, "#0.0")
        I = I + 1 : Txt_Siji(I).Text = Format(Include.NORNELOR.Cal.Sj.Nrs, "#0.000")
        I = I + 1 : Txt_Siji(I).Text = Format(Include.NORNELOR.Cal.Sj.Nqs, "#0.000")
        I = I + 1 : Txt_Siji(I).Text = Format(Include.NORNELOR.Cal.Sj.C0d, "#0.000")
        I = I + 1 : Txt_Siji(I).Text = Format(Include.NORNELOR.Cal.Sj.Ckd, "#0.000")
        I = I + 1 : Txt_Siji(I).Text = Format(Include.NORNELOR.Cal.Sj.Kjn, "#0.000")

    End Sub
End Class
