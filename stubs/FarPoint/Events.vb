' Stand-in for FarPoint Spread for Windows Forms (namespace FarPoint.Win.Spread): the event
' arguments FpSpread raises, the key-to-action input maps and the control's setting enums.
' Written from BankPaider's calls.

Namespace FarPoint.Win.Spread

    Public Enum ScrollBarPolicy
        AsNeeded
        Always
        Never
    End Enum

    Public Enum TabStripPolicy
        AsNeeded
        Always
        Never
    End Enum

    Public Enum TextTipPolicy
        Off
        Floating
    End Enum

    Public Enum ButtonDrawModes
        Always
        CurrentCell
    End Enum

    Public Enum BorderCollapse
        Separate
        Collapse
    End Enum

    Public Enum VerticalPosition
        Top
        Center
        Bottom
        Nearest
    End Enum

    <Flags()> Public Enum SelectionBlockOptions
        None = 0
        Cells = 1
        Rows = 2
        Columns = 4
    End Enum

    Public Enum InputMapMode
        WhenFocused
        WhenAncestorOfFocused
    End Enum

    ''' <summary>The actions an input map can bind a key to.</summary>
    Public Class SpreadActions
        Public Const MoveToNextColumn As String = "MoveToNextColumn"
        Public Const MoveToPreviousColumn As String = "MoveToPreviousColumn"
        Public Const MoveToNextRow As String = "MoveToNextRow"
        Public Const MoveToPreviousRow As String = "MoveToPreviousRow"
        Public Const StartEditing As String = "StartEditing"
        Public Const CancelEditing As String = "CancelEditing"
    End Class

    ''' <summary>A key with its modifiers.</summary>
    Public Class Keystroke
        Public ReadOnly Property KeyCode As Keys
        Public ReadOnly Property Modifiers As Keys

        Public Sub New(ByVal keyCode As Keys, ByVal modifiers As Keys)
            Me.KeyCode = keyCode And Keys.KeyCode
            Me.Modifiers = modifiers And Keys.Modifiers
        End Sub

        Public Overrides Function Equals(ByVal obj As Object) As Boolean
            Dim k = TryCast(obj, Keystroke)
            Return k IsNot Nothing AndAlso k.KeyCode = KeyCode AndAlso k.Modifiers = Modifiers
        End Function

        Public Overrides Function GetHashCode() As Integer
            Return CInt(KeyCode) Xor CInt(Modifiers)
        End Function
    End Class

    ''' <summary>Which action a key does: one map while the grid has the focus (WhenFocused),
    ''' one while a cell editor has it (WhenAncestorOfFocused).</summary>
    Public Class InputMap
        Private ReadOnly map As New Dictionary(Of Keystroke, Object)

        Public Sub Put(ByVal keystroke As Keystroke, ByVal actionMapKey As Object)
            If actionMapKey Is Nothing Then
                map.Remove(keystroke)
            Else
                map(keystroke) = actionMapKey
            End If
        End Sub

        Public Function [Get](ByVal keystroke As Keystroke) As Object
            Dim a As Object = Nothing
            map.TryGetValue(keystroke, a)
            Return a
        End Function
    End Class

    Public Class EnterCellEventArgs
        Inherits EventArgs

        Public ReadOnly Property Row As Integer
        Public ReadOnly Property Column As Integer

        Public Sub New(ByVal row As Integer, ByVal column As Integer)
            Me.Row = row
            Me.Column = column
        End Sub
    End Class

    ''' <summary>Raised before the active cell moves; Cancel keeps it where it is.</summary>
    Public Class LeaveCellEventArgs
        Inherits EventArgs

        Public ReadOnly Property Row As Integer
        Public ReadOnly Property Column As Integer
        Public ReadOnly Property NewRow As Integer
        Public ReadOnly Property NewColumn As Integer
        Public Property Cancel As Boolean

        Public Sub New(ByVal row As Integer, ByVal column As Integer, ByVal newRow As Integer, ByVal newColumn As Integer)
            Me.Row = row
            Me.Column = column
            Me.NewRow = newRow
            Me.NewColumn = newColumn
        End Sub
    End Class

    Public Class CellClickEventArgs
        Inherits EventArgs

        Public ReadOnly Property Row As Integer
        Public ReadOnly Property Column As Integer
        ''' <summary>True when the click was on a column header cell, Row then being the header's row.</summary>
        Public ReadOnly Property ColumnHeader As Boolean

        Public Sub New(ByVal row As Integer, ByVal column As Integer, Optional ByVal columnHeader As Boolean = False)
            Me.Row = row
            Me.Column = column
            Me.ColumnHeader = columnHeader
        End Sub
    End Class

    ''' <summary>Raised about the control editing a cell (ComboCloseUp passes the FpCombo).</summary>
    Public Class EditorNotifyEventArgs
        Inherits EventArgs

        Public ReadOnly Property EditingControl As Control
        Public ReadOnly Property Row As Integer
        Public ReadOnly Property Column As Integer

        Public Sub New(ByVal editingControl As Control, ByVal row As Integer, ByVal column As Integer)
            Me.EditingControl = editingControl
            Me.Row = row
            Me.Column = column
        End Sub
    End Class

    ''' <summary>Raised before a cell's drop-down (combo list, or the F4 pop-up of a date or
    ''' number cell) opens; Cancel keeps it shut.</summary>
    Public Class SubEditorOpeningEventArgs
        Inherits EventArgs

        Public ReadOnly Property Row As Integer
        Public ReadOnly Property Column As Integer
        Public Property Cancel As Boolean

        Public Sub New(ByVal row As Integer, ByVal column As Integer)
            Me.Row = row
            Me.Column = column
        End Sub
    End Class

    ''' <summary>Raised when the user changes the selection; View.Sheets gives the selections.</summary>
    Public Class SelectionChangedEventArgs
        Inherits EventArgs

        Public ReadOnly Property View As FpSpread

        Public Sub New(ByVal view As FpSpread)
            Me.View = view
        End Sub
    End Class

End Namespace
