' Stand-in for the commercial Infragistics UltraWinGrid UltraGrid control: a Control that hosts a
' WinForms DataGridView (docked Fill) to draw and edit the rows of an UltraDataSource, and raises
' the UltraGrid events the forms handle (InitializeLayout, DoubleClickCell, BeforeEnterEditMode,
' BeforeExitEditMode, AfterExitEditMode) and its own KeyDown for every key pressed in it.
'
' Edit cycle: a cell enters edit mode by typing, F2 or EnterEditMode() (BeforeEnterEditMode may
' cancel; NoEdit cells never do). It leaves edit mode by ExitEditMode(cancel) (called by the
' forms' key helper on Enter/Tab/Escape), by the DataGridView's own Enter/Tab/Escape, or by moving
' to another cell. Keeping the edit: BeforeExitEditMode (Cancel keeps editing; ActiveCell.Text is
' the typed text), then the typed text is stored as the cell's Value and AfterExitEditMode is
' raised. Cancelling (Escape): the typed text is dropped, Value stays, AfterExitEditMode is
' raised. During both events ActiveCell is the edited cell.
Imports System.ComponentModel
Imports Infragistics.Win.UltraWinDataSource

Namespace Infragistics.Win.UltraWinGrid

    Public Class UltraGrid
        Inherits Control
        Implements ISupportInitialize

        Private ReadOnly _view As GridView
        Private ReadOnly _layout As New UltraGridLayout()
        Private ReadOnly _rows As New RowsCollection()
        Private _data As UltraDataSource

        Private _editCell As UltraGridCell      ' cell in edit mode
        Private _exitCell As UltraGridCell      ' cell whose edit is ending (ActiveCell meanwhile)
        Private _pendingText As String          ' text accepted by BeforeExitEditMode, to store
        Private _selfExit As Boolean            ' ExitEditMode is ending the edit itself
        Private _inBeforeExit As Boolean
        Private _rebinding As Boolean
        Private _wantedActive As UltraGridCell  ' set before the view was created (it resets it)

        Public Event InitializeLayout(sender As Object, e As InitializeLayoutEventArgs)
        Public Event DoubleClickCell(sender As Object, e As DoubleClickCellEventArgs)
        Public Event BeforeEnterEditMode(sender As Object, e As CancelEventArgs)
        Public Event BeforeExitEditMode(sender As Object, e As BeforeExitEditModeEventArgs)
        Public Event AfterExitEditMode(sender As Object, e As EventArgs)

        Public Sub New()
            _view = New GridView(Me)
            With _view
                .Dock = DockStyle.Fill
                .AllowUserToAddRows = False
                .AllowUserToDeleteRows = False
                .AllowUserToResizeRows = False
                .AllowUserToOrderColumns = False
                .RowHeadersVisible = False
                .MultiSelect = False
                .SelectionMode = DataGridViewSelectionMode.CellSelect
                .EditMode = DataGridViewEditMode.EditOnKeystrokeOrF2
                .BackgroundColor = SystemColors.Window
                .EnableHeadersVisualStyles = False
                .StandardTab = False
            End With
            AddHandler _view.CellBeginEdit, AddressOf View_CellBeginEdit
            AddHandler _view.CellValidating, AddressOf View_CellValidating
            AddHandler _view.CellEndEdit, AddressOf View_CellEndEdit
            AddHandler _view.CellDoubleClick, AddressOf View_CellDoubleClick
            AddHandler _view.CellFormatting, AddressOf View_CellFormatting
            AddHandler _view.DataError, Sub(s, e) e.ThrowException = False
            AddHandler _view.HandleCreated, AddressOf View_HandleCreated
            Controls.Add(_view)
        End Sub

