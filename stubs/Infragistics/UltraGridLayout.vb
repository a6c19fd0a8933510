' Stand-in for the commercial Infragistics UltraWinGrid object model: the layout (bands, columns,
' headers, designer-only settings), rows, cells, event arguments and enums the forms use.
' The grid control itself is in UltraGrid.vb.
Imports System.ComponentModel

Namespace Infragistics.Win.UltraWinGrid

    Public Enum Activation
        AllowEdit = 0
        NoEdit
    End Enum

    Public Enum CellClickAction
        [Default] = 0
        EditAndSelectText
    End Enum

    Public Enum HeaderClickAction
        [Default] = 0
        SortMulti
    End Enum

    Public Enum ScrollBounds
        ScrollToLastItem = 0
        ScrollToFill
    End Enum

    Public Enum ScrollStyle
        [Default] = 0
        Immediate
    End Enum

    Public Class InitializeLayoutEventArgs
        Inherits EventArgs
        Public Sub New(layout As UltraGridLayout)
            Me.Layout = layout
        End Sub
        Public ReadOnly Property Layout As UltraGridLayout
    End Class

    Public Class DoubleClickCellEventArgs
        Inherits EventArgs
        Public Sub New(cell As UltraGridCell)
            Me.Cell = cell
        End Sub
        Public ReadOnly Property Cell As UltraGridCell
    End Class

    ''' <summary>Cancel keeps the cell in edit mode.</summary>
    Public Class BeforeExitEditModeEventArgs
        Inherits CancelEventArgs
    End Class

    ''' <summary>A grid's DisplayLayout. Only Bands is live; the rest are designer settings.</summary>
    Public Class UltraGridLayout
        Private ReadOnly _bands As New BandsCollection()

        Friend Sub New()
            _bands.SetBand(New UltraGridBand())
        End Sub

        Public ReadOnly Property Bands As BandsCollection
            Get
                Return _bands
            End Get
        End Property

        Public Property Appearance As Appearance = New Appearance()
        Public Property BorderStyle As UIElementBorderStyle
        Public Property CaptionVisible As DefaultableBoolean
        Public ReadOnly Property GroupByBox As New GroupByBox()
        Public Property MaxColScrollRegions As Integer
        Public Property MaxRowScrollRegions As Integer
        Public ReadOnly Property Override As New UltraGridOverride()
        Public Property ScrollBounds As ScrollBounds
        Public Property ScrollStyle As ScrollStyle
    End Class

    ''' <summary>Designer settings only (the grid has no group-by box).</summary>
    Public Class GroupByBox
        Public Property Appearance As Appearance = New Appearance()
        Public Property BandLabelAppearance As Appearance = New Appearance()
        Public Property BorderStyle As UIElementBorderStyle
        Public Property PromptAppearance As Appearance = New Appearance()
    End Class

    ''' <summary>Designer settings only.</summary>
    Public Class UltraGridOverride
        Public Property ActiveCellAppearance As Appearance = New Appearance()
        Public Property ActiveRowAppearance As Appearance = New Appearance()
        Public Property BorderStyleCell As UIElementBorderStyle
        Public Property BorderStyleRow As UIElementBorderStyle
        Public Property CardAreaAppearance As Appearance = New Appearance()
        Public Property CellAppearance As Appearance = New Appearance()
        Public Property CellClickAction As CellClickAction
        Public Property CellPadding As Integer
        Public Property GroupByRowAppearance As Appearance = New Appearance()
        Public Property HeaderAppearance As Appearance = New Appearance()
        Public Property HeaderClickAction As HeaderClickAction
        Public Property HeaderStyle As HeaderStyle
        Public Property RowAppearance As Appearance = New Appearance()
        Public Property RowSelectors As DefaultableBoolean
        Public Property TemplateAddRowAppearance As Appearance = New Appearance()
    End Class

    Public Class BandsCollection
        Private _band As UltraGridBand

        Friend Sub SetBand(band As UltraGridBand)
            _band = band
        End Sub

        ''' <summary>The grid has one band: index 0.</summary>
        Default Public ReadOnly Property Item(index As Integer) As UltraGridBand
            Get
                ' Any index, including a negative one or one past the end, returns the grid's
                ' single band in this stub, whereas the Infragistics BandsCollection throws for an
                ' index that has no band.
                Return _band
            End Get
        End Property
    End Class

    Public Class UltraGridBand
        Public ReadOnly Property Columns As New ColumnsCollection()
    End Class

    Public Class ColumnsCollection
        Inherits System.Collections.ObjectModel.Collection(Of UltraGridColumn)
    End Class

    Public Class UltraGridColumn
        Private ReadOnly _grid As UltraGrid
        Friend ReadOnly ViewColumn As DataGridViewColumn
        Private _cellAppearance As Appearance

        Friend Sub New(grid As UltraGrid, key As String, index As Integer, viewColumn As DataGridViewColumn)
            _grid = grid
            Me.Key = key
            Me.Index = index
            Me.ViewColumn = viewColumn
            Header = New ColumnHeader(Me)
        End Sub

        Public ReadOnly Property Key As String
        Public ReadOnly Property Index As Integer
        Public ReadOnly Property Header As ColumnHeader

        Public Property Width As Integer
            Get
                Return ViewColumn.Width
            End Get
            Set(value As Integer)
                ViewColumn.Width = Math.Max(ViewColumn.MinimumWidth, value)
            End Set
        End Property

        ''' <summary>NoEdit makes every cell of the column read-only.</summary>
        Public Property CellActivation As Activation = Activation.AllowEdit

        Public ReadOnly Property CellAppearance As Appearance
            Get
                If _cellAppearance Is Nothing Then
                    _cellAppearance = New Appearance()
                    _cellAppearance.Changed = AddressOf _grid.RepaintView
                End If
                Return _cellAppearance
            End Get
        End Property

        Friend ReadOnly Property CellAppearanceIfAny As Appearance
            Get
                Return _cellAppearance
            End Get
        End Property
    End Class

    Public Class ColumnHeader
        Private ReadOnly _column As UltraGridColumn
        Private _appearance As Appearance

        Friend Sub New(column As UltraGridColumn)
            _column = column
        End Sub

        ''' <summary>The text shown at the top of the column.</summary>
        Public Property Caption As String
            Get
                Return _column.ViewColumn.HeaderText
            End Get
            Set(value As String)
                _column.ViewColumn.HeaderText = If(value, "")
            End Set
        End Property

        ''' <summary>BackColor and TextHAlign are drawn.</summary>
        Public ReadOnly Property Appearance As Appearance
            Get
                If _appearance Is Nothing Then
                    _appearance = New Appearance()
                    _appearance.Changed = AddressOf ApplyAppearance
                End If
                Return _appearance
            End Get
        End Property

        Private Sub ApplyAppearance()
            Dim style = _column.ViewColumn.HeaderCell.Style
            If Not _appearance.BackColor.IsEmpty Then style.BackColor = _appearance.BackColor
            Dim a = UltraGrid.ToAlignment(_appearance.TextHAlign)
            If a <> DataGridViewContentAlignment.NotSet Then style.Alignment = a
        End Sub
    End Class

    Public Class RowsCollection
        Inherits System.Collections.ObjectModel.Collection(Of UltraGridRow)
    End Class

    Public Class UltraGridRow
        Friend Sub New(grid As UltraGrid, index As Integer, columns As ColumnsCollection)
            Me.Index = index
            Cells = New CellsCollection()
            For Each c In columns
                Cells.Add(New UltraGridCell(grid, Me, c))
            Next
        End Sub

        Public ReadOnly Property Index As Integer
        Public ReadOnly Property Cells As CellsCollection
    End Class

    Public Class CellsCollection
        Inherits System.Collections.ObjectModel.Collection(Of UltraGridCell)

        Default Public Overloads ReadOnly Property Item(key As String) As UltraGridCell
            Get
                For Each c In Items
                    If String.Equals(c.Column.Key, key, StringComparison.OrdinalIgnoreCase) Then Return c
                Next
                Throw New ArgumentException("No column '" & key & "'.", NameOf(key))
            End Get
        End Property
    End Class

    Public Class UltraGridCell
        Private ReadOnly _grid As UltraGrid
        Private _appearance As Appearance

        Friend Sub New(grid As UltraGrid, row As UltraGridRow, column As UltraGridColumn)
            _grid = grid
            Me.Row = row
            Me.Column = column
        End Sub

        Public ReadOnly Property Row As UltraGridRow
        Public ReadOnly Property Column As UltraGridColumn

        ''' <summary>The stored value (held by the grid's UltraDataSource); setting it redraws the cell.</summary>
        Public Property Value As Object
            Get
                Return _grid.GetCellValue(Me)
            End Get
            Set(value As Object)
                _grid.SetCellValue(Me, value)
            End Set
        End Property

        ''' <summary>While the cell is edited: the text in its editor. Otherwise: Value as text.</summary>
        Public ReadOnly Property Text As String
            Get
                Return _grid.GetCellText(Me)
            End Get
        End Property

        ''' <summary>NoEdit makes this cell read-only (so does its column's CellActivation).</summary>
        Public Property Activation As Activation = Global.Infragistics.Win.UltraWinGrid.Activation.AllowEdit

        Public ReadOnly Property Appearance As Appearance
            Get
                If _appearance Is Nothing Then
                    _appearance = New Appearance()
                    _appearance.Changed = AddressOf _grid.RepaintView
                End If
                Return _appearance
            End Get
        End Property

        Friend ReadOnly Property AppearanceIfAny As Appearance
            Get
                Return _appearance
            End Get
        End Property

        Friend ReadOnly Property CanEdit As Boolean
            Get
                Return Me.Activation = Global.Infragistics.Win.UltraWinGrid.Activation.AllowEdit AndAlso
                    Column.CellActivation = Global.Infragistics.Win.UltraWinGrid.Activation.AllowEdit
            End Get
        End Property
    End Class

End Namespace
