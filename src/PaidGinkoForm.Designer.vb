<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class PaidGinkoForm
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
        Me.components = New System.ComponentModel.Container()
        Dim NumberCellType7 As FarPoint.Win.Spread.CellType.NumberCellType = New FarPoint.Win.Spread.CellType.NumberCellType()
        Dim TextCellType35 As FarPoint.Win.Spread.CellType.TextCellType = New FarPoint.Win.Spread.CellType.TextCellType()
        Dim TextCellType36 As FarPoint.Win.Spread.CellType.TextCellType = New FarPoint.Win.Spread.CellType.TextCellType()
        Dim NumberCellType8 As FarPoint.Win.Spread.CellType.NumberCellType = New FarPoint.Win.Spread.CellType.NumberCellType()
        Dim TextCellType37 As FarPoint.Win.Spread.CellType.TextCellType = New FarPoint.Win.Spread.CellType.TextCellType()
        Dim TextCellType38 As FarPoint.Win.Spread.CellType.TextCellType = New FarPoint.Win.Spread.CellType.TextCellType()
        Dim NumberCellType9 As FarPoint.Win.Spread.CellType.NumberCellType = New FarPoint.Win.Spread.CellType.NumberCellType()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(PaidGinkoForm))
        Me.Mode = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.FpSpread1 = New FarPoint.Win.Spread.FpSpread()
        Me.ContextMenuStrip1 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.SpreadRowDelete = New System.Windows.Forms.ToolStripMenuItem()
        Me.FpSpread1_Sheet1 = New FarPoint.Win.Spread.SheetView()
        Me.FpSpread1_Sheet2 = New FarPoint.Win.Spread.SheetView()
        Me.PaiderNewDataSet = New BankPaider.PaiderNewDataSet()
        Me.Panel5 = New System.Windows.Forms.Panel()
        Me.ButtonMenu = New System.Windows.Forms.Button()
        Me.ButtonKosin = New System.Windows.Forms.Button()
        Me.PaidGinkoTableAdapter = New BankPaider.PaiderNewDataSetTableAdapters.PAIDGINKOTableAdapter()
        Me.PaidKikanTableAdapter = New BankPaider.PaiderNewDataSetTableAdapters.PAIDKIKANTableAdapter()
        Me.GcIme1 = New GrapeCity.Win.Editors.GcIme()
        CType(Me.FpSpread1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ContextMenuStrip1.SuspendLayout()
        CType(Me.FpSpread1_Sheet1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FpSpread1_Sheet2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PaiderNewDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel5.SuspendLayout()
        Me.SuspendLayout()
        '
        'Mode
        '
        Me.Mode.BackColor = System.Drawing.Color.White
        Me.Mode.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Mode.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Mode.Location = New System.Drawing.Point(494, 20)
        Me.Mode.Name = "Mode"
        Me.Mode.Size = New System.Drawing.Size(91, 45)
        Me.Mode.TabIndex = 37
        Me.Mode.Text = "更　新"
        Me.Mode.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label1.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 18.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label1.ForeColor = System.Drawing.SystemColors.Highlight
        Me.Label1.Location = New System.Drawing.Point(208, 20)
        Me.Label1.Margin = New System.Windows.Forms.Padding(6, 0, 6, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(288, 45)
        Me.Label1.TabIndex = 36
        Me.Label1.Text = "金融機関名マスター"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'FpSpread1
        '
        Me.FpSpread1.About = "3.0.2006.2005"
        Me.FpSpread1.AccessibleDescription = "FpSpread1, Sheet2, Row 0, Column 0, "
        Me.FpSpread1.BackColor = System.Drawing.SystemColors.Control
        Me.FpSpread1.ButtonDrawMode = FarPoint.Win.Spread.ButtonDrawModes.CurrentCell
        Me.FpSpread1.ContextMenuStrip = Me.ContextMenuStrip1
        Me.FpSpread1.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.FpSpread1.HorizontalScrollBarPolicy = FarPoint.Win.Spread.ScrollBarPolicy.Always
        Me.FpSpread1.Location = New System.Drawing.Point(227, 90)
        Me.FpSpread1.Name = "FpSpread1"
        Me.FpSpread1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.FpSpread1.Sheets.AddRange(New FarPoint.Win.Spread.SheetView() {Me.FpSpread1_Sheet1, Me.FpSpread1_Sheet2})
        Me.FpSpread1.Size = New System.Drawing.Size(338, 360)
        Me.FpSpread1.TabIndex = 38
        Me.FpSpread1.TabStripPolicy = FarPoint.Win.Spread.TabStripPolicy.Never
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
        Me.FpSpread1_Sheet1.ColumnHeader.RowCount = 2
        Me.FpSpread1_Sheet1.RowCount = 0
        Me.FpSpread1_Sheet1.AutoGenerateColumns = False
        Me.FpSpread1_Sheet1.ColumnHeader.Cells.Get(0, 0).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.FpSpread1_Sheet1.ColumnHeader.Cells.Get(0, 0).RowSpan = 2
        Me.FpSpread1_Sheet1.ColumnHeader.Cells.Get(0, 0).Value = "コード"
        Me.FpSpread1_Sheet1.ColumnHeader.Cells.Get(0, 0).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.FpSpread1_Sheet1.ColumnHeader.Cells.Get(0, 1).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.FpSpread1_Sheet1.ColumnHeader.Cells.Get(0, 1).RowSpan = 2
        Me.FpSpread1_Sheet1.ColumnHeader.Cells.Get(0, 1).Value = "金融機関名"
        Me.FpSpread1_Sheet1.ColumnHeader.Cells.Get(0, 1).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.FpSpread1_Sheet1.ColumnHeader.Cells.Get(0, 2).RowSpan = 2
        Me.FpSpread1_Sheet1.ColumnHeader.Cells.Get(0, 2).Value = "略称"
        Me.FpSpread1_Sheet1.ColumnHeader.Cells.Get(0, 3).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.FpSpread1_Sheet1.ColumnHeader.Cells.Get(0, 3).RowSpan = 2
        Me.FpSpread1_Sheet1.ColumnHeader.Cells.Get(0, 3).Value = "略称"
        Me.FpSpread1_Sheet1.ColumnHeader.Cells.Get(0, 3).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        NumberCellType7.DecimalPlaces = 0
        NumberCellType7.MaximumValue = 9999.0R
        NumberCellType7.MinimumValue = 1.0R
        Me.FpSpread1_Sheet1.Columns.Get(0).CellType = NumberCellType7
        Me.FpSpread1_Sheet1.Columns.Get(0).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.FpSpread1_Sheet1.Columns.Get(0).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.FpSpread1_Sheet1.Columns.Get(0).Width = 50.0!
        TextCellType35.MaxLength = 20
        Me.FpSpread1_Sheet1.Columns.Get(1).CellType = TextCellType35
        Me.FpSpread1_Sheet1.Columns.Get(1).Width = 180.0!
        Me.FpSpread1_Sheet1.Columns.Get(2).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.FpSpread1_Sheet1.Columns.Get(2).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.FpSpread1_Sheet1.Columns.Get(2).Width = 50.0!
        Me.FpSpread1_Sheet1.Columns.Get(3).CellType = TextCellType36
        Me.FpSpread1_Sheet1.Columns.Get(3).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.FpSpread1_Sheet1.Columns.Get(3).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.FpSpread1_Sheet1.Columns.Get(3).Visible = False
        Me.FpSpread1_Sheet1.Columns.Get(3).Width = 50.0!
        Me.FpSpread1_Sheet1.DataAutoSizeColumns = False
        Me.FpSpread1_Sheet1.PrintInfo.ZoomFactor = 1.0!
        Me.FpSpread1_Sheet1.RowHeader.Columns.Default.Resizable = True
        Me.FpSpread1_Sheet1.Rows.Default.Height = 18.0!
        Me.FpSpread1_Sheet1.ReferenceStyle = FarPoint.Win.Spread.Model.ReferenceStyle.A1
        Me.FpSpread1.SetActiveViewport(0, 1, 0)
        '
        'FpSpread1_Sheet2
        '
        Me.FpSpread1_Sheet2.Reset()
        Me.FpSpread1_Sheet2.SheetName = "Sheet2"
        Me.FpSpread1_Sheet2.ReferenceStyle = FarPoint.Win.Spread.Model.ReferenceStyle.R1C1
        Me.FpSpread1_Sheet2.ColumnCount = 4
        Me.FpSpread1_Sheet2.Columns.Get(0).CellType = NumberCellType8
        Me.FpSpread1_Sheet2.Columns.Get(0).DataField = "Code"
        Me.FpSpread1_Sheet2.Columns.Get(1).CellType = TextCellType37
        Me.FpSpread1_Sheet2.Columns.Get(1).DataField = "Kana"
        Me.FpSpread1_Sheet2.Columns.Get(2).CellType = TextCellType38
        Me.FpSpread1_Sheet2.Columns.Get(2).DataField = "Name"
        Me.FpSpread1_Sheet2.Columns.Get(3).CellType = NumberCellType9
        Me.FpSpread1_Sheet2.Columns.Get(3).DataField = "Ryaku"
        Me.FpSpread1_Sheet2.DataMember = "PAIDGINKO"
        Me.FpSpread1_Sheet2.DataSource = Me.PaiderNewDataSet
        Me.FpSpread1_Sheet2.PrintInfo.ZoomFactor = 1.0!
        Me.FpSpread1_Sheet2.RowHeader.Columns.Default.Resizable = True
        Me.FpSpread1_Sheet2.RowHeader.Columns.Default.Width = 29.0!
        Me.FpSpread1_Sheet2.ReferenceStyle = FarPoint.Win.Spread.Model.ReferenceStyle.A1
        Me.FpSpread1.SetActiveViewport(1, 1, 0)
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
        Me.Panel5.Controls.Add(Me.ButtonKosin)
        Me.Panel5.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Panel5.Location = New System.Drawing.Point(280, 489)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(232, 48)
        Me.Panel5.TabIndex = 85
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
        'PaidGinkoTableAdapter
        '
        Me.PaidGinkoTableAdapter.ClearBeforeFill = True
        '
        'PaidKikanTableAdapter
        '
        Me.PaidKikanTableAdapter.ClearBeforeFill = True
        '
        'GcIme1
        '
        '
        'PaidGinkoForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(239, Byte), Integer), CType(CType(254, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(792, 566)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Panel5)
        Me.Controls.Add(Me.FpSpread1)
        Me.Controls.Add(Me.Mode)
        Me.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Name = "PaidGinkoForm"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "金融機関名マスター"
        CType(Me.FpSpread1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ContextMenuStrip1.ResumeLayout(False)
        CType(Me.FpSpread1_Sheet1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FpSpread1_Sheet2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PaiderNewDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel5.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Mode As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents FpSpread1 As FarPoint.Win.Spread.FpSpread
    Friend WithEvents FpSpread1_Sheet1 As FarPoint.Win.Spread.SheetView
    Friend WithEvents Panel5 As System.Windows.Forms.Panel
    Friend WithEvents ButtonMenu As System.Windows.Forms.Button
    Friend WithEvents ButtonKosin As System.Windows.Forms.Button
    Friend WithEvents PaidGinkoTableAdapter As PaiderNewDataSetTableAdapters.PAIDGINKOTableAdapter
    Friend WithEvents FpSpread1_Sheet2 As FarPoint.Win.Spread.SheetView
    Friend WithEvents PaiderNewDataSet As BankPaider.PaiderNewDataSet
    Friend WithEvents PaidKikanTableAdapter As PaiderNewDataSetTableAdapters.PAIDKIKANTableAdapter
    Friend WithEvents ContextMenuStrip1 As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents SpreadRowDelete As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents GcIme1 As GrapeCity.Win.Editors.GcIme
End Class
