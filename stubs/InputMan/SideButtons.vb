' Stand-in for GrapeCity InputMan (GrapeCity.Win.Editors): the side buttons the designers attach to
' the editors. Written from BankPaider's calls; a DropDownButton on a GcComboBox opens its list.
Namespace GrapeCity.Win.Editors

    Public MustInherit Class SideButtonBase
        Friend Owner As Control
    End Class

    Public Class DropDownButton
        Inherits SideButtonBase

        ' Opens the drop-down of the control the button sits on, as its arrow does.
        Public Sub PerformClick()
            Dim cb = TryCast(Owner, ComboBox)
            If cb IsNot Nothing Then cb.DroppedDown = True
        End Sub
    End Class

    Public Class SideButtonCollection
        Inherits System.Collections.ObjectModel.Collection(Of SideButtonBase)

        Private ReadOnly _owner As Control

        Friend Sub New(ByVal owner As Control)
            _owner = owner
        End Sub

        Public Sub AddRange(ByVal buttons As SideButtonBase())
            For Each b In buttons
                Add(b)
            Next
        End Sub

        Protected Overrides Sub InsertItem(ByVal index As Integer, ByVal item As SideButtonBase)
            item.Owner = _owner
            MyBase.InsertItem(index, item)
        End Sub
    End Class

    ' Helpers the editors share.
    Friend Module EditorHelper

        Friend Function ToHorizontal(ByVal a As System.Drawing.ContentAlignment) As HorizontalAlignment
            Select Case a
                Case System.Drawing.ContentAlignment.TopCenter, System.Drawing.ContentAlignment.MiddleCenter, System.Drawing.ContentAlignment.BottomCenter
                    Return HorizontalAlignment.Center
                Case System.Drawing.ContentAlignment.TopRight, System.Drawing.ContentAlignment.MiddleRight, System.Drawing.ContentAlignment.BottomRight
                    Return HorizontalAlignment.Right
                Case Else
                    Return HorizontalAlignment.Left
            End Select
        End Function

        ' A Binding to the Value property of c hands its data-source value through convert first
        ' (DBNull and Nothing become Nothing, and Nothing goes back as DBNull), so an Integer or a
        ' DateTime column fills a Nullable Value on Mono's WinForms as on .NET's. Mono swaps DBNull
        ' for the binding's NullValue before formatting; a marker there keeps it from converting
        ' DBNull itself.
        Friend Sub ConvertValueBindings(ByVal c As Control, ByVal convert As Func(Of Object, Object))
            AddHandler c.DataBindings.CollectionChanged,
                Sub(sender As Object, e As System.ComponentModel.CollectionChangeEventArgs)
                    Dim b = TryCast(e.Element, Binding)
                    If e.Action <> System.ComponentModel.CollectionChangeAction.Add OrElse b Is Nothing OrElse b.PropertyName <> "Value" Then Return
                    b.NullValue = NullMarker
                    AddHandler b.Format, Sub(s As Object, ce As ConvertEventArgs)
                                             If ce.Value Is Nothing OrElse TypeOf ce.Value Is DBNull OrElse ce.Value Is NullMarker Then
                                                 ce.Value = Nothing
                                             Else
                                                 ce.Value = convert(ce.Value)
                                             End If
                                         End Sub
                    AddHandler b.Parse, Sub(s As Object, ce As ConvertEventArgs)
                                            If ce.Value Is Nothing Then ce.Value = DBNull.Value
                                        End Sub
                End Sub
        End Sub

        Private ReadOnly NullMarker As New Object()

        ' Mono's EndCurrentEdit does not first pull every control's value into the data source as .NET's
        ' does, so a bound property that code changed is written back at once; one that its binding set
        ' (filling, from the binding's Format) is not.
        Friend Sub WriteBack(ByVal c As Control, ByVal changed As Boolean, ByRef filling As Boolean, ByVal ParamArray props() As String)
            If filling Then
                filling = False
            ElseIf changed Then
                For Each b As Binding In c.DataBindings
                    If Array.IndexOf(props, b.PropertyName) >= 0 AndAlso b.IsBinding Then b.WriteValue()
                Next
                _writing = False
            End If
        End Sub

        ' A box follows its row as under .NET. Mono's CurrencyManager shows a value that code puts into
        ' the current row only while it edits that row, and then refills every box from the row whenever
        ' one binding writes back, so that the second binding of a box (Tag, then Text) loses its value
        ' before it is written. Here a change of the current row is shown at once, and the change that a
        ' binding's write makes refills no box.
        Private _writing As Boolean     ' from a binding's Parse until its list tells of the change or the write is over
        Private _written As System.ComponentModel.ListChangedEventArgs
        ' Each binding's Format also calls filling (the box then writes nothing back). An empty box bound by
        ' Text to a number column reads back as DBNull: .NET's Binding reads Text back only once it changed;
        ' Mono's does so on every Validating (and Mono's Form.Close validates every control), where "" would
        ' fail as a number and cancel the close.
        Friend Sub FollowRow(ByVal c As Control, ByVal filling As Action)
            AddHandler c.DataBindings.CollectionChanged,
                Sub(sender As Object, e As System.ComponentModel.CollectionChangeEventArgs)
                    Dim b = TryCast(e.Element, Binding)
                    If e.Action <> System.ComponentModel.CollectionChangeAction.Add OrElse b Is Nothing Then Return
                    AddHandler b.Format, Sub(s As Object, ce As ConvertEventArgs) filling()
                    If b.PropertyName = "Text" Then
                        AddHandler b.Parse, Sub(s As Object, ce As ConvertEventArgs)
                                                If "".Equals(ce.Value) AndAlso ce.DesiredType IsNot GetType(String) Then ce.Value = DBNull.Value
                                            End Sub
                    End If
                    Dim list = TryCast(b.DataSource, System.ComponentModel.IBindingList)
                    If list Is Nothing Then Return
                    AddHandler b.Parse, Sub(s As Object, ce As ConvertEventArgs) _writing = True
                    ' After the binding's own Validating handler: its write is over even where the list tells
                    ' of none (a row in edit).
                    AddHandler c.Validating, Sub(s As Object, ce As System.ComponentModel.CancelEventArgs) _writing = False
                    AddHandler b.Format, Sub(s As Object, ce As ConvertEventArgs)
                                             If _writing Then ce.Value = System.ComponentModel.TypeDescriptor.GetProperties(c)(b.PropertyName).GetValue(c)
                                         End Sub
                    ' Mono's CurrencyManager hears of the change first.
                    AddHandler list.ListChanged,
                        Sub(s As Object, le As System.ComponentModel.ListChangedEventArgs)
                            If _writing Then
                                _writing = False
                                _written = le
                            ElseIf le IsNot _written AndAlso le.ListChangedType = System.ComponentModel.ListChangedType.ItemChanged AndAlso
                                   b.IsBinding AndAlso le.NewIndex = b.BindingManagerBase.Position Then
                                b.ReadValue()
                            End If
                        End Sub
                End Sub
        End Sub

    End Module

    ' What a GcShortcut key does to the control it is set for.
    Friend Interface IShortcutTarget
        Function DoShortcut(ByVal action As String) As Boolean
    End Interface

End Namespace
