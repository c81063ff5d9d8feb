<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class PaidSihaReadForm
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.Mode = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.FpSpread1 = New FarPoint.Win.Spread.FpSpread
        Me.FpSpread1_Sheet1 = New FarPoint.Win.Spread.SheetView
        Me.Panel5 = New System.Windows.Forms.Panel
        Me.ButtonMenu = New System.Windows.Forms.Button
        CType(Me.FpSpread1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FpSpread1_Sheet1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel5.SuspendLayout()
        Me.SuspendLayout()
        '
        'Mode
        '
        Me.Mode.BackColor = System.Drawing.Color.White
        Me.Mode.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Mode.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Mode.Location = New System.Drawing.Point(523, 20)
        Me.Mode.Name = "Mode"
        Me.Mode.Size = New System.Drawing.Size(91, 45)
        Me.Mode.TabIndex = 42
        Me.Mode.Text = "参　照"
        Me.Mode.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label1.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 18.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label1.ForeColor = System.Drawing.SystemColors.Highlight
        Me.Label1.Location = New System.Drawing.Point(236, 20)
        Me.Label1.Margin = New System.Windows.Forms.Padding(6, 0, 6, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(288, 45)
        Me.Label1.TabIndex = 41
        Me.Label1.Text = "支払済データ選択処理"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'FpSpread1
        '
        Me.FpSpread1.About = "3.0.2006.2005"
        Me.FpSpread1.AccessibleDescription = "FpSpread1, Sheet1, Row 0, Column 0, "
        Me.FpSpread1.BackColor = System.Drawing.Color.FromArgb(CType(CType(239, Byte), Integer), CType(CType(254, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.FpSpread1.HorizontalScrollBarPolicy = FarPoint.Win.Spread.ScrollBarPolicy.Never
        Me.FpSpread1.Location = New System.Drawing.Point(25, 113)
        Me.FpSpread1.Name = "FpSpread1"
        Me.FpSpread1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.FpSpread1.SelectionBlockOptions = FarPoint.Win.Spread.SelectionBlockOptions.Rows
        Me.FpSpread1.Sheets.AddRange(New FarPoint.Win.Spread.SheetView() {Me.FpSpread1_Sheet1})
        Me.FpSpread1.Size = New System.Drawing.Size(742, 290)
        Me.FpSpread1.TabIndex = 43
        Me.FpSpread1.TabStripPolicy = FarPoint.Win.Spread.TabStripPolicy.Always
        Me.FpSpread1.TextTipPolicy = FarPoint.Win.Spread.TextTipPolicy.Floating
        Me.FpSpread1.VerticalScrollBarPolicy = FarPoint.Win.Spread.ScrollBarPolicy.AsNeeded
        '
        'FpSpread1_Sheet1
        '
        Me.FpSpread1_Sheet1.Reset()
        Me.FpSpread1_Sheet1.SheetName = "Sheet1"
        Me.FpSpread1_Sheet1.ReferenceStyle = FarPoint.Win.Spread.Model.ReferenceStyle.R1C1
        Me.FpSpread1_Sheet1.ColumnCount = 10
        Me.FpSpread1_Sheet1.RowCount = 0
        Me.FpSpread1_Sheet1.ColumnHeader.Cells.Get(0, 0).Value = "支払番号"
        Me.FpSpread1_Sheet1.ColumnHeader.Cells.Get(0, 1).ColumnSpan = 2
        Me.FpSpread1_Sheet1.ColumnHeader.Cells.Get(0, 1).Value = "振込元金融機関"
        Me.FpSpread1_Sheet1.ColumnHeader.Cells.Get(0, 3).Value = "振込年月日"
        Me.FpSpread1_Sheet1.ColumnHeader.Cells.Get(0, 4).Value = "摘要"
        Me.FpSpread1_Sheet1.ColumnHeader.Cells.Get(0, 5).Value = "振込金額"
        Me.FpSpread1_Sheet1.ColumnHeader.Cells.Get(0, 6).Value = "件数"
        Me.FpSpread1_Sheet1.ColumnHeader.Cells.Get(0, 7).Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.FpSpread1_Sheet1.ColumnHeader.Cells.Get(0, 7).Value = "種別"
        Me.FpSpread1_Sheet1.ColumnHeader.Cells.Get(0, 8).Value = "媒体"
        Me.FpSpread1_Sheet1.ColumnHeader.Cells.Get(0, 9).Value = "登録"
        Me.FpSpread1_Sheet1.ColumnHeader.Rows.Get(0).Height = 30.0!
        Me.FpSpread1_Sheet1.Columns.Get(0).Label = "支払番号"
        Me.FpSpread1_Sheet1.Columns.Get(0).Width = 70.0!
        Me.FpSpread1_Sheet1.Columns.Get(3).Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.FpSpread1_Sheet1.Columns.Get(3).Label = "振込年月日"
        Me.FpSpread1_Sheet1.Columns.Get(3).Width = 140.0!
        Me.FpSpread1_Sheet1.Columns.Get(4).Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.FpSpread1_Sheet1.Columns.Get(4).Label = "摘要"
        Me.FpSpread1_Sheet1.Columns.Get(4).Width = 150.0!
        Me.FpSpread1_Sheet1.Columns.Get(5).Label = "振込金額"
        Me.FpSpread1_Sheet1.Columns.Get(5).Width = 100.0!
        Me.FpSpread1_Sheet1.Columns.Get(6).Label = "件数"
        Me.FpSpread1_Sheet1.Columns.Get(6).Width = 50.0!
        Me.FpSpread1_Sheet1.Columns.Get(7).Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.FpSpread1_Sheet1.Columns.Get(7).Label = "種別"
        Me.FpSpread1_Sheet1.Columns.Get(7).Width = 30.0!
        Me.FpSpread1_Sheet1.Columns.Get(8).Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.FpSpread1_Sheet1.Columns.Get(8).Label = "媒体"
        Me.FpSpread1_Sheet1.Columns.Get(8).Width = 30.0!
        Me.FpSpread1_Sheet1.Columns.Get(9).Label = "登録"
        Me.FpSpread1_Sheet1.Columns.Get(9).Width = 30.0!
        Me.FpSpread1_Sheet1.OperationMode = FarPoint.Win.Spread.OperationMode.ExtendedSelect
        Me.FpSpread1_Sheet1.PrintInfo.ZoomFactor = 1.0!
        CType(Me.FpSpread1_Sheet1.RowHeader.Columns.Default, FarPoint.Win.Spread.Column).Resizable = True
        Me.FpSpread1_Sheet1.RowHeader.Visible = False
        Me.FpSpread1_Sheet1.SelectionPolicy = FarPoint.Win.Spread.Model.SelectionPolicy.MultiRange
        Me.FpSpread1_Sheet1.SelectionUnit = FarPoint.Win.Spread.Model.SelectionUnit.Row
        Me.FpSpread1_Sheet1.ReferenceStyle = FarPoint.Win.Spread.Model.ReferenceStyle.A1
        Me.FpSpread1.SetActiveViewport(0, 1, 0)
        '
        'Panel5
        '
        Me.Panel5.AutoSize = True
        Me.Panel5.Controls.Add(Me.ButtonMenu)
        Me.Panel5.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Panel5.Location = New System.Drawing.Point(341, 456)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(111, 48)
        Me.Panel5.TabIndex = 130
        '
        'ButtonMenu
        '
        Me.ButtonMenu.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ButtonMenu.Location = New System.Drawing.Point(7, 7)
        Me.ButtonMenu.Name = "ButtonMenu"
        Me.ButtonMenu.Size = New System.Drawing.Size(96, 32)
        Me.ButtonMenu.TabIndex = 16
        Me.ButtonMenu.Text = "戻る"
        '
        'PaidSihaReadForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(239, Byte), Integer), CType(CType(254, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(792, 566)
        Me.Controls.Add(Me.Panel5)
        Me.Controls.Add(Me.FpSpread1)
        Me.Controls.Add(Me.Mode)
        Me.Controls.Add(Me.Label1)
        Me.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Margin = New System.Windows.Forms.Padding(4)
        Me.Name = "PaidSihaReadForm"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "振込依頼書作成⇒総合振込依頼書一覧⇒総合振込依頼書"
        CType(Me.FpSpread1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FpSpread1_Sheet1, System.ComponentModel.ISupportInitialize).EndInit()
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
End Class
