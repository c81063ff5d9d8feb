<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class PaidMenuForm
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
        Me.Label11 = New System.Windows.Forms.Label
        Me.btnPaidFuri = New System.Windows.Forms.Button
        Me.btnYosi = New System.Windows.Forms.Button
        Me.btnEnd = New System.Windows.Forms.Button
        Me.btnTrk = New System.Windows.Forms.Button
        Me.btnKikan = New System.Windows.Forms.Button
        Me.btnYokin = New System.Windows.Forms.Button
        Me.btnTori = New System.Windows.Forms.Button
        Me.btnFuri = New System.Windows.Forms.Button
        Me.btnJisya = New System.Windows.Forms.Button
        Me.btnGinko = New System.Windows.Forms.Button
        Me.btnSiten = New System.Windows.Forms.Button
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.SuspendLayout()
        '
        'Label11
        '
        Me.Label11.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label11.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label11.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 18.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label11.ForeColor = System.Drawing.SystemColors.Highlight
        Me.Label11.Location = New System.Drawing.Point(156, 39)
        Me.Label11.Margin = New System.Windows.Forms.Padding(6, 0, 6, 0)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(480, 33)
        Me.Label11.TabIndex = 39
        Me.Label11.Text = "Paider(FAX・FD・用紙)  総合振込システム"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'btnPaidFuri
        '
        Me.btnPaidFuri.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnPaidFuri.ForeColor = System.Drawing.Color.DarkGreen
        Me.btnPaidFuri.Location = New System.Drawing.Point(122, 120)
        Me.btnPaidFuri.Name = "btnPaidFuri"
        Me.btnPaidFuri.Size = New System.Drawing.Size(247, 40)
        Me.btnPaidFuri.TabIndex = 0
        Me.btnPaidFuri.Text = "振込依頼書作成"
        Me.btnPaidFuri.UseVisualStyleBackColor = True
        '
        'btnYosi
        '
        Me.btnYosi.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnYosi.ForeColor = System.Drawing.Color.DarkGreen
        Me.btnYosi.Location = New System.Drawing.Point(122, 260)
        Me.btnYosi.Name = "btnYosi"
        Me.btnYosi.Size = New System.Drawing.Size(247, 40)
        Me.btnYosi.TabIndex = 1
        Me.btnYosi.Text = "振込用紙作成"
        Me.btnYosi.UseVisualStyleBackColor = True
        '
        'btnEnd
        '
        Me.btnEnd.Font = New System.Drawing.Font("MS UI Gothic", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnEnd.ForeColor = System.Drawing.Color.DarkGreen
        Me.btnEnd.Location = New System.Drawing.Point(306, 497)
        Me.btnEnd.Name = "btnEnd"
        Me.btnEnd.Size = New System.Drawing.Size(180, 32)
        Me.btnEnd.TabIndex = 10
        Me.btnEnd.Text = "業務終了"
        '
        'btnTrk
        '
        Me.btnTrk.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnTrk.ForeColor = System.Drawing.Color.DarkGreen
        Me.btnTrk.Location = New System.Drawing.Point(122, 310)
        Me.btnTrk.Name = "btnTrk"
        Me.btnTrk.Size = New System.Drawing.Size(247, 40)
        Me.btnTrk.TabIndex = 2
        Me.btnTrk.Text = "登録振込作成"
        Me.btnTrk.UseVisualStyleBackColor = True
        '
        'btnKikan
        '
        Me.btnKikan.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnKikan.ForeColor = System.Drawing.Color.DarkGreen
        Me.btnKikan.Location = New System.Drawing.Point(423, 391)
        Me.btnKikan.Name = "btnKikan"
        Me.btnKikan.Size = New System.Drawing.Size(247, 40)
        Me.btnKikan.TabIndex = 5
        Me.btnKikan.Text = "金融機関種別マスター"
        Me.btnKikan.UseVisualStyleBackColor = True
        '
        'btnYokin
        '
        Me.btnYokin.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnYokin.ForeColor = System.Drawing.Color.DarkGreen
        Me.btnYokin.Location = New System.Drawing.Point(423, 345)
        Me.btnYokin.Name = "btnYokin"
        Me.btnYokin.Size = New System.Drawing.Size(247, 40)
        Me.btnYokin.TabIndex = 6
        Me.btnYokin.Text = "預金名マスター"
        Me.btnYokin.UseVisualStyleBackColor = True
        '
        'btnTori
        '
        Me.btnTori.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnTori.ForeColor = System.Drawing.Color.DarkGreen
        Me.btnTori.Location = New System.Drawing.Point(423, 260)
        Me.btnTori.Name = "btnTori"
        Me.btnTori.Size = New System.Drawing.Size(247, 40)
        Me.btnTori.TabIndex = 7
        Me.btnTori.Text = "取引金融機関マスター"
        Me.btnTori.UseVisualStyleBackColor = True
        '
        'btnFuri
        '
        Me.btnFuri.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnFuri.ForeColor = System.Drawing.Color.DarkGreen
        Me.btnFuri.Location = New System.Drawing.Point(423, 212)
        Me.btnFuri.Name = "btnFuri"
        Me.btnFuri.Size = New System.Drawing.Size(247, 40)
        Me.btnFuri.TabIndex = 8
        Me.btnFuri.Text = "振込先マスター"
        Me.btnFuri.UseVisualStyleBackColor = True
        '
        'btnJisya
        '
        Me.btnJisya.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnJisya.ForeColor = System.Drawing.Color.DarkGreen
        Me.btnJisya.Location = New System.Drawing.Point(423, 437)
        Me.btnJisya.Name = "btnJisya"
        Me.btnJisya.Size = New System.Drawing.Size(247, 40)
        Me.btnJisya.TabIndex = 9
        Me.btnJisya.Text = "自社マスター"
        Me.btnJisya.UseVisualStyleBackColor = True
        '
        'btnGinko
        '
        Me.btnGinko.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnGinko.ForeColor = System.Drawing.Color.DarkGreen
        Me.btnGinko.Location = New System.Drawing.Point(423, 120)
        Me.btnGinko.Name = "btnGinko"
        Me.btnGinko.Size = New System.Drawing.Size(247, 40)
        Me.btnGinko.TabIndex = 3
        Me.btnGinko.Text = "金融機関名マスター"
        Me.btnGinko.UseVisualStyleBackColor = True
        '
        'btnSiten
        '
        Me.btnSiten.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSiten.ForeColor = System.Drawing.Color.DarkGreen
        Me.btnSiten.Location = New System.Drawing.Point(423, 166)
        Me.btnSiten.Name = "btnSiten"
        Me.btnSiten.Size = New System.Drawing.Size(247, 40)
        Me.btnSiten.TabIndex = 4
        Me.btnSiten.Text = "店舗名マスター"
        Me.btnSiten.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.DarkGreen
        Me.Label1.Location = New System.Drawing.Point(87, 93)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(135, 24)
        Me.Label1.TabIndex = 40
        Me.Label1.Text = "★定時処理"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.DarkGreen
        Me.Label2.Location = New System.Drawing.Point(87, 228)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(135, 24)
        Me.Label2.TabIndex = 41
        Me.Label2.Text = "★随時処理"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.DarkGreen
        Me.Label3.Location = New System.Drawing.Point(386, 93)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(135, 24)
        Me.Label3.TabIndex = 42
        Me.Label3.Text = "★随時設定"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.DarkGreen
        Me.Label4.Location = New System.Drawing.Point(386, 318)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(160, 24)
        Me.Label4.TabIndex = 43
        Me.Label4.Text = "★導入時設定"
        '
        'PaidMenuForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(239, Byte), Integer), CType(CType(254, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(792, 566)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.btnSiten)
        Me.Controls.Add(Me.btnGinko)
        Me.Controls.Add(Me.btnJisya)
        Me.Controls.Add(Me.btnFuri)
        Me.Controls.Add(Me.btnTori)
        Me.Controls.Add(Me.btnYokin)
        Me.Controls.Add(Me.btnKikan)
        Me.Controls.Add(Me.btnTrk)
        Me.Controls.Add(Me.btnEnd)
        Me.Controls.Add(Me.btnYosi)
        Me.Controls.Add(Me.btnPaidFuri)
        Me.Controls.Add(Me.Label11)
        Me.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Margin = New System.Windows.Forms.Padding(4)
        Me.Name = "PaidMenuForm"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "メニュー"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents btnPaidFuri As System.Windows.Forms.Button
    Friend WithEvents btnYosi As System.Windows.Forms.Button
    Friend WithEvents btnEnd As System.Windows.Forms.Button
    Friend WithEvents btnTrk As System.Windows.Forms.Button
    Friend WithEvents btnKikan As System.Windows.Forms.Button
    Friend WithEvents btnYokin As System.Windows.Forms.Button
    Friend WithEvents btnTori As System.Windows.Forms.Button
    Friend WithEvents btnFuri As System.Windows.Forms.Button
    Friend WithEvents btnJisya As System.Windows.Forms.Button
    Friend WithEvents btnGinko As System.Windows.Forms.Button
    Friend WithEvents btnSiten As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
End Class
