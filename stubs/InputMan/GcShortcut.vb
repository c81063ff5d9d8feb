' Stand-in for GrapeCity InputMan (GrapeCity.Win.Editors): the key shortcuts the designers register.
' A registered key pressed in the control runs the named action on its target control.
Imports System.ComponentModel

Namespace GrapeCity.Win.Editors

    Public Class ShortcutCollection
        Friend ReadOnly Keys As Keys()
        Friend ReadOnly Targets As Object()
        Friend ReadOnly Actions As String()

        Public Sub New(ByVal keys As Keys(), ByVal targets As Object(), ByVal actions As String())
            Me.Keys = keys
            Me.Targets = targets
            Me.Actions = actions
        End Sub
    End Class

    Public Class GcShortcut
        Inherits Component

        Private ReadOnly _shortcuts As New Dictionary(Of Control, ShortcutCollection)

        Public Sub New()
        End Sub

        Public Sub New(ByVal container As IContainer)
            container.Add(Me)
        End Sub

        Public Sub SetShortcuts(ByVal control As Control, ByVal shortcuts As ShortcutCollection)
            If Not _shortcuts.ContainsKey(control) Then
                AddHandler control.KeyDown, AddressOf Control_KeyDown
            End If
            _shortcuts(control) = shortcuts
        End Sub

        Public Function GetShortcuts(ByVal control As Control) As ShortcutCollection
            Dim s As ShortcutCollection = Nothing
            _shortcuts.TryGetValue(control, s)
            Return s
        End Function

        Private Sub Control_KeyDown(ByVal sender As Object, ByVal e As KeyEventArgs)
            Dim s As ShortcutCollection = Nothing
            If Not _shortcuts.TryGetValue(DirectCast(sender, Control), s) Then Return
            For i = 0 To s.Keys.Length - 1
                If s.Keys(i) = e.KeyData Then
                    ' Only a target that implements IShortcutTarget acts, and GcShortcut itself
                    ' does not. InputMan also takes the GcShortcut component as a target, for its
                    ' focus-moving actions. In this stub such a key is left unhandled and reaches
                    ' the control.
                    Dim t = TryCast(s.Targets(i), IShortcutTarget)
                    If t IsNot Nothing AndAlso t.DoShortcut(s.Actions(i)) Then
                        e.Handled = True
                        e.SuppressKeyPress = True
                    End If
                    Return
                End If
            Next
        End Sub
    End Class

End Namespace
