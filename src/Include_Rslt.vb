''' <summary>
''' Declares the result record Rslt_Datda, its shared instance Rst and the flag Dlg_RT_Flg, which
''' starts at 0. The fields form groups whose arrays share a size. No array exists until Init runs,
''' so it must be called before any indexing.
''' </summary>
Module Include_Rslt
    Structure Rslt_Datda
        Public sw_kjn As Integer
        Public wcnt, vcnt As Integer
        Public ktj() As Integer
        Public yt_name As String
        Public tzsname As String
        Public tz_name As String
        Public hk_name As String
        Public kt_lvl As Double
        Public nsmrm As Double
        Public kgn_ps As Double

        Public Cal_sw() As Integer

        Public yflg(,) As Integer
        Public ysgm(,) As Double
        Public ysga(,) As Double
        Public moSR(,) As Double
        Public ohnt(,) As Integer

        Public cl_sw As Integer
        Public hFlg() As Integer
        Public dltx() As Double
        Public Kdtx() As Double
        Public chnt() As Integer

        Public tz_sw As Integer
        Public tsgm() As Double
        Public tsga() As Double
        Public mtSR() As Double
        Public thnt() As Integer

        Public hsgm() As Double
        Public hsga() As Double
        Public mhSR() As Double
        Public hhnt() As Integer

        Public n_Ms() As Double
        Public n_Mr() As Double
        Public mnSR() As Double
        Public nhnt() As Integer
        Public nflg() As Integer
        ' 拡張 付加機能(F1)

        Public sg_H(,) As Double
        Public mkSR(,) As Double
        Public F(,) As Double
        Public khnt(,) As Integer
        Public kflg(,) As Integer
        Public nksw As Integer

        ''' <summary>
        ''' Each bound gets one extra slot: Cal_sw has m+1 entries, the yflg group (m+1) by (n+1),
        ''' the hFlg group n+1, ktj and the tsgm and hsgm groups p+1; e.g. Init(2, 3, 4) makes yflg
        ''' 3 by 4. A repeat call discards array contents but keeps scalars.
        ''' </summary>
        Public Sub Init(ByVal m As Integer, ByVal n As Integer, ByVal p As Integer)

            ReDim Cal_sw(m)
            ReDim ktj(p)
            ReDim yflg(m, n) : ReDim ysgm(m, n) : ReDim ysga(m, n) : ReDim moSR(m, n) : ReDim ohnt(m, n)
            ReDim hFlg(n) : ReDim dltx(n) : ReDim Kdtx(n) : ReDim chnt(n)
            ReDim tsgm(p) : ReDim tsga(p) : ReDim mtSR(p) : ReDim thnt(p)
            ReDim hsgm(p) : ReDim hsga(p) : ReDim mhSR(p) : ReDim hhnt(p)
            ' These two groups have a fixed first size of 2, whatever m and p are.
            ReDim n_Ms(1) : ReDim n_Mr(1) : ReDim mnSR(1) : ReDim nhnt(1) : ReDim nflg(1)
            ReDim sg_H(1, n) : ReDim mkSR(1, n) : ReDim F(1, n) : ReDim khnt(1, n) : ReDim kflg(1, n)
        End Sub
    End Structure

    Public Rst As Rslt_Datda
    Public Dlg_RT_Flg As Integer = 0

End Module
