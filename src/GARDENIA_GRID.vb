''' <summary>
''' 入力グリッド（DataGridView）。AEC_xxx は GARDENIA_xxx の別名で、同じ値を持つ。
''' </summary>
Public Class GARDENIA_GRID
    Inherits DataGridView

    ''' <summary>
    ''' Plain auto-properties that hold the grid settings; each AEC_ property below reads and writes
    ''' one of them, so setting either name changes the same value.
    ''' </summary>
    Public Property GARDENIA_RowCount As Integer
    Public Property GARDENIA_LineMenuFlag As Boolean
    Public Property GARDENIA_LineNoFlag As Boolean
    Public Property GARDENIA_EnterFlg As Boolean
    ''' <summary>
    ''' GARDENIA_Set_Image paints this colour behind checked image cells, but only when
    ''' GARDENIA_SelectCellColor_Flg is on.
    ''' </summary>
    Public Property GARDENIA_CellColorCheckOn As Color = Color.LightGreen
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
    ''' <summary>
    ''' Defaults to True so clicks toggle image cells until a form turns it off; OnCellClick checks
    ''' it first.
    ''' </summary>
    Public Property GARDENIA_Img_Click_Flg As Boolean = True
    Public Property GARDENIA_Img_Enb_Change As Short
    Public Property GARDENIA_Txt_Enb_Change As Short
    Public Property GARDENIA_LeaveEv_Flg As Short
    Public Property GARDENIA_KeyCmdDelFlg As Boolean
    Public Property GARDENIA_ReadOnly_Flg As Boolean

    ''' <summary>
    ''' This property has no storage of its own and forwards to GARDENIA_RowCount; every AEC_
    ''' property that follows repeats this pattern for its GARDENIA_ counterpart.
    ''' </summary>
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

    '画像列の絵（列ごと）：未チェック、チェック、使用不可
    Private mImgF() As Image
    ''' <summary>
    ''' Entries stay Nothing until Img_Val_True sets them, and GARDENIA_Set_Image assigns that value
    ''' to checked cells as it is.
    ''' </summary>
    Private mImgT() As Image
    Private mImgE() As Image

    ''' <summary>全列を nCol 個の文字列列で作り直す（行は作らない。再実行可）</summary>
    Public Sub Set_GridofRowCount_TxtAll(ByVal nCol As Integer)
        ' The grid is rebuilt from scratch on each call, so column settings made earlier, such as
        ' Set_KetaMoji formats in the Tag or combo columns, are lost.
        Columns.Clear()
        For i As Integer = 0 To nCol - 1
            Dim c As New DataGridViewTextBoxColumn
            c.SortMode = DataGridViewColumnSortMode.NotSortable
            Columns.Add(c)
        Next
    End Sub

    ''' <summary>全列を nCol 個の画像（チェック）列で作り直す。img は未チェックの絵</summary>
    Public Sub Set_GridofRowCount_ImgAll(ByVal nCol As Integer, ByVal img As Image)
        Columns.Clear()
        ' The three image arrays are sized to nCol and indexed by column number, so the Img_
        ' setters and GARDENIA_Set_Image only work for columns made here; nCol = 0 leaves them
        ' empty.
        ReDim mImgF(nCol - 1)
        ReDim mImgT(nCol - 1)
        ReDim mImgE(nCol - 1)
        For i As Integer = 0 To nCol - 1
            Dim c As New DataGridViewImageColumn
            c.SortMode = DataGridViewColumnSortMode.NotSortable
            c.Image = img
            Columns.Add(c)
            ' The unchecked and the disabled picture both start as img; the checked picture is
            ' left for Img_Val_True.
            mImgF(i) = img
            mImgE(i) = img
        Next
    End Sub
    ''' <summary>
    ''' col must be below the nCol of the last Set_GridofRowCount_ImgAll call, or the array index
    ''' throws; the new picture appears only after the cell is redrawn.
    ''' </summary>
    Public WriteOnly Property Img_Val_True(ByVal col As Integer) As Image
        Set(value As Image)
            mImgT(col) = value
        End Set
    End Property
    Public WriteOnly Property Img_Val_False(ByVal col As Integer) As Image
        Set(value As Image)
            mImgF(col) = value
        End Set
    End Property
    Public WriteOnly Property Img_Enb_False(ByVal col As Integer) As Image
        Set(value As Image)
            mImgE(col) = value
        End Set
    End Property

    ''' <summary>画像セル (row, col) のチェック状態。セルの Tag に持つので非表示の行・列でも残る</summary>
    Public Property ImgValue(ByVal row As Integer, ByVal col As Integer) As Boolean
        Get
            ' A cell whose Tag was never set reads as unchecked; a Tag set elsewhere must be
            ' convertible by CBool.
            Return Rows(row).Cells(col).Tag IsNot Nothing AndAlso CBool(Rows(row).Cells(col).Tag)
        End Get
        Set(value As Boolean)
            ' Only the Tag changes; call GARDENIA_Set_Image afterwards, as OnCellClick does, to
            ' update the picture.
            Rows(row).Cells(col).Tag = value
        End Set
    End Property

    ''' <summary>ImgValue に合わせてセルの絵（使用不可なら Img_Enb_False）と背景色を描き直す</summary>
    Public Sub GARDENIA_Set_Image(ByVal row As Integer, ByVal col As Integer)
        Dim cell As DataGridViewCell = Rows(row).Cells(col)
        Dim v As Boolean = ImgValue(row, col)
        ' ReadOnly takes priority over the check state, so a disabled cell keeps its value but
        ' shows the mImgE picture; the back colour below still follows the value.
        If cell.ReadOnly Then
            cell.Value = mImgE(col)
        ElseIf v Then
            cell.Value = mImgT(col)
        Else
            cell.Value = mImgF(col)
        End If
        If GARDENIA_SelectCellColor_Flg Then
            ' Color.Empty removes the cell's own colour so the grid default shows through; with
            ' the flag off the colour is never touched, so an earlier highlight stays.
            cell.Style.BackColor = If(v, GARDENIA_CellColorCheckOn, Color.Empty)
        End If
    End Sub

    '後から足された行の画像セルにも既定の絵を入れる
    Protected Overrides Sub OnRowsAdded(e As DataGridViewRowsAddedEventArgs)
        ' Runs before the base call so new rows already show their pictures when the form's
        ' RowsAdded handlers run; e.g. adding 3 rows at index 5 redraws rows 5 to 7 in every image
        ' column.
        For r As Integer = e.RowIndex To e.RowIndex + e.RowCount - 1
            For c As Integer = 0 To ColumnCount - 1
                If TypeOf Columns(c) Is DataGridViewImageColumn Then GARDENIA_Set_Image(r, c)
            Next
        Next
        MyBase.OnRowsAdded(e)
    End Sub

    'クリックで画像セルのチェックを反転
    Protected Overrides Sub OnCellClick(e As DataGridViewCellEventArgs)
        ' Header clicks (index -1), text and combo columns and ReadOnly cells are skipped; the
        ' toggle happens before the base call, so a CellClick handler on the form already sees the
        ' new ImgValue.
        If GARDENIA_Img_Click_Flg AndAlso e.RowIndex >= 0 AndAlso e.ColumnIndex >= 0 _
           AndAlso TypeOf Columns(e.ColumnIndex) Is DataGridViewImageColumn _
           AndAlso Not Rows(e.RowIndex).Cells(e.ColumnIndex).ReadOnly Then
            ImgValue(e.RowIndex, e.ColumnIndex) = Not ImgValue(e.RowIndex, e.ColumnIndex)
            GARDENIA_Set_Image(e.RowIndex, e.ColumnIndex)
        End If
        MyBase.OnCellClick(e)
    End Sub

    ''' <summary>列 col を同じ位置のコンボ列に置き換える。items は "a|b|c"（この順）</summary>
    Public Sub Set_GridofCol_ComboBox(ByVal col As Integer, ByVal items As String)
        ' The new column starts without the old column's header text, width, Tag or cell values;
        ' the items keep their order after splitting on |, and empty pieces are kept (e.g. "a||b"
        ' gives three items, one of them "").
        Dim c As New DataGridViewComboBoxColumn
        c.Items.AddRange(items.Split("|"c))
        Columns.RemoveAt(col)
        Columns.Insert(col, c)
    End Sub

    ''' <summary>列 col の数値書式。入力終了時に Format(Val(文字), fmt) に整える（空欄は空欄のまま）</summary>
    Public Sub Set_KetaMoji(ByVal col As Integer, ByVal fmt As String, ByVal flg As Boolean)
        ' fmt goes into the column Tag, where OnCellEndEdit looks for it; Set_GridofCol_ComboBox
        ' or a column rebuild on this column drops it.
        Columns(col).Tag = fmt
    End Sub

    '書式の整形は、フォームの CellEndEdit が読む前に行う
    Protected Overrides Sub OnCellEndEdit(e As DataGridViewCellEventArgs)
        ' Only columns whose Tag is a String are formatted; e.g. with fmt "0.00" the entry "3.456"
        ' becomes "3.46", "12abc" becomes "12.00", and "abc" becomes "0.00" because Val gives 0.
        If e.RowIndex >= 0 AndAlso e.ColumnIndex >= 0 AndAlso TypeOf Columns(e.ColumnIndex).Tag Is String Then
            Dim cell As DataGridViewCell = Rows(e.RowIndex).Cells(e.ColumnIndex)
            If Trim(CStr(cell.Value)) <> "" Then
                cell.Value = Format(Val(cell.Value), Columns(e.ColumnIndex).Tag)
            End If
        End If
        MyBase.OnCellEndEdit(e)
    End Sub

    Public Sub Set_CellTVal(ByVal row As Integer, ByVal col As Integer, ByVal text As String)
        ' The raw text is written without formatting, because Set_KetaMoji formats apply only when
        ' the user ends an edit.
        Rows(row).Cells(col).Value = text
    End Sub

    ''' <summary>コードでセルを書いた後の表示の整え（値・行数・列数は変えない）：画像セルの絵を描き直す</summary>
    Public Sub Set_GridofCellEditData()
        ' Every row is visited in every image column, so the cost grows with rows × columns; text
        ' cells are left as they are.
        For r As Integer = 0 To Rows.Count - 1
            For c As Integer = 0 To ColumnCount - 1
                If TypeOf Columns(c) Is DataGridViewImageColumn Then GARDENIA_Set_Image(r, c)
            Next
        Next
    End Sub
    Public Sub Set_GridofCellEditColor(ByVal a As Integer, ByVal b As Integer)
        Set_GridofCellEditData()
    End Sub

    ''' <summary>コンボセル (row, col) の一覧を items に差し替える（セルはそのまま）</summary>
    Public Sub Set_GridofCell_DisabledComboBox(ByVal col As Integer, ByVal row As Integer, ByVal items As BindingSource)
        ' DirectCast throws if the cell is not a combo cell; the cell keeps its current Value even
        ' when the new list lacks it, and OnDataError keeps that case from raising an error.
        Dim cb As DataGridViewComboBoxCell = DirectCast(Rows(row).Cells(col), DataGridViewComboBoxCell)
        cb.Items.Clear()
        For Each o As Object In items
            cb.Items.Add(o)
        Next
    End Sub

    ''' <summary>コンボセルの一覧選択の可否。不可（コンボレス）でも手入力は受ける。コンボでないセルは何もしない</summary>
    Public Sub Set_DisabledComboBoxEnabled(ByVal row As Integer, ByVal col As Integer, ByVal enabled As Boolean)
        Dim cb As DataGridViewComboBoxCell = TryCast(Rows(row).Cells(col), DataGridViewComboBoxCell)
        If cb IsNot Nothing Then
            ' DisplayStyle Nothing hides the drop-down button, and OnEditingControlShowing reads
            ' this same value to turn the editor into a free-text box.
            cb.DisplayStyle = If(enabled, DataGridViewComboBoxDisplayStyle.DropDownButton, DataGridViewComboBoxDisplayStyle.Nothing)
        End If
    End Sub

    'コンボレスのセルは文字入力の欄にする
    Protected Overrides Sub OnEditingControlShowing(e As DataGridViewEditingControlShowingEventArgs)
        Dim cb As DataGridViewComboBoxCell = TryCast(CurrentCell, DataGridViewComboBoxCell)
        If cb IsNot Nothing AndAlso cb.DisplayStyle = DataGridViewComboBoxDisplayStyle.Nothing Then
            Dim ctl As ComboBox = DirectCast(e.Control, ComboBox)
            ' DropDown lets the user type any text; the list is emptied so no choices appear, and
            ' the text starts from the cell's current value.
            ctl.DropDownStyle = ComboBoxStyle.DropDown
            ctl.Items.Clear()
            ctl.Text = CStr(cb.Value)
        End If
        MyBase.OnEditingControlShowing(e)
    End Sub

    Public Sub New()
        ' Hooked in the constructor so every instance, AEC_GRID included, gets the scroll
        ' correction.
        AddHandler HorizontalScrollBar.ValueChanged, AddressOf HorizontalScrollBar_ValueChanged
    End Sub

    '表示列がグリッドの幅に収まる間は横にスクロールしない（非表示列より右のセルに移ると、Mono は Scroll を起こさずに横のスクロールバーを進める）
    Private Sub HorizontalScrollBar_ValueChanged(sender As Object, e As EventArgs)
        ' Returns at once at 0, so when the line below resets the value the handler runs one more
        ' time and stops here.
        If HorizontalScrollBar.Value = 0 Then Return
        ' Needed width = row headers + visible columns + vertical scroll bar; e.g. headers 40,
        ' columns 100 and 150 and a 17-pixel bar give 307, so a client area 320 wide snaps the bar
        ' back to 0.
        Dim w As Integer = If(RowHeadersVisible, RowHeadersWidth, 0)
        For Each c As DataGridViewColumn In Columns
            If c.Visible Then w += c.Width
        Next
        If VerticalScrollBar.Visible Then w += VerticalScrollBar.Width
        If w <= ClientSize.Width Then HorizontalScrollBar.Value = 0
    End Sub

    '一覧にない値や空欄もそのまま受ける（エラー表示・例外にしない）
    Protected Overrides Sub OnDataError(displayErrorDialogIfNoHandler As Boolean, e As DataGridViewDataErrorEventArgs)
        ' ThrowException False together with displayErrorDialogIfNoHandler False means neither an
        ' exception nor the default error dialog appears; DataError handlers on the form still
        ' run.
        e.ThrowException = False
        MyBase.OnDataError(False, e)
    End Sub

End Class
