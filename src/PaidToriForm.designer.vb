Partial Class PaidToriForm
    Inherits System.Windows.Forms.Form

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim ListItem27 As GrapeCity.Win.Editors.ListItem = New GrapeCity.Win.Editors.ListItem()
        Dim SubItem7 As GrapeCity.Win.Editors.SubItem = New GrapeCity.Win.Editors.SubItem()
        Dim SubItem8 As GrapeCity.Win.Editors.SubItem = New GrapeCity.Win.Editors.SubItem()
        Dim ListItem28 As GrapeCity.Win.Editors.ListItem = New GrapeCity.Win.Editors.ListItem()
        Dim SubItem9 As GrapeCity.Win.Editors.SubItem = New GrapeCity.Win.Editors.SubItem()
        Dim SubItem10 As GrapeCity.Win.Editors.SubItem = New GrapeCity.Win.Editors.SubItem()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Mode = New System.Windows.Forms.Label()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Fax = New GrapeCity.Win.Editors.GcTextBox()
        Me.PAIDTORIBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.PaiderNewDataSet = New BankPaider.PaiderNewDataSet()
        Me.Tel = New GrapeCity.Win.Editors.GcTextBox()
        Me.Label66 = New System.Windows.Forms.Label()
        Me.Label65 = New System.Windows.Forms.Label()
        Me.Jyusyo = New GrapeCity.Win.Editors.GcTextBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Ubin = New GrapeCity.Win.Editors.GcTextBox()
        Me.TName = New GrapeCity.Win.Editors.GcTextBox()
        Me.TKana = New GrapeCity.Win.Editors.GcTextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.Code = New GrapeCity.Win.Editors.GcComboBox(Me.components)
        Me.PaiderToriDS = New BankPaider.PaiderToriDS()
        Me.ListColumn1 = New GrapeCity.Win.Editors.ListColumn()
        Me.ListColumn3 = New GrapeCity.Win.Editors.ListColumn()
        Me.DropDownButton2 = New GrapeCity.Win.Editors.DropDownButton()
        Me.Label47 = New System.Windows.Forms.Label()
        Me.PaiderNewDataSetBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.GcShortcut1 = New GrapeCity.Win.Editors.GcShortcut()
        Me.GcBK_Code = New GrapeCity.Win.Editors.GcComboBox(Me.components)
        Me.ListColumn4 = New GrapeCity.Win.Editors.ListColumn()
        Me.ListColumn6 = New GrapeCity.Win.Editors.ListColumn()
        Me.DropDownButton1 = New GrapeCity.Win.Editors.DropDownButton()
        Me.GcBL_Code = New GrapeCity.Win.Editors.GcComboBox(Me.components)
        Me.ListColumn7 = New GrapeCity.Win.Editors.ListColumn()
        Me.ListColumn9 = New GrapeCity.Win.Editors.ListColumn()
        Me.DropDownButton3 = New GrapeCity.Win.Editors.DropDownButton()
        Me.Y_Code = New GrapeCity.Win.Editors.GcComboBox(Me.components)
        Me.ListColumn8 = New GrapeCity.Win.Editors.ListColumn()
        Me.ListColumn12 = New GrapeCity.Win.Editors.ListColumn()
        Me.DropDownButton4 = New GrapeCity.Win.Editors.DropDownButton()
        Me.KozaNo = New GrapeCity.Win.Editors.GcNumber(Me.components)
        Me.KozaName = New GrapeCity.Win.Editors.GcTextBox()
        Me.KozaKana = New GrapeCity.Win.Editors.GcTextBox()
        Me.FD_Umu = New GrapeCity.Win.Editors.GcComboBox(Me.components)
        Me.DropDownButton6 = New GrapeCity.Win.Editors.DropDownButton()
        Me.FD_CpCode = New GrapeCity.Win.Editors.GcTextBox()
        Me.FD_FileName = New GrapeCity.Win.Editors.GcTextBox()
        Me.FD_FolderName = New GrapeCity.Win.Editors.GcTextBox()
        Me.FX_Umu = New GrapeCity.Win.Editors.GcComboBox(Me.components)
        Me.DropDownButton7 = New GrapeCity.Win.Editors.DropDownButton()
        Me.FX_CpCode = New GrapeCity.Win.Editors.GcTextBox()
        Me.FX_TelNo = New GrapeCity.Win.Editors.GcTextBox()
        Me.FX_SendMax = New GrapeCity.Win.Editors.GcNumber(Me.components)
        Me.FX_TubanMax = New GrapeCity.Win.Editors.GcNumber(Me.components)
        Me.FX_SgTrkMax = New GrapeCity.Win.Editors.GcNumber(Me.components)
        Me.FX_KyTrkMax = New GrapeCity.Win.Editors.GcNumber(Me.components)
        Me.FX_SndMaxOneCal = New GrapeCity.Win.Editors.GcNumber(Me.components)
        Me.Hik_Kin = New GrapeCity.Win.Editors.GcNumber(Me.components)
        Me.K1_Kin = New GrapeCity.Win.Editors.GcNumber(Me.components)
        Me.K2_Kin = New GrapeCity.Win.Editors.GcNumber(Me.components)
        Me.K3_Kin = New GrapeCity.Win.Editors.GcNumber(Me.components)
        Me.Hik_Code = New GrapeCity.Win.Editors.GcComboBox(Me.components)
        Me.DropDownButton5 = New GrapeCity.Win.Editors.DropDownButton()
        Me.K1_Code = New GrapeCity.Win.Editors.GcComboBox(Me.components)
        Me.DropDownButton8 = New GrapeCity.Win.Editors.DropDownButton()
        Me.K2_Code = New GrapeCity.Win.Editors.GcComboBox(Me.components)
        Me.DropDownButton9 = New GrapeCity.Win.Editors.DropDownButton()
        Me.K3_Code = New GrapeCity.Win.Editors.GcComboBox(Me.components)
        Me.DropDownButton10 = New GrapeCity.Win.Editors.DropDownButton()
        Me.FD_K1_DokoDoten = New GrapeCity.Win.Editors.GcNumber(Me.components)
        Me.FD_K1_DokoTaten = New GrapeCity.Win.Editors.GcNumber(Me.components)
        Me.FD_K2_DokoTaten = New GrapeCity.Win.Editors.GcNumber(Me.components)
        Me.FD_K2_DokoDoten = New GrapeCity.Win.Editors.GcNumber(Me.components)
        Me.FD_K3_DokoTaten = New GrapeCity.Win.Editors.GcNumber(Me.components)
        Me.FD_K3_DokoDoten = New GrapeCity.Win.Editors.GcNumber(Me.components)
        Me.FD_K3_Tako = New GrapeCity.Win.Editors.GcNumber(Me.components)
        Me.FD_K2_Tako = New GrapeCity.Win.Editors.GcNumber(Me.components)
        Me.FD_K1_Tako = New GrapeCity.Win.Editors.GcNumber(Me.components)
        Me.FAX_K3_Tako = New GrapeCity.Win.Editors.GcNumber(Me.components)
        Me.FAX_K2_Tako = New GrapeCity.Win.Editors.GcNumber(Me.components)
        Me.FAX_K1_Tako = New GrapeCity.Win.Editors.GcNumber(Me.components)
        Me.FAX_K3_DokoTaten = New GrapeCity.Win.Editors.GcNumber(Me.components)
        Me.FAX_K3_DokoDoten = New GrapeCity.Win.Editors.GcNumber(Me.components)
        Me.FAX_K2_DokoTaten = New GrapeCity.Win.Editors.GcNumber(Me.components)
        Me.FAX_K2_DokoDoten = New GrapeCity.Win.Editors.GcNumber(Me.components)
        Me.FAX_K1_DokoTaten = New GrapeCity.Win.Editors.GcNumber(Me.components)
        Me.FAX_K1_DokoDoten = New GrapeCity.Win.Editors.GcNumber(Me.components)
        Me.FX_StartTime = New GrapeCity.Win.Editors.GcDate(Me.components)
        Me.FX_EndTime = New GrapeCity.Win.Editors.GcDate(Me.components)
        Me.PA_K3_DokoTaten = New GrapeCity.Win.Editors.GcNumber(Me.components)
        Me.PA_K3_DokoDoten = New GrapeCity.Win.Editors.GcNumber(Me.components)
        Me.PA_K2_DokoTaten = New GrapeCity.Win.Editors.GcNumber(Me.components)
        Me.PA_K2_DokoDoten = New GrapeCity.Win.Editors.GcNumber(Me.components)
        Me.PA_K1_DokoTaten = New GrapeCity.Win.Editors.GcNumber(Me.components)
        Me.PA_K1_DokoDoten = New GrapeCity.Win.Editors.GcNumber(Me.components)
        Me.PA_K3_Tako = New GrapeCity.Win.Editors.GcNumber(Me.components)
        Me.PA_K2_Tako = New GrapeCity.Win.Editors.GcNumber(Me.components)
        Me.PA_K1_Tako = New GrapeCity.Win.Editors.GcNumber(Me.components)
        Me.DataLeng = New GrapeCity.Win.Editors.GcComboBox(Me.components)
        Me.DropDownButton11 = New GrapeCity.Win.Editors.DropDownButton()
        Me.CrLfUmu = New GrapeCity.Win.Editors.GcComboBox(Me.components)
        Me.DropDownButton12 = New GrapeCity.Win.Editors.DropDownButton()
        Me.EofUmu = New GrapeCity.Win.Editors.GcComboBox(Me.components)
        Me.DropDownButton13 = New GrapeCity.Win.Editors.DropDownButton()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.Label35 = New System.Windows.Forms.Label()
        Me.Label34 = New System.Windows.Forms.Label()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.Panel5 = New System.Windows.Forms.Panel()
        Me.FAX_PL = New System.Windows.Forms.Panel()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.FD_PL = New System.Windows.Forms.Panel()
        Me.Label76 = New System.Windows.Forms.Label()
        Me.Label75 = New System.Windows.Forms.Label()
        Me.Label41 = New System.Windows.Forms.Label()
        Me.FolderBtn = New System.Windows.Forms.Button()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.Panel6 = New System.Windows.Forms.Panel()
        Me.Label49 = New System.Windows.Forms.Label()
        Me.Label50 = New System.Windows.Forms.Label()
        Me.FD_K3_LBL = New System.Windows.Forms.Label()
        Me.Label46 = New System.Windows.Forms.Label()
        Me.Label48 = New System.Windows.Forms.Label()
        Me.Label45 = New System.Windows.Forms.Label()
        Me.Label44 = New System.Windows.Forms.Label()
        Me.Label37 = New System.Windows.Forms.Label()
        Me.Label38 = New System.Windows.Forms.Label()
        Me.Label39 = New System.Windows.Forms.Label()
        Me.FD_K2_LBL = New System.Windows.Forms.Label()
        Me.FD_K1_LBL = New System.Windows.Forms.Label()
        Me.Label42 = New System.Windows.Forms.Label()
        Me.Label43 = New System.Windows.Forms.Label()
        Me.Panel7 = New System.Windows.Forms.Panel()
        Me.Label52 = New System.Windows.Forms.Label()
        Me.Label53 = New System.Windows.Forms.Label()
        Me.FX_K3_LBL = New System.Windows.Forms.Label()
        Me.Label54 = New System.Windows.Forms.Label()
        Me.Label55 = New System.Windows.Forms.Label()
        Me.Label56 = New System.Windows.Forms.Label()
        Me.Label57 = New System.Windows.Forms.Label()
        Me.Label58 = New System.Windows.Forms.Label()
        Me.Label59 = New System.Windows.Forms.Label()
        Me.Label60 = New System.Windows.Forms.Label()
        Me.FX_K2_LBL = New System.Windows.Forms.Label()
        Me.FX_K1_LBL = New System.Windows.Forms.Label()
        Me.Label63 = New System.Windows.Forms.Label()
        Me.Label64 = New System.Windows.Forms.Label()
        Me.GcIme1 = New GrapeCity.Win.Editors.GcIme()
        Me.Label67 = New System.Windows.Forms.Label()
        Me.Label68 = New System.Windows.Forms.Label()
        Me.Label69 = New System.Windows.Forms.Label()
        Me.Label70 = New System.Windows.Forms.Label()
        Me.Panel8 = New System.Windows.Forms.Panel()
        Me.ButtonDelete = New System.Windows.Forms.Button()
        Me.ButtonMenu = New System.Windows.Forms.Button()
        Me.ButtonKosin = New System.Windows.Forms.Button()
        Me.PAIDTORITableAdapter = New BankPaider.PaiderNewDataSetTableAdapters.PAIDTORITableAdapter()
        Me.Panel9 = New System.Windows.Forms.Panel()
        Me.Label36 = New System.Windows.Forms.Label()
        Me.Label40 = New System.Windows.Forms.Label()
        Me.PP_K3_LBL = New System.Windows.Forms.Label()
        Me.Label51 = New System.Windows.Forms.Label()
        Me.Label61 = New System.Windows.Forms.Label()
        Me.Label62 = New System.Windows.Forms.Label()
        Me.Label71 = New System.Windows.Forms.Label()
        Me.Label72 = New System.Windows.Forms.Label()
        Me.Label73 = New System.Windows.Forms.Label()
        Me.Label74 = New System.Windows.Forms.Label()
        Me.PP_K2_LBL = New System.Windows.Forms.Label()
        Me.PP_K1_LBL = New System.Windows.Forms.Label()
        Me.Label77 = New System.Windows.Forms.Label()
        Me.Label78 = New System.Windows.Forms.Label()
        Me.Panel1.SuspendLayout()
        CType(Me.Fax, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PAIDTORIBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PaiderNewDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Tel, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Jyusyo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ubin, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TKana, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel2.SuspendLayout()
        CType(Me.Code, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PaiderToriDS, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PaiderNewDataSetBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GcBK_Code, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GcBL_Code, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Y_Code, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KozaNo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KozaName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KozaKana, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FD_Umu, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FD_CpCode, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FD_FileName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FD_FolderName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FX_Umu, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FX_CpCode, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FX_TelNo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FX_SendMax, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FX_TubanMax, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FX_SgTrkMax, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FX_KyTrkMax, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FX_SndMaxOneCal, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Hik_Kin, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.K1_Kin, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.K2_Kin, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.K3_Kin, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Hik_Code, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.K1_Code, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.K2_Code, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.K3_Code, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FD_K1_DokoDoten, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FD_K1_DokoTaten, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FD_K2_DokoTaten, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FD_K2_DokoDoten, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FD_K3_DokoTaten, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FD_K3_DokoDoten, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FD_K3_Tako, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FD_K2_Tako, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FD_K1_Tako, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FAX_K3_Tako, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FAX_K2_Tako, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FAX_K1_Tako, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FAX_K3_DokoTaten, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FAX_K3_DokoDoten, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FAX_K2_DokoTaten, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FAX_K2_DokoDoten, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FAX_K1_DokoTaten, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FAX_K1_DokoDoten, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FX_StartTime, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FX_EndTime, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PA_K3_DokoTaten, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PA_K3_DokoDoten, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PA_K2_DokoTaten, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PA_K2_DokoDoten, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PA_K1_DokoTaten, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PA_K1_DokoDoten, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PA_K3_Tako, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PA_K2_Tako, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PA_K1_Tako, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataLeng, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CrLfUmu, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EofUmu, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel3.SuspendLayout()
        Me.Panel4.SuspendLayout()
        Me.Panel5.SuspendLayout()
        Me.FAX_PL.SuspendLayout()
        Me.FD_PL.SuspendLayout()
        Me.Panel6.SuspendLayout()
        Me.Panel7.SuspendLayout()
        Me.Panel8.SuspendLayout()
        Me.Panel9.SuspendLayout()
        Me.SuspendLayout()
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
        Me.Label1.TabIndex = 40
        Me.Label1.Text = "取引金融機関マスター"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Mode
        '
        Me.Mode.BackColor = System.Drawing.Color.White
        Me.Mode.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Mode.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Mode.Location = New System.Drawing.Point(605, 9)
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
        Me.Panel1.Location = New System.Drawing.Point(24, 84)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(500, 168)
        Me.Panel1.TabIndex = 90
        '
        'Fax
        '
        Me.Fax.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PAIDTORIBindingSource, "Fax", True))
        Me.Fax.Location = New System.Drawing.Point(282, 138)
        Me.Fax.MaxLength = 20
        Me.Fax.Name = "Fax"
        Me.GcShortcut1.SetShortcuts(Me.Fax, New GrapeCity.Win.Editors.ShortcutCollection(New System.Windows.Forms.Keys() {System.Windows.Forms.Keys.F2}, New Object() {Me.Fax}, New String() {"ShortcutClear"}))
        Me.Fax.ShowOverflowTip = True
        Me.Fax.Size = New System.Drawing.Size(120, 22)
        Me.Fax.TabIndex = 6
        '
        'PAIDTORIBindingSource
        '
        Me.PAIDTORIBindingSource.DataMember = "PAIDTORI"
        Me.PAIDTORIBindingSource.DataSource = Me.PaiderNewDataSet
        '
        'PaiderNewDataSet
        '
        Me.PaiderNewDataSet.DataSetName = "PaiderNewDataSet"
        Me.PaiderNewDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'Tel
        '
        Me.Tel.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PAIDTORIBindingSource, "Tel", True))
        Me.Tel.Location = New System.Drawing.Point(82, 138)
        Me.Tel.MaxLength = 20
        Me.Tel.Name = "Tel"
        Me.GcShortcut1.SetShortcuts(Me.Tel, New GrapeCity.Win.Editors.ShortcutCollection(New System.Windows.Forms.Keys() {System.Windows.Forms.Keys.F2}, New Object() {Me.Tel}, New String() {"ShortcutClear"}))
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
        Me.Jyusyo.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PAIDTORIBindingSource, "Jyusyo", True))
        Me.Jyusyo.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.Jyusyo.Location = New System.Drawing.Point(82, 74)
        Me.Jyusyo.MaxLength = 256
        Me.Jyusyo.Multiline = True
        Me.Jyusyo.Name = "Jyusyo"
        Me.GcShortcut1.SetShortcuts(Me.Jyusyo, New GrapeCity.Win.Editors.ShortcutCollection(New System.Windows.Forms.Keys() {System.Windows.Forms.Keys.F2}, New Object() {Me.Jyusyo}, New String() {"ShortcutClear"}))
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
        Me.Ubin.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PAIDTORIBindingSource, "Ubin", True))
        Me.Ubin.Location = New System.Drawing.Point(82, 50)
        Me.Ubin.MaxLength = 10
        Me.Ubin.Name = "Ubin"
        Me.GcShortcut1.SetShortcuts(Me.Ubin, New GrapeCity.Win.Editors.ShortcutCollection(New System.Windows.Forms.Keys() {System.Windows.Forms.Keys.F2}, New Object() {Me.Ubin}, New String() {"ShortcutClear"}))
        Me.Ubin.ShowOverflowTip = True
        Me.Ubin.Size = New System.Drawing.Size(80, 22)
        Me.Ubin.TabIndex = 3
        '
        'TName
        '
        Me.TName.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PAIDTORIBindingSource, "Name", True))
        Me.TName.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.TName.Location = New System.Drawing.Point(82, 26)
        Me.TName.MaxLength = 64
        Me.TName.Name = "TName"
        Me.GcIme1.SetReadingStringOutput(Me.TName, New GrapeCity.Win.Editors.ReadingStringOutput(Me.TKana, GrapeCity.Win.Editors.ReadingStringOutputMode.Hiragana))
        Me.GcShortcut1.SetShortcuts(Me.TName, New GrapeCity.Win.Editors.ShortcutCollection(New System.Windows.Forms.Keys() {System.Windows.Forms.Keys.F2}, New Object() {Me.TName}, New String() {"ShortcutClear"}))
        Me.TName.ShowOverflowTip = True
        Me.TName.Size = New System.Drawing.Size(320, 22)
        Me.TName.TabIndex = 2
        '
        'TKana
        '
        Me.TKana.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PAIDTORIBindingSource, "Kana", True))
        Me.TKana.ImeMode = System.Windows.Forms.ImeMode.KatakanaHalf
        Me.TKana.Location = New System.Drawing.Point(82, 2)
        Me.TKana.MaxLength = 64
        Me.TKana.Name = "TKana"
        Me.GcShortcut1.SetShortcuts(Me.TKana, New GrapeCity.Win.Editors.ShortcutCollection(New System.Windows.Forms.Keys() {System.Windows.Forms.Keys.F2}, New Object() {Me.TKana}, New String() {"ShortcutClear"}))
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
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.FromArgb(CType(CType(239, Byte), Integer), CType(CType(254, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.Panel2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel2.Controls.Add(Me.Code)
        Me.Panel2.Controls.Add(Me.Label47)
        Me.Panel2.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Panel2.Location = New System.Drawing.Point(23, 26)
        Me.Panel2.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(137, 32)
        Me.Panel2.TabIndex = 89
        '
        'Code
        '
        Me.Code.AutoGenerateColumns = False
        Me.Code.ContentAlignment = System.Drawing.ContentAlignment.MiddleRight
        Me.Code.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PAIDTORIBindingSource, "Code", True))
        Me.Code.DataMember = "PAIDTORI"
        Me.Code.DataSource = Me.PaiderToriDS
        Me.Code.DropDown.Size = New System.Drawing.Size(200, 120)
        Me.Code.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Code.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Code.ListColumns.AddRange(New GrapeCity.Win.Editors.ListColumn() {Me.ListColumn1, Me.ListColumn3})
        Me.Code.Location = New System.Drawing.Point(64, 2)
        Me.Code.MaxLength = 2
        Me.Code.Name = "Code"
        Me.Code.SideButtons.AddRange(New GrapeCity.Win.Editors.SideButtonBase() {Me.DropDownButton2})
        Me.Code.Size = New System.Drawing.Size(60, 22)
        Me.Code.TabIndex = 0
        '
        'PaiderToriDS
        '
        Me.PaiderToriDS.DataSetName = "PaiderToriDS"
        Me.PaiderToriDS.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'ListColumn1
        '
        Me.ListColumn1.DataDisplayType = GrapeCity.Win.Editors.DataDisplayType.InputBox
        Me.ListColumn1.DataPropertyName = "Code"
        Me.ListColumn1.Header.Text = "ｺｰﾄﾞ"
        Me.ListColumn1.Width = 40
        '
        'ListColumn3
        '
        Me.ListColumn3.DataDisplayType = GrapeCity.Win.Editors.DataDisplayType.InputBox
        Me.ListColumn3.DataPropertyName = "Name"
        Me.ListColumn3.Header.Text = "取引銀行名"
        Me.ListColumn3.Width = 160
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
        'PaiderNewDataSetBindingSource
        '
        Me.PaiderNewDataSetBindingSource.DataSource = Me.PaiderNewDataSet
        Me.PaiderNewDataSetBindingSource.Position = 0
        '
        'GcBK_Code
        '
        Me.GcBK_Code.AutoGenerateColumns = False
        Me.GcBK_Code.DataBindings.Add(New System.Windows.Forms.Binding("Tag", Me.PAIDTORIBindingSource, "BK_Code", True))
        Me.GcBK_Code.DataMember = "PAIDGINKO"
        Me.GcBK_Code.DataSource = Me.PaiderNewDataSet
        Me.GcBK_Code.DropDown.Size = New System.Drawing.Size(140, 100)
        Me.GcBK_Code.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GcBK_Code.ListColumns.AddRange(New GrapeCity.Win.Editors.ListColumn() {Me.ListColumn4, Me.ListColumn6})
        Me.GcBK_Code.Location = New System.Drawing.Point(2, 26)
        Me.GcBK_Code.Name = "GcBK_Code"
        Me.GcShortcut1.SetShortcuts(Me.GcBK_Code, New GrapeCity.Win.Editors.ShortcutCollection(New System.Windows.Forms.Keys() {System.Windows.Forms.Keys.F2}, New Object() {Me.GcBK_Code}, New String() {"ShortcutClear"}))
        Me.GcBK_Code.ShowOverflowTip = True
        Me.GcBK_Code.SideButtons.AddRange(New GrapeCity.Win.Editors.SideButtonBase() {Me.DropDownButton1})
        Me.GcBK_Code.Size = New System.Drawing.Size(80, 22)
        Me.GcBK_Code.TabIndex = 7
        Me.GcBK_Code.TextSubItemIndex = 1
        '
        'ListColumn4
        '
        Me.ListColumn4.DataDisplayType = GrapeCity.Win.Editors.DataDisplayType.InputBox
        Me.ListColumn4.DataPropertyName = "Code"
        Me.ListColumn4.Header.Text = "ｺｰﾄﾞ"
        Me.ListColumn4.Width = 40
        '
        'ListColumn6
        '
        Me.ListColumn6.DataDisplayType = GrapeCity.Win.Editors.DataDisplayType.InputBox
        Me.ListColumn6.DataPropertyName = "Name"
        Me.ListColumn6.DefaultSubItem.ContentAlignment = System.Drawing.ContentAlignment.MiddleLeft
        Me.ListColumn6.Header.Text = "銀行名"
        Me.ListColumn6.Width = 100
        '
        'GcBL_Code
        '
        Me.GcBL_Code.AutoGenerateColumns = False
        Me.GcBL_Code.DataBindings.Add(New System.Windows.Forms.Binding("Tag", Me.PAIDTORIBindingSource, "BL_Code", True))
        Me.GcBL_Code.DataMember = "PAIDSITEN"
        Me.GcBL_Code.DataSource = Me.PaiderNewDataSet
        Me.GcBL_Code.DropDown.Size = New System.Drawing.Size(140, 100)
        Me.GcBL_Code.ListColumns.AddRange(New GrapeCity.Win.Editors.ListColumn() {Me.ListColumn7, Me.ListColumn9})
        Me.GcBL_Code.Location = New System.Drawing.Point(82, 26)
        Me.GcBL_Code.Name = "GcBL_Code"
        Me.GcShortcut1.SetShortcuts(Me.GcBL_Code, New GrapeCity.Win.Editors.ShortcutCollection(New System.Windows.Forms.Keys() {System.Windows.Forms.Keys.F2}, New Object() {Me.GcBL_Code}, New String() {"ShortcutClear"}))
        Me.GcBL_Code.ShowOverflowTip = True
        Me.GcBL_Code.SideButtons.AddRange(New GrapeCity.Win.Editors.SideButtonBase() {Me.DropDownButton3})
        Me.GcBL_Code.Size = New System.Drawing.Size(80, 22)
        Me.GcBL_Code.TabIndex = 8
        Me.GcBL_Code.TextSubItemIndex = 1
        '
        'ListColumn7
        '
        Me.ListColumn7.DataDisplayType = GrapeCity.Win.Editors.DataDisplayType.InputBox
        Me.ListColumn7.DataPropertyName = "Code"
        Me.ListColumn7.Header.Text = "ｺｰﾄﾞ"
        Me.ListColumn7.Width = 40
        '
        'ListColumn9
        '
        Me.ListColumn9.DataDisplayType = GrapeCity.Win.Editors.DataDisplayType.InputBox
        Me.ListColumn9.DataPropertyName = "Name"
        Me.ListColumn9.Header.Text = "支店名"
        Me.ListColumn9.Width = 100
        '
        'Y_Code
        '
        Me.Y_Code.AutoGenerateColumns = False
        Me.Y_Code.DataBindings.Add(New System.Windows.Forms.Binding("Tag", Me.PAIDTORIBindingSource, "Y_Code", True))
        Me.Y_Code.DataMember = "PAIDYOKIN"
        Me.Y_Code.DataSource = Me.PaiderNewDataSet
        Me.Y_Code.DropDown.Size = New System.Drawing.Size(100, 60)
        Me.Y_Code.ListColumns.AddRange(New GrapeCity.Win.Editors.ListColumn() {Me.ListColumn8, Me.ListColumn12})
        Me.Y_Code.Location = New System.Drawing.Point(162, 26)
        Me.Y_Code.Name = "Y_Code"
        Me.GcShortcut1.SetShortcuts(Me.Y_Code, New GrapeCity.Win.Editors.ShortcutCollection(New System.Windows.Forms.Keys() {System.Windows.Forms.Keys.F2}, New Object() {Me.Y_Code}, New String() {"ShortcutClear"}))
        Me.Y_Code.ShowOverflowTip = True
        Me.Y_Code.SideButtons.AddRange(New GrapeCity.Win.Editors.SideButtonBase() {Me.DropDownButton4})
        Me.Y_Code.Size = New System.Drawing.Size(60, 22)
        Me.Y_Code.TabIndex = 9
        Me.Y_Code.TextSubItemIndex = 1
        '
        'ListColumn8
        '
        Me.ListColumn8.DataDisplayType = GrapeCity.Win.Editors.DataDisplayType.InputBox
        Me.ListColumn8.DataPropertyName = "Code"
        Me.ListColumn8.Header.Text = "ｺｰﾄﾞ"
        Me.ListColumn8.Width = 40
        '
        'ListColumn12
        '
        Me.ListColumn12.DataDisplayType = GrapeCity.Win.Editors.DataDisplayType.InputBox
        Me.ListColumn12.DataPropertyName = "RName"
        Me.ListColumn12.Header.Text = "預金名"
        Me.ListColumn12.Width = 80
        '
        'KozaNo
        '
        Me.KozaNo.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PAIDTORIBindingSource, "KozaNo", True))
        Me.KozaNo.Fields.DecimalPart.MaxDigits = 0
        Me.KozaNo.Fields.IntegerPart.GroupSeparator = Global.Microsoft.VisualBasic.ChrW(0)
        Me.KozaNo.Fields.IntegerPart.GroupSizes = New Integer() {0}
        Me.KozaNo.Fields.IntegerPart.MaxDigits = 8
        Me.KozaNo.Location = New System.Drawing.Point(222, 26)
        Me.KozaNo.Name = "KozaNo"
        Me.GcShortcut1.SetShortcuts(Me.KozaNo, New GrapeCity.Win.Editors.ShortcutCollection(New System.Windows.Forms.Keys() {System.Windows.Forms.Keys.F2}, New Object() {Me.KozaNo}, New String() {"SetZero"}))
        Me.KozaNo.Size = New System.Drawing.Size(80, 22)
        Me.KozaNo.TabIndex = 10
        '
        'KozaName
        '
        Me.KozaName.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PAIDTORIBindingSource, "KozaName", True))
        Me.KozaName.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.KozaName.Location = New System.Drawing.Point(82, 74)
        Me.KozaName.MaxLength = 64
        Me.KozaName.Name = "KozaName"
        Me.GcIme1.SetReadingStringOutput(Me.KozaName, New GrapeCity.Win.Editors.ReadingStringOutput(Me.KozaKana, GrapeCity.Win.Editors.ReadingStringOutputMode.Hiragana))
        Me.GcShortcut1.SetShortcuts(Me.KozaName, New GrapeCity.Win.Editors.ShortcutCollection(New System.Windows.Forms.Keys() {System.Windows.Forms.Keys.F2}, New Object() {Me.KozaName}, New String() {"ShortcutClear"}))
        Me.KozaName.ShowOverflowTip = True
        Me.KozaName.Size = New System.Drawing.Size(320, 22)
        Me.KozaName.TabIndex = 12
        '
        'KozaKana
        '
        Me.KozaKana.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PAIDTORIBindingSource, "KozaKana", True))
        Me.KozaKana.ImeMode = System.Windows.Forms.ImeMode.KatakanaHalf
        Me.KozaKana.Location = New System.Drawing.Point(82, 50)
        Me.KozaKana.MaxLength = 64
        Me.KozaKana.Name = "KozaKana"
        Me.GcShortcut1.SetShortcuts(Me.KozaKana, New GrapeCity.Win.Editors.ShortcutCollection(New System.Windows.Forms.Keys() {System.Windows.Forms.Keys.F2}, New Object() {Me.KozaKana}, New String() {"ShortcutClear"}))
        Me.KozaKana.ShowOverflowTip = True
        Me.KozaKana.Size = New System.Drawing.Size(320, 22)
        Me.KozaKana.TabIndex = 11
        '
        'FD_Umu
        '
        Me.FD_Umu.DataBindings.Add(New System.Windows.Forms.Binding("Tag", Me.PAIDTORIBindingSource, "FD_Umu", True))
        SubItem7.Value = "有"
        SubItem8.Value = "1"
        ListItem27.SubItems.AddRange(New GrapeCity.Win.Editors.SubItem() {SubItem7, SubItem8})
        SubItem9.Value = "無"
        SubItem10.Value = "2"
        ListItem28.SubItems.AddRange(New GrapeCity.Win.Editors.SubItem() {SubItem9, SubItem10})
        Me.FD_Umu.Items.AddRange(New GrapeCity.Win.Editors.ListItem() {ListItem27, ListItem28})
        Me.FD_Umu.ListHeaderPane.Height = 22
        Me.FD_Umu.ListHeaderPane.Visible = False
        Me.FD_Umu.Location = New System.Drawing.Point(16, 28)
        Me.FD_Umu.Name = "FD_Umu"
        Me.GcShortcut1.SetShortcuts(Me.FD_Umu, New GrapeCity.Win.Editors.ShortcutCollection(New System.Windows.Forms.Keys() {System.Windows.Forms.Keys.F2}, New Object() {Me.FD_Umu}, New String() {"ShortcutClear"}))
        Me.FD_Umu.ShowOverflowTip = True
        Me.FD_Umu.SideButtons.AddRange(New GrapeCity.Win.Editors.SideButtonBase() {Me.DropDownButton6})
        Me.FD_Umu.Size = New System.Drawing.Size(40, 22)
        Me.FD_Umu.TabIndex = 13
        Me.FD_Umu.Tag = ""
        '
        'FD_CpCode
        '
        Me.FD_CpCode.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PAIDTORIBindingSource, "FD_CpCode", True))
        Me.FD_CpCode.Location = New System.Drawing.Point(136, 4)
        Me.FD_CpCode.MaxLength = 10
        Me.FD_CpCode.Name = "FD_CpCode"
        Me.GcShortcut1.SetShortcuts(Me.FD_CpCode, New GrapeCity.Win.Editors.ShortcutCollection(New System.Windows.Forms.Keys() {System.Windows.Forms.Keys.F2}, New Object() {Me.FD_CpCode}, New String() {"ShortcutClear"}))
        Me.FD_CpCode.ShowOverflowTip = True
        Me.FD_CpCode.Size = New System.Drawing.Size(134, 22)
        Me.FD_CpCode.TabIndex = 14
        '
        'FD_FileName
        '
        Me.FD_FileName.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PAIDTORIBindingSource, "FD_FileName", True))
        Me.FD_FileName.Location = New System.Drawing.Point(136, 28)
        Me.FD_FileName.MaxLength = 32
        Me.FD_FileName.Name = "FD_FileName"
        Me.GcShortcut1.SetShortcuts(Me.FD_FileName, New GrapeCity.Win.Editors.ShortcutCollection(New System.Windows.Forms.Keys() {System.Windows.Forms.Keys.F2}, New Object() {Me.FD_FileName}, New String() {"ShortcutClear"}))
        Me.FD_FileName.ShowOverflowTip = True
        Me.FD_FileName.Size = New System.Drawing.Size(195, 22)
        Me.FD_FileName.TabIndex = 15
        '
        'FD_FolderName
        '
        Me.FD_FolderName.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PAIDTORIBindingSource, "FD_FolderName", True))
        Me.FD_FolderName.Location = New System.Drawing.Point(136, 52)
        Me.FD_FolderName.MaxLength = 256
        Me.FD_FolderName.Name = "FD_FolderName"
        Me.GcShortcut1.SetShortcuts(Me.FD_FolderName, New GrapeCity.Win.Editors.ShortcutCollection(New System.Windows.Forms.Keys() {System.Windows.Forms.Keys.F2}, New Object() {Me.FD_FolderName}, New String() {"ShortcutClear"}))
        Me.FD_FolderName.ShowOverflowTip = True
        Me.FD_FolderName.Size = New System.Drawing.Size(195, 22)
        Me.FD_FolderName.TabIndex = 16
        '
        'FX_Umu
        '
        Me.FX_Umu.DataBindings.Add(New System.Windows.Forms.Binding("Tag", Me.PAIDTORIBindingSource, "FX_Umu", True))
        Me.InitializeComponentPart2()
        Me.InitializeComponentPart3()
        Me.InitializeComponentPart4()
        Me.InitializeComponentPart5()
    End Sub


End Class
