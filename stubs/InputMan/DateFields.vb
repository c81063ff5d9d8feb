' Stand-in for GrapeCity InputMan (GrapeCity.Win.Editors.Fields): the edit fields (Fields) and the
' display fields (DisplayFields) of GcDate, written from BankPaider's designers. Each field renders
' its part of the owner's Value; era and era year come from the ja-JP culture's JapaneseCalendar.
Imports System.Globalization

Namespace GrapeCity.Win.Editors.Fields

    Friend Enum DatePart
        Literal
        Era
        EraYear
        Year
        Month
        Day
        Weekday
        Hour
        Minute
    End Enum

    ' ---- edit fields (GcDate.Fields) ----

    Public MustInherit Class DateField
        Friend MustOverride ReadOnly Property Part() As DatePart
        Friend Overridable Function Render(ByVal d As Date) As String
            Return DateText.Render(Part, d, True)
        End Function
    End Class

    Public Class DateEraField
        Inherits DateField
        Friend Overrides ReadOnly Property Part() As DatePart
            Get
                Return DatePart.Era
            End Get
        End Property
    End Class

    Public Class DateEraYearField
        Inherits DateField
        Friend Overrides ReadOnly Property Part() As DatePart
            Get
                Return DatePart.EraYear
            End Get
        End Property
    End Class

    Public Class DateMonthField
        Inherits DateField
        Friend Overrides ReadOnly Property Part() As DatePart
            Get
                Return DatePart.Month
            End Get
        End Property
    End Class

    Public Class DateDayField
        Inherits DateField
        Friend Overrides ReadOnly Property Part() As DatePart
            Get
                Return DatePart.Day
            End Get
        End Property
    End Class

    Public Class DateHourField
        Inherits DateField
        Friend Overrides ReadOnly Property Part() As DatePart
            Get
                Return DatePart.Hour
            End Get
        End Property
    End Class

    Public Class DateMinuteField
        Inherits DateField
        Friend Overrides ReadOnly Property Part() As DatePart
            Get
                Return DatePart.Minute
            End Get
        End Property
    End Class

    Public Class DateLiteralField
        Inherits DateField

        Public Property Text() As String = ""

        Friend Overrides ReadOnly Property Part() As DatePart
            Get
                Return DatePart.Literal
            End Get
        End Property

        Friend Overrides Function Render(ByVal d As Date) As String
            Return Text
        End Function
    End Class

    Public Class DateFieldCollection
        Inherits System.Collections.ObjectModel.Collection(Of DateField)

        Public Sub AddRange(ByVal fields As DateField())
            For Each f In fields
                Add(f)
            Next
        End Sub
    End Class

    ' ---- display fields (GcDate.DisplayFields) ----

    Public MustInherit Class DateDisplayField
        Friend Owner As GrapeCity.Win.Editors.GcDate

        Friend MustOverride ReadOnly Property Part() As DatePart

        Friend Overridable Function Render(ByVal d As Date) As String
            Return DateText.Render(Part, d, False)
        End Function

        ' The field's part of the owner's current value ("" while the value is empty).
        Public Overridable Property Text() As String
            Get
                Dim v As Date? = Nothing
                If Owner IsNot Nothing Then v = Owner.Value
                Return If(v.HasValue, Render(v.Value), "")
            End Get
            Set(ByVal value As String)
            End Set
        End Property
    End Class

    Public MustInherit Class DateNumberDisplayField
        Inherits DateDisplayField

        Public Property ShowLeadingZero() As Boolean

        Friend Overrides Function Render(ByVal d As Date) As String
            Return DateText.Render(Part, d, ShowLeadingZero)
        End Function
    End Class

    Public Class DateEraDisplayField
        Inherits DateDisplayField
        Friend Overrides ReadOnly Property Part() As DatePart
            Get
                Return DatePart.Era
            End Get
        End Property
    End Class

    Public Class DateEraYearDisplayField
        Inherits DateNumberDisplayField
        Friend Overrides ReadOnly Property Part() As DatePart
            Get
                Return DatePart.EraYear
            End Get
        End Property
    End Class

    Public Class DateMonthDisplayField
        Inherits DateNumberDisplayField
        Friend Overrides ReadOnly Property Part() As DatePart
            Get
                Return DatePart.Month
            End Get
        End Property
    End Class

    Public Class DateDayDisplayField
        Inherits DateNumberDisplayField
        Friend Overrides ReadOnly Property Part() As DatePart
            Get
                Return DatePart.Day
            End Get
        End Property
    End Class

    Public Class DateHourDisplayField
        Inherits DateNumberDisplayField
        Friend Overrides ReadOnly Property Part() As DatePart
            Get
                Return DatePart.Hour
            End Get
        End Property
    End Class

    Public Class DateMinuteDisplayField
        Inherits DateNumberDisplayField
        Friend Overrides ReadOnly Property Part() As DatePart
            Get
                Return DatePart.Minute
            End Get
        End Property
    End Class

    ' The abbreviated day name of the culture (ja-JP: 月 火 水 木 金 土 日).
    Public Class DateWeekdayDisplayField
        Inherits DateDisplayField
        Friend Overrides ReadOnly Property Part() As DatePart
            Get
                Return DatePart.Weekday
            End Get
        End Property
    End Class

    Public Class DateLiteralDisplayField
        Inherits DateDisplayField

        Private _text As String = ""

        Friend Overrides ReadOnly Property Part() As DatePart
            Get
                Return DatePart.Literal
            End Get
        End Property

        Friend Overrides Function Render(ByVal d As Date) As String
            Return _text
        End Function

        Public Overrides Property Text() As String
            Get
                Return _text
            End Get
            Set(ByVal value As String)
                _text = If(value, "")
            End Set
        End Property
    End Class

    Public Class DateDisplayFieldCollection
        Inherits System.Collections.ObjectModel.Collection(Of DateDisplayField)

        Private ReadOnly _owner As GrapeCity.Win.Editors.GcDate

        Friend Sub New(ByVal owner As GrapeCity.Win.Editors.GcDate)
            _owner = owner
        End Sub

        Public Sub AddRange(ByVal fields As DateDisplayField())
            For Each f In fields
                Add(f)
            Next
        End Sub

        Protected Overrides Sub InsertItem(ByVal index As Integer, ByVal item As DateDisplayField)
            item.Owner = _owner
            MyBase.InsertItem(index, item)
        End Sub
    End Class

    ' Renders and reads date parts in the Japanese calendar of the ja-JP culture.
    Friend Module DateText

        Friend ReadOnly Calendar As New JapaneseCalendar()
        Friend ReadOnly Format As DateTimeFormatInfo = MakeFormat()

        Private Function MakeFormat() As DateTimeFormatInfo
            Dim f = CType(New CultureInfo("ja-JP").DateTimeFormat.Clone(), DateTimeFormatInfo)
            f.Calendar = Calendar
            Return f
        End Function

        Friend Function Render(ByVal part As DatePart, ByVal d As Date, ByVal pad As Boolean) As String
            Select Case part
                Case DatePart.Era
                    If d < Calendar.MinSupportedDateTime Then Return ""
                    Return Format.GetEraName(Calendar.GetEra(d))
                Case DatePart.EraYear
                    If d < Calendar.MinSupportedDateTime Then Return Num(d.Year, pad)
                    Return Num(Calendar.GetYear(d), pad)
                Case DatePart.Year
                    Return d.Year.ToString("0000")
                Case DatePart.Month
                    Return Num(d.Month, pad)
                Case DatePart.Day
                    Return Num(d.Day, pad)
                Case DatePart.Weekday
                    Return Format.GetAbbreviatedDayName(d.DayOfWeek)
                Case DatePart.Hour
                    Return Num(d.Hour, pad)
                Case DatePart.Minute
                    Return Num(d.Minute, pad)
            End Select
            Return ""
        End Function

        Private Function Num(ByVal n As Integer, ByVal pad As Boolean) As String
            Return If(pad, n.ToString("00"), n.ToString())
        End Function

        ' The era whose name (or abbreviation, or roman letter such as H or R) starts s, with its
        ' length; -1 when s starts with none.
        Friend Function FindEra(ByVal s As String, ByRef length As Integer) As Integer
            For Each era In Calendar.Eras
                For Each name In New String() {Format.GetEraName(era), Format.GetAbbreviatedEraName(era)}
                    If name <> "" AndAlso s.StartsWith(name, StringComparison.Ordinal) Then
                        length = name.Length
                        Return era
                    End If
                Next
            Next
            If s.Length > 0 AndAlso Char.IsLetter(s(0)) AndAlso AscW(s(0)) < 128 Then
                Try
                    Dim era = Format.GetEra(s.Substring(0, 1).ToUpperInvariant())
                    If era > 0 Then
                        length = 1
                        Return era
                    End If
                Catch
                End Try
            End If
            Return -1
        End Function

    End Module

End Namespace
