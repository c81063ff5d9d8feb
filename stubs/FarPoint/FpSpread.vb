' Stand-in for FarPoint Spread for Windows Forms (namespace FarPoint.Win.Spread): the FpSpread
' control. It holds sheets, paints the active one (headers, corner, cells, spans, borders,
' selection, tab strip, scroll bars), moves the active cell and edits cells with a TextBox or an
' FpCombo, raising the events the forms handle. Written from BankPaider's calls.
Imports System.ComponentModel
Imports FarPoint.Win.Spread.CellType
Imports FarPoint.Win.Spread.Model

Namespace FarPoint.Win.Spread

    ''' <summary>
    ''' Draws the active sheet and handles the user's mouse and keys for it. Arrange lays out the
    ''' headers, cells, tab strip and scroll bars from the sheet's row and column sizes, and OnPaint
    ''' and HitTest both work from that layout. MoveActive raises LeaveCell, which may cancel the
    ''' move, and then EnterCell. BeginEdit places a TextBox or an FpCombo over the active cell, and
    ''' EndEdit hides it and writes the parsed value back when it commits. Compared with Spread, it
    ''' has one viewport, binds only a few keys and ignores some of the settings it stores.
    ''' </summary>
    <ToolboxItem(True)> Public Class FpSpread
        Inherits Control
        Implements ISupportInitialize

        Private Const TabStripHeight As Integer = 20
        Private Shared ReadOnly generalType As New GeneralCellType()

        Private ReadOnly vBar As New VScrollBar()
        Private ReadOnly hBar As New HScrollBar()
        Private ReadOnly focusedMap As New InputMap()
        Private ReadOnly editingMap As New InputMap()
        Private activeIndex As Integer
        Private border As BorderStyle = BorderStyle.Fixed3D
        Private syncingBars As Boolean

        ' the cell editor
        Private textEditor As TextBox
        Private textHost As Panel     ' clips the text box to the cell
        Private comboEditor As FpCombo
        Private editor As Control
        Private editSheet As SheetView
        Private editRow, editColumn As Integer
        Private editType As BaseCellType
        Private editOriginal As Object
        Private comboStart As Integer
        Private comboClosed As Boolean

        ' the area the pointer is over
        Private Enum Part
            None
            Corner
            ColumnHeader
            RowHeader
            Cells
            Below
            Tabs
        End Enum

        Public Event EnterCell(ByVal sender As Object, ByVal e As EnterCellEventArgs)
        Public Event LeaveCell(ByVal sender As Object, ByVal e As LeaveCellEventArgs)
        Public Event EditModeOn(ByVal sender As Object, ByVal e As EventArgs)
        Public Event EditModeOff(ByVal sender As Object, ByVal e As EventArgs)
        Public Event CellDoubleClick(ByVal sender As Object, ByVal e As CellClickEventArgs)
        Public Event ComboCloseUp(ByVal sender As Object, ByVal e As EditorNotifyEventArgs)
        Public Event SubEditorOpening(ByVal sender As Object, ByVal e As SubEditorOpeningEventArgs)
        Public Event SelectionChanged(ByVal sender As Object, ByVal e As SelectionChangedEventArgs)

        Public Sub New()
            SetStyle(ControlStyles.UserPaint Or ControlStyles.AllPaintingInWmPaint Or ControlStyles.OptimizedDoubleBuffer Or
                     ControlStyles.ResizeRedraw Or ControlStyles.Selectable Or ControlStyles.StandardDoubleClick, True)
            TabStop = True
            Sheets = New SheetViewCollection(Me)
            vBar.Visible = False
            hBar.Visible = False
            AddHandler vBar.ValueChanged, AddressOf OnScrollBar
            AddHandler hBar.ValueChanged, AddressOf OnScrollBar
            Controls.Add(vBar)
            Controls.Add(hBar)

            ' Only the Enter, Tab, arrow, F2 and Escape keys set up here get a binding in this
            ' stub. Spread's default maps also bind other keys, such as Home, End, Page Up and
            ' Page Down for moving and Ctrl+C and Ctrl+V for the clipboard.
            For Each m In New InputMap() {focusedMap, editingMap}
                m.Put(New Keystroke(Keys.Enter, Keys.None), SpreadActions.MoveToNextRow)
                m.Put(New Keystroke(Keys.Enter, Keys.Shift), SpreadActions.MoveToPreviousRow)
                m.Put(New Keystroke(Keys.Tab, Keys.None), SpreadActions.MoveToNextColumn)
                m.Put(New Keystroke(Keys.Tab, Keys.Shift), SpreadActions.MoveToPreviousColumn)
                m.Put(New Keystroke(Keys.Down, Keys.None), SpreadActions.MoveToNextRow)
                m.Put(New Keystroke(Keys.Up, Keys.None), SpreadActions.MoveToPreviousRow)
            Next
            focusedMap.Put(New Keystroke(Keys.Right, Keys.None), SpreadActions.MoveToNextColumn)
            focusedMap.Put(New Keystroke(Keys.Left, Keys.None), SpreadActions.MoveToPreviousColumn)
            focusedMap.Put(New Keystroke(Keys.F2, Keys.None), SpreadActions.StartEditing)
            editingMap.Put(New Keystroke(Keys.Escape, Keys.None), SpreadActions.CancelEditing)
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
            Invalidate()
        End Sub

