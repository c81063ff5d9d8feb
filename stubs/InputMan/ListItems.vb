' Stand-in for GrapeCity InputMan (GrapeCity.Win.Editors): the list of a GcComboBox — its columns,
' its items and their sub items (one per column). Written from BankPaider's calls.
Namespace GrapeCity.Win.Editors

    Public Enum DataDisplayType
        [Default]
        InputBox
        GridView
    End Enum

    Public Class ListColumnHeader
        Public Property Text() As String = ""
    End Class

    Public Class ListColumn
        Private ReadOnly _header As New ListColumnHeader()
        Private ReadOnly _defaultSubItem As New SubItem()

        Public ReadOnly Property Header() As ListColumnHeader
            Get
                Return _header
            End Get
        End Property

        ' Alignment of the column's values in the list.
        Public ReadOnly Property DefaultSubItem() As SubItem
            Get
                Return _defaultSubItem
            End Get
        End Property

        Public Property Width() As Integer = 80
        ' The field of the combo's data source shown in this column.
        Public Property DataPropertyName() As String = ""
        Public Property DataDisplayType() As DataDisplayType = DataDisplayType.Default
    End Class

    Public Class ListColumnCollection
        Inherits System.Collections.ObjectModel.Collection(Of ListColumn)

        Private ReadOnly _owner As GcComboBox

        Friend Sub New(ByVal owner As GcComboBox)
            _owner = owner
        End Sub

        Public Sub AddRange(ByVal columns As ListColumn())
            For Each c In columns
                Add(c)
            Next
        End Sub

        Protected Overrides Sub InsertItem(ByVal index As Integer, ByVal item As ListColumn)
            MyBase.InsertItem(index, item)
            _owner.ApplyDropDownSize()
        End Sub
    End Class

    Public Class SubItem
        Public Sub New()
        End Sub

        Public Sub New(ByVal value As Object)
            Me.Value = value
        End Sub

        Public Property Value() As Object
        Public Property ContentAlignment() As System.Drawing.ContentAlignment = System.Drawing.ContentAlignment.MiddleLeft

        Public Overrides Function ToString() As String
            Return If(Value Is Nothing, "", Value.ToString())
        End Function
    End Class

    Public Class SubItemCollection
        Inherits System.Collections.ObjectModel.Collection(Of SubItem)

        Public Overloads Sub Add(ByVal value As Object)
            Dim s = TryCast(value, SubItem)
            MyBase.Add(If(s, New SubItem(value)))
        End Sub

        Public Sub AddRange(ByVal subItems As SubItem())
            For Each s In subItems
                MyBase.Add(s)
            Next
        End Sub
    End Class

    ' One row of the list: a sub item per column. Its text in the box is the sub item at the
    ' combo's TextSubItemIndex.
    Public Class ListItem
        Private ReadOnly _subItems As New SubItemCollection()
        Friend Owner As GcComboBox

        Public Sub New()
        End Sub

        Public Sub New(ByVal ParamArray values As Object())
            For Each v In values
                _subItems.Add(v)
            Next
        End Sub

        Public ReadOnly Property SubItems() As SubItemCollection
            Get
                Return _subItems
            End Get
        End Property

        Friend Function SubItemText(ByVal index As Integer) As String
            If index < 0 OrElse index >= _subItems.Count Then Return ""
            Return _subItems(index).ToString()
        End Function

        Public Overrides Function ToString() As String
            Return SubItemText(If(Owner Is Nothing, 0, Owner.TextSubItemIndex))
        End Function
    End Class

    ' The items of a GcComboBox, kept in the ComboBox's own item list.
    Public Class ListItemCollection
        Implements IEnumerable

        Private ReadOnly _owner As GcComboBox

        Friend Sub New(ByVal owner As GcComboBox)
            _owner = owner
        End Sub

        Private ReadOnly Property Inner() As ComboBox.ObjectCollection
            Get
                _owner.EnsureItems()
                Return _owner.BaseItems
            End Get
        End Property

        Default Public ReadOnly Property Item(ByVal index As Integer) As ListItem
            Get
                Return DirectCast(Inner(index), ListItem)
            End Get
        End Property

        Public ReadOnly Property Count() As Integer
            Get
                Return Inner.Count
            End Get
        End Property

        ' Adds a ListItem, or a new item whose first sub item is value.
        Public Function Add(ByVal value As Object) As Integer
            Dim li = TryCast(value, ListItem)
            If li Is Nothing Then li = New ListItem(value)
            li.Owner = _owner
            Return Inner.Add(li)
        End Function

        Public Sub AddRange(ByVal items As ListItem())
            For Each li In items
                Add(li)
            Next
        End Sub

        Public Sub Clear()
            Inner.Clear()
        End Sub

        Public Sub RemoveAt(ByVal index As Integer)
            Inner.RemoveAt(index)
        End Sub

        Public Function IndexOf(ByVal item As ListItem) As Integer
            Return Inner.IndexOf(item)
        End Function

        ' The index of the first item after startIndex (wrapping round) whose sub item subItemIndex
        ' starts with text, ignoring case; -1 when none does.
        Public Function FindString(ByVal text As String, ByVal startIndex As Integer, ByVal subItemIndex As Integer) As Integer
            Dim n = Count
            If text Is Nothing OrElse n = 0 Then Return -1
            For k = 1 To n
                Dim i = (((startIndex + k) Mod n) + n) Mod n
                If Item(i).SubItemText(subItemIndex).StartsWith(text, StringComparison.OrdinalIgnoreCase) Then Return i
            Next
            Return -1
        End Function

        Public Function FindString(ByVal text As String) As Integer
            Return FindString(text, -1, _owner.TextSubItemIndex)
        End Function

        Public Function GetEnumerator() As IEnumerator Implements IEnumerable.GetEnumerator
            Return Inner.GetEnumerator()
        End Function
    End Class

End Namespace
