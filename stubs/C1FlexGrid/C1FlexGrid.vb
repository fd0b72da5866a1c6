' Stand-in for the commercial C1FlexGrid control, which no package registry serves: a
' DataGridView with only the members that frmMain and its designer use.

Public Enum HighLightEnum
    ''' <summary>
    ''' Only Never is declared here, while C1FlexGrid's HighLightEnum also has Always and WithFocus.
    ''' </summary>
    Never
End Enum

Public Class RowColEventArgs
    Inherits EventArgs

    Public ReadOnly Property Row As Integer
    Public ReadOnly Property Col As Integer

    Public Sub New(ByVal row As Integer, ByVal col As Integer)
        Me.Row = row
        Me.Col = col
    End Sub
End Class

Public Class C1FlexGrid
    Inherits DataGridView

    Private _columnInfo As String
    Private _highLight As HighLightEnum

    Public Event AfterEdit As EventHandler(Of RowColEventArgs)

    ''' <summary>
    ''' The text is only stored and never applied, whereas C1FlexGrid builds its cell styles from
    ''' it.
    ''' </summary>
    Public Property StyleInfo As String

    Public Shadows ReadOnly Property Rows As RowCollection

    Public Sub New()
        Rows = New RowCollection(Me)
        AllowUserToAddRows = False
        AllowUserToDeleteRows = False
    End Sub

    ''' <summary>
    ''' Column count, fixed columns, then for each column "index{Key:Value;...}", where Style holds
    ''' a quoted list of its own with the format, data type and alignment.
    ''' </summary>
    Public Property ColumnInfo As String
        Get
            Return _columnInfo
        End Get
        Set(ByVal value As String)
            _columnInfo = value
            Dim head As String() = value.Split(","c)
            ColumnCount = CInt(head(0))
            For Each column As DataGridViewColumn In Columns
                ' Every column gets the UInt32 number cell, whatever DataType its info names,
                ' whereas C1FlexGrid edits each cell by its column's data type.
                column.CellTemplate = New NumberCell()
            Next
            RowHeadersVisible = CInt(head(1)) > 0
            ' Only Width, Format, DataType and the GeneralCenter alignment take effect here, and
            ' other keys and alignments are skipped, whereas C1FlexGrid restores every setting the
            ' string holds.
            For Each column As Match In Regex.Matches(value, "(\d+)\{([^}]*)\}")
                applyColumnInfo(Columns(CInt(column.Groups(1).Value)), column.Groups(2).Value)
            Next
        End Set
    End Property

    Private Sub applyColumnInfo(ByVal column As DataGridViewColumn, ByVal info As String)
        For Each pair As Match In Regex.Matches(info, "(\w+):(""(?:[^""]|"""")*""|[^;]*);")
            Dim item As String = pair.Groups(2).Value
            If item.StartsWith("""") Then item = item.Substring(1, item.Length - 2).Replace("""""", """")
            Select Case pair.Groups(1).Value
                Case "Width"
                    column.Width = CInt(item)
                Case "Style"
                    applyColumnInfo(column, item)
                Case "Format"
                    column.DefaultCellStyle.Format = item
                Case "DataType"
                    column.ValueType = Type.GetType(item)
                Case "TextAlign"
                    If item = "GeneralCenter" Then column.DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
            End Select
        Next
    End Sub

    Public Property HighLight As HighLightEnum
        Get
            Return _highLight
        End Get
        Set(ByVal value As HighLightEnum)
            _highLight = value
            If value = HighLightEnum.Never Then
                DefaultCellStyle.SelectionBackColor = DefaultCellStyle.BackColor
                DefaultCellStyle.SelectionForeColor = DefaultCellStyle.ForeColor
            End If
        End Set
    End Property

    ''' <summary>
    ''' The cell's value, rows counted from the top with the fixed rows; an empty cell is Nothing.
    ''' </summary>
    Default Public Shadows Property Item(ByVal row As Integer, ByVal col As Integer) As Object
        Get
            Return MyBase.Rows(row - Rows.Fixed).Cells(col).Value
        End Get
        Set(ByVal value As Object)
            MyBase.Rows(row - Rows.Fixed).Cells(col).Value = value
        End Set
    End Property

    Protected Overrides Sub OnCellEndEdit(ByVal e As DataGridViewCellEventArgs)
        MyBase.OnCellEndEdit(e)
        RaiseEvent AfterEdit(Me, New RowColEventArgs(e.RowIndex + Rows.Fixed, e.ColumnIndex))
    End Sub

    ' Typed text becomes a UInt32; text that is not a whole number in its range is refused and
    ' the cell keeps its value.
    Private Class NumberCell
        Inherits DataGridViewTextBoxCell

        Public Overrides Function ParseFormattedValue(ByVal formattedValue As Object, ByVal cellStyle As DataGridViewCellStyle, ByVal formattedValueTypeConverter As ComponentModel.TypeConverter, ByVal valueTypeConverter As ComponentModel.TypeConverter) As Object
            Dim text As String = CStr(formattedValue)
            Dim number As UInteger
            If String.IsNullOrWhiteSpace(text) Then Return Nothing
            If UInteger.TryParse(text, NumberStyles.Currency, CultureInfo.CurrentCulture, number) Then Return number
            Return Value
        End Function
    End Class

    Public Class RowCollection
        Private ReadOnly _grid As C1FlexGrid
        Private _count As Integer
        Private _fixed As Integer
        Private _defaultSize As Integer

        Friend Sub New(ByVal grid As C1FlexGrid)
            _grid = grid
        End Sub

        ''' <summary>All rows, the fixed ones included.</summary>
        Public Property Count As Integer
            Get
                Return _count
            End Get
            Set(ByVal value As Integer)
                _count = value
                layoutRows()
            End Set
        End Property

        ''' <summary>Header rows at the top: none hides the column headers.</summary>
        Public Property Fixed As Integer
            Get
                Return _fixed
            End Get
            Set(ByVal value As Integer)
                _fixed = value
                layoutRows()
            End Set
        End Property

        Public Property DefaultSize As Integer
            Get
                Return _defaultSize
            End Get
            Set(ByVal value As Integer)
                _defaultSize = value
                layoutRows()
            End Set
        End Property

        Private Sub layoutRows()
            _grid.ColumnHeadersVisible = _fixed > 0
            _grid.RowCount = Math.Max(_count - _fixed, 0)
            If _defaultSize <= 0 Then Return
            _grid.RowTemplate.Height = _defaultSize
            For Each row As DataGridViewRow In CType(_grid, DataGridView).Rows
                row.Height = _defaultSize
            Next
        End Sub
    End Class

End Class