#Region "Binding and object model"

        ''' <summary>An UltraDataSource (or Nothing). Setting it rebuilds columns and rows from the
        ''' source (later changes to the source show after it is set again) and raises
        ''' InitializeLayout (not for Nothing).</summary>
        Public Property DataSource As Object
            Get
                Return _data
            End Get
            Set(value As Object)
                _data = CType(value, UltraDataSource)
                Rebind()
            End Set
        End Property

        Public ReadOnly Property DisplayLayout As UltraGridLayout
            Get
                Return _layout
            End Get
        End Property

        Public ReadOnly Property Rows As RowsCollection
            Get
                Return _rows
            End Get
        End Property

        Private Sub Rebind()
            _rebinding = True
            Try
                If _editCell IsNot Nothing Then ' drop an edit in progress without events
                    _view.CancelEdit()
                    _view.EndEdit()
                    _editCell = Nothing
                End If
                _wantedActive = Nothing
                _view.Rows.Clear()
                _view.Columns.Clear()
                _rows.Clear()
                Dim band As New UltraGridBand()
                _layout.Bands.SetBand(band)
                If _data IsNot Nothing Then
                    Dim i = 0
                    For Each dc In _data.Band.Columns
                        Dim vc As New DataGridViewTextBoxColumn() With {
                            .Name = dc.Key, .HeaderText = dc.Key, .ValueType = GetType(String),
                            .SortMode = DataGridViewColumnSortMode.NotSortable}
                        _view.Columns.Add(vc)
                        band.Columns.Add(New UltraGridColumn(Me, dc.Key, i, vc))
                        i += 1
                    Next
                    If band.Columns.Count > 0 AndAlso _data.Rows.Count > 0 Then _view.Rows.Add(_data.Rows.Count)
                    For r = 0 To _data.Rows.Count - 1
                        Dim row As New UltraGridRow(Me, r, band.Columns)
                        _rows.Add(row)
                        For Each c In row.Cells
                            RefreshCell(c)
                        Next
                    Next
                End If
            Finally
                _rebinding = False
            End Try
            If _data IsNot Nothing Then RaiseEvent InitializeLayout(Me, New InitializeLayoutEventArgs(_layout))
        End Sub

        Friend Function GetCellValue(cell As UltraGridCell) As Object
            If _data Is Nothing OrElse cell.Row.Index >= _data.Rows.Count Then Return Nothing
            Return _data.Rows(cell.Row.Index)(cell.Column.Key)
        End Function

        Friend Sub SetCellValue(cell As UltraGridCell, value As Object)
            If _data Is Nothing OrElse cell.Row.Index >= _data.Rows.Count Then
                Throw New InvalidOperationException("The grid's data source has no such row.")
            End If
            _data.Rows(cell.Row.Index)(cell.Column.Key) = value
            RefreshCell(cell)
            If cell Is _editCell AndAlso _view.EditingControl IsNot Nothing Then
                _view.EditingControl.Text = DisplayText(cell.Value)
            End If
        End Sub

        Friend Function GetCellText(cell As UltraGridCell) As String
            If cell Is _editCell AndAlso _view.IsCurrentCellInEditMode AndAlso _view.EditingControl IsNot Nothing Then
                Return _view.EditingControl.Text
            End If
            Return DisplayText(cell.Value)
        End Function

        Private Shared Function DisplayText(value As Object) As String
            If value Is Nothing OrElse TypeOf value Is DBNull Then Return ""
            Return Convert.ToString(value, Globalization.CultureInfo.CurrentCulture)
        End Function

        Private Sub RefreshCell(cell As UltraGridCell)
            Dim r = cell.Row.Index, c = cell.Column.Index
            If r < _view.Rows.Count AndAlso c < _view.Columns.Count Then
                _view.Rows(r).Cells(c).Value = DisplayText(cell.Value)
            End If
        End Sub

        Private Function CellAt(rowIndex As Integer, columnIndex As Integer) As UltraGridCell
            If rowIndex < 0 OrElse rowIndex >= _rows.Count Then Return Nothing
            Dim row = _rows(rowIndex)
            If columnIndex < 0 OrElse columnIndex >= row.Cells.Count Then Return Nothing
            Return row.Cells(columnIndex)
        End Function

        Friend Sub RepaintView()
            _view.Invalidate()
        End Sub

        Friend Shared Function ToAlignment(a As HAlign) As DataGridViewContentAlignment
            Select Case a
                Case HAlign.Left : Return DataGridViewContentAlignment.MiddleLeft
                Case HAlign.Center : Return DataGridViewContentAlignment.MiddleCenter
                Case HAlign.Right : Return DataGridViewContentAlignment.MiddleRight
                Case Else : Return DataGridViewContentAlignment.NotSet
            End Select
        End Function

        Private Sub View_CellFormatting(sender As Object, e As DataGridViewCellFormattingEventArgs)
            Dim cell = CellAt(e.RowIndex, e.ColumnIndex)
            If cell Is Nothing Then Return
            Dim own = cell.AppearanceIfAny, col = cell.Column.CellAppearanceIfAny
            Dim back = Pick(Function(a) a.BackColor, own, col)
            If Not back.IsEmpty Then e.CellStyle.BackColor = back
            Dim align = HAlign.Default
            If own IsNot Nothing Then align = own.TextHAlign
            If align = HAlign.Default AndAlso col IsNot Nothing Then align = col.TextHAlign
            If align <> HAlign.Default Then e.CellStyle.Alignment = ToAlignment(align)
        End Sub

        Private Shared Function Pick(getter As Func(Of Appearance, Color), first As Appearance, second As Appearance) As Color
            If first IsNot Nothing AndAlso Not getter(first).IsEmpty Then Return getter(first)
            If second IsNot Nothing Then Return getter(second)
            Return Color.Empty
        End Function

#End Region

#Region "Active cell and edit mode"

        ''' <summary>The current cell (the edited one while an edit ends); Nothing if none.</summary>
        Public Property ActiveCell As UltraGridCell
            Get
                If _exitCell IsNot Nothing Then Return _exitCell
                If _editCell IsNot Nothing Then Return _editCell
                Dim c = _view.CurrentCell
                If c Is Nothing Then Return Nothing
                Return CellAt(c.RowIndex, c.ColumnIndex)
            End Get
            Set(value As UltraGridCell)
                _view.CurrentCell = _view.Rows(value.Row.Index).Cells(value.Column.Index)
                _wantedActive = If(_view.IsHandleCreated, Nothing, value)
            End Set
        End Property

        ' The DataGridView makes its first cell current when it is first created: put back the
        ' active cell set before that.
        Private Sub View_HandleCreated(sender As Object, e As EventArgs)
            If _wantedActive Is Nothing Then Return
            _view.BeginInvoke(New MethodInvoker(
                Sub()
                    Dim c = _wantedActive
                    _wantedActive = Nothing
                    If c IsNot Nothing AndAlso _rows.Count > c.Row.Index AndAlso _rows(c.Row.Index) Is c.Row AndAlso _editCell Is Nothing Then
                        _view.CurrentCell = _view.Rows(c.Row.Index).Cells(c.Column.Index)
                    End If
                End Sub))
        End Sub

        Public ReadOnly Property IsInEditMode As Boolean
            Get
                Return _editCell IsNot Nothing
            End Get
        End Property

        ''' <summary>Puts the active cell into edit mode, its text selected. False if the cell is
        ''' read-only, BeforeEnterEditMode cancelled, or there is no active cell.</summary>
        Public Function EnterEditMode() As Boolean
            If _editCell IsNot Nothing Then Return True
            If _view.CurrentCell Is Nothing Then Return False
            If _view.CanFocus AndAlso Not _view.ContainsFocus Then _view.Focus()
            _view.BeginEdit(True)
            Return _editCell IsNot Nothing
        End Function

        ''' <summary>Ends the edit of the active cell. cancel = False keeps the typed text
        ''' (BeforeExitEditMode may refuse: returns False, still editing); cancel = True drops it.
        ''' Either way AfterExitEditMode follows.</summary>
        Public Function ExitEditMode(cancel As Boolean) As Boolean
            If _editCell Is Nothing Then Return True
            Dim text As String = Nothing
            If Not cancel Then
                If _inBeforeExit Then Return False
                If Not AllowExit() OrElse _editCell Is Nothing Then Return False
                text = GetCellText(_editCell)
            End If
            Dim hadFocus = _view.ContainsFocus
            _selfExit = True
            Try
                If cancel Then _view.CancelEdit()
                _view.EndEdit()
            Finally
                _selfExit = False
            End Try
            ' Closing the editor may drop the focus (Mono does on cancel): keep keys coming here.
            If hadFocus AndAlso Not _view.ContainsFocus AndAlso _view.CanFocus Then _view.Focus()
            FinishEdit(Not cancel, text)
            Return True
        End Function

        Private Sub View_CellBeginEdit(sender As Object, e As DataGridViewCellCancelEventArgs)
            If _rebinding Then Return
            Dim cell = CellAt(e.RowIndex, e.ColumnIndex)
            If cell Is Nothing OrElse Not cell.CanEdit Then
                e.Cancel = True
                Return
            End If
            Dim ce As New CancelEventArgs()
            RaiseEvent BeforeEnterEditMode(Me, ce)
            If ce.Cancel Then
                e.Cancel = True
                Return
            End If
            _pendingText = Nothing
            _editCell = cell
        End Sub

        ' The DataGridView ends an edit on its own (another cell clicked, or a key the form did not
        ' take): ask BeforeExitEditMode, remember the text to store.
        Private Sub View_CellValidating(sender As Object, e As DataGridViewCellValidatingEventArgs)
            If _rebinding OrElse _selfExit OrElse _editCell Is Nothing Then Return
            If _inBeforeExit Then ' e.g. a message box shown by the handler took the focus
                e.Cancel = True
                Return
            End If
            If AllowExit() Then
                _pendingText = GetCellText(_editCell)
            Else
                e.Cancel = True
            End If
        End Sub

        ' Raises BeforeExitEditMode; True when no handler cancels the end of the edit.
        Private Function AllowExit() As Boolean
            Dim be As New BeforeExitEditModeEventArgs()
            _inBeforeExit = True
            Try
                RaiseEvent BeforeExitEditMode(Me, be)
            Finally
                _inBeforeExit = False
            End Try
            Return Not be.Cancel
        End Function

        Private Sub View_CellEndEdit(sender As Object, e As DataGridViewCellEventArgs)
            If _rebinding OrElse _selfExit OrElse _editCell Is Nothing Then Return
            ' Without an accepted text (Escape handled by the DataGridView) the edit was cancelled.
            FinishEdit(_pendingText IsNot Nothing, _pendingText)
        End Sub

        Private Sub FinishEdit(commit As Boolean, text As String)
            Dim cell = _editCell
            _editCell = Nothing
            _pendingText = Nothing
            If cell Is Nothing Then Return
            If commit Then
                _data.Rows(cell.Row.Index)(cell.Column.Key) = text
            End If
            RefreshCell(cell)
            _exitCell = cell
            Try
                RaiseEvent AfterExitEditMode(Me, EventArgs.Empty)
            Finally
                _exitCell = Nothing
            End Try
        End Sub

        Private Sub View_CellDoubleClick(sender As Object, e As DataGridViewCellEventArgs)
            Dim cell = CellAt(e.RowIndex, e.ColumnIndex)
            If cell Is Nothing Then Return
            If _view.CurrentCell Is Nothing OrElse _view.CurrentCell.RowIndex <> e.RowIndex OrElse
               _view.CurrentCell.ColumnIndex <> e.ColumnIndex Then
                _view.CurrentCell = _view.Rows(e.RowIndex).Cells(e.ColumnIndex)
            End If
            RaiseEvent DoubleClickCell(Me, New DoubleClickCellEventArgs(cell))
        End Sub

#End Region

#Region "Keys and focus"

        ' Every key pressed in the grid, editing or not, first goes to the grid's KeyDown handlers;
        ' a key they mark Handled goes no further.
        ' Escape while editing, if no handler took it, cancels the edit here (the DataGridView's own
        ' Escape does not end every edit the same way on every runtime).
        Friend Function ProcessKeyFromView(keyData As Keys) As Boolean
            Dim e As New KeyEventArgs(keyData)
            OnKeyDown(e)
            If e.Handled Then Return True
            If keyData = Keys.Escape AndAlso _editCell IsNot Nothing Then
                ExitEditMode(True)
                Return True
            End If
            Return False
        End Function

        Protected Overrides Sub OnGotFocus(e As EventArgs)
            MyBase.OnGotFocus(e)
            If _view.CanFocus Then _view.Focus()
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub

        ''' <summary>The DataGridView that draws the grid; it hands every key to the grid first.</summary>
        Private Class GridView
            Inherits DataGridView

            Private ReadOnly _owner As UltraGrid

            Public Sub New(owner As UltraGrid)
                _owner = owner
            End Sub

            ' Called for each key press, from this view or from the cell editor inside it.
            Protected Overrides Function ProcessCmdKey(ByRef msg As Message, keyData As Keys) As Boolean
                If _owner.ProcessKeyFromView(keyData) Then Return True
                Return MyBase.ProcessCmdKey(msg, keyData)
            End Function
        End Class

#End Region

    End Class

End Namespace
