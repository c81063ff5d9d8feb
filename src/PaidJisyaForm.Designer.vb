<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class PaidJisyaForm
    Inherits System.Windows.Forms.Form

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Windows フォーム デザイナで必要です。
    Private components As System.ComponentModel.IContainer

    'メモ: 以下のプロシージャは Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。  
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim ListItem3 As GrapeCity.Win.Editors.ListItem = New GrapeCity.Win.Editors.ListItem
        Dim SubItem1 As GrapeCity.Win.Editors.SubItem = New GrapeCity.Win.Editors.SubItem
        Dim SubItem2 As GrapeCity.Win.Editors.SubItem = New GrapeCity.Win.Editors.SubItem
        Dim ListItem4 As GrapeCity.Win.Editors.ListItem = New GrapeCity.Win.Editors.ListItem
        Dim SubItem3 As GrapeCity.Win.Editors.SubItem = New GrapeCity.Win.Editors.SubItem
        Dim SubItem4 As GrapeCity.Win.Editors.SubItem = New GrapeCity.Win.Editors.SubItem
        Dim ListItem1 As GrapeCity.Win.Editors.ListItem = New GrapeCity.Win.Editors.ListItem
        Dim SubItem5 As GrapeCity.Win.Editors.SubItem = New GrapeCity.Win.Editors.SubItem
        Dim SubItem6 As GrapeCity.Win.Editors.SubItem = New GrapeCity.Win.Editors.SubItem
        Dim ListItem2 As GrapeCity.Win.Editors.ListItem = New GrapeCity.Win.Editors.ListItem
        Dim SubItem7 As GrapeCity.Win.Editors.SubItem = New GrapeCity.Win.Editors.SubItem
        Dim SubItem8 As GrapeCity.Win.Editors.SubItem = New GrapeCity.Win.Editors.SubItem
        Dim ListItem5 As GrapeCity.Win.Editors.ListItem = New GrapeCity.Win.Editors.ListItem
        Dim SubItem9 As GrapeCity.Win.Editors.SubItem = New GrapeCity.Win.Editors.SubItem
        Dim SubItem10 As GrapeCity.Win.Editors.SubItem = New GrapeCity.Win.Editors.SubItem
        Dim ListItem6 As GrapeCity.Win.Editors.ListItem = New GrapeCity.Win.Editors.ListItem
        Dim SubItem11 As GrapeCity.Win.Editors.SubItem = New GrapeCity.Win.Editors.SubItem
        Dim SubItem12 As GrapeCity.Win.Editors.SubItem = New GrapeCity.Win.Editors.SubItem
        Dim ListItem7 As GrapeCity.Win.Editors.ListItem = New GrapeCity.Win.Editors.ListItem
        Dim SubItem13 As GrapeCity.Win.Editors.SubItem = New GrapeCity.Win.Editors.SubItem
        Dim SubItem14 As GrapeCity.Win.Editors.SubItem = New GrapeCity.Win.Editors.SubItem
        Dim ListItem8 As GrapeCity.Win.Editors.ListItem = New GrapeCity.Win.Editors.ListItem
        Dim SubItem15 As GrapeCity.Win.Editors.SubItem = New GrapeCity.Win.Editors.SubItem
        Dim SubItem16 As GrapeCity.Win.Editors.SubItem = New GrapeCity.Win.Editors.SubItem
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(PaidJisyaForm))
        Dim NumberCellType1 As FarPoint.Win.Spread.CellType.NumberCellType = New FarPoint.Win.Spread.CellType.NumberCellType
        Dim TextCellType1 As FarPoint.Win.Spread.CellType.TextCellType = New FarPoint.Win.Spread.CellType.TextCellType
        Dim TextCellType2 As FarPoint.Win.Spread.CellType.TextCellType = New FarPoint.Win.Spread.CellType.TextCellType
        Me.Label1 = New System.Windows.Forms.Label
        Me.Mode = New System.Windows.Forms.Label
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.Fax = New GrapeCity.Win.Editors.GcTextBox
        Me.PAIDJISYABindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.PaiderNewDataSet = New BankPaider.PaiderNewDataSet
        Me.Tel = New GrapeCity.Win.Editors.GcTextBox
        Me.Label66 = New System.Windows.Forms.Label
        Me.Label65 = New System.Windows.Forms.Label
        Me.Jyusyo = New GrapeCity.Win.Editors.GcTextBox
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.Ubin = New GrapeCity.Win.Editors.GcTextBox
        Me.TName = New GrapeCity.Win.Editors.GcTextBox
        Me.TKana = New GrapeCity.Win.Editors.GcTextBox
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label67 = New System.Windows.Forms.Label
        Me.Panel2 = New System.Windows.Forms.Panel
        Me.K3_Code = New GrapeCity.Win.Editors.GcComboBox(Me.components)
        Me.DropDownButton10 = New GrapeCity.Win.Editors.DropDownButton
        Me.K2_Code = New GrapeCity.Win.Editors.GcComboBox(Me.components)
        Me.DropDownButton9 = New GrapeCity.Win.Editors.DropDownButton
        Me.K1_Code = New GrapeCity.Win.Editors.GcComboBox(Me.components)
        Me.DropDownButton8 = New GrapeCity.Win.Editors.DropDownButton
        Me.Hik_Code = New GrapeCity.Win.Editors.GcComboBox(Me.components)
        Me.DropDownButton5 = New GrapeCity.Win.Editors.DropDownButton
        Me.K3_Kin = New GrapeCity.Win.Editors.GcNumber(Me.components)
        Me.K2_Kin = New GrapeCity.Win.Editors.GcNumber(Me.components)
        Me.K1_Kin = New GrapeCity.Win.Editors.GcNumber(Me.components)
        Me.Hik_Kin = New GrapeCity.Win.Editors.GcNumber(Me.components)
        Me.Label35 = New System.Windows.Forms.Label
        Me.Label34 = New System.Windows.Forms.Label
        Me.Label33 = New System.Windows.Forms.Label
        Me.Label32 = New System.Windows.Forms.Label
        Me.Label31 = New System.Windows.Forms.Label
        Me.Label30 = New System.Windows.Forms.Label
        Me.Label29 = New System.Windows.Forms.Label
        Me.Label28 = New System.Windows.Forms.Label
        Me.Panel6 = New System.Windows.Forms.Panel
        Me.K2_DokoTaten = New GrapeCity.Win.Editors.GcNumber(Me.components)
        Me.K2_DokoDoten = New GrapeCity.Win.Editors.GcNumber(Me.components)
        Me.K1_DokoTaten = New GrapeCity.Win.Editors.GcNumber(Me.components)
        Me.K1_DokoDoten = New GrapeCity.Win.Editors.GcNumber(Me.components)
        Me.K3_DokoTaten = New GrapeCity.Win.Editors.GcNumber(Me.components)
        Me.K3_DokoDoten = New GrapeCity.Win.Editors.GcNumber(Me.components)
        Me.Label49 = New System.Windows.Forms.Label
        Me.Label50 = New System.Windows.Forms.Label
        Me.K3_LBL = New System.Windows.Forms.Label
        Me.K3_Tako = New GrapeCity.Win.Editors.GcNumber(Me.components)
        Me.K2_Tako = New GrapeCity.Win.Editors.GcNumber(Me.components)
        Me.K1_Tako = New GrapeCity.Win.Editors.GcNumber(Me.components)
        Me.Label46 = New System.Windows.Forms.Label
        Me.Label48 = New System.Windows.Forms.Label
        Me.Label45 = New System.Windows.Forms.Label
        Me.Label44 = New System.Windows.Forms.Label
        Me.Label37 = New System.Windows.Forms.Label
        Me.Label38 = New System.Windows.Forms.Label
        Me.Label39 = New System.Windows.Forms.Label
        Me.K2_LBL = New System.Windows.Forms.Label
        Me.K1_LBL = New System.Windows.Forms.Label
        Me.Label42 = New System.Windows.Forms.Label
        Me.Label43 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.Panel5 = New System.Windows.Forms.Panel
        Me.ButtonMenu = New System.Windows.Forms.Button
        Me.ButtonKosin = New System.Windows.Forms.Button
        Me.ButtonDelete = New System.Windows.Forms.Button
        Me.GcIme1 = New GrapeCity.Win.Editors.GcIme
        Me.FpSpread1 = New FarPoint.Win.Spread.FpSpread
        Me.ContextMenuStrip1 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.SpreadRowDelete = New System.Windows.Forms.ToolStripMenuItem
        Me.FpSpread1_Sheet1 = New FarPoint.Win.Spread.SheetView
        Me.FpSpread1_Sheet2 = New FarPoint.Win.Spread.SheetView
        Me.PAIDPASSWORDBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.PAIDJISYATableAdapter = New BankPaider.PaiderNewDataSetTableAdapters.PAIDJISYATableAdapter
        Me.PAIDPASSWORDTableAdapter = New BankPaider.PaiderNewDataSetTableAdapters.PAIDPASSWORDTableAdapter
        Me.Label8 = New System.Windows.Forms.Label
        Me.Panel1.SuspendLayout()
        CType(Me.Fax, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PAIDJISYABindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PaiderNewDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Tel, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Jyusyo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ubin, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TKana, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel2.SuspendLayout()
        CType(Me.K3_Code, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.K2_Code, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.K1_Code, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Hik_Code, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.K3_Kin, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.K2_Kin, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.K1_Kin, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Hik_Kin, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel6.SuspendLayout()
        CType(Me.K2_DokoTaten, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.K2_DokoDoten, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.K1_DokoTaten, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.K1_DokoDoten, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.K3_DokoTaten, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.K3_DokoDoten, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.K3_Tako, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.K2_Tako, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.K1_Tako, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel5.SuspendLayout()
        CType(Me.FpSpread1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ContextMenuStrip1.SuspendLayout()
        CType(Me.FpSpread1_Sheet1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FpSpread1_Sheet2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PAIDPASSWORDBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label1.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 18.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label1.ForeColor = System.Drawing.SystemColors.Highlight
        Me.Label1.Location = New System.Drawing.Point(288, 20)
        Me.Label1.Margin = New System.Windows.Forms.Padding(6, 0, 6, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(288, 45)
        Me.Label1.TabIndex = 40
        Me.Label1.Text = "自社マスター"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Mode
        '
        Me.Mode.BackColor = System.Drawing.Color.White
        Me.Mode.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Mode.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Mode.Location = New System.Drawing.Point(574, 20)
        Me.Mode.Name = "Mode"
        Me.Mode.Size = New System.Drawing.Size(91, 45)
        Me.Mode.TabIndex = 41
        Me.Mode.Text = "更　新"
        Me.Mode.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel1
        '
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel1.Controls.Add(Me.Fax)
        Me.Panel1.Controls.Add(Me.Tel)
        Me.Panel1.Controls.Add(Me.Label66)
        Me.Panel1.Controls.Add(Me.Label65)
        Me.Panel1.Controls.Add(Me.Jyusyo)
        Me.Panel1.Controls.Add(Me.Label6)
        Me.Panel1.Controls.Add(Me.Label5)
        Me.Panel1.Controls.Add(Me.Ubin)
        Me.Panel1.Controls.Add(Me.TName)
        Me.Panel1.Controls.Add(Me.TKana)
        Me.Panel1.Controls.Add(Me.Label4)
        Me.Panel1.Controls.Add(Me.Label3)
        Me.Panel1.Controls.Add(Me.Label2)
        Me.Panel1.Location = New System.Drawing.Point(67, 120)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(435, 168)
        Me.Panel1.TabIndex = 91
        '
        'Fax
        '
        Me.Fax.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PAIDJISYABindingSource, "Fax", True))
        Me.Fax.Location = New System.Drawing.Point(282, 138)
        Me.Fax.MaxLength = 20
        Me.Fax.Name = "Fax"
        Me.Fax.ShowOverflowTip = True
        Me.Fax.Size = New System.Drawing.Size(120, 22)
        Me.Fax.TabIndex = 6
        '
        'PAIDJISYABindingSource
        '
        Me.PAIDJISYABindingSource.DataMember = "PAIDJISYA"
        Me.PAIDJISYABindingSource.DataSource = Me.PaiderNewDataSet
        '
        'PaiderNewDataSet
        '
        Me.PaiderNewDataSet.DataSetName = "PaiderNewDataSet"
        Me.PaiderNewDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'Tel
        '
        Me.Tel.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PAIDJISYABindingSource, "Tel", True))
        Me.Tel.Location = New System.Drawing.Point(82, 138)
        Me.Tel.MaxLength = 20
        Me.Tel.Name = "Tel"
        Me.Tel.ShowOverflowTip = True
        Me.Tel.Size = New System.Drawing.Size(120, 22)
        Me.Tel.TabIndex = 5
        '
        'Label66
        '
        Me.Label66.BackColor = System.Drawing.Color.FromArgb(CType(CType(239, Byte), Integer), CType(CType(254, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.Label66.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label66.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label66.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label66.Location = New System.Drawing.Point(202, 138)
        Me.Label66.Name = "Label66"
        Me.Label66.Size = New System.Drawing.Size(80, 22)
        Me.Label66.TabIndex = 71
        Me.Label66.Text = "ＦＡＸ"
        Me.Label66.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label65
        '
        Me.Label65.BackColor = System.Drawing.Color.FromArgb(CType(CType(239, Byte), Integer), CType(CType(254, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.Label65.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label65.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label65.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label65.Location = New System.Drawing.Point(2, 138)
        Me.Label65.Name = "Label65"
        Me.Label65.Size = New System.Drawing.Size(80, 22)
        Me.Label65.TabIndex = 70
        Me.Label65.Text = "ＴＥＬ"
        Me.Label65.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Jyusyo
        '
        Me.Jyusyo.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PAIDJISYABindingSource, "Jyusyo", True))
        Me.Jyusyo.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.Jyusyo.Location = New System.Drawing.Point(82, 74)
        Me.Jyusyo.MaxLength = 256
        Me.Jyusyo.Multiline = True
        Me.Jyusyo.Name = "Jyusyo"
        Me.Jyusyo.ShowOverflowTip = True
        Me.Jyusyo.Size = New System.Drawing.Size(320, 60)
        Me.Jyusyo.TabIndex = 4
        '
        'Label6
        '
        Me.Label6.BackColor = System.Drawing.Color.FromArgb(CType(CType(239, Byte), Integer), CType(CType(254, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.Label6.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label6.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label6.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label6.Location = New System.Drawing.Point(2, 74)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(80, 60)
        Me.Label6.TabIndex = 60
        Me.Label6.Text = "住所"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.Color.FromArgb(CType(CType(239, Byte), Integer), CType(CType(254, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.Label5.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label5.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label5.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label5.Location = New System.Drawing.Point(2, 50)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(80, 22)
        Me.Label5.TabIndex = 59
        Me.Label5.Text = "郵便番号"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Ubin
        '
        Me.Ubin.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PAIDJISYABindingSource, "Ubin", True))
        Me.Ubin.Location = New System.Drawing.Point(82, 50)
        Me.Ubin.MaxLength = 10
        Me.Ubin.Name = "Ubin"
        Me.Ubin.ShowOverflowTip = True
        Me.Ubin.Size = New System.Drawing.Size(80, 22)
        Me.Ubin.TabIndex = 3
        '
        'TName
        '
        Me.TName.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PAIDJISYABindingSource, "JName", True))
        Me.TName.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.TName.Location = New System.Drawing.Point(82, 26)
        Me.TName.MaxLength = 40
        Me.TName.Name = "TName"
        Me.GcIme1.SetReadingStringOutput(Me.TName, New GrapeCity.Win.Editors.ReadingStringOutput(Me.TKana, GrapeCity.Win.Editors.ReadingStringOutputMode.Katakana))
        Me.TName.ShowOverflowTip = True
        Me.TName.Size = New System.Drawing.Size(320, 22)
        Me.TName.TabIndex = 2
        '
        'TKana
        '
        Me.TKana.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PAIDJISYABindingSource, "JKana", True))
        Me.TKana.ImeMode = System.Windows.Forms.ImeMode.KatakanaHalf
        Me.TKana.Location = New System.Drawing.Point(82, 2)
        Me.TKana.MaxLength = 40
        Me.TKana.Name = "TKana"
        Me.TKana.ShowOverflowTip = True
        Me.TKana.Size = New System.Drawing.Size(320, 22)
        Me.TKana.TabIndex = 1
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.Color.FromArgb(CType(CType(239, Byte), Integer), CType(CType(254, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.Label4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label4.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label4.Location = New System.Drawing.Point(22, 26)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(60, 22)
        Me.Label4.TabIndex = 55
        Me.Label4.Text = "漢字"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.FromArgb(CType(CType(239, Byte), Integer), CType(CType(254, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.Label3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label3.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label3.Location = New System.Drawing.Point(22, 2)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(60, 22)
        Me.Label3.TabIndex = 54
        Me.Label3.Text = "カナ"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.FromArgb(CType(CType(239, Byte), Integer), CType(CType(254, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.Label2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label2.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label2.Location = New System.Drawing.Point(2, 2)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(20, 48)
        Me.Label2.TabIndex = 53
        Me.Label2.Text = "名称"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label67
        '
        Me.Label67.BackColor = System.Drawing.Color.FromArgb(CType(CType(239, Byte), Integer), CType(CType(254, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.Label67.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label67.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label67.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label67.Location = New System.Drawing.Point(67, 97)
        Me.Label67.Name = "Label67"
        Me.Label67.Size = New System.Drawing.Size(180, 22)
        Me.Label67.TabIndex = 96
        Me.Label67.Text = "★自社名情報の設定"
        '
        'Panel2
        '
        Me.Panel2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel2.Controls.Add(Me.K3_Code)
        Me.Panel2.Controls.Add(Me.K2_Code)
        Me.Panel2.Controls.Add(Me.K1_Code)
        Me.Panel2.Controls.Add(Me.Hik_Code)
        Me.Panel2.Controls.Add(Me.K3_Kin)
        Me.Panel2.Controls.Add(Me.K2_Kin)
        Me.Panel2.Controls.Add(Me.K1_Kin)
        Me.Panel2.Controls.Add(Me.Hik_Kin)
        Me.Panel2.Controls.Add(Me.Label35)
        Me.Panel2.Controls.Add(Me.Label34)
        Me.Panel2.Controls.Add(Me.Label33)
        Me.Panel2.Controls.Add(Me.Label32)
        Me.Panel2.Controls.Add(Me.Label31)
        Me.Panel2.Controls.Add(Me.Label30)
        Me.Panel2.Controls.Add(Me.Label29)
        Me.Panel2.Controls.Add(Me.Label28)
        Me.Panel2.Location = New System.Drawing.Point(527, 120)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(349, 162)
        Me.Panel2.TabIndex = 97
        '
        'K3_Code
        '
        Me.K3_Code.DataBindings.Add(New System.Windows.Forms.Binding("Tag", Me.PAIDJISYABindingSource, "K3_Code", True))
        SubItem1.Value = "未満"
        SubItem2.Value = "1"
        ListItem3.SubItems.AddRange(New GrapeCity.Win.Editors.SubItem() {SubItem1, SubItem2})
        SubItem3.Value = "以上"
        SubItem4.Value = "2"
        ListItem4.SubItems.AddRange(New GrapeCity.Win.Editors.SubItem() {SubItem3, SubItem4})
        Me.K3_Code.Items.AddRange(New GrapeCity.Win.Editors.ListItem() {ListItem3, ListItem4})
        Me.K3_Code.ListHeaderPane.Height = 22
        Me.K3_Code.ListHeaderPane.Visible = False
        Me.K3_Code.Location = New System.Drawing.Point(150, 114)
        Me.K3_Code.Name = "K3_Code"
        Me.K3_Code.SideButtons.AddRange(New GrapeCity.Win.Editors.SideButtonBase() {Me.DropDownButton10})
        Me.K3_Code.Size = New System.Drawing.Size(60, 22)
        Me.K3_Code.TabIndex = 35
        '
        'K2_Code
        '
        Me.K2_Code.DataBindings.Add(New System.Windows.Forms.Binding("Tag", Me.PAIDJISYABindingSource, "K2_Code", True))
        SubItem5.Value = "未満"
        SubItem6.Value = "1"
        ListItem1.SubItems.AddRange(New GrapeCity.Win.Editors.SubItem() {SubItem5, SubItem6})
        SubItem7.Value = "以上"
        SubItem8.Value = "2"
        ListItem2.SubItems.AddRange(New GrapeCity.Win.Editors.SubItem() {SubItem7, SubItem8})
        Me.K2_Code.Items.AddRange(New GrapeCity.Win.Editors.ListItem() {ListItem1, ListItem2})
        Me.K2_Code.ListHeaderPane.Height = 22
        Me.K2_Code.ListHeaderPane.Visible = False
        Me.K2_Code.Location = New System.Drawing.Point(150, 94)
        Me.K2_Code.Name = "K2_Code"
        Me.K2_Code.SideButtons.AddRange(New GrapeCity.Win.Editors.SideButtonBase() {Me.DropDownButton9})
        Me.K2_Code.Size = New System.Drawing.Size(60, 22)
        Me.K2_Code.TabIndex = 33
        '
        'K1_Code
        '
        Me.K1_Code.DataBindings.Add(New System.Windows.Forms.Binding("Tag", Me.PAIDJISYABindingSource, "K1_Code", True))
        SubItem9.Value = "未満"
        SubItem10.Value = "1"
        ListItem5.SubItems.AddRange(New GrapeCity.Win.Editors.SubItem() {SubItem9, SubItem10})
        SubItem11.Value = "以上"
        SubItem12.Value = "2"
        ListItem6.SubItems.AddRange(New GrapeCity.Win.Editors.SubItem() {SubItem11, SubItem12})
        Me.K1_Code.Items.AddRange(New GrapeCity.Win.Editors.ListItem() {ListItem5, ListItem6})
        Me.K1_Code.ListHeaderPane.Height = 22
        Me.K1_Code.ListHeaderPane.Visible = False
        Me.K1_Code.Location = New System.Drawing.Point(150, 74)
        Me.K1_Code.Name = "K1_Code"
        Me.K1_Code.SideButtons.AddRange(New GrapeCity.Win.Editors.SideButtonBase() {Me.DropDownButton8})
        Me.K1_Code.Size = New System.Drawing.Size(60, 22)
        Me.K1_Code.TabIndex = 31
        '
        'Hik_Code
        '
        Me.Hik_Code.DataBindings.Add(New System.Windows.Forms.Binding("Tag", Me.PAIDJISYABindingSource, "Hik_Code", True))
        SubItem13.Value = "未満"
        SubItem14.Value = "1"
        ListItem7.SubItems.AddRange(New GrapeCity.Win.Editors.SubItem() {SubItem13, SubItem14})
        SubItem15.Value = "以上"
        SubItem16.Value = "2"
        ListItem8.SubItems.AddRange(New GrapeCity.Win.Editors.SubItem() {SubItem15, SubItem16})
        Me.Hik_Code.Items.AddRange(New GrapeCity.Win.Editors.ListItem() {ListItem7, ListItem8})
        Me.Hik_Code.ListHeaderPane.Height = 22
        Me.Hik_Code.ListHeaderPane.Visible = False
        Me.Hik_Code.Location = New System.Drawing.Point(150, 54)
        Me.Hik_Code.Name = "Hik_Code"
        Me.Hik_Code.SideButtons.AddRange(New GrapeCity.Win.Editors.SideButtonBase() {Me.DropDownButton5})
        Me.Hik_Code.Size = New System.Drawing.Size(60, 22)
        Me.Hik_Code.TabIndex = 29
        '
        'K3_Kin
        '
        Me.K3_Kin.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.PAIDJISYABindingSource, "K3_Kin", True))
        Me.K3_Kin.Fields.DecimalPart.MaxDigits = 0
        Me.K3_Kin.Fields.IntegerPart.GroupSizes = New Integer() {3, 0}
        Me.K3_Kin.Fields.IntegerPart.MaxDigits = 6
        Me.K3_Kin.Fields.SignSuffix.NegativePattern = "円"
        Me.K3_Kin.Fields.SignSuffix.PositivePattern = "円"
        Me.K3_Kin.Location = New System.Drawing.Point(70, 114)
        Me.K3_Kin.Name = "K3_Kin"
        Me.K3_Kin.Size = New System.Drawing.Size(80, 22)
        Me.K3_Kin.TabIndex = 34
        '
        'K2_Kin
        '
        Me.K2_Kin.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.PAIDJISYABindingSource, "K2_Kin", True))
        Me.K2_Kin.Fields.DecimalPart.MaxDigits = 0
        Me.K2_Kin.Fields.IntegerPart.GroupSizes = New Integer() {3, 0}
        Me.K2_Kin.Fields.IntegerPart.MaxDigits = 6
        Me.K2_Kin.Fields.SignSuffix.NegativePattern = "円"
        Me.K2_Kin.Fields.SignSuffix.PositivePattern = "円"
        Me.K2_Kin.Location = New System.Drawing.Point(70, 94)
        Me.K2_Kin.Name = "K2_Kin"
        Me.K2_Kin.Size = New System.Drawing.Size(80, 22)
        Me.K2_Kin.TabIndex = 32
        '
        'K1_Kin
        '
        Me.K1_Kin.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.PAIDJISYABindingSource, "K1_Kin", True))
        Me.K1_Kin.Fields.DecimalPart.MaxDigits = 0
        Me.K1_Kin.Fields.IntegerPart.GroupSizes = New Integer() {3, 3, 0}
        Me.K1_Kin.Fields.IntegerPart.MaxDigits = 9
        Me.K1_Kin.Fields.SignSuffix.NegativePattern = "円"
        Me.K1_Kin.Fields.SignSuffix.PositivePattern = "円"
        Me.K1_Kin.Location = New System.Drawing.Point(70, 74)
        Me.K1_Kin.Name = "K1_Kin"
        Me.K1_Kin.Size = New System.Drawing.Size(80, 22)
        Me.K1_Kin.TabIndex = 30
        '
        'Hik_Kin
        '
        Me.Hik_Kin.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.PAIDJISYABindingSource, "Hik_Kin", True))
        Me.Hik_Kin.Fields.DecimalPart.MaxDigits = 0
        Me.Hik_Kin.Fields.IntegerPart.GroupSizes = New Integer() {3, 0}
        Me.Hik_Kin.Fields.IntegerPart.MaxDigits = 6
        Me.Hik_Kin.Fields.SignSuffix.NegativePattern = "円"
        Me.Hik_Kin.Fields.SignSuffix.PositivePattern = "円"
        Me.Hik_Kin.Location = New System.Drawing.Point(70, 54)
        Me.Hik_Kin.Name = "Hik_Kin"
        Me.Hik_Kin.Size = New System.Drawing.Size(80, 22)
        Me.Hik_Kin.TabIndex = 28
        '
        'Label35
        '
        Me.Label35.BackColor = System.Drawing.Color.FromArgb(CType(CType(239, Byte), Integer), CType(CType(254, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.Label35.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label35.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label35.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label35.Location = New System.Drawing.Point(8, 114)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(60, 22)
        Me.Label35.TabIndex = 94
        Me.Label35.Text = "区分３"
        Me.Label35.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label34
        '
        Me.Label34.BackColor = System.Drawing.Color.FromArgb(CType(CType(239, Byte), Integer), CType(CType(254, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.Label34.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label34.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label34.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label34.Location = New System.Drawing.Point(8, 94)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(60, 22)
        Me.Label34.TabIndex = 93
        Me.Label34.Text = "区分２"
        Me.Label34.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label33
        '
        Me.Label33.BackColor = System.Drawing.Color.FromArgb(CType(CType(239, Byte), Integer), CType(CType(254, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.Label33.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label33.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label33.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label33.Location = New System.Drawing.Point(8, 74)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(60, 22)
        Me.Label33.TabIndex = 92
        Me.Label33.Text = "区分１"
        Me.Label33.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label32
        '
        Me.Label32.BackColor = System.Drawing.Color.FromArgb(CType(CType(239, Byte), Integer), CType(CType(254, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.Label32.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label32.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label32.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label32.Location = New System.Drawing.Point(8, 54)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(60, 22)
        Me.Label32.TabIndex = 91
        Me.Label32.Text = "非控除"
        Me.Label32.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label31
        '
        Me.Label31.BackColor = System.Drawing.Color.FromArgb(CType(CType(239, Byte), Integer), CType(CType(254, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.Label31.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label31.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label31.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label31.Location = New System.Drawing.Point(150, 30)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(60, 22)
        Me.Label31.TabIndex = 90
        Me.Label31.Text = "意味"
        Me.Label31.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label30
        '
        Me.Label30.BackColor = System.Drawing.Color.FromArgb(CType(CType(239, Byte), Integer), CType(CType(254, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.Label30.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label30.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label30.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label30.Location = New System.Drawing.Point(70, 30)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(80, 22)
        Me.Label30.TabIndex = 89
        Me.Label30.Text = "金額(円)"
        Me.Label30.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label29
        '
        Me.Label29.BackColor = System.Drawing.Color.FromArgb(CType(CType(239, Byte), Integer), CType(CType(254, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.Label29.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label29.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label29.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label29.Location = New System.Drawing.Point(8, 30)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(60, 22)
        Me.Label29.TabIndex = 88
        Me.Label29.Text = "区分"
        Me.Label29.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label28
        '
        Me.Label28.BackColor = System.Drawing.Color.FromArgb(CType(CType(239, Byte), Integer), CType(CType(254, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.Label28.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label28.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label28.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label28.Location = New System.Drawing.Point(2, 2)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(180, 22)
        Me.Label28.TabIndex = 87
        Me.Label28.Text = "①振込金額区分テーブル"
        Me.Label28.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel6
        '
        Me.Panel6.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel6.Controls.Add(Me.K2_DokoTaten)
        Me.Panel6.Controls.Add(Me.K2_DokoDoten)
        Me.Panel6.Controls.Add(Me.K1_DokoTaten)
        Me.Panel6.Controls.Add(Me.K1_DokoDoten)
        Me.Panel6.Controls.Add(Me.K3_DokoTaten)
        Me.Panel6.Controls.Add(Me.K3_DokoDoten)
        Me.Panel6.Controls.Add(Me.Label49)
        Me.Panel6.Controls.Add(Me.Label50)
        Me.Panel6.Controls.Add(Me.K3_LBL)
        Me.Panel6.Controls.Add(Me.K3_Tako)
        Me.Panel6.Controls.Add(Me.K2_Tako)
        Me.Panel6.Controls.Add(Me.K1_Tako)
        Me.Panel6.Controls.Add(Me.Label46)
        Me.Panel6.Controls.Add(Me.Label48)
        Me.Panel6.Controls.Add(Me.Label45)
        Me.Panel6.Controls.Add(Me.Label44)
        Me.Panel6.Controls.Add(Me.Label37)
        Me.Panel6.Controls.Add(Me.Label38)
        Me.Panel6.Controls.Add(Me.Label39)
        Me.Panel6.Controls.Add(Me.K2_LBL)
        Me.Panel6.Controls.Add(Me.K1_LBL)
        Me.Panel6.Controls.Add(Me.Label42)
        Me.Panel6.Controls.Add(Me.Label43)
        Me.Panel6.Location = New System.Drawing.Point(491, 305)
        Me.Panel6.Name = "Panel6"
        Me.Panel6.Size = New System.Drawing.Size(434, 122)
        Me.Panel6.TabIndex = 98
        '
        'K2_DokoTaten
        '
        Me.K2_DokoTaten.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.PAIDJISYABindingSource, "K2_DokoTaten", True))
        Me.K2_DokoTaten.Fields.DecimalPart.MaxDigits = 0
        Me.K2_DokoTaten.Fields.IntegerPart.GroupSizes = New Integer() {3, 0}
        Me.K2_DokoTaten.Fields.IntegerPart.MaxDigits = 4
        Me.K2_DokoTaten.Fields.SignPrefix.NegativePattern = ""
        Me.K2_DokoTaten.Fields.SignSuffix.NegativePattern = "円"
        Me.K2_DokoTaten.Fields.SignSuffix.PositivePattern = "円"
        Me.K2_DokoTaten.Location = New System.Drawing.Point(250, 70)
        Me.K2_DokoTaten.Name = "K2_DokoTaten"
        Me.K2_DokoTaten.Size = New System.Drawing.Size(60, 22)
        Me.K2_DokoTaten.TabIndex = 39
        '
        'K2_DokoDoten
        '
        Me.K2_DokoDoten.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.PAIDJISYABindingSource, "K2_DokoDoten", True))
        Me.K2_DokoDoten.Fields.DecimalPart.MaxDigits = 0
        Me.K2_DokoDoten.Fields.IntegerPart.GroupSizes = New Integer() {3, 0}
        Me.K2_DokoDoten.Fields.IntegerPart.MaxDigits = 4
        Me.K2_DokoDoten.Fields.SignPrefix.NegativePattern = ""
        Me.K2_DokoDoten.Fields.SignSuffix.NegativePattern = "円"
        Me.K2_DokoDoten.Fields.SignSuffix.PositivePattern = "円"
        Me.K2_DokoDoten.Location = New System.Drawing.Point(190, 70)
        Me.K2_DokoDoten.Name = "K2_DokoDoten"
        Me.K2_DokoDoten.Size = New System.Drawing.Size(60, 22)
        Me.K2_DokoDoten.TabIndex = 38
        '
        'K1_DokoTaten
        '
        Me.K1_DokoTaten.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.PAIDJISYABindingSource, "K1_DokoTaten", True))
        Me.K1_DokoTaten.Fields.DecimalPart.MaxDigits = 0
        Me.K1_DokoTaten.Fields.IntegerPart.GroupSizes = New Integer() {3, 0}
        Me.K1_DokoTaten.Fields.IntegerPart.MaxDigits = 4
        Me.K1_DokoTaten.Fields.SignSuffix.NegativePattern = "円"
        Me.K1_DokoTaten.Fields.SignSuffix.PositivePattern = "円"
        Me.K1_DokoTaten.Location = New System.Drawing.Point(130, 70)
        Me.K1_DokoTaten.Name = "K1_DokoTaten"
        Me.K1_DokoTaten.Size = New System.Drawing.Size(60, 22)
        Me.K1_DokoTaten.TabIndex = 37
        '
        'K1_DokoDoten
        '
        Me.K1_DokoDoten.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.PAIDJISYABindingSource, "K1_DokoDoten", True))
        Me.K1_DokoDoten.Fields.DecimalPart.MaxDigits = 0
        Me.K1_DokoDoten.Fields.IntegerPart.GroupSizes = New Integer() {3, 0}
        Me.K1_DokoDoten.Fields.IntegerPart.MaxDigits = 4
        Me.K1_DokoDoten.Fields.SignSuffix.NegativePattern = "円"
        Me.K1_DokoDoten.Fields.SignSuffix.PositivePattern = "円"
        Me.K1_DokoDoten.Location = New System.Drawing.Point(70, 70)
        Me.K1_DokoDoten.Name = "K1_DokoDoten"
        Me.K1_DokoDoten.Size = New System.Drawing.Size(60, 22)
        Me.K1_DokoDoten.TabIndex = 36
        '
        'K3_DokoTaten
        '
        Me.K3_DokoTaten.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.PAIDJISYABindingSource, "K3_DokoTaten", True))
        Me.K3_DokoTaten.Fields.DecimalPart.MaxDigits = 0
        Me.K3_DokoTaten.Fields.IntegerPart.GroupSizes = New Integer() {3, 0}
        Me.K3_DokoTaten.Fields.IntegerPart.MaxDigits = 4
        Me.K3_DokoTaten.Fields.SignPrefix.NegativePattern = ""
        Me.K3_DokoTaten.Fields.SignSuffix.NegativePattern = "円"
        Me.K3_DokoTaten.Fields.SignSuffix.PositivePattern = "円"
        Me.K3_DokoTaten.Location = New System.Drawing.Point(370, 70)
        Me.K3_DokoTaten.Name = "K3_DokoTaten"
        Me.K3_DokoTaten.Size = New System.Drawing.Size(60, 22)
        Me.K3_DokoTaten.TabIndex = 41
        '
        'K3_DokoDoten
        '
        Me.K3_DokoDoten.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.PAIDJISYABindingSource, "K3_DokoDoten", True))
        Me.K3_DokoDoten.Fields.DecimalPart.MaxDigits = 0
        Me.K3_DokoDoten.Fields.IntegerPart.GroupSizes = New Integer() {3, 0}
        Me.K3_DokoDoten.Fields.IntegerPart.MaxDigits = 4
        Me.K3_DokoDoten.Fields.SignPrefix.NegativePattern = ""
        Me.K3_DokoDoten.Fields.SignSuffix.NegativePattern = "円"
        Me.K3_DokoDoten.Fields.SignSuffix.PositivePattern = "円"
        Me.K3_DokoDoten.Location = New System.Drawing.Point(310, 70)
        Me.K3_DokoDoten.Name = "K3_DokoDoten"
        Me.K3_DokoDoten.Size = New System.Drawing.Size(60, 22)
        Me.K3_DokoDoten.TabIndex = 40
        '
        'Label49
        '
        Me.Label49.BackColor = System.Drawing.Color.FromArgb(CType(CType(239, Byte), Integer), CType(CType(254, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.Label49.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label49.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label49.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label49.Location = New System.Drawing.Point(370, 50)
        Me.Label49.Name = "Label49"
        Me.Label49.Size = New System.Drawing.Size(60, 22)
        Me.Label49.TabIndex = 106
        Me.Label49.Text = "他店"
        Me.Label49.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label50
        '
        Me.Label50.BackColor = System.Drawing.Color.FromArgb(CType(CType(239, Byte), Integer), CType(CType(254, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.Label50.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label50.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label50.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label50.Location = New System.Drawing.Point(310, 50)
        Me.Label50.Name = "Label50"
        Me.Label50.Size = New System.Drawing.Size(60, 22)
        Me.Label50.TabIndex = 105
        Me.Label50.Text = "同店"
        Me.Label50.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'K3_LBL
        '
        Me.K3_LBL.BackColor = System.Drawing.Color.FromArgb(CType(CType(239, Byte), Integer), CType(CType(254, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.K3_LBL.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.K3_LBL.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.K3_LBL.ForeColor = System.Drawing.SystemColors.WindowText
        Me.K3_LBL.Location = New System.Drawing.Point(310, 30)
        Me.K3_LBL.Name = "K3_LBL"
        Me.K3_LBL.Size = New System.Drawing.Size(120, 22)
        Me.K3_LBL.TabIndex = 113
        Me.K3_LBL.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'K3_Tako
        '
        Me.K3_Tako.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.PAIDJISYABindingSource, "K3_Tako", True))
        Me.K3_Tako.Fields.DecimalPart.MaxDigits = 0
        Me.K3_Tako.Fields.IntegerPart.GroupSizes = New Integer() {3, 0}
        Me.K3_Tako.Fields.IntegerPart.MaxDigits = 4
        Me.K3_Tako.Fields.SignPrefix.NegativePattern = ""
        Me.K3_Tako.Fields.SignSuffix.NegativePattern = "円"
        Me.K3_Tako.Fields.SignSuffix.PositivePattern = "円"
        Me.K3_Tako.Location = New System.Drawing.Point(310, 91)
        Me.K3_Tako.Name = "K3_Tako"
        Me.K3_Tako.Size = New System.Drawing.Size(120, 22)
        Me.K3_Tako.TabIndex = 44
        '
        'K2_Tako
        '
        Me.K2_Tako.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.PAIDJISYABindingSource, "K2_Tako", True))
        Me.K2_Tako.Fields.DecimalPart.MaxDigits = 0
        Me.K2_Tako.Fields.IntegerPart.GroupSizes = New Integer() {3, 0}
        Me.K2_Tako.Fields.IntegerPart.MaxDigits = 4
        Me.K2_Tako.Fields.SignPrefix.NegativePattern = ""
        Me.K2_Tako.Fields.SignSuffix.NegativePattern = "円"
        Me.K2_Tako.Fields.SignSuffix.PositivePattern = "円"
        Me.K2_Tako.Location = New System.Drawing.Point(190, 91)
        Me.K2_Tako.Name = "K2_Tako"
        Me.K2_Tako.Size = New System.Drawing.Size(120, 22)
        Me.K2_Tako.TabIndex = 43
        '
        'K1_Tako
        '
        Me.K1_Tako.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.PAIDJISYABindingSource, "K1_Tako", True))
        Me.K1_Tako.Fields.DecimalPart.MaxDigits = 0
        Me.K1_Tako.Fields.IntegerPart.GroupSizes = New Integer() {3, 0}
        Me.K1_Tako.Fields.IntegerPart.MaxDigits = 4
        Me.K1_Tako.Fields.SignSuffix.NegativePattern = "円"
        Me.K1_Tako.Fields.SignSuffix.PositivePattern = "円"
        Me.K1_Tako.Location = New System.Drawing.Point(70, 91)
        Me.K1_Tako.Name = "K1_Tako"
        Me.K1_Tako.Size = New System.Drawing.Size(120, 22)
        Me.K1_Tako.TabIndex = 42
        '
        'Label46
        '
        Me.Label46.BackColor = System.Drawing.Color.FromArgb(CType(CType(239, Byte), Integer), CType(CType(254, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.Label46.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label46.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label46.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label46.Location = New System.Drawing.Point(250, 50)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(60, 22)
        Me.Label46.TabIndex = 102
        Me.Label46.Text = "他店"
        Me.Label46.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label48
        '
        Me.Label48.BackColor = System.Drawing.Color.FromArgb(CType(CType(239, Byte), Integer), CType(CType(254, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.Label48.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label48.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label48.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label48.Location = New System.Drawing.Point(190, 50)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(60, 22)
        Me.Label48.TabIndex = 101
        Me.Label48.Text = "同店"
        Me.Label48.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label45
        '
        Me.Label45.BackColor = System.Drawing.Color.FromArgb(CType(CType(239, Byte), Integer), CType(CType(254, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.Label45.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label45.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label45.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label45.Location = New System.Drawing.Point(130, 50)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(60, 22)
        Me.Label45.TabIndex = 98
        Me.Label45.Text = "他店"
        Me.Label45.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label44
        '
        Me.Label44.BackColor = System.Drawing.Color.FromArgb(CType(CType(239, Byte), Integer), CType(CType(254, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.Label44.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label44.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label44.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label44.Location = New System.Drawing.Point(70, 50)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(60, 22)
        Me.Label44.TabIndex = 97
        Me.Label44.Text = "同店"
        Me.Label44.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label37
        '
        Me.Label37.BackColor = System.Drawing.Color.FromArgb(CType(CType(239, Byte), Integer), CType(CType(254, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.Label37.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label37.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label37.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label37.Location = New System.Drawing.Point(8, 92)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(60, 22)
        Me.Label37.TabIndex = 93
        Me.Label37.Text = "他行"
        Me.Label37.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label38
        '
        Me.Label38.BackColor = System.Drawing.Color.FromArgb(CType(CType(239, Byte), Integer), CType(CType(254, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.Label38.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label38.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label38.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label38.Location = New System.Drawing.Point(8, 70)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(60, 22)
        Me.Label38.TabIndex = 92
        Me.Label38.Text = "同行"
        Me.Label38.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label39
        '
        Me.Label39.BackColor = System.Drawing.Color.FromArgb(CType(CType(239, Byte), Integer), CType(CType(254, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.Label39.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label39.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label39.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label39.Location = New System.Drawing.Point(8, 50)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(60, 22)
        Me.Label39.TabIndex = 91
        Me.Label39.Text = "金融機関"
        Me.Label39.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'K2_LBL
        '
        Me.K2_LBL.BackColor = System.Drawing.Color.FromArgb(CType(CType(239, Byte), Integer), CType(CType(254, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.K2_LBL.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.K2_LBL.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.K2_LBL.ForeColor = System.Drawing.SystemColors.WindowText
        Me.K2_LBL.Location = New System.Drawing.Point(190, 30)
        Me.K2_LBL.Name = "K2_LBL"
        Me.K2_LBL.Size = New System.Drawing.Size(120, 22)
        Me.K2_LBL.TabIndex = 90
        Me.K2_LBL.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'K1_LBL
        '
        Me.K1_LBL.BackColor = System.Drawing.Color.FromArgb(CType(CType(239, Byte), Integer), CType(CType(254, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.K1_LBL.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.K1_LBL.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.K1_LBL.ForeColor = System.Drawing.SystemColors.WindowText
        Me.K1_LBL.Location = New System.Drawing.Point(70, 30)
        Me.K1_LBL.Name = "K1_LBL"
        Me.K1_LBL.Size = New System.Drawing.Size(120, 22)
        Me.K1_LBL.TabIndex = 89
        Me.K1_LBL.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label42
        '
        Me.Label42.BackColor = System.Drawing.Color.FromArgb(CType(CType(239, Byte), Integer), CType(CType(254, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.Label42.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label42.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label42.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label42.Location = New System.Drawing.Point(8, 30)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(60, 22)
        Me.Label42.TabIndex = 95
        Me.Label42.Text = "区分"
        Me.Label42.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label43
        '
        Me.Label43.BackColor = System.Drawing.Color.FromArgb(CType(CType(239, Byte), Integer), CType(CType(254, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.Label43.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label43.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label43.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label43.Location = New System.Drawing.Point(2, 2)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(180, 22)
        Me.Label43.TabIndex = 87
        Me.Label43.Text = "②控除振込料テーブル"
        Me.Label43.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label7
        '
        Me.Label7.BackColor = System.Drawing.Color.FromArgb(CType(CType(239, Byte), Integer), CType(CType(254, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.Label7.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label7.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label7.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label7.Location = New System.Drawing.Point(512, 95)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(180, 22)
        Me.Label7.TabIndex = 103
        Me.Label7.Text = "★振込情報"
        '
        'Panel5
        '
        Me.Panel5.AutoSize = True
        Me.Panel5.Controls.Add(Me.ButtonMenu)
        Me.Panel5.Controls.Add(Me.ButtonKosin)
        Me.Panel5.Controls.Add(Me.ButtonDelete)
        Me.Panel5.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Panel5.Location = New System.Drawing.Point(314, 543)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(324, 48)
        Me.Panel5.TabIndex = 104
        '
        'ButtonMenu
        '
        Me.ButtonMenu.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ButtonMenu.Location = New System.Drawing.Point(219, 8)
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
        'ButtonDelete
        '
        Me.ButtonDelete.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ButtonDelete.Location = New System.Drawing.Point(114, 8)
        Me.ButtonDelete.Name = "ButtonDelete"
        Me.ButtonDelete.Size = New System.Drawing.Size(96, 32)
        Me.ButtonDelete.TabIndex = 105
        Me.ButtonDelete.Text = "削除"
        '
        'FpSpread1
        '
        Me.FpSpread1.About = "3.0.2006.2005"
        Me.FpSpread1.AccessibleDescription = "FpSpread1, Sheet1, Row 0, Column 0, "
        Me.FpSpread1.BackColor = System.Drawing.Color.FromArgb(CType(CType(239, Byte), Integer), CType(CType(254, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.FpSpread1.ContextMenuStrip = Me.ContextMenuStrip1
        Me.FpSpread1.HorizontalScrollBarPolicy = FarPoint.Win.Spread.ScrollBarPolicy.Never
        Me.FpSpread1.Location = New System.Drawing.Point(67, 320)
        Me.FpSpread1.Name = "FpSpread1"
        Me.FpSpread1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.FpSpread1.Sheets.AddRange(New FarPoint.Win.Spread.SheetView() {Me.FpSpread1_Sheet1, Me.FpSpread1_Sheet2})
        Me.FpSpread1.Size = New System.Drawing.Size(294, 112)
        Me.FpSpread1.TabIndex = 106
        Me.FpSpread1.TabStripPolicy = FarPoint.Win.Spread.TabStripPolicy.Always
        Me.FpSpread1.TextTipPolicy = FarPoint.Win.Spread.TextTipPolicy.Floating
        Me.FpSpread1.VerticalScrollBarPolicy = FarPoint.Win.Spread.ScrollBarPolicy.AsNeeded
        '
        'ContextMenuStrip1
        '
        Me.ContextMenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.SpreadRowDelete})
        Me.ContextMenuStrip1.Name = "ContextMenuStrip1"
        Me.ContextMenuStrip1.Size = New System.Drawing.Size(107, 26)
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
        Me.FpSpread1_Sheet1.ColumnCount = 4
        Me.FpSpread1_Sheet1.RowCount = 5
        Me.FpSpread1_Sheet1.ColumnHeader.Cells.Get(0, 0).Value = "ユーザーID"
        Me.FpSpread1_Sheet1.ColumnHeader.Cells.Get(0, 1).Value = "ユーザ名"
        Me.FpSpread1_Sheet1.ColumnHeader.Cells.Get(0, 2).Value = "パスワード"
        Me.FpSpread1_Sheet1.ColumnHeader.Cells.Get(0, 3).Value = "RNO"
        Me.FpSpread1_Sheet1.ColumnHeader.Rows.Get(0).Height = 30.0!
        Me.FpSpread1_Sheet1.Columns.Get(0).Label = "ユーザーID"
        Me.FpSpread1_Sheet1.Columns.Get(0).Width = 80.0!
        Me.FpSpread1_Sheet1.Columns.Get(1).Label = "ユーザ名"
        Me.FpSpread1_Sheet1.Columns.Get(1).Width = 80.0!
        Me.FpSpread1_Sheet1.Columns.Get(2).Label = "パスワード"
        Me.FpSpread1_Sheet1.Columns.Get(2).Width = 80.0!
        Me.FpSpread1_Sheet1.Columns.Get(3).Label = "RNO"
        Me.FpSpread1_Sheet1.Columns.Get(3).Visible = False
        Me.FpSpread1_Sheet1.PrintInfo.ZoomFactor = 1.0!
        Me.FpSpread1_Sheet1.RowHeader.Columns.Default.Resizable = True
        Me.FpSpread1_Sheet1.ReferenceStyle = FarPoint.Win.Spread.Model.ReferenceStyle.A1
        '
        'FpSpread1_Sheet2
        '
        Me.FpSpread1_Sheet2.Reset()
        Me.FpSpread1_Sheet2.SheetName = "Sheet2"
        Me.FpSpread1_Sheet2.ReferenceStyle = FarPoint.Win.Spread.Model.ReferenceStyle.R1C1
        Me.FpSpread1_Sheet2.ColumnCount = 3
        Me.FpSpread1_Sheet2.Columns.Get(0).CellType = NumberCellType1
        Me.FpSpread1_Sheet2.Columns.Get(0).DataField = "UserID"
        Me.FpSpread1_Sheet2.Columns.Get(1).CellType = TextCellType1
        Me.FpSpread1_Sheet2.Columns.Get(1).DataField = "Password"
        Me.FpSpread1_Sheet2.Columns.Get(2).CellType = TextCellType2
        Me.FpSpread1_Sheet2.Columns.Get(2).DataField = "UserName"
        Me.FpSpread1_Sheet2.DataSource = Me.PAIDPASSWORDBindingSource
        Me.FpSpread1_Sheet2.PrintInfo.ZoomFactor = 1.0!
        Me.FpSpread1_Sheet2.RowHeader.Columns.Default.Resizable = True
        Me.FpSpread1_Sheet2.ReferenceStyle = FarPoint.Win.Spread.Model.ReferenceStyle.A1
        '
        'FpSpread1
        '
        Me.FpSpread1.SetActiveViewport(1, 1, 0)
        '
        'PAIDPASSWORDBindingSource
        '
        Me.PAIDPASSWORDBindingSource.DataMember = "PAIDPASSWORD"
        Me.PAIDPASSWORDBindingSource.DataSource = Me.PaiderNewDataSet
        '
        'PAIDJISYATableAdapter
        '
        Me.PAIDJISYATableAdapter.ClearBeforeFill = True
        '
        'PAIDPASSWORDTableAdapter
        '
        Me.PAIDPASSWORDTableAdapter.ClearBeforeFill = True
        '
        'Label8
        '
        Me.Label8.BackColor = System.Drawing.Color.FromArgb(CType(CType(239, Byte), Integer), CType(CType(254, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.Label8.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label8.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label8.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label8.Location = New System.Drawing.Point(67, 295)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(180, 22)
        Me.Label8.TabIndex = 107
        Me.Label8.Text = "★ログイン情報の設定"
        '
        'PaidJisyaForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(239, Byte), Integer), CType(CType(254, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(952, 686)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.FpSpread1)
        Me.Controls.Add(Me.Panel5)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Panel6)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.Label67)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Mode)
        Me.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Margin = New System.Windows.Forms.Padding(4)
        Me.Name = "PaidJisyaForm"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "自社マスター"
        Me.Panel1.ResumeLayout(False)
        CType(Me.Fax, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PAIDJISYABindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PaiderNewDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Tel, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Jyusyo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Ubin, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TKana, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel2.ResumeLayout(False)
        CType(Me.K3_Code, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.K2_Code, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.K1_Code, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Hik_Code, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.K3_Kin, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.K2_Kin, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.K1_Kin, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Hik_Kin, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel6.ResumeLayout(False)
        CType(Me.K2_DokoTaten, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.K2_DokoDoten, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.K1_DokoTaten, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.K1_DokoDoten, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.K3_DokoTaten, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.K3_DokoDoten, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.K3_Tako, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.K2_Tako, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.K1_Tako, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel5.ResumeLayout(False)
        CType(Me.FpSpread1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ContextMenuStrip1.ResumeLayout(False)
        CType(Me.FpSpread1_Sheet1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FpSpread1_Sheet2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PAIDPASSWORDBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Mode As System.Windows.Forms.Label
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Fax As GrapeCity.Win.Editors.GcTextBox
    Friend WithEvents Tel As GrapeCity.Win.Editors.GcTextBox
    Friend WithEvents Label66 As System.Windows.Forms.Label
    Friend WithEvents Label65 As System.Windows.Forms.Label
    Friend WithEvents Jyusyo As GrapeCity.Win.Editors.GcTextBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Ubin As GrapeCity.Win.Editors.GcTextBox
    Friend WithEvents TName As GrapeCity.Win.Editors.GcTextBox
    Friend WithEvents TKana As GrapeCity.Win.Editors.GcTextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label67 As System.Windows.Forms.Label
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents K3_Code As GrapeCity.Win.Editors.GcComboBox
    Friend WithEvents DropDownButton10 As GrapeCity.Win.Editors.DropDownButton
    Friend WithEvents K2_Code As GrapeCity.Win.Editors.GcComboBox
    Friend WithEvents DropDownButton9 As GrapeCity.Win.Editors.DropDownButton
    Friend WithEvents K1_Code As GrapeCity.Win.Editors.GcComboBox
    Friend WithEvents DropDownButton8 As GrapeCity.Win.Editors.DropDownButton
    Friend WithEvents Hik_Code As GrapeCity.Win.Editors.GcComboBox
    Friend WithEvents DropDownButton5 As GrapeCity.Win.Editors.DropDownButton
    Friend WithEvents K3_Kin As GrapeCity.Win.Editors.GcNumber
    Friend WithEvents K2_Kin As GrapeCity.Win.Editors.GcNumber
    Friend WithEvents K1_Kin As GrapeCity.Win.Editors.GcNumber
    Friend WithEvents Hik_Kin As GrapeCity.Win.Editors.GcNumber
    Friend WithEvents Label35 As System.Windows.Forms.Label
    Friend WithEvents Label34 As System.Windows.Forms.Label
    Friend WithEvents Label33 As System.Windows.Forms.Label
    Friend WithEvents Label32 As System.Windows.Forms.Label
    Friend WithEvents Label31 As System.Windows.Forms.Label
    Friend WithEvents Label30 As System.Windows.Forms.Label
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents Panel6 As System.Windows.Forms.Panel
    Friend WithEvents K3_LBL As System.Windows.Forms.Label
    Friend WithEvents K3_Tako As GrapeCity.Win.Editors.GcNumber
    Friend WithEvents K2_Tako As GrapeCity.Win.Editors.GcNumber
    Friend WithEvents K1_Tako As GrapeCity.Win.Editors.GcNumber
    Friend WithEvents Label49 As System.Windows.Forms.Label
    Friend WithEvents Label50 As System.Windows.Forms.Label
    Friend WithEvents K3_DokoTaten As GrapeCity.Win.Editors.GcNumber
    Friend WithEvents K3_DokoDoten As GrapeCity.Win.Editors.GcNumber
    Friend WithEvents Label46 As System.Windows.Forms.Label
    Friend WithEvents Label48 As System.Windows.Forms.Label
    Friend WithEvents K2_DokoTaten As GrapeCity.Win.Editors.GcNumber
    Friend WithEvents K2_DokoDoten As GrapeCity.Win.Editors.GcNumber
    Friend WithEvents Label45 As System.Windows.Forms.Label
    Friend WithEvents Label44 As System.Windows.Forms.Label
    Friend WithEvents K1_DokoTaten As GrapeCity.Win.Editors.GcNumber
    Friend WithEvents K1_DokoDoten As GrapeCity.Win.Editors.GcNumber
    Friend WithEvents Label37 As System.Windows.Forms.Label
    Friend WithEvents Label38 As System.Windows.Forms.Label
    Friend WithEvents Label39 As System.Windows.Forms.Label
    Friend WithEvents K2_LBL As System.Windows.Forms.Label
    Friend WithEvents K1_LBL As System.Windows.Forms.Label
    Friend WithEvents Label42 As System.Windows.Forms.Label
    Friend WithEvents Label43 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents PaiderNewDataSet As BankPaider.PaiderNewDataSet
    Friend WithEvents PAIDJISYABindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents PAIDJISYATableAdapter As BankPaider.PaiderNewDataSetTableAdapters.PAIDJISYATableAdapter
    Friend WithEvents Panel5 As System.Windows.Forms.Panel
    Friend WithEvents ButtonMenu As System.Windows.Forms.Button
    Friend WithEvents ButtonKosin As System.Windows.Forms.Button
    Friend WithEvents GcIme1 As GrapeCity.Win.Editors.GcIme
    Friend WithEvents ButtonDelete As System.Windows.Forms.Button
    Friend WithEvents PAIDPASSWORDBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents PAIDPASSWORDTableAdapter As BankPaider.PaiderNewDataSetTableAdapters.PAIDPASSWORDTableAdapter
    Friend WithEvents FpSpread1 As FarPoint.Win.Spread.FpSpread
    Friend WithEvents FpSpread1_Sheet1 As FarPoint.Win.Spread.SheetView
    Friend WithEvents FpSpread1_Sheet2 As FarPoint.Win.Spread.SheetView
    Friend WithEvents ContextMenuStrip1 As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents SpreadRowDelete As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Label8 As System.Windows.Forms.Label
End Class