#Region "settings"
        Public ReadOnly Property Sheets As SheetViewCollection
        Public Property About As String = ""
        Public Property ButtonDrawMode As ButtonDrawModes = ButtonDrawModes.CurrentCell
        ''' <summary>
        ''' This setting is stored but nothing in this stub reads it, so no text tips ever appear.
        ''' In Spread, Floating shows a cell's full text in a tip when the text is cut off in the
        ''' cell.
        ''' </summary>
        Public Property TextTipPolicy As TextTipPolicy = TextTipPolicy.Off
        Public Property BorderCollapse As BorderCollapse = BorderCollapse.Separate
        Public Property SelectionBlockOptions As SelectionBlockOptions = SelectionBlockOptions.Cells Or SelectionBlockOptions.Rows Or SelectionBlockOptions.Columns

        Private vPolicy As ScrollBarPolicy = ScrollBarPolicy.AsNeeded
        Public Property VerticalScrollBarPolicy As ScrollBarPolicy
            Get
                Return vPolicy
            End Get
            Set(ByVal v As ScrollBarPolicy)
                vPolicy = v
                Invalidate()
            End Set
        End Property

        Private hPolicy As ScrollBarPolicy = ScrollBarPolicy.AsNeeded
        Public Property HorizontalScrollBarPolicy As ScrollBarPolicy
            Get
                Return hPolicy
            End Get
            Set(ByVal v As ScrollBarPolicy)
                hPolicy = v
                Invalidate()
            End Set
        End Property

        Private tabPolicy As TabStripPolicy = TabStripPolicy.AsNeeded
        Public Property TabStripPolicy As TabStripPolicy
            Get
                Return tabPolicy
            End Get
            Set(ByVal v As TabStripPolicy)
                tabPolicy = v
                Invalidate()
            End Set
        End Property

        Public Property BorderStyle As BorderStyle
            Get
                Return border
            End Get
            Set(ByVal v As BorderStyle)
                border = v
                Invalidate()
            End Set
        End Property

        Public Property ActiveSheetIndex As Integer
            Get
                Return activeIndex
            End Get
            Set(ByVal v As Integer)
                EndEdit(True)
                activeIndex = Math.Max(0, Math.Min(v, Sheets.Count - 1))
                Invalidate()
            End Set
        End Property

        Public ReadOnly Property ActiveSheet As SheetView
            Get
                If Sheets.Count = 0 Then Return Nothing
                Return Sheets(Math.Min(activeIndex, Sheets.Count - 1))
            End Get
        End Property

        Public Function GetInputMap(ByVal mode As InputMapMode) As InputMap
            Return If(mode = InputMapMode.WhenAncestorOfFocused, editingMap, focusedMap)
        End Function

        ''' <summary>The designer's viewport choice; this stand-in has one viewport.</summary>
        Public Sub SetActiveViewport(ByVal sheetIndex As Integer, ByVal rowViewport As Integer, ByVal columnViewport As Integer)
        End Sub

        ''' <summary>
        ''' The rowViewport argument is ignored, so this always returns the active sheet's TopRow.
        ''' Spread returns the top row of the row viewport that is asked for.
        ''' </summary>
        Public Function GetViewportTopRow(ByVal rowViewport As Integer) As Integer
            Dim s = ActiveSheet
            Return If(s Is Nothing, 0, s.TopRow)
        End Function

        ''' <summary>Scrolls the active sheet so that row shows at the given place.</summary>
        Public Sub ShowRow(ByVal rowViewport As Integer, ByVal row As Integer, ByVal position As VerticalPosition)
            ' As in GetViewportTopRow, rowViewport is ignored here, and the single viewport is the
            ' one that scrolls.
            Dim s = ActiveSheet
            If s Is Nothing OrElse s.RowCount = 0 Then Return
            row = Math.Max(0, Math.Min(row, s.RowCount - 1))
            EndEdit(True)
            Dim view = Arrange().Cells
            Select Case position
                Case VerticalPosition.Top
                    s.TopRow = row
                Case VerticalPosition.Bottom
                    s.TopRow = TopFor(s, row, view.Height)
                Case VerticalPosition.Center
                    s.TopRow = TopFor(s, row, view.Height \ 2)
                Case Else
                    EnsureVisible(s, row, -1)
            End Select
            s.TopRow = Math.Min(s.TopRow, LastTopRow(s, view.Height))
            Invalidate()
        End Sub

        ''' <summary>Finds text in a sheet's cells from (rowStart, columnStart) on, row by row. Only
        ''' matchCase, partialMatch and searchCells are honoured. Returns the found cell's text
        ''' (row and column through foundRow, foundColumn) or Nothing.</summary>
        Public Function Search(ByVal sheetIndex As Integer, ByVal searchString As String, ByVal matchCase As Boolean, ByVal partialMatch As Boolean,
                               ByVal useWildcards As Boolean, ByVal searchRowHeaders As Boolean, ByVal searchCells As Boolean,
                               ByVal searchColumnHeaders As Boolean, ByVal searchTags As Boolean,
                               ByVal rowStart As Integer, ByVal columnStart As Integer, ByRef foundRow As Integer, ByRef foundColumn As Integer) As String
            foundRow = -1
            foundColumn = -1
            If sheetIndex < 0 OrElse sheetIndex >= Sheets.Count OrElse searchString Is Nothing OrElse Not searchCells Then Return Nothing
            Dim s = Sheets(sheetIndex)
            Dim cmp = If(matchCase, StringComparison.CurrentCulture, StringComparison.CurrentCultureIgnoreCase)
            For r = Math.Max(0, rowStart) To s.RowCount - 1
                For c = If(r = rowStart, Math.Max(0, columnStart), 0) To s.ColumnCount - 1
                    Dim t = s.GetText(r, c)
                    Dim hit = If(partialMatch, t.IndexOf(searchString, cmp) >= 0, String.Equals(t, searchString, cmp))
                    If hit Then
                        foundRow = r
                        foundColumn = c
                        Return t
                    End If
                Next
            Next
            Return Nothing
        End Function
#End Region

