' Stand-in for GrapeCity InputMan (GrapeCity.Win.Editors): GcComboBox, a WinForms ComboBox whose
' items are ListItems with one SubItem per ListColumn, drawn as columns in the drop-down. The box
' shows the sub item at TextSubItemIndex; SelectedValue reads the one at ValueSubItemIndex. With a
' DataSource (a DataSet and DataMember, a DataTable or a list) the items are the rows of that list,
' rebuilt whenever it changes, one sub item per column's DataPropertyName. The list opens with the
' DropDownButton; DropDownClosed fires when it closes, and Modified tells whether the user changed
' the text or picked an item since the code last set it.
Imports System.ComponentModel
Imports GrapeCity.Win.Editors.ComboList

Namespace GrapeCity.Win.Editors

    Public Class GcComboBox
        Inherits ComboBox
        Implements ISupportInitialize, IShortcutTarget

        Private ReadOnly _items As ListItemCollection
        Private ReadOnly _columns As ListColumnCollection
        Private ReadOnly _dropDown As DropDownSettings
        Private ReadOnly _headerPane As New ListHeaderPaneSettings()
        Private ReadOnly _statusBar As New StatusBarSettings()
        Private ReadOnly _sideButtons As SideButtonCollection
        Private _dataSource As Object
        Private _dataMember As String = ""
        Private _boundList As IList
        Private _listDirty As Boolean
        Private _settingText As Boolean
        Private _filling As Boolean     ' a binding is setting Tag or Text from the data source
        Private _modified As Boolean
        Private _readOnly As Boolean
        Private _textSubItemIndex As Integer
        Private _alignment As System.Drawing.ContentAlignment = System.Drawing.ContentAlignment.MiddleLeft

        Public Sub New()
            _items = New ListItemCollection(Me)
            _columns = New ListColumnCollection(Me)
            _dropDown = New DropDownSettings(Me)
            _sideButtons = New SideButtonCollection(Me)
            DrawMode = DrawMode.OwnerDrawFixed
            IntegralHeight = False
            FollowRow(Me, Sub() _filling = True)
        End Sub

        Public Sub New(ByVal container As IContainer)
            Me.New()
            container.Add(Me)
        End Sub

        Public Shadows ReadOnly Property Items() As ListItemCollection
            Get
                Return _items
            End Get
        End Property

        Friend ReadOnly Property BaseItems() As ObjectCollection
            Get
                Return MyBase.Items
            End Get
        End Property

        Public ReadOnly Property ListColumns() As ListColumnCollection
            Get
                Return _columns
            End Get
        End Property

        Public Shadows ReadOnly Property DropDown() As DropDownSettings
            Get
                Return _dropDown
            End Get
        End Property

        Public ReadOnly Property ListHeaderPane() As ListHeaderPaneSettings
            Get
                Return _headerPane
            End Get
        End Property

        Public ReadOnly Property StatusBar() As StatusBarSettings
            Get
                Return _statusBar
            End Get
        End Property

        Public ReadOnly Property SideButtons() As SideButtonCollection
            Get
                Return _sideButtons
            End Get
        End Property

        ''' <summary>
        ''' This stub only stores ShowOverflowTip, so no tooltip with the full text appears when the
        ''' text does not fit; in InputMan, True shows one.
        ''' </summary>
        Public Property ShowOverflowTip() As Boolean
        Public Property AutoGenerateColumns() As Boolean = True
        Public Property ValueSubItemIndex() As Integer

        Public Property TextSubItemIndex() As Integer
            Get
                Return _textSubItemIndex
            End Get
            Set(ByVal value As Integer)
                _textSubItemIndex = value
                RedrawItems()
            End Set
        End Property

        ' Kept only: the text part of a ComboBox has no alignment of its own.
        Public Property ContentAlignment() As System.Drawing.ContentAlignment
            Get
                Return _alignment
            End Get
            Set(ByVal value As System.Drawing.ContentAlignment)
                _alignment = value
            End Set
        End Property

        ' A read-only box keeps its text: keys, the wheel and the list change nothing.
        Public Property [ReadOnly]() As Boolean
            Get
                Return _readOnly
            End Get
            Set(ByVal value As Boolean)
                _readOnly = value
            End Set
        End Property

        Public Shadows Property DataSource() As Object
            Get
                Return _dataSource
            End Get
            Set(ByVal value As Object)
                _dataSource = value
                Rebind()
            End Set
        End Property

        Public Property DataMember() As String
            Get
                Return _dataMember
            End Get
            Set(ByVal value As String)
                _dataMember = If(value, "")
                Rebind()
            End Set
        End Property

        ' Text set by code leaves Modified False; an item whose text matches becomes selected. It is
        ' written back to its binding, as GcTextBox's is.
        Public Overrides Property Text() As String
            Get
                Return MyBase.Text
            End Get
            Set(ByVal value As String)
                EnsureItems()
                Dim changed = value <> MyBase.Text
                _settingText = True
                Try
                    MyBase.Text = value
                Finally
                    _settingText = False
                End Try
                _modified = False
                WriteBack(Me, changed, _filling, "Text")
            End Set
        End Property

        ' Tag set by code is written back as Text is (the designers bind codes to Tag).
        <Bindable(True)>
        Public Shadows Property Tag() As Object
            Get
                Return MyBase.Tag
            End Get
            Set(ByVal value As Object)
                Dim changed = Not Equals(value, MyBase.Tag)
                MyBase.Tag = value
                WriteBack(Me, changed, _filling, "Tag")
            End Set
        End Property

        Public Property Modified() As Boolean
            Get
                Return _modified
            End Get
            Set(ByVal value As Boolean)
                _modified = value
            End Set
        End Property

        Public Shadows Property SelectedItem() As ListItem
            Get
                Dim i = SelectedIndex
                Return If(i < 0, Nothing, _items(i))
            End Get
            Set(ByVal value As ListItem)
                SelectedIndex = If(value Is Nothing, -1, _items.IndexOf(value))
            End Set
        End Property

        Public Shadows Property SelectedValue() As Object
            Get
                Dim li = SelectedItem
                If li Is Nothing OrElse ValueSubItemIndex >= li.SubItems.Count Then Return Nothing
                Return li.SubItems(ValueSubItemIndex).Value
            End Get
            Set(ByVal value As Object)
                For i = 0 To _items.Count - 1
                    Dim li = _items(i)
                    If ValueSubItemIndex < li.SubItems.Count AndAlso Object.Equals(li.SubItems(ValueSubItemIndex).Value, value) Then
                        SelectedIndex = i
                        Return
                    End If
                Next
                SelectedIndex = -1
            End Set
        End Property

        ' Empties the text (the items stay).
        Public Sub Clear()
            _settingText = True
            Try
                SelectedIndex = -1
                MyBase.Text = ""
            Finally
                _settingText = False
            End Try
            _modified = False
        End Sub

        ' ---- data source ----

        Private Sub Rebind()
            Dim bl = TryCast(_boundList, IBindingList)
            If bl IsNot Nothing Then RemoveHandler bl.ListChanged, AddressOf BoundList_ListChanged
            _boundList = Nothing
            Dim src = _dataSource
            ' A BindingSource over a DataSet with the table named by DataMember: the list is that table.
            Dim bs = TryCast(src, BindingSource)
            If bs IsNot Nothing AndAlso _dataMember <> "" AndAlso String.IsNullOrEmpty(bs.DataMember) Then
                RemoveHandler bs.DataSourceChanged, AddressOf BindingSource_DataSourceChanged
                AddHandler bs.DataSourceChanged, AddressOf BindingSource_DataSourceChanged
                src = bs.DataSource
            End If
            If TypeOf src Is DataSet Then
                Dim ds = DirectCast(src, DataSet)
                If _dataMember <> "" AndAlso ds.Tables.Contains(_dataMember) Then _boundList = ds.Tables(_dataMember).DefaultView
            ElseIf TypeOf src Is IListSource Then
                _boundList = DirectCast(src, IListSource).GetList()
            ElseIf TypeOf src Is IList Then
                _boundList = DirectCast(src, IList)
            End If
            bl = TryCast(_boundList, IBindingList)
            If bl IsNot Nothing Then AddHandler bl.ListChanged, AddressOf BoundList_ListChanged
            _listDirty = _boundList IsNot Nothing
        End Sub

        Private Sub BindingSource_DataSourceChanged(ByVal sender As Object, ByVal e As EventArgs)
            Rebind()
        End Sub

        Private Sub BoundList_ListChanged(ByVal sender As Object, ByVal e As ListChangedEventArgs)
            _listDirty = True
        End Sub

        ' Rebuilds the items from the data source when it has changed; the text stays as it was.
        Friend Sub EnsureItems()
            If Not _listDirty Then Return
            _listDirty = False
            Dim list = _boundList
            If list Is Nothing Then Return
            Dim props = ListBindingHelper.GetListItemProperties(list)
            Dim names As New List(Of String)
            For Each c In _columns
                names.Add(c.DataPropertyName)
            Next
            If names.Count = 0 AndAlso AutoGenerateColumns Then
                For Each p As PropertyDescriptor In props
                    names.Add(p.Name)
                Next
            End If
            Dim text = MyBase.Text
            _settingText = True
            BeginUpdate()
            Try
                MyBase.Items.Clear()
                For Each row In list
                    Dim li As New ListItem()
                    For Each n In names
                        Dim p = If(n = "", Nothing, props.Find(n, True))
                        li.SubItems.Add(If(p Is Nothing, Nothing, p.GetValue(row)))
                    Next
                    li.Owner = Me
                    MyBase.Items.Add(li)
                Next
                If MyBase.Text <> text Then MyBase.Text = text
            Finally
                EndUpdate()
                _settingText = False
            End Try
        End Sub

        ' Redraws the item texts after TextSubItemIndex changes.
        Private Sub RedrawItems()
            If MyBase.Items.Count = 0 Then Return
            Dim i = SelectedIndex
            Dim all(MyBase.Items.Count - 1) As Object
            MyBase.Items.CopyTo(all, 0)
            _settingText = True
            Try
                MyBase.Items.Clear()
                MyBase.Items.AddRange(all)
                If i >= 0 Then SelectedIndex = i
            Finally
                _settingText = False
            End Try
        End Sub

        ' ---- drop-down ----

        Friend Sub ApplyDropDownSize()
            If _columns Is Nothing OrElse _dropDown Is Nothing Then Return ' still in the base constructor
            Dim w = 0
            For Each c In _columns
                w += c.Width
            Next
            If w > 0 Then w += SystemInformation.VerticalScrollBarWidth + 4
            DropDownWidth = Math.Max(Math.Max(Width, 1), Math.Max(_dropDown.Size.Width, w))
            If _dropDown.Size.Height > 0 Then DropDownHeight = Math.Max(ItemHeight + 2, _dropDown.Size.Height)
        End Sub

        Protected Overrides Sub OnDropDown(ByVal e As EventArgs)
            EnsureItems()
            ApplyDropDownSize()
            MyBase.OnDropDown(e)
            If _readOnly AndAlso IsHandleCreated Then BeginInvoke(New MethodInvoker(Sub() DroppedDown = False))
        End Sub

        Protected Overrides Sub OnResize(ByVal e As EventArgs)
            MyBase.OnResize(e)
            ApplyDropDownSize()
        End Sub

        Protected Overrides Sub OnDrawItem(ByVal e As DrawItemEventArgs)
            e.DrawBackground()
            If e.Index >= 0 AndAlso e.Index < MyBase.Items.Count Then
                Dim li = TryCast(MyBase.Items(e.Index), ListItem)
                Dim flags = TextFormatFlags.SingleLine Or TextFormatFlags.VerticalCenter Or TextFormatFlags.EndEllipsis Or TextFormatFlags.NoPrefix
                If li Is Nothing OrElse _columns.Count = 0 OrElse (e.State And DrawItemState.ComboBoxEdit) <> 0 Then
                    TextRenderer.DrawText(e.Graphics, GetItemText(MyBase.Items(e.Index)), e.Font, e.Bounds, e.ForeColor, flags)
                Else
                    Dim x = e.Bounds.X
                    For c = 0 To _columns.Count - 1
                        Dim col = _columns(c)
                        Dim r As New System.Drawing.Rectangle(x + 2, e.Bounds.Y, Math.Max(0, col.Width - 4), e.Bounds.Height)
                        Dim align = ToHorizontal(col.DefaultSubItem.ContentAlignment)
                        Dim f = flags Or If(align = HorizontalAlignment.Right, TextFormatFlags.Right, If(align = HorizontalAlignment.Center, TextFormatFlags.HorizontalCenter, TextFormatFlags.Left))
                        TextRenderer.DrawText(e.Graphics, li.SubItemText(c), e.Font, r, e.ForeColor, f)
                        x += col.Width
                    Next
                End If
            End If
            e.DrawFocusRectangle()
            MyBase.OnDrawItem(e)
        End Sub

        ' ---- user changes ----

        Protected Overrides Sub OnTextChanged(ByVal e As EventArgs)
            If Not _settingText Then _modified = True
            MyBase.OnTextChanged(e)
        End Sub

        Protected Overrides Sub OnSelectionChangeCommitted(ByVal e As EventArgs)
            If Not _settingText Then _modified = True
            MyBase.OnSelectionChangeCommitted(e)
        End Sub

        Protected Overrides Sub OnKeyDown(ByVal e As KeyEventArgs)
            If _readOnly Then
                Select Case e.KeyCode
                    Case Keys.Delete, Keys.Back, Keys.Up, Keys.Down, Keys.PageUp, Keys.PageDown, Keys.F4
                        e.Handled = True
                        e.SuppressKeyPress = True
                        Return
                End Select
            End If
            MyBase.OnKeyDown(e)
        End Sub

        Protected Overrides Sub OnKeyPress(ByVal e As KeyPressEventArgs)
            If _readOnly Then e.Handled = True
            MyBase.OnKeyPress(e)
        End Sub

        Protected Overrides Sub OnMouseWheel(ByVal e As MouseEventArgs)
            Dim h = TryCast(e, HandledMouseEventArgs)
            If _readOnly AndAlso h IsNot Nothing Then
                h.Handled = True
                Return
            End If
            MyBase.OnMouseWheel(e)
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
            ApplyDropDownSize()
        End Sub

        Private Function DoShortcut(ByVal action As String) As Boolean Implements IShortcutTarget.DoShortcut
            If action <> "ShortcutClear" OrElse _readOnly Then Return False
            Clear()
            _modified = True
            Return True
        End Function
    End Class

End Namespace
