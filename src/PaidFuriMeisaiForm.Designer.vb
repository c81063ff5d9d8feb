Partial Class PaidFuriMeisaiForm
    Inherits System.Windows.Forms.Form

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターは使用しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim DateEraDisplayField1 As GrapeCity.Win.Editors.Fields.DateEraDisplayField = New GrapeCity.Win.Editors.Fields.DateEraDisplayField
        Dim DateLiteralDisplayField1 As GrapeCity.Win.Editors.Fields.DateLiteralDisplayField = New GrapeCity.Win.Editors.Fields.DateLiteralDisplayField
        Dim DateEraYearDisplayField1 As GrapeCity.Win.Editors.Fields.DateEraYearDisplayField = New GrapeCity.Win.Editors.Fields.DateEraYearDisplayField
        Dim DateLiteralDisplayField2 As GrapeCity.Win.Editors.Fields.DateLiteralDisplayField = New GrapeCity.Win.Editors.Fields.DateLiteralDisplayField
        Dim DateMonthDisplayField1 As GrapeCity.Win.Editors.Fields.DateMonthDisplayField = New GrapeCity.Win.Editors.Fields.DateMonthDisplayField
        Dim DateLiteralDisplayField3 As GrapeCity.Win.Editors.Fields.DateLiteralDisplayField = New GrapeCity.Win.Editors.Fields.DateLiteralDisplayField
        Dim DateDayDisplayField1 As GrapeCity.Win.Editors.Fields.DateDayDisplayField = New GrapeCity.Win.Editors.Fields.DateDayDisplayField
        Dim DateLiteralDisplayField4 As GrapeCity.Win.Editors.Fields.DateLiteralDisplayField = New GrapeCity.Win.Editors.Fields.DateLiteralDisplayField
        Dim DateWeekdayDisplayField1 As GrapeCity.Win.Editors.Fields.DateWeekdayDisplayField = New GrapeCity.Win.Editors.Fields.DateWeekdayDisplayField
        Dim DateEraField1 As GrapeCity.Win.Editors.Fields.DateEraField = New GrapeCity.Win.Editors.Fields.DateEraField
        Dim DateLiteralField1 As GrapeCity.Win.Editors.Fields.DateLiteralField = New GrapeCity.Win.Editors.Fields.DateLiteralField
        Dim DateEraYearField1 As GrapeCity.Win.Editors.Fields.DateEraYearField = New GrapeCity.Win.Editors.Fields.DateEraYearField
        Dim DateLiteralField2 As GrapeCity.Win.Editors.Fields.DateLiteralField = New GrapeCity.Win.Editors.Fields.DateLiteralField
        Dim DateMonthField1 As GrapeCity.Win.Editors.Fields.DateMonthField = New GrapeCity.Win.Editors.Fields.DateMonthField
        Dim DateLiteralField3 As GrapeCity.Win.Editors.Fields.DateLiteralField = New GrapeCity.Win.Editors.Fields.DateLiteralField
        Dim DateDayField1 As GrapeCity.Win.Editors.Fields.DateDayField = New GrapeCity.Win.Editors.Fields.DateDayField
        Dim DateLiteralField4 As GrapeCity.Win.Editors.Fields.DateLiteralField = New GrapeCity.Win.Editors.Fields.DateLiteralField
        Dim DateEraDisplayField2 As GrapeCity.Win.Editors.Fields.DateEraDisplayField = New GrapeCity.Win.Editors.Fields.DateEraDisplayField
        Dim DateLiteralDisplayField5 As GrapeCity.Win.Editors.Fields.DateLiteralDisplayField = New GrapeCity.Win.Editors.Fields.DateLiteralDisplayField
        Dim DateEraYearDisplayField2 As GrapeCity.Win.Editors.Fields.DateEraYearDisplayField = New GrapeCity.Win.Editors.Fields.DateEraYearDisplayField
        Dim DateLiteralDisplayField6 As GrapeCity.Win.Editors.Fields.DateLiteralDisplayField = New GrapeCity.Win.Editors.Fields.DateLiteralDisplayField
        Dim DateMonthDisplayField2 As GrapeCity.Win.Editors.Fields.DateMonthDisplayField = New GrapeCity.Win.Editors.Fields.DateMonthDisplayField
        Dim DateLiteralDisplayField7 As GrapeCity.Win.Editors.Fields.DateLiteralDisplayField = New GrapeCity.Win.Editors.Fields.DateLiteralDisplayField
        Dim DateDayDisplayField2 As GrapeCity.Win.Editors.Fields.DateDayDisplayField = New GrapeCity.Win.Editors.Fields.DateDayDisplayField
        Dim DateLiteralDisplayField8 As GrapeCity.Win.Editors.Fields.DateLiteralDisplayField = New GrapeCity.Win.Editors.Fields.DateLiteralDisplayField
        Dim DateWeekdayDisplayField2 As GrapeCity.Win.Editors.Fields.DateWeekdayDisplayField = New GrapeCity.Win.Editors.Fields.DateWeekdayDisplayField
        Dim DateEraField2 As GrapeCity.Win.Editors.Fields.DateEraField = New GrapeCity.Win.Editors.Fields.DateEraField
        Dim DateLiteralField5 As GrapeCity.Win.Editors.Fields.DateLiteralField = New GrapeCity.Win.Editors.Fields.DateLiteralField
        Dim DateEraYearField2 As GrapeCity.Win.Editors.Fields.DateEraYearField = New GrapeCity.Win.Editors.Fields.DateEraYearField
        Dim DateLiteralField6 As GrapeCity.Win.Editors.Fields.DateLiteralField = New GrapeCity.Win.Editors.Fields.DateLiteralField
        Dim DateMonthField2 As GrapeCity.Win.Editors.Fields.DateMonthField = New GrapeCity.Win.Editors.Fields.DateMonthField
        Dim DateLiteralField7 As GrapeCity.Win.Editors.Fields.DateLiteralField = New GrapeCity.Win.Editors.Fields.DateLiteralField
        Dim DateDayField2 As GrapeCity.Win.Editors.Fields.DateDayField = New GrapeCity.Win.Editors.Fields.DateDayField
        Dim DateLiteralField8 As GrapeCity.Win.Editors.Fields.DateLiteralField = New GrapeCity.Win.Editors.Fields.DateLiteralField
        Dim NumberSignDisplayField1 As GrapeCity.Win.Editors.Fields.NumberSignDisplayField = New GrapeCity.Win.Editors.Fields.NumberSignDisplayField
        Dim NumberIntegerPartDisplayField1 As GrapeCity.Win.Editors.Fields.NumberIntegerPartDisplayField = New GrapeCity.Win.Editors.Fields.NumberIntegerPartDisplayField
        Dim NumberSignDisplayField2 As GrapeCity.Win.Editors.Fields.NumberSignDisplayField = New GrapeCity.Win.Editors.Fields.NumberSignDisplayField
        Dim TextCellType1 As FarPoint.Win.Spread.CellType.TextCellType = New FarPoint.Win.Spread.CellType.TextCellType
        Dim TextCellType2 As FarPoint.Win.Spread.CellType.TextCellType = New FarPoint.Win.Spread.CellType.TextCellType
        Dim TextCellType3 As FarPoint.Win.Spread.CellType.TextCellType = New FarPoint.Win.Spread.CellType.TextCellType
        Dim NumberCellType1 As FarPoint.Win.Spread.CellType.NumberCellType = New FarPoint.Win.Spread.CellType.NumberCellType
        Dim TextCellType4 As FarPoint.Win.Spread.CellType.TextCellType = New FarPoint.Win.Spread.CellType.TextCellType
        Dim NumberCellType2 As FarPoint.Win.Spread.CellType.NumberCellType = New FarPoint.Win.Spread.CellType.NumberCellType
        Dim NumberCellType3 As FarPoint.Win.Spread.CellType.NumberCellType = New FarPoint.Win.Spread.CellType.NumberCellType
        Dim NumberCellType4 As FarPoint.Win.Spread.CellType.NumberCellType = New FarPoint.Win.Spread.CellType.NumberCellType
        Dim NumberCellType5 As FarPoint.Win.Spread.CellType.NumberCellType = New FarPoint.Win.Spread.CellType.NumberCellType
        Dim TextCellType5 As FarPoint.Win.Spread.CellType.TextCellType = New FarPoint.Win.Spread.CellType.TextCellType
        Dim TextCellType6 As FarPoint.Win.Spread.CellType.TextCellType = New FarPoint.Win.Spread.CellType.TextCellType
        Dim NumberCellType6 As FarPoint.Win.Spread.CellType.NumberCellType = New FarPoint.Win.Spread.CellType.NumberCellType
        Dim NumberCellType7 As FarPoint.Win.Spread.CellType.NumberCellType = New FarPoint.Win.Spread.CellType.NumberCellType
        Dim NumberCellType8 As FarPoint.Win.Spread.CellType.NumberCellType = New FarPoint.Win.Spread.CellType.NumberCellType
        Dim NumberCellType9 As FarPoint.Win.Spread.CellType.NumberCellType = New FarPoint.Win.Spread.CellType.NumberCellType
        Dim TextCellType7 As FarPoint.Win.Spread.CellType.TextCellType = New FarPoint.Win.Spread.CellType.TextCellType
        Dim TextCellType8 As FarPoint.Win.Spread.CellType.TextCellType = New FarPoint.Win.Spread.CellType.TextCellType
        Dim NumberCellType10 As FarPoint.Win.Spread.CellType.NumberCellType = New FarPoint.Win.Spread.CellType.NumberCellType
        Dim TextCellType9 As FarPoint.Win.Spread.CellType.TextCellType = New FarPoint.Win.Spread.CellType.TextCellType
        Dim NumberCellType11 As FarPoint.Win.Spread.CellType.NumberCellType = New FarPoint.Win.Spread.CellType.NumberCellType
        Dim TextCellType10 As FarPoint.Win.Spread.CellType.TextCellType = New FarPoint.Win.Spread.CellType.TextCellType
        Dim TextCellType11 As FarPoint.Win.Spread.CellType.TextCellType = New FarPoint.Win.Spread.CellType.TextCellType
        Dim NumberCellType12 As FarPoint.Win.Spread.CellType.NumberCellType = New FarPoint.Win.Spread.CellType.NumberCellType
        Dim TextCellType12 As FarPoint.Win.Spread.CellType.TextCellType = New FarPoint.Win.Spread.CellType.TextCellType
        Dim NumberCellType13 As FarPoint.Win.Spread.CellType.NumberCellType = New FarPoint.Win.Spread.CellType.NumberCellType
        Dim NumberCellType14 As FarPoint.Win.Spread.CellType.NumberCellType = New FarPoint.Win.Spread.CellType.NumberCellType
        Dim NumberCellType15 As FarPoint.Win.Spread.CellType.NumberCellType = New FarPoint.Win.Spread.CellType.NumberCellType
        Dim NumberCellType16 As FarPoint.Win.Spread.CellType.NumberCellType = New FarPoint.Win.Spread.CellType.NumberCellType
        Dim TextCellType13 As FarPoint.Win.Spread.CellType.TextCellType = New FarPoint.Win.Spread.CellType.TextCellType
        Dim TextCellType14 As FarPoint.Win.Spread.CellType.TextCellType = New FarPoint.Win.Spread.CellType.TextCellType
        Dim NumberCellType17 As FarPoint.Win.Spread.CellType.NumberCellType = New FarPoint.Win.Spread.CellType.NumberCellType
        Dim NumberCellType18 As FarPoint.Win.Spread.CellType.NumberCellType = New FarPoint.Win.Spread.CellType.NumberCellType
        Dim NumberCellType19 As FarPoint.Win.Spread.CellType.NumberCellType = New FarPoint.Win.Spread.CellType.NumberCellType
        Dim NumberCellType20 As FarPoint.Win.Spread.CellType.NumberCellType = New FarPoint.Win.Spread.CellType.NumberCellType
        Dim NumberCellType21 As FarPoint.Win.Spread.CellType.NumberCellType = New FarPoint.Win.Spread.CellType.NumberCellType
        Dim NumberCellType22 As FarPoint.Win.Spread.CellType.NumberCellType = New FarPoint.Win.Spread.CellType.NumberCellType
        Dim NumberCellType23 As FarPoint.Win.Spread.CellType.NumberCellType = New FarPoint.Win.Spread.CellType.NumberCellType
        Dim NumberCellType24 As FarPoint.Win.Spread.CellType.NumberCellType = New FarPoint.Win.Spread.CellType.NumberCellType
        Dim NumberCellType25 As FarPoint.Win.Spread.CellType.NumberCellType = New FarPoint.Win.Spread.CellType.NumberCellType
        Dim NumberCellType26 As FarPoint.Win.Spread.CellType.NumberCellType = New FarPoint.Win.Spread.CellType.NumberCellType
        Dim DateTimeCellType5 As FarPoint.Win.Spread.CellType.DateTimeCellType = New FarPoint.Win.Spread.CellType.DateTimeCellType
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(PaidFuriMeisaiForm))
        Dim NumberCellType27 As FarPoint.Win.Spread.CellType.NumberCellType = New FarPoint.Win.Spread.CellType.NumberCellType
        Dim NumberCellType28 As FarPoint.Win.Spread.CellType.NumberCellType = New FarPoint.Win.Spread.CellType.NumberCellType
        Dim DateTimeCellType6 As FarPoint.Win.Spread.CellType.DateTimeCellType = New FarPoint.Win.Spread.CellType.DateTimeCellType
        Dim NumberCellType29 As FarPoint.Win.Spread.CellType.NumberCellType = New FarPoint.Win.Spread.CellType.NumberCellType
        Dim NumberCellType30 As FarPoint.Win.Spread.CellType.NumberCellType = New FarPoint.Win.Spread.CellType.NumberCellType
        Dim TextCellType15 As FarPoint.Win.Spread.CellType.TextCellType = New FarPoint.Win.Spread.CellType.TextCellType
        Dim TextCellType16 As FarPoint.Win.Spread.CellType.TextCellType = New FarPoint.Win.Spread.CellType.TextCellType
        Dim TextCellType17 As FarPoint.Win.Spread.CellType.TextCellType = New FarPoint.Win.Spread.CellType.TextCellType
        Dim NumberCellType31 As FarPoint.Win.Spread.CellType.NumberCellType = New FarPoint.Win.Spread.CellType.NumberCellType
        Dim NumberCellType32 As FarPoint.Win.Spread.CellType.NumberCellType = New FarPoint.Win.Spread.CellType.NumberCellType
        Dim NumberCellType33 As FarPoint.Win.Spread.CellType.NumberCellType = New FarPoint.Win.Spread.CellType.NumberCellType
        Dim NumberCellType34 As FarPoint.Win.Spread.CellType.NumberCellType = New FarPoint.Win.Spread.CellType.NumberCellType
        Me.IraiDay = New GrapeCity.Win.Editors.GcDate(Me.components)
        Me.PAIDHEADBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.PaiderNewDataSet = New BankPaider.PaiderNewDataSet
        Me.DropDownButton6 = New GrapeCity.Win.Editors.DropDownButton
        Me.PayDay = New GrapeCity.Win.Editors.GcDate(Me.components)
        Me.DropDownButton7 = New GrapeCity.Win.Editors.DropDownButton
        Me.Label1 = New System.Windows.Forms.Label
        Me.Mode = New System.Windows.Forms.Label
        Me.Panel2 = New System.Windows.Forms.Panel
        Me.Kubn = New System.Windows.Forms.Label
        Me.ButtonRyuyo = New System.Windows.Forms.Button
        Me.Label47 = New System.Windows.Forms.Label
        Me.TbCode = New GrapeCity.Win.Editors.GcComboBox(Me.components)
        Me.PaiderToriDS = New BankPaider.PaiderToriDS
        Me.ListColumn1 = New GrapeCity.Win.Editors.ListColumn
        Me.ListColumn3 = New GrapeCity.Win.Editors.ListColumn
        Me.DropDownButton1 = New GrapeCity.Win.Editors.DropDownButton
        Me.Label2 = New System.Windows.Forms.Label
        Me.Panel3 = New System.Windows.Forms.Panel
        Me.TbKozaName = New GrapeCity.Win.Editors.GcTextBox
        Me.TbKozaNo = New GrapeCity.Win.Editors.GcTextBox
        Me.TbyName = New GrapeCity.Win.Editors.GcTextBox
        Me.TbsName = New GrapeCity.Win.Editors.GcTextBox
        Me.TbkName = New GrapeCity.Win.Editors.GcTextBox
        Me.Label11 = New System.Windows.Forms.Label
        Me.Label10 = New System.Windows.Forms.Label
        Me.Label9 = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.Tekiyo = New GrapeCity.Win.Editors.GcTextBox
        Me.Label5 = New System.Windows.Forms.Label
        Me.GcShortcut1 = New GrapeCity.Win.Editors.GcShortcut
        Me.ToName = New GrapeCity.Win.Editors.GcComboBox(Me.components)
        Me.DropDownButton9 = New GrapeCity.Win.Editors.DropDownButton
        Me.BtName = New GrapeCity.Win.Editors.GcComboBox(Me.components)
        Me.DropDownButton8 = New GrapeCity.Win.Editors.DropDownButton
        Me.SbName = New GrapeCity.Win.Editors.GcComboBox(Me.components)
        Me.DropDownButton11 = New GrapeCity.Win.Editors.DropDownButton
        Me.FuriSu = New GrapeCity.Win.Editors.GcNumber(Me.components)
        Me.FuriKin = New GrapeCity.Win.Editors.GcNumber(Me.components)
        Me.GcNumBan = New GrapeCity.Win.Editors.GcNumber(Me.components)
        Me.Label6 = New System.Windows.Forms.Label
        Me.Panel4 = New System.Windows.Forms.Panel
        Me.Label14 = New System.Windows.Forms.Label
        Me.Label31 = New System.Windows.Forms.Label
        Me.Label29 = New System.Windows.Forms.Label
        Me.Panel5 = New System.Windows.Forms.Panel
        Me.Label17 = New System.Windows.Forms.Label
        Me.FpSpread1 = New FarPoint.Win.Spread.FpSpread
        Me.ContextMenuStrip1 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.SpreadRowInsert = New System.Windows.Forms.ToolStripMenuItem
        Me.SpreadRowDelete = New System.Windows.Forms.ToolStripMenuItem
        Me.FpSpread1_Sheet1 = New FarPoint.Win.Spread.SheetView
        Me.FpSpread1_Sheet2 = New FarPoint.Win.Spread.SheetView
        Me.PAIDMEISAIBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.FpSpread2 = New FarPoint.Win.Spread.FpSpread
        Me.SheetView1 = New FarPoint.Win.Spread.SheetView
        Me.Panel8 = New System.Windows.Forms.Panel
        Me.ButtonSKosin = New System.Windows.Forms.Button
        Me.ButtonSyonin = New System.Windows.Forms.Button
        Me.ButtonSaiso = New System.Windows.Forms.Button
        Me.ButtonFaxSend = New System.Windows.Forms.Button
        Me.ButtonMenu = New System.Windows.Forms.Button
        Me.ButtonKosin = New System.Windows.Forms.Button
        Me.ButtonPrint = New System.Windows.Forms.Button
        Me.Panel6 = New System.Windows.Forms.Panel
        Me.ButtonHead = New System.Windows.Forms.Button
        Me.Panel7 = New System.Windows.Forms.Panel
        Me.Panel9 = New System.Windows.Forms.Panel
        Me.Panel10 = New System.Windows.Forms.Panel
        Me.LblMes = New System.Windows.Forms.Label
        Me.PAIDMEISAITableAdapter = New BankPaider.PaiderNewDataSetTableAdapters.PAIDMEISAITableAdapter
        Me.PAIDHEADTableAdapter = New BankPaider.PaiderNewDataSetTableAdapters.PAIDHEADTableAdapter
        Me.Panel11 = New System.Windows.Forms.Panel
        Me.Label13 = New System.Windows.Forms.Label
        Me.PAIDTORITableAdapter = New BankPaider.PaiderNewDataSetTableAdapters.PAIDTORITableAdapter
        Me.PAIDTORIBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.PAIDTORITableAdapter1 = New BankPaider.PaiderToriDSTableAdapters.PAIDTORITableAdapter
        CType(Me.IraiDay, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PAIDHEADBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PaiderNewDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PayDay, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel2.SuspendLayout()
        CType(Me.TbCode, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PaiderToriDS, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel3.SuspendLayout()
        CType(Me.TbKozaName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbKozaNo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbyName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbsName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbkName, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        CType(Me.Tekiyo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ToName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BtName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SbName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FuriSu, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FuriKin, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GcNumBan, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel4.SuspendLayout()
        Me.Panel5.SuspendLayout()
        CType(Me.FpSpread1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ContextMenuStrip1.SuspendLayout()
        CType(Me.FpSpread1_Sheet1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FpSpread1_Sheet2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PAIDMEISAIBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FpSpread2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SheetView1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel8.SuspendLayout()
        Me.Panel6.SuspendLayout()
        Me.Panel7.SuspendLayout()
        Me.Panel9.SuspendLayout()
        Me.Panel10.SuspendLayout()
        Me.Panel11.SuspendLayout()
        CType(Me.PAIDTORIBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'IraiDay
        '
        Me.IraiDay.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.PAIDHEADBindingSource, "IraiDay", True))
        DateEraYearDisplayField1.ShowLeadingZero = True
        DateLiteralDisplayField2.Text = "年"
        DateMonthDisplayField1.ShowLeadingZero = True
        DateLiteralDisplayField3.Text = "月"
        DateDayDisplayField1.ShowLeadingZero = True
        DateLiteralDisplayField4.Text = "日"
        Me.IraiDay.DisplayFields.AddRange(New GrapeCity.Win.Editors.Fields.DateDisplayField() {DateEraDisplayField1, DateLiteralDisplayField1, DateEraYearDisplayField1, DateLiteralDisplayField2, DateMonthDisplayField1, DateLiteralDisplayField3, DateDayDisplayField1, DateLiteralDisplayField4, DateWeekdayDisplayField1})
        DateLiteralField2.Text = "年"
        DateLiteralField3.Text = "月"
        DateLiteralField4.Text = "日 "
        Me.IraiDay.Fields.AddRange(New GrapeCity.Win.Editors.Fields.DateField() {DateEraField1, DateLiteralField1, DateEraYearField1, DateLiteralField2, DateMonthField1, DateLiteralField3, DateDayField1, DateLiteralField4})
        Me.IraiDay.Location = New System.Drawing.Point(100, 2)
        Me.IraiDay.Name = "IraiDay"
        Me.IraiDay.RecommendedValue = New Date(2008, 11, 1, 0, 0, 0, 0)
        Me.GcShortcut1.SetShortcuts(Me.IraiDay, New GrapeCity.Win.Editors.ShortcutCollection(New System.Windows.Forms.Keys() {System.Windows.Forms.Keys.F2, System.Windows.Forms.Keys.F5, CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.Enter), System.Windows.Forms.Keys)}, New Object() {Me.IraiDay, Me.IraiDay, Me.IraiDay}, New String() {"ShortcutClear", "SetNow", "ApplyRecommendedValue"}))
        Me.IraiDay.SideButtons.AddRange(New GrapeCity.Win.Editors.SideButtonBase() {Me.DropDownButton6})
        Me.IraiDay.Size = New System.Drawing.Size(200, 22)
        Me.IraiDay.TabIndex = 53
        Me.IraiDay.Value = Nothing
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
        'PayDay
        '
        Me.PayDay.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.PAIDHEADBindingSource, "PayDay", True))
        DateEraYearDisplayField2.ShowLeadingZero = True
        DateLiteralDisplayField6.Text = "年"
        DateMonthDisplayField2.ShowLeadingZero = True
        DateLiteralDisplayField7.Text = "月"
        DateDayDisplayField2.ShowLeadingZero = True
        DateLiteralDisplayField8.Text = "日"
        Me.PayDay.DisplayFields.AddRange(New GrapeCity.Win.Editors.Fields.DateDisplayField() {DateEraDisplayField2, DateLiteralDisplayField5, DateEraYearDisplayField2, DateLiteralDisplayField6, DateMonthDisplayField2, DateLiteralDisplayField7, DateDayDisplayField2, DateLiteralDisplayField8, DateWeekdayDisplayField2})
        DateLiteralField6.Text = "年"
        DateLiteralField7.Text = "月"
        DateLiteralField8.Text = "日"
        Me.PayDay.Fields.AddRange(New GrapeCity.Win.Editors.Fields.DateField() {DateEraField2, DateLiteralField5, DateEraYearField2, DateLiteralField6, DateMonthField2, DateLiteralField7, DateDayField2, DateLiteralField8})
        Me.PayDay.Location = New System.Drawing.Point(100, 28)
        Me.PayDay.Name = "PayDay"
        Me.GcShortcut1.SetShortcuts(Me.PayDay, New GrapeCity.Win.Editors.ShortcutCollection(New System.Windows.Forms.Keys() {System.Windows.Forms.Keys.F2, System.Windows.Forms.Keys.F5, CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.Enter), System.Windows.Forms.Keys)}, New Object() {Me.PayDay, Me.PayDay, Me.PayDay}, New String() {"ShortcutClear", "SetNow", "ApplyRecommendedValue"}))
        Me.PayDay.SideButtons.AddRange(New GrapeCity.Win.Editors.SideButtonBase() {Me.DropDownButton7})
        Me.PayDay.Size = New System.Drawing.Size(200, 22)
        Me.PayDay.TabIndex = 55
        Me.PayDay.Value = Nothing
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label1.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 18.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label1.ForeColor = System.Drawing.SystemColors.Highlight
        Me.Label1.Location = New System.Drawing.Point(320, 9)
        Me.Label1.Margin = New System.Windows.Forms.Padding(6, 0, 6, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(288, 45)
        Me.Label1.TabIndex = 38
        Me.Label1.Text = "総合振込依頼書"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Mode
        '
        Me.Mode.BackColor = System.Drawing.Color.White
        Me.Mode.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Mode.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Mode.Location = New System.Drawing.Point(606, 9)
        Me.Mode.Name = "Mode"
        Me.Mode.Size = New System.Drawing.Size(91, 45)
        Me.Mode.TabIndex = 39
        Me.Mode.Text = "更　新"
        Me.Mode.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.FromArgb(CType(CType(239, Byte), Integer), CType(CType(254, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.Panel2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel2.Controls.Add(Me.Kubn)
        Me.Panel2.Controls.Add(Me.ButtonRyuyo)
        Me.Panel2.Controls.Add(Me.Label47)
        Me.Panel2.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Panel2.Location = New System.Drawing.Point(29, 9)
        Me.Panel2.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(264, 32)
        Me.Panel2.TabIndex = 90
        '
        'Kubn
        '
        Me.Kubn.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Kubn.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Kubn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Kubn.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Kubn.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Kubn.Location = New System.Drawing.Point(85, 4)
        Me.Kubn.Name = "Kubn"
        Me.Kubn.Size = New System.Drawing.Size(80, 22)
        Me.Kubn.TabIndex = 108
        Me.Kubn.Text = "支払済"
        Me.Kubn.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ButtonRyuyo
        '
        Me.ButtonRyuyo.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ButtonRyuyo.Location = New System.Drawing.Point(172, 4)
        Me.ButtonRyuyo.Name = "ButtonRyuyo"
        Me.ButtonRyuyo.Size = New System.Drawing.Size(88, 22)
        Me.ButtonRyuyo.TabIndex = 107
        Me.ButtonRyuyo.Text = "支払済使用"
        '
        'Label47
        '
        Me.Label47.BackColor = System.Drawing.Color.FromArgb(CType(CType(239, Byte), Integer), CType(CType(254, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.Label47.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label47.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label47.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label47.Location = New System.Drawing.Point(4, 4)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(80, 22)
        Me.Label47.TabIndex = 52
        Me.Label47.Text = "支払区分"
        Me.Label47.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TbCode
        '
        Me.TbCode.AutoGenerateColumns = False
        Me.TbCode.ContentAlignment = System.Drawing.ContentAlignment.TopRight
        Me.TbCode.DataMember = "PAIDTORI"
        Me.TbCode.DataSource = Me.PaiderToriDS
        Me.TbCode.DropDown.Size = New System.Drawing.Size(140, 120)
        Me.TbCode.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TbCode.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.TbCode.ListColumns.AddRange(New GrapeCity.Win.Editors.ListColumn() {Me.ListColumn1, Me.ListColumn3})
        Me.TbCode.Location = New System.Drawing.Point(99, 2)
        Me.TbCode.MaxLength = 2
        Me.TbCode.Name = "TbCode"
        Me.TbCode.SideButtons.AddRange(New GrapeCity.Win.Editors.SideButtonBase() {Me.DropDownButton1})
        Me.TbCode.Size = New System.Drawing.Size(60, 22)
        Me.TbCode.TabIndex = 1
        '
        'PaiderToriDS
        '
        Me.PaiderToriDS.DataSetName = "PaiderToriDS"
        Me.PaiderToriDS.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'ListColumn1
        '
        Me.ListColumn1.DataDisplayType = GrapeCity.Win.Editors.DataDisplayType.[Default]
        Me.ListColumn1.DataPropertyName = "Code"
        Me.ListColumn1.Header.Text = "ｺｰﾄﾞ"
        Me.ListColumn1.Width = 40
        '
        'ListColumn3
        '
        Me.ListColumn3.DataDisplayType = GrapeCity.Win.Editors.DataDisplayType.[Default]
        Me.ListColumn3.DataPropertyName = "Name"
        Me.ListColumn3.Header.Text = "金融機関名"
        Me.ListColumn3.Width = 100
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.FromArgb(CType(CType(239, Byte), Integer), CType(CType(254, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.Label2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label2.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label2.Location = New System.Drawing.Point(3, 2)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(90, 22)
        Me.Label2.TabIndex = 52
        Me.Label2.Text = "振込元口座"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel3
        '
        Me.Panel3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel3.Controls.Add(Me.TbKozaName)
        Me.Panel3.Controls.Add(Me.TbKozaNo)
        Me.Panel3.Controls.Add(Me.TbyName)
        Me.Panel3.Controls.Add(Me.TbsName)
        Me.Panel3.Controls.Add(Me.TbkName)
        Me.Panel3.Controls.Add(Me.Label11)
        Me.Panel3.Controls.Add(Me.Label10)
        Me.Panel3.Controls.Add(Me.Label9)
        Me.Panel3.Controls.Add(Me.Label8)
        Me.Panel3.Controls.Add(Me.Label7)
        Me.Panel3.Location = New System.Drawing.Point(68, 112)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(310, 80)
        Me.Panel3.TabIndex = 92
        '
        'TbKozaName
        '
        Me.TbKozaName.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TbKozaName.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PAIDHEADBindingSource, "TbKozaName", True))
        Me.TbKozaName.DataBindings.Add(New System.Windows.Forms.Binding("Tag", Me.PAIDHEADBindingSource, "TbKozaKana", True))
        Me.TbKozaName.Location = New System.Drawing.Point(82, 52)
        Me.TbKozaName.Name = "TbKozaName"
        Me.TbKozaName.ReadOnly = True
        Me.GcShortcut1.SetShortcuts(Me.TbKozaName, New GrapeCity.Win.Editors.ShortcutCollection(New System.Windows.Forms.Keys() {System.Windows.Forms.Keys.F2}, New Object() {Me.TbKozaName}, New String() {"ShortcutClear"}))
        Me.TbKozaName.ShowOverflowTip = True
        Me.TbKozaName.Size = New System.Drawing.Size(220, 22)
        Me.TbKozaName.TabIndex = 117
        '
        'TbKozaNo
        '
        Me.TbKozaNo.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TbKozaNo.ContentAlignment = System.Drawing.ContentAlignment.TopRight
        Me.TbKozaNo.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PAIDHEADBindingSource, "TbKozaNo", True))
        Me.TbKozaNo.Location = New System.Drawing.Point(222, 26)
        Me.TbKozaNo.Name = "TbKozaNo"
        Me.TbKozaNo.ReadOnly = True
        Me.GcShortcut1.SetShortcuts(Me.TbKozaNo, New GrapeCity.Win.Editors.ShortcutCollection(New System.Windows.Forms.Keys() {System.Windows.Forms.Keys.F2}, New Object() {Me.TbKozaNo}, New String() {"ShortcutClear"}))
        Me.TbKozaNo.ShowOverflowTip = True
        Me.TbKozaNo.Size = New System.Drawing.Size(80, 22)
        Me.TbKozaNo.TabIndex = 116
        '
        'TbyName
        '
        Me.TbyName.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TbyName.DataBindings.Add(New System.Windows.Forms.Binding("Tag", Me.PAIDHEADBindingSource, "TbyCode", True))
        Me.TbyName.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PAIDHEADBindingSource, "TbyName", True))
        Me.TbyName.Location = New System.Drawing.Point(162, 26)
        Me.TbyName.Name = "TbyName"
        Me.TbyName.ReadOnly = True
        Me.GcShortcut1.SetShortcuts(Me.TbyName, New GrapeCity.Win.Editors.ShortcutCollection(New System.Windows.Forms.Keys() {System.Windows.Forms.Keys.F2}, New Object() {Me.TbyName}, New String() {"ShortcutClear"}))
        Me.TbyName.ShowOverflowTip = True
        Me.TbyName.Size = New System.Drawing.Size(60, 22)
        Me.TbyName.TabIndex = 115
        '
        'TbsName
        '
        Me.TbsName.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TbsName.DataBindings.Add(New System.Windows.Forms.Binding("Tag", Me.PAIDHEADBindingSource, "TbsCode", True))
        Me.TbsName.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PAIDHEADBindingSource, "TbsName", True))
        Me.TbsName.Location = New System.Drawing.Point(82, 26)
        Me.TbsName.Name = "TbsName"
        Me.TbsName.ReadOnly = True
        Me.GcShortcut1.SetShortcuts(Me.TbsName, New GrapeCity.Win.Editors.ShortcutCollection(New System.Windows.Forms.Keys() {System.Windows.Forms.Keys.F2}, New Object() {Me.TbsName}, New String() {"ShortcutClear"}))
        Me.TbsName.ShowOverflowTip = True
        Me.TbsName.Size = New System.Drawing.Size(80, 22)
        Me.TbsName.TabIndex = 114
        '
        'TbkName
        '
        Me.TbkName.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TbkName.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PAIDHEADBindingSource, "TbkName", True))
        Me.TbkName.DataBindings.Add(New System.Windows.Forms.Binding("Tag", Me.PAIDHEADBindingSource, "TbkCode", True))
        Me.TbkName.Location = New System.Drawing.Point(2, 26)
        Me.TbkName.Name = "TbkName"
        Me.TbkName.ReadOnly = True
        Me.GcShortcut1.SetShortcuts(Me.TbkName, New GrapeCity.Win.Editors.ShortcutCollection(New System.Windows.Forms.Keys() {System.Windows.Forms.Keys.F2}, New Object() {Me.TbkName}, New String() {"ShortcutClear"}))
        Me.TbkName.ShowOverflowTip = True
        Me.TbkName.Size = New System.Drawing.Size(80, 22)
        Me.TbkName.TabIndex = 113
        '
        'Label11
        '
        Me.Label11.BackColor = System.Drawing.Color.FromArgb(CType(CType(239, Byte), Integer), CType(CType(254, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.Label11.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label11.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label11.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label11.Location = New System.Drawing.Point(2, 52)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(80, 22)
        Me.Label11.TabIndex = 71
        Me.Label11.Text = "口座名義"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label10
        '
        Me.Label10.BackColor = System.Drawing.Color.FromArgb(CType(CType(239, Byte), Integer), CType(CType(254, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.Label10.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label10.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label10.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label10.Location = New System.Drawing.Point(222, 2)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(80, 22)
        Me.Label10.TabIndex = 63
        Me.Label10.Text = "口座番号"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label9
        '
        Me.Label9.BackColor = System.Drawing.Color.FromArgb(CType(CType(239, Byte), Integer), CType(CType(254, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.Label9.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label9.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label9.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label9.Location = New System.Drawing.Point(162, 2)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(60, 22)
        Me.Label9.TabIndex = 62
        Me.Label9.Text = "預金種目"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label8
        '
        Me.Label8.BackColor = System.Drawing.Color.FromArgb(CType(CType(239, Byte), Integer), CType(CType(254, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.Label8.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label8.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label8.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label8.Location = New System.Drawing.Point(82, 2)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(80, 22)
        Me.Label8.TabIndex = 61
        Me.Label8.Text = "店舗名"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label7
        '
        Me.Label7.BackColor = System.Drawing.Color.FromArgb(CType(CType(239, Byte), Integer), CType(CType(254, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.Label7.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label7.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label7.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label7.Location = New System.Drawing.Point(2, 2)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(80, 22)
        Me.Label7.TabIndex = 60
        Me.Label7.Text = "金融機関名"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.FromArgb(CType(CType(239, Byte), Integer), CType(CType(254, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel1.Controls.Add(Me.PayDay)
        Me.Panel1.Controls.Add(Me.Label4)
        Me.Panel1.Controls.Add(Me.IraiDay)
        Me.Panel1.Controls.Add(Me.Label3)
        Me.Panel1.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Panel1.Location = New System.Drawing.Point(385, 68)
        Me.Panel1.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(312, 56)
        Me.Panel1.TabIndex = 93
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.Color.FromArgb(CType(CType(239, Byte), Integer), CType(CType(254, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.Label4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label4.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label4.Location = New System.Drawing.Point(4, 28)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(90, 22)
        Me.Label4.TabIndex = 54
        Me.Label4.Text = "振込年月日"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.FromArgb(CType(CType(239, Byte), Integer), CType(CType(254, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.Label3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label3.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label3.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label3.Location = New System.Drawing.Point(4, 2)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(90, 22)
        Me.Label3.TabIndex = 52
        Me.Label3.Text = "金融機関" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "持込日"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Tekiyo
        '
        Me.Tekiyo.ContentAlignment = System.Drawing.ContentAlignment.BottomLeft
        Me.Tekiyo.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PAIDHEADBindingSource, "Tekiyo", True))
        Me.Tekiyo.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.Tekiyo.Location = New System.Drawing.Point(100, 2)
        Me.Tekiyo.MaxLength = 64
        Me.Tekiyo.Name = "Tekiyo"
        Me.Tekiyo.ShowOverflowTip = True
        Me.Tekiyo.Size = New System.Drawing.Size(300, 22)
        Me.Tekiyo.TabIndex = 58
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.Color.FromArgb(CType(CType(239, Byte), Integer), CType(CType(254, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.Label5.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label5.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label5.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label5.Location = New System.Drawing.Point(4, 2)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(90, 22)
        Me.Label5.TabIndex = 56
        Me.Label5.Text = "摘要"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ToName
        '
        Me.ToName.DataBindings.Add(New System.Windows.Forms.Binding("Tag", Me.PAIDHEADBindingSource, "ToCode", True))
        Me.ToName.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PAIDHEADBindingSource, "ToName", True))
        Me.ToName.ListHeaderPane.Height = 22
        Me.ToName.ListHeaderPane.Visible = False
        Me.ToName.Location = New System.Drawing.Point(124, 26)
        Me.ToName.Name = "ToName"
        Me.GcShortcut1.SetShortcuts(Me.ToName, New GrapeCity.Win.Editors.ShortcutCollection(New System.Windows.Forms.Keys() {System.Windows.Forms.Keys.F2}, New Object() {Me.ToName}, New String() {"ShortcutClear"}))
        Me.ToName.ShowOverflowTip = True
        Me.ToName.SideButtons.AddRange(New GrapeCity.Win.Editors.SideButtonBase() {Me.DropDownButton9})
        Me.ToName.Size = New System.Drawing.Size(60, 22)
        Me.ToName.TabIndex = 33
        '
        'BtName
        '
        Me.BtName.DataBindings.Add(New System.Windows.Forms.Binding("Tag", Me.PAIDHEADBindingSource, "BtCode", True))
        Me.BtName.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PAIDHEADBindingSource, "BtName", True))
        Me.BtName.ListHeaderPane.Height = 22
        Me.BtName.ListHeaderPane.Visible = False
        Me.BtName.Location = New System.Drawing.Point(64, 26)
        Me.BtName.Name = "BtName"
        Me.GcShortcut1.SetShortcuts(Me.BtName, New GrapeCity.Win.Editors.ShortcutCollection(New System.Windows.Forms.Keys() {System.Windows.Forms.Keys.F2}, New Object() {Me.BtName}, New String() {"ShortcutClear"}))
        Me.BtName.ShowOverflowTip = True
        Me.BtName.SideButtons.AddRange(New GrapeCity.Win.Editors.SideButtonBase() {Me.DropDownButton8})
        Me.BtName.Size = New System.Drawing.Size(60, 22)
        Me.BtName.TabIndex = 31
        '
        'SbName
        '
        Me.SbName.DataBindings.Add(New System.Windows.Forms.Binding("Tag", Me.PAIDHEADBindingSource, "SbCode", True))
        Me.SbName.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PAIDHEADBindingSource, "SbName", True))
        Me.SbName.ListHeaderPane.Height = 22
        Me.SbName.ListHeaderPane.Visible = False
        Me.SbName.Location = New System.Drawing.Point(4, 26)
        Me.SbName.Name = "SbName"
        Me.GcShortcut1.SetShortcuts(Me.SbName, New GrapeCity.Win.Editors.ShortcutCollection(New System.Windows.Forms.Keys() {System.Windows.Forms.Keys.F2}, New Object() {Me.SbName}, New String() {"ShortcutClear"}))
        Me.SbName.ShowOverflowTip = True
        Me.SbName.SideButtons.AddRange(New GrapeCity.Win.Editors.SideButtonBase() {Me.DropDownButton11})
        Me.SbName.Size = New System.Drawing.Size(60, 22)
        Me.SbName.TabIndex = 29
        '
        'FuriSu
        '
        Me.FuriSu.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.PAIDHEADBindingSource, "FuriSu", True))
        Me.FuriSu.Fields.DecimalPart.MaxDigits = 0
        Me.FuriSu.Fields.IntegerPart.GroupSizes = New Integer() {0}
        Me.FuriSu.Fields.IntegerPart.MaxDigits = 9
        Me.FuriSu.Fields.SignSuffix.PositivePattern = "件"
        Me.FuriSu.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.FuriSu.Location = New System.Drawing.Point(69, 2)
        Me.FuriSu.Name = "FuriSu"
        Me.FuriSu.ReadOnly = True
        Me.GcShortcut1.SetShortcuts(Me.FuriSu, New GrapeCity.Win.Editors.ShortcutCollection(New System.Windows.Forms.Keys() {System.Windows.Forms.Keys.F2}, New Object() {Me.FuriSu}, New String() {"SetZero"}))
        Me.FuriSu.Size = New System.Drawing.Size(60, 24)
        Me.FuriSu.TabIndex = 89
        Me.FuriSu.Value = Nothing
        '
        'FuriKin
        '
        Me.FuriKin.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.PAIDHEADBindingSource, "FuriKin", True))
        NumberIntegerPartDisplayField1.GroupSizes = New Integer() {3, 3, 0}
        NumberIntegerPartDisplayField1.MinDigits = 0
        NumberSignDisplayField2.NegativePattern = ""
        NumberSignDisplayField2.PositivePattern = "円"
        Me.FuriKin.DisplayFields.AddRange(New GrapeCity.Win.Editors.Fields.NumberDisplayField() {NumberSignDisplayField1, NumberIntegerPartDisplayField1, NumberSignDisplayField2})
        Me.FuriKin.Fields.IntegerPart.MinDigits = 1
        Me.FuriKin.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.FuriKin.Location = New System.Drawing.Point(151, 2)
        Me.FuriKin.Name = "FuriKin"
        Me.FuriKin.ReadOnly = True
        Me.GcShortcut1.SetShortcuts(Me.FuriKin, New GrapeCity.Win.Editors.ShortcutCollection(New System.Windows.Forms.Keys() {System.Windows.Forms.Keys.F2}, New Object() {Me.FuriKin}, New String() {"SetZero"}))
        Me.FuriKin.Size = New System.Drawing.Size(120, 24)
        Me.FuriKin.TabIndex = 58
        Me.FuriKin.Value = Nothing
        '
        'GcNumBan
        '
        Me.GcNumBan.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.PAIDHEADBindingSource, "Ban", True))
        Me.GcNumBan.Fields.DecimalPart.MaxDigits = 0
        Me.GcNumBan.Fields.IntegerPart.GroupSeparator = Global.Microsoft.VisualBasic.ChrW(0)
        Me.GcNumBan.Fields.IntegerPart.MaxDigits = 8
        Me.GcNumBan.Fields.IntegerPart.MinDigits = 1
        Me.GcNumBan.Location = New System.Drawing.Point(99, 2)
        Me.GcNumBan.Name = "GcNumBan"
        Me.GcShortcut1.SetShortcuts(Me.GcNumBan, New GrapeCity.Win.Editors.ShortcutCollection(New System.Windows.Forms.Keys() {System.Windows.Forms.Keys.F2}, New Object() {Me.GcNumBan}, New String() {"SetZero"}))
        Me.GcNumBan.Size = New System.Drawing.Size(73, 22)
        Me.GcNumBan.TabIndex = 0
        Me.GcNumBan.Value = Nothing
        '
        'Label6
        '
        Me.Label6.BackColor = System.Drawing.Color.FromArgb(CType(CType(239, Byte), Integer), CType(CType(254, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.Label6.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label6.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label6.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label6.Location = New System.Drawing.Point(4, 2)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(138, 24)
        Me.Label6.TabIndex = 57
        Me.Label6.Text = "振込金額合計"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel4
        '
        Me.Panel4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel4.Controls.Add(Me.Label14)
        Me.Panel4.Controls.Add(Me.ToName)
        Me.Panel4.Controls.Add(Me.BtName)
        Me.Panel4.Controls.Add(Me.SbName)
        Me.Panel4.Controls.Add(Me.Label31)
        Me.Panel4.Controls.Add(Me.Label29)
        Me.Panel4.Location = New System.Drawing.Point(715, 68)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(200, 54)
        Me.Panel4.TabIndex = 95
        '
        'Label14
        '
        Me.Label14.BackColor = System.Drawing.Color.FromArgb(CType(CType(239, Byte), Integer), CType(CType(254, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.Label14.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label14.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label14.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label14.Location = New System.Drawing.Point(64, 2)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(60, 22)
        Me.Label14.TabIndex = 91
        Me.Label14.Text = "媒体"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label31
        '
        Me.Label31.BackColor = System.Drawing.Color.FromArgb(CType(CType(239, Byte), Integer), CType(CType(254, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.Label31.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label31.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label31.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label31.Location = New System.Drawing.Point(124, 2)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(60, 22)
        Me.Label31.TabIndex = 90
        Me.Label31.Text = "登録"
        Me.Label31.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label29
        '
        Me.Label29.BackColor = System.Drawing.Color.FromArgb(CType(CType(239, Byte), Integer), CType(CType(254, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.Label29.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label29.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label29.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label29.Location = New System.Drawing.Point(4, 2)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(60, 22)
        Me.Label29.TabIndex = 88
        Me.Label29.Text = "種別"
        Me.Label29.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel5
        '
        Me.Panel5.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel5.Controls.Add(Me.FuriSu)
        Me.Panel5.Controls.Add(Me.Label17)
        Me.Panel5.Location = New System.Drawing.Point(694, 160)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(150, 32)
        Me.Panel5.TabIndex = 96
        '
        'Label17
        '
        Me.Label17.BackColor = System.Drawing.Color.FromArgb(CType(CType(239, Byte), Integer), CType(CType(254, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.Label17.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label17.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label17.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label17.Location = New System.Drawing.Point(3, 2)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(60, 24)
        Me.Label17.TabIndex = 88
        Me.Label17.Text = "件数"
        Me.Label17.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'FpSpread1
        '
        Me.FpSpread1.About = "3.0.2006.2005"
        Me.FpSpread1.AccessibleDescription = "FpSpread1, Sheet1, Row 0, Column 0, "
        Me.FpSpread1.BackColor = System.Drawing.SystemColors.Control
        Me.FpSpread1.ButtonDrawMode = FarPoint.Win.Spread.ButtonDrawModes.CurrentCell
        Me.FpSpread1.ContextMenuStrip = Me.ContextMenuStrip1
        Me.FpSpread1.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.FpSpread1.HorizontalScrollBarPolicy = FarPoint.Win.Spread.ScrollBarPolicy.Always
        Me.FpSpread1.Location = New System.Drawing.Point(38, 204)
        Me.FpSpread1.Name = "FpSpread1"
        Me.FpSpread1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.FpSpread1.Sheets.AddRange(New FarPoint.Win.Spread.SheetView() {Me.FpSpread1_Sheet1, Me.FpSpread1_Sheet2})
        Me.FpSpread1.Size = New System.Drawing.Size(940, 360)
        Me.FpSpread1.TabIndex = 97
        Me.FpSpread1.TabStripPolicy = FarPoint.Win.Spread.TabStripPolicy.Always
        Me.FpSpread1.TextTipPolicy = FarPoint.Win.Spread.TextTipPolicy.Floating
        Me.FpSpread1.VerticalScrollBarPolicy = FarPoint.Win.Spread.ScrollBarPolicy.AsNeeded
        '
        'ContextMenuStrip1
        '
        Me.ContextMenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.SpreadRowInsert, Me.SpreadRowDelete})
        Me.ContextMenuStrip1.Name = "ContextMenuStrip1"
        Me.ContextMenuStrip1.Size = New System.Drawing.Size(107, 48)
        '
        'SpreadRowInsert
        '
        Me.SpreadRowInsert.Image = CType(resources.GetObject("SpreadRowInsert.Image"), System.Drawing.Image)
        Me.SpreadRowInsert.Name = "SpreadRowInsert"
        Me.SpreadRowInsert.Size = New System.Drawing.Size(106, 22)
        Me.SpreadRowInsert.Text = "行挿入"
        '
        'SpreadRowDelete
        '
        Me.SpreadRowDelete.Image = CType(resources.GetObject("SpreadRowDelete.Image"), System.Drawing.Image)
        Me.SpreadRowDelete.Name = "SpreadRowDelete"
        Me.SpreadRowDelete.Size = New System.Drawing.Size(106, 22)
        Me.SpreadRowDelete.Text = "行削除"
        '
        'FpSpread1_Sheet1
        '
        Me.FpSpread1_Sheet1.Reset()
        Me.FpSpread1_Sheet1.SheetName = "Sheet1"
        Me.FpSpread1_Sheet1.ReferenceStyle = FarPoint.Win.Spread.Model.ReferenceStyle.R1C1
        Me.FpSpread1_Sheet1.ColumnCount = 16
        Me.FpSpread1_Sheet1.ColumnHeader.RowCount = 2
        Me.FpSpread1_Sheet1.RowCount = 20
        Me.FpSpread1_Sheet1.AutoGenerateColumns = False
        TextCellType1.MaxLength = 20
        Me.FpSpread1_Sheet1.Cells.Get(0, 0).CellType = TextCellType1
        Me.FpSpread1_Sheet1.ColumnHeader.Cells.Get(0, 0).Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!)
        Me.FpSpread1_Sheet1.ColumnHeader.Cells.Get(0, 0).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.FpSpread1_Sheet1.ColumnHeader.Cells.Get(0, 0).RowSpan = 2
        Me.FpSpread1_Sheet1.ColumnHeader.Cells.Get(0, 0).Value = "金融機関名"
        Me.FpSpread1_Sheet1.ColumnHeader.Cells.Get(0, 0).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.FpSpread1_Sheet1.ColumnHeader.Cells.Get(0, 1).RowSpan = 2
        Me.FpSpread1_Sheet1.ColumnHeader.Cells.Get(0, 1).Value = "種別"
        Me.FpSpread1_Sheet1.ColumnHeader.Cells.Get(0, 2).RowSpan = 2
        Me.FpSpread1_Sheet1.ColumnHeader.Cells.Get(0, 2).Value = "店舗名"
        Me.FpSpread1_Sheet1.ColumnHeader.Cells.Get(0, 3).RowSpan = 2
        Me.FpSpread1_Sheet1.ColumnHeader.Cells.Get(0, 3).Value = "預金"
        Me.FpSpread1_Sheet1.ColumnHeader.Cells.Get(0, 4).RowSpan = 2
        Me.FpSpread1_Sheet1.ColumnHeader.Cells.Get(0, 4).Value = "口座番号"
        Me.FpSpread1_Sheet1.ColumnHeader.Cells.Get(0, 5).RowSpan = 2
        Me.FpSpread1_Sheet1.ColumnHeader.Cells.Get(0, 5).Value = "振込先名称"
        Me.FpSpread1_Sheet1.ColumnHeader.Cells.Get(0, 6).Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!)
        Me.FpSpread1_Sheet1.ColumnHeader.Cells.Get(0, 6).RowSpan = 2
        Me.FpSpread1_Sheet1.ColumnHeader.Cells.Get(0, 6).Value = "支払対象金額"
        Me.FpSpread1_Sheet1.ColumnHeader.Cells.Get(0, 7).Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!)
        Me.FpSpread1_Sheet1.ColumnHeader.Cells.Get(0, 7).RowSpan = 2
        Me.FpSpread1_Sheet1.ColumnHeader.Cells.Get(0, 7).Value = "控    除振込料"
        Me.FpSpread1_Sheet1.ColumnHeader.Cells.Get(0, 8).RowSpan = 2
        Me.FpSpread1_Sheet1.ColumnHeader.Cells.Get(0, 8).Value = "振込金額"
        Me.FpSpread1_Sheet1.ColumnHeader.Cells.Get(0, 9).Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!)
        Me.FpSpread1_Sheet1.ColumnHeader.Cells.Get(0, 9).RowSpan = 2
        Me.FpSpread1_Sheet1.ColumnHeader.Cells.Get(0, 9).Value = "支　  払振込料"
        Me.FpSpread1_Sheet1.ColumnHeader.Cells.Get(0, 10).RowSpan = 2
        Me.FpSpread1_Sheet1.ColumnHeader.Cells.Get(0, 10).Value = "状態"
        Me.FpSpread1_Sheet1.ColumnHeader.Cells.Get(0, 11).ColumnSpan = 3
        Me.FpSpread1_Sheet1.ColumnHeader.Cells.Get(0, 11).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.FpSpread1_Sheet1.ColumnHeader.Cells.Get(0, 11).Value = "フラグ"
        Me.FpSpread1_Sheet1.ColumnHeader.Cells.Get(0, 11).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.FpSpread1_Sheet1.ColumnHeader.Cells.Get(0, 14).RowSpan = 2
        Me.FpSpread1_Sheet1.ColumnHeader.Cells.Get(0, 14).Value = "略称"
        Me.FpSpread1_Sheet1.ColumnHeader.Cells.Get(0, 15).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.FpSpread1_Sheet1.ColumnHeader.Cells.Get(0, 15).RowSpan = 2
        Me.FpSpread1_Sheet1.ColumnHeader.Cells.Get(0, 15).Value = "略称"
        Me.FpSpread1_Sheet1.ColumnHeader.Cells.Get(0, 15).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.FpSpread1_Sheet1.ColumnHeader.Cells.Get(1, 11).Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 8.25!)
        Me.FpSpread1_Sheet1.ColumnHeader.Cells.Get(1, 11).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.FpSpread1_Sheet1.ColumnHeader.Cells.Get(1, 11).Value = "登録"
        Me.FpSpread1_Sheet1.ColumnHeader.Cells.Get(1, 11).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.FpSpread1_Sheet1.ColumnHeader.Cells.Get(1, 12).Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 6.75!)
        Me.FpSpread1_Sheet1.ColumnHeader.Cells.Get(1, 12).Value = "再送"
        Me.FpSpread1_Sheet1.ColumnHeader.Cells.Get(1, 13).Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 6.75!)
        Me.FpSpread1_Sheet1.ColumnHeader.Cells.Get(1, 13).Value = "取消"
        TextCellType2.MaxLength = 20
        Me.FpSpread1_Sheet1.Columns.Get(0).CellType = TextCellType2
        Me.FpSpread1_Sheet1.Columns.Get(0).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.General
        Me.FpSpread1_Sheet1.Columns.Get(0).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.FpSpread1_Sheet1.Columns.Get(0).Width = 80.0!
        Me.FpSpread1_Sheet1.Columns.Get(1).Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.FpSpread1_Sheet1.Columns.Get(1).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.FpSpread1_Sheet1.Columns.Get(1).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.FpSpread1_Sheet1.Columns.Get(1).Width = 25.0!
        TextCellType3.MaxLength = 20
        Me.FpSpread1_Sheet1.Columns.Get(2).CellType = TextCellType3
        Me.FpSpread1_Sheet1.Columns.Get(2).Width = 80.0!
        Me.FpSpread1_Sheet1.Columns.Get(3).Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.FpSpread1_Sheet1.Columns.Get(3).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.FpSpread1_Sheet1.Columns.Get(3).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.FpSpread1_Sheet1.Columns.Get(3).Width = 25.0!
        NumberCellType1.DecimalPlaces = 0
        NumberCellType1.MaximumValue = 9999999.0R
        NumberCellType1.MinimumValue = 1.0R
        Me.FpSpread1_Sheet1.Columns.Get(4).CellType = NumberCellType1
        Me.FpSpread1_Sheet1.Columns.Get(4).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Right
        Me.FpSpread1_Sheet1.Columns.Get(4).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.FpSpread1_Sheet1.Columns.Get(4).Width = 70.0!
        TextCellType4.CharacterSet = FarPoint.Win.Spread.CellType.CharacterSet.AllIME
        TextCellType4.MaxLength = 64
        Me.FpSpread1_Sheet1.Columns.Get(5).CellType = TextCellType4
        Me.FpSpread1_Sheet1.Columns.Get(5).Width = 180.0!
        NumberCellType2.DecimalPlaces = 0
        NumberCellType2.MaximumValue = 99999999.0R
        NumberCellType2.MinimumValue = 0.0R
        NumberCellType2.ShowSeparator = True
        Me.FpSpread1_Sheet1.Columns.Get(6).CellType = NumberCellType2
        Me.FpSpread1_Sheet1.Columns.Get(6).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Right
        Me.FpSpread1_Sheet1.Columns.Get(6).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.FpSpread1_Sheet1.Columns.Get(6).Width = 84.0!
        NumberCellType3.DecimalPlaces = 0
        NumberCellType3.MaximumValue = 9999999.0R
        NumberCellType3.MinimumValue = 0.0R
        NumberCellType3.ShowSeparator = True
        Me.FpSpread1_Sheet1.Columns.Get(7).CellType = NumberCellType3
        Me.FpSpread1_Sheet1.Columns.Get(7).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Right
        Me.FpSpread1_Sheet1.Columns.Get(7).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.FpSpread1_Sheet1.Columns.Get(7).Width = 56.0!
        NumberCellType4.DecimalPlaces = 0
        NumberCellType4.MaximumValue = 99999999.0R
        NumberCellType4.MinimumValue = 0.0R
        NumberCellType4.ShowSeparator = True
        Me.FpSpread1_Sheet1.Columns.Get(8).CellType = NumberCellType4
        Me.FpSpread1_Sheet1.Columns.Get(8).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Right
        Me.FpSpread1_Sheet1.Columns.Get(8).Locked = True
        Me.FpSpread1_Sheet1.Columns.Get(8).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.FpSpread1_Sheet1.Columns.Get(8).Width = 84.0!
        NumberCellType5.DecimalPlaces = 0
        NumberCellType5.MaximumValue = 9999999.0R
        NumberCellType5.MinimumValue = 0.0R
        NumberCellType5.ShowSeparator = True
        Me.FpSpread1_Sheet1.Columns.Get(9).CellType = NumberCellType5
        Me.FpSpread1_Sheet1.Columns.Get(9).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Right
        Me.FpSpread1_Sheet1.Columns.Get(9).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.FpSpread1_Sheet1.Columns.Get(9).Width = 56.0!
        TextCellType5.ReadOnly = True
        Me.FpSpread1_Sheet1.Columns.Get(10).CellType = TextCellType5
        Me.FpSpread1_Sheet1.Columns.Get(10).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.FpSpread1_Sheet1.Columns.Get(10).Locked = True
        Me.FpSpread1_Sheet1.Columns.Get(10).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.FpSpread1_Sheet1.Columns.Get(10).Width = 50.0!
        Me.FpSpread1_Sheet1.Columns.Get(11).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.FpSpread1_Sheet1.Columns.Get(11).Label = "登録"
        Me.FpSpread1_Sheet1.Columns.Get(11).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.FpSpread1_Sheet1.Columns.Get(11).Width = 30.0!
        Me.FpSpread1_Sheet1.Columns.Get(12).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.FpSpread1_Sheet1.Columns.Get(12).Label = "再送"
        Me.FpSpread1_Sheet1.Columns.Get(12).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.FpSpread1_Sheet1.Columns.Get(12).Width = 30.0!
        Me.FpSpread1_Sheet1.Columns.Get(13).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.FpSpread1_Sheet1.Columns.Get(13).Label = "取消"
        Me.FpSpread1_Sheet1.Columns.Get(13).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.FpSpread1_Sheet1.Columns.Get(13).Width = 30.0!
        Me.FpSpread1_Sheet1.Columns.Get(14).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.FpSpread1_Sheet1.Columns.Get(14).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.FpSpread1_Sheet1.Columns.Get(14).Visible = False
        Me.FpSpread1_Sheet1.Columns.Get(14).Width = 50.0!
        Me.FpSpread1_Sheet1.Columns.Get(15).CellType = TextCellType6
        Me.FpSpread1_Sheet1.Columns.Get(15).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.FpSpread1_Sheet1.Columns.Get(15).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.FpSpread1_Sheet1.Columns.Get(15).Visible = False
        Me.FpSpread1_Sheet1.Columns.Get(15).Width = 50.0!
        Me.FpSpread1_Sheet1.DataAutoSizeColumns = False
        Me.FpSpread1_Sheet1.LockBackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.FpSpread1_Sheet1.PrintInfo.ZoomFactor = 1.0!
        Me.FpSpread1_Sheet1.RowHeader.Columns.Default.Resizable = True
        Me.FpSpread1_Sheet1.Rows.Default.Height = 18.0!
        Me.FpSpread1_Sheet1.ReferenceStyle = FarPoint.Win.Spread.Model.ReferenceStyle.A1
        '
        'FpSpread1_Sheet2
        '
        Me.FpSpread1_Sheet2.Reset()
        Me.FpSpread1_Sheet2.SheetName = "Sheet2"
        Me.FpSpread1_Sheet2.ReferenceStyle = FarPoint.Win.Spread.Model.ReferenceStyle.R1C1
        Me.FpSpread1_Sheet2.ColumnCount = 37
        Me.FpSpread1_Sheet2.Columns.Get(0).CellType = NumberCellType6
        Me.FpSpread1_Sheet2.Columns.Get(0).DataField = "Kubn"
        Me.FpSpread1_Sheet2.Columns.Get(1).CellType = NumberCellType7
        Me.FpSpread1_Sheet2.Columns.Get(1).DataField = "Ban"
        Me.FpSpread1_Sheet2.Columns.Get(2).CellType = NumberCellType8
        Me.FpSpread1_Sheet2.Columns.Get(2).DataField = "Gyo"
        Me.FpSpread1_Sheet2.Columns.Get(3).CellType = NumberCellType9
        Me.FpSpread1_Sheet2.Columns.Get(3).DataField = "BK_Code"
        Me.FpSpread1_Sheet2.Columns.Get(4).CellType = TextCellType7
        Me.FpSpread1_Sheet2.Columns.Get(4).DataField = "BK_Kana"
        Me.FpSpread1_Sheet2.Columns.Get(5).CellType = TextCellType8
        Me.FpSpread1_Sheet2.Columns.Get(5).DataField = "BK_Name"
        Me.FpSpread1_Sheet2.Columns.Get(6).CellType = NumberCellType10
        Me.FpSpread1_Sheet2.Columns.Get(6).DataField = "K_Code"
        Me.FpSpread1_Sheet2.Columns.Get(7).CellType = TextCellType9
        Me.FpSpread1_Sheet2.Columns.Get(7).DataField = "K_Name"
        Me.FpSpread1_Sheet2.Columns.Get(8).CellType = NumberCellType11
        Me.FpSpread1_Sheet2.Columns.Get(8).DataField = "BL_Code"
        Me.FpSpread1_Sheet2.Columns.Get(9).CellType = TextCellType10
        Me.FpSpread1_Sheet2.Columns.Get(9).DataField = "BL_Kana"
        Me.FpSpread1_Sheet2.Columns.Get(10).CellType = TextCellType11
        Me.FpSpread1_Sheet2.Columns.Get(10).DataField = "BL_Name"
        Me.FpSpread1_Sheet2.Columns.Get(11).CellType = NumberCellType12
        Me.FpSpread1_Sheet2.Columns.Get(11).DataField = "Y_Code"
        Me.FpSpread1_Sheet2.Columns.Get(12).CellType = TextCellType12
        Me.FpSpread1_Sheet2.Columns.Get(12).DataField = "Y_Name"
        Me.FpSpread1_Sheet2.Columns.Get(13).CellType = NumberCellType13
        Me.FpSpread1_Sheet2.Columns.Get(13).DataField = "KozaNo"
        Me.FpSpread1_Sheet2.Columns.Get(14).CellType = NumberCellType14
        Me.FpSpread1_Sheet2.Columns.Get(14).DataField = "S_Kubun"
        Me.FpSpread1_Sheet2.Columns.Get(15).CellType = NumberCellType15
        Me.FpSpread1_Sheet2.Columns.Get(15).DataField = "S_Code"
        Me.FpSpread1_Sheet2.Columns.Get(16).CellType = NumberCellType16
        Me.FpSpread1_Sheet2.Columns.Get(16).DataField = "G_Code"
        Me.FpSpread1_Sheet2.Columns.Get(17).CellType = TextCellType13
        Me.FpSpread1_Sheet2.Columns.Get(17).DataField = "KozaKana"
        Me.FpSpread1_Sheet2.Columns.Get(18).CellType = TextCellType14
        Me.FpSpread1_Sheet2.Columns.Get(18).DataField = "KozaName"
        Me.FpSpread1_Sheet2.Columns.Get(19).CellType = NumberCellType17
        Me.FpSpread1_Sheet2.Columns.Get(19).DataField = "SihaKin"
        Me.FpSpread1_Sheet2.Columns.Get(20).CellType = NumberCellType18
        Me.FpSpread1_Sheet2.Columns.Get(20).DataField = "KjFurKin"
        Me.FpSpread1_Sheet2.Columns.Get(21).CellType = NumberCellType19
        Me.FpSpread1_Sheet2.Columns.Get(21).DataField = "FuriKin"
        Me.FpSpread1_Sheet2.Columns.Get(22).CellType = NumberCellType20
        Me.FpSpread1_Sheet2.Columns.Get(22).DataField = "SihFurKin"
        Me.FpSpread1_Sheet2.Columns.Get(23).CellType = NumberCellType21
        Me.FpSpread1_Sheet2.Columns.Get(23).DataField = "S_State"
        Me.FpSpread1_Sheet2.Columns.Get(24).CellType = NumberCellType22
        Me.FpSpread1_Sheet2.Columns.Get(24).DataField = "Fg_Tourok"
        Me.FpSpread1_Sheet2.Columns.Get(25).CellType = NumberCellType23
        Me.FpSpread1_Sheet2.Columns.Get(25).DataField = "Fg_Saiso"
        Me.FpSpread1_Sheet2.Columns.Get(26).CellType = NumberCellType24
        Me.FpSpread1_Sheet2.Columns.Get(26).DataField = "Fg_Torikesi"
        Me.FpSpread1_Sheet2.Columns.Get(27).CellType = NumberCellType25
        Me.FpSpread1_Sheet2.Columns.Get(27).DataField = "SndBan"
        Me.FpSpread1_Sheet2.Columns.Get(28).CellType = NumberCellType26
        Me.FpSpread1_Sheet2.Columns.Get(28).DataField = "SndKaisu"
        DateTimeCellType5.Calendar = CType(resources.GetObject("DateTimeCellType5.Calendar"), System.Globalization.Calendar)
        DateTimeCellType5.CalendarSurroundingDaysColor = System.Drawing.SystemColors.GrayText
        DateTimeCellType5.DateDefault = New Date(2009, 1, 24, 5, 2, 48, 812)
        DateTimeCellType5.TimeDefault = New Date(2009, 1, 24, 5, 2, 48, 812)
        Me.FpSpread1_Sheet2.Columns.Get(29).CellType = DateTimeCellType5
        Me.FpSpread1_Sheet2.Columns.Get(29).DataField = "SndDay"
        Me.FpSpread1_Sheet2.Columns.Get(30).CellType = NumberCellType27
        Me.FpSpread1_Sheet2.Columns.Get(30).DataField = "TuBan"
        Me.FpSpread1_Sheet2.Columns.Get(31).CellType = NumberCellType28
        Me.FpSpread1_Sheet2.Columns.Get(31).DataField = "TuGyo"
        DateTimeCellType6.Calendar = CType(resources.GetObject("DateTimeCellType6.Calendar"), System.Globalization.Calendar)
        DateTimeCellType6.CalendarSurroundingDaysColor = System.Drawing.SystemColors.GrayText
        DateTimeCellType6.DateDefault = New Date(2009, 1, 24, 5, 2, 48, 812)
        DateTimeCellType6.TimeDefault = New Date(2009, 1, 24, 5, 2, 48, 812)
        Me.FpSpread1_Sheet2.Columns.Get(32).CellType = DateTimeCellType6
        Me.FpSpread1_Sheet2.Columns.Get(32).DataField = "CT_UkDay"
        Me.FpSpread1_Sheet2.Columns.Get(33).CellType = NumberCellType29
        Me.FpSpread1_Sheet2.Columns.Get(33).DataField = "CT_HnKaisu"
        Me.FpSpread1_Sheet2.Columns.Get(34).CellType = NumberCellType30
        Me.FpSpread1_Sheet2.Columns.Get(34).DataField = "CT_UkTime"
        Me.FpSpread1_Sheet2.Columns.Get(35).CellType = TextCellType15
        Me.FpSpread1_Sheet2.Columns.Get(35).DataField = "CT_UkBango"
        Me.FpSpread1_Sheet2.Columns.Get(36).CellType = TextCellType16
        Me.FpSpread1_Sheet2.Columns.Get(36).DataField = "CT_Evidence"
        Me.FpSpread1_Sheet2.DataSource = Me.PAIDMEISAIBindingSource
        Me.FpSpread1_Sheet2.PrintInfo.ZoomFactor = 1.0!
        Me.FpSpread1_Sheet2.RowHeader.Columns.Default.Resizable = True
        Me.FpSpread1_Sheet2.RowHeader.Columns.Default.Width = 29.0!
        Me.FpSpread1_Sheet2.ReferenceStyle = FarPoint.Win.Spread.Model.ReferenceStyle.A1
        Me.FpSpread1.SetActiveViewport(1, 1, 0)
        '
        'PAIDMEISAIBindingSource
        '
        Me.PAIDMEISAIBindingSource.DataMember = "PAIDMEISAI"
        Me.PAIDMEISAIBindingSource.DataSource = Me.PaiderNewDataSet
        '
        'FpSpread2
        '
        Me.FpSpread2.About = "3.0.2006.2005"
        Me.FpSpread2.AccessibleDescription = "FpSpread2, Sheet1, Row 0, Column 0, "
        Me.FpSpread2.BackColor = System.Drawing.SystemColors.Control
        Me.FpSpread2.ButtonDrawMode = FarPoint.Win.Spread.ButtonDrawModes.CurrentCell
        Me.FpSpread2.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.FpSpread2.HorizontalScrollBarPolicy = FarPoint.Win.Spread.ScrollBarPolicy.Always
        Me.FpSpread2.Location = New System.Drawing.Point(353, 563)
        Me.FpSpread2.Name = "FpSpread2"
        Me.FpSpread2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.FpSpread2.Sheets.AddRange(New FarPoint.Win.Spread.SheetView() {Me.SheetView1})
        Me.FpSpread2.Size = New System.Drawing.Size(462, 20)
        Me.FpSpread2.TabIndex = 98
        Me.FpSpread2.TabStripPolicy = FarPoint.Win.Spread.TabStripPolicy.Always
        Me.FpSpread2.TextTipPolicy = FarPoint.Win.Spread.TextTipPolicy.Floating
        Me.FpSpread2.VerticalScrollBarPolicy = FarPoint.Win.Spread.ScrollBarPolicy.Always
        '
        'SheetView1
        '
        Me.SheetView1.Reset()
        Me.SheetView1.SheetName = "Sheet1"
        Me.SheetView1.ReferenceStyle = FarPoint.Win.Spread.Model.ReferenceStyle.R1C1
        Me.SheetView1.ColumnCount = 6
        Me.SheetView1.ColumnHeader.RowCount = 2
        Me.SheetView1.RowCount = 1
        Me.SheetView1.AutoGenerateColumns = False
        TextCellType17.ReadOnly = True
        Me.SheetView1.Cells.Get(0, 0).CellType = TextCellType17
        Me.SheetView1.Cells.Get(0, 0).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.SheetView1.Cells.Get(0, 0).Value = "合　計"
        Me.SheetView1.ColumnHeader.Cells.Get(0, 0).RowSpan = 2
        Me.SheetView1.ColumnHeader.Cells.Get(0, 0).Value = "振込先名称"
        Me.SheetView1.ColumnHeader.Cells.Get(0, 1).RowSpan = 2
        Me.SheetView1.ColumnHeader.Cells.Get(0, 1).Value = "支払対象金額"
        Me.SheetView1.ColumnHeader.Cells.Get(0, 2).RowSpan = 2
        Me.SheetView1.ColumnHeader.Cells.Get(0, 2).Value = "控除振込料"
        Me.SheetView1.ColumnHeader.Cells.Get(0, 3).RowSpan = 2
        Me.SheetView1.ColumnHeader.Cells.Get(0, 3).Value = "振込金額"
        Me.SheetView1.ColumnHeader.Cells.Get(0, 4).RowSpan = 2
        Me.SheetView1.ColumnHeader.Cells.Get(0, 4).Value = "支払振込料"
        Me.SheetView1.ColumnHeader.Cells.Get(0, 5).RowSpan = 2
        Me.SheetView1.ColumnHeader.Cells.Get(0, 5).Value = "支払振込料"
        Me.SheetView1.ColumnHeader.Visible = False
        Me.SheetView1.Columns.Get(0).Width = 180.0!
        NumberCellType31.DecimalPlaces = 0
        NumberCellType31.MaximumValue = 9999999999.0R
        NumberCellType31.MinimumValue = 0.0R
        NumberCellType31.ReadOnly = True
        NumberCellType31.ShowSeparator = True
        Me.SheetView1.Columns.Get(1).CellType = NumberCellType31
        Me.SheetView1.Columns.Get(1).Width = 84.0!
        NumberCellType32.DecimalPlaces = 0
        NumberCellType32.MaximumValue = 9999999.0R
        NumberCellType32.MinimumValue = 0.0R
        NumberCellType32.ReadOnly = True
        NumberCellType32.ShowSeparator = True
        Me.SheetView1.Columns.Get(2).CellType = NumberCellType32
        Me.SheetView1.Columns.Get(2).Width = 56.0!
        NumberCellType33.DecimalPlaces = 0
        NumberCellType33.MaximumValue = 9999999999.0R
        NumberCellType33.MinimumValue = 0.0R
        NumberCellType33.ReadOnly = True
        NumberCellType33.ShowSeparator = True
        Me.SheetView1.Columns.Get(3).CellType = NumberCellType33
        Me.SheetView1.Columns.Get(3).Width = 84.0!
        NumberCellType34.DecimalPlaces = 0
        NumberCellType34.MaximumValue = 9999999.0R
        NumberCellType34.MinimumValue = 0.0R
        NumberCellType34.ReadOnly = True
        NumberCellType34.ShowSeparator = True
        Me.SheetView1.Columns.Get(4).CellType = NumberCellType34
        Me.SheetView1.Columns.Get(4).Width = 56.0!
        Me.SheetView1.Columns.Get(5).Visible = False
        Me.SheetView1.Columns.Get(5).Width = 50.0!
        Me.SheetView1.DataAutoSizeColumns = False
        Me.SheetView1.PrintInfo.ZoomFactor = 1.0!
        Me.SheetView1.RowHeader.Columns.Default.Resizable = True
        Me.SheetView1.RowHeader.Visible = False
        Me.SheetView1.ReferenceStyle = FarPoint.Win.Spread.Model.ReferenceStyle.A1
        '
        'Panel8
        '
        Me.Panel8.AutoSize = True
        Me.Panel8.Controls.Add(Me.ButtonSKosin)
        Me.Panel8.Controls.Add(Me.ButtonSyonin)
        Me.Panel8.Controls.Add(Me.ButtonSaiso)
        Me.Panel8.Controls.Add(Me.ButtonFaxSend)
        Me.Panel8.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Panel8.Location = New System.Drawing.Point(97, 624)
        Me.Panel8.Name = "Panel8"
        Me.Panel8.Size = New System.Drawing.Size(435, 48)
        Me.Panel8.TabIndex = 102
        '
        'ButtonSKosin
        '
        Me.ButtonSKosin.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ButtonSKosin.Location = New System.Drawing.Point(323, 8)
        Me.ButtonSKosin.Name = "ButtonSKosin"
        Me.ButtonSKosin.Size = New System.Drawing.Size(96, 32)
        Me.ButtonSKosin.TabIndex = 62
        Me.ButtonSKosin.Text = "支払更新"
        '
        'ButtonSyonin
        '
        Me.ButtonSyonin.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ButtonSyonin.Location = New System.Drawing.Point(216, 8)
        Me.ButtonSyonin.Name = "ButtonSyonin"
        Me.ButtonSyonin.Size = New System.Drawing.Size(96, 32)
        Me.ButtonSyonin.TabIndex = 60
        Me.ButtonSyonin.Text = "承認"
        '
        'ButtonSaiso
        '
        Me.ButtonSaiso.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ButtonSaiso.Location = New System.Drawing.Point(110, 8)
        Me.ButtonSaiso.Name = "ButtonSaiso"
        Me.ButtonSaiso.Size = New System.Drawing.Size(96, 32)
        Me.ButtonSaiso.TabIndex = 59
        Me.ButtonSaiso.Text = "再送"
        '
        'ButtonFaxSend
        '
        Me.ButtonFaxSend.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ButtonFaxSend.Location = New System.Drawing.Point(4, 8)
        Me.ButtonFaxSend.Name = "ButtonFaxSend"
        Me.ButtonFaxSend.Size = New System.Drawing.Size(96, 32)
        Me.ButtonFaxSend.TabIndex = 58
        Me.ButtonFaxSend.Text = "送信"
        '
        'ButtonMenu
        '
        Me.ButtonMenu.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ButtonMenu.Location = New System.Drawing.Point(224, 8)
        Me.ButtonMenu.Name = "ButtonMenu"
        Me.ButtonMenu.Size = New System.Drawing.Size(96, 32)
        Me.ButtonMenu.TabIndex = 56
        Me.ButtonMenu.Text = "メニュー"
        '
        'ButtonKosin
        '
        Me.ButtonKosin.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ButtonKosin.Location = New System.Drawing.Point(12, 8)
        Me.ButtonKosin.Name = "ButtonKosin"
        Me.ButtonKosin.Size = New System.Drawing.Size(96, 32)
        Me.ButtonKosin.TabIndex = 54
        Me.ButtonKosin.Text = "更新"
        '
        'ButtonPrint
        '
        Me.ButtonPrint.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ButtonPrint.Location = New System.Drawing.Point(118, 8)
        Me.ButtonPrint.Name = "ButtonPrint"
        Me.ButtonPrint.Size = New System.Drawing.Size(96, 32)
        Me.ButtonPrint.TabIndex = 57
        Me.ButtonPrint.Text = "印刷"
        '
        'Panel6
        '
        Me.Panel6.AutoSize = True
        Me.Panel6.Controls.Add(Me.ButtonKosin)
        Me.Panel6.Controls.Add(Me.ButtonPrint)
        Me.Panel6.Controls.Add(Me.ButtonMenu)
        Me.Panel6.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Panel6.Location = New System.Drawing.Point(592, 624)
        Me.Panel6.Name = "Panel6"
        Me.Panel6.Size = New System.Drawing.Size(327, 48)
        Me.Panel6.TabIndex = 105
        '
        'ButtonHead
        '
        Me.ButtonHead.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ButtonHead.Location = New System.Drawing.Point(889, 160)
        Me.ButtonHead.Name = "ButtonHead"
        Me.ButtonHead.Size = New System.Drawing.Size(96, 32)
        Me.ButtonHead.TabIndex = 106
        Me.ButtonHead.Text = "登録更新"
        '
        'Panel7
        '
        Me.Panel7.BackColor = System.Drawing.Color.FromArgb(CType(CType(239, Byte), Integer), CType(CType(254, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.Panel7.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel7.Controls.Add(Me.Label6)
        Me.Panel7.Controls.Add(Me.FuriKin)
        Me.Panel7.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Panel7.Location = New System.Drawing.Point(385, 160)
        Me.Panel7.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel7.Name = "Panel7"
        Me.Panel7.Size = New System.Drawing.Size(302, 32)
        Me.Panel7.TabIndex = 107
        '
        'Panel9
        '
        Me.Panel9.BackColor = System.Drawing.Color.FromArgb(CType(CType(239, Byte), Integer), CType(CType(254, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.Panel9.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel9.Controls.Add(Me.Label2)
        Me.Panel9.Controls.Add(Me.TbCode)
        Me.Panel9.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Panel9.Location = New System.Drawing.Point(68, 82)
        Me.Panel9.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel9.Name = "Panel9"
        Me.Panel9.Size = New System.Drawing.Size(183, 28)
        Me.Panel9.TabIndex = 108
        '
        'Panel10
        '
        Me.Panel10.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel10.Controls.Add(Me.Tekiyo)
        Me.Panel10.Controls.Add(Me.Label5)
        Me.Panel10.Location = New System.Drawing.Point(385, 128)
        Me.Panel10.Name = "Panel10"
        Me.Panel10.Size = New System.Drawing.Size(429, 28)
        Me.Panel10.TabIndex = 109
        '
        'LblMes
        '
        Me.LblMes.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.LblMes.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LblMes.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.LblMes.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LblMes.ForeColor = System.Drawing.SystemColors.WindowText
        Me.LblMes.Location = New System.Drawing.Point(45, 595)
        Me.LblMes.Name = "LblMes"
        Me.LblMes.Size = New System.Drawing.Size(800, 20)
        Me.LblMes.TabIndex = 110
        Me.LblMes.Text = "支払済"
        '
        'PAIDMEISAITableAdapter
        '
        Me.PAIDMEISAITableAdapter.ClearBeforeFill = True
        '
        'PAIDHEADTableAdapter
        '
        Me.PAIDHEADTableAdapter.ClearBeforeFill = True
        '
        'Panel11
        '
        Me.Panel11.BackColor = System.Drawing.Color.FromArgb(CType(CType(239, Byte), Integer), CType(CType(254, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.Panel11.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel11.Controls.Add(Me.GcNumBan)
        Me.Panel11.Controls.Add(Me.Label13)
        Me.Panel11.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Panel11.Location = New System.Drawing.Point(68, 47)
        Me.Panel11.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel11.Name = "Panel11"
        Me.Panel11.Size = New System.Drawing.Size(184, 28)
        Me.Panel11.TabIndex = 111
        '
        'Label13
        '
        Me.Label13.BackColor = System.Drawing.Color.FromArgb(CType(CType(239, Byte), Integer), CType(CType(254, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.Label13.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label13.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label13.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label13.Location = New System.Drawing.Point(3, 2)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(90, 22)
        Me.Label13.TabIndex = 52
        Me.Label13.Text = "支払番号"
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'PAIDTORITableAdapter
        '
        Me.PAIDTORITableAdapter.ClearBeforeFill = True
        '
        'PAIDTORIBindingSource
        '
        Me.PAIDTORIBindingSource.DataMember = "PAIDTORI"
        Me.PAIDTORIBindingSource.DataSource = Me.PaiderToriDS
        '
        'PAIDTORITableAdapter1
        '
        Me.PAIDTORITableAdapter1.ClearBeforeFill = True
        '
        'PaidFuriMeisaiForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(239, Byte), Integer), CType(CType(254, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(1016, 734)
        Me.Controls.Add(Me.Panel11)
        Me.Controls.Add(Me.LblMes)
        Me.Controls.Add(Me.Panel10)
        Me.Controls.Add(Me.Panel9)
        Me.Controls.Add(Me.Panel7)
        Me.Controls.Add(Me.ButtonHead)
        Me.Controls.Add(Me.Panel6)
        Me.Controls.Add(Me.FpSpread2)
        Me.Controls.Add(Me.FpSpread1)
        Me.Controls.Add(Me.Panel5)
        Me.Controls.Add(Me.Panel8)
        Me.Controls.Add(Me.Panel4)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.Panel3)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Mode)
        Me.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Margin = New System.Windows.Forms.Padding(4)
        Me.Name = "PaidFuriMeisaiForm"
        Me.Text = "振込依頼書作成⇒総合振込依頼書一覧"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        CType(Me.IraiDay, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PAIDHEADBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PaiderNewDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PayDay, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel2.ResumeLayout(False)
        CType(Me.TbCode, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PaiderToriDS, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel3.ResumeLayout(False)
        CType(Me.TbKozaName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbKozaNo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbyName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbsName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbkName, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        CType(Me.Tekiyo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ToName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BtName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SbName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FuriSu, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FuriKin, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GcNumBan, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel4.ResumeLayout(False)
        Me.Panel5.ResumeLayout(False)
        CType(Me.FpSpread1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ContextMenuStrip1.ResumeLayout(False)
        CType(Me.FpSpread1_Sheet1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FpSpread1_Sheet2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PAIDMEISAIBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FpSpread2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SheetView1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel8.ResumeLayout(False)
        Me.Panel6.ResumeLayout(False)
        Me.Panel7.ResumeLayout(False)
        Me.Panel9.ResumeLayout(False)
        Me.Panel10.ResumeLayout(False)
        Me.Panel11.ResumeLayout(False)
        CType(Me.PAIDTORIBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