#Region "sheet notifications"
        Friend Sub OnSheetsChanged()
            If activeIndex >= Sheets.Count Then activeIndex = Math.Max(0, Sheets.Count - 1)
            Invalidate()
        End Sub

        Friend Sub OnSheetChanged(ByVal sheet As SheetView)
            If sheet Is ActiveSheet Then Invalidate()
        End Sub

        ''' <summary>Code moving the active cell ends an edit first.</summary>
        Friend Sub EndEditFromCode()
            EndEdit(True)
        End Sub
#End Region

#Region "layout"
        Private Structure Frame
            Public Outer As Rectangle       ' inside the control border
            Public RowHeader As Rectangle   ' row header column(s), beside the cells
            Public ColumnHeader As Rectangle
            Public Corner As Rectangle
            Public Cells As Rectangle       ' the cells viewport
            Public Bottom As Rectangle      ' tab strip + horizontal bar
            Public Tabs As Rectangle
            Public ShowV, ShowH As Boolean
        End Structure

        Private Function BorderWidth() As Integer
            Select Case border
                Case BorderStyle.None : Return 0
                Case BorderStyle.FixedSingle : Return 1
                Case Else : Return 2
            End Select
        End Function

        Private Function RowsPixels(ByVal s As SheetView) As Integer
            Dim t = 0
            For r = 0 To s.RowCount - 1
                t += s.RowPixels(Area.Data, r)
            Next
            Return t
        End Function

        Private Function ColumnsPixels(ByVal s As SheetView) As Integer
            Dim t = 0
            For c = 0 To s.ColumnCount - 1
                t += s.ColumnPixels(Area.Data, c)
            Next
            Return t
        End Function

        Private Function Arrange() As Frame
            Dim f As New Frame()
            Dim bw = BorderWidth()
            f.Outer = Rectangle.Inflate(ClientRectangle, -bw, -bw)
            Dim s = ActiveSheet
            Dim rhw = 0, chh = 0
            If s IsNot Nothing Then
                If s.RowHeader.Visible Then
                    For c = 0 To s.RowHeader.ColumnCount - 1
                        rhw += s.ColumnPixels(Area.RowHeader, c)
                    Next
                End If
                If s.ColumnHeader.Visible Then
                    For r = 0 To s.ColumnHeader.RowCount - 1
                        chh += s.RowPixels(Area.ColumnHeader, r)
                    Next
                End If
            End If
            Dim showTabs = tabPolicy = TabStripPolicy.Always OrElse (tabPolicy = TabStripPolicy.AsNeeded AndAlso Sheets.Count > 1)
            Dim sbw = SystemInformation.VerticalScrollBarWidth
            Dim sbh = SystemInformation.HorizontalScrollBarHeight
            Dim totalH = If(s Is Nothing, 0, RowsPixels(s))
            Dim totalW = If(s Is Nothing, 0, ColumnsPixels(s))
            Dim showV = vPolicy = ScrollBarPolicy.Always
            Dim showH = hPolicy = ScrollBarPolicy.Always
            For pass = 1 To 2
                Dim availW = f.Outer.Width - rhw - If(showV, sbw, 0)
                Dim availH = f.Outer.Height - chh - If(showH OrElse showTabs, Math.Max(sbh, If(showTabs, TabStripHeight, 0)), 0)
                If vPolicy = ScrollBarPolicy.AsNeeded Then showV = totalH > availH
                If hPolicy = ScrollBarPolicy.AsNeeded Then showH = totalW > availW
            Next
            Dim bottomH = If(showH OrElse showTabs, Math.Max(If(showH, sbh, 0), If(showTabs, TabStripHeight, 0)), 0)
            Dim right = f.Outer.Right - If(showV, sbw, 0)
            Dim bottom = f.Outer.Bottom - bottomH
            f.Corner = New Rectangle(f.Outer.Left, f.Outer.Top, rhw, chh)
            f.ColumnHeader = New Rectangle(f.Outer.Left + rhw, f.Outer.Top, Math.Max(0, right - f.Outer.Left - rhw), chh)
            f.RowHeader = New Rectangle(f.Outer.Left, f.Outer.Top + chh, rhw, Math.Max(0, bottom - f.Outer.Top - chh))
            f.Cells = New Rectangle(f.Outer.Left + rhw, f.Outer.Top + chh, Math.Max(0, right - f.Outer.Left - rhw), Math.Max(0, bottom - f.Outer.Top - chh))
            f.Bottom = New Rectangle(f.Outer.Left, bottom, f.Outer.Width - If(showV, sbw, 0), bottomH)
            If showTabs Then
                Dim tw = 0
                For Each sh In Sheets
                    tw += TextRenderer.MeasureText(sh.SheetName, Font).Width + 16
                Next
                tw = Math.Min(tw + 4, If(showH, f.Bottom.Width * 2 \ 3, f.Bottom.Width))
                f.Tabs = New Rectangle(f.Bottom.Left, f.Bottom.Top, tw, bottomH)
            End If
            f.ShowV = showV
            f.ShowH = showH
            Return f
        End Function

        ''' <summary>The top row that puts row at distance 'room' above the viewport bottom.</summary>
        Private Function TopFor(ByVal s As SheetView, ByVal row As Integer, ByVal room As Integer) As Integer
            Dim used = s.RowPixels(Area.Data, row)
            Dim top = row
            While top > 0 AndAlso used + s.RowPixels(Area.Data, top - 1) <= room
                top -= 1
                used += s.RowPixels(Area.Data, top)
            End While
            Return top
        End Function

        Private Function LastTopRow(ByVal s As SheetView, ByVal height As Integer) As Integer
            If s.RowCount = 0 Then Return 0
            Return TopFor(s, s.RowCount - 1, height)
        End Function

        Private Function LastLeftColumn(ByVal s As SheetView, ByVal width As Integer) As Integer
            If s.ColumnCount = 0 Then Return 0
            Dim used = s.ColumnPixels(Area.Data, s.ColumnCount - 1)
            Dim left = s.ColumnCount - 1
            While left > 0 AndAlso used + s.ColumnPixels(Area.Data, left - 1) <= width
                left -= 1
                used += s.ColumnPixels(Area.Data, left)
            End While
            Return left
        End Function

        Private Sub SyncScrollBars(ByVal f As Frame)
            Dim s = ActiveSheet
            syncingBars = True
            Try
                vBar.Visible = f.ShowV
                hBar.Visible = f.ShowH
                If f.ShowV Then
                    vBar.Bounds = New Rectangle(f.Outer.Right - SystemInformation.VerticalScrollBarWidth, f.Outer.Top, SystemInformation.VerticalScrollBarWidth, f.Bottom.Top - f.Outer.Top)
                    Dim last = If(s Is Nothing, 0, LastTopRow(s, f.Cells.Height))
                    vBar.Minimum = 0
                    vBar.LargeChange = 5
                    vBar.SmallChange = 1
                    vBar.Maximum = last + vBar.LargeChange - 1
                    vBar.Enabled = last > 0
                    vBar.Value = If(s Is Nothing, 0, Math.Min(s.TopRow, last))
                End If
                If f.ShowH Then
                    hBar.Bounds = New Rectangle(f.Tabs.Right, f.Bottom.Top, Math.Max(0, f.Bottom.Right - f.Tabs.Right), SystemInformation.HorizontalScrollBarHeight)
                    Dim last = If(s Is Nothing, 0, LastLeftColumn(s, f.Cells.Width))
                    hBar.Minimum = 0
                    hBar.LargeChange = 3
                    hBar.SmallChange = 1
                    hBar.Maximum = last + hBar.LargeChange - 1
                    hBar.Enabled = last > 0
                    hBar.Value = If(s Is Nothing, 0, Math.Min(s.LeftColumn, last))
                End If
            Finally
                syncingBars = False
            End Try
        End Sub

        Private Sub OnScrollBar(ByVal sender As Object, ByVal e As EventArgs)
            If syncingBars Then Return
            Dim s = ActiveSheet
            If s Is Nothing Then Return
            EndEdit(True)
            If sender Is vBar Then s.TopRow = vBar.Value Else s.LeftColumn = hBar.Value
            Invalidate()
        End Sub

        Protected Overrides Sub OnMouseWheel(ByVal e As MouseEventArgs)
            MyBase.OnMouseWheel(e)
            Dim s = ActiveSheet
            If s Is Nothing Then Return
            EndEdit(True)
            Dim f = Arrange()
            s.TopRow = Math.Max(0, Math.Min(LastTopRow(s, f.Cells.Height), s.TopRow - Math.Sign(e.Delta) * 3))
            Invalidate()
        End Sub

        ''' <summary>X of a column's left edge (columns left of the first shown count backwards).</summary>
        Private Function ColumnX(ByVal s As SheetView, ByVal f As Frame, ByVal c As Integer) As Integer
            Dim x = f.Cells.Left
            If c >= s.LeftColumn Then
                For i = s.LeftColumn To c - 1
                    x += s.ColumnPixels(Area.Data, i)
                Next
            Else
                For i = c To s.LeftColumn - 1
                    x -= s.ColumnPixels(Area.Data, i)
                Next
            End If
            Return x
        End Function

        Private Function RowY(ByVal s As SheetView, ByVal f As Frame, ByVal r As Integer) As Integer
            Dim y = f.Cells.Top
            If r >= s.TopRow Then
                For i = s.TopRow To r - 1
                    y += s.RowPixels(Area.Data, i)
                Next
            Else
                For i = r To s.TopRow - 1
                    y -= s.RowPixels(Area.Data, i)
                Next
            End If
            Return y
        End Function

        ''' <summary>The rectangle of a block (X = column, Y = row, sizes in cells) of an area.</summary>
        Private Function BlockRect(ByVal s As SheetView, ByVal f As Frame, ByVal a As Area, ByVal blk As Rectangle) As Rectangle
            Dim x, y, w, h As Integer
            If a = Area.RowHeader Then
                x = f.RowHeader.Left
                For i = 0 To blk.X - 1
                    x += s.ColumnPixels(Area.RowHeader, i)
                Next
                For i = blk.X To blk.Right - 1
                    w += s.ColumnPixels(Area.RowHeader, i)
                Next
            Else
                x = ColumnX(s, f, blk.X)
                For i = blk.X To Math.Min(blk.Right, s.ColumnCount) - 1
                    w += s.ColumnPixels(Area.Data, i)
                Next
            End If
            If a = Area.ColumnHeader Then
                y = f.ColumnHeader.Top
                For i = 0 To blk.Y - 1
                    y += s.RowPixels(Area.ColumnHeader, i)
                Next
                For i = blk.Y To blk.Bottom - 1
                    h += s.RowPixels(Area.ColumnHeader, i)
                Next
            Else
                y = RowY(s, f, blk.Y)
                For i = blk.Y To Math.Min(blk.Bottom, s.RowCount) - 1
                    h += s.RowPixels(Area.Data, i)
                Next
            End If
            Return New Rectangle(x, y, w, h)
        End Function

        ''' <summary>The shown rows of the cells viewport, top to bottom.</summary>
        Private Function ShownRows(ByVal s As SheetView, ByVal f As Frame) As List(Of Integer)
            Dim list As New List(Of Integer)
            Dim y = f.Cells.Top
            Dim r = s.TopRow
            While r < s.RowCount AndAlso y < f.Cells.Bottom
                Dim h = s.RowPixels(Area.Data, r)
                If h > 0 Then list.Add(r)
                y += h
                r += 1
            End While
            Return list
        End Function

        Private Function ShownColumns(ByVal s As SheetView, ByVal f As Frame) As List(Of Integer)
            Dim list As New List(Of Integer)
            Dim x = f.Cells.Left
            Dim c = s.LeftColumn
            While c < s.ColumnCount AndAlso x < f.Cells.Right
                Dim w = s.ColumnPixels(Area.Data, c)
                If w > 0 Then list.Add(c)
                x += w
                c += 1
            End While
            Return list
        End Function

        Private Shared Function Key(ByVal r As Integer, ByVal c As Integer) As Long
            Return (CLng(r) << 20) Or CLng(c And &HFFFFF)
        End Function

        ''' <summary>For every cell inside a span, the span's block.</summary>
        Private Shared Function SpanMap(ByVal s As SheetView, ByVal a As Area) As Dictionary(Of Long, Rectangle)
            Dim map As New Dictionary(Of Long, Rectangle)
            For Each t In s.StoreOf(a).Spans()
                Dim blk As New Rectangle(t.Item2, t.Item1, t.Item3.ColumnSpan, t.Item3.RowSpan)
                For r = blk.Top To blk.Bottom - 1
                    For c = blk.Left To blk.Right - 1
                        If Not map.ContainsKey(Key(r, c)) Then map(Key(r, c)) = blk
                    Next
                Next
            Next
            Return map
        End Function
