Partial Class PaidYosiMeisaiForm
    Inherits System.Windows.Forms.Form

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(PaidYosiMeisaiForm))
        Dim NumberCellType1 As FarPoint.Win.Spread.CellType.NumberCellType = New FarPoint.Win.Spread.CellType.NumberCellType()
        Dim NumberCellType2 As FarPoint.Win.Spread.CellType.NumberCellType = New FarPoint.Win.Spread.CellType.NumberCellType()
        Dim NumberCellType3 As FarPoint.Win.Spread.CellType.NumberCellType = New FarPoint.Win.Spread.CellType.NumberCellType()
        Dim NumberCellType4 As FarPoint.Win.Spread.CellType.NumberCellType = New FarPoint.Win.Spread.CellType.NumberCellType()
        Dim NumberCellType5 As FarPoint.Win.Spread.CellType.NumberCellType = New FarPoint.Win.Spread.CellType.NumberCellType()
        Dim NumberCellType6 As FarPoint.Win.Spread.CellType.NumberCellType = New FarPoint.Win.Spread.CellType.NumberCellType()
        Dim NumberCellType7 As FarPoint.Win.Spread.CellType.NumberCellType = New FarPoint.Win.Spread.CellType.NumberCellType()
        Dim NumberCellType8 As FarPoint.Win.Spread.CellType.NumberCellType = New FarPoint.Win.Spread.CellType.NumberCellType()
        Dim NumberCellType9 As FarPoint.Win.Spread.CellType.NumberCellType = New FarPoint.Win.Spread.CellType.NumberCellType()
        Dim NumberCellType10 As FarPoint.Win.Spread.CellType.NumberCellType = New FarPoint.Win.Spread.CellType.NumberCellType()
        Dim NumberCellType11 As FarPoint.Win.Spread.CellType.NumberCellType = New FarPoint.Win.Spread.CellType.NumberCellType()
        Dim NumberCellType12 As FarPoint.Win.Spread.CellType.NumberCellType = New FarPoint.Win.Spread.CellType.NumberCellType()
        Dim NumberCellType13 As FarPoint.Win.Spread.CellType.NumberCellType = New FarPoint.Win.Spread.CellType.NumberCellType()
        Dim NumberCellType14 As FarPoint.Win.Spread.CellType.NumberCellType = New FarPoint.Win.Spread.CellType.NumberCellType()
        Dim NumberCellType15 As FarPoint.Win.Spread.CellType.NumberCellType = New FarPoint.Win.Spread.CellType.NumberCellType()
        Dim NumberCellType16 As FarPoint.Win.Spread.CellType.NumberCellType = New FarPoint.Win.Spread.CellType.NumberCellType()
        Dim NumberCellType17 As FarPoint.Win.Spread.CellType.NumberCellType = New FarPoint.Win.Spread.CellType.NumberCellType()
        Dim TextCellType1 As FarPoint.Win.Spread.CellType.TextCellType = New FarPoint.Win.Spread.CellType.TextCellType()
        Dim NumberCellType18 As FarPoint.Win.Spread.CellType.NumberCellType = New FarPoint.Win.Spread.CellType.NumberCellType()
        Dim NumberCellType19 As FarPoint.Win.Spread.CellType.NumberCellType = New FarPoint.Win.Spread.CellType.NumberCellType()
        Dim NumberCellType20 As FarPoint.Win.Spread.CellType.NumberCellType = New FarPoint.Win.Spread.CellType.NumberCellType()
        Dim NumberCellType21 As FarPoint.Win.Spread.CellType.NumberCellType = New FarPoint.Win.Spread.CellType.NumberCellType()
        Dim NumberCellType22 As FarPoint.Win.Spread.CellType.NumberCellType = New FarPoint.Win.Spread.CellType.NumberCellType()
        Me.Panel11 = New System.Windows.Forms.Panel()
        Me.ButtonRyuyo = New System.Windows.Forms.Button()
        Me.Code = New GrapeCity.Win.Editors.GcNumber(Me.components)
        Me.PAIDYOSIHEADBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.PaiderNewDataSet = New BankPaider.PaiderNewDataSet()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Mode = New System.Windows.Forms.Label()
        Me.Panel9 = New System.Windows.Forms.Panel()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.TbCode = New GrapeCity.Win.Editors.GcComboBox(Me.components)
        Me.PaiderToriDS = New BankPaider.PaiderToriDS()
        Me.ListColumn1 = New GrapeCity.Win.Editors.ListColumn()
        Me.ListColumn3 = New GrapeCity.Win.Editors.ListColumn()
        Me.DropDownButton1 = New GrapeCity.Win.Editors.DropDownButton()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.TbKozaName = New GrapeCity.Win.Editors.GcTextBox()
        Me.TbKozaNo = New GrapeCity.Win.Editors.GcTextBox()
        Me.TbyName = New GrapeCity.Win.Editors.GcTextBox()
        Me.TbsName = New GrapeCity.Win.Editors.GcTextBox()
        Me.TbkName = New GrapeCity.Win.Editors.GcTextBox()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Panel10 = New System.Windows.Forms.Panel()
        Me.YosiName = New GrapeCity.Win.Editors.GcTextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.FAX_PL = New System.Windows.Forms.Panel()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Mh_YokKan = New GrapeCity.Win.Editors.GcNumber(Me.components)
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Mh_TatKan = New GrapeCity.Win.Editors.GcNumber(Me.components)
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Mei_Sosu = New GrapeCity.Win.Editors.GcNumber(Me.components)
        Me.Label19 = New System.Windows.Forms.Label()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.Mei_Gyo = New GrapeCity.Win.Editors.GcNumber(Me.components)
        Me.Mei_Ret = New GrapeCity.Win.Editors.GcNumber(Me.components)
        Me.Label23 = New System.Windows.Forms.Label()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.YosiSize = New GrapeCity.Win.Editors.GcTextBox()
        Me.DropDownButton2 = New GrapeCity.Win.Editors.DropDownButton()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.FD_PL = New System.Windows.Forms.Panel()
        Me.FolderBtn = New System.Windows.Forms.Button()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.YosiLeioutFile = New GrapeCity.Win.Editors.GcTextBox()
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.ToName = New GrapeCity.Win.Editors.GcComboBox(Me.components)
        Me.DropDownButton9 = New GrapeCity.Win.Editors.DropDownButton()
        Me.BtName = New GrapeCity.Win.Editors.GcComboBox(Me.components)
        Me.DropDownButton5 = New GrapeCity.Win.Editors.DropDownButton()
        Me.SbName = New GrapeCity.Win.Editors.GcComboBox(Me.components)
        Me.DropDownButton11 = New GrapeCity.Win.Editors.DropDownButton()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.FpSpread1 = New FarPoint.Win.Spread.FpSpread()
        Me.ContextMenuStrip1 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.SpreadRowInsert = New System.Windows.Forms.ToolStripMenuItem()
        Me.SpreadRowDelete = New System.Windows.Forms.ToolStripMenuItem()
        Me.FpSpread1_Sheet1 = New FarPoint.Win.Spread.SheetView()
        Me.FpSpread1_Sheet2 = New FarPoint.Win.Spread.SheetView()
        Me.PAIDYOSIMEISAIBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.PAIDYOSIMEISAITableAdapter = New BankPaider.PaiderNewDataSetTableAdapters.PAIDYOSIMEISAITableAdapter()
        Me.PAIDYOSIHEADTableAdapter = New BankPaider.PaiderNewDataSetTableAdapters.PAIDYOSIHEADTableAdapter()
        Me.PAIDTORITableAdapter = New BankPaider.PaiderNewDataSetTableAdapters.PAIDTORITableAdapter()
        Me.Panel6 = New System.Windows.Forms.Panel()
        Me.cmdTestPrint = New System.Windows.Forms.Button()
        Me.ButtonKosin = New System.Windows.Forms.Button()
        Me.ButtonMenu = New System.Windows.Forms.Button()
        Me.ButtonHead = New System.Windows.Forms.Button()
        Me.PaiderToriDSBindingSource1 = New System.Windows.Forms.BindingSource(Me.components)
        Me.PaidkubunTableAdapter = New BankPaider.PaiderNewDataSetTableAdapters.PAIDKUBUNTableAdapter()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.SndGyoKbn = New GrapeCity.Win.Editors.GcComboBox(Me.components)
        Me.DropDownButton4 = New GrapeCity.Win.Editors.DropDownButton()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.SndTaniKbn = New GrapeCity.Win.Editors.GcComboBox(Me.components)
        Me.DropDownButton3 = New GrapeCity.Win.Editors.DropDownButton()
        Me.Panel11.SuspendLayout()
        CType(Me.Code, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PAIDYOSIHEADBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PaiderNewDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel9.SuspendLayout()
        CType(Me.TbCode, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PaiderToriDS, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel3.SuspendLayout()
        CType(Me.TbKozaName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbKozaNo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbyName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbsName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbkName, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel10.SuspendLayout()
        CType(Me.YosiName, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.FAX_PL.SuspendLayout()
        CType(Me.Mh_YokKan, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Mh_TatKan, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Mei_Sosu, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Mei_Gyo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Mei_Ret, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        CType(Me.YosiSize, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.FD_PL.SuspendLayout()
        CType(Me.YosiLeioutFile, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel4.SuspendLayout()
        CType(Me.ToName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BtName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SbName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FpSpread1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ContextMenuStrip1.SuspendLayout()
        CType(Me.FpSpread1_Sheet1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FpSpread1_Sheet2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PAIDYOSIMEISAIBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel6.SuspendLayout()
        CType(Me.PaiderToriDSBindingSource1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel2.SuspendLayout()
        CType(Me.SndGyoKbn, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SndTaniKbn, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Panel11
        '
        Me.Panel11.BackColor = System.Drawing.Color.FromArgb(CType(CType(239, Byte), Integer), CType(CType(254, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.Panel11.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel11.Controls.Add(Me.ButtonRyuyo)
        Me.Panel11.Controls.Add(Me.Code)
        Me.Panel11.Controls.Add(Me.Label13)
        Me.Panel11.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Panel11.Location = New System.Drawing.Point(67, 24)
        Me.Panel11.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel11.Name = "Panel11"
        Me.Panel11.Size = New System.Drawing.Size(224, 28)
        Me.Panel11.TabIndex = 112
        '
        'ButtonRyuyo
        '
        Me.ButtonRyuyo.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ButtonRyuyo.Location = New System.Drawing.Point(157, 2)
        Me.ButtonRyuyo.Name = "ButtonRyuyo"
        Me.ButtonRyuyo.Size = New System.Drawing.Size(60, 22)
        Me.ButtonRyuyo.TabIndex = 108
        Me.ButtonRyuyo.Text = "用紙使用"
        '
        'Code
        '
        Me.Code.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.PAIDYOSIHEADBindingSource, "Code", True))
        Me.Code.Fields.IntegerPart.MinDigits = 1
        Me.Code.Location = New System.Drawing.Point(96, 2)
        Me.Code.Name = "Code"
        Me.Code.Size = New System.Drawing.Size(60, 22)
        Me.Code.TabIndex = 53
        '
        'PAIDYOSIHEADBindingSource
        '
        Me.PAIDYOSIHEADBindingSource.DataMember = "PAIDYOSIHEAD"
        Me.PAIDYOSIHEADBindingSource.DataSource = Me.PaiderNewDataSet
        '
        'PaiderNewDataSet
        '
        Me.PaiderNewDataSet.DataSetName = "PaiderNewDataSet"
        Me.PaiderNewDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'Label13
        '
        Me.Label13.BackColor = System.Drawing.Color.FromArgb(CType(CType(239, Byte), Integer), CType(CType(254, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.Label13.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label13.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label13.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label13.Location = New System.Drawing.Point(2, 2)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(90, 22)
        Me.Label13.TabIndex = 52
        Me.Label13.Text = "用紙ｺｰﾄﾞ"
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label1.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 18.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label1.ForeColor = System.Drawing.SystemColors.Highlight
        Me.Label1.Location = New System.Drawing.Point(303, 22)
        Me.Label1.Margin = New System.Windows.Forms.Padding(6, 0, 6, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(288, 45)
        Me.Label1.TabIndex = 113
        Me.Label1.Text = "振込用紙明細"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Mode
        '
        Me.Mode.BackColor = System.Drawing.Color.White
        Me.Mode.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Mode.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Mode.Location = New System.Drawing.Point(589, 22)
        Me.Mode.Name = "Mode"
        Me.Mode.Size = New System.Drawing.Size(91, 45)
        Me.Mode.TabIndex = 114
        Me.Mode.Text = "更　新"
        Me.Mode.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel9
        '
        Me.Panel9.BackColor = System.Drawing.Color.FromArgb(CType(CType(239, Byte), Integer), CType(CType(254, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.Panel9.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel9.Controls.Add(Me.Label2)
        Me.Panel9.Controls.Add(Me.TbCode)
        Me.Panel9.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Panel9.Location = New System.Drawing.Point(67, 62)
        Me.Panel9.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel9.Name = "Panel9"
        Me.Panel9.Size = New System.Drawing.Size(166, 28)
        Me.Panel9.TabIndex = 115
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.FromArgb(CType(CType(239, Byte), Integer), CType(CType(254, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.Label2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label2.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label2.Location = New System.Drawing.Point(2, 2)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(90, 22)
        Me.Label2.TabIndex = 52
        Me.Label2.Text = "取引口座名"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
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
        Me.TbCode.Location = New System.Drawing.Point(96, 2)
        Me.TbCode.MaxLength = 2
        Me.TbCode.Name = "TbCode"
        Me.TbCode.SideButtons.AddRange(New GrapeCity.Win.Editors.SideButtonBase() {Me.DropDownButton1})
        Me.TbCode.Size = New System.Drawing.Size(60, 22)
        Me.TbCode.TabIndex = 0
        '
        'PaiderToriDS
        '
        Me.PaiderToriDS.DataSetName = "PaiderToriDS"
        Me.PaiderToriDS.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'ListColumn1
        '
        Me.ListColumn1.DataDisplayType = GrapeCity.Win.Editors.DataDisplayType.Default
        Me.ListColumn1.DataPropertyName = "Code"
        Me.ListColumn1.Header.Text = "ｺｰﾄﾞ"
        Me.ListColumn1.Width = 40
        '
        'ListColumn3
        '
        Me.ListColumn3.DataDisplayType = GrapeCity.Win.Editors.DataDisplayType.Default
        Me.ListColumn3.DataPropertyName = "Name"
        Me.ListColumn3.Header.Text = "金融機関名"
        Me.ListColumn3.Width = 100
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
        Me.Panel3.Location = New System.Drawing.Point(67, 94)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(310, 80)
        Me.Panel3.TabIndex = 116
        '
        'TbKozaName
        '
        Me.TbKozaName.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TbKozaName.Location = New System.Drawing.Point(82, 52)
        Me.TbKozaName.Name = "TbKozaName"
        Me.TbKozaName.ReadOnly = True
        Me.TbKozaName.ShowOverflowTip = True
        Me.TbKozaName.Size = New System.Drawing.Size(220, 22)
        Me.TbKozaName.TabIndex = 117
        '
        'TbKozaNo
        '
        Me.TbKozaNo.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TbKozaNo.ContentAlignment = System.Drawing.ContentAlignment.TopRight
        Me.TbKozaNo.Location = New System.Drawing.Point(222, 26)
        Me.TbKozaNo.Name = "TbKozaNo"
        Me.TbKozaNo.ReadOnly = True
        Me.TbKozaNo.ShowOverflowTip = True
        Me.TbKozaNo.Size = New System.Drawing.Size(80, 22)
        Me.TbKozaNo.TabIndex = 116
        '
        'TbyName
        '
        Me.TbyName.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TbyName.Location = New System.Drawing.Point(162, 26)
        Me.TbyName.Name = "TbyName"
        Me.TbyName.ReadOnly = True
        Me.TbyName.ShowOverflowTip = True
        Me.TbyName.Size = New System.Drawing.Size(60, 22)
        Me.TbyName.TabIndex = 115
        '
        'TbsName
        '
        Me.TbsName.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TbsName.Location = New System.Drawing.Point(82, 26)
        Me.TbsName.Name = "TbsName"
        Me.TbsName.ReadOnly = True
        Me.TbsName.ShowOverflowTip = True
        Me.TbsName.Size = New System.Drawing.Size(80, 22)
        Me.TbsName.TabIndex = 114
        '
        'TbkName
        '
        Me.TbkName.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TbkName.Location = New System.Drawing.Point(2, 26)
        Me.TbkName.Name = "TbkName"
        Me.TbkName.ReadOnly = True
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
        Me.Label7.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label7.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label7.Location = New System.Drawing.Point(2, 2)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(80, 22)
        Me.Label7.TabIndex = 60
        Me.Label7.Text = "金融機関名"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel10
        '
        Me.Panel10.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel10.Controls.Add(Me.YosiName)
        Me.Panel10.Controls.Add(Me.Label5)
        Me.Panel10.Location = New System.Drawing.Point(394, 86)
        Me.Panel10.Name = "Panel10"
        Me.Panel10.Size = New System.Drawing.Size(440, 28)
        Me.Panel10.TabIndex = 117
        '
        'YosiName
        '
        Me.YosiName.ContentAlignment = System.Drawing.ContentAlignment.BottomLeft
        Me.YosiName.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PAIDYOSIHEADBindingSource, "YosiName", True))
        Me.YosiName.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.YosiName.Location = New System.Drawing.Point(100, 2)
        Me.YosiName.MaxLength = 64
        Me.YosiName.Name = "YosiName"
        Me.YosiName.ShowOverflowTip = True
        Me.YosiName.Size = New System.Drawing.Size(300, 22)
        Me.YosiName.TabIndex = 58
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
        Me.Label5.Text = "用紙名"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'FAX_PL
        '
        Me.FAX_PL.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.FAX_PL.Controls.Add(Me.Label6)
        Me.FAX_PL.Controls.Add(Me.Mh_YokKan)
        Me.FAX_PL.Controls.Add(Me.Label4)
        Me.FAX_PL.Controls.Add(Me.Mh_TatKan)
        Me.FAX_PL.Controls.Add(Me.Label3)
        Me.FAX_PL.Controls.Add(Me.Mei_Sosu)
        Me.FAX_PL.Controls.Add(Me.Label19)
        Me.FAX_PL.Controls.Add(Me.Label21)
        Me.FAX_PL.Controls.Add(Me.Label22)
        Me.FAX_PL.Controls.Add(Me.Mei_Gyo)
        Me.FAX_PL.Controls.Add(Me.Mei_Ret)
        Me.FAX_PL.Controls.Add(Me.Label23)
        Me.FAX_PL.Location = New System.Drawing.Point(394, 148)
        Me.FAX_PL.Name = "FAX_PL"
        Me.FAX_PL.Size = New System.Drawing.Size(481, 60)
        Me.FAX_PL.TabIndex = 118
        '
        'Label6
        '
        Me.Label6.BackColor = System.Drawing.Color.FromArgb(CType(CType(239, Byte), Integer), CType(CType(254, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.Label6.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label6.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label6.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label6.Location = New System.Drawing.Point(305, 28)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(90, 22)
        Me.Label6.TabIndex = 104
        Me.Label6.Text = "横間隔(㎜)"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Mh_YokKan
        '
        Me.Mh_YokKan.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.PAIDYOSIHEADBindingSource, "Mh_YokKan", True))
        Me.Mh_YokKan.Fields.DecimalPart.MaxDigits = 2
        Me.Mh_YokKan.Fields.IntegerPart.GroupSizes = New Integer() {0}
        Me.Mh_YokKan.Fields.IntegerPart.MaxDigits = 3
        Me.Mh_YokKan.Fields.SignPrefix.NegativePattern = ""
        Me.Mh_YokKan.Fields.SignSuffix.NegativePattern = "㎜"
        Me.Mh_YokKan.Fields.SignSuffix.PositivePattern = "㎜"
        Me.Mh_YokKan.Location = New System.Drawing.Point(395, 28)
        Me.Mh_YokKan.Name = "Mh_YokKan"
        Me.Mh_YokKan.Size = New System.Drawing.Size(66, 22)
        Me.Mh_YokKan.TabIndex = 103
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.Color.FromArgb(CType(CType(239, Byte), Integer), CType(CType(254, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.Label4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label4.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label4.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label4.Location = New System.Drawing.Point(142, 28)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(90, 22)
        Me.Label4.TabIndex = 102
        Me.Label4.Text = "縦間隔(㎜)"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Mh_TatKan
        '
        Me.Mh_TatKan.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.PAIDYOSIHEADBindingSource, "Mh_TatKan", True))
        Me.Mh_TatKan.Fields.DecimalPart.MaxDigits = 2
        Me.Mh_TatKan.Fields.IntegerPart.GroupSizes = New Integer() {0}
        Me.Mh_TatKan.Fields.IntegerPart.MaxDigits = 3
        Me.Mh_TatKan.Fields.SignPrefix.NegativePattern = ""
        Me.Mh_TatKan.Fields.SignSuffix.NegativePattern = "㎜"
        Me.Mh_TatKan.Fields.SignSuffix.PositivePattern = "㎜"
        Me.Mh_TatKan.Location = New System.Drawing.Point(232, 28)
        Me.Mh_TatKan.Name = "Mh_TatKan"
        Me.Mh_TatKan.Size = New System.Drawing.Size(66, 22)
        Me.Mh_TatKan.TabIndex = 101
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.FromArgb(CType(CType(239, Byte), Integer), CType(CType(254, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.Label3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label3.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label3.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label3.Location = New System.Drawing.Point(325, 2)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(60, 22)
        Me.Label3.TabIndex = 100
        Me.Label3.Text = "総数"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Mei_Sosu
        '
        Me.Mei_Sosu.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.PAIDYOSIHEADBindingSource, "Mei_Sosu", True))
        Me.Mei_Sosu.Fields.DecimalPart.MaxDigits = 0
        Me.Mei_Sosu.Fields.IntegerPart.GroupSizes = New Integer() {0}
        Me.Mei_Sosu.Fields.IntegerPart.MaxDigits = 9
        Me.Mei_Sosu.Fields.SignSuffix.PositivePattern = "件"
        Me.Mei_Sosu.Location = New System.Drawing.Point(386, 2)
        Me.Mei_Sosu.Name = "Mei_Sosu"
        Me.Mei_Sosu.ReadOnly = True
        Me.Mei_Sosu.Size = New System.Drawing.Size(52, 22)
        Me.Mei_Sosu.TabIndex = 99
        '
        'Label19
        '
        Me.Label19.BackColor = System.Drawing.Color.FromArgb(CType(CType(239, Byte), Integer), CType(CType(254, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.Label19.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label19.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label19.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label19.Location = New System.Drawing.Point(4, 2)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(60, 22)
        Me.Label19.TabIndex = 79
        Me.Label19.Text = "明細数"
        Me.Label19.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label21
        '
        Me.Label21.BackColor = System.Drawing.Color.FromArgb(CType(CType(239, Byte), Integer), CType(CType(254, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.Label21.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label21.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label21.Location = New System.Drawing.Point(78, 2)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(60, 22)
        Me.Label21.TabIndex = 82
        Me.Label21.Text = "行数"
        Me.Label21.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label22
        '
        Me.Label22.BackColor = System.Drawing.Color.FromArgb(CType(CType(239, Byte), Integer), CType(CType(254, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.Label22.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label22.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label22.ForeColor = System.Drawing.Color.FromArgb(CType(CType(2, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label22.Location = New System.Drawing.Point(203, 2)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(60, 22)
        Me.Label22.TabIndex = 83
        Me.Label22.Text = "列数"
        Me.Label22.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Mei_Gyo
        '
        Me.Mei_Gyo.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.PAIDYOSIHEADBindingSource, "Mei_Gyo", True))
        Me.Mei_Gyo.Fields.DecimalPart.MaxDigits = 0
        Me.Mei_Gyo.Fields.IntegerPart.GroupSizes = New Integer() {0}
        Me.Mei_Gyo.Fields.IntegerPart.MaxDigits = 2
        Me.Mei_Gyo.Fields.SignPrefix.NegativePattern = ""
        Me.Mei_Gyo.Fields.SignSuffix.NegativePattern = "行"
        Me.Mei_Gyo.Fields.SignSuffix.PositivePattern = "行"
        Me.Mei_Gyo.Location = New System.Drawing.Point(142, 2)
        Me.Mei_Gyo.Name = "Mei_Gyo"
        Me.Mei_Gyo.Size = New System.Drawing.Size(52, 22)
        Me.Mei_Gyo.TabIndex = 21
        '
        'Mei_Ret
        '
        Me.Mei_Ret.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.PAIDYOSIHEADBindingSource, "Mei_Ret", True))
        Me.Mei_Ret.Fields.DecimalPart.MaxDigits = 0
        Me.Mei_Ret.Fields.IntegerPart.GroupSizes = New Integer() {0}
        Me.Mei_Ret.Fields.IntegerPart.MaxDigits = 9
        Me.Mei_Ret.Fields.SignSuffix.PositivePattern = "列"
        Me.Mei_Ret.Location = New System.Drawing.Point(264, 2)
        Me.Mei_Ret.Name = "Mei_Ret"
        Me.Mei_Ret.Size = New System.Drawing.Size(52, 22)
        Me.Mei_Ret.TabIndex = 22
        '
        'Label23
        '
        Me.Label23.BackColor = System.Drawing.Color.FromArgb(CType(CType(239, Byte), Integer), CType(CType(254, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.Label23.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label23.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label23.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label23.Location = New System.Drawing.Point(4, 28)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(120, 22)
        Me.Label23.TabIndex = 84
        Me.Label23.Text = "明細反復情報"
        Me.Label23.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel1
        '
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel1.Controls.Add(Me.YosiSize)
        Me.Panel1.Controls.Add(Me.Label12)
        Me.Panel1.Location = New System.Drawing.Point(870, 82)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(135, 28)
        Me.Panel1.TabIndex = 119
        Me.Panel1.Visible = False
        '
        'YosiSize
        '
        Me.YosiSize.ContentAlignment = System.Drawing.ContentAlignment.BottomLeft
        Me.YosiSize.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.YosiSize.Location = New System.Drawing.Point(64, 2)
        Me.YosiSize.Name = "YosiSize"
        Me.YosiSize.SideButtons.AddRange(New GrapeCity.Win.Editors.SideButtonBase() {Me.DropDownButton2})
        Me.YosiSize.Size = New System.Drawing.Size(42, 22)
        Me.YosiSize.TabIndex = 58
        '
        'Label12
        '
        Me.Label12.BackColor = System.Drawing.Color.FromArgb(CType(CType(239, Byte), Integer), CType(CType(254, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.Label12.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label12.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label12.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label12.Location = New System.Drawing.Point(4, 2)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(54, 22)
        Me.Label12.TabIndex = 56
        Me.Label12.Text = "用紙サイズ"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'FD_PL
        '
        Me.FD_PL.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.FD_PL.Controls.Add(Me.FolderBtn)
        Me.FD_PL.Controls.Add(Me.Label17)
        Me.FD_PL.Controls.Add(Me.YosiLeioutFile)
        Me.FD_PL.Location = New System.Drawing.Point(394, 118)
        Me.FD_PL.Name = "FD_PL"
        Me.FD_PL.Size = New System.Drawing.Size(440, 28)
        Me.FD_PL.TabIndex = 120
        '
        'FolderBtn
        '
        Me.FolderBtn.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.FolderBtn.Location = New System.Drawing.Point(403, 3)
        Me.FolderBtn.Name = "FolderBtn"
        Me.FolderBtn.Size = New System.Drawing.Size(30, 22)
        Me.FolderBtn.TabIndex = 17
        Me.FolderBtn.Text = "..."
        '
        'Label17
        '
        Me.Label17.BackColor = System.Drawing.Color.FromArgb(CType(CType(239, Byte), Integer), CType(CType(254, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.Label17.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label17.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label17.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label17.Location = New System.Drawing.Point(4, 2)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(90, 22)
        Me.Label17.TabIndex = 71
        Me.Label17.Text = "背景レイアウト"
        Me.Label17.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'YosiLeioutFile
        '
        Me.YosiLeioutFile.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PAIDYOSIHEADBindingSource, "YosiLeioutFile", True))
        Me.YosiLeioutFile.Location = New System.Drawing.Point(100, 2)
        Me.YosiLeioutFile.MaxLength = 256
        Me.YosiLeioutFile.Name = "YosiLeioutFile"
        Me.YosiLeioutFile.ShowOverflowTip = True
        Me.YosiLeioutFile.Size = New System.Drawing.Size(300, 22)
        Me.YosiLeioutFile.TabIndex = 16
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
        Me.Panel4.Location = New System.Drawing.Point(730, 22)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(200, 54)
        Me.Panel4.TabIndex = 121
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
        'ToName
        '
        Me.ToName.DataBindings.Add(New System.Windows.Forms.Binding("Tag", Me.PAIDYOSIHEADBindingSource, "ToCode", True))
        Me.ToName.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PAIDYOSIHEADBindingSource, "ToName", True))
        Me.ToName.ListHeaderPane.Height = 22
        Me.ToName.ListHeaderPane.Visible = False
        Me.ToName.Location = New System.Drawing.Point(124, 26)
        Me.ToName.Name = "ToName"
        Me.ToName.ShowOverflowTip = True
        Me.ToName.SideButtons.AddRange(New GrapeCity.Win.Editors.SideButtonBase() {Me.DropDownButton9})
        Me.ToName.Size = New System.Drawing.Size(60, 22)
        Me.ToName.TabIndex = 33
        '
        'BtName
        '
        Me.BtName.DataBindings.Add(New System.Windows.Forms.Binding("Tag", Me.PAIDYOSIHEADBindingSource, "BtCode", True))
        Me.BtName.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PAIDYOSIHEADBindingSource, "BtName", True))
        Me.BtName.ListHeaderPane.Height = 22
        Me.BtName.ListHeaderPane.Visible = False
        Me.BtName.Location = New System.Drawing.Point(64, 26)
        Me.BtName.Name = "BtName"
        Me.BtName.ShowOverflowTip = True
        Me.BtName.SideButtons.AddRange(New GrapeCity.Win.Editors.SideButtonBase() {Me.DropDownButton5})
        Me.BtName.Size = New System.Drawing.Size(60, 22)
        Me.BtName.TabIndex = 31
        Me.BtName.Tag = ""
        '
        'SbName
        '
        Me.SbName.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PAIDYOSIHEADBindingSource, "SbName", True))
        Me.SbName.DataBindings.Add(New System.Windows.Forms.Binding("Tag", Me.PAIDYOSIHEADBindingSource, "SbCode", True))
        Me.SbName.ListHeaderPane.Height = 22
        Me.SbName.ListHeaderPane.Visible = False
        Me.SbName.Location = New System.Drawing.Point(4, 26)
        Me.SbName.Name = "SbName"
        Me.SbName.ShowOverflowTip = True
        Me.SbName.SideButtons.AddRange(New GrapeCity.Win.Editors.SideButtonBase() {Me.DropDownButton11})
        Me.SbName.Size = New System.Drawing.Size(60, 22)
        Me.SbName.TabIndex = 29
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
        'FpSpread1
        '
        Me.FpSpread1.About = "3.0.2006.2005"
        Me.FpSpread1.AccessibleDescription = "FpSpread1, Sheet1"
        Me.FpSpread1.BackColor = System.Drawing.Color.FromArgb(CType(CType(239, Byte), Integer), CType(CType(254, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.FpSpread1.ButtonDrawMode = FarPoint.Win.Spread.ButtonDrawModes.CurrentCell
        Me.FpSpread1.ContextMenuStrip = Me.ContextMenuStrip1
        Me.FpSpread1.HorizontalScrollBarPolicy = FarPoint.Win.Spread.ScrollBarPolicy.Always
        Me.FpSpread1.Location = New System.Drawing.Point(25, 228)
        Me.FpSpread1.Name = "FpSpread1"
        Me.FpSpread1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.FpSpread1.Sheets.AddRange(New FarPoint.Win.Spread.SheetView() {Me.FpSpread1_Sheet1, Me.FpSpread1_Sheet2})
        Me.FpSpread1.Size = New System.Drawing.Size(966, 393)
        Me.FpSpread1.TabIndex = 123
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
        '  Formulas and custom names must be loaded with R1C1 reference style
        Me.FpSpread1_Sheet1.ReferenceStyle = FarPoint.Win.Spread.Model.ReferenceStyle.R1C1
        Me.FpSpread1_Sheet1.ColumnCount = 16
        Me.FpSpread1_Sheet1.ColumnHeader.RowCount = 2
        Me.FpSpread1_Sheet1.RowCount = 0
        Me.FpSpread1_Sheet1.ColumnHeader.Cells.Get(0, 0).RowSpan = 2
        Me.FpSpread1_Sheet1.ColumnHeader.Cells.Get(0, 0).Value = "ﾚｲｱｳﾄ区分"
        Me.FpSpread1_Sheet1.ColumnHeader.Cells.Get(0, 1).RowSpan = 2
        Me.FpSpread1_Sheet1.ColumnHeader.Cells.Get(0, 1).Value = "印字項目名"
        Me.FpSpread1_Sheet1.ColumnHeader.Cells.Get(0, 2).RowSpan = 2
        Me.FpSpread1_Sheet1.ColumnHeader.Cells.Get(0, 2).Value = "枠区分"
        Me.FpSpread1_Sheet1.ColumnHeader.Cells.Get(0, 3).ColumnSpan = 4
        Me.FpSpread1_Sheet1.ColumnHeader.Cells.Get(0, 3).Value = "印字位置情報"
        Me.FpSpread1_Sheet1.ColumnHeader.Cells.Get(0, 7).ColumnSpan = 2
        Me.FpSpread1_Sheet1.ColumnHeader.Cells.Get(0, 7).Value = "桁反復情報"
        Me.FpSpread1_Sheet1.ColumnHeader.Cells.Get(0, 9).ColumnSpan = 2
        Me.FpSpread1_Sheet1.ColumnHeader.Cells.Get(0, 9).Value = "印字文字情報"
        Me.FpSpread1_Sheet1.ColumnHeader.Cells.Get(0, 11).ColumnSpan = 2
        Me.FpSpread1_Sheet1.ColumnHeader.Cells.Get(0, 11).Value = "配置"
        Me.FpSpread1_Sheet1.ColumnHeader.Cells.Get(0, 13).RowSpan = 2
        Me.FpSpread1_Sheet1.ColumnHeader.Cells.Get(0, 13).Value = "頁区分"
        Me.FpSpread1_Sheet1.ColumnHeader.Cells.Get(0, 14).RowSpan = 2
        Me.FpSpread1_Sheet1.ColumnHeader.Cells.Get(0, 14).Value = "RNO"
        Me.FpSpread1_Sheet1.ColumnHeader.Cells.Get(1, 3).Value = "縦(㎜)"
        Me.FpSpread1_Sheet1.ColumnHeader.Cells.Get(1, 4).Value = "横(㎜)"
        Me.FpSpread1_Sheet1.ColumnHeader.Cells.Get(1, 5).Value = "高さ(㎜)"
        Me.FpSpread1_Sheet1.ColumnHeader.Cells.Get(1, 6).Value = "幅(㎜)"
        Me.FpSpread1_Sheet1.ColumnHeader.Cells.Get(1, 7).Value = "反復数"
        Me.FpSpread1_Sheet1.ColumnHeader.Cells.Get(1, 8).Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.FpSpread1_Sheet1.ColumnHeader.Cells.Get(1, 8).Value = "間隔(㎜)"
        Me.FpSpread1_Sheet1.ColumnHeader.Cells.Get(1, 9).Value = "フォント"
        Me.FpSpread1_Sheet1.ColumnHeader.Cells.Get(1, 10).Value = "ｻｲｽﾞ"
        Me.FpSpread1_Sheet1.ColumnHeader.Cells.Get(1, 11).Value = "上下"
        Me.FpSpread1_Sheet1.ColumnHeader.Cells.Get(1, 12).Value = "詰め"
        Me.FpSpread1_Sheet1.Columns.Get(0).Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.FpSpread1_Sheet1.Columns.Get(0).Width = 50.0!
        Me.FpSpread1_Sheet1.Columns.Get(1).Width = 180.0!
        Me.FpSpread1_Sheet1.Columns.Get(3).CellType = NumberCellType1
        Me.FpSpread1_Sheet1.Columns.Get(3).Label = "縦(㎜)"
        Me.FpSpread1_Sheet1.Columns.Get(4).CellType = NumberCellType2
        Me.FpSpread1_Sheet1.Columns.Get(4).Label = "横(㎜)"
        Me.FpSpread1_Sheet1.Columns.Get(5).CellType = NumberCellType3
        Me.FpSpread1_Sheet1.Columns.Get(5).Label = "高さ(㎜)"
        Me.FpSpread1_Sheet1.Columns.Get(6).CellType = NumberCellType4
        Me.FpSpread1_Sheet1.Columns.Get(6).Label = "幅(㎜)"
        NumberCellType5.DecimalPlaces = 0
        Me.FpSpread1_Sheet1.Columns.Get(7).CellType = NumberCellType5
        Me.FpSpread1_Sheet1.Columns.Get(7).Label = "反復数"
        Me.FpSpread1_Sheet1.Columns.Get(8).CellType = NumberCellType6
        Me.FpSpread1_Sheet1.Columns.Get(8).Label = "間隔(㎜)"
        Me.FpSpread1_Sheet1.Columns.Get(10).Label = "ｻｲｽﾞ"
        Me.FpSpread1_Sheet1.Columns.Get(10).Width = 40.0!
        Me.FpSpread1_Sheet1.Columns.Get(11).Label = "上下"
        Me.FpSpread1_Sheet1.Columns.Get(11).Width = 50.0!
        Me.FpSpread1_Sheet1.Columns.Get(12).Label = "詰め"
        Me.FpSpread1_Sheet1.Columns.Get(12).Width = 50.0!
        Me.FpSpread1_Sheet1.Columns.Get(14).Visible = False
        Me.FpSpread1_Sheet1.Columns.Get(15).Visible = False
        Me.FpSpread1_Sheet1.LockBackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.FpSpread1_Sheet1.PrintInfo.ZoomFactor = 1.0!
        CType(Me.FpSpread1_Sheet1.RowHeader.Columns.Default, FarPoint.Win.Spread.Column).Resizable = True
        Me.FpSpread1_Sheet1.ReferenceStyle = FarPoint.Win.Spread.Model.ReferenceStyle.A1
        Me.FpSpread1.SetActiveViewport(0, 1, 0)
        '
        'FpSpread1_Sheet2
        '
        Me.FpSpread1_Sheet2.Reset()
        Me.FpSpread1_Sheet2.SheetName = "Sheet2"
        '  Formulas and custom names must be loaded with R1C1 reference style
        Me.FpSpread1_Sheet2.ReferenceStyle = FarPoint.Win.Spread.Model.ReferenceStyle.R1C1
        Me.FpSpread1_Sheet2.ColumnCount = 17
        Me.FpSpread1_Sheet2.Columns.Get(0).CellType = NumberCellType7
        Me.FpSpread1_Sheet2.Columns.Get(0).DataField = "Code"
        Me.FpSpread1_Sheet2.Columns.Get(1).CellType = NumberCellType8
        Me.FpSpread1_Sheet2.Columns.Get(1).DataField = "Gyo"
        Me.FpSpread1_Sheet2.Columns.Get(2).CellType = NumberCellType9
        Me.FpSpread1_Sheet2.Columns.Get(2).DataField = "YosiLayoutKbn"
        Me.FpSpread1_Sheet2.Columns.Get(3).CellType = NumberCellType10
        Me.FpSpread1_Sheet2.Columns.Get(3).DataField = "I_Code"
        Me.FpSpread1_Sheet2.Columns.Get(4).CellType = NumberCellType11
        Me.FpSpread1_Sheet2.Columns.Get(4).DataField = "Cl_Colps"
        Me.FpSpread1_Sheet2.Columns.Get(5).CellType = NumberCellType12
        Me.FpSpread1_Sheet2.Columns.Get(5).DataField = "Ws_Top"
        Me.FpSpread1_Sheet2.Columns.Get(6).CellType = NumberCellType13
        Me.FpSpread1_Sheet2.Columns.Get(6).DataField = "Ws_Left"
        Me.FpSpread1_Sheet2.Columns.Get(7).CellType = NumberCellType14
        Me.FpSpread1_Sheet2.Columns.Get(7).DataField = "Ws_Height"
        Me.FpSpread1_Sheet2.Columns.Get(8).CellType = NumberCellType15
        Me.FpSpread1_Sheet2.Columns.Get(8).DataField = "Ws_Width"
        Me.FpSpread1_Sheet2.Columns.Get(9).CellType = NumberCellType16
        Me.FpSpread1_Sheet2.Columns.Get(9).DataField = "Rp_Kaisu"
        Me.FpSpread1_Sheet2.Columns.Get(10).CellType = NumberCellType17
        Me.FpSpread1_Sheet2.Columns.Get(10).DataField = "Rp_Kan"
        Me.FpSpread1_Sheet2.Columns.Get(11).CellType = TextCellType1
        Me.FpSpread1_Sheet2.Columns.Get(11).DataField = "Fn_Name"
        Me.FpSpread1_Sheet2.Columns.Get(12).CellType = NumberCellType18
        Me.FpSpread1_Sheet2.Columns.Get(12).DataField = "Fn_Size"
        Me.FpSpread1_Sheet2.Columns.Get(13).CellType = NumberCellType19
        Me.FpSpread1_Sheet2.Columns.Get(13).DataField = "Allign"
        Me.FpSpread1_Sheet2.Columns.Get(14).CellType = NumberCellType20
        Me.FpSpread1_Sheet2.Columns.Get(14).DataField = "PageKubn"
        Me.FpSpread1_Sheet2.Columns.Get(15).CellType = NumberCellType21
        Me.FpSpread1_Sheet2.Columns.Get(15).DataField = "WakuKbn"
        Me.FpSpread1_Sheet2.Columns.Get(16).CellType = NumberCellType22
        Me.FpSpread1_Sheet2.Columns.Get(16).DataField = "VertAllign"
        Me.FpSpread1_Sheet2.DataSource = Me.PAIDYOSIMEISAIBindingSource
        Me.FpSpread1_Sheet2.PrintInfo.ZoomFactor = 1.0!
        CType(Me.FpSpread1_Sheet2.RowHeader.Columns.Default, FarPoint.Win.Spread.Column).Resizable = True
        Me.FpSpread1_Sheet2.ReferenceStyle = FarPoint.Win.Spread.Model.ReferenceStyle.A1
        Me.FpSpread1.SetActiveViewport(1, 1, 0)
        '
        'PAIDYOSIMEISAIBindingSource
        '
        Me.PAIDYOSIMEISAIBindingSource.DataMember = "PAIDYOSIMEISAI"
        Me.PAIDYOSIMEISAIBindingSource.DataSource = Me.PaiderNewDataSet
        '
        'PAIDYOSIMEISAITableAdapter
        '
        Me.PAIDYOSIMEISAITableAdapter.ClearBeforeFill = True
        '
        'PAIDYOSIHEADTableAdapter
        '
        Me.PAIDYOSIHEADTableAdapter.ClearBeforeFill = True
        '
        'PAIDTORITableAdapter
        '
        Me.PAIDTORITableAdapter.ClearBeforeFill = True
        '
        'Panel6
        '
        Me.Panel6.AutoSize = True
        Me.Panel6.Controls.Add(Me.cmdTestPrint)
        Me.Panel6.Controls.Add(Me.ButtonKosin)
        Me.Panel6.Controls.Add(Me.ButtonMenu)
        Me.Panel6.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Panel6.Location = New System.Drawing.Point(343, 644)
        Me.Panel6.Name = "Panel6"
        Me.Panel6.Size = New System.Drawing.Size(331, 48)
        Me.Panel6.TabIndex = 124
        '
        'cmdTestPrint
        '
        Me.cmdTestPrint.BackColor = System.Drawing.Color.FromArgb(CType(CType(239, Byte), Integer), CType(CType(254, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.cmdTestPrint.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cmdTestPrint.Location = New System.Drawing.Point(114, 8)
        Me.cmdTestPrint.Name = "cmdTestPrint"
        Me.cmdTestPrint.Size = New System.Drawing.Size(96, 32)
        Me.cmdTestPrint.TabIndex = 116
        Me.cmdTestPrint.Text = "ﾃｽﾄ印刷"
        Me.cmdTestPrint.UseVisualStyleBackColor = False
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
        'ButtonMenu
        '
        Me.ButtonMenu.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ButtonMenu.Location = New System.Drawing.Point(216, 8)
        Me.ButtonMenu.Name = "ButtonMenu"
        Me.ButtonMenu.Size = New System.Drawing.Size(96, 32)
        Me.ButtonMenu.TabIndex = 56
        Me.ButtonMenu.Text = "メニュー"
        '
        'ButtonHead
        '
        Me.ButtonHead.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ButtonHead.Location = New System.Drawing.Point(870, 114)
        Me.ButtonHead.Name = "ButtonHead"
        Me.ButtonHead.Size = New System.Drawing.Size(96, 32)
        Me.ButtonHead.TabIndex = 125
        Me.ButtonHead.Text = "登録更新"
        '
        'PaiderToriDSBindingSource1
        '
        Me.PaiderToriDSBindingSource1.DataSource = Me.PaiderToriDS
        Me.PaiderToriDSBindingSource1.Position = 0
        '
        'PaidkubunTableAdapter
        '
        Me.PaidkubunTableAdapter.ClearBeforeFill = True
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.FromArgb(CType(CType(239, Byte), Integer), CType(CType(254, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.Panel2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel2.Controls.Add(Me.SndGyoKbn)
        Me.Panel2.Controls.Add(Me.Label16)
        Me.Panel2.Controls.Add(Me.Label15)
        Me.Panel2.Controls.Add(Me.SndTaniKbn)
        Me.Panel2.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Panel2.Location = New System.Drawing.Point(67, 179)
        Me.Panel2.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(410, 28)
        Me.Panel2.TabIndex = 126
        Me.Panel2.Visible = False
        '
        'SndGyoKbn
        '
        Me.SndGyoKbn.ContentAlignment = System.Drawing.ContentAlignment.TopRight
        Me.SndGyoKbn.DataBindings.Add(New System.Windows.Forms.Binding("Tag", Me.PAIDYOSIHEADBindingSource, "SndGyoKbn", True))
        Me.SndGyoKbn.DropDown.Size = New System.Drawing.Size(60, 40)
        Me.SndGyoKbn.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.SndGyoKbn.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.SndGyoKbn.ListHeaderPane.Height = 22
        Me.SndGyoKbn.ListHeaderPane.Visible = False
        Me.SndGyoKbn.Location = New System.Drawing.Point(335, 2)
        Me.SndGyoKbn.MaxLength = 5
        Me.SndGyoKbn.Name = "SndGyoKbn"
        Me.SndGyoKbn.SideButtons.AddRange(New GrapeCity.Win.Editors.SideButtonBase() {Me.DropDownButton4})
        Me.SndGyoKbn.Size = New System.Drawing.Size(60, 22)
        Me.SndGyoKbn.TabIndex = 102
        '
        'Label16
        '
        Me.Label16.BackColor = System.Drawing.Color.FromArgb(CType(CType(239, Byte), Integer), CType(CType(254, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.Label16.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label16.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label16.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label16.Location = New System.Drawing.Point(257, 2)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(60, 22)
        Me.Label16.TabIndex = 101
        Me.Label16.Text = "行指定"
        Me.Label16.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label15
        '
        Me.Label15.BackColor = System.Drawing.Color.FromArgb(CType(CType(239, Byte), Integer), CType(CType(254, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.Label15.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label15.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label15.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label15.Location = New System.Drawing.Point(3, 2)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(182, 22)
        Me.Label15.TabIndex = 52
        Me.Label15.Text = "再送・取消時の送信単位"
        Me.Label15.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'SndTaniKbn
        '
        Me.SndTaniKbn.ContentAlignment = System.Drawing.ContentAlignment.TopRight
        Me.SndTaniKbn.DataBindings.Add(New System.Windows.Forms.Binding("Tag", Me.PAIDYOSIHEADBindingSource, "SndTaniKbn", True))
        Me.SndTaniKbn.DropDown.Size = New System.Drawing.Size(60, 40)
        Me.SndTaniKbn.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.SndTaniKbn.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.SndTaniKbn.ListHeaderPane.Height = 22
        Me.SndTaniKbn.ListHeaderPane.Visible = False
        Me.SndTaniKbn.Location = New System.Drawing.Point(191, 2)
        Me.SndTaniKbn.MaxLength = 5
        Me.SndTaniKbn.Name = "SndTaniKbn"
        Me.SndTaniKbn.SideButtons.AddRange(New GrapeCity.Win.Editors.SideButtonBase() {Me.DropDownButton3})
        Me.SndTaniKbn.Size = New System.Drawing.Size(60, 22)
        Me.SndTaniKbn.TabIndex = 0
        '
        'PaidYosiMeisaiForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(239, Byte), Integer), CType(CType(254, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(1016, 734)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.ButtonHead)
        Me.Controls.Add(Me.Panel6)
        Me.Controls.Add(Me.FpSpread1)
        Me.Controls.Add(Me.Panel4)
        Me.Controls.Add(Me.FD_PL)
        Me.Controls.Add(Me.Panel3)
        Me.Controls.Add(Me.FAX_PL)
        Me.Controls.Add(Me.Panel9)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Panel10)
        Me.Controls.Add(Me.Mode)
        Me.Controls.Add(Me.Panel11)
        Me.Controls.Add(Me.Panel2)
        Me.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Margin = New System.Windows.Forms.Padding(4)
        Me.Name = "PaidYosiMeisaiForm"
        Me.Tag = ""
        Me.Text = "振込用紙作成⇒振込用紙明細一覧"
        Me.Panel11.ResumeLayout(False)
        CType(Me.Code, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PAIDYOSIHEADBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PaiderNewDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel9.ResumeLayout(False)
        CType(Me.TbCode, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PaiderToriDS, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel3.ResumeLayout(False)
        CType(Me.TbKozaName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbKozaNo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbyName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbsName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbkName, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel10.ResumeLayout(False)
        CType(Me.YosiName, System.ComponentModel.ISupportInitialize).EndInit()
        Me.FAX_PL.ResumeLayout(False)
        CType(Me.Mh_YokKan, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Mh_TatKan, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Mei_Sosu, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Mei_Gyo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Mei_Ret, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        CType(Me.YosiSize, System.ComponentModel.ISupportInitialize).EndInit()
        Me.FD_PL.ResumeLayout(False)
        CType(Me.YosiLeioutFile, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel4.ResumeLayout(False)
        CType(Me.ToName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BtName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SbName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FpSpread1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ContextMenuStrip1.ResumeLayout(False)
        CType(Me.FpSpread1_Sheet1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FpSpread1_Sheet2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PAIDYOSIMEISAIBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel6.ResumeLayout(False)
        CType(Me.PaiderToriDSBindingSource1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel2.ResumeLayout(False)
        CType(Me.SndGyoKbn, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SndTaniKbn, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
