' Stand-in for FarPoint Spread for Windows Forms (namespace FarPoint.Win.Spread.Model): the value
' grid of a sheet (plain or bound to a data source), its Changed event, and the selection model.
' Written from BankPaider's calls.
Imports System.Collections
Imports System.ComponentModel
Imports System.Data

Namespace FarPoint.Win.Spread.Model

    Public Enum ReferenceStyle
        A1
        R1C1
    End Enum

    Public Enum SelectionUnit
        Cell
        Row
    End Enum

    Public Enum SelectionPolicy
        [Single]
        MultiRange
    End Enum

    ''' <summary>A block of cells; a Row or Column of -1 means every row or column.</summary>
    <Serializable()> Public Class CellRange
        Public ReadOnly Property Row As Integer
        Public ReadOnly Property Column As Integer
        Public ReadOnly Property RowCount As Integer
        Public ReadOnly Property ColumnCount As Integer

        Public Sub New(ByVal row As Integer, ByVal column As Integer, ByVal rowCount As Integer, ByVal columnCount As Integer)
            Me.Row = row
            Me.Column = column
            Me.RowCount = rowCount
            Me.ColumnCount = columnCount
        End Sub

        Friend Function Contains(ByVal r As Integer, ByVal c As Integer) As Boolean
            Dim rowIn = Row < 0 OrElse (r >= Row AndAlso r < Row + Math.Max(1, RowCount))
            Dim colIn = Column < 0 OrElse c < 0 OrElse (c >= Column AndAlso c < Column + Math.Max(1, ColumnCount))
            Return rowIn AndAlso colIn
        End Function
    End Class

    ''' <summary>Raised by the data model. For a change of cells Row and Column name the cell;
    ''' when rows are added or removed Column is -1, Row is the first row concerned and RowCount
    ''' how many.</summary>
    Public Class SheetDataModelEventArgs
        Inherits EventArgs

        Public ReadOnly Property Row As Integer
        Public ReadOnly Property Column As Integer
        Public ReadOnly Property RowCount As Integer
        Public ReadOnly Property ColumnCount As Integer

        Public Sub New(ByVal row As Integer, ByVal column As Integer, ByVal rowCount As Integer, ByVal columnCount As Integer)
            Me.Row = row
            Me.Column = column
            Me.RowCount = rowCount
            Me.ColumnCount = columnCount
        End Sub
    End Class

    ''' <summary>The values of a sheet. Unbound it keeps a grid of its own; with a DataSource its
    ''' rows are the rows of the bound list and column c reads the field named by the sheet's
    ''' column DataField (or the c-th field when none is named).</summary>
    Public Class DefaultSheetDataModel
        Private ReadOnly values As New List(Of Object())
        Private plainRows As Integer
        Private columns As Integer
        Private source As Object
        Private member As String = ""
        Private boundList As IList
        Private listResolved As Boolean
        Private boundCap As Integer = -1

        Friend Owner As SheetView

        Public Event Changed(ByVal sender As Object, ByVal e As SheetDataModelEventArgs)

#Region "binding"
        Friend Property DataSource As Object
            Get
                Return source
            End Get
            Set(ByVal value As Object)
                source = value
                Unresolve()
            End Set
        End Property

        Friend Property DataMember As String
            Get
                Return member
            End Get
            Set(ByVal value As String)
                member = If(value, "")
                Unresolve()
            End Set
        End Property

        Private Sub Unresolve()
            Dim bl = TryCast(boundList, IBindingList)
            If bl IsNot Nothing Then RemoveHandler bl.ListChanged, AddressOf OnListChanged
            boundList = Nothing
            listResolved = False
            boundCap = -1
            If Owner IsNot Nothing Then Owner.Touch()
        End Sub

        ''' <summary>The bound list, found the first time it is needed (a designer may name the
        ''' member before the source, and a BindingSource may get its own source later).</summary>
        Friend ReadOnly Property List As IList
            Get
                If source Is Nothing Then Return Nothing
                If Not listResolved Then
                    Try
                        boundList = TryCast(ListBindingHelper.GetList(source, member), IList)
                    Catch ex As ArgumentException
                        boundList = Nothing
                    End Try
                    listResolved = boundList IsNot Nothing
                    Dim bl = TryCast(boundList, IBindingList)
                    If bl IsNot Nothing Then AddHandler bl.ListChanged, AddressOf OnListChanged
                End If
                Return boundList
            End Get
        End Property

        Friend ReadOnly Property IsBound As Boolean
            Get
                Return source IsNot Nothing
            End Get
        End Property

        Private Sub OnListChanged(ByVal sender As Object, ByVal e As ListChangedEventArgs)
            boundCap = -1
            If Owner IsNot Nothing Then Owner.Touch()
        End Sub

        Private Function FieldOf(ByVal item As Object, ByVal column As Integer) As PropertyDescriptor
            Dim field As String = Nothing
            If Owner IsNot Nothing Then field = Owner.DataFieldOf(column)
            Dim props = ListBindingHelper.GetListItemProperties(boundList)
            If Not String.IsNullOrEmpty(field) Then Return props.Find(field, True)
            If column >= 0 AndAlso column < props.Count Then Return props(column)
            Return Nothing
        End Function
#End Region

        Public Property RowCount As Integer
            Get
                If IsBound Then
                    Dim l = List
                    Dim n = If(l Is Nothing, 0, l.Count)
                    Return If(boundCap >= 0, Math.Min(boundCap, n), n)
                End If
                Return plainRows
            End Get
            Set(ByVal value As Integer)
                If value < 0 Then value = 0
                If IsBound Then
                    ' A bound sheet shows its list; fewer rows asked for hide the rest (the data
                    ' stays) until the list next changes.
                    Dim shown = RowCount
                    If value < shown Then
                        boundCap = value
                        If Owner IsNot Nothing Then Owner.OnRowsRemoved(value, shown - value)
                        OnChanged(New SheetDataModelEventArgs(value, -1, shown - value, 0))
                    End If
                    Return
                End If
                Dim old = plainRows
                If value = old Then Return
                plainRows = value
                If value < old Then
                    If values.Count > value Then values.RemoveRange(value, values.Count - value)
                    If Owner IsNot Nothing Then Owner.OnRowsRemoved(value, old - value)
                    OnChanged(New SheetDataModelEventArgs(value, -1, old - value, 0))
                Else
                    If Owner IsNot Nothing Then Owner.Touch()
                    OnChanged(New SheetDataModelEventArgs(old, -1, value - old, 0))
                End If
            End Set
        End Property

        Public Property ColumnCount As Integer
            Get
                Return columns
            End Get
            Set(ByVal value As Integer)
                columns = Math.Max(0, value)
                If Owner IsNot Nothing Then Owner.Touch()
            End Set
        End Property

        Public Function GetValue(ByVal row As Integer, ByVal column As Integer) As Object
            If row < 0 OrElse column < 0 Then Return Nothing
            If IsBound Then
                Dim l = List
                If l Is Nothing OrElse row >= l.Count Then Return Nothing
                Dim item = l(row)
                Dim pd = FieldOf(item, column)
                If pd Is Nothing Then Return Nothing
                Dim v = pd.GetValue(item)
                Return If(TypeOf v Is DBNull, Nothing, v)
            End If
            If row >= values.Count Then Return Nothing
            Dim vals = values(row)
            If vals Is Nothing OrElse column >= vals.Length Then Return Nothing
            Return vals(column)
        End Function

        Public Sub SetValue(ByVal row As Integer, ByVal column As Integer, ByVal value As Object)
            If row < 0 OrElse column < 0 OrElse row >= RowCount Then Return
            If IsBound Then
                Dim item = List(row)
                Dim pd = FieldOf(item, column)
                If pd Is Nothing Then Return
                pd.SetValue(item, If(value Is Nothing, DBNull.Value, value))
                Dim drv = TryCast(item, DataRowView)
                If drv IsNot Nothing AndAlso drv.IsEdit Then drv.EndEdit()
            Else
                ' an empty cell left empty, or a value set again, is no change and raises no Changed
                ' (PaidFuriMeisaiForm's Changed handler rewrites the status cell it was raised for)
                Dim old = GetValue(row, column)
                If (old Is Nothing OrElse TypeOf old Is DBNull) AndAlso (value Is Nothing OrElse TypeOf value Is DBNull) Then Return
                If old IsNot Nothing AndAlso value IsNot Nothing AndAlso old.GetType() Is value.GetType() AndAlso old.Equals(value) Then Return
                While values.Count <= row
                    values.Add(Nothing)
                End While
                Dim vals = values(row)
                If vals Is Nothing OrElse vals.Length <= column Then
                    ReDim Preserve vals(Math.Max(column, columns - 1))
                    values(row) = vals
                End If
                vals(column) = value
            End If
            If Owner IsNot Nothing Then Owner.Touch()
            OnChanged(New SheetDataModelEventArgs(row, column, 1, 1))
        End Sub

        Public Sub AddRows(ByVal row As Integer, ByVal count As Integer)
            If count <= 0 Then Return
            row = Math.Max(0, Math.Min(row, RowCount))
            If IsBound Then Return
            If row < values.Count Then values.InsertRange(row, New Object(count - 1)() {})
            plainRows += count
            If Owner IsNot Nothing Then Owner.OnRowsAdded(row, count)
            OnChanged(New SheetDataModelEventArgs(row, -1, count, 0))
        End Sub

        Public Sub RemoveRows(ByVal row As Integer, ByVal count As Integer)
            If row < 0 OrElse row >= RowCount Then Return
            count = Math.Min(count, RowCount - row)
            If count <= 0 Then Return
            If IsBound Then
                ' Removing a row of a bound list deletes the data row.
                For i = 1 To count
                    List.RemoveAt(row)
                Next
            Else
                If row < values.Count Then values.RemoveRange(row, Math.Min(count, values.Count - row))
                plainRows -= count
            End If
            If Owner IsNot Nothing Then Owner.OnRowsRemoved(row, count)
            OnChanged(New SheetDataModelEventArgs(row, -1, count, 0))
        End Sub

        Protected Overridable Sub OnChanged(ByVal e As SheetDataModelEventArgs)
            RaiseEvent Changed(Me, e)
        End Sub
    End Class

    ''' <summary>The selected blocks of a sheet.</summary>
    Public Class DefaultSheetSelectionModel
        Private ReadOnly ranges As New List(Of CellRange)
        Friend Owner As SheetView

        Public Sub SetSelection(ByVal row As Integer, ByVal column As Integer, ByVal rowCount As Integer, ByVal columnCount As Integer)
            ranges.Clear()
            AddSelection(row, column, rowCount, columnCount)
        End Sub

        Public Sub AddSelection(ByVal row As Integer, ByVal column As Integer, ByVal rowCount As Integer, ByVal columnCount As Integer)
            ranges.Add(New CellRange(row, column, rowCount, columnCount))
            If Owner IsNot Nothing Then Owner.Touch()
        End Sub

        Friend Sub ClearSelection()
            ranges.Clear()
            If Owner IsNot Nothing Then Owner.Touch()
        End Sub

        Public ReadOnly Property Count As Integer
            Get
                Return ranges.Count
            End Get
        End Property

        Public Function GetSelection(ByVal index As Integer) As CellRange
            If index < 0 OrElse index >= ranges.Count Then Return Nothing
            Return ranges(index)
        End Function

        Friend Function IsSelected(ByVal row As Integer, ByVal column As Integer) As Boolean
            For Each cr In ranges
                If cr.Contains(row, column) Then Return True
            Next
            Return False
        End Function
    End Class

    ''' <summary>The models behind a sheet (SheetView.Models).</summary>
    Public Class SheetModels
        Public ReadOnly Property Data As DefaultSheetDataModel
        Public ReadOnly Property Selection As DefaultSheetSelectionModel

        Friend Sub New(ByVal data As DefaultSheetDataModel, ByVal selection As DefaultSheetSelectionModel)
            Me.Data = data
            Me.Selection = selection
        End Sub
    End Class

End Namespace