#End Region

#Region "painting"
        Protected Overrides Sub OnPaint(ByVal e As PaintEventArgs)
            Dim g = e.Graphics
            Dim f = Arrange()
            SyncScrollBars(f)
            g.Clear(BackColor)
            Dim s = ActiveSheet
            If s IsNot Nothing Then
                If s.TopRow > LastTopRow(s, f.Cells.Height) Then s.TopRow = LastTopRow(s, f.Cells.Height)
                Dim rows = ShownRows(s, f)
                Dim cols = ShownColumns(s, f)
                Dim headerRows = Enumerable.Range(0, s.ColumnHeader.RowCount).ToList()
                Dim headerCols = Enumerable.Range(0, s.RowHeader.ColumnCount).ToList()
                PaintArea(g, s, f, Area.Data, f.Cells, rows, cols)
                If f.ColumnHeader.Height > 0 Then PaintArea(g, s, f, Area.ColumnHeader, f.ColumnHeader, headerRows, cols)
                If f.RowHeader.Width > 0 Then PaintArea(g, s, f, Area.RowHeader, f.RowHeader, rows, headerCols)
                If f.Corner.Width > 0 AndAlso f.Corner.Height > 0 Then PaintCorner(g, s, f.Corner)
                PaintActiveCell(g, s, f)
            End If
            If f.Tabs.Width > 0 Then PaintTabs(g, f.Tabs)
            If f.ShowV AndAlso f.Bottom.Height > 0 Then
                g.FillRectangle(SystemBrushes.Control, New Rectangle(f.Bottom.Right, f.Bottom.Top, f.Outer.Right - f.Bottom.Right, f.Bottom.Height))
            End If
            Select Case border
                Case BorderStyle.FixedSingle : ControlPaint.DrawBorder(g, ClientRectangle, Color.Black, ButtonBorderStyle.Solid)
                Case BorderStyle.Fixed3D : ControlPaint.DrawBorder3D(g, ClientRectangle, Border3DStyle.Sunken)
            End Select
            MyBase.OnPaint(e)
        End Sub

        Private Sub PaintArea(ByVal g As Graphics, ByVal s As SheetView, ByVal f As Frame, ByVal a As Area, ByVal clip As Rectangle,
                              ByVal rows As List(Of Integer), ByVal cols As List(Of Integer))
            If clip.Width <= 0 OrElse clip.Height <= 0 Then Return
            Dim state = g.Save()
            g.SetClip(clip)
            Dim spans = SpanMap(s, a)
            Dim done As New HashSet(Of Long)
            Dim blocks As New List(Of Rectangle)
            For Each r In rows
                For Each c In cols
                    Dim blk As Rectangle
                    If Not spans.TryGetValue(Key(r, c), blk) Then blk = New Rectangle(c, r, 1, 1)
                    If Not done.Add(Key(blk.Y, blk.X)) Then Continue For
                    blocks.Add(blk)
                    Dim rect = BlockRect(s, f, a, blk)
                    If rect.Width > 0 AndAlso rect.Height > 0 Then PaintCell(g, s, a, blk.Y, blk.X, rect)
                Next
            Next
            ' borders last, so a neighbour's background does not cover them
            For Each blk In blocks
                Dim st = s.EffectiveStyle(a, blk.Y, blk.X)
                If st.Border IsNot Nothing Then st.Border.Paint(g, BlockRect(s, f, a, blk))
            Next
            g.Restore(state)
        End Sub

        Private Function IsSelected(ByVal s As SheetView, ByVal r As Integer, ByVal c As Integer) As Boolean
            If s.OperationMode = OperationMode.RowMode AndAlso r = s.ActiveRowIndex Then Return True
            ' with row selection a selected block covers its whole rows
            If s.SelectionUnit = SelectionUnit.Row Then Return s.Models.Selection.IsSelected(r, -1)
            Return s.Models.Selection.IsSelected(r, c)
        End Function

        Private Sub PaintCell(ByVal g As Graphics, ByVal s As SheetView, ByVal a As Area, ByVal r As Integer, ByVal c As Integer, ByVal rect As Rectangle)
            Dim st = s.EffectiveStyle(a, r, c)
            Dim app As New Appearance()
            app.Font = If(st.Font, Font)
            app.HorizontalAlignment = st.HorizontalAlignment
            app.VerticalAlignment = st.VerticalAlignment
            If a = Area.Data Then
                Dim locked = st.Locked
                app.BackColor = If(locked AndAlso Not s.LockBackColor.IsEmpty, s.LockBackColor, If(st.BackColor.IsEmpty, SystemColors.Window, st.BackColor))
                app.ForeColor = If(st.ForeColor.IsEmpty, SystemColors.WindowText, st.ForeColor)
                Dim selected = IsSelected(s, r, c)
                Dim ct = If(st.CellType, generalType)
                ct.PaintCell(g, rect, app, s.GetValue(r, c), selected, locked, 1.0F)
                If selected Then
                    Using b As New SolidBrush(Color.FromArgb(70, SystemColors.Highlight))
                        g.FillRectangle(b, rect)
                    End Using
                End If
                If TypeOf ct Is ComboBoxCellType AndAlso (ButtonDrawMode = ButtonDrawModes.Always OrElse (r = s.ActiveRowIndex AndAlso c = s.ActiveColumnIndex)) AndAlso s.CanEdit(r, c) Then
                    Dim bw = Math.Min(16, rect.Width \ 2)
                    ControlPaint.DrawComboButton(g, New Rectangle(rect.Right - bw - 1, rect.Top + 1, bw, Math.Max(1, rect.Height - 3)), ButtonState.Flat)
                End If
                g.DrawLine(Pens.LightGray, rect.Left, rect.Bottom - 1, rect.Right - 1, rect.Bottom - 1)
                g.DrawLine(Pens.LightGray, rect.Right - 1, rect.Top, rect.Right - 1, rect.Bottom - 1)
            Else
                app.BackColor = If(st.BackColor.IsEmpty, SystemColors.Control, st.BackColor)
                app.ForeColor = If(st.ForeColor.IsEmpty, SystemColors.ControlText, st.ForeColor)
                If app.HorizontalAlignment = CellHorizontalAlignment.General Then app.HorizontalAlignment = CellHorizontalAlignment.Center
                app.WordWrap = True
                Dim ct = If(st.CellType, generalType)
                ct.PaintCell(g, rect, app, s.HeaderText(a, r, c), False, False, 1.0F)
                g.DrawLine(SystemPens.ControlDark, rect.Left, rect.Bottom - 1, rect.Right - 1, rect.Bottom - 1)
                g.DrawLine(SystemPens.ControlDark, rect.Right - 1, rect.Top, rect.Right - 1, rect.Bottom - 1)
            End If
        End Sub

        Private Sub PaintCorner(ByVal g As Graphics, ByVal s As SheetView, ByVal rect As Rectangle)
            Dim st = s.SheetCornerStyle
            Dim app As New Appearance()
            app.BackColor = If(st.BackColor.IsEmpty, SystemColors.Control, st.BackColor)
            app.ForeColor = If(st.ForeColor.IsEmpty, SystemColors.ControlText, st.ForeColor)
            app.Font = If(st.Font, Font)
            app.HorizontalAlignment = If(st.HorizontalAlignment = CellHorizontalAlignment.General, CellHorizontalAlignment.Center, st.HorizontalAlignment)
            app.VerticalAlignment = st.VerticalAlignment
            Dim ct = If(st.CellType, generalType)
            ct.PaintCell(g, rect, app, Nothing, False, False, 1.0F)
            g.DrawLine(SystemPens.ControlDark, rect.Left, rect.Bottom - 1, rect.Right - 1, rect.Bottom - 1)
            g.DrawLine(SystemPens.ControlDark, rect.Right - 1, rect.Top, rect.Right - 1, rect.Bottom - 1)
            If st.Border IsNot Nothing Then st.Border.Paint(g, rect)
        End Sub

        Private Sub PaintActiveCell(ByVal g As Graphics, ByVal s As SheetView, ByVal f As Frame)
            If s.OperationMode = OperationMode.ExtendedSelect OrElse editor IsNot Nothing Then Return
            Dim r = s.ActiveRowIndex, c = s.ActiveColumnIndex
            If r < 0 OrElse c < 0 OrElse r >= s.RowCount OrElse c >= s.ColumnCount Then Return
            Dim rect = BlockRect(s, f, Area.Data, s.SpanOf(Area.Data, r, c))
            Dim state = g.Save()
            g.SetClip(f.Cells)
            Using p As New Pen(If(Focused, Color.Black, Color.DimGray), 2)
                g.DrawRectangle(p, rect.Left + 1, rect.Top + 1, rect.Width - 3, rect.Height - 3)
            End Using
            g.Restore(state)
        End Sub

        Private Sub PaintTabs(ByVal g As Graphics, ByVal area As Rectangle)
            g.FillRectangle(SystemBrushes.Control, area)
            Dim x = area.Left + 2
            For i = 0 To Sheets.Count - 1
                Dim w = TextRenderer.MeasureText(Sheets(i).SheetName, Font).Width + 16
                Dim tab As New Rectangle(x, area.Top, w, area.Height - 2)
                ' A tab that does not fit in the strip ends the loop, so it and any later sheets
                ' get no tab. Spread's tab strip has buttons for scrolling to tabs that are out of
                ' sight.
                If tab.Right > area.Right Then Exit For
                g.FillRectangle(If(i = activeIndex, SystemBrushes.Window, SystemBrushes.ControlLight), tab)
                g.DrawRectangle(SystemPens.ControlDark, tab)
                TextRenderer.DrawText(g, Sheets(i).SheetName, Font, tab, SystemColors.ControlText,
                                      TextFormatFlags.HorizontalCenter Or TextFormatFlags.VerticalCenter Or TextFormatFlags.SingleLine)
                x += w
            Next
        End Sub
