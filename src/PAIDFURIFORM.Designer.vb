<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class PaidFuriForm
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
        Me.components = New System.ComponentModel.Container
        Dim ListItem1 As GrapeCity.Win.Editors.ListItem = New GrapeCity.Win.Editors.ListItem
        Dim SubItem1 As GrapeCity.Win.Editors.SubItem = New GrapeCity.Win.Editors.SubItem
        Dim SubItem2 As GrapeCity.Win.Editors.SubItem = New GrapeCity.Win.Editors.SubItem
        Dim ListItem2 As GrapeCity.Win.Editors.ListItem = New GrapeCity.Win.Editors.ListItem
        Dim SubItem3 As GrapeCity.Win.Editors.SubItem = New GrapeCity.Win.Editors.SubItem
        Dim SubItem4 As GrapeCity.Win.Editors.SubItem = New GrapeCity.Win.Editors.SubItem
        Dim ListItem3 As GrapeCity.Win.Editors.ListItem = New GrapeCity.Win.Editors.ListItem
        Dim SubItem5 As GrapeCity.Win.Editors.SubItem = New GrapeCity.Win.Editors.SubItem
        Dim SubItem6 As GrapeCity.Win.Editors.SubItem = New GrapeCity.Win.Editors.SubItem
        Me.Label1 = New System.Windows.Forms.Label
        Me.Mode = New System.Windows.Forms.Label
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.Fax = New GrapeCity.Win.Editors.GcTextBox
        Me.PAIDFURIBindingSource = New System.Windows.Forms.BindingSource(Me.components)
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
        Me.Panel3 = New System.Windows.Forms.Panel
        Me.KozaName = New GrapeCity.Win.Editors.GcTextBox
        Me.KozaKana = New GrapeCity.Win.Editors.GcTextBox
        Me.Label11 = New System.Windows.Forms.Label
        Me.Label12 = New System.Windows.Forms.Label
        Me.Label13 = New System.Windows.Forms.Label
        Me.KozaNo = New GrapeCity.Win.Editors.GcNumber(Me.components)
        Me.Y_Code = New GrapeCity.Win.Editors.GcComboBox(Me.components)
        Me.ListColumn13 = New GrapeCity.Win.Editors.ListColumn
        Me.ListColumn17 = New GrapeCity.Win.Editors.ListColumn
        Me.DropDownButton4 = New GrapeCity.Win.Editors.DropDownButton
        Me.GcBL_Code = New GrapeCity.Win.Editors.GcComboBox(Me.components)
        Me.ListColumn9 = New GrapeCity.Win.Editors.ListColumn
        Me.ListColumn12 = New GrapeCity.Win.Editors.ListColumn
        Me.DropDownButton3 = New GrapeCity.Win.Editors.DropDownButton
        Me.GcBK_Code = New GrapeCity.Win.Editors.GcComboBox(Me.components)
        Me.ListColumn1 = New GrapeCity.Win.Editors.ListColumn
        Me.ListColumn5 = New GrapeCity.Win.Editors.ListColumn
        Me.DropDownButton1 = New GrapeCity.Win.Editors.DropDownButton
        Me.Label10 = New System.Windows.Forms.Label
        Me.Label9 = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.Panel2 = New System.Windows.Forms.Panel
        Me.Code = New GrapeCity.Win.Editors.GcComboBox(Me.components)
        Me.PaiderFuriDS = New BankPaider.PaiderFuriDS
        Me.ListColumn8 = New GrapeCity.Win.Editors.ListColumn
        Me.ListColumn10 = New GrapeCity.Win.Editors.ListColumn
        Me.DropDownButton2 = New GrapeCity.Win.Editors.DropDownButton
        Me.Label47 = New System.Windows.Forms.Label
        Me.Panel4 = New System.Windows.Forms.Panel
        Me.KubunRB2 = New System.Windows.Forms.RadioButton
        Me.KubunRB1 = New System.Windows.Forms.RadioButton
        Me.Kubun = New System.Windows.Forms.Label
        Me.Panel5 = New System.Windows.Forms.Panel
        Me.KojyoKin = New GrapeCity.Win.Editors.GcNumber(Me.components)
        Me.Label38 = New System.Windows.Forms.Label
        Me.KojyoKbn = New GrapeCity.Win.Editors.GcComboBox(Me.components)
        Me.DropDownButton6 = New GrapeCity.Win.Editors.DropDownButton
        Me.Label15 = New System.Windows.Forms.Label
        Me.Label68 = New System.Windows.Forms.Label
        Me.Label67 = New System.Windows.Forms.Label
        Me.Label16 = New System.Windows.Forms.Label
        Me.Panel8 = New System.Windows.Forms.Panel
        Me.ButtonDelete = New System.Windows.Forms.Button
        Me.ButtonMenu = New System.Windows.Forms.Button
        Me.ButtonKosin = New System.Windows.Forms.Button
        Me.PAIDFURITableAdapter = New BankPaider.PaiderNewDataSetTableAdapters.PAIDFURITableAdapter
        Me.GcIme1 = New GrapeCity.Win.Editors.GcIme
        Me.Panel1.SuspendLayout()
        CType(Me.Fax, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PAIDFURIBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PaiderNewDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Tel, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Jyusyo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ubin, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TKana, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel3.SuspendLayout()
        CType(Me.KozaName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KozaKana, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KozaNo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Y_Code, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GcBL_Code, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GcBK_Code, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel2.SuspendLayout()
        CType(Me.Code, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PaiderFuriDS, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel4.SuspendLayout()
        Me.Panel5.SuspendLayout()
        CType(Me.KojyoKin, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KojyoKbn, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel8.SuspendLayout()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label1.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 18.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label1.ForeColor = System.Drawing.SystemColors.Highlight
        Me.Label1.Location = New System.Drawing.Point(320, 24)
        Me.Label1.Margin = New System.Windows.Forms.Padding(6, 0, 6, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(288, 45)
        Me.Label1.TabIndex = 42
        Me.Label1.Text = "振込先マスター"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Mode
        '
        Me.Mode.BackColor = System.Drawing.Color.White
        Me.Mode.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Mode.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Mode.Location = New System.Drawing.Point(605, 24)
        Me.Mode.Name = "Mode"
        Me.Mode.Size = New System.Drawing.Size(91, 45)
        Me.Mode.TabIndex = 43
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
        Me.Panel1.Location = New System.Drawing.Point(258, 189)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(500, 168)
        Me.Panel1.TabIndex = 52
        '
        'Fax
        '
        Me.Fax.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PAIDFURIBindingSource, "Fax", True))
        Me.Fax.Location = New System.Drawing.Point(282, 138)
        Me.Fax.MaxLength = 20
        Me.Fax.Name = "Fax"
        Me.Fax.ShowOverflowTip = True
        Me.Fax.Size = New System.Drawing.Size(120, 22)
        Me.Fax.TabIndex = 8
        '
        'PAIDFURIBindingSource
        '
        Me.PAIDFURIBindingSource.DataMember = "PAIDFURI"
        Me.PAIDFURIBindingSource.DataSource = Me.PaiderNewDataSet
        '
        'PaiderNewDataSet
        '
        Me.PaiderNewDataSet.DataSetName = "PaiderNewDataSet"
        Me.PaiderNewDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'Tel
        '
        Me.Tel.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PAIDFURIBindingSource, "Tel", True))
        Me.Tel.Location = New System.Drawing.Point(82, 138)
        Me.Tel.MaxLength = 20
        Me.Tel.Name = "Tel"
        Me.Tel.ShowOverflowTip = True
        Me.Tel.Size = New System.Drawing.Size(120, 22)
        Me.Tel.TabIndex = 7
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
        Me.Jyusyo.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PAIDFURIBindingSource, "Jyusyo", True))
        Me.Jyusyo.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.Jyusyo.Location = New System.Drawing.Point(82, 74)
        Me.Jyusyo.MaxLength = 256
        Me.Jyusyo.Multiline = True
        Me.Jyusyo.Name = "Jyusyo"
        Me.Jyusyo.ShowOverflowTip = True
        Me.Jyusyo.Size = New System.Drawing.Size(320, 60)
        Me.Jyusyo.TabIndex = 6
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
        Me.Ubin.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PAIDFURIBindingSource, "Ubin", True))
        Me.Ubin.Location = New System.Drawing.Point(82, 50)
        Me.Ubin.MaxLength = 10
        Me.Ubin.Name = "Ubin"
        Me.Ubin.ShowOverflowTip = True
        Me.Ubin.Size = New System.Drawing.Size(80, 22)
        Me.Ubin.TabIndex = 5
        '
        'TName
        '
        Me.TName.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PAIDFURIBindingSource, "Name", True))
        Me.TName.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.TName.Location = New System.Drawing.Point(82, 26)
        Me.TName.MaxLength = 64
        Me.TName.Name = "TName"
        Me.GcIme1.SetReadingStringOutput(Me.TName, New GrapeCity.Win.Editors.ReadingStringOutput(Me.TKana, GrapeCity.Win.Editors.ReadingStringOutputMode.All))
        Me.TName.ShowOverflowTip = True
        Me.TName.Size = New System.Drawing.Size(320, 22)
        Me.TName.TabIndex = 4
        '
        'TKana
        '
        Me.TKana.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PAIDFURIBindingSource, "Kana", True))
        Me.TKana.ImeMode = System.Windows.Forms.ImeMode.KatakanaHalf
        Me.TKana.Location = New System.Drawing.Point(82, 2)
        Me.TKana.MaxLength = 64
        Me.TKana.Name = "TKana"
        Me.TKana.ShowOverflowTip = True
        Me.TKana.Size = New System.Drawing.Size(320, 22)
        Me.TKana.TabIndex = 3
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
        'Panel3
        '
        Me.Panel3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel3.Controls.Add(Me.KozaName)
        Me.Panel3.Controls.Add(Me.KozaKana)
        Me.Panel3.Controls.Add(Me.Label11)
        Me.Panel3.Controls.Add(Me.Label12)
        Me.Panel3.Controls.Add(Me.Label13)
        Me.Panel3.Controls.Add(Me.KozaNo)
        Me.Panel3.Controls.Add(Me.Y_Code)
        Me.Panel3.Controls.Add(Me.GcBL_Code)
        Me.Panel3.Controls.Add(Me.GcBK_Code)
        Me.Panel3.Controls.Add(Me.Label10)
        Me.Panel3.Controls.Add(Me.Label9)
        Me.Panel3.Controls.Add(Me.Label8)
        Me.Panel3.Controls.Add(Me.Label7)
        Me.Panel3.Location = New System.Drawing.Point(258, 400)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(500, 108)
        Me.Panel3.TabIndex = 53
        '
        'KozaName
        '
        Me.KozaName.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PAIDFURIBindingSource, "KozaName", True))
        Me.KozaName.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.KozaName.Location = New System.Drawing.Point(82, 74)
        Me.KozaName.MaxLength = 64
        Me.KozaName.Name = "KozaName"
        Me.GcIme1.SetReadingStringOutput(Me.KozaName, New GrapeCity.Win.Editors.ReadingStringOutput(Me.KozaKana, GrapeCity.Win.Editors.ReadingStringOutputMode.All))
        Me.KozaName.ShowOverflowTip = True
        Me.KozaName.Size = New System.Drawing.Size(320, 22)
        Me.KozaName.TabIndex = 14
        '
        'KozaKana
        '
        Me.KozaKana.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PAIDFURIBindingSource, "KozaKana", True))
        Me.KozaKana.ImeMode = System.Windows.Forms.ImeMode.KatakanaHalf
        Me.KozaKana.Location = New System.Drawing.Point(82, 50)
        Me.KozaKana.MaxLength = 64
        Me.KozaKana.Name = "KozaKana"
        Me.KozaKana.ShowOverflowTip = True
        Me.KozaKana.Size = New System.Drawing.Size(320, 22)
        Me.KozaKana.TabIndex = 13
        '
        'Label11
        '
        Me.Label11.BackColor = System.Drawing.Color.FromArgb(CType(CType(239, Byte), Integer), CType(CType(254, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.Label11.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label11.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label11.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label11.Location = New System.Drawing.Point(22, 74)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(60, 22)
        Me.Label11.TabIndex = 71
        Me.Label11.Text = "漢字"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label12
        '
        Me.Label12.BackColor = System.Drawing.Color.FromArgb(CType(CType(239, Byte), Integer), CType(CType(254, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.Label12.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label12.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label12.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label12.Location = New System.Drawing.Point(22, 50)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(60, 22)
        Me.Label12.TabIndex = 70
        Me.Label12.Text = "カナ"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label13
        '
        Me.Label13.BackColor = System.Drawing.Color.FromArgb(CType(CType(239, Byte), Integer), CType(CType(254, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.Label13.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label13.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label13.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label13.Location = New System.Drawing.Point(2, 50)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(20, 48)
        Me.Label13.TabIndex = 69
        Me.Label13.Text = "名称"
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'KozaNo
        '
        Me.KozaNo.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PAIDFURIBindingSource, "KozaNo", True))
        Me.KozaNo.Fields.DecimalPart.MaxDigits = 0
        Me.KozaNo.Fields.IntegerPart.GroupSeparator = Global.Microsoft.VisualBasic.ChrW(0)
        Me.KozaNo.Fields.IntegerPart.GroupSizes = New Integer() {0}
        Me.KozaNo.Fields.IntegerPart.MaxDigits = 8
        Me.KozaNo.Location = New System.Drawing.Point(222, 26)
        Me.KozaNo.Name = "KozaNo"
        Me.KozaNo.Size = New System.Drawing.Size(80, 22)
        Me.KozaNo.TabIndex = 12
        '
        'Y_Code
        '
        Me.Y_Code.AutoGenerateColumns = False
        Me.Y_Code.DataBindings.Add(New System.Windows.Forms.Binding("Tag", Me.PAIDFURIBindingSource, "Y_Code", True))
        Me.Y_Code.DataMember = "PAIDYOKIN"
        Me.Y_Code.DataSource = Me.PaiderNewDataSet
        Me.Y_Code.DropDown.Size = New System.Drawing.Size(100, 60)
        Me.Y_Code.ListColumns.AddRange(New GrapeCity.Win.Editors.ListColumn() {Me.ListColumn13, Me.ListColumn17})
        Me.Y_Code.Location = New System.Drawing.Point(162, 26)
        Me.Y_Code.Name = "Y_Code"
        Me.Y_Code.ShowOverflowTip = True
        Me.Y_Code.SideButtons.AddRange(New GrapeCity.Win.Editors.SideButtonBase() {Me.DropDownButton4})
        Me.Y_Code.Size = New System.Drawing.Size(60, 22)
        Me.Y_Code.TabIndex = 11
        Me.Y_Code.TextSubItemIndex = 1
        '
        'ListColumn13
        '
        Me.ListColumn13.DataDisplayType = GrapeCity.Win.Editors.DataDisplayType.GridView
        Me.ListColumn13.DataPropertyName = "Code"
        Me.ListColumn13.Header.Text = "ｺｰﾄﾞ"
        Me.ListColumn13.Width = 40
        '
        'ListColumn17
        '
        Me.ListColumn17.DataDisplayType = GrapeCity.Win.Editors.DataDisplayType.GridView
        Me.ListColumn17.DataPropertyName = "RName"
        Me.ListColumn17.Header.Text = "預金名"
        Me.ListColumn17.Width = 80
        '
        'DropDownButton4
        '
        '
        'GcBL_Code
        '
        Me.GcBL_Code.AutoGenerateColumns = False
        Me.GcBL_Code.DataBindings.Add(New System.Windows.Forms.Binding("Tag", Me.PAIDFURIBindingSource, "BL_Code", True))
        Me.GcBL_Code.DataMember = "PAIDSITEN"
        Me.GcBL_Code.DataSource = Me.PaiderNewDataSet
        Me.GcBL_Code.DropDown.Size = New System.Drawing.Size(140, 100)
        Me.GcBL_Code.ListColumns.AddRange(New GrapeCity.Win.Editors.ListColumn() {Me.ListColumn9, Me.ListColumn12})
        Me.GcBL_Code.Location = New System.Drawing.Point(82, 26)
        Me.GcBL_Code.Name = "GcBL_Code"
        Me.GcBL_Code.ShowOverflowTip = True
        Me.GcBL_Code.SideButtons.AddRange(New GrapeCity.Win.Editors.SideButtonBase() {Me.DropDownButton3})
        Me.GcBL_Code.Size = New System.Drawing.Size(80, 22)
        Me.GcBL_Code.TabIndex = 10
        Me.GcBL_Code.TextSubItemIndex = 1
        '
        'ListColumn9
        '
        Me.ListColumn9.DataDisplayType = GrapeCity.Win.Editors.DataDisplayType.GridView
        Me.ListColumn9.DataPropertyName = "Code"
        Me.ListColumn9.Header.Text = "ｺｰﾄﾞ"
        Me.ListColumn9.Width = 40
        '
        'ListColumn12
        '
        Me.ListColumn12.DataDisplayType = GrapeCity.Win.Editors.DataDisplayType.GridView
        Me.ListColumn12.DataPropertyName = "Name"
        Me.ListColumn12.Header.Text = "支店名"
        Me.ListColumn12.Width = 100
        '
        'DropDownButton3
        '
        '
        'GcBK_Code
        '
        Me.GcBK_Code.AutoGenerateColumns = False
        Me.GcBK_Code.DataBindings.Add(New System.Windows.Forms.Binding("Tag", Me.PAIDFURIBindingSource, "BK_Code", True))
        Me.GcBK_Code.DataMember = "PAIDGINKO"
        Me.GcBK_Code.DataSource = Me.PaiderNewDataSet
        Me.GcBK_Code.DropDown.Size = New System.Drawing.Size(140, 100)
        Me.GcBK_Code.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GcBK_Code.ListColumns.AddRange(New GrapeCity.Win.Editors.ListColumn() {Me.ListColumn1, Me.ListColumn5})
        Me.GcBK_Code.Location = New System.Drawing.Point(2, 26)
        Me.GcBK_Code.Name = "GcBK_Code"
        Me.GcBK_Code.ShowOverflowTip = True
        Me.GcBK_Code.SideButtons.AddRange(New GrapeCity.Win.Editors.SideButtonBase() {Me.DropDownButton1})
        Me.GcBK_Code.Size = New System.Drawing.Size(80, 22)
        Me.GcBK_Code.TabIndex = 9
        Me.GcBK_Code.TextSubItemIndex = 1
        '
        'ListColumn1
        '
        Me.ListColumn1.DataDisplayType = GrapeCity.Win.Editors.DataDisplayType.GridView
        Me.ListColumn1.DataPropertyName = "Code"
        Me.ListColumn1.Header.Text = "ｺｰﾄﾞ"
        Me.ListColumn1.Width = 40
        '
        'ListColumn5
        '
        Me.ListColumn5.DataDisplayType = GrapeCity.Win.Editors.DataDisplayType.GridView
        Me.ListColumn5.DataPropertyName = "Name"
        Me.ListColumn5.Header.Text = "銀行名"
        Me.ListColumn5.Width = 100
        '
        'DropDownButton1
        '
        '
        'Label10
        '
        Me.Label10.BackColor = System.Drawing.Color.FromArgb(CType(CType(239, Byte), Integer), CType(CType(254, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.Label10.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label10.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label10.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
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
        Me.Label9.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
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
        Me.Label8.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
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
        Me.Label7.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label7.Location = New System.Drawing.Point(2, 2)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(80, 22)
        Me.Label7.TabIndex = 60
        Me.Label7.Text = "金融機関名"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.FromArgb(CType(CType(239, Byte), Integer), CType(CType(254, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.Panel2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel2.Controls.Add(Me.Code)
        Me.Panel2.Controls.Add(Me.Label47)
        Me.Panel2.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Panel2.Location = New System.Drawing.Point(258, 123)
        Me.Panel2.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(163, 32)
        Me.Panel2.TabIndex = 10
        '
        'Code
        '
        Me.Code.AutoGenerateColumns = False
        Me.Code.ContentAlignment = System.Drawing.ContentAlignment.MiddleRight
        Me.Code.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PAIDFURIBindingSource, "Code", True))
        Me.Code.DataMember = "PAIDFURI"
        Me.Code.DataSource = Me.PaiderFuriDS
        Me.Code.DropDown.Size = New System.Drawing.Size(200, 120)
        Me.Code.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Code.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Code.ListColumns.AddRange(New GrapeCity.Win.Editors.ListColumn() {Me.ListColumn8, Me.ListColumn10})
        Me.Code.Location = New System.Drawing.Point(64, 2)
        Me.Code.MaxLength = 6
        Me.Code.Name = "Code"
        Me.Code.ShowOverflowTip = True
        Me.Code.SideButtons.AddRange(New GrapeCity.Win.Editors.SideButtonBase() {Me.DropDownButton2})
        Me.Code.Size = New System.Drawing.Size(73, 22)
        Me.Code.TabIndex = 0
        '
        'PaiderFuriDS
        '
        Me.PaiderFuriDS.DataSetName = "PaiderFuriDS"
        Me.PaiderFuriDS.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'ListColumn8
        '
        Me.ListColumn8.DataDisplayType = GrapeCity.Win.Editors.DataDisplayType.GridView
        Me.ListColumn8.DataPropertyName = "Code"
        Me.ListColumn8.Header.Text = "ｺｰﾄﾞ"
        Me.ListColumn8.Width = 40
        '
        'ListColumn10
        '
        Me.ListColumn10.DataDisplayType = GrapeCity.Win.Editors.DataDisplayType.GridView
        Me.ListColumn10.DataPropertyName = "Name"
        Me.ListColumn10.Header.Text = "支払先名"
        Me.ListColumn10.Width = 160
        '
        'DropDownButton2
        '
        '
        'Label47
        '
        Me.Label47.BackColor = System.Drawing.Color.FromArgb(CType(CType(239, Byte), Integer), CType(CType(254, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.Label47.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label47.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label47.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label47.Location = New System.Drawing.Point(4, 2)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(60, 22)
        Me.Label47.TabIndex = 52
        Me.Label47.Text = "コード"
        Me.Label47.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel4
        '
        Me.Panel4.BackColor = System.Drawing.Color.FromArgb(CType(CType(239, Byte), Integer), CType(CType(254, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.Panel4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel4.Controls.Add(Me.KubunRB2)
        Me.Panel4.Controls.Add(Me.KubunRB1)
        Me.Panel4.Controls.Add(Me.Kubun)
        Me.Panel4.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Panel4.Location = New System.Drawing.Point(258, 85)
        Me.Panel4.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(248, 32)
        Me.Panel4.TabIndex = 50
        '
        'KubunRB2
        '
        Me.KubunRB2.AutoSize = True
        Me.KubunRB2.Location = New System.Drawing.Point(173, 4)
        Me.KubunRB2.Name = "KubunRB2"
        Me.KubunRB2.Size = New System.Drawing.Size(55, 19)
        Me.KubunRB2.TabIndex = 2
        Me.KubunRB2.TabStop = True
        Me.KubunRB2.Text = "社員"
        Me.KubunRB2.UseVisualStyleBackColor = True
        '
        'KubunRB1
        '
        Me.KubunRB1.AutoSize = True
        Me.KubunRB1.Location = New System.Drawing.Point(106, 4)
        Me.KubunRB1.Name = "KubunRB1"
        Me.KubunRB1.Size = New System.Drawing.Size(55, 19)
        Me.KubunRB1.TabIndex = 1
        Me.KubunRB1.TabStop = True
        Me.KubunRB1.Text = "一般"
        Me.KubunRB1.UseVisualStyleBackColor = True
        '
        'Kubun
        '
        Me.Kubun.BackColor = System.Drawing.Color.FromArgb(CType(CType(239, Byte), Integer), CType(CType(254, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.Kubun.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Kubun.DataBindings.Add(New System.Windows.Forms.Binding("Tag", Me.PAIDFURIBindingSource, "Kubun", True))
        Me.Kubun.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Kubun.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Kubun.Location = New System.Drawing.Point(4, 2)
        Me.Kubun.Name = "Kubun"
        Me.Kubun.Size = New System.Drawing.Size(91, 22)
        Me.Kubun.TabIndex = 52
        Me.Kubun.Text = "支払先区分"
        Me.Kubun.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel5
        '
        Me.Panel5.BackColor = System.Drawing.Color.FromArgb(CType(CType(239, Byte), Integer), CType(CType(254, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.Panel5.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel5.Controls.Add(Me.KojyoKin)
        Me.Panel5.Controls.Add(Me.Label38)
        Me.Panel5.Controls.Add(Me.KojyoKbn)
        Me.Panel5.Controls.Add(Me.Label15)
        Me.Panel5.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Panel5.Location = New System.Drawing.Point(258, 545)
        Me.Panel5.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(558, 32)
        Me.Panel5.TabIndex = 54
        '
        'KojyoKin
        '
        Me.KojyoKin.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.PAIDFURIBindingSource, "KojyoKin", True))
        Me.KojyoKin.Fields.DecimalPart.MaxDigits = 0
        Me.KojyoKin.Fields.IntegerPart.GroupSizes = New Integer() {3, 0}
        Me.KojyoKin.Fields.IntegerPart.MaxDigits = 4
        Me.KojyoKin.Fields.SignSuffix.NegativePattern = "円"
        Me.KojyoKin.Fields.SignSuffix.PositivePattern = "円"
        Me.KojyoKin.Location = New System.Drawing.Point(435, 4)
        Me.KojyoKin.Name = "KojyoKin"
        Me.KojyoKin.Size = New System.Drawing.Size(60, 22)
        Me.KojyoKin.TabIndex = 16
        '
        'Label38
        '
        Me.Label38.BackColor = System.Drawing.Color.FromArgb(CType(CType(239, Byte), Integer), CType(CType(254, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.Label38.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label38.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label38.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label38.Location = New System.Drawing.Point(321, 3)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(107, 22)
        Me.Label38.TabIndex = 93
        Me.Label38.Text = "振込料控除額"
        Me.Label38.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'KojyoKbn
        '
        Me.KojyoKbn.DataBindings.Add(New System.Windows.Forms.Binding("Tag", Me.PAIDFURIBindingSource, "KojyoKbn", True))
        Me.KojyoKbn.DataMember = "PAIDTORI"
        Me.KojyoKbn.DropDown.Size = New System.Drawing.Size(160, 60)
        Me.KojyoKbn.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.KojyoKbn.ImeMode = System.Windows.Forms.ImeMode.NoControl
        SubItem1.Value = "非控除"
        SubItem2.Value = "1"
        ListItem1.SubItems.AddRange(New GrapeCity.Win.Editors.SubItem() {SubItem1, SubItem2})
        SubItem3.Value = "控除－自動計算"
        SubItem4.Value = "2"
        ListItem2.SubItems.AddRange(New GrapeCity.Win.Editors.SubItem() {SubItem3, SubItem4})
        SubItem5.Value = "控除－定額"
        SubItem6.Value = "3"
        ListItem3.SubItems.AddRange(New GrapeCity.Win.Editors.SubItem() {SubItem5, SubItem6})
        Me.KojyoKbn.Items.AddRange(New GrapeCity.Win.Editors.ListItem() {ListItem1, ListItem2, ListItem3})
        Me.KojyoKbn.ListHeaderPane.Height = 22
        Me.KojyoKbn.ListHeaderPane.Visible = False
        Me.KojyoKbn.Location = New System.Drawing.Point(136, 2)
        Me.KojyoKbn.MaxLength = 255
        Me.KojyoKbn.Name = "KojyoKbn"
        Me.KojyoKbn.ShowOverflowTip = True
        Me.KojyoKbn.SideButtons.AddRange(New GrapeCity.Win.Editors.SideButtonBase() {Me.DropDownButton6})
        Me.KojyoKbn.Size = New System.Drawing.Size(160, 22)
        Me.KojyoKbn.TabIndex = 15
        '
        'DropDownButton6
        '
        '
        'Label15
        '
        Me.Label15.BackColor = System.Drawing.Color.FromArgb(CType(CType(239, Byte), Integer), CType(CType(254, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.Label15.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label15.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label15.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label15.Location = New System.Drawing.Point(4, 2)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(128, 22)
        Me.Label15.TabIndex = 52
        Me.Label15.Text = "振込料控除区分"
        Me.Label15.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label68
        '
        Me.Label68.BackColor = System.Drawing.Color.FromArgb(CType(CType(239, Byte), Integer), CType(CType(254, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.Label68.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label68.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label68.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label68.Location = New System.Drawing.Point(252, 373)
        Me.Label68.Name = "Label68"
        Me.Label68.Size = New System.Drawing.Size(180, 22)
        Me.Label68.TabIndex = 99
        Me.Label68.Text = "★口座情報"
        '
        'Label67
        '
        Me.Label67.BackColor = System.Drawing.Color.FromArgb(CType(CType(239, Byte), Integer), CType(CType(254, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.Label67.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label67.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label67.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label67.Location = New System.Drawing.Point(252, 166)
        Me.Label67.Name = "Label67"
        Me.Label67.Size = New System.Drawing.Size(180, 22)
        Me.Label67.TabIndex = 100
        Me.Label67.Text = "★振込先個別情報"
        '
        'Label16
        '
        Me.Label16.BackColor = System.Drawing.Color.FromArgb(CType(CType(239, Byte), Integer), CType(CType(254, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.Label16.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label16.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label16.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label16.Location = New System.Drawing.Point(252, 522)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(230, 22)
        Me.Label16.TabIndex = 101
        Me.Label16.Text = "★振込料控除情報"
        '
        'Panel8
        '
        Me.Panel8.AutoSize = True
        Me.Panel8.Controls.Add(Me.ButtonDelete)
        Me.Panel8.Controls.Add(Me.ButtonMenu)
        Me.Panel8.Controls.Add(Me.ButtonKosin)
        Me.Panel8.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Panel8.Location = New System.Drawing.Point(346, 596)
        Me.Panel8.Name = "Panel8"
        Me.Panel8.Size = New System.Drawing.Size(324, 48)
        Me.Panel8.TabIndex = 55
        '
        'ButtonDelete
        '
        Me.ButtonDelete.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ButtonDelete.Location = New System.Drawing.Point(112, 8)
        Me.ButtonDelete.Name = "ButtonDelete"
        Me.ButtonDelete.Size = New System.Drawing.Size(96, 32)
        Me.ButtonDelete.TabIndex = 18
        Me.ButtonDelete.Text = "削除"
        '
        'ButtonMenu
        '
        Me.ButtonMenu.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ButtonMenu.Location = New System.Drawing.Point(216, 8)
        Me.ButtonMenu.Name = "ButtonMenu"
        Me.ButtonMenu.Size = New System.Drawing.Size(96, 32)
        Me.ButtonMenu.TabIndex = 19
        Me.ButtonMenu.Text = "メニュー"
        '
        'ButtonKosin
        '
        Me.ButtonKosin.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ButtonKosin.Location = New System.Drawing.Point(8, 8)
        Me.ButtonKosin.Name = "ButtonKosin"
        Me.ButtonKosin.Size = New System.Drawing.Size(96, 32)
        Me.ButtonKosin.TabIndex = 17
        Me.ButtonKosin.Text = "更新"
        '
        'PAIDFURITableAdapter
        '
        Me.PAIDFURITableAdapter.ClearBeforeFill = True
        '
        'PaidFuriForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(239, Byte), Integer), CType(CType(254, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(1016, 734)
        Me.Controls.Add(Me.Panel8)
        Me.Controls.Add(Me.Label16)
        Me.Controls.Add(Me.Label67)
        Me.Controls.Add(Me.Label68)
        Me.Controls.Add(Me.Panel5)
        Me.Controls.Add(Me.Panel4)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.Panel3)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Mode)
        Me.Font = New System.Drawing.Font("ＭＳ Ｐ明朝", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Margin = New System.Windows.Forms.Padding(4)
        Me.Name = "PaidFuriForm"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "振込先マスター"
        Me.Panel1.ResumeLayout(False)
        CType(Me.Fax, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PAIDFURIBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PaiderNewDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Tel, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Jyusyo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Ubin, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TKana, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel3.ResumeLayout(False)
        CType(Me.KozaName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KozaKana, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KozaNo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Y_Code, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GcBL_Code, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GcBK_Code, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel2.ResumeLayout(False)
        CType(Me.Code, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PaiderFuriDS, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel4.ResumeLayout(False)
        Me.Panel4.PerformLayout()
        Me.Panel5.ResumeLayout(False)
        CType(Me.KojyoKin, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KojyoKbn, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel8.ResumeLayout(False)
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
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents KozaName As GrapeCity.Win.Editors.GcTextBox
    Friend WithEvents KozaKana As GrapeCity.Win.Editors.GcTextBox
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents KozaNo As GrapeCity.Win.Editors.GcNumber
    Friend WithEvents Y_Code As GrapeCity.Win.Editors.GcComboBox
    Friend WithEvents DropDownButton4 As GrapeCity.Win.Editors.DropDownButton
    Friend WithEvents GcBL_Code As GrapeCity.Win.Editors.GcComboBox
    Friend WithEvents DropDownButton3 As GrapeCity.Win.Editors.DropDownButton
    Friend WithEvents GcBK_Code As GrapeCity.Win.Editors.GcComboBox
    Friend WithEvents DropDownButton1 As GrapeCity.Win.Editors.DropDownButton
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents Code As GrapeCity.Win.Editors.GcComboBox
    Friend WithEvents DropDownButton2 As GrapeCity.Win.Editors.DropDownButton
    Friend WithEvents Label47 As System.Windows.Forms.Label
    Friend WithEvents Panel4 As System.Windows.Forms.Panel
    Friend WithEvents Kubun As System.Windows.Forms.Label
    Friend WithEvents Panel5 As System.Windows.Forms.Panel
    Friend WithEvents KojyoKbn As GrapeCity.Win.Editors.GcComboBox
    Friend WithEvents DropDownButton6 As GrapeCity.Win.Editors.DropDownButton
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label38 As System.Windows.Forms.Label
    Friend WithEvents KojyoKin As GrapeCity.Win.Editors.GcNumber
    Friend WithEvents Label68 As System.Windows.Forms.Label
    Friend WithEvents Label67 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents KubunRB1 As System.Windows.Forms.RadioButton
    Friend WithEvents KubunRB2 As System.Windows.Forms.RadioButton
    Friend WithEvents Panel8 As System.Windows.Forms.Panel
    Friend WithEvents ButtonDelete As System.Windows.Forms.Button
    Friend WithEvents ButtonMenu As System.Windows.Forms.Button
    Friend WithEvents ButtonKosin As System.Windows.Forms.Button
    Friend WithEvents PaiderNewDataSet As BankPaider.PaiderNewDataSet
    Friend WithEvents PAIDFURIBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents PAIDFURITableAdapter As BankPaider.PaiderNewDataSetTableAdapters.PAIDFURITableAdapter
    Friend WithEvents ListColumn2 As GrapeCity.Win.Editors.ListColumn
    Friend WithEvents ListColumn4 As GrapeCity.Win.Editors.ListColumn
    Friend WithEvents GcIme1 As GrapeCity.Win.Editors.GcIme
    Friend WithEvents ListColumn1 As GrapeCity.Win.Editors.ListColumn
    Friend WithEvents ListColumn5 As GrapeCity.Win.Editors.ListColumn
    Friend WithEvents PaiderFuriDS As BankPaider.PaiderFuriDS
    Friend WithEvents ListColumn8 As GrapeCity.Win.Editors.ListColumn
    Friend WithEvents ListColumn10 As GrapeCity.Win.Editors.ListColumn
    Friend WithEvents ListColumn9 As GrapeCity.Win.Editors.ListColumn
    Friend WithEvents ListColumn12 As GrapeCity.Win.Editors.ListColumn
    Friend WithEvents ListColumn13 As GrapeCity.Win.Editors.ListColumn
    Friend WithEvents ListColumn17 As GrapeCity.Win.Editors.ListColumn
End Class
