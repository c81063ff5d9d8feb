' Stand-in for ActiveReports (DataDynamics.ActiveReports): sections with their controls, the report's
' fields and page settings, written from BankPaider's reports.
Imports System.ComponentModel
Imports DataDynamics.ActiveReports.Document

Namespace DataDynamics.ActiveReports

    ''' <summary>A band of the report (inches high) holding controls. The run raises Format, BeforePrint and AfterPrint each time it is laid out.</summary>
    Public MustInherit Class Section
        Inherits Component

        Public Property Name As String
        Public Property Height As Single
        Public Property Visible As Boolean = True
        Public Property ColumnSpacing As Single
        Public ReadOnly Property Controls As New ControlCollection

        Public Event Format As EventHandler
        Public Event BeforePrint As EventHandler
        Public Event AfterPrint As EventHandler

        Friend Sub OnFormat()
            For Each c In Controls
                Dim tb = TryCast(c, TextBox)
                Dim rpt = Report
                If tb IsNot Nothing AndAlso Not String.IsNullOrEmpty(tb.DataField) AndAlso rpt IsNot Nothing AndAlso rpt.Fields.Contains(tb.DataField) Then
                    tb.Value = rpt.Fields(tb.DataField).Value
                End If
            Next
            RaiseEvent Format(Me, EventArgs.Empty)
        End Sub

        ''' <summary>Raises BeforePrint, puts the controls on the page with the section's corner at (x, y), raises AfterPrint.</summary>
        Friend Sub Print(ByVal page As Page, ByVal x As Single, ByVal y As Single, ByVal normal As Dictionary(Of String, String))
            RaiseEvent BeforePrint(Me, EventArgs.Empty)
            For Each c In Controls
                If c.Visible Then c.Render(page, x, y, normal)
            Next
            RaiseEvent AfterPrint(Me, EventArgs.Empty)
        End Sub

        Friend Property Report As ActiveReport3
    End Class

    Public Class PageHeader
        Inherits Section
    End Class

    Public Class Detail
        Inherits Section
    End Class

    Public Class PageFooter
        Inherits Section
    End Class

    Public Class ControlCollection
        Implements IEnumerable(Of ARControl)

        Private ReadOnly mList As New List(Of ARControl)

        Public Sub Add(ByVal c As ARControl)
            If Not String.IsNullOrEmpty(c.Name) AndAlso Find(c.Name) IsNot Nothing Then
                Throw New ArgumentException("A control named " & c.Name & " is already in this section.")
            End If
            mList.Add(c)
        End Sub

        Public Sub AddRange(ByVal cs As ARControl())
            For Each c In cs
                Add(c)
            Next
        End Sub

        Public ReadOnly Property Count As Integer
            Get
                Return mList.Count
            End Get
        End Property

        Default Public ReadOnly Property Item(ByVal index As Integer) As ARControl
            Get
                Return mList(index)
            End Get
        End Property

        ''' <summary>The control with this name, or Nothing.</summary>
        Default Public ReadOnly Property Item(ByVal name As String) As ARControl
            Get
                Return Find(name)
            End Get
        End Property

        Private Function Find(ByVal name As String) As ARControl
            Return mList.Find(Function(c) String.Equals(c.Name, name, StringComparison.OrdinalIgnoreCase))
        End Function

        Public Function GetEnumerator() As IEnumerator(Of ARControl) Implements IEnumerable(Of ARControl).GetEnumerator
            Return mList.GetEnumerator
        End Function

        Private Function GetEnumerator1() As IEnumerator Implements IEnumerable.GetEnumerator
            Return mList.GetEnumerator
        End Function
    End Class

    Public Class SectionCollection
        Inherits Collections.ObjectModel.Collection(Of Section)

        Friend Owner As ActiveReport3

        Protected Overrides Sub InsertItem(ByVal index As Integer, ByVal item As Section)
            item.Report = Owner
            MyBase.InsertItem(index, item)
        End Sub
    End Class

    Public Class Field
        Public Property Name As String
        Public Property Value As Object
    End Class

    ''' <summary>The report's named values; a bound run fills those named like the data source's columns from each row.</summary>
    Public Class FieldCollection
        Inherits Collections.ObjectModel.KeyedCollection(Of String, Field)

        Public Sub New()
            MyBase.New(StringComparer.OrdinalIgnoreCase)
        End Sub

        Public Overloads Function Add(ByVal name As String) As Field
            If Contains(name) Then Return Me(name)
            Dim f As New Field With {.Name = name}
            Add(f)
            Return f
        End Function

        Protected Overrides Function GetKeyForItem(ByVal item As Field) As String
            Return item.Name
        End Function
    End Class

    Public Class Margins
        Public Property Top As Single = 1
        Public Property Left As Single = 1
        Public Property Bottom As Single = 1
        Public Property Right As Single = 1
    End Class

    ''' <summary>Paper size in inches as if portrait; Landscape lays the page out turned.</summary>
    Public Class PageSettings
        Private mKind As Printing.PaperKind = Printing.PaperKind.Letter

        Public Property Margins As New Margins
        Public Property Orientation As PageOrientation
        Public Property PaperWidth As Single = 8.5!
        Public Property PaperHeight As Single = 11.0!

        ''' <summary>Setting a known kind also sets PaperWidth and PaperHeight.</summary>
        Public Property PaperKind As Printing.PaperKind
            Get
                Return mKind
            End Get
            Set(ByVal value As Printing.PaperKind)
                mKind = value
                ' Only these five kinds set PaperWidth and PaperHeight in this stub. Any other
                ' kind is stored, but the paper keeps the size it already had, so the layout uses
                ' that earlier size. ActiveReports instead takes the chosen kind's paper size.
                Select Case value
                    Case Printing.PaperKind.A3 : PaperWidth = 11.69! : PaperHeight = 16.54!
                    Case Printing.PaperKind.A4 : PaperWidth = 8.27! : PaperHeight = 11.69!
                    Case Printing.PaperKind.B4 : PaperWidth = 10.12! : PaperHeight = 14.33!
                    Case Printing.PaperKind.B5 : PaperWidth = 7.17! : PaperHeight = 10.12!
                    Case Printing.PaperKind.Letter : PaperWidth = 8.5! : PaperHeight = 11.0!
                End Select
            End Set
        End Property

        Friend ReadOnly Property PageSize As SizeF
            Get
                If Orientation = PageOrientation.Landscape Then
                    Return New SizeF(Math.Max(PaperWidth, PaperHeight), Math.Min(PaperWidth, PaperHeight))
                End If
                Return New SizeF(PaperWidth, PaperHeight)
            End Get
        End Property
    End Class

End Namespace
