' Stand-in for the commercial Infragistics UltraWinDataSource: an in-memory table (one band of
' keyed columns and a number of rows) that holds the cell values an UltraGrid shows and edits.
Imports System.Globalization

Namespace Infragistics.Win.UltraWinDataSource

    Public Class UltraDataSource
        Private ReadOnly _band As UltraDataBand
        Private ReadOnly _rows As UltraDataRowsCollection

        Public Sub New()
            _band = New UltraDataBand()
            _rows = New UltraDataRowsCollection(_band)
        End Sub

        Public ReadOnly Property Band As UltraDataBand
            Get
                Return _band
            End Get
        End Property

        Public ReadOnly Property Rows As UltraDataRowsCollection
            Get
                Return _rows
            End Get
        End Property

        ''' <summary>Drops every column and row.</summary>
        Public Sub Reset()
            _band.Columns.Clear()
            _rows.SetCount(0)
        End Sub
    End Class

    Public Class UltraDataBand
        Private ReadOnly _columns As New UltraDataColumnsCollection()

        Public ReadOnly Property Columns As UltraDataColumnsCollection
            Get
                Return _columns
            End Get
        End Property
    End Class

    Public Class UltraDataColumn
        Friend Sub New(key As String, dataType As Type)
            Me.Key = key
            Me.DataType = If(dataType, GetType(String))
        End Sub

        Public ReadOnly Property Key As String
        ''' <summary>Values stored in this column are converted to it when they can be.</summary>
        Public ReadOnly Property DataType As Type
    End Class

    Public Class UltraDataColumnsCollection
        Inherits System.Collections.ObjectModel.Collection(Of UltraDataColumn)

        ''' <summary>Adds a column; without a type the column holds strings.</summary>
        Public Overloads Function Add(key As String, Optional dataType As Type = Nothing) As UltraDataColumn
            Dim c As New UltraDataColumn(key, dataType)
            Items.Add(c)
            Return c
        End Function

        Default Public Overloads ReadOnly Property Item(key As String) As UltraDataColumn
            Get
                Dim i = IndexOf(key)
                If i < 0 Then Throw New ArgumentException("No column '" & key & "'.", NameOf(key))
                Return Items(i)
            End Get
        End Property

        Public Overloads Function IndexOf(key As String) As Integer
            For i As Integer = 0 To Items.Count - 1
                If String.Equals(Items(i).Key, key, StringComparison.OrdinalIgnoreCase) Then Return i
            Next
            Return -1
        End Function
    End Class

    Public Class UltraDataRowsCollection
        Inherits System.Collections.ObjectModel.Collection(Of UltraDataRow)

        Private ReadOnly _band As UltraDataBand

        Friend Sub New(band As UltraDataBand)
            _band = band
        End Sub

        ''' <summary>Makes the table hold n rows: new rows are empty, rows past n are dropped.</summary>
        Public Sub SetCount(n As Integer)
            While Items.Count > n
                Items.RemoveAt(n)
            End While
            While Items.Count < n
                Items.Add(New UltraDataRow(_band))
            End While
        End Sub
    End Class

    Public Class UltraDataRow
        Private ReadOnly _band As UltraDataBand
        Private ReadOnly _values As New Dictionary(Of String, Object)(StringComparer.OrdinalIgnoreCase)

        Friend Sub New(band As UltraDataBand)
            _band = band
        End Sub

        ''' <summary>The value in the column with this key (Nothing until set).</summary>
        Default Public Property Item(key As String) As Object
            Get
                Dim col = _band.Columns(key)
                Dim v As Object = Nothing
                _values.TryGetValue(col.Key, v)
                Return v
            End Get
            Set(value As Object)
                Dim col = _band.Columns(key)
                _values(col.Key) = Coerce(value, col.DataType)
            End Set
        End Property

        Private Shared Function Coerce(value As Object, type As Type) As Object
            If value Is Nothing OrElse TypeOf value Is DBNull Then Return Nothing
            If type Is Nothing OrElse type Is GetType(Object) OrElse type.IsInstanceOfType(value) Then Return value
            Try
                Return Convert.ChangeType(value, type, CultureInfo.CurrentCulture)
            Catch ex As Exception When TypeOf ex Is InvalidCastException OrElse TypeOf ex Is FormatException OrElse TypeOf ex Is OverflowException
                Return value ' kept as given, as a loosely typed table would
            End Try
        End Function
    End Class

End Namespace
