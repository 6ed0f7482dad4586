''' <summary>
''' 入力グリッド。GARDENIA_GRID と同じもの（AEC_ 名で使うフォーム用）。
''' </summary>
Public Class AEC_GRID
    Inherits GARDENIA_GRID
End Class