#End Region

#Region "hit testing"
        Private Function HitTest(ByVal pt As Point, ByRef row As Integer, ByRef column As Integer) As Part
            row = -1
            column = -1
            Dim f = Arrange()
            Dim s = ActiveSheet
            If f.Tabs.Contains(pt) Then
                Dim x = f.Tabs.Left + 2
                For i = 0 To Sheets.Count - 1
                    Dim w = TextRenderer.MeasureText(Sheets(i).SheetName, Font).Width + 16
                    If pt.X >= x AndAlso pt.X < x + w Then
                        column = i
                        Exit For
                    End If
                    x += w
                Next
                Return Part.Tabs
            End If
            If s Is Nothing Then Return Part.None
            If f.Corner.Contains(pt) Then Return Part.Corner
            ' column under the pointer
            If pt.X >= f.Cells.Left Then
                Dim x = f.Cells.Left
                For c = s.LeftColumn To s.ColumnCount - 1
                    Dim w = s.ColumnPixels(Area.Data, c)
                    If pt.X < x + w Then
                        column = c
                        Exit For
                    End If
                    x += w
                Next
            ElseIf f.RowHeader.Width > 0 Then
                Dim x = f.RowHeader.Left
                For c = 0 To s.RowHeader.ColumnCount - 1
                    Dim w = s.ColumnPixels(Area.RowHeader, c)
                    If pt.X < x + w Then
                        column = c
                        Exit For
                    End If
                    x += w
                Next
            End If
            If f.ColumnHeader.Contains(pt) Then
                Dim y = f.ColumnHeader.Top
                For r = 0 To s.ColumnHeader.RowCount - 1
                    Dim h = s.RowPixels(Area.ColumnHeader, r)
                    If pt.Y < y + h Then
                        row = r
                        Exit For
                    End If
                    y += h
                Next
                Return If(column >= 0, Part.ColumnHeader, Part.None)
            End If
            If Not (f.Cells.Contains(pt) OrElse f.RowHeader.Contains(pt)) Then Return Part.None
            Dim yy = f.Cells.Top
            For r = s.TopRow To s.RowCount - 1
                Dim h = s.RowPixels(Area.Data, r)
                If pt.Y < yy + h Then
                    row = r
                    Exit For
                End If
                yy += h
            Next
            If row < 0 Then Return Part.Below
            If f.RowHeader.Contains(pt) Then Return Part.RowHeader
            Return If(column >= 0, Part.Cells, Part.Below)
        End Function
#End Region

