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
        ' does, so a bound property set by code is written back at once (not from inside another write-back,
        ' whose refill of the row's fields would loop).
        Private _writing As Boolean
        Friend Sub WriteBack(ByVal c As Control, ByVal prop As String)
            If _writing Then Return
            _writing = True
            Try
                For Each b As Binding In c.DataBindings
                    If b.PropertyName = prop AndAlso b.IsBinding Then b.WriteValue()
                Next
            Finally
                _writing = False
            End Try
        End Sub

    End Module

    ' What a GcShortcut key does to the control it is set for.
    Friend Interface IShortcutTarget
        Function DoShortcut(ByVal action As String) As Boolean
    End Interface

End Namespace
