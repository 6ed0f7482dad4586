' Plain stand-in for the outside calculation engine Cal_DYM.exe (二重矢板式係船岸の計算).
' Written from the program's own callers and file code (FrmMain.5.vb, FILE_IO.vb SaveFileAs/OpenFileAs,
' FILE_IO_RSLT.vb OpenFile_Rslt, Chk_Err_Data.vb Chck_Err_CPP); simplified methods, not the original engine.
' Started with no arguments in the program folder. Reads DYM_WIN.CAL (+ DYM_WIN.NKY, DYM_WIN.HOS and the
' catalogues YAITA.D0x, HROKS.DAT, TI*.DAT when present). Writes DYM_FLG (0 = ok), DYM_Err_FLG on failure
' (10 no real root in the seismic earth pressure, 11 no balance for the embedment, 12 no moment maximum,
' 99 input unreadable) and on success dym_rslt_data.csv (layout of OpenFile_Rslt) plus dym_detail.csv (for Prn_DYM).
' Method: Coulomb / Mononobe-Okabe earth pressure (wall friction min(15°, φ/2)), free-earth support of the
' front wall about the tie level, σ = M/Z, tie σ = T/A or force, wale M = T·a/10, sliding and fill shear
' of the double wall as resisting/acting ratios, head displacement of the embedded block on springs Kh.

Module CalDym
    ReadOnly SJ As Encoding = Encoding.GetEncoding("Shift-JIS")
    Const DY As Double = 0.01

    Class Soil
        Public n As Integer, ckjn As Double
        Public lv(20), md(20), gw(20), gs(20), phi(20), c0(20), ck(20), ksw(20), Nt(20), Kh(20), E0(20) As Double
        ' 標高 y を含む層（上から順）。-1 は土層より上
        Function Idx(y As Double) As Integer
            Dim j As Integer = -1
            For i = 0 To n - 1
                If lv(i) >= y Then j = i
            Next
            Return j
        End Function
    End Class

    Class Cand
        Public nm As String, Z As Double, W As Double, k As Double
        Sub New(n As String, z0 As Double, w0 As Double, Optional k0 As Double = 1)
            nm = n : Z = z0 : W = w0 : k = k0
        End Sub
    End Class

    ' ---- 入力 ----
    Dim L() As String, Pos As Integer
    Dim SwKjn, SwBKS, YitSw, UgtSw, Ktlog, TaiSw, TirddSw, TdistSw, TCase, RwlSw, DSh, Lnsw, SwCnkd0, CalCell, TysTyk As Integer
    Dim YtTnb, TzTnb, KtLvl, TnHba, KgnPs, Kenin, TzHn, Gw, Snd, MkkSnd, Tdist, Tymsu, Mrm, Dlen, KhAlpha As Double
    Dim CCase(2), NChoi(2), Hwl(2), Lwl(2), Rwl(2), Sgm(2), SgmT(2), SgmH(2), SgsT(5), SwTr(1), FreeK(2), CellK(2), NkdK(2), BlckK(2), FSw As Double
    Dim Jkju(2, 2), PF(16, 2) As Double
    Dim Ds(2) As Soil
    Dim Kyno, Ayno, HrSel As List(Of Integer)
    Dim TzSel(3) As List(Of Integer)
    Dim Pipes As New List(Of Cand)
    Dim Gh(2), Gy(2) As List(Of Double)
    Dim UP(2, 2) As List(Of Double())
    ' ---- 計算 ----
    Dim Er As Integer
    Dim N As Integer, YTop As Double
    Dim Dbg As New StringBuilder

    Function NL() As String
        Pos += 1
        Return If(Pos - 1 < L.Length, L(Pos - 1), "")
    End Function
    ' 11桁固定欄 k 番目（0 始まり）
    Function F(s As String, k As Integer) As Double
        If s.Length <= 11 * k Then Return 0
        Return Val(Mid(s, 1 + 11 * k, 11))
    End Function
    Function N1() As Double
        Return F(NL(), 0)
    End Function
    Function ReadList() As List(Of Integer)
        Dim r As New List(Of Integer), c As Integer = CInt(N1())
        For i = 1 To c
            r.Add(CInt(N1()))
        Next
        Return r
    End Function
    ' -1 は全て（Nothing）
    Function ReadSel() As List(Of Integer)
        Dim c As Integer = CInt(N1())
        If c < 0 Then Return Nothing
        Dim r As New List(Of Integer)
        For i = 1 To c
            r.Add(CInt(N1()))
        Next
        Return r
    End Function
    Sub Skip(c As Integer)
        For i = 1 To c
            NL()
        Next
    End Sub

    ' DYM_WIN.CAL を SaveFileAs の行順に読む
    Sub ReadCal()
        L = File.ReadAllLines("DYM_WIN.CAL", SJ) : Pos = 0
        Dim s As String
        Skip(2)                                         ' 版, 構造名称
        s = NL() : SwKjn = F(s, 0) : SwBKS = F(s, 1)
        Skip(2)                                         ' sw_Twd, 上部工天端高
        YtTnb = N1() : TzTnb = N1() : NL()
        KtLvl = N1() : TnHba = N1() : KgnPs = N1()
        Skip(2)                                         ' 根固め, $検討条件
        For k = 0 To 2
            s = NL() : CCase(k) = F(s, 0) : NChoi(k) = F(s, 1) : Hwl(k) = F(s, 2) : Lwl(k) = F(s, 3) : Rwl(k) = F(s, 4)
        Next
        CCase(0) = 1
        s = NL() : TCase = F(s, 0) : Kenin = F(s, 1) : TzHn = F(s, 2)
        RwlSw = N1() : NL() : Gw = N1() : Snd = N1() : MkkSnd = N1() : NL()
        NL()                                            ' $矢板
        YitSw = N1() : UgtSw = N1() : Skip(3)
        For i = 0 To 2 : Sgm(i) = N1() : Next
        Skip(2)                                         ' Es, $任意矢板
        Kyno = ReadList() : Ayno = ReadList()
        NL() : Ktlog = N1()
        For j = 0 To 2
            Dim c As Integer = CInt(N1())
            For i = 1 To c
                s = NL()
                If j = Ktlog Then Pipes.Add(New Cand("φ" & F(s, 0) & "×" & F(s, 1), F(s, 5), F(s, 0)))
            Next
        Next
        NL()                                            ' $タイ材
        Tdist = N1() : Tymsu = N1() : TaiSw = N1()
        s = NL() : TirddSw = F(s, 0)
        For i = 0 To 2 : SgmT(i) = F(s, i + 1) : SgmH(i) = F(s, i + 4) : Next
        For i = 0 To 5 : SgsT(i) = F(s, i + 7) : Next
        TdistSw = N1()
        s = NL() : SwTr(0) = F(s, 0) : SwTr(1) = F(s, 1) : TysTyk = F(s, 2)
        For i = 0 To 3 : TzSel(i) = ReadSel() : Next
        HrSel = ReadSel()
        Skip(7)                                         ' 腐食
        For i = 0 To 1
            NL()
            For k = 0 To 1
                NL() : Skip(CInt(N1()))
            Next
        Next
        Skip(8)
        NL()                                            ' $土質条件
        For sd = 0 To 2
            NL()
            Ds(sd) = New Soil
            s = NL() : Ds(sd).n = F(s, 0) : Ds(sd).ckjn = F(s, 1)
            For j = 0 To Ds(sd).n - 1
                With Ds(sd)
                    .lv(j) = N1() : .md(j) = N1() : .gw(j) = N1() : .gs(j) = N1() : .phi(j) = N1() : .c0(j) = N1()
                    .ck(j) = N1() : .ksw(j) = N1() : .Nt(j) = N1() : .Kh(j) = N1() : .E0(j) = N1()
                End With
            Next
        Next
        Skip(2) : KhAlpha = N1()
        s = NL() : SwCnkd0 = F(s, 4)
        NL()                                            ' $他外力
        For k = 0 To 2
            s = NL()
            For i = 0 To 2 : Jkju(k, i) = F(s, i) : Next
        Next
        For k = 0 To 2
            Gh(k) = New List(Of Double) : Gy(k) = New List(Of Double)
            Dim c As Integer = CInt(N1())
            For i = 1 To c
                NL() : s = NL() : Gh(k).Add(F(s, 0)) : Gy(k).Add(F(s, 1))
            Next
        Next
        NL()                                            ' $計算条件
        Skip(3) : CalCell = N1() : Skip(3)
        FSw = N1()
        For k = 0 To 2
            s = NL() : CellK(k) = F(s, 1)
            FreeK(k) = N1()
            s = NL() : NkdK(k) = F(s, 1) : BlckK(k) = F(s, 2)
        Next
        Skip(2) : Lnsw = N1() : Mrm = N1() : Dlen = N1()
        Skip(7)                                         ' 震度・粘性土の扱い, $部分係数
        DSh = N1()
        For r = 0 To 16
            s = NL()
            For i = 0 To 2 : PF(r, i) = F(s, i) : Next
        Next
        NL()                                            ' $任意土圧
        For sd = 0 To 2
            NL()
            For k = 0 To 2
                NL() : s = NL()
                Dim c As Integer = CInt(F(s, 0)), sw As Double = F(s, 1)
                UP(sd, k) = New List(Of Double())
                For j = 1 To c
                    s = NL()
                    If sw <> 0 Then UP(sd, k).Add(New Double() {F(s, 0), F(s, 1), F(s, 2), F(s, 3)})
                Next
            Next
        Next
    End Sub

    ' ---- 部分係数: 群の先頭行 r0（YNF 0, YOF 5, TOK 9, HOS 11, NKS 13, KTD 15）----
    Function Fct(r0 As Integer, k As Integer) As Double
        If SwKjn <> 0 Or SwBKS <> 0 Then Return 1
        Dim r As Integer = r0 + If(k = 0, 0, 1)
        If r0 = 0 Then r = If(k = 0, DSh, 2)
        If PF(r, 0) <= 0 Then Return 1
        Return PF(r, 2) * PF(r, 1) / PF(r, 0)
    End Function
    ' 所要安全率: 港湾基準＋部分係数なら群 r0 の係数、他は入力値、無ければ常時 d0・それ以外 d1
    Function SF(r0 As Integer, v As Double, k As Integer, d0 As Double, d1 As Double) As Double
        If SwKjn = 0 And SwBKS = 0 Then Return Fct(r0, k)
        If v > 0 Then Return v
        Return If(k = 0, d0, d1)
    End Function

    ' ---- 水位 ----
    Function WL(s As Integer, k As Integer) As Double
        Select Case s
            Case 0 : Return Lwl(k)
            Case 1 : Return NChoi(k)
        End Select
        If k = 2 Or RwlSw = 2 Then Return Rwl(k)
        If RwlSw = 1 Then Return Hwl(k)
        Return 2 / 3 * (Hwl(k) - Lwl(k)) + Lwl(k)
    End Function
    Function Uw(wl As Double, y As Double) As Double
        Return Gw * Max(0, wl - y)
    End Function
    Function Yc(i As Integer) As Double
        Return YTop - (i + 0.5) * DY
    End Function
    Function Ix(y As Double) As Integer
        Return Min(N - 1, Max(0, CInt(Floor((YTop - y) / DY))))
    End Function

    ' 土圧係数（水平成分）。Coulomb、震度 kh>0 は物部・岡部
    Function Kc(phi As Double, kh As Double, act As Boolean) As Double
        Dim f As Double = phi * PI / 180, d As Double = Min(15, phi / 2) * PI / 180, t As Double = Atan(kh)
        Dim a As Double = Sin(f + d) * Sin(f - t) / Cos(d + t)
        If a < 0 Then
            Er = 10 : a = 0
        End If
        Dim r As Double = Min(Sqrt(a), 0.95)
        Dim b As Double = If(act, (1 + r) ^ 2, (1 - r) ^ 2)
        Return Cos(f - t) ^ 2 / (Cos(t) * Cos(d + t) * b) * Cos(d)
    End Function

    ' 側 s（0 海側・受働 / 1 中詰 / 2 陸側）、ケース k の土圧強度 p と有効上載圧 sv
    Function Press(s As Integer, k As Integer, act As Boolean, sv() As Double) As Double()
        Dim d As Soil = Ds(s), p(N - 1) As Double
        If d.n = 0 Then Return p
        Dim wv As Double = WL(s, k), acc As Double = Jkju(k, s), yp As Double = d.lv(0)
        For i = 0 To N - 1
            Dim y As Double = Yc(i)
            If y > d.lv(0) Then Continue For
            Dim jm As Integer = d.Idx((yp + y) / 2), j As Integer = d.Idx(y)
            acc += If(y > wv, d.gw(jm), Max(0, d.gs(jm) - Gw)) * (yp - y) : yp = y
            sv(i) = acc
            Dim kh As Double = 0
            If k = 1 Then
                kh = Snd
                If y < wv Then kh = If(MkkSnd > 0, MkkSnd, Snd * d.gs(j) / Max(d.gs(j) - Gw, 1))
            End If
            p(i) = Double.NaN
            For Each u In UP(s, k)                      ' 任意土圧 {上端, 下端, 上端強度, 下端強度}
                If y <= u(0) And y >= u(1) And u(0) > u(1) Then p(i) = u(2) + (u(3) - u(2)) * (u(0) - y) / (u(0) - u(1))
            Next
            If Not Double.IsNaN(p(i)) Then Continue For
            Dim c As Double = d.c0(j) + d.ck(j) * Max(0, d.ckjn - y), Kx As Double = Kc(d.phi(j), kh, act)
            p(i) = If(act, Max(0, Kx * acc - 2 * c * Sqrt(Kx)), Kx * acc + 2 * c * Sqrt(Kx))
        Next
        Return p
    End Function

    ' ---- カタログ ----
    Function Lines(fn As String) As String()
        If Not File.Exists(fn) Then Return New String() {}
        Return File.ReadAllLines(fn, SJ)
    End Function
    ' 文字列中の数値（先頭から順）
    Function Nums(s As String) As List(Of Double)
        Dim r As New List(Of Double)
        For Each m As RegularExpressions.Match In RegularExpressions.Regex.Matches(s, "[-+]?\d+(\.\d+)?")
            r.Add(Val(m.Value))
        Next
        Return r
    End Function
    ' YAITA.D0x の行 {no, 名称, Z, W}
    Function Yaita(fno As Integer) As List(Of Cand)
        Dim r As New List(Of Cand)
        For Each s In Lines("YAITA.D0" & fno)
            Dim ss() As String = s.Split(","c)
            If Mid(s, 1, 1) = "#" Or ss.Length < 14 Then Continue For
            r.Add(New Cand(ss(1).Trim(Chr(34)).Trim, Val(ss(2)), Val(ss(12)), Val(ss(0))))
        Next
        Return r
    End Function
    ' 追加矢板 DYM_WIN.NKY: no,nm,II,ZZ,0,W,m_A,ysw
    Function UserPiles() As List(Of Cand)
        Dim r As New List(Of Cand), a() As String = Lines("DYM_WIN.NKY")
        For i = 2 To a.Length - 1
            Dim ss() As String = a(i).Split(","c)
            If ss.Length >= 6 Then r.Add(New Cand(ss(1), Val(ss(3)), Val(ss(5)), Val(ss(0))))
        Next
        Return r
    End Function
    Function Piles() As List(Of Cand)
        Dim r As New List(Of Cand)
        Select Case YitSw
            Case 0 : r = Yaita(Choose(UgtSw + 1, 2, 1, 4))   ' 改良型 D02, 一般型 D01, 広幅型 D04
            Case 1 : r = Yaita(3)
            Case 4 : r = Yaita(5)
            Case 3 : r = Pipes
            Case 2
                Dim all As New List(Of Cand)
                For i = 1 To 7 : all.AddRange(Yaita(i)) : Next
                For Each no In Kyno
                    Dim c As Cand = all.Find(Function(x) x.k = no)
                    If c IsNot Nothing Then r.Add(c)
                Next
                For Each c In UserPiles()
                    If Ayno.Contains(CInt(c.k)) Then r.Add(c)
                Next
        End Select
        If r.Count = 0 Then r = UserPiles()
        Return r
    End Function
    ' タイ材カタログ: 先頭 $ 行, 件数, ダミー行, 件数行。タイロッドは名称（1-14 桁）の径 (mm)、
    ' 他は 15 桁以降の末尾 3 数値 Tys, Tyk, Tu (kN) から sw_TysTyk で Tys / Tyk
    Function Ties(kind As Integer) As List(Of Cand)
        Dim r As New List(Of Cand), a() As String = Lines(Choose(kind + 1, "TIRDD.DAT", "TIBL_A.DAT", "TIKBL_A.DAT", "TIROP_A.DAT"))
        Dim i As Integer = 0
        While i < a.Length AndAlso Mid(a(i), 1, 1) = "$"
            i += 1
        End While
        If i >= a.Length Then Return r
        Dim c As Integer = CInt(Val(a(i)))
        For j = 1 To c
            If i + 1 + j >= a.Length Then Exit For
            Dim s As String = a(i + 1 + j), v As List(Of Double)
            If TzSel(kind) IsNot Nothing AndAlso Not TzSel(kind).Contains(j) Then Continue For
            If kind = 0 Then
                Dim nm As String = Mid(s, 1, 14).Trim("#"c).Trim
                v = Nums(nm)
                If v.Count > 0 Then r.Add(New Cand("φ" & nm, PI * v(0) ^ 2 / 4, 0, v(0)))
            Else
                v = Nums(Mid(s, 15))
                If v.Count >= 3 Then r.Add(New Cand(Mid(s, 1, 7).Trim, v(v.Count - 3 + TysTyk), 0))
            End If
        Next
        Return r
    End Function
    ' 腹起し: HROKS.DAT（溝形鋼 2 本、Z×2）の後に DYM_WIN.HOS（Ｈ形鋼）。番号は 1 始まりの通し
    Function Wales() As List(Of Cand)
        Dim r As New List(Of Cand), a() As String = Lines("HROKS.DAT"), no As Integer = 0
        Dim c As Integer = If(a.Length > 1, CInt(Val(Mid(a(1), 1, 11))), 0)
        For i = 3 To Min(2 + c, a.Length - 1)
            Dim s As String = a(i) : no += 1
            If HrSel Is Nothing OrElse HrSel.Contains(no) Then
                Dim d(3) As String
                For j = 0 To 3 : d(j) = Format(Val(Mid(s, 5 + 7 * j, 7)), "0.#") : Next
                r.Add(New Cand("[" & String.Join("x", d) & "]", 2 * Val(Mid(s, 40, 7)), 0))
            End If
        Next
        a = Lines("DYM_WIN.HOS")
        For i = 3 To a.Length - 1
            Dim ss() As String = a(i).Split(","c) : no += 1
            If ss.Length >= 3 AndAlso (HrSel Is Nothing OrElse HrSel.Contains(no)) Then r.Add(New Cand(ss(0).Trim, Val(ss(2)), 0))
        Next
        Return r
    End Function
    ' 最も軽い（Z 最小）合格品。無ければ最大のもの
    Function Pick(cs As List(Of Cand), ok As Func(Of Cand, Boolean)) As Cand
        Dim best As Cand = Nothing, big As Cand = Nothing
        For Each c In cs
            If big Is Nothing OrElse c.Z > big.Z Then big = c
            If ok(c) AndAlso (best Is Nothing OrElse c.Z < best.Z) Then best = c
        Next
        Return If(best, big)
    End Function

    ' ---- 主計算 ----
    Sub Main()
        Threading.Thread.CurrentThread.CurrentCulture = Globalization.CultureInfo.InvariantCulture
        Dim code As Integer = 0
        Try
            ReadCal()
            code = Calc()
        Catch ex As Exception
            Console.Error.WriteLine(ex.ToString)
            code = 99
        End Try
        If code <> 0 AndAlso File.Exists("dym_rslt_data.csv") Then File.Delete("dym_rslt_data.csv")
        Put("DYM_FLG", If(code = 0, "0", "1"))
        If code <> 0 Then Put("DYM_Err_FLG", CStr(code))
    End Sub
    Sub Put(fn As String, s As String)
        Using w As New StreamWriter(fn, False, SJ)
            w.NewLine = vbCrLf
            w.Write(s & vbCrLf)
        End Using
    End Sub

    Function Calc() As Integer
        Dim ks As New List(Of Integer)                  ' 壁体ケース
        For k = 0 To 2
            If CCase(k) <> 0 Then ks.Add(k)
        Next
        YTop = Max(Max(YtTnb, TzTnb), Max(Ds(1).lv(0), Ds(2).lv(0)))
        For k = 0 To 2
            For Each g In Gy(k) : YTop = Max(YTop, g) : Next
        Next
        Dim yBot As Double = Min(KgnPs, If(Lnsw <> 0, Dlen, KgnPs)) - 2 * Max(Mrm, 0.5) - 1
        N = CInt(Ceiling((YTop - yBot) / DY))
        Dim iT As Integer = Ix(TzTnb)
        Dim pa1(2)(), pa2(2)(), pp0(2)(), sv1(2)() As Double, sv0(N - 1) As Double
        Dim Fk(2), yToe(2), Tm(2), Mmax(2), yM(2) As Double
        Dim yNs As Double = KtLvl

        For Each k In ks
            Dim a1(N - 1), a2(N - 1) As Double
            pa1(k) = Press(1, k, True, a1) : sv1(k) = a1
            pa2(k) = Press(2, k, True, a2)
            pp0(k) = Press(0, k, False, sv0)
            If Er <> 0 Then Return Er
            Fk(k) = SF(0, FreeK(k), k, If(FSw = 0, 1.5, 1.2), If(FSw = 0, 1.5, 1.2))
            ' 前壁の荷重（海側向き正）: 中詰の主働 + 残留水圧 − 受働/F、他外力は集中荷重
            Dim fo(N - 1) As Double
            For i = 0 To N - 1
                Dim y As Double = Yc(i)
                fo(i) = (pa1(k)(i) + Uw(WL(1, k), y) - Uw(WL(0, k), y) - pp0(k)(i) / Fk(k)) * DY
            Next
            For g = 0 To Gh(k).Count - 1 : fo(Ix(Gy(k)(g))) += Gh(k)(g) : Next
            ' フリーアースサポート: タイ点回りのモーメントがつり合う最浅の下端
            Dim S0 As Double = 0, S1 As Double = 0, t As Integer = -1
            Dim iSea As Integer = Ix(KtLvl)
            For i = 0 To N - 1
                S0 += fo(i) : S1 += fo(i) * Yc(i)
                If YTop - (i + 1) * DY < KgnPs - 0.000001 Then Exit For
                If i >= iSea - 1 AndAlso TzTnb * S0 - S1 <= 0 Then
                    t = i : Exit For
                End If
            Next
            If t < 0 Then Return 11
            yToe(k) = YTop - (t + 1) * DY : Tm(k) = S0
            ' せん断力 0 点（負→正）の曲げモーメント最大
            Dim V0 As Double = 0, found As Boolean = False
            S0 = 0 : S1 = 0
            For i = 0 To t
                S0 += fo(i) : S1 += fo(i) * Yc(i)
                Dim yb As Double = YTop - (i + 1) * DY
                Dim V As Double = S0 - If(yb < TzTnb, Tm(k), 0), M As Double = S1 - yb * S0 - If(yb < TzTnb, Tm(k) * (TzTnb - yb), 0)
                If i > iT AndAlso i < t - 2 AndAlso V0 < 0 AndAlso V >= 0 AndAlso Abs(M) > Mmax(k) Then
                    Mmax(k) = Abs(M) : yM(k) = yb : found = True
                End If
                V0 = V
            Next
            If Not found Then Return 12
            Dim dr As Double = KtLvl - yToe(k)
            If Mrm > 0 Then dr = Ceiling(dr / Mrm - 0.000001) * Mrm
            yNs = Min(yNs, KtLvl - dr)
            Dbg.AppendLine(String.Format("前壁,{0},F={1:0.000},下端(必要)={2:0.000},根入れ長={3:0.000},タイ張力/m={4:0.00},Mmax={5:0.00},位置={6:0.000}",
                                         CaseName(k), Fk(k), yToe(k), KtLvl - yToe(k), Tm(k), Mmax(k), yM(k)))
        Next
        If Lnsw <> 0 Then yNs = Dlen

        ' ---- 矢板 ----
        Dim Sa(3) As Double
        Sa(0) = Sgm(0) : Sa(1) = Sgm(1) : Sa(2) = Sgm(1) : Sa(3) = Sgm(1)
        Dim pile As Cand = Pick(Piles(), Function(c) ks.TrueForAll(Function(k) Fct(5, k) * 1000 * Mmax(k) / c.Z <= Sa(k)))
        If pile Is Nothing Then
            Dim zr As Double = 0
            For Each k In ks : zr = Max(zr, Fct(5, k) * 1000 * Mmax(k) / Sa(k)) : Next
            pile = New Cand("Z≧" & Format(Ceiling(zr), "0") & "cm3/m", Ceiling(zr), 0)
        End If

        ' ---- タイ材・腹起し ----
        Dim vs As New List(Of Integer)(ks)
        If TCase <> 0 Then vs.Add(3)
        Dim a As Double = Tdist
        If TdistSw <> 0 And pile.W > 0 Then a = Tymsu * pile.W / 1000
        Dim Tt(3) As Double
        For Each k In vs
            Tt(k) = If(k = 3, Tm(0) * a + Kenin / Max(TzHn, 1), Max(Tm(k), 0) * a)
        Next
        Dim sy() As Double = {235, 275, 325, 390, 440, 540}
        Dim Ta As Func(Of Cand, Integer, Double) =
            Function(c, k)
                Dim e As Integer = If(k = 0, 0, 1)
                If TaiSw <> 0 Then Return c.Z / If(SwTr(e) = 0, 2.5, 1.67)
                If TirddSw >= 2 Then Return If(SgmT(e) > 0, SgmT(e), sy(TirddSw) * If(e = 0, 0.4, 0.6))
                Dim j As Integer = If(c.k > 40, 1, 0)
                Return If(SgsT(2 * e + j) > 0, SgsT(2 * e + j), (sy(TirddSw) - 20 * j) * If(e = 0, 0.4, 0.6))
            End Function
        Dim Tv As Func(Of Cand, Integer, Double) = Function(c, k) If(TaiSw = 0, 1000 * Tt(k) / c.Z, Tt(k))
        Dim tie As Cand = Pick(Ties(TaiSw), Function(c) vs.TrueForAll(Function(k) Fct(9, k) * Tv(c, k) <= Ta(c, k)))
        Dim grade() As String = {"SS400", "SS490", "HT490", "HT590", "HT690", "HT740"}
        If tie Is Nothing Then                          ' カタログ無し: 必要径・必要耐力
            Dim q As Double = 0
            For Each k In vs
                Dim u As New Cand("", 1, 0, 40)
                q = Max(q, Fct(9, k) * Tt(k) / If(TaiSw = 0, Ta(u, k) / 1000, Ta(u, k)))
            Next
            If TaiSw = 0 Then
                Dim d As Double = Ceiling(Sqrt(4 * q / PI))
                tie = New Cand("φ" & d, PI * d * d / 4, 0, d)
            Else
                tie = New Cand("Ty≧" & Format(Ceiling(q), "0") & "kN", Ceiling(q), 0)
            End If
        End If
        If TaiSw = 0 Then tie.nm &= " (" & grade(TirddSw) & ")"
        Dim Ha As Func(Of Integer, Double) = Function(k) If(SgmH(If(k = 0, 0, 1)) > 0, SgmH(If(k = 0, 0, 1)), If(k = 0, 140, 210))
        Dim Mw As Func(Of Integer, Double) = Function(k) Tt(k) * a / 10
        Dim wale As Cand = Pick(Wales(), Function(c) vs.TrueForAll(Function(k) Fct(11, k) * 1000 * Mw(k) / c.Z <= Ha(k)))
        If wale Is Nothing Then
            Dim zr As Double = 0
            For Each k In vs : zr = Max(zr, Fct(11, k) * 1000 * Mw(k) / Ha(k)) : Next
            wale = New Cand("Z≧" & Format(Ceiling(zr), "0") & "cm3", Ceiling(zr), 0)
        End If

        ' ---- 壁体滑動・中詰せん断・頭部変位（面: 設計海底面, 根入れ深度）----
        Dim lv() As Double = {KtLvl, yNs}
        Dim Hd(1, 2), Hr(1, 2), Ms(1, 2), Mr(1, 2) As Double
        For Each k In ks
            Dim kh As Double = If(k = 1, Snd, 0), s1() As Double = sv1(k)
            For r = 0 To 1
                Dim i0 As Integer = Ix(lv(r) + DY / 2), svp As Double = 0, hp As Double = 0, mr0 As Double = 0
                For i = 0 To i0
                    Dim y As Double = Yc(i), h As Double = y - lv(r)
                    Dim fd As Double = (pa2(k)(i) + Uw(WL(2, k), y) - Uw(WL(0, k), y)) * DY + kh * TnHba * (s1(i) - svp)
                    If s1(i) > 0 Then svp = s1(i)
                    Hd(r, k) += fd : Ms(r, k) += fd * h
                    hp += pp0(k)(i) * DY : Ms(r, k) -= pp0(k)(i) * DY * h
                    Dim j As Integer = Ds(1).Idx(y)
                    If j >= 0 Then
                        Dim fr As Double = Ds(1).phi(j) * PI / 180
                        mr0 += ((1 - Sin(fr)) * s1(i) * Tan(fr) + Ds(1).c0(j) + Ds(1).ck(j) * Max(0, Ds(1).ckjn - y)) * DY
                    End If
                Next
                For g = 0 To Gh(k).Count - 1
                    If Gy(k)(g) > lv(r) Then Hd(r, k) += Gh(k)(g) : Ms(r, k) += Gh(k)(g) * (Gy(k)(g) - lv(r))
                Next
                Dim jb As Integer = Max(0, Ds(1).Idx(lv(r) + DY / 2))
                Dim W As Double = TnHba * (svp - If(SwCnkd0 <> 0, Jkju(k, 1), 0))
                Hr(r, k) = W * Tan(Ds(1).phi(jb) * PI / 180) + Ds(1).c0(jb) * TnHba + hp
                Mr(r, k) = TnHba * mr0
            Next
        Next

        ' ---- 結果ファイル ----
        Dim o As New StringBuilder
        Dim ln As Action(Of String) = Sub(x) o.Append(x & vbCrLf)
        Dim f3 As Func(Of Double, String) = Function(x) Format(x, "0.000")
        Dim pf As Boolean = (SwKjn = 0)
        ln(SwKjn & "," & ks.Count & "," & vs.Count)
        For Each k In vs : ln(CStr(k)) : Next
        ln(pile.nm) : ln(Choose(TaiSw + 1, "タイロッド", "タイブル", "タイケーブル", "タイロープ")) : ln(tie.nm) : ln(wale.nm)
        ln(f3(KtLvl) & "," & f3(yNs) & "," & f3(KgnPs))
        ln("* 矢板応力") : ln("1,0,0,0")
        For Each k In ks
            Dim sg As Double = 1000 * Mmax(k) / pile.Z, rt As Double = Fct(5, k) * sg / Sa(k)
            ln("0," & Format(sg, "0.0") & "," & Format(Sa(k), "0.0") & "," & f3(rt) & "," & If(rt > 1, 1, 0))
        Next
        ln("* 矢板変位") : ln(If(CalCell <> 0, "1", "0"))
        If CalCell <> 0 Then
            Dim j0 As Integer = 0, D As Double = KtLvl - yNs
            Dim kh0 As Double = Ds(0).Kh(j0)
            Select Case Ds(0).ksw(j0)
                Case 2, 3, 4 : kh0 = 1500 * Ds(0).Nt(j0)
                Case 5 : kh0 = Max(KhAlpha, 1) * Ds(0).E0(j0) / 0.3
                Case 6 : kh0 = 3910 * Ds(0).Nt(j0) ^ 0.733
            End Select
            For Each k In ks
                If kh0 <= 0 Or D <= 0 Then
                    ln("1") : Continue For
                End If
                ' 根入れ部（前後 2 壁）をばね 2·Kh の剛体とし、海底面での H, M から u(z) = a + b·z を解く
                Dim A2 As Double = 2 * kh0, h0 As Double = Hd(0, k) / A2, m0 As Double = Ms(0, k) / A2, det As Double = D ^ 4 / 12
                Dim ca As Double = (h0 * D ^ 3 / 3 + m0 * D ^ 2 / 2) / det, cb As Double = (-m0 * D - h0 * D ^ 2 / 2) / det
                Dim dx As Double = ca - cb * (YtTnb - KtLvl)
                ln("0") : ln(f3(dx) & "," & f3(CellK(k)) & "," & If(dx > CellK(k), 1, 0))
            Next
        End If
        ln("* タイ材") : ln(If(TaiSw = 0, "0", "1"))
        For Each k In vs
            Dim sg As Double = Tv(tie, k), sta As Double = Ta(tie, k), rt As Double = Fct(9, k) * sg / sta
            ln(Format(sg, "0.0") & "," & Format(sta, "0.0") & "," & f3(rt) & "," & If(rt > 1, 1, 0))
        Next
        ln("* 腹起し")
        For Each k In vs
            Dim sg As Double = 1000 * Mw(k) / wale.Z, rt As Double = Fct(11, k) * sg / Ha(k)
            ln(Format(sg, "0.0") & "," & Format(Ha(k), "0.0") & "," & f3(rt) & "," & If(rt > 1, 1, 0))
        Next
        ln("* 中詰せん断") : ln("1")
        For r = 0 To 1
            Dim kg As Integer = ks(0), best As Double = -1
            For Each k In ks
                Dim q As Double = SF(13, NkdK(k), k, 1.2, 1.0) * Ms(r, k) / Mr(r, k)
                If q > best Then best = q : kg = k
            Next
            Dim fr As Double = SF(13, NkdK(kg), kg, 1.2, 1.0)
            Dim mn As Double = If(pf, best, fr * Ms(r, kg))
            ln(Format(Ms(r, kg), "0.0") & "," & Format(Mr(r, kg), "0.0") & "," & f3(mn) & "," & If(best > 1, 1, 0) & "," & r)
        Next
        ln("* 壁体滑動")
        For Each k In ks
            For r = 0 To 1
                Dim fr As Double = SF(15, BlckK(k), k, 1.2, 1.0), fs As Double = Hr(r, k) / Max(Hd(r, k), 0.000001)
                Dim ng As Integer = If(fs < fr, 1, 0)
                ln(Format(Hd(r, k), "0.0") & "," & f3(If(pf, fr / fs, fs)) & "," & f3(fr) & "," & ng & "," & r)
            Next
        Next
        File.WriteAllText("dym_rslt_data.csv", o.ToString, SJ)

        Dbg.AppendLine(String.Format("矢板,{0},Z={1},タイ間隔={2:0.000}m,タイ材,{3},腹起し,{4}", pile.nm, pile.Z, a, tie.nm, wale.nm))
        For Each k In vs
            Dbg.AppendLine(String.Format("タイ・腹起し,{0},T={1:0.0}kN,腹起しM={2:0.0}kN・m", CaseName(k), Tt(k), Mw(k)))
        Next
        For Each k In ks
            For r = 0 To 1
                Dbg.AppendLine(String.Format("壁体,{0},面={1:0.000},滑動力={2:0.0},抵抗力={3:0.0},転倒M={4:0.0},抵抗M={5:0.0}",
                                             CaseName(k), lv(r), Hd(r, k), Hr(r, k), Ms(r, k), Mr(r, k)))
            Next
        Next
        File.WriteAllText("dym_detail.csv", Dbg.ToString, SJ)
        Return 0
    End Function

    Function CaseName(k As Integer) As String
        Return Choose(k + 1, "常時", "地震時", "津波引波時", "船舶牽引時")
    End Function
End Module