#Region "mouse"
        Protected Overrides Sub OnMouseDown(ByVal e As MouseEventArgs)
            MyBase.OnMouseDown(e)
            If Not Focused AndAlso Not ContainsFocus Then Focus()
            Dim row, column As Integer
            Dim part = HitTest(e.Location, row, column)
            Dim s = ActiveSheet
            If part = Part.Tabs Then
                If column >= 0 Then ActiveSheetIndex = column
                Return
            End If
            If s Is Nothing Then Return
            EndEdit(True)

            If e.Button = MouseButtons.Right Then
                ' the cell under the pointer becomes active, so a context menu acts on it; below
                ' the last row there is no active row
                If part = Part.Cells OrElse part = Part.RowHeader Then
                    Dim blk = s.SpanOf(Area.Data, row, If(part = Part.Cells, column, Math.Max(0, s.ActiveColumnIndex)))
                    MoveActive(blk.Y, blk.X)
                ElseIf part = Part.Below Then
                    s.ActiveRowIndex = -1
                End If
                Return
            End If
            If e.Button <> MouseButtons.Left Then Return

            Select Case part
                Case Part.Cells
                    Dim blk = s.SpanOf(Area.Data, row, column)
                    Dim wasActive = blk.Y = s.ActiveRowIndex AndAlso blk.X = s.ActiveColumnIndex
                    If s.OperationMode = OperationMode.ExtendedSelect OrElse s.SelectionUnit = SelectionUnit.Row Then
                        SelectRows(s, blk.Y, blk.Height)
                    ElseIf s.Models.Selection.Count > 0 AndAlso s.OperationMode = OperationMode.Normal Then
                        s.Models.Selection.ClearSelection()
                    End If
                    If Not wasActive AndAlso Not MoveActive(blk.Y, blk.X) Then Return
                    If e.Clicks >= 2 Then
                        RaiseEvent CellDoubleClick(Me, New CellClickEventArgs(blk.Y, blk.X))
                        If ActiveSheet Is s AndAlso s.ActiveRowIndex = blk.Y AndAlso s.ActiveColumnIndex = blk.X Then BeginEdit(Nothing, True)
                    ElseIf TypeOf s.GetCellType(blk.Y, blk.X) Is CheckBoxCellType OrElse wasActive Then
                        BeginEdit(Nothing, True)
                    End If
                Case Part.RowHeader
                    If (SelectionBlockOptions And SelectionBlockOptions.Rows) <> 0 OrElse s.OperationMode = OperationMode.ExtendedSelect Then
                        Dim blk = s.SpanOf(Area.RowHeader, row, Math.Max(0, column))
                        SelectRows(s, blk.Y, blk.Height)
                        Dim target = s.SpanOf(Area.Data, blk.Y, Math.Max(0, s.ActiveColumnIndex))
                        MoveActive(target.Y, target.X)
                    End If
                Case Part.ColumnHeader
                    If (SelectionBlockOptions And SelectionBlockOptions.Columns) <> 0 AndAlso s.OperationMode <> OperationMode.ExtendedSelect AndAlso s.RowCount > 0 Then
                        s.Models.Selection.SetSelection(-1, column, -1, 1)
                        RaiseEvent SelectionChanged(Me, New SelectionChangedEventArgs(Me))
                        MoveActive(s.TopRow, column)
                    End If
                    If e.Clicks >= 2 Then RaiseEvent CellDoubleClick(Me, New CellClickEventArgs(row, column, True))
            End Select
        End Sub

        ''' <summary>A click on rows: Ctrl adds them (MultiRange), Shift stretches to them, else
        ''' they become the selection. Raises SelectionChanged.</summary>
        Private Sub SelectRows(ByVal s As SheetView, ByVal row As Integer, ByVal count As Integer)
            Dim sel = s.Models.Selection
            Dim multi = s.SelectionPolicy = SelectionPolicy.MultiRange
            If multi AndAlso (ModifierKeys And Keys.Shift) = Keys.Shift AndAlso s.ActiveRowIndex >= 0 Then
                Dim first = Math.Min(row, s.ActiveRowIndex)
                Dim last = Math.Max(row + count - 1, s.ActiveRowIndex)
                sel.SetSelection(first, -1, last - first + 1, -1)
            ElseIf multi AndAlso (ModifierKeys And Keys.Control) = Keys.Control Then
                sel.AddSelection(row, -1, count, -1)
            Else
                sel.SetSelection(row, -1, count, -1)
            End If
            RaiseEvent SelectionChanged(Me, New SelectionChangedEventArgs(Me))
        End Sub
#End Region

#Region "moving"
        ''' <summary>Moves the active cell as the user asked: LeaveCell (which may cancel), then
        ''' EnterCell. Returns False when the move was cancelled.</summary>
        Private Function MoveActive(ByVal row As Integer, ByVal column As Integer) As Boolean
            Dim s = ActiveSheet
            If s Is Nothing Then Return False
            If Not EndEdit(True) Then Return False
            If ActiveSheet IsNot s Then Return False
            If row = s.ActiveRowIndex AndAlso column = s.ActiveColumnIndex Then Return True
            Dim hadFocus = ContainsFocus
            If s.ActiveRowIndex >= 0 AndAlso s.ActiveColumnIndex >= 0 AndAlso s.ActiveRowIndex < s.RowCount Then
                Dim le As New LeaveCellEventArgs(s.ActiveRowIndex, s.ActiveColumnIndex, row, column)
                RaiseEvent LeaveCell(Me, le)
                ' a handler may have shown a message box, which leaves the focus elsewhere
                If hadFocus AndAlso Not ContainsFocus AndAlso Visible Then Focus()
                If le.Cancel Then
                    Invalidate()
                    Return False
                End If
            End If
            If row >= s.RowCount Then Return False
            s.ActiveRowIndex = row
            s.ActiveColumnIndex = column
            RaiseEvent EnterCell(Me, New EnterCellEventArgs(row, column))
            EnsureVisible(s, row, column)
            Invalidate()
            Return True
        End Function

        ''' <summary>Scrolls so the cell (or, with column -1, the row) is in view.</summary>
        Private Sub EnsureVisible(ByVal s As SheetView, ByVal row As Integer, ByVal column As Integer)
            Dim f = Arrange()
            If row >= 0 AndAlso row < s.RowCount Then
                If row < s.TopRow Then
                    s.TopRow = row
                Else
                    Dim bottomTop = TopFor(s, row, f.Cells.Height)
                    If s.TopRow < bottomTop Then s.TopRow = bottomTop
                End If
            End If
            If column >= 0 AndAlso column < s.ColumnCount Then
                If column < s.LeftColumn Then
                    s.LeftColumn = column
                Else
                    Dim used = 0
                    Dim left = column
                    used = s.ColumnPixels(Area.Data, column)
                    While left > 0 AndAlso used + s.ColumnPixels(Area.Data, left - 1) <= f.Cells.Width
                        left -= 1
                        used += s.ColumnPixels(Area.Data, left)
                    End While
                    If s.LeftColumn < left Then s.LeftColumn = left
                End If
            End If
        End Sub

        ''' <summary>Whether the cell is one a move may stop at: shown, and the first cell of its span.</summary>
        Private Shared Function Stoppable(ByVal s As SheetView, ByVal r As Integer, ByVal c As Integer) As Boolean
            If s.RowPixels(Area.Data, r) = 0 OrElse s.ColumnPixels(Area.Data, c) = 0 Then Return False
            Dim blk = s.SpanOf(Area.Data, r, c)
            Return blk.Y = r AndAlso blk.X = c
        End Function

        Private Sub DoAction(ByVal action As String)
            Dim s = ActiveSheet
            If s Is Nothing Then Return
            Select Case action
                Case SpreadActions.StartEditing
                    BeginEdit(Nothing, False)
                    Return
                Case SpreadActions.CancelEditing
                    EndEdit(False)
                    Return
            End Select
            If s.RowCount = 0 OrElse s.ColumnCount = 0 Then
                EndEdit(True)
                Return
            End If
            Dim r = Math.Max(0, s.ActiveRowIndex), c = Math.Max(0, s.ActiveColumnIndex)
            Dim blk = s.SpanOf(Area.Data, r, c)
            Dim nr = -1, nc = -1
            Select Case action
                Case SpreadActions.MoveToNextColumn
                    ' along the row, then on to the next row's first cell
                    Dim rr = r, cc = blk.Right - 1
                    Do
                        cc += 1
                        If cc >= s.ColumnCount Then
                            cc = 0
                            rr += 1
                            If rr >= s.RowCount Then Exit Do
                        End If
                        If Stoppable(s, rr, cc) Then
                            nr = rr : nc = cc
                            Exit Do
                        End If
                    Loop
                Case SpreadActions.MoveToPreviousColumn
                    Dim rr = r, cc = c
                    Do
                        cc -= 1
                        If cc < 0 Then
                            cc = s.ColumnCount - 1
                            rr -= 1
                            If rr < 0 Then Exit Do
                        End If
                        If Stoppable(s, rr, cc) Then
                            nr = rr : nc = cc
                            Exit Do
                        End If
                    Loop
                Case SpreadActions.MoveToNextRow
                    For rr = blk.Bottom To s.RowCount - 1
                        Dim b = s.SpanOf(Area.Data, rr, c)
                        If s.RowPixels(Area.Data, b.Y) > 0 AndAlso b.Y >= blk.Bottom Then
                            nr = b.Y : nc = b.X
                            Exit For
                        End If
                    Next
                Case SpreadActions.MoveToPreviousRow
                    For rr = r - 1 To 0 Step -1
                        Dim b = s.SpanOf(Area.Data, rr, c)
                        If s.RowPixels(Area.Data, b.Y) > 0 AndAlso b.Y < r Then
                            nr = b.Y : nc = b.X
                            Exit For
                        End If
                    Next
            End Select
            If nr < 0 Then
                EndEdit(True)
                Return
            End If
            If MoveActive(nr, nc) AndAlso (s.OperationMode = OperationMode.ExtendedSelect OrElse s.SelectionUnit = SelectionUnit.Row) AndAlso nr <> r Then
                ' in a row list the selection follows the keys
                SelectRows(s, nr, s.SpanOf(Area.Data, nr, nc).Height)
            End If
        End Sub
