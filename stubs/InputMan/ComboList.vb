' Stand-in for GrapeCity InputMan (GrapeCity.Win.Editors.ComboList): settings of a GcComboBox's
' drop-down list, written from BankPaider's designers.
Namespace GrapeCity.Win.Editors.ComboList

    ' GcComboBox.DropDown: the size of the list when it is open.
    Public Class DropDownSettings
        Private ReadOnly _owner As GrapeCity.Win.Editors.GcComboBox
        Private _size As System.Drawing.Size = New System.Drawing.Size(0, 120)

        Friend Sub New(ByVal owner As GrapeCity.Win.Editors.GcComboBox)
            _owner = owner
        End Sub

        Public Property Size() As System.Drawing.Size
            Get
                Return _size
            End Get
            Set(ByVal value As System.Drawing.Size)
                _size = value
                _owner.ApplyDropDownSize()
            End Set
        End Property
    End Class

    ' GcComboBox.ListHeaderPane: the column header row of the list (kept, not drawn).
    Public Class ListHeaderPaneSettings
        Public Property Height() As Integer = 22
        Public Property Visible() As Boolean = True
    End Class

    ' GcComboBox.StatusBar: the help text of the box (kept only).
    Public Class StatusBarSettings
        Public Property Text() As String = ""
    End Class

End Namespace
