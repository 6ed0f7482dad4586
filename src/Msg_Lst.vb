' Maps a tab number, a control-type code and a control index to a one-line Japanese help text for
' a data-entry screen. Disp_Msg picks one private per-tab lookup by TabIndex. Each lookup switches
' first on sw, the control-type code, and then on Index, the control's number within that type.
' Set_Type_Number turns a control object into the same kind of code (0 for a text box up to 7 for
' a checked list box) that the sw branches are keyed on. No state is shared: every lookup starts
' from an empty string and returns it unchanged when no branch matches, so an unknown combination
' yields "" rather than an error.
Option Explicit On

Module Msg_Lst

    ''' <summary>
    ''' Routes to one lookup per tab. TabIndex 10, negative values and anything above 11 match no
    ''' Case, so the empty string set first is returned. Example: TabIndex 4, sw 0, Index 1 goes to
    ''' Dsp_Msg_Dos, which returns the text about the coefficient α for the N value.
    ''' </summary>
    Public Function Disp_Msg(TabIndex As Integer, sw As Integer, Index As Integer) As String

        Disp_Msg = ""

        Select Case TabIndex
            Case 0      '設計条件  
                Disp_Msg = Dsp_Msg_Khn(sw, Index)
            Case 1      '上部工（上部工）
                Disp_Msg = Dsp_Msg_Jbk(sw, Index)
            Case 2      '鋼材
                Disp_Msg = Dsp_Msg_Yit(sw, Index)
            Case 3      'タイロッド
                Disp_Msg = Dsp_Msg_Tzi(sw, Index)
            Case 4      '土層
                Disp_Msg = Dsp_Msg_Dos(sw, Index)
            ' TabIndex 5 has no label of its own here; its lookup returns the wave-pressure and
            ' tsunami action-height texts.
            Case 5
                Disp_Msg = Dsp_Msg_Nmi(sw, Index)
            Case 6      '腐食
                Disp_Msg = Dsp_Msg_Fsk(sw, Index)
            Case 7      '表示
                Disp_Msg = Dsp_Msg_Msk(sw, Index)
            Case 8      '計算
                Disp_Msg = Dsp_Msg_Cal(sw, Index)
            Case 9      '結果出力
                Disp_Msg = Dsp_Msg_Gnk(sw, Index)
            Case 11      '荷重－上載荷重
                Disp_Msg = Dsp_Msg_Gyk(sw, Index)
        End Select

    End Function

    'TabIndex= 0 設計条件
    Private Function Dsp_Msg_Khn(sw As Integer, Index As Integer) As String

        ' The empty string set here comes back for any sw or Index with no matching branch.
        ' Examples are text indexes 21 to 23 and 28 to 99, and every sw other than 0 and 1, since
        ' the branches for 2 to 6 are empty and 7 has no Case.
        Dsp_Msg_Khn = ""

        '   0:テキスト
        '   1:ラジオ
        '   2:コンボ
        '   3:チェック
        '   4:グループ

        Select Case sw

            Case 0               '   テキスト

                ' Text-box indexes 7 to 18 form groups of three that share one water-level text
                ' each. Any index in the 100 to 150 block gets the same partial-factor text, and
                ' any index in 200 to 211 gets the same safety-factor text.
                Select Case Index
                    Case 0
                        Dsp_Msg_Khn = "業務名称を入力します(半角60文字まで)"
                    Case 1
                        Dsp_Msg_Khn = "上部工の天端高を入力します"
                    Case 2
                        Dsp_Msg_Khn = "タイ材取付点高を入力します"
                    Case 3
                        Dsp_Msg_Khn = "上部工底面高を入力します"
                    Case 4
                        Dsp_Msg_Khn = "設計海底面高を入力します"    '自動設定するため、注意
                    Case 5
                        Dsp_Msg_Khn = "矢板設置幅を入力します"
                    Case 6
                        Dsp_Msg_Khn = "矢板下端高を入力します"
                    Case 7 To 9
                        Dsp_Msg_Khn = "R.W.L.を入力します"
                    Case 10 To 12
                        Dsp_Msg_Khn = "H.W.L.を入力します"
                    Case 13 To 15
                        Dsp_Msg_Khn = "L.W.L.を入力します"
                    ' Select Case stops at the first clause that matches, so indexes 16, 17 and 18
                    ' all return this text, and the clauses below that list those numbers take
                    ' effect only for 19.
                    Case 16 To 18
                        Dsp_Msg_Khn = "中詰水位を入力します"
                    Case 16
                        Dsp_Msg_Khn = "コンクリート基準強度を入力します"
                    Case 17
                        Dsp_Msg_Khn = "水の単位体積重量を入力します"
                    Case 18, 19     '根固めブロック－厚さ
                        Dsp_Msg_Khn = "根固めブロック－厚さを入力します"
                    Case 20
                        Dsp_Msg_Khn = "設計震度を入力します"        '自動設定するため、注意
                    Case 24
                        Dsp_Msg_Khn = "動水圧－港外側－作用上限高を入力します"    '自動設定するため、注意
                    Case 25
                        Dsp_Msg_Khn = "動水圧－港外側－作用下限高を入力します"    '自動設定するため、注意
                    Case 26
                        Dsp_Msg_Khn = "動水圧－港内側－作用上限高を入力します"    '自動設定するため、注意
                    Case 27
                        Dsp_Msg_Khn = "動水圧－港内側－作用下限高を入力します"    '自動設定するため、注意
                    Case 100 To 150
                        Dsp_Msg_Khn = "部分係数を入力します"
                    Case 200 To 211      '安全率
                        Dsp_Msg_Khn = "安全率を入力します"

                End Select

            Case 1                '   ラジオ
                ' Radio indexes 20 to 27 come in pairs for one height setting each. The even index
                ' is the derived option (top of superstructure, or seabed minus block thickness)
                ' and the odd index is direct input, so 22 and 23 are the two choices for the
                ' outer-side lower limit.
                Select Case Index
                    Case 0, 1
                        Dsp_Msg_Khn = "設計法を指定します"      '自動設定するため、注意
                    Case 4 To 6
                        Dsp_Msg_Khn = "残留水位の設定方法を指定します"       'キーインする事で自動設定変更
                    Case 7, 8
                        Dsp_Msg_Khn = "地震時・津波時での荷重の作用を指定します"       '自動設定するため、注意
                    Case 20
                        Dsp_Msg_Khn = "動水圧－港外側－作用上限高の設定法を指定します(上部工天端高)"    '自動設定するため、注意
                    Case 21
                        Dsp_Msg_Khn = "動水圧－港外側－作用上限高の設定法を指定します(直接入力)"
                    Case 22
                        Dsp_Msg_Khn = "動水圧－港外側－作用下限高の設定法を指定します(設計海底面高 - 根固めブロック厚さ)"    '自動設定するため、注意
                    Case 23
                        Dsp_Msg_Khn = "動水圧－港外側－作用下限高の設定法を指定します(直接入力)"
                    Case 24
                        Dsp_Msg_Khn = "動水圧－港内側－作用上限高の設定法を指定します(上部工天端高)"    '自動設定するため、注意
                    Case 25
                        Dsp_Msg_Khn = "動水圧－港内側－作用上限高の設定法を指定します(直接入力)"
                    Case 26
                        Dsp_Msg_Khn = "動水圧－港内側－作用下限高の設定法を指定します(設計海底面高 - 根固めブロック厚さ)"    '自動設定するため、注意
                    Case 27
                        Dsp_Msg_Khn = "動水圧－港内側－作用下限高の設定法を指定します(直接入力)"

                    Case 31, 32
                        Dsp_Msg_Khn = "フリーアースサポート法－支配土層を指定します"    '自動設定するため、注意

                End Select


            Case 2                '   コンボ

            Case 3              '   チェックボックス

            Case 4              '   グループ


            ' Codes 5, 6 and 7 from Set_Type_Number are button, grid type and checked list box;
            ' this tab gives no text for any of them.
            Case 5

            Case 6


        End Select

    End Function

    'TabIndex= 1 上部工（上部工）
    Private Function Dsp_Msg_Jbk(sw As Integer, Index As Integer) As String

        ' Superstructure tab: only text indexes 0 to 2 have texts. For sw 6 the coordinate-entry
        ' message is returned whatever Index is, and every other sw gives the empty string.
        Dsp_Msg_Jbk = ""

        Select Case sw
            Case 0               '   テキスト

                Select Case Index
                    Case 0
                        Dsp_Msg_Jbk = "上部工の単位体積重量(空中)を入力します"
                    Case 1
                        Dsp_Msg_Jbk = "上部工の単位体積重量(水中)を入力します"
                    Case 2
                        Dsp_Msg_Jbk = "上部工前面からの矢板位置までの距離を入力します"
                End Select

            Case 6              '   コード図形選択
                    ' This is only a message. The start point [0.000,0.000], the clockwise order
                    ' and the 20-point limit are stated to the user but not checked by this
                    ' function.
                    Dsp_Msg_Jbk = "上部工構成点座標を入力します。開始点は必ず[0.000,0.000]の点を指定し、右回りで入力します（最大20点）"

        End Select

    End Function

    'TabIndex= 2 鋼材
    Private Function Dsp_Msg_Yit(sw As Integer, Index As Integer) As String

        ' Steel-material tab. The order of the text cases does not affect the result because no
        ' index appears twice. Indexes 0 and 1 share the allowable-stress text, and the texts say
        ' a 0 entry is replaced by a material-based value or by 200.
        Dsp_Msg_Yit = ""

        Select Case sw
            Case 0               '   テキスト

                Select Case Index
                    Case 2
                        Dsp_Msg_Yit = "降伏応力度を入力します（0の場合は、材質によって値が設定されます）"
                    Case 0, 1
                        Dsp_Msg_Yit = "許容応力度を入力します（0の場合は、材質によって値が設定されます）"
                    Case 3
                        Dsp_Msg_Yit = "ヤング係数を入力します（0の場合は、200が設定されます）"
                End Select

            Case 1                '   ラジオ
                ' Radio indexes are blocks per setting: 0 to 4 pile form, 10 to 12 U-type model,
                ' 20 to 26 material split by pile family, and 30 to 32 steel pipe pile setting
                ' method. Indexes between the blocks, such as 5 to 9 or 13 to 19, return empty.
                Select Case Index
                    Case 0 To 4
                        Dsp_Msg_Yit = "矢板形式を指定します"        'キーインする事で自動設定変更
                    Case 10 To 12
                        Dsp_Msg_Yit = "Ｕ形矢板の型を指定します"
                    Case 20 To 22
                        Dsp_Msg_Yit = "矢板(ハット形)の材質を指定します"   '自動設定するため、注意
                    Case 23 To 24
                        Dsp_Msg_Yit = "矢板(U形・Z形)の材質を指定します"  '自動設定するため、注意
                    Case 25 To 26
                        Dsp_Msg_Yit = "鋼管矢板の材質を指定します"  '自動設定するため、注意

                    Case 30 To 32
                        Dsp_Msg_Yit = "鋼管矢板の設定方法を指定します"   'キーインする事で自動設定変更

                End Select

            ' Code 7 is what Set_Type_Number returns for a CheckedListBox; one text covers every
            ' Index here.
            Case 7      '表示用grid
                Dsp_Msg_Yit = "設計を行う矢板を指定します"

        End Select

    End Function

    'TabIndex= 3 タイロッド
    Private Function Dsp_Msg_Tzi(sw As Integer, Index As Integer) As String

        ' Tie-member tab. Under sw 7, Index 0 to 4 each return their own member-kind text for the
        ' list. Indexes above 4 and the sw values without a Case (2 to 6) return empty.
        Dsp_Msg_Tzi = ""

        Select Case sw
            Case 0               '   テキスト

                Select Case Index
                    Case 0
                        Dsp_Msg_Tzi = "タイ材－負担幅を入力します"
                    Case 1
                        Dsp_Msg_Tzi = "タイ材－負担幅における矢板枚数を入力します"
                End Select

            Case 1                '   ラジオ
                Select Case Index
                    Case 0 To 3
                        Dsp_Msg_Tzi = "タイ材の種類を指定します"
                    Case 4 To 9
                        Dsp_Msg_Tzi = "タイロッド種別を指定します"
                    Case 10 To 11
                        Dsp_Msg_Tzi = "タイ材－負担幅の設定方法を指定します"  'キーインする事で自動設定変更
                End Select

            Case 7      '表示用grid
                Select Case Index
                    Case 0
                        Dsp_Msg_Tzi = "設計を行うタイロッドを指定します"
                    Case 1
                        Dsp_Msg_Tzi = "設計を行うタイブルを指定します"
                    Case 2
                        Dsp_Msg_Tzi = "設計を行うタイケーブルを指定します"
                    Case 3
                        Dsp_Msg_Tzi = "設計を行うタイロープを指定します"
                    Case 4
                        Dsp_Msg_Tzi = "設計を行う腹起し材を指定します"

                End Select

        End Select

    End Function

    'TabIndex= 4 土層
    Private Function Dsp_Msg_Dos(sw As Integer, Index As Integer) As String

        ' Soil-layer tab. Index 0's text states a usual range of 40.0 to 82.0, and indexes 1 and 2
        ' describe a special meaning for 0.0. This function only returns these texts and applies
        ' no range or default.
        Dsp_Msg_Dos = ""

        Select Case sw
            Case 0               '   テキスト

                Select Case Index
                    Case 0
                        Dsp_Msg_Dos = "通常 40.0 ～ 82.0 の値を入力します"
                    Case 1
                        Dsp_Msg_Dos = "地盤反力係数の推定に用いる係数α（N値→kh値）を入力します（0.0 の場合は道路橋示方書に従う）"
                    Case 2
                        Dsp_Msg_Dos = "地盤反力係数の推定に用いる係数α（E0値→kh値）を入力します（0.0 の場合は道路橋示方書に従う）"
                    Case 3, 4
                        Dsp_Msg_Dos = "粘性土－主働側崩壊角規定値を入力します"
                    Case 5, 6
                        Dsp_Msg_Dos = "粘性土－主働側自然崩壊角規定値を入力します"
                    Case 10 To 12
                        Dsp_Msg_Dos = "粘着力基準高を入力します"

                End Select

            Case 1                '   ラジオ
                Select Case Index
                    Case 0 To 2
                        Dsp_Msg_Dos = "粘性土－土圧強度式（常時）の取り扱い方法を指定します"   'キーインする事で自動設定変更
                End Select

            ' Code 5 is what Set_Type_Number returns for a Button, so every button on this tab,
            ' whatever its Index, gets the copy message.
            Case 5
                Dsp_Msg_Dos = "表示している土層データを他の土層データにコピーします"

            Case 6

        End Select

    End Function

    'TabIndex= 5 荷重－作用高
    Private Function Dsp_Msg_Nmi(sw As Integer, Index As Integer) As String

        ' Load action-height tab. Text indexes 0 to 11 are the upper and lower limits for waves
        ' and tsunamis. From 100 up, the hundreds digit picks one of eight blocks (100 to 800) and
        ' the last two digits pick the field, so all eight blocks share the same texts.
        Dsp_Msg_Nmi = ""

        Select Case sw
            Case 0               '   テキスト
                Select Case Index
                    Case 0
                        Dsp_Msg_Nmi = "波圧－波の山－作用上限高を入力します"    '自動設定するため、注意
                    Case 1
                        Dsp_Msg_Nmi = "波圧－波の山－作用下限高を入力します"    '自動設定するため、注意
                    Case 2
                        Dsp_Msg_Nmi = "波圧－波の谷－作用上限高を入力します"    '自動設定するため、注意
                    Case 3
                        Dsp_Msg_Nmi = "波圧－波の谷－作用下限高を入力します"    '自動設定するため、注意
                    Case 4
                        Dsp_Msg_Nmi = "津波(押波時)－港外－作用上限高を入力します"    '自動設定するため、注意
                    Case 5
                        Dsp_Msg_Nmi = "津波(押波時)－港外－作用下限高を入力します"    '自動設定するため、注意
                    Case 6
                        Dsp_Msg_Nmi = "津波(押波時)－港内－作用上限高を入力します"    '自動設定するため、注意
                    Case 7
                        Dsp_Msg_Nmi = "津波(押波時)－港内－作用下限高を入力します"    '自動設定するため、注意
                    Case 8
                        Dsp_Msg_Nmi = "津波(引波時)－港外－作用上限高を入力します"    '自動設定するため、注意
                    Case 9
                        Dsp_Msg_Nmi = "津波(引波時)－港外－作用下限高を入力します"    '自動設定するため、注意
                    Case 10
                        Dsp_Msg_Nmi = "津波(引波時)－港内－作用上限高を入力します"    '自動設定するため、注意
                    Case 11
                        Dsp_Msg_Nmi = "津波(引波時)－港内－作用下限高を入力します"    '自動設定するため、注意

                    ' Worked example: Index 305 has block 3 and offset 05, so it matches the
                    ' 105/205/.../805 clause and returns the facility-front coefficient text.
                    ' Offsets 10 to 20, or any index in a 900 block, match nothing and return
                    ' empty.
                    Case 100, 200, 300, 400, 500, 600, 700, 800
                        Dsp_Msg_Nmi = "入射津波の静水面上の高さ（振幅）を入力します"
                    Case 101, 201, 301, 401, 501, 601, 701, 801
                        Dsp_Msg_Nmi = "静水面上の波圧作用高さを入力します"
                    Case 102, 202, 302, 402, 502, 602, 702, 802
                        Dsp_Msg_Nmi = "直立壁背面の静水面から下がった水位を入力します"
                    Case 103, 203, 303, 403, 503, 603, 703, 803
                        Dsp_Msg_Nmi = "直立壁港外側の静水圧補正係数を入力します"
                    Case 104, 204, 304, 404, 504, 604, 704, 804
                        Dsp_Msg_Nmi = "直立壁港内側の静水圧補正係数を入力します"
                    Case 105, 205, 305, 405, 505, 605, 705, 805
                        Dsp_Msg_Nmi = "施設前面での係数を入力します"
                    Case 106, 206, 306, 406, 506, 606, 706, 806
                        Dsp_Msg_Nmi = "施設背面での係数を入力します"
                    Case 107, 207, 307, 407, 507, 607, 707, 807
                        Dsp_Msg_Nmi = "静水面の波圧による係数を入力します"
                    Case 108, 208, 308, 408, 508, 608, 708, 808
                        Dsp_Msg_Nmi = "消波工による波圧低減率を入力します"
                    Case 109, 209, 309, 409, 509, 609, 709, 809
                        Dsp_Msg_Nmi = "中詰水位を入力します"

                    Case 121, 221, 321, 421, 521, 621, 721, 821
                        Dsp_Msg_Nmi = "直立壁前面の静水面からの津波高さを入力します"
                    Case 122, 222, 322, 422, 522, 622, 722, 822
                        Dsp_Msg_Nmi = "直立壁背面の静水面からの津波高さを入力します"
                    Case 141, 241, 341, 441, 541, 641, 741, 841
                        Dsp_Msg_Nmi = "直立壁前面の静水面から下がった水位を入力します"
                    Case 142, 242, 342, 442, 542, 642, 742, 842
                        Dsp_Msg_Nmi = "直立壁背面の静水面から下がった水位を入力します"
                    Case 161, 261, 361, 461, 561, 661, 761, 861
                        Dsp_Msg_Nmi = "静水面上の前面の津波高さを入力します"
                    Case 162, 262, 362, 462, 562, 662, 762, 862
                        Dsp_Msg_Nmi = "静水面上の背面の津波高さを入力します"

                End Select

            Case 1                '   ラジオ
                ' Radio indexes 2 to 25 come in pairs: the even index is the derived height and
                ' the odd index is direct input. Indexes 6 to 9 repeat the texts of 2 to 5.
                Select Case Index
                    Case 2
                        Dsp_Msg_Nmi = "波圧－波の山/波の谷－作用上限高の設定法を指定します(上部工天端高)"    '自動設定するため、注意
                    Case 3
                        Dsp_Msg_Nmi = "波圧－波の山/波の谷－作用上限高の設定法を指定します(直接入力)"
                    Case 4
                        Dsp_Msg_Nmi = "波圧－波の山/波の谷－作用下限高の設定法を指定します(設計海底面高 - 根固めブロック厚さ)"    '自動設定するため、注意
                    Case 5
                        Dsp_Msg_Nmi = "波圧－波の山/波の谷－作用下限高の設定法を指定します(直接入力)"
                    Case 6
                        Dsp_Msg_Nmi = "波圧－波の山/波の谷－作用上限高の設定法を指定します(上部工天端高)"    '自動設定するため、注意
                    Case 7
                        Dsp_Msg_Nmi = "波圧－波の山/波の谷－作用上限高の設定法を指定します(直接入力)"
                    Case 8
                        Dsp_Msg_Nmi = "波圧－波の山/波の谷－作用下限高の設定法を指定します(設計海底面高 - 根固めブロック厚さ)"    '自動設定するため、注意
                    Case 9
                        Dsp_Msg_Nmi = "波圧－波の山/波の谷－作用下限高の設定法を指定します(直接入力)"
                    Case 10
                        Dsp_Msg_Nmi = "津波(押波時)－港外－作用上限高の設定法を指定します(上部工天端高)"    '自動設定するため、注意
                    Case 11
                        Dsp_Msg_Nmi = "津波(押波時)－港外－作用上限高の設定法を指定します(直接入力)"
                    Case 12
                        Dsp_Msg_Nmi = "津波(押波時)－港外－作用下限高の設定法を指定します(設計海底面高 - 根固めブロック厚さ)"    '自動設定するため、注意
                    Case 13
                        Dsp_Msg_Nmi = "津波(押波時)－港外－作用下限高の設定法を指定します(直接入力)"
                    Case 14
                        Dsp_Msg_Nmi = "津波(押波時)－港内－作用上限高の設定法を指定します(上部工天端高)"    '自動設定するため、注意
                    Case 15
                        Dsp_Msg_Nmi = "津波(押波時)－港内－作用上限高の設定法を指定します(直接入力)"
                    Case 16
                        Dsp_Msg_Nmi = "津波(押波時)－港内－作用下限高の設定法を指定します(設計海底面高 - 根固めブロック厚さ)"    '自動設定するため、注意
                    Case 17
                        Dsp_Msg_Nmi = "津波(押波時)－港内－作用下限高の設定法を指定します(直接入力)"
                    Case 18
                        Dsp_Msg_Nmi = "津波(引波時)－港外－作用上限高の設定法を指定します(上部工天端高)"    '自動設定するため、注意
                    Case 19
                        Dsp_Msg_Nmi = "津波(引波時)－港外－作用上限高の設定法を指定します(直接入力)"
                    Case 20
                        Dsp_Msg_Nmi = "津波(引波時)－港外－作用下限高の設定法を指定します(設計海底面高 - 根固めブロック厚さ)"    '自動設定するため、注意
                    Case 21
                        Dsp_Msg_Nmi = "津波(引波時)－港外－作用下限高の設定法を指定します(直接入力)"
                    Case 22
                        Dsp_Msg_Nmi = "津波(引波時)－港内－作用上限高の設定法を指定します(上部工天端高)"    '自動設定するため、注意
                    Case 23
                        Dsp_Msg_Nmi = "津波(引波時)－港内－作用上限高の設定法を指定します(直接入力)"
                    Case 24
                        Dsp_Msg_Nmi = "津波(引波時)－港内－作用下限高の設定法を指定します(設計海底面高 - 根固めブロック厚さ)"    '自動設定するため、注意
                    Case 25
                        Dsp_Msg_Nmi = "津波(引波時)－港内－作用下限高の設定法を指定します(直接入力)"

                    ' The same hundred-block scheme as the text boxes applies here. Within each
                    ' block, offsets 00 to 05 pick the formula, 10 to 11 the α/λ method and 12 to
                    ' 13 the hc/HD method. For example, 712 returns the hc/HD text, while 707
                    ' falls in no range and returns empty.
                    Case 100 To 105, 200 To 205, 300 To 305, 400 To 405, 500 To 505, 600 To 605, 700 To 705, 800 To 805
                        Dsp_Msg_Nmi = "津波－算定式を指定します"

                    Case 110 To 111, 210 To 211, 310 To 311, 410 To 411, 510 To 511, 610 To 611, 710 To 711, 810 To 811
                        Dsp_Msg_Nmi = "α・λの算定方法を指定します"

                    Case 112 To 113, 212 To 213, 312 To 313, 412 To 413, 512 To 513, 612 To 613, 712 To 713, 812 To 813
                        Dsp_Msg_Nmi = "hc/HDの設計方法を指定します"


                End Select

            ' Code 3 is the check-box code; one text is returned for every check box on this tab.
            Case 3
                Dsp_Msg_Nmi = "津波時における中詰水位の直接入力の有無を指定します"       'キーインする事で自動設定変更

            Case 4


            Case 5


            Case 6


        End Select

    End Function

    'TabIndex= 6 腐食
    Private Function Dsp_Msg_Fsk(sw As Integer, Index As Integer) As String

        ' Corrosion tab. Some texts state ranges, such as a protection rate of 0.00 to 1.00 and a
        ' reduction rate above 0 up to 100 where 0 means 100. These ranges are shown to the user
        ' only and are not checked here.
        Dsp_Msg_Fsk = ""

        Select Case sw
            Case 0               '   テキスト

                Select Case Index
                    Case 0
                        Dsp_Msg_Fsk = "電気防食率を入力します(0.00≦電気防食率≦1.00)"
                    Case 1
                        Dsp_Msg_Fsk = "電気防食有効年数を入力します"
                    Case 2
                        Dsp_Msg_Fsk = "耐用年数を入力します"
                    Case 3
                        Dsp_Msg_Fsk = "追加鋼矢板の低減率を指定します(0＜低減率≦100)　0が指定された場合、100が設定されます"
                    Case 4
                        Dsp_Msg_Fsk = "腐食後の断面性能有効桁数を入力します"
                    Case 5
                        Dsp_Msg_Fsk = "タイロッドの腐食しろを入力します"
                    Case 6
                        Dsp_Msg_Fsk = "タイロッドの腐食速度を入力します"
                    Case 7
                        Dsp_Msg_Fsk = "タイロッドの耐用年数を入力します"
                    Case 8
                        Dsp_Msg_Fsk = "腹起こしの腐食しろを入力します"
                    Case 9
                        Dsp_Msg_Fsk = "腹起こしの腐食速度を入力します"
                    Case 10
                        Dsp_Msg_Fsk = "腹起こしの耐用年数を入力します"
                End Select

            Case 1                '   ラジオ
                Select Case Index
                    Case 0, 1
                        Dsp_Msg_Fsk = "鋼矢板－腐食後の断面性能算出方法を指定します"      'キーインする事で自動設定変更
                    Case 2, 3
                        Dsp_Msg_Fsk = "鋼矢板－腐食後の断面性能桁丸め方法を指定します"      'キーインする事で自動設定変更
                End Select

            ' Code 2 is what Set_Type_Number returns for a ComboBox; the corrosion-location text
            ' is returned for any Index.
            Case 2                '   ラジオ
                Dsp_Msg_Fsk = "矢板の腐食箇所を指定します"

            Case 3


            Case 4


            Case 5


            Case 6


        End Select

    End Function

    'TabIndex= 7 表示
    Private Function Dsp_Msg_Msk(sw As Integer, Index As Integer) As String

        ' Display tab: every branch is empty, so this function returns the empty string for any sw
        ' and Index.
        Dsp_Msg_Msk = ""

        Select Case sw
            Case 0               '   テキスト

            Case 1                '   ラジオ

            Case 2

            Case 3


            Case 4


            Case 5


            Case 6


        End Select

    End Function

    'TabIndex= 8 計算
    Private Function Dsp_Msg_Cal(sw As Integer, Index As Integer) As String

        ' Calculation tab. Text indexes are grouped by check: 0 to 2 virtual beam, 3 to 8
        ' embedment safety factors, 13 to 18 tie and wale checks, and 50 to 64 bearing capacity.
        ' Several texts name the value taken when 0 is entered, but this function only returns the
        ' text.
        Dsp_Msg_Cal = ""

        Select Case sw
            Case 0               '   テキスト

                Select Case Index
                    Case 0 To 2
                        Dsp_Msg_Cal = "仮想ばり法－各検討条件での仮想海底面を入力します"
                    Case 3, 5
                        ' Index 4 differs from its neighbours 3 and 5: its text names a fixed
                        ' default of 1.2, while theirs refer to the value of the selected option.
                        Dsp_Msg_Cal = "フリーアースサポート法－根入れ安全率を入力します（0.0の場合、選択項目の値が設定されます）"
                    Case 4
                        Dsp_Msg_Cal = "フリーアースサポート法－根入れ安全率を入力します（0.0の場合、1.2が設定されます）"
                    Case 6 To 8
                        Dsp_Msg_Cal = "たわみ曲線法－根入れ安全率を入力します（0の場合、1.2が設定されます）"
                    Case 9
                        Dsp_Msg_Cal = "根入れ長丸め単位を入力します"
                    Case 10
                        Dsp_Msg_Cal = "根入れ深度を入力します"
                    Case 11
                        Dsp_Msg_Cal = "大堀らの方法－中詰土せん断弾性係数の補正係数を入力します（0.0 の場合は0.3を設定します）"

                    Case 13 To 15
                        Dsp_Msg_Cal = "タイ材・腹起こしの照査－各検討条件での仮想海底面を入力します"
                    Case 16 To 18
                        Dsp_Msg_Cal = "タイ材・腹起こしの照査－各検討条件での海底面を入力します"
                    Case 50 To 52      '支持力－砂質土-安全率
                        Dsp_Msg_Cal = "支持力－砂質土－安全率を入力します"
                    Case 53 To 55      '支持力－粘性土-安全率
                        Dsp_Msg_Cal = "支持力－粘性土－安全率を入力します"
                    Case 56
                        Dsp_Msg_Cal = "基礎底面下の単位体積重量を入力します"
                    Case 57
                        Dsp_Msg_Cal = "基礎底面上の単位体積重量を入力します"
                    Case 58
                        Dsp_Msg_Cal = "形状係数を入力します"
                    Case 59
                        Dsp_Msg_Cal = "内部摩擦角を入力します"
                    Case 60
                        Dsp_Msg_Cal = "支持力係数　Nγを入力します"
                    Case 61
                        Dsp_Msg_Cal = "支持力係数　Nq を入力します"
                    Case 62
                        Dsp_Msg_Cal = "粘着力基準高における粘着力を入力します"
                    Case 63
                        Dsp_Msg_Cal = "粘着勾配を入力します"
                    Case 64
                        Dsp_Msg_Cal = "粘着力基準高を入力します"
                End Select

            Case 1                '   ラジオ
                ' Radio indexes 2, 3 and 23 share one text. The gaps 6 to 9, 14 to 20, 26 and 29
                ' to 53 return empty.
                Select Case Index
                    Case 0, 1
                        Dsp_Msg_Cal = "仮想ばり法－モーメントの計算範囲を指定します"     'キーインする事で自動設定変更
                    Case 2, 3, 23
                        Dsp_Msg_Cal = "仮想ばり法－仮想海底面の設定方法を指定します"      '自動設定するため、注意
                    Case 4, 5
                        Dsp_Msg_Cal = "フリーアースサポート法－根入れ安全率を指定します"     'キーインする事で自動設定変更

                    Case 10, 11
                        Dsp_Msg_Cal = "矢板－応力度の計算手法を指定します"
                    Case 12, 13
                        Dsp_Msg_Cal = "有効堤高の算定に用いる特性値βの断面諸元を指定します"       'キーインする事で自動設定変更
                    Case 21, 22
                        Dsp_Msg_Cal = "タイ材・腹起こしの照査－仮想海底面の設定方法を指定します"
                    Case 24, 25
                        Dsp_Msg_Cal = "タイ材・腹起こしの照査－モーメントの計算範囲を指定します"
                    Case 27, 28
                        Dsp_Msg_Cal = "タイ材・腹起こしの照査－海底面の設定方法を指定します"
                    Case 54 To 56
                        Dsp_Msg_Cal = "粘性土－土圧強度式（地震時）の取り扱い方法を指定します"    'キーインする事で自動設定変更
                    Case 60 To 63
                        Dsp_Msg_Cal = "海底面～海底面-10mにある粘性土層の土圧計算方法を指定します"    'キーインする事で自動設定変更
                    Case 80 To 81
                        Dsp_Msg_Cal = "支持力－支持層を指定します"      '自動設定するため、注意
                End Select

            Case 2
                Dsp_Msg_Cal = "粘性土の土圧強度式内の√内が負になった場合の処理方法を指定します"

            Case 3

                ' For check boxes only Index 0 has its own text. Case Else gives every other check
                ' box, whatever its Index, the clay-layer earth-pressure text that radio indexes
                ' 60 to 63 also use.
                Select Case Index
                    Case 0
                        Dsp_Msg_Cal = "根入れ深度の入力値の有無を指定します"     'キーインする事で自動設定変更
                    Case Else
                        Dsp_Msg_Cal = "海底面～海底面-10mにある粘性土層の土圧計算方法を指定します"    'キーインする事で自動設定変更
                End Select

            ' Code 5 is the button code, so any button on this tab returns this message, which
            ' tells the user that the decimal part of the friction angle is dropped.
            Case 5
                Dsp_Msg_Cal = "内部摩擦角から漁港基準グラフでの値を設定します（内部摩擦角の小数は切捨て）"
            Case 6


        End Select

    End Function

    'TabIndex= 9 結果 
    Private Function Dsp_Msg_Gnk(sw As Integer, Index As Integer) As String

        ' Result-output tab: all branches are empty, so the result is the empty string for every
        ' sw and Index.
        Dsp_Msg_Gnk = ""

        Select Case sw
            Case 0               '   テキスト


            Case 1                '   ラジオ

            Case 2


            Case 3


            Case 4


            Case 5


            Case 6


        End Select

    End Function

    'TabIndex= 11 上載荷重
    Private Function Dsp_Msg_Gyk(sw As Integer, Index As Integer) As String

        ' Surcharge tab: for sw 0 every text box gets the same message regardless of Index, and
        ' every other sw returns the empty string.
        Dsp_Msg_Gyk = ""

        Select Case sw
            Case 0               '   テキスト
                Dsp_Msg_Gyk = "上載荷重を入力します"

            Case 1

            Case 2


            Case 3

            Case 4


            Case 5


            Case 6


        End Select

    End Function

    ''' <summary>
    ''' Maps a control object to the code that the sw parameter of the lookups uses. The TypeOf
    ''' tests run in order and the first match wins. A control that matches none of them returns 0,
    ''' the same code as a TextBox, so its help lookup takes the text-box branch.
    ''' </summary>
    Public Function Set_Type_Number(ByVal sender As Object) As Integer
        ' Starts at 0 so that an unmatched control yields the text-box code. It is held as Object,
        ' and the Return turns it into the Integer result.
        Dim ctlType As Object = 0

        '   0:テキスト
        '   1:ラジオ
        '   2:コンボ
        '   3:チェック
        '   4:グループ
        '   5:ボタン
        '   6:コードグリッド

        If TypeOf sender Is TextBox Then
            ctlType = 0
        ElseIf TypeOf sender Is RadioButton Then
            ctlType = 1
        ElseIf TypeOf sender Is ComboBox Then
            ctlType = 2
        ElseIf TypeOf sender Is CheckBox Then
            ctlType = 3
        ElseIf TypeOf sender Is GroupBox Then
            ctlType = 4
        ElseIf TypeOf sender Is Button Then
            ctlType = 5
        ElseIf TypeOf sender Is AEC_GRID Then
            ctlType = 6
        ElseIf TypeOf sender Is CheckedListBox Then
            ctlType = 7
        End If

        Return ctlType
    End Function
End Module
