<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class PaidFaxARForm
    Inherits System.Windows.Forms.Form

    'Form は dispose をオーバーライドしてコンポーネントのリストをクリーンアップします。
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
        Me.Label1 = New System.Windows.Forms.Label
        Me.LblMes2 = New System.Windows.Forms.Label
        Me.Viewer1 = New DataDynamics.ActiveReports.Viewer.Viewer
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.ButtonSend = New System.Windows.Forms.Button
        Me.ButtonCansel = New System.Windows.Forms.Button
        Me.ButtonEnd = New System.Windows.Forms.Button
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label1.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 18.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label1.ForeColor = System.Drawing.SystemColors.Highlight
        Me.Label1.Location = New System.Drawing.Point(236, 12)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(288, 45)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "ＦＡＸ送信"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LblMes2
        '
        Me.LblMes2.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.LblMes2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LblMes2.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LblMes2.Location = New System.Drawing.Point(25, 66)
        Me.LblMes2.Name = "LblMes2"
        Me.LblMes2.Size = New System.Drawing.Size(710, 44)
        Me.LblMes2.TabIndex = 1
        Me.LblMes2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Viewer1
        '
        Me.Viewer1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Viewer1.Location = New System.Drawing.Point(25, 118)
        Me.Viewer1.Name = "Viewer1"
        Me.Viewer1.Size = New System.Drawing.Size(710, 470)
        Me.Viewer1.TabIndex = 2
        '
        'Panel1
        '
        Me.Panel1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Panel1.Controls.Add(Me.ButtonSend)
        Me.Panel1.Controls.Add(Me.ButtonCansel)
        Me.Panel1.Controls.Add(Me.ButtonEnd)
        Me.Panel1.Location = New System.Drawing.Point(410, 596)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(325, 48)
        Me.Panel1.TabIndex = 3
        '
        'ButtonSend
        '
        Me.ButtonSend.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ButtonSend.Location = New System.Drawing.Point(12, 8)
        Me.ButtonSend.Name = "ButtonSend"
        Me.ButtonSend.Size = New System.Drawing.Size(96, 32)
        Me.ButtonSend.TabIndex = 0
        Me.ButtonSend.Text = "送信"
        '
        'ButtonCansel
        '
        Me.ButtonCansel.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ButtonCansel.Location = New System.Drawing.Point(114, 8)
        Me.ButtonCansel.Name = "ButtonCansel"
        Me.ButtonCansel.Size = New System.Drawing.Size(96, 32)
        Me.ButtonCansel.TabIndex = 1
        Me.ButtonCansel.Text = "中止"
        '
        'ButtonEnd
        '
        Me.ButtonEnd.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ButtonEnd.Location = New System.Drawing.Point(216, 8)
        Me.ButtonEnd.Name = "ButtonEnd"
        Me.ButtonEnd.Size = New System.Drawing.Size(96, 32)
        Me.ButtonEnd.TabIndex = 2
        Me.ButtonEnd.Text = "戻る"
        '
        'PaidFaxARForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(239, Byte), Integer), CType(CType(254, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(760, 656)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.Viewer1)
        Me.Controls.Add(Me.LblMes2)
        Me.Controls.Add(Me.Label1)
        Me.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Name = "PaidFaxARForm"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "ＦＡＸ送信"
        Me.Panel1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents LblMes2 As System.Windows.Forms.Label
    Friend WithEvents Viewer1 As DataDynamics.ActiveReports.Viewer.Viewer
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents ButtonSend As System.Windows.Forms.Button
    Friend WithEvents ButtonCansel As System.Windows.Forms.Button
    Friend WithEvents ButtonEnd As System.Windows.Forms.Button
End Class
