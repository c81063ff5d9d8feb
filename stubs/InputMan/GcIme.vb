' Stand-in for GrapeCity InputMan (GrapeCity.Win.Editors): the IME settings extender. This machine
' has no IME, so no reading string is ever produced: the settings are only kept.
Imports System.ComponentModel

Namespace GrapeCity.Win.Editors

    Public Enum ReadingStringOutputMode
        All
        Hiragana
        Katakana
    End Enum

    Public Class ReadingStringOutput
        Private ReadOnly _target As Control
        Private ReadOnly _mode As ReadingStringOutputMode

        Public Sub New(ByVal target As Control, ByVal mode As ReadingStringOutputMode)
            _target = target
            _mode = mode
        End Sub

        Public ReadOnly Property Target() As Control
            Get
                Return _target
            End Get
        End Property

        Public ReadOnly Property Mode() As ReadingStringOutputMode
            Get
                Return _mode
            End Get
        End Property
    End Class

    Public Class GcIme
        Inherits Component

        Private ReadOnly _outputs As New Dictionary(Of Control, ReadingStringOutput)

        Public Sub New()
        End Sub

        Public Sub New(ByVal container As IContainer)
            container.Add(Me)
        End Sub

        Public Sub SetReadingStringOutput(ByVal control As Control, ByVal output As ReadingStringOutput)
            _outputs(control) = output
        End Sub

        Public Function GetReadingStringOutput(ByVal control As Control) As ReadingStringOutput
            Dim o As ReadingStringOutput = Nothing
            _outputs.TryGetValue(control, o)
            Return o
        End Function
    End Class

End Namespace
