' Builds and drives one tab of the FrmM_YitSgn form. Set_Control_Yit collects the designer's
' option buttons, panels, text boxes, picture boxes and grids into indexed arrays, and the later
' methods reach those controls only through these arrays, so it must run first. Set_TabData_Yit
' copies NORNELOR.Kzi into the controls, Get_TabData_Yit writes the user's choices back into
' NORNELOR.Kzi, and Chk_TabData_Yit compares NORNELOR.Kzi against CDY.Kzi. Each switch stored in
' Kzi is the position of the checked button within its array, so the array order fixes what each
' stored number means.
Partial Public Class FrmM_YitSgn
    Inherits System.Windows.Forms.Form

#Region "メンバー変数"

    ''//WDYでFrmM_YitSgnのGridofKKnYを使うため追加

#End Region

    ''' <summary>
    ''' The Load handler does nothing, so none of the arrays exist until a caller runs
    ''' Set_Control_Yit.
    ''' </summary>
    Private Sub FrmM_YitSgn_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load

    End Sub

    ''' <summary>
    ''' 窯業系サイディング材層厚フレーム変数の作成
    ''' </summary>
    ''' <remarks></remarks>
    Public Sub Set_Control_Yit()

        ' One font object is created here and assigned to every Txt_gm02 box at the end of this
        ' method.
        moFnt = New Font("ＭＳ ゴシック", 11)

        '' 窯業系サイデｨンクト材情報用ピクチャーボックス関連

        ''//'' 地盤ｲﾒｰｼﾞのピクチャー
        ReDim Pic_gm(2)
        ' Pic_bm runs parallel to Pic_gm: element i holds a Graphics object that draws onto the
        ' bitmap of picture box i.
        ReDim Pic_bm(2)
        Pic_gm(0) = Pic_gm0200 ''//'' 窯業系サイディング代表パターン
        Pic_gm(1) = Pic_gm0201 ''//''地層なし
        Pic_gm(2) = Pic_gm0202
        Dim i As Integer
        For i = 0 To Pic_gm.Length - 1
            ' Each picture box gets a blank bitmap the size of its client area, so drawing through
            ' Pic_bm fills exactly the visible area.
            Pic_gm(i).Image = _
                New Bitmap(Pic_gm(i).ClientRectangle.Width, Pic_gm(i).ClientRectangle.Height)
            Pic_bm(i) = Graphics.FromImage(Pic_gm(i).Image)
        Next

        ' The upper bound 3 gives four elements, indexes 0 to 3, one for each GridofKokanYaita
        ' control.
        GridofKKnY = New AEC_GRID(3) {}
        GridofKKnY(0) = Me.GridofKokanYaita00
        GridofKKnY(1) = Me.GridofKokanYaita01
        GridofKKnY(2) = Me.GridofKokanYaita02
        GridofKKnY(3) = Me.GridofKokanYaita03


        '' 地質・液状化関連パラメータ設定用モジュール

        ReDim Pnl_gm02(7)
        Pnl_gm02(0) = Pnl_gm0200 ''//''各層厚
        Pnl_gm02(1) = Pnl_gm0201
        Pnl_gm02(2) = Pnl_gm0202
        Pnl_gm02(3) = Pnl_gm0203
        Pnl_gm02(4) = Pnl_gm0204 ''//''窯業系サイディング種別
        Pnl_gm02(5) = Pnl_gm0205 ''//''応力の種類
        Pnl_gm02(6) = Pnl_gm0206
        Pnl_gm02(7) = Pnl_gm0207 ''//""飽和度

        ' The panel stays in Pnl_gm02 at index 7 even though it is hidden here.
        Pnl_gm0207.Visible = False
        ' With CheckOnClick set, a single click toggles an item's check mark instead of first only
        ' selecting the item.
        ChkLst_gm01.CheckOnClick = True

        ReDim Opt_Yit(4)
        ReDim Opt_Ugt(2)
        ReDim Opt_Zst_Ht(2)
        ReDim Opt_Zst_UZ(1)
        ReDim Opt_Zst_KK(1)

        ' The order of the assignments below is the mapping used by Set_TabData_Yit and
        ' Get_TabData_Yit. For example, Opt_gm0203 sits at index 3, so checking it stores yit_sw =
        ' 3.
        Dim k As Integer = 0
        Opt_Yit(k) = Opt_gm0200 ''//''窯業系サイディング種別
        k += 1
        Opt_Yit(k) = Opt_gm0201
        k += 1
        Opt_Yit(k) = Opt_gm0202
        k += 1
        Opt_Yit(k) = Opt_gm0203
        k += 1
        Opt_Yit(k) = Opt_gm0204
        k += 1
        k = 0
        Opt_Ugt(k) = Opt_gm0210 ''//''応力の種類
        k += 1
        Opt_Ugt(k) = Opt_gm0211
        k += 1
        Opt_Ugt(k) = Opt_gm0212
        k += 1
        k = 0
        Opt_Zst_Ht(k) = Opt_gm0220
        k += 1
        Opt_Zst_Ht(k) = Opt_gm0221
        k += 1
        Opt_Zst_Ht(k) = Opt_gm0222
        k += 1
        k = 0
        Opt_Zst_UZ(k) = Opt_gm0223
        k += 1
        Opt_Zst_UZ(k) = Opt_gm0224
        k += 1
        k = 0
        Opt_Zst_KK(k) = Opt_gm0225
        k += 1
        Opt_Zst_KK(k) = Opt_gm0226
        k += 1

        ReDim Txt_gm02(3)
        k = 0
        Txt_gm02(k) = Txt_gm0200 ''//''窯業系サイディング材
        k += 1
        Txt_gm02(k) = Txt_gm0201
        k += 1
        Txt_gm02(k) = Txt_gm0202  ''//''table(下)
        k += 1
        Txt_gm02(k) = Txt_gm0203  ''//''table(上)
        k += 1

        ''//標準地盤以降の地層(deleteした)
        GroupBox4.Visible = False
        ' After GroupBox4 is hidden, RadioButton32 is still forced on so that its group has a
        ' defined state.
        RadioButton32.Checked = True

        ''//'' 液状化関連パラメータ用 ここから  ***********************************************

        ReDim GridofKKY(2)
        ReDim Opt_KKY(2)

        GridofKKY(0) = GridofKKnYaita0
        Opt_KKY(0) = Opt_gm0230

        GridofKKY(1) = GridofKKnYaita1
        Opt_KKY(1) = Opt_gm0231

        GridofKKY(2) = GridofKKnYaita2
        Opt_KKY(2) = Opt_gm0232

        ' All three grids are placed at the same point (4, 6) inside their container, built for
        ' their index by Set_Grid_KKYaita, and start hidden.
        For i = 0 To GridofKKY.Length - 1
            GridofKKY(i).Left = 4
            GridofKKY(i).Top = 6
            Set_Grid_KKYaita(GridofKKY(i), i)
            GridofKKY(i).Visible = False
        Next

        For i = 0 To Txt_gm02.Length - 1
            Txt_gm02(i).Font = moFnt
        Next

    End Sub

    Private Sub Set_Dsp()
        Dim i As Integer
        Dim b(3) As String

        ' i is 0 only when sw_kjn and sw_BKS are both 0; any other combination, for example sw_kjn
        ' = 0 and sw_BKS = 2, gives 1.
        If NORNELOR.khn.sw_kjn = 0 Then
            If NORNELOR.khn.sw_BKS = 0 Then
                i = 0
            Else
                i = 1
            End If
        Else
            i = 1
        End If

        If i = 0 Then
            b(0) = "永続状態"
            b(1) = "L1地震動"
            b(2) = "永続状態"
            b(3) = "L1地震動"
        Else
            b(0) = "常時"
            b(1) = "地震時"
            b(2) = "　常時　"
            b(3) = " 地震時 "
        End If
        ' Exactly one of the two panels is enabled: Pnl_gm0209 when i is 0, and Pnl_gm0208
        ' otherwise.
        Pnl_gm0208.Enabled = IIf(i <> 0, True, False)  '' 常時　地震時 (CD-RW)
        Pnl_gm0209.Enabled = IIf(i = 0, True, False)   '' 永続状態　L1地震動  (CD-RW)
    End Sub


    ''' <summary>
    ''' 窯業系サイディング層厚　情報用パラメータ及び表示関連
    ''' </summary>
    ''' <remarks></remarks>
    Public Sub Set_TabData_Yit()

        Dim e As New EventArgs
        Set_Dsp()   ''//'' 窯業系サイデｨンクト材情報用ピクチャーボックス関連
        ' yit_sw must lie in 0..4, ugt_sw in 0..2, and each sgm_sw and Ktlog must be within its
        ' array's bounds, because each value is used directly as an index.
        Opt_Yit(NORNELOR.Kzi.yit_sw).Checked = True
        ' Setting Checked on a radio button that is already checked raises no CheckedChanged
        ' event, so the handler is called directly to make sure its effect is applied.
        Opt_gm0200_CheckedChanged(Opt_Yit(NORNELOR.Kzi.yit_sw), e) ''即時効果のため
        Opt_Ugt(NORNELOR.Kzi.ugt_sw).Checked = True

        Opt_Zst_UZ(NORNELOR.Kzi.sgm_sw(0)).Checked = True
        Opt_Zst_KK(NORNELOR.Kzi.sgm_sw(1)).Checked = True
        Opt_Zst_Ht(NORNELOR.Kzi.sgm_sw(2)).Checked = True '' 地層構成 各層厚関連
        Dim i As Integer
        ' Only the first three boxes get layer values, with one decimal: 12.34 shows as "12.3".
        ' Box 3 shows Es with three decimals: 1.5 shows as "1.500".
        For i = 0 To 3 - 1
            Txt_gm02(i).Text = Format(NORNELOR.Kzi.sgm(i), "##0.0") ''//''窯業系サイディング材
        Next
        Txt_gm02(3).Text = Format(NORNELOR.Kzi.Es, "##0.000") ''//''ヘドロ密度
        Set_List_NiniYaita(1)  '' 任意設置区間 リストエリア表示
        Opt_KKY(NORNELOR.Kzi.Ktlog).Checked = True ''//''計算対象

        For i = 0 To 2
            Set_Grid_KKYaita_Data(GridofKKY(i), i) ''//'' 任意設置区間
        Next
    End Sub

    ''' <summary>
    ''' 窯業系サイディング層厚フレーム用パラメータの更新
    ''' </summary>
    ''' <remarks></remarks>
    Public Sub Get_TabData_Yit()
        Dim i As Integer
        ' The first checked button sets the switch. If no button in an array is checked, the
        ' stored value is left unchanged.
        For i = 0 To Opt_Yit.Length - 1
            If Opt_Yit(i).Checked = True Then
                NORNELOR.Kzi.yit_sw = i
                Exit For
            End If
        Next i ''//''窯業系サイディング種別

        For i = 0 To Opt_Ugt.Length - 1 ''//''応力の種類
            If Opt_Ugt(i).Checked = True Then
                NORNELOR.Kzi.ugt_sw = i
                Exit For
            End If
        Next i

        For i = 0 To Opt_Zst_UZ.Length - 1
            If Opt_Zst_UZ(i).Checked = True Then
                NORNELOR.Kzi.sgm_sw(0) = i
                Exit For
            End If
        Next i ''//''地層構成 各層厚関連 sw

        For i = 0 To Opt_Zst_KK.Length - 1
            If Opt_Zst_KK(i).Checked = True Then
                NORNELOR.Kzi.sgm_sw(1) = i
                Exit For
            End If
        Next i ''//''地層構成 各層厚関連 sw

        For i = 0 To Opt_Zst_Ht.Length - 1
            If Opt_Zst_Ht(i).Checked = True Then
                NORNELOR.Kzi.sgm_sw(2) = i
                Exit For
            End If
        Next i ''//''地層構成 各層厚関連 sw

        ' This loop has no Exit For, so if more than one button were checked, the last one would
        ' win.
        For i = 0 To Opt_KKY.Length - 1 ''//''計算対象
            If Opt_KKY(i).Checked = True Then
                NORNELOR.Kzi.Ktlog = i
            End If
        Next i

        For i = 0 To 3 - 1
            ' Val reads only the leading number in the text: "12.5m" gives 12.5, and empty or
            ' non-numeric text gives 0.
            NORNELOR.Kzi.sgm(i) = Val(Txt_gm02(i).Text)
        Next ''//''窯業系サイディング材
        NORNELOR.Kzi.Es = Val(Txt_gm02(3).Text)

        ''//''計算対象
        ChkLst_gm01.CheckOnClick = True
        Get_List_Yaita_Data(ChkLst_gm01)

        For i = 0 To 2
            ' Each grid's contents are read back into the data for its own index i.
            Get_Grid_KKYaita_Data(GridofKKY(i), i)
        Next

    End Sub


    ''' <summary>
    ''' 窯業系サイデｨンクト材パラメータ用タブの更新チェック
    ''' </summary>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Function Chk_TabData_Yit() As Integer
        ' The function returns 0 when every compared field matches and -1 when any field differs.
        ' It does not stop at the first difference.
        Chk_TabData_Yit = 0

        If NORNELOR.Kzi.yit_sw <> CDY.Kzi.yit_sw Then Chk_TabData_Yit = -1
        If NORNELOR.Kzi.ugt_sw <> CDY.Kzi.ugt_sw Then Chk_TabData_Yit = -1 ''//''応力の種類

        For i As Integer = 0 To 2
            If NORNELOR.Kzi.sgm_sw(i) <> CDY.Kzi.sgm_sw(i) Then Chk_TabData_Yit = -1
            If NORNELOR.Kzi.sgm(i) <> CDY.Kzi.sgm(i) Then Chk_TabData_Yit = -1
        Next i ''//''地層構成 各層厚関連 sw
        If NORNELOR.Kzi.Es <> CDY.Kzi.Es Then Chk_TabData_Yit = -1 ''// ヘドロ密度 

        ''//''液状化
        If NORNELOR.Kzi.Ktlog <> CDY.Kzi.Ktlog Then Chk_TabData_Yit = -1

        ' Element-by-element values are compared only when both counts are equal; a count mismatch
        ' alone already returns -1.
        For i As Integer = 0 To 2
            If NORNELOR.Kzi.kky(i).count <> CDY.Kzi.kky(i).count Then
                Chk_TabData_Yit = -1
            ElseIf NORNELOR.Kzi.kky(i).count > 0 Then
                Dim k As Integer
                For k = 0 To NORNELOR.Kzi.kky(i).count - 1
                    If NORNELOR.Kzi.kky(i).gk(k) <> CDY.Kzi.kky(i).gk(k) Then Chk_TabData_Yit = -1
                    If NORNELOR.Kzi.kky(i).at(k) <> CDY.Kzi.kky(i).at(k) Then Chk_TabData_Yit = -1
                    If NORNELOR.Kzi.kky(i).tg(k) <> CDY.Kzi.kky(i).tg(k) Then Chk_TabData_Yit = -1
                    If NORNELOR.Kzi.kky(i).ty(k) <> CDY.Kzi.kky(i).ty(k) Then Chk_TabData_Yit = -1
                    If NORNELOR.Kzi.kky(i).m_I(k) <> CDY.Kzi.kky(i).m_I(k) Then Chk_TabData_Yit = -1
                    If NORNELOR.Kzi.kky(i).m_Z(k) <> CDY.Kzi.kky(i).m_Z(k) Then Chk_TabData_Yit = -1
                    If NORNELOR.Kzi.kky(i).m_A(k) <> CDY.Kzi.kky(i).m_A(k) Then Chk_TabData_Yit = -1
                Next
            End If
        Next i
    End Function
End Class
