''' <summary>
''' 計算用ツール
''' </summary>
Public Module CalTool

    '==========================================================
    ' 線分 (x1,y1)-(x2,y2) と線分 (x3,y3)-(x4,y4) の交点
    '   交わる場合は 1 を返し、交点を cx, cy に入れる。交わらない場合は 0
    '==========================================================
    Public Function funCal_ktn(ByVal x1 As Double, ByVal y1 As Double, ByVal x2 As Double, ByVal y2 As Double,
                               ByVal x3 As Double, ByVal y3 As Double, ByVal x4 As Double, ByVal y4 As Double,
                               ByRef cx As Double, ByRef cy As Double) As Integer
        ' d is the cross product of the two direction vectors, so zero means the segments are
        ' parallel or collinear; such pairs report 0 even when they overlap.
        Dim d As Double = (x2 - x1) * (y4 - y3) - (y2 - y1) * (x4 - x3)
        If d = 0 Then Return 0
        ' t and u give where the crossing lies along the first and second segment (0 at the start,
        ' 1 at the end); e.g. (0,0)-(2,2) with (0,2)-(2,0) gives d = -8, t = u = 0.5, so the
        ' crossing is (1,1).
        Dim t As Double = ((x3 - x1) * (y4 - y3) - (y3 - y1) * (x4 - x3)) / d
        Dim u As Double = ((x3 - x1) * (y2 - y1) - (y3 - y1) * (x2 - x1)) / d
        ' The bounds are inclusive, so touching at an endpoint counts as crossing; cx and cy are
        ' left unchanged whenever 0 is returned.
        If t < 0 Or t > 1 Or u < 0 Or u > 1 Then Return 0
        cx = x1 + t * (x2 - x1)
        cy = y1 + t * (y2 - y1)
        Return 1
    End Function

    '==========================================================
    ' 残留水位
    '   Kbn = 1 : 2/3・(H.W.L.－L.W.L.)＋L.W.L.
    '   Kbn = 2 : 1.0・(H.W.L.－L.W.L.)＋L.W.L.
    '==========================================================
    Public Function Cal_RWL(ByVal HWL As Double, ByVal LWL As Double, ByVal Kbn As Integer) As Double
        ' Any Kbn other than 1 takes the full-range branch; e.g. HWL 2.0 and LWL 0.5 give 1.5 for
        ' Kbn 1 and 2.0 otherwise.
        If Kbn = 1 Then
            Return 2.0 / 3.0 * (HWL - LWL) + LWL
        End If
        Return 1.0 * (HWL - LWL) + LWL
    End Function

End Module
