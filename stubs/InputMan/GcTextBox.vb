' Stand-in for GrapeCity InputMan (GrapeCity.Win.Editors): GcTextBox, a plain WinForms TextBox with
' the few InputMan settings BankPaider's designers use. MaxLength counts characters.
Imports System.ComponentModel

Namespace GrapeCity.Win.Editors

    Public Class GcTextBox
        Inherits TextBox
        Implements ISupportInitialize, IShortcutTarget

        Private _settingText As Boolean
        Private _filling As Boolean     ' the binding is setting Text from the data source
        Private _modified As Boolean
        Private _alignment As System.Drawing.ContentAlignment = System.Drawing.ContentAlignment.MiddleLeft
        Private ReadOnly _sideButtons As SideButtonCollection

        Public Sub New()
            _sideButtons = New SideButtonCollection(Me)
            FollowRow(Me, Sub() _filling = True)
        End Sub

        Public Sub New(ByVal container As IContainer)
            Me.New()
            container.Add(Me)
        End Sub

        ' Text set by code (or by a binding) leaves Modified False; typing sets it.
        Public Overrides Property Text() As String
            Get
                Return MyBase.Text
            End Get
            Set(ByVal value As String)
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

        ' Tag set by code is written back to its binding as Text is (the designers bind codes to Tag).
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

        Public Shadows Property Modified() As Boolean
            Get
                Return _modified
            End Get
            Set(ByVal value As Boolean)
                _modified = value
            End Set
        End Property

        Protected Overrides Sub OnTextChanged(ByVal e As EventArgs)
            If Not _settingText Then _modified = True
            MyBase.OnTextChanged(e)
        End Sub

        Public Property ContentAlignment() As System.Drawing.ContentAlignment
            Get
                Return _alignment
            End Get
            Set(ByVal value As System.Drawing.ContentAlignment)
                _alignment = value
                TextAlign = ToHorizontal(value)
            End Set
        End Property

        ''' <summary>
        ''' The flag is only stored in this stub and no tip is ever shown, whereas InputMan shows a
        ''' tip with the text when it does not fit in the box.
        ''' </summary>
        Public Property ShowOverflowTip() As Boolean

        Public ReadOnly Property SideButtons() As SideButtonCollection
            Get
                Return _sideButtons
            End Get
        End Property

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub

        Private Function DoShortcut(ByVal action As String) As Boolean Implements IShortcutTarget.DoShortcut
            If action <> "ShortcutClear" OrElse [ReadOnly] Then Return False
            MyBase.Text = ""
            _modified = True
            Return True
        End Function
    End Class

End Namespace
