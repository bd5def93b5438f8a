' Stand-in for the FlexGrid grid (C1.Win.C1FlexGrid) on WinForms' DataGridView. Row 0 is the
' fixed header row, so grid row r is the DataGridView's row r - 1. AllowDragging, ExtendLastCol,
' HighLight, StyleInfo and Rows.DefaultSize only hold what is set.
Namespace C1.Win.C1FlexGrid

    Public Class C1FlexGrid
        Inherits DataGridView

        Public Property AllowDragging As AllowDraggingEnum
        Public Property ExtendLastCol As Boolean
        Public Property HighLight As HighLightEnum
        Public Property StyleInfo As String
        Public ReadOnly Property Styles As New CellStyleCollection
        Public Shadows ReadOnly Property Rows As RowCollection

        Public Sub New()
            AllowUserToAddRows = False
            Rows = New RowCollection(Me)
        End Sub

        ' The columns as "caption,width" items joined by "|"; a third part "Boolean" makes the
        ' column a tick box.
        Public WriteOnly Property ColumnInfo As String
            Set(ByVal value As String)
                Columns.Clear()
                For Each Info As String In value.Split("|"c)
                    Dim Part() As String = Info.Split(","c)
                    Dim Column As DataGridViewColumn
                    If Part.Length > 2 AndAlso Part(2) = "Boolean" Then
                        Column = New DataGridViewCheckBoxColumn() With {.ReadOnly = True}
                    Else
                        Column = New DataGridViewTextBoxColumn()
                    End If
                    Column.HeaderText = Part(0)
                    Column.Width = CInt(Part(1))
                    Column.SortMode = DataGridViewColumnSortMode.NotSortable
                    Columns.Add(Column)
                Next
            End Set
        End Property

        Default Public Shadows Property Item(ByVal Row As Integer, ByVal Col As Integer) As Object
            Get
                ' Row 0 maps to DataGridView row -1 and throws here. In C1FlexGrid, row 0 is the
                ' fixed row, and its cells, such as the column captions, can be read and set
                ' through this indexer.
                Return MyBase.Rows(Row - 1).Cells(Col).Value
            End Get
            Set(ByVal value As Object)
                MyBase.Rows(Row - 1).Cells(Col).Value = value
            End Set
        End Property

        Public Function GetCellRange(ByVal Row1 As Integer, ByVal Col1 As Integer, ByVal Row2 As Integer, ByVal Col2 As Integer) As CellRange
            Return New CellRange(Me, Row1, Col1, Row2, Col2)
        End Function

        ' A click on a tick box turns it on or off.
        Protected Overrides Sub OnCellClick(ByVal e As DataGridViewCellEventArgs)
            MyBase.OnCellClick(e)
            If e.RowIndex >= 0 AndAlso e.ColumnIndex >= 0 AndAlso TypeOf Columns(e.ColumnIndex) Is DataGridViewCheckBoxColumn Then
                Me(e.RowIndex + 1, e.ColumnIndex) = Not CBool(Me(e.RowIndex + 1, e.ColumnIndex))
            End If
        End Sub
    End Class

    Public Class RowCollection
        Private ReadOnly Grid As DataGridView

        Public Property DefaultSize As Integer

        Friend Sub New(ByVal Grid As DataGridView)
            Me.Grid = Grid
        End Sub

        ' Counts the header row too.
        Public Property Count As Integer
            Get
                Return Grid.Rows.Count + 1
            End Get
            Set(ByVal value As Integer)
                Grid.RowCount = value - 1
            End Set
        End Property

        Public Sub Add()
            Grid.Rows.Add()
        End Sub

        Default Public ReadOnly Property Item(ByVal Index As Integer) As Row
            Get
                Return New Row(Grid.Rows(Index - 1))
            End Get
        End Property
    End Class

    Public Class Row
        Private ReadOnly GridRow As DataGridViewRow

        Friend Sub New(ByVal GridRow As DataGridViewRow)
            Me.GridRow = GridRow
        End Sub

        ' The row takes the style's text colour.
        Public WriteOnly Property Style As CellStyle
            Set(ByVal value As CellStyle)
                ' Only ForeColor is copied, and only at the moment of assignment. In C1FlexGrid
                ' the row keeps the style itself, so the style's other settings and any later
                ' changes to it show on the row too.
                GridRow.DefaultCellStyle.ForeColor = value.ForeColor
            End Set
        End Property
    End Class

    Public Class CellStyle
        Public Property ForeColor As Color
    End Class

    Public Class CellStyleCollection
        Private ReadOnly Named As New Dictionary(Of String, CellStyle)

        Public Function Add(ByVal Name As String) As CellStyle
            Named(Name) = New CellStyle
            Return Named(Name)
        End Function

        Default Public ReadOnly Property Item(ByVal Name As String) As CellStyle
            Get
                Return Named(Name)
            End Get
        End Property
    End Class

    Public Class CellRange
        Private ReadOnly Grid As C1FlexGrid
        Private ReadOnly Row1, Col1, Row2, Col2 As Integer

        Friend Sub New(ByVal Grid As C1FlexGrid, ByVal Row1 As Integer, ByVal Col1 As Integer, ByVal Row2 As Integer, ByVal Col2 As Integer)
            Me.Grid = Grid
            Me.Row1 = Row1
            Me.Col1 = Col1
            Me.Row2 = Row2
            Me.Col2 = Col2
        End Sub

        ' Sets every cell of the range.
        Public WriteOnly Property Data As Object
            Set(ByVal value As Object)
                For Row As Integer = Row1 To Row2
                    For Col As Integer = Col1 To Col2
                        Grid(Row, Col) = value
                    Next
                Next
            End Set
        End Property
    End Class

    Public Enum AllowDraggingEnum
        None
    End Enum

    Public Enum HighLightEnum
        Never
    End Enum

End Namespace
