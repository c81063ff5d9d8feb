<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class PaidTrkMeisaiForm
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
        Dim NumberCellType1 As FarPoint.Win.Spread.CellType.NumberCellType = New FarPoint.Win.Spread.CellType.NumberCellType()
        Dim NumberCellType2 As FarPoint.Win.Spread.CellType.NumberCellType = New FarPoint.Win.Spread.CellType.NumberCellType()
        Dim NumberCellType3 As FarPoint.Win.Spread.CellType.NumberCellType = New FarPoint.Win.Spread.CellType.NumberCellType()
        Dim NumberCellType4 As FarPoint.Win.Spread.CellType.NumberCellType = New FarPoint.Win.Spread.CellType.NumberCellType()
        Dim NumberCellType5 As FarPoint.Win.Spread.CellType.NumberCellType = New FarPoint.Win.Spread.CellType.NumberCellType()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(PaidTrkMeisaiForm))
        Me.Label3 = New System.Windows.Forms.Label()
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
        Me.Panel9 = New System.Windows.Forms.Panel()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.TbCode = New GrapeCity.Win.Editors.GcComboBox(Me.components)
        Me.PaiderToriDSBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.PaiderToriDS = New BankPaider.PaiderToriDS()
        Me.ListColumn1 = New GrapeCity.Win.Editors.ListColumn()
        Me.ListColumn3 = New GrapeCity.Win.Editors.ListColumn()
        Me.DropDownButton1 = New GrapeCity.Win.Editors.DropDownButton()
        Me.PAIDTRKHEADBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.PaiderNewDataSet = New BankPaider.PaiderNewDataSet()
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.BtName = New GrapeCity.Win.Editors.GcComboBox(Me.components)
        Me.SbName = New GrapeCity.Win.Editors.GcComboBox(Me.components)
        Me.DropDownButton11 = New GrapeCity.Win.Editors.DropDownButton()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.Panel10 = New System.Windows.Forms.Panel()
        Me.YosiName = New GrapeCity.Win.Editors.GcTextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.ButtonHead = New System.Windows.Forms.Button()
        Me.PAIDTRKMEISAIBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.PAIDTRKMEISAITableAdapter = New BankPaider.PaiderNewDataSetTableAdapters.PAIDTRKMEISAITableAdapter()
        Me.FpSpread1 = New FarPoint.Win.Spread.FpSpread()
        Me.ContextMenuStrip1 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.SpreadRowInsert = New System.Windows.Forms.ToolStripMenuItem()
        Me.SpreadRowDelete = New System.Windows.Forms.ToolStripMenuItem()
        Me.FpSpread1_Sheet1 = New FarPoint.Win.Spread.SheetView()
        Me.FpSpread1_Sheet2 = New FarPoint.Win.Spread.SheetView()
        Me.Panel5 = New System.Windows.Forms.Panel()
        Me.ButtonMenu = New System.Windows.Forms.Button()
        Me.ButtonKosin = New System.Windows.Forms.Button()
        Me.Mode = New System.Windows.Forms.Label()
        Me.PAIDTRKHEADTableAdapter = New BankPaider.PaiderNewDataSetTableAdapters.PAIDTRKHEADTableAdapter()
        Me.ButtonRyuyo = New System.Windows.Forms.Button()
        Me.PAIDTORITableAdapter = New BankPaider.PaiderNewDataSetTableAdapters.PAIDTORITableAdapter()
        Me.LblMes = New System.Windows.Forms.Label()
        Me.Panel3.SuspendLayout()
        CType(Me.TbKozaName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbKozaNo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbyName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbsName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbkName, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel9.SuspendLayout()
        CType(Me.TbCode, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PaiderToriDSBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PaiderToriDS, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PAIDTRKHEADBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PaiderNewDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel4.SuspendLayout()
        CType(Me.BtName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SbName, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel10.SuspendLayout()
        CType(Me.YosiName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PAIDTRKMEISAIBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FpSpread1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ContextMenuStrip1.SuspendLayout()
        CType(Me.FpSpread1_Sheet1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FpSpread1_Sheet2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel5.SuspendLayout()
        Me.SuspendLayout()
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label3.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 18.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label3.ForeColor = System.Drawing.SystemColors.Highlight
        Me.Label3.Location = New System.Drawing.Point(337, 26)
        Me.Label3.Margin = New System.Windows.Forms.Padding(6, 0, 6, 0)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(255, 45)
        Me.Label3.TabIndex = 41
        Me.Label3.Text = "登録振込作成"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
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
        Me.Panel3.Location = New System.Drawing.Point(122, 112)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(310, 80)
        Me.Panel3.TabIndex = 118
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
        'Panel9
        '
        Me.Panel9.BackColor = System.Drawing.Color.FromArgb(CType(CType(239, Byte), Integer), CType(CType(254, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.Panel9.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel9.Controls.Add(Me.Label2)
        Me.Panel9.Controls.Add(Me.TbCode)
        Me.Panel9.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Panel9.Location = New System.Drawing.Point(122, 80)
        Me.Panel9.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel9.Name = "Panel9"
        Me.Panel9.Size = New System.Drawing.Size(183, 28)
        Me.Panel9.TabIndex = 117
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
        Me.Label2.Text = "取引口座名"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TbCode
        '
        Me.TbCode.AutoGenerateColumns = False
        Me.TbCode.ContentAlignment = System.Drawing.ContentAlignment.TopRight
        Me.TbCode.DataMember = "PAIDTORI"
        Me.TbCode.DataSource = Me.PaiderToriDSBindingSource
        Me.TbCode.DropDown.Size = New System.Drawing.Size(140, 120)
        Me.TbCode.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TbCode.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.TbCode.ListColumns.AddRange(New GrapeCity.Win.Editors.ListColumn() {Me.ListColumn1, Me.ListColumn3})
        Me.TbCode.Location = New System.Drawing.Point(99, 2)
        Me.TbCode.MaxLength = 2
        Me.TbCode.Name = "TbCode"
        Me.TbCode.SideButtons.AddRange(New GrapeCity.Win.Editors.SideButtonBase() {Me.DropDownButton1})
        Me.TbCode.Size = New System.Drawing.Size(60, 22)
        Me.TbCode.TabIndex = 0
        '
        'PaiderToriDSBindingSource
        '
        Me.PaiderToriDSBindingSource.DataSource = Me.PaiderToriDS
        Me.PaiderToriDSBindingSource.Position = 0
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
        'PAIDTRKHEADBindingSource
        '
        Me.PAIDTRKHEADBindingSource.DataMember = "PAIDTRKHEAD"
        Me.PAIDTRKHEADBindingSource.DataSource = Me.PaiderNewDataSet
        '
        'PaiderNewDataSet
        '
        Me.PaiderNewDataSet.DataSetName = "PaiderNewDataSet"
        Me.PaiderNewDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'Panel4
        '
        Me.Panel4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel4.Controls.Add(Me.Label14)
        Me.Panel4.Controls.Add(Me.BtName)
        Me.Panel4.Controls.Add(Me.SbName)
        Me.Panel4.Controls.Add(Me.Label29)
        Me.Panel4.Location = New System.Drawing.Point(465, 106)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(139, 54)
        Me.Panel4.TabIndex = 122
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
        'BtName
        '
        Me.BtName.DataBindings.Add(New System.Windows.Forms.Binding("Tag", Me.PAIDTRKHEADBindingSource, "BtCode", True))
        Me.BtName.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PAIDTRKHEADBindingSource, "BtName", True))
        Me.BtName.ListHeaderPane.Height = 22
        Me.BtName.ListHeaderPane.Visible = False
        Me.BtName.Location = New System.Drawing.Point(64, 26)
        Me.BtName.Name = "BtName"
        Me.BtName.ReadOnly = True
        Me.BtName.ShowOverflowTip = True
        Me.BtName.Size = New System.Drawing.Size(60, 22)
        Me.BtName.TabIndex = 31
        '
        'SbName
        '
        Me.SbName.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PAIDTRKHEADBindingSource, "SbName", True))
        Me.SbName.DataBindings.Add(New System.Windows.Forms.Binding("Tag", Me.PAIDTRKHEADBindingSource, "SbCode", True))
        Me.SbName.ListHeaderPane.Height = 22
        Me.SbName.ListHeaderPane.Visible = False
        Me.SbName.Location = New System.Drawing.Point(4, 26)
        Me.SbName.Name = "SbName"
        Me.SbName.ShowOverflowTip = True
        Me.SbName.SideButtons.AddRange(New GrapeCity.Win.Editors.SideButtonBase() {Me.DropDownButton11})
        Me.SbName.Size = New System.Drawing.Size(60, 22)
        Me.SbName.TabIndex = 29
        '
        'DropDownButton11
        '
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
        Me.Label29.Text = "区分"
        Me.Label29.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel10
        '
        Me.Panel10.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel10.Controls.Add(Me.YosiName)
        Me.Panel10.Controls.Add(Me.Label5)
        Me.Panel10.Location = New System.Drawing.Point(465, 164)
        Me.Panel10.Name = "Panel10"
        Me.Panel10.Size = New System.Drawing.Size(429, 28)
        Me.Panel10.TabIndex = 123
        '
        'YosiName
        '
        Me.YosiName.ContentAlignment = System.Drawing.ContentAlignment.BottomLeft
        Me.YosiName.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PAIDTRKHEADBindingSource, "YosiName", True))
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
        Me.Label5.Text = "登録名"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ButtonHead
        '
        Me.ButtonHead.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ButtonHead.Location = New System.Drawing.Point(757, 116)
        Me.ButtonHead.Name = "ButtonHead"
        Me.ButtonHead.Size = New System.Drawing.Size(96, 32)
        Me.ButtonHead.TabIndex = 126
        Me.ButtonHead.Text = "登録更新"
        '
        'PAIDTRKMEISAIBindingSource
        '
        Me.PAIDTRKMEISAIBindingSource.DataMember = "PAIDTRKMEISAI"
        Me.PAIDTRKMEISAIBindingSource.DataSource = Me.PaiderNewDataSet
        '
        'PAIDTRKMEISAITableAdapter
        '
        Me.PAIDTRKMEISAITableAdapter.ClearBeforeFill = True
        '
        'FpSpread1
        '
        Me.FpSpread1.About = "3.0.2006.2005"
        Me.FpSpread1.AccessibleDescription = "FpSpread1, Sheet1, Row 0, Column 0, "
        Me.FpSpread1.BackColor = System.Drawing.Color.FromArgb(CType(CType(239, Byte), Integer), CType(CType(254, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.FpSpread1.ButtonDrawMode = FarPoint.Win.Spread.ButtonDrawModes.CurrentCell
        Me.FpSpread1.ContextMenuStrip = Me.ContextMenuStrip1
        Me.FpSpread1.HorizontalScrollBarPolicy = FarPoint.Win.Spread.ScrollBarPolicy.Never
        Me.FpSpread1.Location = New System.Drawing.Point(178, 211)
        Me.FpSpread1.Name = "FpSpread1"
        Me.FpSpread1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.FpSpread1.Sheets.AddRange(New FarPoint.Win.Spread.SheetView() {Me.FpSpread1_Sheet1, Me.FpSpread1_Sheet2})
        Me.FpSpread1.Size = New System.Drawing.Size(661, 334)
        Me.FpSpread1.TabIndex = 127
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
        '列数
        Me.FpSpread1_Sheet1.ColumnCount = 8
        '行数
        Me.FpSpread1_Sheet1.RowCount = 1
        '列ヘッダー
        Me.FpSpread1_Sheet1.ColumnHeader.Cells.Get(0, 0).Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.FpSpread1_Sheet1.ColumnHeader.Cells.Get(0, 0).Value = "登録コード"
        Me.FpSpread1_Sheet1.ColumnHeader.Cells.Get(0, 1).Value = "振込先名称"
        Me.FpSpread1_Sheet1.ColumnHeader.Cells.Get(0, 2).Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.FpSpread1_Sheet1.ColumnHeader.Cells.Get(0, 2).Value = "金融機関名"
        Me.FpSpread1_Sheet1.ColumnHeader.Cells.Get(0, 3).Value = "店舗名"
        Me.FpSpread1_Sheet1.ColumnHeader.Cells.Get(0, 4).Value = "預金"
        Me.FpSpread1_Sheet1.ColumnHeader.Cells.Get(0, 5).Value = "口座番号"
        Me.FpSpread1_Sheet1.ColumnHeader.Cells.Get(0, 6).Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.FpSpread1_Sheet1.ColumnHeader.Cells.Get(0, 6).Value = "社内コード"
        Me.FpSpread1_Sheet1.ColumnHeader.Cells.Get(0, 7).Value = "RNO"
        Me.FpSpread1_Sheet1.ColumnHeader.Rows.Get(0).Height = 30.0!
        '列
        Me.FpSpread1_Sheet1.Columns.Get(1).Label = "振込先名称"
        Me.FpSpread1_Sheet1.Columns.Get(1).Width = 200.0!
        Me.FpSpread1_Sheet1.Columns.Get(2).Label = "金融機関名"
        Me.FpSpread1_Sheet1.Columns.Get(2).Locked = True
        Me.FpSpread1_Sheet1.Columns.Get(2).Width = 80.0!
        Me.FpSpread1_Sheet1.Columns.Get(3).Label = "店舗名"
        Me.FpSpread1_Sheet1.Columns.Get(3).Locked = True
        Me.FpSpread1_Sheet1.Columns.Get(3).Width = 80.0!
        Me.FpSpread1_Sheet1.Columns.Get(4).Label = "預金"
        Me.FpSpread1_Sheet1.Columns.Get(4).Locked = True
        Me.FpSpread1_Sheet1.Columns.Get(4).Width = 40.0!
        Me.FpSpread1_Sheet1.Columns.Get(5).Label = "口座番号"
        Me.FpSpread1_Sheet1.Columns.Get(5).Locked = True
        Me.FpSpread1_Sheet1.Columns.Get(5).Width = 80.0!
        Me.FpSpread1_Sheet1.Columns.Get(6).Label = "社内コード"
        Me.FpSpread1_Sheet1.Columns.Get(6).Locked = True
        Me.FpSpread1_Sheet1.Columns.Get(7).Label = "RNO"
        Me.FpSpread1_Sheet1.Columns.Get(7).Visible = False
        Me.FpSpread1_Sheet1.LockBackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.FpSpread1_Sheet1.PrintInfo.ZoomFactor = 1.0!
        Me.FpSpread1_Sheet1.RowHeader.Columns.Default.Resizable = True
        Me.FpSpread1_Sheet1.ReferenceStyle = FarPoint.Win.Spread.Model.ReferenceStyle.A1
        '
        'FpSpread1_Sheet2
        '
        Me.FpSpread1_Sheet2.Reset()
        Me.FpSpread1_Sheet2.SheetName = "Sheet2"
        Me.FpSpread1_Sheet2.ReferenceStyle = FarPoint.Win.Spread.Model.ReferenceStyle.R1C1
        '列数
        Me.FpSpread1_Sheet2.ColumnCount = 5
        Me.FpSpread1_Sheet2.Columns.Get(0).CellType = NumberCellType1
        Me.FpSpread1_Sheet2.Columns.Get(0).DataField = "Code"
        Me.FpSpread1_Sheet2.Columns.Get(1).CellType = NumberCellType2
        Me.FpSpread1_Sheet2.Columns.Get(1).DataField = "Gyo"
        Me.FpSpread1_Sheet2.Columns.Get(2).CellType = NumberCellType3
        Me.FpSpread1_Sheet2.Columns.Get(2).DataField = "G_Code"
        Me.FpSpread1_Sheet2.Columns.Get(3).CellType = NumberCellType4
        Me.FpSpread1_Sheet2.Columns.Get(3).DataField = "F_Kubun"
        Me.FpSpread1_Sheet2.Columns.Get(4).CellType = NumberCellType5
        Me.FpSpread1_Sheet2.Columns.Get(4).DataField = "F_Code"
        Me.FpSpread1_Sheet2.DataSource = Me.PAIDTRKMEISAIBindingSource
        Me.FpSpread1_Sheet2.PrintInfo.ZoomFactor = 1.0!
        Me.FpSpread1_Sheet2.RowHeader.Columns.Default.Resizable = True
        Me.FpSpread1_Sheet2.ReferenceStyle = FarPoint.Win.Spread.Model.ReferenceStyle.A1
        Me.FpSpread1.SetActiveViewport(1, 1, 0)
        '
        'Panel5
        '
        Me.Panel5.AutoSize = True
        Me.Panel5.Controls.Add(Me.ButtonMenu)
        Me.Panel5.Controls.Add(Me.ButtonKosin)
        Me.Panel5.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Panel5.Location = New System.Drawing.Point(388, 628)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(240, 48)
        Me.Panel5.TabIndex = 128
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
        'ButtonKosin
        '
        Me.ButtonKosin.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ButtonKosin.Location = New System.Drawing.Point(8, 8)
        Me.ButtonKosin.Name = "ButtonKosin"
        Me.ButtonKosin.Size = New System.Drawing.Size(96, 32)
        Me.ButtonKosin.TabIndex = 15
        Me.ButtonKosin.Text = "更新"
        '
        'Mode
        '
        Me.Mode.BackColor = System.Drawing.Color.White
        Me.Mode.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Mode.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Mode.Location = New System.Drawing.Point(589, 26)
        Me.Mode.Name = "Mode"
        Me.Mode.Size = New System.Drawing.Size(91, 45)
        Me.Mode.TabIndex = 129
        Me.Mode.Text = "更　新"
        Me.Mode.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'PAIDTRKHEADTableAdapter
        '
        Me.PAIDTRKHEADTableAdapter.ClearBeforeFill = True
        '
        'ButtonRyuyo
        '
        Me.ButtonRyuyo.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ButtonRyuyo.Location = New System.Drawing.Point(323, 80)
        Me.ButtonRyuyo.Name = "ButtonRyuyo"
        Me.ButtonRyuyo.Size = New System.Drawing.Size(88, 22)
        Me.ButtonRyuyo.TabIndex = 130
        Me.ButtonRyuyo.Text = "支払先読込"
        '
        'PAIDTORITableAdapter
        '
        Me.PAIDTORITableAdapter.ClearBeforeFill = True
        '
        'LblMes
        '
        Me.LblMes.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.LblMes.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LblMes.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.LblMes.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LblMes.ForeColor = System.Drawing.SystemColors.WindowText
        Me.LblMes.Location = New System.Drawing.Point(178, 582)
        Me.LblMes.Name = "LblMes"
        Me.LblMes.Size = New System.Drawing.Size(660, 20)
        Me.LblMes.TabIndex = 131
        Me.LblMes.Text = "支払済"
        '
        'PaidTrkMeisaiForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(239, Byte), Integer), CType(CType(254, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(1016, 734)
        Me.Controls.Add(Me.LblMes)
        Me.Controls.Add(Me.ButtonRyuyo)
        Me.Controls.Add(Me.Mode)
        Me.Controls.Add(Me.Panel5)
        Me.Controls.Add(Me.FpSpread1)
        Me.Controls.Add(Me.ButtonHead)
        Me.Controls.Add(Me.Panel10)
        Me.Controls.Add(Me.Panel4)
        Me.Controls.Add(Me.Panel9)
        Me.Controls.Add(Me.Panel3)
        Me.Controls.Add(Me.Label3)
        Me.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Margin = New System.Windows.Forms.Padding(4)
        Me.Name = "PaidTrkMeisaiForm"
        Me.Text = "登録振込作成⇒登録振込作成一覧"
        Me.Panel3.ResumeLayout(False)
        CType(Me.TbKozaName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbKozaNo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbyName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbsName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbkName, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel9.ResumeLayout(False)
        CType(Me.TbCode, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PaiderToriDSBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PaiderToriDS, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PAIDTRKHEADBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PaiderNewDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel4.ResumeLayout(False)
        CType(Me.BtName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SbName, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel10.ResumeLayout(False)
        CType(Me.YosiName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PAIDTRKMEISAIBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FpSpread1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ContextMenuStrip1.ResumeLayout(False)
        CType(Me.FpSpread1_Sheet1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FpSpread1_Sheet2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel5.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents TbKozaName As GrapeCity.Win.Editors.GcTextBox
    Friend WithEvents TbKozaNo As GrapeCity.Win.Editors.GcTextBox
    Friend WithEvents TbyName As GrapeCity.Win.Editors.GcTextBox
    Friend WithEvents TbsName As GrapeCity.Win.Editors.GcTextBox
    Friend WithEvents TbkName As GrapeCity.Win.Editors.GcTextBox
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Panel9 As System.Windows.Forms.Panel
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents TbCode As GrapeCity.Win.Editors.GcComboBox
    Friend WithEvents DropDownButton1 As GrapeCity.Win.Editors.DropDownButton
    Friend WithEvents Panel4 As System.Windows.Forms.Panel
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents BtName As GrapeCity.Win.Editors.GcComboBox
    Friend WithEvents SbName As GrapeCity.Win.Editors.GcComboBox
    Friend WithEvents DropDownButton11 As GrapeCity.Win.Editors.DropDownButton
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents Panel10 As System.Windows.Forms.Panel
    Friend WithEvents YosiName As GrapeCity.Win.Editors.GcTextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents ButtonHead As System.Windows.Forms.Button
    Friend WithEvents PaiderNewDataSet As PaiderNewDataSet
    Friend WithEvents PAIDTRKMEISAIBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents PAIDTRKMEISAITableAdapter As PaiderNewDataSetTableAdapters.PAIDTRKMEISAITableAdapter
    Friend WithEvents FpSpread1 As FarPoint.Win.Spread.FpSpread
    Friend WithEvents FpSpread1_Sheet1 As FarPoint.Win.Spread.SheetView
    Friend WithEvents FpSpread1_Sheet2 As FarPoint.Win.Spread.SheetView
    Friend WithEvents Panel5 As System.Windows.Forms.Panel
    Friend WithEvents ButtonMenu As System.Windows.Forms.Button
    Friend WithEvents ButtonKosin As System.Windows.Forms.Button
    Friend WithEvents Mode As System.Windows.Forms.Label
    Friend WithEvents PAIDTRKHEADBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents PAIDTRKHEADTableAdapter As PaiderNewDataSetTableAdapters.PAIDTRKHEADTableAdapter
    Friend WithEvents PaiderToriDSBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents PaiderToriDS As PaiderToriDS
    Friend WithEvents ButtonRyuyo As System.Windows.Forms.Button
    Friend WithEvents PAIDTORITableAdapter As PaiderNewDataSetTableAdapters.PAIDTORITableAdapter
    Friend WithEvents ListColumn1 As GrapeCity.Win.Editors.ListColumn
    Friend WithEvents ListColumn3 As GrapeCity.Win.Editors.ListColumn
    Friend WithEvents LblMes As System.Windows.Forms.Label
    Friend WithEvents ContextMenuStrip1 As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents SpreadRowInsert As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SpreadRowDelete As System.Windows.Forms.ToolStripMenuItem
End Class
