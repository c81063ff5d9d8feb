' Stand-in for FarPoint Spread for Windows Forms (namespace FarPoint.Win.Spread): a sheet with its
' values, headers, rows, columns, cells and their styles, spans and selection. FpSpread.vb paints
' and edits it. Written from BankPaider's calls.
Imports System.ComponentModel
Imports FarPoint.Win.Spread.CellType
Imports FarPoint.Win.Spread.Model

Namespace FarPoint.Win.Spread

    Public Enum CellHorizontalAlignment
        General
        Left
        Center
        Right
    End Enum

    Public Enum CellVerticalAlignment
        General
        Top
        Center
        Bottom
    End Enum

    Public Enum OperationMode
        Normal
        RowMode
        ExtendedSelect
    End Enum

    ''' <summary>How a cell looks when painted; what a cell type's PaintCell receives.</summary>
    Public Class Appearance
        Public Property BackColor As Color
        Public Property ForeColor As Color
        Public Property Font As Font
        Public Property HorizontalAlignment As CellHorizontalAlignment
        Public Property VerticalAlignment As CellVerticalAlignment
        ''' <summary>Text may break into lines (header cells).</summary>
        Friend WordWrap As Boolean
    End Class

    ''' <summary>Style settings; an unset colour is Color.Empty, an unset alignment General and an
    ''' unset font, cell type or border Nothing.</summary>
    Public Class StyleInfo
        Public Property BackColor As Color
        Public Property ForeColor As Color
        Public Property Font As Font
        Public Property CellType As BaseCellType
        Public Property Border As ComplexBorder
        Public Property HorizontalAlignment As CellHorizontalAlignment
        Public Property VerticalAlignment As CellVerticalAlignment
        Friend LockedValue As Boolean?

        Public Property Locked As Boolean
            Get
                Return LockedValue.GetValueOrDefault()
            End Get
            Set(ByVal value As Boolean)
                LockedValue = value
            End Set
        End Property

        ''' <summary>Takes every setting this style leaves unset from s.</summary>
        Friend Sub FillFrom(ByVal s As StyleInfo)
            If s Is Nothing Then Return
            If BackColor.IsEmpty Then BackColor = s.BackColor
            If ForeColor.IsEmpty Then ForeColor = s.ForeColor
            If Font Is Nothing Then Font = s.Font
            If CellType Is Nothing Then CellType = s.CellType
            If Border Is Nothing Then Border = s.Border
            If HorizontalAlignment = CellHorizontalAlignment.General Then HorizontalAlignment = s.HorizontalAlignment
            If VerticalAlignment = CellVerticalAlignment.General Then VerticalAlignment = s.VerticalAlignment
            If Not LockedValue.HasValue Then LockedValue = s.LockedValue
        End Sub
    End Class

    Friend Enum Area
        Data
        RowHeader
        ColumnHeader
    End Enum

    ''' <summary>One row or column: its size, visibility and style (for data rows and columns
    ''' HeaderStyle is their style in the row or column header).</summary>
    Friend Class AxisInfo
        Public Size As Single = -1
        Public Visible As Boolean = True
        Public Resizable As Boolean = True
        Public Style As New StyleInfo()
        Public HeaderStyle As New StyleInfo()
        Public DataField As String
        Public VisualStyles As VisualStyles = VisualStyles.Auto
    End Class

    ''' <summary>What one cell holds beyond its value: style, span and (in headers) its value.</summary>
    Friend Class CellInfo
        Public Style As New StyleInfo()
        Public RowSpan As Integer = 1
        Public ColumnSpan As Integer = 1
        Public Value As Object
        Public ParseFormatString As String
        Public ParseFormatInfo As IFormatProvider
    End Class

    ''' <summary>The cell infos of one area, row by row.</summary>
    Friend Class CellStore
        Private ReadOnly rows As New List(Of Dictionary(Of Integer, CellInfo))

        Public Function Find(ByVal r As Integer, ByVal c As Integer) As CellInfo
            If r < 0 OrElse c < 0 OrElse r >= rows.Count OrElse rows(r) Is Nothing Then Return Nothing
            Dim ci As CellInfo = Nothing
            rows(r).TryGetValue(c, ci)
            Return ci
        End Function

        Public Function GetOrAdd(ByVal r As Integer, ByVal c As Integer) As CellInfo
            If r < 0 OrElse c < 0 Then Return New CellInfo() ' off the sheet: kept nowhere
            While rows.Count <= r
                rows.Add(Nothing)
            End While
            If rows(r) Is Nothing Then rows(r) = New Dictionary(Of Integer, CellInfo)
            Dim ci As CellInfo = Nothing
            If Not rows(r).TryGetValue(c, ci) Then
                ci = New CellInfo()
                rows(r)(c) = ci
            End If
            Return ci
        End Function

        Public Sub InsertRows(ByVal at As Integer, ByVal n As Integer)
            If at < rows.Count Then rows.InsertRange(at, New Dictionary(Of Integer, CellInfo)(n - 1) {})
        End Sub

        Public Sub RemoveRows(ByVal at As Integer, ByVal n As Integer)
            If at < rows.Count Then rows.RemoveRange(at, Math.Min(n, rows.Count - at))
        End Sub

        Public Sub Clear()
            rows.Clear()
        End Sub

        ''' <summary>Every cell spanning more than itself: (row, column, info).</summary>
        Public Iterator Function Spans() As IEnumerable(Of Tuple(Of Integer, Integer, CellInfo))
            For r = 0 To rows.Count - 1
                If rows(r) Is Nothing Then Continue For
                For Each kv In rows(r)
                    If kv.Value.RowSpan > 1 OrElse kv.Value.ColumnSpan > 1 Then
                        Yield Tuple.Create(r, kv.Key, kv.Value)
                    End If
                Next
            Next
        End Function
    End Class

    ''' <summary>A cell of a sheet, its row header or its column header.</summary>
    Public Class Cell
        Private ReadOnly sheet As SheetView
        Private ReadOnly area As Area
        Private ReadOnly r As Integer
        Private ReadOnly c As Integer

        Friend Sub New(ByVal sheet As SheetView, ByVal area As Area, ByVal row As Integer, ByVal column As Integer)
            Me.sheet = sheet
            Me.area = area
            r = row
            c = column
        End Sub

        Private ReadOnly Property Info As CellInfo
            Get
                Return sheet.StoreOf(area).GetOrAdd(r, c)
            End Get
        End Property

        Private Sub Changed()
            sheet.Touch()
        End Sub

        Public Property Value As Object
            Get
                If area = Area.Data Then Return sheet.GetValue(r, c)
                Dim ci = sheet.StoreOf(area).Find(r, c)
                Return If(ci Is Nothing, Nothing, ci.Value)
            End Get
            Set(ByVal v As Object)
                If area = Area.Data Then
                    sheet.SetValue(r, c, v)
                Else
                    Info.Value = v
                    Changed()
                End If
            End Set
        End Property

        Public Property Text As String
            Get
                If area = Area.Data Then Return sheet.GetText(r, c)
                Dim v = Value
                Return If(v Is Nothing, "", Convert.ToString(v))
            End Get
            Set(ByVal v As String)
                If area = Area.Data Then
                    sheet.SetText(r, c, v)
                Else
                    Value = v
                End If
            End Set
        End Property

        Public Property RowSpan As Integer
            Get
                Dim ci = sheet.StoreOf(area).Find(r, c)
                Return If(ci Is Nothing, 1, ci.RowSpan)
            End Get
            Set(ByVal v As Integer)
                Info.RowSpan = Math.Max(1, v)
                Changed()
            End Set
        End Property

        Public Property ColumnSpan As Integer
            Get
                Dim ci = sheet.StoreOf(area).Find(r, c)
                Return If(ci Is Nothing, 1, ci.ColumnSpan)
            End Get
            Set(ByVal v As Integer)
                Info.ColumnSpan = Math.Max(1, v)
                Changed()
            End Set
        End Property

        Public Property Border As ComplexBorder
            Get
                Return Info.Style.Border
            End Get
            Set(ByVal v As ComplexBorder)
                Info.Style.Border = v
                Changed()
            End Set
        End Property

        Public Property CellType As BaseCellType
            Get
                Return Info.Style.CellType
            End Get
            Set(ByVal v As BaseCellType)
                Info.Style.CellType = v
                Changed()
            End Set
        End Property

        ''' <summary>Whether the cell is locked, by its own setting or its row's or column's.</summary>
        Public Property Locked As Boolean
            Get
                Return sheet.EffectiveStyle(area, r, c).Locked
            End Get
            Set(ByVal v As Boolean)
                Info.Style.Locked = v
                Changed()
            End Set
        End Property

        Public Property BackColor As Color
            Get
                Return Info.Style.BackColor
            End Get
            Set(ByVal v As Color)
                Info.Style.BackColor = v
                Changed()
            End Set
        End Property

        Public Property ForeColor As Color
            Get
                Return Info.Style.ForeColor
            End Get
            Set(ByVal v As Color)
                Info.Style.ForeColor = v
                Changed()
            End Set
        End Property

        Public Property Font As Font
            Get
                Return Info.Style.Font
            End Get
            Set(ByVal v As Font)
                Info.Style.Font = v
                Changed()
            End Set
        End Property

        Public Property HorizontalAlignment As CellHorizontalAlignment
            Get
                Return Info.Style.HorizontalAlignment
            End Get
            Set(ByVal v As CellHorizontalAlignment)
                Info.Style.HorizontalAlignment = v
                Changed()
            End Set
        End Property

        Public Property VerticalAlignment As CellVerticalAlignment
            Get
                Return Info.Style.VerticalAlignment
            End Get
            Set(ByVal v As CellVerticalAlignment)
                Info.Style.VerticalAlignment = v
                Changed()
            End Set
        End Property

        Public Property ParseFormatString As String
            Get
                Return Info.ParseFormatString
            End Get
            Set(ByVal v As String)
                Info.ParseFormatString = v
            End Set
        End Property

        Public Property ParseFormatInfo As IFormatProvider
            Get
                If Info.ParseFormatInfo Is Nothing Then
                    Info.ParseFormatInfo = CType(Globalization.NumberFormatInfo.CurrentInfo.Clone(), IFormatProvider)
                End If
                Return Info.ParseFormatInfo
            End Get
            Set(ByVal v As IFormatProvider)
                Info.ParseFormatInfo = v
            End Set
        End Property

        Public ReadOnly Property Row As Row
            Get
                Return New Row(sheet, If(area = Area.ColumnHeader, Area.ColumnHeader, Area.Data), r)
            End Get
        End Property

        Public ReadOnly Property Column As Column
            Get
                Return New Column(sheet, If(area = Area.RowHeader, Area.RowHeader, Area.Data), c)
            End Get
        End Property
    End Class

    ''' <summary>A row of the sheet (area Data), its row-header part (RowHeader) or a column
    ''' header row (ColumnHeader). Index -1 is the default row.</summary>
    Public Class Row
        Private ReadOnly sheet As SheetView
        Private ReadOnly area As Area
        Private ReadOnly i As Integer

        Friend Sub New(ByVal sheet As SheetView, ByVal area As Area, ByVal index As Integer)
            Me.sheet = sheet
            Me.area = area
            i = index
        End Sub

        Private ReadOnly Property Info As AxisInfo
            Get
                Return sheet.RowInfo(If(area = Area.ColumnHeader, Area.ColumnHeader, Area.Data), i)
            End Get
        End Property

        Private ReadOnly Property Style As StyleInfo
            Get
                Return If(area = Area.RowHeader, Info.HeaderStyle, Info.Style)
            End Get
        End Property

        Public ReadOnly Property Index As Integer
            Get
                Return i
            End Get
        End Property

        Public Property Height As Single
            Get
                Return sheet.RowHeight(If(area = Area.ColumnHeader, Area.ColumnHeader, Area.Data), i)
            End Get
            Set(ByVal v As Single)
                Info.Size = v
                sheet.Touch()
            End Set
        End Property

        Public Property Visible As Boolean
            Get
                Return Info.Visible
            End Get
            Set(ByVal v As Boolean)
                Info.Visible = v
                sheet.Touch()
            End Set
        End Property

        Public Property Resizable As Boolean
            Get
                Return Info.Resizable
            End Get
            Set(ByVal v As Boolean)
                Info.Resizable = v
            End Set
        End Property

        Public Property Locked As Boolean
            Get
                Return Style.Locked
            End Get
            Set(ByVal v As Boolean)
                Style.Locked = v
                sheet.Touch()
            End Set
        End Property

        Public Property BackColor As Color
            Get
                Return Style.BackColor
            End Get
            Set(ByVal v As Color)
                Style.BackColor = v
                sheet.Touch()
            End Set
        End Property

        Public Property ForeColor As Color
            Get
                Return Style.ForeColor
            End Get
            Set(ByVal v As Color)
                Style.ForeColor = v
                sheet.Touch()
            End Set
        End Property
    End Class

    ''' <summary>A column of the sheet (area Data), its column-header part (ColumnHeader) or a
    ''' row header column (RowHeader). Index -1 is the default column.</summary>
    Public Class Column
        Private ReadOnly sheet As SheetView
        Private ReadOnly area As Area
        Private ReadOnly i As Integer

        Friend Sub New(ByVal sheet As SheetView, ByVal area As Area, ByVal index As Integer)
            Me.sheet = sheet
            Me.area = area
            i = index
        End Sub

        Private ReadOnly Property Info As AxisInfo
            Get
                Return sheet.ColumnInfo(If(area = Area.RowHeader, Area.RowHeader, Area.Data), i)
            End Get
        End Property

        Private ReadOnly Property Style As StyleInfo
            Get
                Return If(area = Area.ColumnHeader, Info.HeaderStyle, Info.Style)
            End Get
        End Property

        Public ReadOnly Property Index As Integer
            Get
                Return i
            End Get
        End Property

        Public Property Width As Single
            Get
                Return sheet.ColumnWidth(If(area = Area.RowHeader, Area.RowHeader, Area.Data), i)
            End Get
            Set(ByVal v As Single)
                Info.Size = v
                sheet.Touch()
            End Set
        End Property

        Public Property Visible As Boolean
            Get
                Return Info.Visible
            End Get
            Set(ByVal v As Boolean)
                Info.Visible = v
                sheet.Touch()
            End Set
        End Property

        Public Property Resizable As Boolean
            Get
                Return Info.Resizable
            End Get
            Set(ByVal v As Boolean)
                Info.Resizable = v
            End Set
        End Property

        Public Property VisualStyles As VisualStyles
            Get
                Return Info.VisualStyles
            End Get
            Set(ByVal v As VisualStyles)
                Info.VisualStyles = v
            End Set
        End Property

        ''' <summary>The field of the bound data source this column shows.</summary>
        Public Property DataField As String
            Get
                Return Info.DataField
            End Get
            Set(ByVal v As String)
                Info.DataField = v
                sheet.Touch()
            End Set
        End Property

        ''' <summary>The column's text in the last column-header row.</summary>
        Public Property Label As String
            Get
                Return sheet.ColumnHeader.Cells(sheet.ColumnHeader.RowCount - 1, i).Text
            End Get
            Set(ByVal v As String)
                sheet.ColumnHeader.Cells(sheet.ColumnHeader.RowCount - 1, i).Value = v
            End Set
        End Property

        Public Property CellType As BaseCellType
            Get
                Return Style.CellType
            End Get
            Set(ByVal v As BaseCellType)
                Style.CellType = v
                sheet.Touch()
            End Set
        End Property

        Public Property Locked As Boolean
            Get
                Return Style.Locked
            End Get
            Set(ByVal v As Boolean)
                Style.Locked = v
                sheet.Touch()
            End Set
        End Property

        Public Property Border As ComplexBorder
            Get
                Return Style.Border
            End Get
            Set(ByVal v As ComplexBorder)
                Style.Border = v
                sheet.Touch()
            End Set
        End Property

        Public Property Font As Font
            Get
                Return Style.Font
            End Get
            Set(ByVal v As Font)
                Style.Font = v
                sheet.Touch()
            End Set
        End Property

        Public Property BackColor As Color
            Get
                Return Style.BackColor
            End Get
            Set(ByVal v As Color)
                Style.BackColor = v
                sheet.Touch()
            End Set
        End Property

        Public Property HorizontalAlignment As CellHorizontalAlignment
            Get
                Return Style.HorizontalAlignment
            End Get
            Set(ByVal v As CellHorizontalAlignment)
                Style.HorizontalAlignment = v
                sheet.Touch()
            End Set
        End Property

        Public Property VerticalAlignment As CellVerticalAlignment
            Get
                Return Style.VerticalAlignment
            End Get
            Set(ByVal v As CellVerticalAlignment)
                Style.VerticalAlignment = v
                sheet.Touch()
            End Set
        End Property
    End Class

    ''' <summary>The cells of one area: Cells(row, column) or Cells.Get(row, column).</summary>
    Public Class Cells
        Private ReadOnly sheet As SheetView
        Private ReadOnly area As Area

        Friend Sub New(ByVal sheet As SheetView, ByVal area As Area)
            Me.sheet = sheet
            Me.area = area
        End Sub

        Default Public ReadOnly Property Item(ByVal row As Integer, ByVal column As Integer) As Cell
            Get
                Return New Cell(sheet, area, row, column)
            End Get
        End Property

        Public Function [Get](ByVal row As Integer, ByVal column As Integer) As Cell
            Return New Cell(sheet, area, row, column)
        End Function
    End Class

    Public Class Rows
        Private ReadOnly sheet As SheetView
        Private ReadOnly area As Area

        Friend Sub New(ByVal sheet As SheetView, ByVal area As Area)
            Me.sheet = sheet
            Me.area = area
        End Sub

        Default Public ReadOnly Property Item(ByVal index As Integer) As Row
            Get
                Return New Row(sheet, area, index)
            End Get
        End Property

        Public Function [Get](ByVal index As Integer) As Row
            Return New Row(sheet, area, index)
        End Function

        Public ReadOnly Property [Default] As Row
            Get
                Return New Row(sheet, area, -1)
            End Get
        End Property

        Public ReadOnly Property Count As Integer
            Get
                Return If(area = Area.ColumnHeader, sheet.ColumnHeader.RowCount, sheet.RowCount)
            End Get
        End Property

        ''' <summary>Inserts count rows before row index.</summary>
        Public Sub Add(ByVal index As Integer, ByVal count As Integer)
            sheet.AddRows(index, count)
        End Sub
    End Class

    Public Class Columns
        Private ReadOnly sheet As SheetView
        Private ReadOnly area As Area

        Friend Sub New(ByVal sheet As SheetView, ByVal area As Area)
            Me.sheet = sheet
            Me.area = area
        End Sub

        Default Public ReadOnly Property Item(ByVal index As Integer) As Column
            Get
                Return New Column(sheet, area, index)
            End Get
        End Property

        Public Function [Get](ByVal index As Integer) As Column
            Return New Column(sheet, area, index)
        End Function

        Public ReadOnly Property [Default] As Column
            Get
                Return New Column(sheet, area, -1)
            End Get
        End Property

        Public ReadOnly Property Count As Integer
            Get
                Return If(area = Area.RowHeader, sheet.RowHeader.ColumnCount, sheet.ColumnCount)
            End Get
        End Property
    End Class

    Public Class ColumnHeader
        Private ReadOnly sheet As SheetView
        Private count As Integer = 1

        Friend Sub New(ByVal sheet As SheetView)
            Me.sheet = sheet
            Cells = New Cells(sheet, Area.ColumnHeader)
            Rows = New Rows(sheet, Area.ColumnHeader)
            Columns = New Columns(sheet, Area.ColumnHeader)
        End Sub

        Public ReadOnly Property Cells As Cells
        Public ReadOnly Property Rows As Rows
        Public ReadOnly Property Columns As Columns
        Public Property DefaultStyle As New StyleInfo()

        Private visibleValue As Boolean = True
        Public Property Visible As Boolean
            Get
                Return visibleValue
            End Get
            Set(ByVal v As Boolean)
                visibleValue = v
                sheet.Touch()
            End Set
        End Property

        Public Property RowCount As Integer
            Get
                Return count
            End Get
            Set(ByVal v As Integer)
                count = Math.Max(0, v)
                sheet.Touch()
            End Set
        End Property
    End Class

    Public Class RowHeader
        Private ReadOnly sheet As SheetView
        Private count As Integer = 1

        Friend Sub New(ByVal sheet As SheetView)
            Me.sheet = sheet
            Cells = New Cells(sheet, Area.RowHeader)
            Rows = New Rows(sheet, Area.RowHeader)
            Columns = New Columns(sheet, Area.RowHeader)
        End Sub

        Public ReadOnly Property Cells As Cells
        Public ReadOnly Property Rows As Rows
        Public ReadOnly Property Columns As Columns
        Public Property DefaultStyle As New StyleInfo()

        Private visibleValue As Boolean = True
        Public Property Visible As Boolean
            Get
                Return visibleValue
            End Get
            Set(ByVal v As Boolean)
                visibleValue = v
                sheet.Touch()
            End Set
        End Property

        Public Property ColumnCount As Integer
            Get
                Return count
            End Get
            Set(ByVal v As Integer)
                count = Math.Max(0, v)
                sheet.Touch()
            End Set
        End Property
    End Class

    Public Class AlternatingRow
        Private ReadOnly sheet As SheetView
        Private back As Color

        Friend Sub New(ByVal sheet As SheetView)
            Me.sheet = sheet
        End Sub

        Public Property BackColor As Color
            Get
                Return back
            End Get
            Set(ByVal v As Color)
                back = v
                sheet.Touch()
            End Set
        End Property
    End Class

    ''' <summary>Rows take the colours of AlternatingRows(row Mod Count) when Count is above 1.</summary>
    Public Class AlternatingRows
        Private ReadOnly sheet As SheetView
        Private ReadOnly list As New List(Of AlternatingRow)
        Private n As Integer = 1

        Friend Sub New(ByVal sheet As SheetView)
            Me.sheet = sheet
        End Sub

        Public Property Count As Integer
            Get
                Return n
            End Get
            Set(ByVal v As Integer)
                n = Math.Max(0, v)
                sheet.Touch()
            End Set
        End Property

        Default Public ReadOnly Property Item(ByVal index As Integer) As AlternatingRow
            Get
                While list.Count <= index
                    list.Add(New AlternatingRow(sheet))
                End While
                Return list(index)
            End Get
        End Property

        Friend Function BackColorOf(ByVal row As Integer) As Color
            If n < 2 Then Return Color.Empty
            Return Item(row Mod n).BackColor
        End Function
    End Class

    Public Class PrintInfo
        Public Property ZoomFactor As Single = 1.0F
    End Class

    ''' <summary>A sheet: values (Models.Data), selection (Models.Selection), rows, columns, headers,
    ''' styles and the active cell.</summary>
    <ToolboxItem(False)> Public Class SheetView
        Implements ISupportInitialize

        Friend Const DefaultRowHeight As Single = 20
        Friend Const DefaultColumnWidth As Single = 60
        Friend Const DefaultRowHeaderWidth As Single = 36
        ' a new sheet has a few rows and columns (designers store cell values of row 0 without a RowCount)
        Friend Const NewSheetRows As Integer = 3
        ''' <summary>
        ''' A new sheet here, and one after Reset, starts with 3 rows and 3 columns, unlike Spread
        ''' for Windows Forms, where a new SheetView starts with 500 rows and 26 columns.
        ''' </summary>
        Friend Const NewSheetColumns As Integer = 3

        Private ReadOnly model As New DefaultSheetDataModel()
        Private ReadOnly selection As New DefaultSheetSelectionModel()
        Private ReadOnly dataCells As New CellStore()
        Private ReadOnly rowHeaderCells As New CellStore()
        Private ReadOnly columnHeaderCells As New CellStore()
        Private ReadOnly rowInfos As New List(Of AxisInfo)
        Private ReadOnly columnInfos As New List(Of AxisInfo)
        Private ReadOnly headerRowInfos As New List(Of AxisInfo)
        Private ReadOnly headerColumnInfos As New List(Of AxisInfo)
        Private defaultRow, defaultColumn, defaultHeaderRow, defaultHeaderColumn As AxisInfo
        Private activeRow, activeColumn As Integer
        Private mode As OperationMode = OperationMode.Normal

        Friend Owner As FpSpread
        Friend TopRow As Integer
        Friend LeftColumn As Integer

        Private Shared ReadOnly generalType As New GeneralCellType()

        Public Sub New()
            model.Owner = Me
            selection.Owner = Me
            Models = New SheetModels(model, selection)
            Cells = New Cells(Me, Area.Data)
            Rows = New Rows(Me, Area.Data)
            Columns = New Columns(Me, Area.Data)
            ColumnHeader = New ColumnHeader(Me)
            RowHeader = New RowHeader(Me)
            AlternatingRows = New AlternatingRows(Me)
            ResetLayout()
            model.RowCount = NewSheetRows
            model.ColumnCount = NewSheetColumns
        End Sub

        Private Sub ResetLayout()
            defaultRow = New AxisInfo() With {.Size = DefaultRowHeight}
            defaultColumn = New AxisInfo() With {.Size = DefaultColumnWidth}
            defaultHeaderRow = New AxisInfo() With {.Size = DefaultRowHeight}
            defaultHeaderColumn = New AxisInfo() With {.Size = DefaultRowHeaderWidth}
        End Sub

        ''' <summary>Returns the sheet to a new sheet: no values, styles, spans or binding.</summary>
        Public Sub Reset()
            model.DataSource = Nothing
            model.RowCount = 0
            model.RowCount = NewSheetRows
            model.ColumnCount = NewSheetColumns
            dataCells.Clear()
            rowHeaderCells.Clear()
            columnHeaderCells.Clear()
            rowInfos.Clear()
            columnInfos.Clear()
            headerRowInfos.Clear()
            headerColumnInfos.Clear()
            ResetLayout()
            selection.ClearSelection()
            activeRow = 0
            activeColumn = 0
            TopRow = 0
            LeftColumn = 0
            Touch()
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
            Touch()
        End Sub

#Region "parts"
        Public ReadOnly Property Models As SheetModels
        Public ReadOnly Property Cells As Cells
        Public ReadOnly Property Rows As Rows
        Public ReadOnly Property Columns As Columns
        Public ReadOnly Property ColumnHeader As ColumnHeader
        Public ReadOnly Property RowHeader As RowHeader
        Public ReadOnly Property AlternatingRows As AlternatingRows
        Public ReadOnly Property PrintInfo As New PrintInfo()

        Public Property SheetName As String = "Sheet1"
        Public Property ReferenceStyle As ReferenceStyle = ReferenceStyle.A1
        Public Property AutoGenerateColumns As Boolean = True
        Public Property DataAutoSizeColumns As Boolean = True
        Public Property SelectionUnit As SelectionUnit = SelectionUnit.Cell
        Public Property SelectionPolicy As SelectionPolicy = SelectionPolicy.MultiRange
        Public Property LockBackColor As Color
        Public Property DefaultStyle As New StyleInfo()
        Public Property SheetCornerStyle As New StyleInfo()

        Public Property OperationMode As OperationMode
            Get
                Return mode
            End Get
            Set(ByVal v As OperationMode)
                mode = v
                Touch()
            End Set
        End Property

        Public Property DataSource As Object
            Get
                Return model.DataSource
            End Get
            Set(ByVal v As Object)
                model.DataSource = v
            End Set
        End Property

        Public Property DataMember As String
            Get
                Return model.DataMember
            End Get
            Set(ByVal v As String)
                model.DataMember = v
            End Set
        End Property

        Public Property RowCount As Integer
            Get
                Return model.RowCount
            End Get
            Set(ByVal v As Integer)
                model.RowCount = v
            End Set
        End Property

        Public Property ColumnCount As Integer
            Get
                Return model.ColumnCount
            End Get
            Set(ByVal v As Integer)
                model.ColumnCount = v
            End Set
        End Property
#End Region

#Region "values"
        Public Function GetValue(ByVal row As Integer, ByVal column As Integer) As Object
            Return model.GetValue(row, column)
        End Function

        Public Sub SetValue(ByVal row As Integer, ByVal column As Integer, ByVal value As Object)
            model.SetValue(row, column, value)
        End Sub

        Public Function GetText(ByVal row As Integer, ByVal column As Integer) As String
            Return GetCellType(row, column).Format(model.GetValue(row, column))
        End Function

        Public Sub SetText(ByVal row As Integer, ByVal column As Integer, ByVal text As String)
            model.SetValue(row, column, GetCellType(row, column).Parse(text))
        End Sub

        Public Sub AddRows(ByVal row As Integer, ByVal count As Integer)
            model.AddRows(row, count)
        End Sub

        Public Sub RemoveRows(ByVal row As Integer, ByVal count As Integer)
            model.RemoveRows(row, count)
        End Sub

        Public Function GetCellType(ByVal row As Integer, ByVal column As Integer) As BaseCellType
            Return If(EffectiveStyle(Area.Data, row, column).CellType, generalType)
        End Function

        Friend Function DataFieldOf(ByVal column As Integer) As String
            If column < 0 OrElse column >= columnInfos.Count Then Return Nothing
            Return columnInfos(column).DataField
        End Function

        ''' <summary>Keeps styles, spans and row sizes with their rows when rows come or go.</summary>
        Friend Sub OnRowsAdded(ByVal at As Integer, ByVal count As Integer)
            dataCells.InsertRows(at, count)
            rowHeaderCells.InsertRows(at, count)
            If at < rowInfos.Count Then
                For k = 1 To count
                    rowInfos.Insert(at, New AxisInfo())
                Next
            End If
            Touch()
        End Sub

        Friend Sub OnRowsRemoved(ByVal at As Integer, ByVal count As Integer)
            dataCells.RemoveRows(at, count)
            rowHeaderCells.RemoveRows(at, count)
            If at < rowInfos.Count Then rowInfos.RemoveRange(at, Math.Min(count, rowInfos.Count - at))
            If activeRow >= RowCount Then activeRow = Math.Max(0, RowCount - 1)
            If TopRow >= RowCount Then TopRow = Math.Max(0, RowCount - 1)
            Touch()
        End Sub
#End Region

#Region "active cell and selection"
        Public Property ActiveRowIndex As Integer
            Get
                Return activeRow
            End Get
            Set(ByVal v As Integer)
                activeRow = v
                Touch()
            End Set
        End Property

        Public Property ActiveColumnIndex As Integer
            Get
                Return activeColumn
            End Get
            Set(ByVal v As Integer)
                activeColumn = v
                Touch()
            End Set
        End Property

        Public ReadOnly Property ActiveCell As Cell
            Get
                Return New Cell(Me, Area.Data, activeRow, activeColumn)
            End Get
        End Property

        Public Sub SetActiveCell(ByVal row As Integer, ByVal column As Integer)
            SetActiveCell(row, column, True)
        End Sub

        Public Sub SetActiveCell(ByVal row As Integer, ByVal column As Integer, ByVal clearSelection As Boolean)
            If Owner IsNot Nothing Then Owner.EndEditFromCode()
            activeRow = row
            activeColumn = column
            If clearSelection Then selection.ClearSelection()
            Touch()
        End Sub

        Public Sub AddSelection(ByVal row As Integer, ByVal column As Integer, ByVal rowCount As Integer, ByVal columnCount As Integer)
            selection.AddSelection(row, column, rowCount, columnCount)
        End Sub

        Public Function GetSelection(ByVal index As Integer) As CellRange
            Return selection.GetSelection(index)
        End Function

        Public ReadOnly Property SelectionCount As Integer
            Get
                Return selection.Count
            End Get
        End Property
#End Region

#Region "layout and style (for FpSpread)"
        Friend Sub Touch()
            If Owner IsNot Nothing Then Owner.OnSheetChanged(Me)
        End Sub

        Friend Function StoreOf(ByVal a As Area) As CellStore
            Select Case a
                Case Area.RowHeader : Return rowHeaderCells
                Case Area.ColumnHeader : Return columnHeaderCells
                Case Else : Return dataCells
            End Select
        End Function

        Private Shared Function InfoAt(ByVal list As List(Of AxisInfo), ByVal index As Integer) As AxisInfo
            While list.Count <= index
                list.Add(New AxisInfo())
            End While
            Return list(index)
        End Function

        ''' <summary>The info of a data row (a) or column header row, -1 for the default one.</summary>
        Friend Function RowInfo(ByVal a As Area, ByVal index As Integer) As AxisInfo
            If a = Area.ColumnHeader Then Return If(index < 0, defaultHeaderRow, InfoAt(headerRowInfos, index))
            Return If(index < 0, defaultRow, InfoAt(rowInfos, index))
        End Function

        ''' <summary>The info of a data column or row header column, -1 for the default one.</summary>
        Friend Function ColumnInfo(ByVal a As Area, ByVal index As Integer) As AxisInfo
            If a = Area.RowHeader Then Return If(index < 0, defaultHeaderColumn, InfoAt(headerColumnInfos, index))
            Return If(index < 0, defaultColumn, InfoAt(columnInfos, index))
        End Function

        Friend Function RowHeight(ByVal a As Area, ByVal index As Integer) As Single
            Dim info = RowInfo(a, index)
            If info.Size >= 0 Then Return info.Size
            Return RowInfo(a, -1).Size
        End Function

        Friend Function ColumnWidth(ByVal a As Area, ByVal index As Integer) As Single
            Dim info = ColumnInfo(a, index)
            If info.Size >= 0 Then Return info.Size
            Return ColumnInfo(a, -1).Size
        End Function

        ''' <summary>Pixels a row takes on screen (0 when hidden).</summary>
        Friend Function RowPixels(ByVal a As Area, ByVal index As Integer) As Integer
            If Not RowInfo(a, index).Visible Then Return 0
            Return CInt(Math.Round(RowHeight(a, index)))
        End Function

        Friend Function ColumnPixels(ByVal a As Area, ByVal index As Integer) As Integer
            If Not ColumnInfo(a, index).Visible Then Return 0
            Return CInt(Math.Round(ColumnWidth(a, index)))
        End Function

        ''' <summary>The style a cell is painted with: its own, then its row's, its column's, the
        ''' alternating row colour and the sheet's (or header's) default.</summary>
        Friend Function EffectiveStyle(ByVal a As Area, ByVal r As Integer, ByVal c As Integer) As StyleInfo
            Dim s As New StyleInfo()
            Dim ci = StoreOf(a).Find(r, c)
            If ci IsNot Nothing Then s.FillFrom(ci.Style)
            Select Case a
                Case Area.Data
                    If r >= 0 AndAlso r < rowInfos.Count Then s.FillFrom(rowInfos(r).Style)
                    If c >= 0 AndAlso c < columnInfos.Count Then s.FillFrom(columnInfos(c).Style)
                    If s.BackColor.IsEmpty AndAlso r >= 0 Then s.BackColor = AlternatingRows.BackColorOf(r)
                    s.FillFrom(defaultRow.Style)
                    s.FillFrom(defaultColumn.Style)
                    s.FillFrom(DefaultStyle)
                Case Area.RowHeader
                    If r >= 0 AndAlso r < rowInfos.Count Then s.FillFrom(rowInfos(r).HeaderStyle)
                    If c >= 0 AndAlso c < headerColumnInfos.Count Then s.FillFrom(headerColumnInfos(c).Style)
                    s.FillFrom(defaultHeaderColumn.Style)
                    s.FillFrom(RowHeader.DefaultStyle)
                Case Area.ColumnHeader
                    If c >= 0 AndAlso c < columnInfos.Count Then s.FillFrom(columnInfos(c).HeaderStyle)
                    If r >= 0 AndAlso r < headerRowInfos.Count Then s.FillFrom(headerRowInfos(r).Style)
                    s.FillFrom(defaultHeaderRow.Style)
                    s.FillFrom(ColumnHeader.DefaultStyle)
            End Select
            Return s
        End Function

        ''' <summary>The block (anchor row, anchor column, rows, columns) the cell at r, c belongs
        ''' to: the span covering it, or the cell alone.</summary>
        Friend Function SpanOf(ByVal a As Area, ByVal r As Integer, ByVal c As Integer) As Rectangle
            For Each t In StoreOf(a).Spans()
                Dim info = t.Item3
                If r >= t.Item1 AndAlso r < t.Item1 + info.RowSpan AndAlso c >= t.Item2 AndAlso c < t.Item2 + info.ColumnSpan Then
                    Return New Rectangle(t.Item2, t.Item1, info.ColumnSpan, info.RowSpan)
                End If
            Next
            Return New Rectangle(c, r, 1, 1)
        End Function

        ''' <summary>Whether the cell may be edited: not locked and not read-only by its type.</summary>
        Friend Function CanEdit(ByVal r As Integer, ByVal c As Integer) As Boolean
            If r < 0 OrElse c < 0 OrElse r >= RowCount OrElse c >= ColumnCount Then Return False
            If mode = OperationMode.ExtendedSelect Then Return False
            Dim s = EffectiveStyle(Area.Data, r, c)
            If s.Locked Then Return False
            Return Not If(s.CellType, generalType).NoEdit
        End Function

        ''' <summary>The text a header cell shows: its value, or the default label (row number;
        ''' column letter or number in the last header row).</summary>
        Friend Function HeaderText(ByVal a As Area, ByVal r As Integer, ByVal c As Integer) As String
            Dim ci = StoreOf(a).Find(r, c)
            If ci IsNot Nothing AndAlso ci.Value IsNot Nothing Then Return Convert.ToString(ci.Value)
            If a = Area.RowHeader Then
                Return If(c = RowHeader.ColumnCount - 1, (r + 1).ToString(), "")
            End If
            If r <> ColumnHeader.RowCount - 1 Then Return ""
            If ReferenceStyle = ReferenceStyle.R1C1 Then Return (c + 1).ToString()
            Dim s = ""
            Dim n = c + 1
            While n > 0
                Dim m = (n - 1) Mod 26
                s = ChrW(AscW("A"c) + m) & s
                n = (n - 1) \ 26
            End While
            Return s
        End Function
#End Region
    End Class

    ''' <summary>The sheets of an FpSpread.</summary>
    Public Class SheetViewCollection
        Inherits System.Collections.ObjectModel.Collection(Of SheetView)

        Private ReadOnly owner As FpSpread

        Friend Sub New(ByVal owner As FpSpread)
            Me.owner = owner
        End Sub

        Public Sub AddRange(ByVal sheets As SheetView())
            For Each s In sheets
                Add(s)
            Next
        End Sub

        Protected Overrides Sub InsertItem(ByVal index As Integer, ByVal item As SheetView)
            MyBase.InsertItem(index, item)
            item.Owner = owner
            owner.OnSheetsChanged()
        End Sub

        Protected Overrides Sub RemoveItem(ByVal index As Integer)
            Me(index).Owner = Nothing
            MyBase.RemoveItem(index)
            owner.OnSheetsChanged()
        End Sub
    End Class

End Namespace
