''' <summary>
''' 入力グリッド（DataGridView）。AEC_xxx は GARDENIA_xxx の別名で、同じ値を持つ。
''' </summary>
Public Class GARDENIA_GRID
    Inherits DataGridView

    Public Property GARDENIA_RowCount As Integer
    Public Property GARDENIA_LineMenuFlag As Boolean
    Public Property GARDENIA_LineNoFlag As Boolean
    Public Property GARDENIA_EnterFlg As Boolean
    Public Property GARDENIA_CellColorCheckOn As Color
    Public Property GARDENIA_SelectCellColor_Flg As Boolean
    Public Property GARDENIA_Gyo_CFlg As Boolean
    Public Property GARDENIA_Cell_Col_Flg As Boolean
    Public Property GARDENIA_Cell_EditFlg As Boolean
    Public Property GARDENIA_Cell_MAX_Value As Double
    Public Property GARDENIA_Cell_MIN_Value As Double
    Public Property GARDENIA_CellBackColorNotEdit As Color
    Public Property GARDENIA_CellForeColorNotEdit As Color
    Public Property GARDENIA_CellPst_ReadOnlyFlg As Boolean
    Public Property GARDENIA_GridName As String
    Public Property GARDENIA_Gyo_Nmax As Integer
    Public Property GARDENIA_HelpMsgCtl As Object
    Public Property GARDENIA_HelpMsgFlag As Boolean
    Public Property GARDENIA_Img_Click_Flg As Boolean
    Public Property GARDENIA_Img_Enb_Change As Short
    Public Property GARDENIA_Txt_Enb_Change As Short
    Public Property GARDENIA_LeaveEv_Flg As Short
    Public Property GARDENIA_KeyCmdDelFlg As Boolean
    Public Property GARDENIA_ReadOnly_Flg As Boolean

    Public Property AEC_RowCount As Integer
        Get
            Return GARDENIA_RowCount
        End Get
        Set(value As Integer)
            GARDENIA_RowCount = value
        End Set
    End Property
    Public Property AEC_LineMenuFlag As Boolean
        Get
            Return GARDENIA_LineMenuFlag
        End Get
        Set(value As Boolean)
            GARDENIA_LineMenuFlag = value
        End Set
    End Property
    Public Property AEC_LineNoFlag As Boolean
        Get
            Return GARDENIA_LineNoFlag
        End Get
        Set(value As Boolean)
            GARDENIA_LineNoFlag = value
        End Set
    End Property
    Public Property AEC_EnterFlg As Boolean
        Get
            Return GARDENIA_EnterFlg
        End Get
        Set(value As Boolean)
            GARDENIA_EnterFlg = value
        End Set
    End Property
    Public Property AEC_CellColorCheckOn As Color
        Get
            Return GARDENIA_CellColorCheckOn
        End Get
        Set(value As Color)
            GARDENIA_CellColorCheckOn = value
        End Set
    End Property
    Public Property AEC_SelectCellColor_Flg As Boolean
        Get
            Return GARDENIA_SelectCellColor_Flg
        End Get
        Set(value As Boolean)
            GARDENIA_SelectCellColor_Flg = value
        End Set
    End Property
    Public Property AEC_Gyo_CFlg As Boolean
        Get
            Return GARDENIA_Gyo_CFlg
        End Get
        Set(value As Boolean)
            GARDENIA_Gyo_CFlg = value
        End Set
    End Property
    Public Property AEC_Cell_Col_Flg As Boolean
        Get
            Return GARDENIA_Cell_Col_Flg
        End Get
        Set(value As Boolean)
            GARDENIA_Cell_Col_Flg = value
        End Set
    End Property
    Public Property AEC_Cell_EditFlg As Boolean
        Get
            Return GARDENIA_Cell_EditFlg
        End Get
        Set(value As Boolean)
            GARDENIA_Cell_EditFlg = value
        End Set
    End Property
    Public Property AEC_Cell_MAX_Value As Double
        Get
            Return GARDENIA_Cell_MAX_Value
        End Get
        Set(value As Double)
            GARDENIA_Cell_MAX_Value = value
        End Set
    End Property
    Public Property AEC_Cell_MIN_Value As Double
        Get
            Return GARDENIA_Cell_MIN_Value
        End Get
        Set(value As Double)
            GARDENIA_Cell_MIN_Value = value
        End Set
    End Property
    Public Property AEC_CellBackColorNotEdit As Color
        Get
            Return GARDENIA_CellBackColorNotEdit
        End Get
        Set(value As Color)
            GARDENIA_CellBackColorNotEdit = value
        End Set
    End Property
    Public Property AEC_CellForeColorNotEdit As Color
        Get
            Return GARDENIA_CellForeColorNotEdit
        End Get
        Set(value As Color)
            GARDENIA_CellForeColorNotEdit = value
        End Set
    End Property
    Public Property AEC_CellPst_ReadOnlyFlg As Boolean
        Get
            Return GARDENIA_CellPst_ReadOnlyFlg
        End Get
        Set(value As Boolean)
            GARDENIA_CellPst_ReadOnlyFlg = value
        End Set
    End Property
    Public Property AEC_GridName As String
        Get
            Return GARDENIA_GridName
        End Get
        Set(value As String)
            GARDENIA_GridName = value
        End Set
    End Property
    Public Property AEC_Gyo_Nmax As Integer
        Get
            Return GARDENIA_Gyo_Nmax
        End Get
        Set(value As Integer)
            GARDENIA_Gyo_Nmax = value
        End Set
    End Property
    Public Property AEC_HelpMsgCtl As Object
        Get
            Return GARDENIA_HelpMsgCtl
        End Get
        Set(value As Object)
            GARDENIA_HelpMsgCtl = value
        End Set
    End Property
    Public Property AEC_HelpMsgFlag As Boolean
        Get
            Return GARDENIA_HelpMsgFlag
        End Get
        Set(value As Boolean)
            GARDENIA_HelpMsgFlag = value
        End Set
    End Property
    Public Property AEC_Img_Click_Flg As Boolean
        Get
            Return GARDENIA_Img_Click_Flg
        End Get
        Set(value As Boolean)
            GARDENIA_Img_Click_Flg = value
        End Set
    End Property
    Public Property AEC_Img_Enb_Change As Short
        Get
            Return GARDENIA_Img_Enb_Change
        End Get
        Set(value As Short)
            GARDENIA_Img_Enb_Change = value
        End Set
    End Property
    Public Property AEC_Txt_Enb_Change As Short
        Get
            Return GARDENIA_Txt_Enb_Change
        End Get
        Set(value As Short)
            GARDENIA_Txt_Enb_Change = value
        End Set
    End Property
    Public Property AEC_LeaveEv_Flg As Short
        Get
            Return GARDENIA_LeaveEv_Flg
        End Get
        Set(value As Short)
            GARDENIA_LeaveEv_Flg = value
        End Set
    End Property
    Public Property AEC_KeyCmdDelFlg As Boolean
        Get
            Return GARDENIA_KeyCmdDelFlg
        End Get
        Set(value As Boolean)
            GARDENIA_KeyCmdDelFlg = value
        End Set
    End Property
    Public Property AEC_ReadOnly_Flg As Boolean
        Get
            Return GARDENIA_ReadOnly_Flg
        End Get
        Set(value As Boolean)
            GARDENIA_ReadOnly_Flg = value
        End Set
    End Property

    Public Sub Set_GridofRowCount_TxtAll(ByVal nCol As Integer)
    End Sub
    Public Sub Set_GridofRowCount_ImgAll(ByVal nCol As Integer, ByVal img As Image)
    End Sub
    Public WriteOnly Property Img_Val_True(ByVal col As Integer) As Image
        Set(value As Image)
        End Set
    End Property
    Public WriteOnly Property Img_Val_False(ByVal col As Integer) As Image
        Set(value As Image)
        End Set
    End Property
    Public WriteOnly Property Img_Enb_False(ByVal col As Integer) As Image
        Set(value As Image)
        End Set
    End Property
    Public Property ImgValue(ByVal row As Integer, ByVal col As Integer) As Boolean
        Get
            Return False
        End Get
        Set(value As Boolean)
        End Set
    End Property
    Public Sub GARDENIA_Set_Image(ByVal row As Integer, ByVal col As Integer)
    End Sub
    Public Sub Set_GridofCol_ComboBox(ByVal col As Integer, ByVal items As String)
    End Sub
    Public Sub Set_KetaMoji(ByVal col As Integer, ByVal fmt As String, ByVal flg As Boolean)
    End Sub
    Public Sub Set_CellTVal(ByVal row As Integer, ByVal col As Integer, ByVal text As String)
    End Sub
    Public Sub Set_GridofCellEditData()
    End Sub
    Public Sub Set_GridofCellEditColor(ByVal a As Integer, ByVal b As Integer)
    End Sub
    Public Sub Set_GridofCell_DisabledComboBox(ByVal col As Integer, ByVal row As Integer, ByVal items As BindingSource)
    End Sub
    Public Sub Set_DisabledComboBoxEnabled(ByVal row As Integer, ByVal col As Integer, ByVal enabled As Boolean)
    End Sub

End Class