#End Region

#Region "keys"
        Protected Overrides Function ProcessCmdKey(ByRef msg As Message, ByVal keyData As Keys) As Boolean
            Dim s = ActiveSheet
            If s IsNot Nothing Then
                Dim code = keyData And Keys.KeyCode
                Dim comboOpen = editor IsNot Nothing AndAlso editor Is comboEditor
                If comboOpen AndAlso (code = Keys.Up OrElse code = Keys.Down OrElse code = Keys.F4) Then Return MyBase.ProcessCmdKey(msg, keyData)
                If comboOpen AndAlso comboEditor.DroppedDown AndAlso (code = Keys.Enter OrElse code = Keys.Escape) Then
                    ' Enter takes the highlighted item and Escape drops it; either closes the list
                    If code = Keys.Escape Then comboEditor.SelectedIndex = comboStart
                    comboEditor.DroppedDown = False
                    If Not comboClosed Then OnComboClosed(comboEditor, EventArgs.Empty)
                    Return True
                End If
                If editor IsNot Nothing AndAlso (code = Keys.F4 OrElse (code = Keys.Down AndAlso (keyData And Keys.Alt) = Keys.Alt)) Then
                    ' the drop-down of a date or number cell: only its opening event is raised here
                    RaiseEvent SubEditorOpening(Me, New SubEditorOpeningEventArgs(editRow, editColumn))
                    Return True
                End If
                Dim map = If(editor IsNot Nothing, editingMap, focusedMap)
                Dim action = map.Get(New Keystroke(code, keyData And Keys.Modifiers))
                If action IsNot Nothing Then
                    DoAction(Convert.ToString(action))
                    Return True
                End If
            End If
            Return MyBase.ProcessCmdKey(msg, keyData)
        End Function

        Protected Overrides Function IsInputKey(ByVal keyData As Keys) As Boolean
            Select Case keyData And Keys.KeyCode
                Case Keys.Up, Keys.Down, Keys.Left, Keys.Right, Keys.Tab, Keys.Enter
                    Return True
            End Select
            Return MyBase.IsInputKey(keyData)
        End Function

        Protected Overrides Sub OnKeyPress(ByVal e As KeyPressEventArgs)
            MyBase.OnKeyPress(e)
            If e.Handled OrElse editor IsNot Nothing Then Return
            Dim s = ActiveSheet
            If s Is Nothing Then Return
            If TypeOf s.GetCellType(s.ActiveRowIndex, s.ActiveColumnIndex) Is CheckBoxCellType Then
                If e.KeyChar = " "c Then BeginEdit(Nothing, False)
            ElseIf Not Char.IsControl(e.KeyChar) Then
                BeginEdit(e.KeyChar.ToString(), False)
            End If
            e.Handled = True
        End Sub

        Protected Overrides Sub OnGotFocus(ByVal e As EventArgs)
            MyBase.OnGotFocus(e)
            Invalidate()
        End Sub

        Protected Overrides Sub OnLostFocus(ByVal e As EventArgs)
            MyBase.OnLostFocus(e)
            Invalidate()
        End Sub
#End Region

