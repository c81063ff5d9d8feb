<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class PaidFuriTitleForm
    Inherits System.Windows.Forms.Form

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Windows フォーム デザイナーで必要です。
    Private components As System.ComponentModel.IContainer

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim EraDisplayField1 As GrapeCity.Win.Editors.Fields.DateEraDisplayField = New GrapeCity.Win.Editors.Fields.DateEraDisplayField
        Dim LiteralDisplayField6 As GrapeCity.Win.Editors.Fields.DateLiteralDisplayField = New GrapeCity.Win.Editors.Fields.DateLiteralDisplayField
        Dim YearDisplayField1 As GrapeCity.Win.Editors.Fields.DateEraYearDisplayField = New GrapeCity.Win.Editors.Fields.DateEraYearDisplayField
        Dim LiteralDisplayField3 As GrapeCity.Win.Editors.Fields.DateLiteralDisplayField = New GrapeCity.Win.Editors.Fields.DateLiteralDisplayField
        Dim MonthDisplayField1 As GrapeCity.Win.Editors.Fields.DateMonthDisplayField = New GrapeCity.Win.Editors.Fields.DateMonthDisplayField
        Dim LiteralDisplayField4 As GrapeCity.Win.Editors.Fields.DateLiteralDisplayField = New GrapeCity.Win.Editors.Fields.DateLiteralDisplayField
        Dim DayDisplayField1 As GrapeCity.Win.Editors.Fields.DateDayDisplayField = New GrapeCity.Win.Editors.Fields.DateDayDisplayField
        Dim LiteralDisplayField7 As GrapeCity.Win.Editors.Fields.DateLiteralDisplayField = New GrapeCity.Win.Editors.Fields.DateLiteralDisplayField
        Dim WeekdayDisplayField1 As GrapeCity.Win.Editors.Fields.DateWeekdayDisplayField = New GrapeCity.Win.Editors.Fields.DateWeekdayDisplayField
        Dim EraField1 As GrapeCity.Win.Editors.Fields.DateEraField = New GrapeCity.Win.Editors.Fields.DateEraField
        Dim LiteralField4 As GrapeCity.Win.Editors.Fields.DateLiteralField = New GrapeCity.Win.Editors.Fields.DateLiteralField
        Dim EraYearField1 As GrapeCity.Win.Editors.Fields.DateEraYearField = New GrapeCity.Win.Editors.Fields.DateEraYearField
        Dim LiteralField4Display1 As GrapeCity.Win.Editors.Fields.DateLiteralField = New GrapeCity.Win.Editors.Fields.DateLiteralField
        Dim MonthField1 As GrapeCity.Win.Editors.Fields.DateMonthField = New GrapeCity.Win.Editors.Fields.DateMonthField
        Dim LiteralField5 As GrapeCity.Win.Editors.Fields.DateLiteralField = New GrapeCity.Win.Editors.Fields.DateLiteralField
        Dim DayField1 As GrapeCity.Win.Editors.Fields.DateDayField = New GrapeCity.Win.Editors.Fields.DateDayField
        Dim LiteralField6 As GrapeCity.Win.Editors.Fields.DateLiteralField = New GrapeCity.Win.Editors.Fields.DateLiteralField
        Dim EraDisplayField2 As GrapeCity.Win.Editors.Fields.DateEraDisplayField = New GrapeCity.Win.Editors.Fields.DateEraDisplayField
        Dim LiteralDisplayField1 As GrapeCity.Win.Editors.Fields.DateLiteralDisplayField = New GrapeCity.Win.Editors.Fields.DateLiteralDisplayField
        Dim YearDisplayField2 As GrapeCity.Win.Editors.Fields.DateEraYearDisplayField = New GrapeCity.Win.Editors.Fields.DateEraYearDisplayField
        Dim LiteralDisplayField5 As GrapeCity.Win.Editors.Fields.DateLiteralDisplayField = New GrapeCity.Win.Editors.Fields.DateLiteralDisplayField
        Dim MonthDisplayField2 As GrapeCity.Win.Editors.Fields.DateMonthDisplayField = New GrapeCity.Win.Editors.Fields.DateMonthDisplayField
        Dim LiteralDisplayField8 As GrapeCity.Win.Editors.Fields.DateLiteralDisplayField = New GrapeCity.Win.Editors.Fields.DateLiteralDisplayField
        Dim DayDisplayField2 As GrapeCity.Win.Editors.Fields.DateDayDisplayField = New GrapeCity.Win.Editors.Fields.DateDayDisplayField
        Dim LiteralDisplayField9 As GrapeCity.Win.Editors.Fields.DateLiteralDisplayField = New GrapeCity.Win.Editors.Fields.DateLiteralDisplayField
        Dim WeekdayDisplayField2 As GrapeCity.Win.Editors.Fields.DateWeekdayDisplayField = New GrapeCity.Win.Editors.Fields.DateWeekdayDisplayField
        Dim EraField2 As GrapeCity.Win.Editors.Fields.DateEraField = New GrapeCity.Win.Editors.Fields.DateEraField
        Dim LiteralField7 As GrapeCity.Win.Editors.Fields.DateLiteralField = New GrapeCity.Win.Editors.Fields.DateLiteralField
        Dim EraYearField2 As GrapeCity.Win.Editors.Fields.DateEraYearField = New GrapeCity.Win.Editors.Fields.DateEraYearField
        Dim LiteralField4Display2 As GrapeCity.Win.Editors.Fields.DateLiteralField = New GrapeCity.Win.Editors.Fields.DateLiteralField
        Dim MonthField2 As GrapeCity.Win.Editors.Fields.DateMonthField = New GrapeCity.Win.Editors.Fields.DateMonthField
        Dim LiteralField8 As GrapeCity.Win.Editors.Fields.DateLiteralField = New GrapeCity.Win.Editors.Fields.DateLiteralField
        Dim DayField2 As GrapeCity.Win.Editors.Fields.DateDayField = New GrapeCity.Win.Editors.Fields.DateDayField
        Dim LiteralField9 As GrapeCity.Win.Editors.Fields.DateLiteralField = New GrapeCity.Win.Editors.Fields.DateLiteralField
        Dim NumberCellType1 As FarPoint.Win.Spread.CellType.NumberCellType = New FarPoint.Win.Spread.CellType.NumberCellType
        Dim TextCellType1 As FarPoint.Win.Spread.CellType.TextCellType = New FarPoint.Win.Spread.CellType.TextCellType
        Dim TextCellType2 As FarPoint.Win.Spread.CellType.TextCellType = New FarPoint.Win.Spread.CellType.TextCellType
        Dim DateTimeCellType3 As FarPoint.Win.Spread.CellType.DateTimeCellType = New FarPoint.Win.Spread.CellType.DateTimeCellType
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(PaidFuriTitleForm))
        Dim DateTimeCellType4 As FarPoint.Win.Spread.CellType.DateTimeCellType = New FarPoint.Win.Spread.CellType.DateTimeCellType
        Dim TextCellType3 As FarPoint.Win.Spread.CellType.TextCellType = New FarPoint.Win.Spread.CellType.TextCellType
        Dim NumberCellType2 As FarPoint.Win.Spread.CellType.NumberCellType = New FarPoint.Win.Spread.CellType.NumberCellType
        Dim NumberCellType3 As FarPoint.Win.Spread.CellType.NumberCellType = New FarPoint.Win.Spread.CellType.NumberCellType
        Dim TextCellType4 As FarPoint.Win.Spread.CellType.TextCellType = New FarPoint.Win.Spread.CellType.TextCellType
        Dim TextCellType5 As FarPoint.Win.Spread.CellType.TextCellType = New FarPoint.Win.Spread.CellType.TextCellType
        Dim TextCellType6 As FarPoint.Win.Spread.CellType.TextCellType = New FarPoint.Win.Spread.CellType.TextCellType
        Dim NumberCellType6 As FarPoint.Win.Spread.CellType.NumberCellType = New FarPoint.Win.Spread.CellType.NumberCellType
        Dim NumberCellType7 As FarPoint.Win.Spread.CellType.NumberCellType = New FarPoint.Win.Spread.CellType.NumberCellType
        Dim TextCellType7 As FarPoint.Win.Spread.CellType.TextCellType = New FarPoint.Win.Spread.CellType.TextCellType
        Dim TextCellType8 As FarPoint.Win.Spread.CellType.TextCellType = New FarPoint.Win.Spread.CellType.TextCellType
        Dim NumberCellType8 As FarPoint.Win.Spread.CellType.NumberCellType = New FarPoint.Win.Spread.CellType.NumberCellType
        Dim TextCellType9 As FarPoint.Win.Spread.CellType.TextCellType = New FarPoint.Win.Spread.CellType.TextCellType
        Dim TextCellType10 As FarPoint.Win.Spread.CellType.TextCellType = New FarPoint.Win.Spread.CellType.TextCellType
        Dim NumberCellType9 As FarPoint.Win.Spread.CellType.NumberCellType = New FarPoint.Win.Spread.CellType.NumberCellType
        Dim TextCellType11 As FarPoint.Win.Spread.CellType.TextCellType = New FarPoint.Win.Spread.CellType.TextCellType
        Dim NumberCellType10 As FarPoint.Win.Spread.CellType.NumberCellType = New FarPoint.Win.Spread.CellType.NumberCellType
        Dim TextCellType12 As FarPoint.Win.Spread.CellType.TextCellType = New FarPoint.Win.Spread.CellType.TextCellType
        Dim TextCellType13 As FarPoint.Win.Spread.CellType.TextCellType = New FarPoint.Win.Spread.CellType.TextCellType
        Dim TextCellType14 As FarPoint.Win.Spread.CellType.TextCellType = New FarPoint.Win.Spread.CellType.TextCellType
        Dim NumberCellType11 As FarPoint.Win.Spread.CellType.NumberCellType = New FarPoint.Win.Spread.CellType.NumberCellType
        Dim NumberCellType12 As FarPoint.Win.Spread.CellType.NumberCellType = New FarPoint.Win.Spread.CellType.NumberCellType
        Me.pnlMenu = New System.Windows.Forms.Panel
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.cmdNew = New System.Windows.Forms.Button
        Me.cmdSerch = New System.Windows.Forms.Button
        Me.Panel3 = New System.Windows.Forms.Panel
        Me.PayDay_End = New GrapeCity.Win.Editors.GcDate(Me.components)
        Me.DropDownButton3 = New GrapeCity.Win.Editors.DropDownButton
        Me.PayDay_Start = New GrapeCity.Win.Editors.GcDate(Me.components)
        Me.DropDownButton1 = New GrapeCity.Win.Editors.DropDownButton
        Me.Label9 = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.Panel2 = New System.Windows.Forms.Panel
        Me.SihaKubun = New GrapeCity.Win.Editors.GcComboBox(Me.components)
        Me.DropDownButton2 = New GrapeCity.Win.Editors.DropDownButton
        Me.Label47 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.FpSpread1 = New FarPoint.Win.Spread.FpSpread
        Me.FpSpread1_Sheet1 = New FarPoint.Win.Spread.SheetView
        Me.PAIDHEADBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.PaiderNewDataSet = New BankPaider.PaiderNewDataSet
        Me.GcShortcut1 = New GrapeCity.Win.Editors.GcShortcut
        Me.GcIme1 = New GrapeCity.Win.Editors.GcIme
        Me.Panel5 = New System.Windows.Forms.Panel
        Me.ButtonMenu = New System.Windows.Forms.Button
        Me.ButtonDelete = New System.Windows.Forms.Button
        Me.PAIDHEADTableAdapter = New BankPaider.PaiderNewDataSetTableAdapters.PAIDHEADTableAdapter
        Me.pnlMenu.SuspendLayout()
        Me.Panel3.SuspendLayout()
        CType(Me.PayDay_End, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PayDay_Start, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel2.SuspendLayout()
        CType(Me.SihaKubun, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FpSpread1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FpSpread1_Sheet1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PAIDHEADBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PaiderNewDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel5.SuspendLayout()
        Me.SuspendLayout()
        '
        'pnlMenu
        '
        Me.pnlMenu.BackColor = System.Drawing.Color.Transparent
        Me.pnlMenu.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.pnlMenu.Controls.Add(Me.Label2)
        Me.pnlMenu.Controls.Add(Me.Label4)
        Me.pnlMenu.Controls.Add(Me.cmdNew)
        Me.pnlMenu.Controls.Add(Me.cmdSerch)
        Me.pnlMenu.Controls.Add(Me.Panel3)
        Me.pnlMenu.Controls.Add(Me.Panel2)
        Me.pnlMenu.Location = New System.Drawing.Point(289, 32)
        Me.pnlMenu.Name = "pnlMenu"
        Me.pnlMenu.Size = New System.Drawing.Size(704, 142)
        Me.pnlMenu.TabIndex = 11
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.FromArgb(CType(CType(239, Byte), Integer), CType(CType(254, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.Label2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label2.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label2.Location = New System.Drawing.Point(32, 16)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(80, 22)
        Me.Label2.TabIndex = 116
        Me.Label2.Text = "処　理"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.Color.FromArgb(CType(CType(239, Byte), Integer), CType(CType(254, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.Label4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label4.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label4.Location = New System.Drawing.Point(32, 53)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(80, 22)
        Me.Label4.TabIndex = 115
        Me.Label4.Text = "検索条件"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'cmdNew
        '
        Me.cmdNew.BackColor = System.Drawing.Color.FromArgb(CType(CType(239, Byte), Integer), CType(CType(254, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.cmdNew.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cmdNew.Location = New System.Drawing.Point(149, 12)
        Me.cmdNew.Name = "cmdNew"
        Me.cmdNew.Size = New System.Drawing.Size(96, 32)
        Me.cmdNew.TabIndex = 114
        Me.cmdNew.Text = "新規登録"
        Me.cmdNew.UseVisualStyleBackColor = False
        '
        'cmdSerch
        '
        Me.cmdSerch.BackColor = System.Drawing.Color.FromArgb(CType(CType(239, Byte), Integer), CType(CType(254, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.cmdSerch.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cmdSerch.Location = New System.Drawing.Point(415, 45)
        Me.cmdSerch.Name = "cmdSerch"
        Me.cmdSerch.Size = New System.Drawing.Size(96, 32)
        Me.cmdSerch.TabIndex = 113
        Me.cmdSerch.Text = "検　索"
        Me.cmdSerch.UseVisualStyleBackColor = False
        '
        'Panel3
        '
        Me.Panel3.BackColor = System.Drawing.Color.FromArgb(CType(CType(239, Byte), Integer), CType(CType(254, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.Panel3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel3.Controls.Add(Me.PayDay_End)
        Me.Panel3.Controls.Add(Me.PayDay_Start)
        Me.Panel3.Controls.Add(Me.Label9)
        Me.Panel3.Controls.Add(Me.Label8)
        Me.Panel3.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Panel3.Location = New System.Drawing.Point(149, 87)
        Me.Panel3.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(547, 30)
        Me.Panel3.TabIndex = 112
        '
        'PayDay_End
        '
        YearDisplayField1.ShowLeadingZero = True
        LiteralDisplayField3.Text = "年"
        MonthDisplayField1.ShowLeadingZero = True
        LiteralDisplayField4.Text = "月"
        DayDisplayField1.ShowLeadingZero = True
        LiteralDisplayField7.Text = "日"
        Me.PayDay_End.DisplayFields.AddRange(New GrapeCity.Win.Editors.Fields.DateDisplayField() {EraDisplayField1, LiteralDisplayField6, YearDisplayField1, LiteralDisplayField3, MonthDisplayField1, LiteralDisplayField4, DayDisplayField1, LiteralDisplayField7, WeekdayDisplayField1})
        LiteralField4Display1.Text = "年"
        LiteralField5.Text = "月"
        LiteralField6.Text = "日 "
        Me.PayDay_End.Fields.AddRange(New GrapeCity.Win.Editors.Fields.DateField() {EraField1, LiteralField4, EraYearField1, LiteralField4Display1, MonthField1, LiteralField5, DayField1, LiteralField6})
        Me.PayDay_End.Location = New System.Drawing.Point(333, 2)
        Me.PayDay_End.Name = "PayDay_End"
        Me.PayDay_End.RecommendedValue = New Date(2008, 11, 1, 0, 0, 0, 0)
        Me.GcShortcut1.SetShortcuts(Me.PayDay_End, New GrapeCity.Win.Editors.ShortcutCollection(New System.Windows.Forms.Keys() {System.Windows.Forms.Keys.F2, System.Windows.Forms.Keys.F5, CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.Enter), System.Windows.Forms.Keys)}, New Object() {Me.PayDay_End, Me.PayDay_End, Me.PayDay_End}, New String() {"ShortcutClear", "SetNow", "ApplyRecommendedValue"}))
        Me.PayDay_End.SideButtons.AddRange(New GrapeCity.Win.Editors.SideButtonBase() {Me.DropDownButton3})
        Me.PayDay_End.Size = New System.Drawing.Size(200, 22)
        Me.PayDay_End.TabIndex = 142
        Me.PayDay_End.Value = Nothing
        '
        'PayDay_Start
        '
        YearDisplayField2.ShowLeadingZero = True
        LiteralDisplayField5.Text = "年"
        MonthDisplayField2.ShowLeadingZero = True
        LiteralDisplayField8.Text = "月"
        DayDisplayField2.ShowLeadingZero = True
        LiteralDisplayField9.Text = "日"
        Me.PayDay_Start.DisplayFields.AddRange(New GrapeCity.Win.Editors.Fields.DateDisplayField() {EraDisplayField2, LiteralDisplayField1, YearDisplayField2, LiteralDisplayField5, MonthDisplayField2, LiteralDisplayField8, DayDisplayField2, LiteralDisplayField9, WeekdayDisplayField2})
        LiteralField4Display2.Text = "年"
        LiteralField8.Text = "月"
        LiteralField9.Text = "日 "
        Me.PayDay_Start.Fields.AddRange(New GrapeCity.Win.Editors.Fields.DateField() {EraField2, LiteralField7, EraYearField2, LiteralField4Display2, MonthField2, LiteralField8, DayField2, LiteralField9})
        Me.PayDay_Start.Location = New System.Drawing.Point(110, 2)
        Me.PayDay_Start.Name = "PayDay_Start"
        Me.PayDay_Start.RecommendedValue = New Date(2008, 11, 1, 0, 0, 0, 0)
        Me.GcShortcut1.SetShortcuts(Me.PayDay_Start, New GrapeCity.Win.Editors.ShortcutCollection(New System.Windows.Forms.Keys() {System.Windows.Forms.Keys.F2, System.Windows.Forms.Keys.F5, CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.Enter), System.Windows.Forms.Keys)}, New Object() {Me.PayDay_Start, Me.PayDay_Start, Me.PayDay_Start}, New String() {"ShortcutClear", "SetNow", "ApplyRecommendedValue"}))
        Me.PayDay_Start.SideButtons.AddRange(New GrapeCity.Win.Editors.SideButtonBase() {Me.DropDownButton1})
        Me.PayDay_Start.Size = New System.Drawing.Size(200, 22)
        Me.PayDay_Start.TabIndex = 141
        Me.PayDay_Start.Value = Nothing
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label9.Location = New System.Drawing.Point(312, 4)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(22, 15)
        Me.Label9.TabIndex = 140
        Me.Label9.Text = "～"
        '
        'Label8
        '
        Me.Label8.BackColor = System.Drawing.Color.FromArgb(CType(CType(239, Byte), Integer), CType(CType(254, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.Label8.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label8.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label8.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label8.Location = New System.Drawing.Point(4, 2)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(100, 22)
        Me.Label8.TabIndex = 52
        Me.Label8.Text = "振込年月日"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.FromArgb(CType(CType(239, Byte), Integer), CType(CType(254, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.Panel2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel2.Controls.Add(Me.SihaKubun)
        Me.Panel2.Controls.Add(Me.Label47)
        Me.Panel2.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Panel2.Location = New System.Drawing.Point(149, 51)
        Me.Panel2.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(223, 30)
        Me.Panel2.TabIndex = 91
        '
        'SihaKubun
        '
        Me.SihaKubun.DropDown.Size = New System.Drawing.Size(100, 60)
        Me.SihaKubun.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.SihaKubun.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.SihaKubun.ListHeaderPane.Height = 22
        Me.SihaKubun.ListHeaderPane.Visible = False
        Me.SihaKubun.Location = New System.Drawing.Point(110, 2)
        Me.SihaKubun.MaxLength = 5
        Me.SihaKubun.Name = "SihaKubun"
        Me.SihaKubun.SideButtons.AddRange(New GrapeCity.Win.Editors.SideButtonBase() {Me.DropDownButton2})
        Me.SihaKubun.Size = New System.Drawing.Size(88, 22)
        Me.SihaKubun.TabIndex = 109
        '
        'Label47
        '
        Me.Label47.BackColor = System.Drawing.Color.FromArgb(CType(CType(239, Byte), Integer), CType(CType(254, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.Label47.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label47.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label47.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label47.Location = New System.Drawing.Point(4, 2)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(100, 22)
        Me.Label47.TabIndex = 52
        Me.Label47.Text = "支払区分"
        Me.Label47.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label3.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 18.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label3.ForeColor = System.Drawing.SystemColors.Highlight
        Me.Label3.Location = New System.Drawing.Point(15, 33)
        Me.Label3.Margin = New System.Windows.Forms.Padding(6, 0, 6, 0)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(255, 45)
        Me.Label3.TabIndex = 34
        Me.Label3.Text = "総合振込依頼書一覧"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'FpSpread1
        '
        Me.FpSpread1.About = "3.0.2006.2005"
        Me.FpSpread1.AccessibleDescription = "FpSpread1, Sheet1"
        Me.FpSpread1.BackColor = System.Drawing.Color.FromArgb(CType(CType(239, Byte), Integer), CType(CType(254, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.FpSpread1.HorizontalScrollBarPolicy = FarPoint.Win.Spread.ScrollBarPolicy.Never
        Me.FpSpread1.Location = New System.Drawing.Point(18, 209)
        Me.FpSpread1.Name = "FpSpread1"
        Me.FpSpread1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.FpSpread1.SelectionBlockOptions = FarPoint.Win.Spread.SelectionBlockOptions.Rows
        Me.FpSpread1.Sheets.AddRange(New FarPoint.Win.Spread.SheetView() {Me.FpSpread1_Sheet1})
        Me.FpSpread1.Size = New System.Drawing.Size(980, 400)
        Me.FpSpread1.TabIndex = 37
        Me.FpSpread1.TabStripPolicy = FarPoint.Win.Spread.TabStripPolicy.Never
        Me.FpSpread1.TextTipPolicy = FarPoint.Win.Spread.TextTipPolicy.Floating
        Me.FpSpread1.VerticalScrollBarPolicy = FarPoint.Win.Spread.ScrollBarPolicy.Always
        '
        'FpSpread1_Sheet1
        '
        Me.FpSpread1_Sheet1.Reset()
        Me.FpSpread1_Sheet1.SheetName = "Sheet1"
        Me.FpSpread1_Sheet1.ReferenceStyle = FarPoint.Win.Spread.Model.ReferenceStyle.R1C1
        '設定開始
        'データーセットでの設定
        Me.FpSpread1_Sheet1.ColumnCount = 26
        Me.FpSpread1_Sheet1.AutoGenerateColumns = False

        'ヘッダーのタイトル設定
        '1行目
        Me.FpSpread1_Sheet1.ColumnHeader.Cells.Get(0, 0).Value = "支払番号"
        Me.FpSpread1_Sheet1.ColumnHeader.Cells.Get(0, 1).ColumnSpan = 2
        Me.FpSpread1_Sheet1.ColumnHeader.Cells.Get(0, 1).Value = "振込元金融機関"
        Me.FpSpread1_Sheet1.ColumnHeader.Cells.Get(0, 3).Value = "依頼年月日"
        Me.FpSpread1_Sheet1.ColumnHeader.Cells.Get(0, 4).Value = "振込年月日"
        Me.FpSpread1_Sheet1.ColumnHeader.Cells.Get(0, 5).Value = "摘要"
        Me.FpSpread1_Sheet1.ColumnHeader.Cells.Get(0, 6).Value = "振込金額"
        Me.FpSpread1_Sheet1.ColumnHeader.Cells.Get(0, 7).Value = "件数"
        Me.FpSpread1_Sheet1.ColumnHeader.Cells.Get(0, 8).Value = "種別"
        Me.FpSpread1_Sheet1.ColumnHeader.Cells.Get(0, 9).Value = "媒体"
        Me.FpSpread1_Sheet1.ColumnHeader.Cells.Get(0, 10).Value = "登録"
        'タイトル行設定(サイズ)
        Me.FpSpread1_Sheet1.ColumnHeader.Rows.Get(0).Height = 30.0!

        '各データの設定
        'Ban
        Me.FpSpread1_Sheet1.Columns.Get(0).CellType = NumberCellType1
        Me.FpSpread1_Sheet1.Columns.Get(0).DataField = "Ban"
        Me.FpSpread1_Sheet1.Columns.Get(0).Label = "支払番号"
        Me.FpSpread1_Sheet1.Columns.Get(0).Width = 70.0!
        'TbkName
        Me.FpSpread1_Sheet1.Columns.Get(1).CellType = TextCellType1
        Me.FpSpread1_Sheet1.Columns.Get(1).DataField = "TbkName"
        Me.FpSpread1_Sheet1.Columns.Get(1).Label = "振込元金融機関"
        'TbsName
        Me.FpSpread1_Sheet1.Columns.Get(2).CellType = TextCellType2
        Me.FpSpread1_Sheet1.Columns.Get(2).DataField = "TbsName"
        'IraiDay
        DateTimeCellType3.Calendar = CType(resources.GetObject("DateTimeCellType3.Calendar"), System.Globalization.Calendar)
        DateTimeCellType3.CalendarSurroundingDaysColor = System.Drawing.SystemColors.GrayText
        DateTimeCellType3.DateDefault = New Date(2009, 1, 24, 5, 1, 59, 46)
        DateTimeCellType3.TimeDefault = New Date(2009, 1, 24, 5, 1, 59, 46)
        Me.FpSpread1_Sheet1.Columns.Get(3).CellType = DateTimeCellType3
        Me.FpSpread1_Sheet1.Columns.Get(3).DataField = "IraiDay"
        Me.FpSpread1_Sheet1.Columns.Get(3).Label = "依頼年月日"
        Me.FpSpread1_Sheet1.Columns.Get(3).Width = 160.0!
        'PayDay
        DateTimeCellType4.Calendar = CType(resources.GetObject("DateTimeCellType4.Calendar"), System.Globalization.Calendar)
        DateTimeCellType4.CalendarSurroundingDaysColor = System.Drawing.SystemColors.GrayText
        DateTimeCellType4.DateDefault = New Date(2009, 1, 24, 5, 1, 59, 46)
        DateTimeCellType4.TimeDefault = New Date(2009, 1, 24, 5, 1, 59, 46)
        Me.FpSpread1_Sheet1.Columns.Get(4).CellType = DateTimeCellType4
        Me.FpSpread1_Sheet1.Columns.Get(4).DataField = "PayDay"
        Me.FpSpread1_Sheet1.Columns.Get(4).Label = "振込年月日"
        Me.FpSpread1_Sheet1.Columns.Get(4).Width = 160.0!
        'Tekiyo
        Me.FpSpread1_Sheet1.Columns.Get(5).CellType = TextCellType3
        Me.FpSpread1_Sheet1.Columns.Get(5).DataField = "Tekiyo"
        Me.FpSpread1_Sheet1.Columns.Get(5).Label = "摘要"
        Me.FpSpread1_Sheet1.Columns.Get(5).Width = 180.0!
        'FuriKin
        Me.FpSpread1_Sheet1.Columns.Get(6).CellType = NumberCellType2
        Me.FpSpread1_Sheet1.Columns.Get(6).DataField = "FuriKin"
        Me.FpSpread1_Sheet1.Columns.Get(6).Label = "振込金額"
        Me.FpSpread1_Sheet1.Columns.Get(6).Width = 100.0!
        'FuriSu
        Me.FpSpread1_Sheet1.Columns.Get(7).CellType = NumberCellType3
        Me.FpSpread1_Sheet1.Columns.Get(7).DataField = "FuriSu"
        Me.FpSpread1_Sheet1.Columns.Get(7).Label = "件数"
        Me.FpSpread1_Sheet1.Columns.Get(7).Width = 50.0!
        'SbName
        Me.FpSpread1_Sheet1.Columns.Get(8).CellType = TextCellType4
        Me.FpSpread1_Sheet1.Columns.Get(8).DataField = "SbName"
        Me.FpSpread1_Sheet1.Columns.Get(8).Label = "種別"
        Me.FpSpread1_Sheet1.Columns.Get(8).Width = 40.0!
        'BtName
        Me.FpSpread1_Sheet1.Columns.Get(9).CellType = TextCellType5
        Me.FpSpread1_Sheet1.Columns.Get(9).DataField = "BtName"
        Me.FpSpread1_Sheet1.Columns.Get(9).Label = "媒体"
        Me.FpSpread1_Sheet1.Columns.Get(9).Width = 40.0!
        'ToName
        Me.FpSpread1_Sheet1.Columns.Get(10).CellType = TextCellType6
        Me.FpSpread1_Sheet1.Columns.Get(10).DataField = "ToName"
        Me.FpSpread1_Sheet1.Columns.Get(10).Label = "登録"
        Me.FpSpread1_Sheet1.Columns.Get(10).Width = 40.0!
        'TbCode
        Me.FpSpread1_Sheet1.Columns.Get(11).CellType = NumberCellType6
        Me.FpSpread1_Sheet1.Columns.Get(11).DataField = "TbCode"
        Me.FpSpread1_Sheet1.Columns.Get(11).Visible = False
        'TbkCode
        Me.FpSpread1_Sheet1.Columns.Get(12).CellType = NumberCellType7
        Me.FpSpread1_Sheet1.Columns.Get(12).DataField = "TbkCode"
        Me.FpSpread1_Sheet1.Columns.Get(12).Visible = False
        'TbkKana
        Me.FpSpread1_Sheet1.Columns.Get(13).CellType = TextCellType7
        Me.FpSpread1_Sheet1.Columns.Get(13).DataField = "TbkKana"
        Me.FpSpread1_Sheet1.Columns.Get(13).Visible = False
        'TbkName
        Me.FpSpread1_Sheet1.Columns.Get(14).CellType = TextCellType8
        Me.FpSpread1_Sheet1.Columns.Get(14).DataField = "TbkName"
        Me.FpSpread1_Sheet1.Columns.Get(14).Visible = False
        'TbsCode
        Me.FpSpread1_Sheet1.Columns.Get(15).CellType = NumberCellType8
        Me.FpSpread1_Sheet1.Columns.Get(15).DataField = "TbsCode"
        Me.FpSpread1_Sheet1.Columns.Get(15).Visible = False
        'TbsKana
        Me.FpSpread1_Sheet1.Columns.Get(16).CellType = TextCellType9
        Me.FpSpread1_Sheet1.Columns.Get(16).DataField = "TbsKana"
        Me.FpSpread1_Sheet1.Columns.Get(16).Visible = False
        'TbsName
        Me.FpSpread1_Sheet1.Columns.Get(17).CellType = TextCellType10
        Me.FpSpread1_Sheet1.Columns.Get(17).DataField = "TbsName"
        Me.FpSpread1_Sheet1.Columns.Get(17).Visible = False
        'TbyCode
        Me.FpSpread1_Sheet1.Columns.Get(18).CellType = NumberCellType9
        Me.FpSpread1_Sheet1.Columns.Get(18).DataField = "TbyCode"
        Me.FpSpread1_Sheet1.Columns.Get(18).Visible = False
        'TbyName
        Me.FpSpread1_Sheet1.Columns.Get(19).CellType = TextCellType11
        Me.FpSpread1_Sheet1.Columns.Get(19).DataField = "TbyName"
        Me.FpSpread1_Sheet1.Columns.Get(19).Visible = False
        'TbKozaNo
        Me.FpSpread1_Sheet1.Columns.Get(20).CellType = NumberCellType10
        Me.FpSpread1_Sheet1.Columns.Get(20).DataField = "TbKozaNo"
        Me.FpSpread1_Sheet1.Columns.Get(20).Visible = False
        'TbKozaKana
        Me.FpSpread1_Sheet1.Columns.Get(21).CellType = TextCellType12
        Me.FpSpread1_Sheet1.Columns.Get(21).DataField = "TbKozaKana"
        Me.FpSpread1_Sheet1.Columns.Get(21).Visible = False
        'TbKozaName
        Me.FpSpread1_Sheet1.Columns.Get(22).CellType = TextCellType13
        Me.FpSpread1_Sheet1.Columns.Get(22).DataField = "TbKozaName"
        Me.FpSpread1_Sheet1.Columns.Get(22).Visible = False
        'Tekiyo
        Me.FpSpread1_Sheet1.Columns.Get(23).CellType = TextCellType14
        Me.FpSpread1_Sheet1.Columns.Get(23).DataField = "Tekiyo"
        Me.FpSpread1_Sheet1.Columns.Get(23).Visible = False
        'FuriKin
        Me.FpSpread1_Sheet1.Columns.Get(24).CellType = NumberCellType11
        Me.FpSpread1_Sheet1.Columns.Get(24).DataField = "FuriKin"
        Me.FpSpread1_Sheet1.Columns.Get(24).Visible = False
        'FuriSu
        Me.FpSpread1_Sheet1.Columns.Get(25).CellType = NumberCellType12
        Me.FpSpread1_Sheet1.Columns.Get(25).DataField = "FuriSu"
        Me.FpSpread1_Sheet1.Columns.Get(25).Visible = False
        Me.FpSpread1_Sheet1.DataAutoSizeColumns = False
        Me.FpSpread1_Sheet1.DataSource = Me.PAIDHEADBindingSource
        '設定終了
        Me.FpSpread1_Sheet1.OperationMode = FarPoint.Win.Spread.OperationMode.ExtendedSelect
        Me.FpSpread1_Sheet1.PrintInfo.ZoomFactor = 1.0!
        Me.FpSpread1_Sheet1.RowHeader.Columns.Default.Resizable = True
        Me.FpSpread1_Sheet1.RowHeader.Visible = False
        Me.FpSpread1_Sheet1.SelectionPolicy = FarPoint.Win.Spread.Model.SelectionPolicy.Single
        Me.FpSpread1_Sheet1.SelectionUnit = FarPoint.Win.Spread.Model.SelectionUnit.Row
        Me.FpSpread1_Sheet1.ReferenceStyle = FarPoint.Win.Spread.Model.ReferenceStyle.A1
        Me.FpSpread1.SetActiveViewport(0, 1, 0)
        '
        'PAIDHEADBindingSource
        '
        Me.PAIDHEADBindingSource.DataMember = "PAIDHEAD"
        Me.PAIDHEADBindingSource.DataSource = Me.PaiderNewDataSet
        '
        'PaiderNewDataSet
        '
        Me.PaiderNewDataSet.DataSetName = "PaiderNewDataSet"
        Me.PaiderNewDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'Panel5
        '
        Me.Panel5.AutoSize = True
        Me.Panel5.Controls.Add(Me.ButtonMenu)
        Me.Panel5.Controls.Add(Me.ButtonDelete)
        Me.Panel5.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Panel5.Location = New System.Drawing.Point(393, 639)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(230, 48)
        Me.Panel5.TabIndex = 105
        '
        'ButtonMenu
        '
        Me.ButtonMenu.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ButtonMenu.Location = New System.Drawing.Point(120, 8)
        Me.ButtonMenu.Name = "ButtonMenu"
        Me.ButtonMenu.Size = New System.Drawing.Size(96, 32)
        Me.ButtonMenu.TabIndex = 16
        Me.ButtonMenu.Text = "メニュー"
        '
        'ButtonDelete
        '
        Me.ButtonDelete.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ButtonDelete.Location = New System.Drawing.Point(8, 8)
        Me.ButtonDelete.Name = "ButtonDelete"
        Me.ButtonDelete.Size = New System.Drawing.Size(96, 32)
        Me.ButtonDelete.TabIndex = 15
        Me.ButtonDelete.Text = "削除"
        '
        'PAIDHEADTableAdapter
        '
        Me.PAIDHEADTableAdapter.ClearBeforeFill = True
        '
        'PaidFuriTitleForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(239, Byte), Integer), CType(CType(254, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(1016, 734)
        Me.Controls.Add(Me.Panel5)
        Me.Controls.Add(Me.FpSpread1)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.pnlMenu)
        Me.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Margin = New System.Windows.Forms.Padding(4)
        Me.Name = "PaidFuriTitleForm"
        Me.Text = "振込依頼書作成"
        Me.pnlMenu.ResumeLayout(False)
        Me.Panel3.ResumeLayout(False)
        Me.Panel3.PerformLayout()
        CType(Me.PayDay_End, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PayDay_Start, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel2.ResumeLayout(False)
        CType(Me.SihaKubun, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FpSpread1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FpSpread1_Sheet1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PAIDHEADBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PaiderNewDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel5.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents pnlMenu As System.Windows.Forms.Panel
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents Label47 As System.Windows.Forms.Label
    Friend WithEvents SihaKubun As GrapeCity.Win.Editors.GcComboBox
    Friend WithEvents DropDownButton2 As GrapeCity.Win.Editors.DropDownButton
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents cmdSerch As System.Windows.Forms.Button
    Friend WithEvents cmdNew As System.Windows.Forms.Button
    Friend WithEvents PaiderNewDataSet As BankPaider.PaiderNewDataSet
    Friend WithEvents PAIDHEADBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents PAIDHEADTableAdapter As BankPaider.PaiderNewDataSetTableAdapters.PAIDHEADTableAdapter
    Friend WithEvents FpSpread1 As FarPoint.Win.Spread.FpSpread
    Friend WithEvents FpSpread1_Sheet1 As FarPoint.Win.Spread.SheetView
    Friend WithEvents GcShortcut1 As GrapeCity.Win.Editors.GcShortcut
    Friend WithEvents GcIme1 As GrapeCity.Win.Editors.GcIme
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents PayDay_End As GrapeCity.Win.Editors.GcDate
    Friend WithEvents DropDownButton3 As GrapeCity.Win.Editors.DropDownButton
    Friend WithEvents PayDay_Start As GrapeCity.Win.Editors.GcDate
    Friend WithEvents DropDownButton1 As GrapeCity.Win.Editors.DropDownButton
    Friend WithEvents Panel5 As System.Windows.Forms.Panel
    Friend WithEvents ButtonMenu As System.Windows.Forms.Button
    Friend WithEvents ButtonDelete As System.Windows.Forms.Button
End Class
