<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class PaidSyouninForm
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
        Dim Culture_1 As System.Globalization.CultureInfo = New System.Globalization.CultureInfo("ja-JP", False)
        Me.Label1 = New System.Windows.Forms.Label
        Me.Mode = New System.Windows.Forms.Label
        Me.FpSpread1 = New FarPoint.Win.Spread.FpSpread
        Me.FpSpread1_Sheet1 = New FarPoint.Win.Spread.SheetView
        Me.Panel5 = New System.Windows.Forms.Panel
        Me.ButtonMenu = New System.Windows.Forms.Button
        Me.ButtonKosin = New System.Windows.Forms.Button
        CType(Me.FpSpread1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FpSpread1_Sheet1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel5.SuspendLayout()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label1.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 18.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label1.ForeColor = System.Drawing.SystemColors.Highlight
        Me.Label1.Location = New System.Drawing.Point(247, 32)
        Me.Label1.Margin = New System.Windows.Forms.Padding(6, 0, 6, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(288, 45)
        Me.Label1.TabIndex = 39
        Me.Label1.Text = "承認・取り止め処理"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Mode
        '
        Me.Mode.BackColor = System.Drawing.Color.White
        Me.Mode.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Mode.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Mode.Location = New System.Drawing.Point(534, 32)
        Me.Mode.Name = "Mode"
        Me.Mode.Size = New System.Drawing.Size(91, 45)
        Me.Mode.TabIndex = 40
        Me.Mode.Text = "更　新"
        Me.Mode.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'FpSpread1
        '
        Me.FpSpread1.About = "3.0.2006.2005"
        Me.FpSpread1.AccessibleDescription = "FpSpread1, Sheet1, Row 0, Column 0, 平成20年12月31日(木)"
        Me.FpSpread1.BackColor = System.Drawing.Color.FromArgb(CType(CType(239, Byte), Integer), CType(CType(254, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.FpSpread1.HorizontalScrollBarPolicy = FarPoint.Win.Spread.ScrollBarPolicy.Always
        Me.FpSpread1.Location = New System.Drawing.Point(12, 118)
        Me.FpSpread1.Name = "FpSpread1"
        Me.FpSpread1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.FpSpread1.Sheets.AddRange(New FarPoint.Win.Spread.SheetView() {Me.FpSpread1_Sheet1})
        Me.FpSpread1.Size = New System.Drawing.Size(768, 334)
        Me.FpSpread1.TabIndex = 41
        Me.FpSpread1.TabStripPolicy = FarPoint.Win.Spread.TabStripPolicy.Always
        Me.FpSpread1.TextTipPolicy = FarPoint.Win.Spread.TextTipPolicy.Floating
        Me.FpSpread1.VerticalScrollBarPolicy = FarPoint.Win.Spread.ScrollBarPolicy.AsNeeded
        '
        'FpSpread1_Sheet1
        '
        Me.FpSpread1_Sheet1.Reset()
        Me.FpSpread1_Sheet1.SheetName = "Sheet1"
        Me.FpSpread1_Sheet1.ReferenceStyle = FarPoint.Win.Spread.Model.ReferenceStyle.R1C1
        '列・行数の設定
        Me.FpSpread1_Sheet1.ColumnCount = 9
        'セル
        Me.FpSpread1_Sheet1.Cells.Get(0, 0).Value = "平成20年12月31日(木)"
        Me.FpSpread1_Sheet1.Cells.Get(0, 1).Value = "12時40分"
        Me.FpSpread1_Sheet1.Cells.Get(0, 2).ParseFormatInfo = CType(Culture_1.NumberFormat.Clone, System.IFormatProvider)
        CType(Me.FpSpread1_Sheet1.Cells.Get(0, 2).ParseFormatInfo, System.Globalization.NumberFormatInfo).NumberDecimalDigits = 0
        Me.FpSpread1_Sheet1.Cells.Get(0, 2).ParseFormatString = "n"
        Me.FpSpread1_Sheet1.Cells.Get(0, 2).Value = 1
        Me.FpSpread1_Sheet1.Cells.Get(0, 3).Value = "1回"
        Me.FpSpread1_Sheet1.Cells.Get(0, 4).Value = "5件"
        Me.FpSpread1_Sheet1.Cells.Get(0, 5).Value = "999,999,999円"
        '列ヘッダー
        Me.FpSpread1_Sheet1.ColumnHeader.Cells.Get(0, 0).Value = "依頼日"
        Me.FpSpread1_Sheet1.ColumnHeader.Cells.Get(0, 1).Value = "時間"
        Me.FpSpread1_Sheet1.ColumnHeader.Cells.Get(0, 2).Value = "通番"
        Me.FpSpread1_Sheet1.ColumnHeader.Cells.Get(0, 3).Value = "送信回数"
        Me.FpSpread1_Sheet1.ColumnHeader.Cells.Get(0, 4).Value = "件数"
        Me.FpSpread1_Sheet1.ColumnHeader.Cells.Get(0, 5).Value = "金額"
        Me.FpSpread1_Sheet1.ColumnHeader.Cells.Get(0, 6).Value = "確認書番号"
        Me.FpSpread1_Sheet1.ColumnHeader.Cells.Get(0, 7).Value = "承認"
        Me.FpSpread1_Sheet1.ColumnHeader.Cells.Get(0, 8).Value = "取止"
        Me.FpSpread1_Sheet1.ColumnHeader.Rows.Get(0).Height = 30.0!
        '列
        Me.FpSpread1_Sheet1.Columns.Get(0).Label = "依頼日"
        Me.FpSpread1_Sheet1.Columns.Get(0).Width = 160.0!
        Me.FpSpread1_Sheet1.Columns.Get(1).Label = "時間"
        Me.FpSpread1_Sheet1.Columns.Get(1).Width = 70.0!
        Me.FpSpread1_Sheet1.Columns.Get(2).Label = "通番"
        Me.FpSpread1_Sheet1.Columns.Get(2).Width = 50.0!
        Me.FpSpread1_Sheet1.Columns.Get(3).Label = "送信回数"
        Me.FpSpread1_Sheet1.Columns.Get(3).Width = 50.0!
        Me.FpSpread1_Sheet1.Columns.Get(4).Label = "件数"
        Me.FpSpread1_Sheet1.Columns.Get(4).Width = 50.0!
        Me.FpSpread1_Sheet1.Columns.Get(5).Label = "金額"
        Me.FpSpread1_Sheet1.Columns.Get(5).Width = 100.0!
        Me.FpSpread1_Sheet1.Columns.Get(6).Label = "確認書番号"
        Me.FpSpread1_Sheet1.Columns.Get(6).Width = 120.0!
        Me.FpSpread1_Sheet1.Columns.Get(7).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.FpSpread1_Sheet1.Columns.Get(7).Label = "承認"
        Me.FpSpread1_Sheet1.Columns.Get(7).Width = 50.0!
        Me.FpSpread1_Sheet1.Columns.Get(8).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.FpSpread1_Sheet1.Columns.Get(8).Label = "取止"
        Me.FpSpread1_Sheet1.Columns.Get(8).Width = 50.0!
        Me.FpSpread1_Sheet1.LockBackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.FpSpread1_Sheet1.PrintInfo.ZoomFactor = 1.0!
        Me.FpSpread1_Sheet1.RowHeader.Columns.Default.Resizable = True
        Me.FpSpread1_Sheet1.ReferenceStyle = FarPoint.Win.Spread.Model.ReferenceStyle.A1
        '
        'Panel5
        '
        Me.Panel5.AutoSize = True
        Me.Panel5.Controls.Add(Me.ButtonMenu)
        Me.Panel5.Controls.Add(Me.ButtonKosin)
        Me.Panel5.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Panel5.Location = New System.Drawing.Point(279, 474)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(240, 48)
        Me.Panel5.TabIndex = 129
        '
        'ButtonMenu
        '
        Me.ButtonMenu.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ButtonMenu.Location = New System.Drawing.Point(120, 8)
        Me.ButtonMenu.Name = "ButtonMenu"
        Me.ButtonMenu.Size = New System.Drawing.Size(96, 32)
        Me.ButtonMenu.TabIndex = 16
        Me.ButtonMenu.Text = "戻る"
        '
        'ButtonKosin
        '
        Me.ButtonKosin.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ButtonKosin.Location = New System.Drawing.Point(8, 8)
        Me.ButtonKosin.Name = "ButtonKosin"
        Me.ButtonKosin.Size = New System.Drawing.Size(96, 32)
        Me.ButtonKosin.TabIndex = 15
        Me.ButtonKosin.Text = "実行"
        '
        'PaidSyouninForm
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
        Me.Name = "PaidSyouninForm"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "振込依頼書作成⇒総合振込依頼書一覧⇒総合振込依頼書"
        CType(Me.FpSpread1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FpSpread1_Sheet1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel5.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Mode As System.Windows.Forms.Label
    Friend WithEvents FpSpread1 As FarPoint.Win.Spread.FpSpread
    Friend WithEvents FpSpread1_Sheet1 As FarPoint.Win.Spread.SheetView
    Friend WithEvents Panel5 As System.Windows.Forms.Panel
    Friend WithEvents ButtonMenu As System.Windows.Forms.Button
    Friend WithEvents ButtonKosin As System.Windows.Forms.Button
End Class