#Region "editing"
        ''' <summary>Opens the editor of the active cell's type (a check box is toggled at once).
        ''' typed is the key that started the edit, if any.</summary>
        Private Sub BeginEdit(ByVal typed As String, ByVal byMouse As Boolean)
            Dim s = ActiveSheet
            If s Is Nothing OrElse editor IsNot Nothing Then Return
            Dim r = s.ActiveRowIndex, c = s.ActiveColumnIndex
            If Not s.CanEdit(r, c) Then Return
            Dim ct = s.GetCellType(r, c)
            Dim value = s.GetValue(r, c)

            If TypeOf ct Is CheckBoxCellType Then
                RaiseEvent EditModeOn(Me, EventArgs.Empty)
                RaiseEvent EditModeOff(Me, EventArgs.Empty)
                s.SetValue(r, c, Not CheckBoxCellType.IsChecked(value))
                Return
            End If

            EnsureVisible(s, r, c)
            Dim f = Arrange()
            Dim rect = Rectangle.Intersect(BlockRect(s, f, Area.Data, s.SpanOf(Area.Data, r, c)), f.Cells)
            If rect.Width <= 2 OrElse rect.Height <= 2 Then Return
            Dim st = s.EffectiveStyle(Area.Data, r, c)
            Dim cellFont = If(st.Font, Font)

            editSheet = s
            editRow = r
            editColumn = c
            editType = ct
            editOriginal = value
            comboClosed = False

            Dim combo = TryCast(ct, ComboBoxCellType)
            If combo IsNot Nothing Then
                If comboEditor Is Nothing Then
                    comboEditor = New FpCombo()
                    comboEditor.Visible = False
                    comboEditor.IntegralHeight = False
                    AddHandler comboEditor.DropDownClosed, AddressOf OnComboClosed
                    AddHandler comboEditor.DropDown, Sub() comboClosed = False
                    AddHandler comboEditor.Leave, AddressOf OnEditorLeave
                    Controls.Add(comboEditor)
                End If
                comboEditor.DropDownStyle = If(combo.Editable, ComboBoxStyle.DropDown, ComboBoxStyle.DropDownList)
                comboEditor.Items.Clear()
                comboEditor.Items.AddRange(If(combo.Items, New String() {}))
                comboEditor.ItemData = If(combo.ItemData, New String() {})
                comboEditor.Font = cellFont
                comboEditor.MaxLength = Math.Max(0, combo.MaxLength)
                comboEditor.DropDownWidth = If(combo.ListWidth > 0, combo.ListWidth, Math.Max(1, rect.Width))
                comboEditor.SelectedIndex = combo.IndexOfValue(value)
                comboStart = comboEditor.SelectedIndex
                If combo.Editable AndAlso comboEditor.SelectedIndex < 0 Then comboEditor.Text = combo.Format(value)
                comboEditor.Bounds = rect
                editor = comboEditor
            Else
                If textEditor Is Nothing Then
                    textHost = New Panel()
                    textHost.Visible = False
                    textEditor = New TextBox()
                    textEditor.BorderStyle = Windows.Forms.BorderStyle.None
                    textEditor.AutoSize = False
                    AddHandler textEditor.KeyPress, AddressOf OnEditorKeyPress
                    AddHandler textEditor.Leave, AddressOf OnEditorLeave
                    textHost.Controls.Add(textEditor)
                    Controls.Add(textHost)
                End If
                Dim tct = TryCast(ct, TextCellType)
                textEditor.MaxLength = If(tct IsNot Nothing AndAlso tct.MaxLength > 0, tct.MaxLength, 32767)
                textEditor.PasswordChar = If(tct IsNot Nothing, tct.PasswordChar, Nothing)
                textEditor.ImeMode = If(tct IsNot Nothing AndAlso tct.CharacterSet = CharacterSet.AllIME, ImeMode.Hiragana, ImeMode.NoControl)
                textEditor.Font = cellFont
                textEditor.BackColor = If(st.BackColor.IsEmpty, SystemColors.Window, st.BackColor)
                textHost.BackColor = textEditor.BackColor
                Dim h = st.HorizontalAlignment
                If h = CellHorizontalAlignment.General Then h = ct.DefaultAlignment(value)
                textEditor.TextAlign = If(h = CellHorizontalAlignment.Right, HorizontalAlignment.Right, If(h = CellHorizontalAlignment.Center, HorizontalAlignment.Center, HorizontalAlignment.Left))
                textEditor.Text = EditText(ct, value)
                textHost.Bounds = rect
                Dim th = cellFont.Height + 2
                textEditor.Bounds = New Rectangle(2, (rect.Height - th) \ 2, rect.Width - 4, th)
                editor = textEditor
            End If

            Dim shown = If(editor Is textEditor, CType(textHost, Control), editor)
            shown.Visible = True
            shown.BringToFront()
            editor.Focus()
            Invalidate()
            RaiseEvent EditModeOn(Me, EventArgs.Empty)
            If editor Is Nothing Then Return ' a handler ended the edit

            If editor Is textEditor Then
                If typed IsNot Nothing Then
                    Dim nct = TryCast(ct, NumberCellType)
                    textEditor.Text = If(nct Is Nothing OrElse nct.Accepts(typed(0)), typed, "")
                    textEditor.SelectionStart = textEditor.TextLength
                Else
                    textEditor.SelectAll()
                End If
            ElseIf typed IsNot Nothing AndAlso combo.Editable Then
                comboEditor.Text = typed
                comboEditor.SelectionStart = comboEditor.Text.Length
            ElseIf typed IsNot Nothing Then
                ' a typed letter picks the first item starting with it
                For i = 0 To comboEditor.Items.Count - 1
                    If comboEditor.Items(i).ToString().StartsWith(typed, StringComparison.CurrentCultureIgnoreCase) Then
                        comboEditor.SelectedIndex = i
                        Exit For
                    End If
                Next
            ElseIf byMouse Then
                Dim so As New SubEditorOpeningEventArgs(r, c)
                RaiseEvent SubEditorOpening(Me, so)
                If Not so.Cancel AndAlso editor Is comboEditor Then comboEditor.DroppedDown = True
            End If
        End Sub

        ''' <summary>The text an editor starts with: numbers without separators.</summary>
        Private Shared Function EditText(ByVal ct As BaseCellType, ByVal value As Object) As String
            Dim nct = TryCast(ct, NumberCellType)
            If nct IsNot Nothing Then
                Dim n = BaseCellType.ToNumber(value)
                If n IsNot Nothing Then
                    Return If(nct.DecimalPlaces >= 0, CDbl(n).ToString("F" & nct.DecimalPlaces.ToString()), CDbl(n).ToString("0.###############"))
                End If
            End If
            Return ct.Format(value)
        End Function

        Private Sub OnEditorKeyPress(ByVal sender As Object, ByVal e As KeyPressEventArgs)
            Dim nct = TryCast(editType, NumberCellType)
            If nct IsNot Nothing AndAlso Not nct.Accepts(e.KeyChar) Then e.Handled = True
        End Sub

        Private Sub OnEditorLeave(ByVal sender As Object, ByVal e As EventArgs)
            If editor Is sender Then EndEdit(True)
        End Sub

        Private Sub OnComboClosed(ByVal sender As Object, ByVal e As EventArgs)
            If editor IsNot comboEditor Then Return
            comboClosed = True
            RaiseEvent ComboCloseUp(Me, New EditorNotifyEventArgs(comboEditor, editRow, editColumn))
            ' a choice from the list ends the edit
            If comboEditor.SelectedIndex <> comboStart Then BeginInvoke(New MethodInvoker(Sub()
                                                                  If editor Is comboEditor Then EndEdit(True)
                                                              End Sub))
        End Sub

        ''' <summary>Closes the editor: EditModeOff, then (commit and a new value) the value is
        ''' stored, which raises the model's Changed. Returns True.</summary>
        Private Function EndEdit(ByVal commit As Boolean) As Boolean
            If editor Is Nothing Then Return True
            Dim ed = editor
            editor = Nothing
            Dim newValue As Object
            If ed Is comboEditor Then
                Dim combo = CType(editType, ComboBoxCellType)
                If comboEditor.SelectedIndex >= 0 Then
                    newValue = combo.ValueOfIndex(comboEditor.SelectedIndex)
                ElseIf combo.Editable Then
                    newValue = combo.Parse(comboEditor.Text)
                Else
                    newValue = editOriginal
                End If
            Else
                newValue = editType.Parse(textEditor.Text)
                ' text a number or date cell cannot read leaves the cell as it was
                If newValue Is Nothing AndAlso textEditor.Text.Trim().Length > 0 AndAlso
                   (TypeOf editType Is NumberCellType OrElse TypeOf editType Is DateTimeCellType) Then newValue = editOriginal
            End If
            Dim hadFocus = ed.ContainsFocus
            If ed Is textEditor Then textHost.Visible = False Else ed.Visible = False
            If hadFocus Then Focus()
            Invalidate()
            RaiseEvent EditModeOff(Me, EventArgs.Empty)
            If commit AndAlso Not SameValue(editOriginal, newValue) AndAlso editRow < editSheet.RowCount Then
                editSheet.SetValue(editRow, editColumn, newValue)
            End If
            Return True
        End Function

        Private Shared Function SameValue(ByVal a As Object, ByVal b As Object) As Boolean
            If TypeOf a Is DBNull Then a = Nothing
            If a Is Nothing OrElse b Is Nothing Then Return a Is Nothing AndAlso b Is Nothing
            If BaseCellType.IsNumber(a) AndAlso BaseCellType.IsNumber(b) Then Return Convert.ToDouble(a) = Convert.ToDouble(b)
            Return a.Equals(b) OrElse String.Equals(Convert.ToString(a), Convert.ToString(b))
        End Function
#End Region

        Protected Overrides Sub Dispose(ByVal disposing As Boolean)
            If disposing Then
                For Each s In Sheets
                    s.Owner = Nothing
                Next
            End If
            MyBase.Dispose(disposing)
        End Sub
    End Class

End Namespace
