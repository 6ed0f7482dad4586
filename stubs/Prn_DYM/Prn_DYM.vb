' Plain stand-in for the outside report maker Prn_DYM.exe (二重矢板式係船岸の計算書作成).
' Written from the program's callers (FrmMain.5.vb, FrmMain.4.vb print, FILE_IO_RSLT.vb); not the original.
' Started with no arguments in the program folder after Cal_DYM.exe succeeded. Reads DYM_WIN.CAL (names and
' levels), CAL_FL_DAT / CAL_TM_DAT (title, date), dym_rslt_data.csv (layout of OpenFile_Rslt) and
' dym_detail.csv (Cal_DYM's working figures), and writes the plain-text report DYM_WIN.pdt (Shift-JIS)
' that VIEWAEC2007.exe /NotEdit /PDTOPEN shows.

Module PrnDym
    ReadOnly SJ As Encoding = Encoding.GetEncoding("Shift-JIS")
    Dim R() As String, Pos As Integer
    Dim O As New StringBuilder

    Function NL() As String
        Pos += 1
        Return If(Pos - 1 < R.Length, R(Pos - 1), "")
    End Function
    Function NV() As Double()
        Return Array.ConvertAll(NL().Split(","c), Function(x) Val(x))
    End Function
    Sub W(s As String)
        O.Append(s & vbCrLf)
    End Sub
    Function Rd(fn As String) As String()
        Return If(File.Exists(fn), File.ReadAllLines(fn, SJ), New String() {})
    End Function
    Function F(s As String, k As Integer) As String
        Return If(s.Length > 11 * k, Mid(s, 1 + 11 * k, 11).Trim, "")
    End Function
    ' 全角 2 桁として桁揃え
    Function Pd(s As String, n As Integer) As String
        Return s & Space(Math.Max(0, n - SJ.GetByteCount(s)))
    End Function
    Function Hn(ng As Double) As String
        Return If(ng = 0, "  OK", "  NG")
    End Function

    Sub Main()
        Threading.Thread.CurrentThread.CurrentCulture = Globalization.CultureInfo.InvariantCulture
        Dim cal() As String = Rd("DYM_WIN.CAL"), fl() As String = Rd("CAL_FL_DAT"), tm() As String = Rd("CAL_TM_DAT")
        R = Rd("dym_rslt_data.csv") : Pos = 0
        Dim g As Func(Of String(), Integer, String) = Function(a, i) If(i < a.Length, a(i), "")
        W("二重矢板式係船岸　計算書")
        W("業務名称　: " & g(cal, 1))
        W("データ　　: " & g(fl, 0) & "   " & g(fl, 1))
        W("計算日時　: " & g(tm, 0) & " " & g(tm, 1))
        W("")
        W("■ 設計条件")
        W("  矢板天端高 " & F(g(cal, 5), 0) & " m   タイ材取付点 " & F(g(cal, 6), 0) & " m   設計海底面 " & F(g(cal, 8), 0) &
          " m   矢板設置幅 " & F(g(cal, 9), 0) & " m   矢板下端高 " & F(g(cal, 10), 0) & " m")
        If R.Length = 0 Then
            W("  計算結果ファイル dym_rslt_data.csv がありません")
        Else
            Result()
        End If
        W("")
        W("■ 計算の詳細（簡易計算）")
        For Each s In Rd("dym_detail.csv")
            W("  " & s.Replace(",", "  "))
        Next
        File.WriteAllText("DYM_WIN.pdt", O.ToString, SJ)
    End Sub

    ' dym_rslt_data.csv を OpenFile_Rslt と同じ順に読む
    Sub Result()
        Dim h() As Double = NV(), kjn As Integer = h(0), wc As Integer = h(1), vc As Integer = h(2)
        Dim ktj(Math.Max(vc - 1, 0)) As Integer
        For i = 0 To vc - 1 : ktj(i) = NV()(0) : Next
        Dim nm As Func(Of Integer, String) = Function(k) Choose(k + 1, If(kjn = 0, "永続状態", "常時"), If(kjn = 0, "L1地震動", "地震時"), "津波引波時", "船舶牽引時")
        W("  設計基準 " & If(kjn = 0, "港湾基準（照査値 ≦ 1.000）", "漁港基準（応力度 ≦ 許容応力度）"))
        W("")
        W("■ 使用部材")
        W("  前面矢板　: " & NL())
        Dim tk As String = NL()
        W("  " & tk & "　: " & NL())
        W("  腹起し　　: " & NL())
        Dim lv() As Double = NV()
        W("")
        W("■ 根入れ")
        W(String.Format("  設計海底面 {0:0.000} m   根入れ深度 {1:0.000} m   矢板下端面 {2:0.000} m", lv(0), lv(1), lv(2)))
        NL()
        Dim cs() As Double = NV(), mt() As String = {"フリーアースサポート法", "たわみ曲線法", "ロウの方法", "大堀らの方法"}
        W("")
        W("■ 矢板応力（N/mm2）")
        For j = 0 To wc - 1
            For i = 0 To 3
                If cs(i) = 0 Then Continue For
                Dim v() As Double = NV()
                W(String.Format("  {0}{1}σ={2,8:0.0}  σa={3,8:0.0}  照査値={4,7:0.000}{5}", Pd(nm(ktj(j)), 11), Pd(mt(i), 23), v(1), v(2), v(3), Hn(v(4))))
            Next
        Next
        NL()
        If NV()(0) <> 0 Then
            W("")
            W("■ 矢板変位（m）")
            For j = 0 To wc - 1
                If NV()(0) <> 0 Then Continue For
                Dim v() As Double = NV()
                W(String.Format("  {0}δ={1,7:0.000}  許容={2,7:0.000}{3}", Pd(nm(ktj(j)), 11), v(0), v(1), Hn(v(2))))
            Next
        End If
        NL()
        Dim u As String = If(NV()(0) = 0, "N/mm2", "kN")
        W("")
        W("■ " & tk & "（" & u & "）")
        For i = 0 To vc - 1
            Dim v() As Double = NV()
            W(String.Format("  {0}{1,8:0.0} / {2,8:0.0}  照査値={3,7:0.000}{4}", Pd(nm(ktj(i)), 11), v(0), v(1), v(2), Hn(v(3))))
        Next
        NL()
        W("")
        W("■ 腹起し（N/mm2）")
        For i = 0 To vc - 1
            Dim v() As Double = NV()
            W(String.Format("  {0}{1,8:0.0} / {2,8:0.0}  照査値={3,7:0.000}{4}", Pd(nm(ktj(i)), 11), v(0), v(1), v(2), Hn(v(3))))
        Next
        NL()
        Dim pl() As String = {"設計海底面", "根入れ深度"}
        If NV()(0) <> 0 Then
            W("")
            W("■ 中詰のせん断抵抗（kN・m/m）")
            For i = 0 To 1
                Dim v() As Double = NV()
                W(String.Format("  {0}変形M={1,9:0.0}  抵抗M={2,9:0.0}  照査値={3,10:0.000}{4}", Pd(pl(i), 11), v(0), v(1), v(2), Hn(v(3))))
            Next
        End If
        NL()
        W("")
        W("■ 壁体の滑動（kN/m）")
        For j = 0 To wc - 1
            For i = 0 To 1
                Dim v() As Double = NV()
                W(String.Format("  {0}{1}滑動力={2,8:0.0}  {3}={4,7:0.000}  所要={5,6:0.000}{6}", Pd(nm(ktj(j)), 11), Pd(pl(i), 11), v(0),
                                If(kjn = 0, "照査値", "安全率"), v(1), v(2), Hn(v(3))))
            Next
        Next
    End Sub
End Module
