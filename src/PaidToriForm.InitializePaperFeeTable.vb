Partial Public Class PaidToriForm
    Inherits System.Windows.Forms.Form

    '''-----------------------------------------------------------------------------
    ''' <summary>
    '''     デザイナ サポートに必要なメソッドです。
    ''' </summary>
    '''-----------------------------------------------------------------------------
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart5()
        '
        'Label71
        '
        Me.Label71.BackColor = System.Drawing.Color.FromArgb(CType(CType(239, Byte), Integer), CType(CType(254, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.Label71.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label71.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label71.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label71.Location = New System.Drawing.Point(70, 50)
        Me.Label71.Name = "Label71"
        Me.Label71.Size = New System.Drawing.Size(60, 22)
        Me.Label71.TabIndex = 97
        Me.Label71.Text = "同店"
        Me.Label71.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label72
        '
        Me.Label72.BackColor = System.Drawing.Color.FromArgb(CType(CType(239, Byte), Integer), CType(CType(254, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.Label72.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label72.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label72.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label72.Location = New System.Drawing.Point(8, 90)
        Me.Label72.Name = "Label72"
        Me.Label72.Size = New System.Drawing.Size(60, 22)
        Me.Label72.TabIndex = 93
        Me.Label72.Text = "他行"
        Me.Label72.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label73
        '
        Me.Label73.BackColor = System.Drawing.Color.FromArgb(CType(CType(239, Byte), Integer), CType(CType(254, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.Label73.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label73.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label73.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label73.Location = New System.Drawing.Point(8, 70)
        Me.Label73.Name = "Label73"
        Me.Label73.Size = New System.Drawing.Size(60, 22)
        Me.Label73.TabIndex = 92
        Me.Label73.Text = "同行"
        Me.Label73.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label74
        '
        Me.Label74.BackColor = System.Drawing.Color.FromArgb(CType(CType(239, Byte), Integer), CType(CType(254, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.Label74.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label74.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label74.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label74.Location = New System.Drawing.Point(8, 50)
        Me.Label74.Name = "Label74"
        Me.Label74.Size = New System.Drawing.Size(60, 22)
        Me.Label74.TabIndex = 91
        Me.Label74.Text = "金融機関"
        Me.Label74.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'PP_K2_LBL
        '
        Me.PP_K2_LBL.BackColor = System.Drawing.Color.FromArgb(CType(CType(239, Byte), Integer), CType(CType(254, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.PP_K2_LBL.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PP_K2_LBL.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.PP_K2_LBL.ForeColor = System.Drawing.SystemColors.WindowText
        Me.PP_K2_LBL.Location = New System.Drawing.Point(190, 30)
        Me.PP_K2_LBL.Name = "PP_K2_LBL"
        Me.PP_K2_LBL.Size = New System.Drawing.Size(120, 22)
        Me.PP_K2_LBL.TabIndex = 90
        Me.PP_K2_LBL.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'PP_K1_LBL
        '
        Me.PP_K1_LBL.BackColor = System.Drawing.Color.FromArgb(CType(CType(239, Byte), Integer), CType(CType(254, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.PP_K1_LBL.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PP_K1_LBL.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.PP_K1_LBL.ForeColor = System.Drawing.SystemColors.WindowText
        Me.PP_K1_LBL.Location = New System.Drawing.Point(70, 30)
        Me.PP_K1_LBL.Name = "PP_K1_LBL"
        Me.PP_K1_LBL.Size = New System.Drawing.Size(120, 22)
        Me.PP_K1_LBL.TabIndex = 89
        Me.PP_K1_LBL.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label77
        '
        Me.Label77.BackColor = System.Drawing.Color.FromArgb(CType(CType(239, Byte), Integer), CType(CType(254, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.Label77.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label77.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label77.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label77.Location = New System.Drawing.Point(8, 30)
        Me.Label77.Name = "Label77"
        Me.Label77.Size = New System.Drawing.Size(60, 22)
        Me.Label77.TabIndex = 88
        Me.Label77.Text = "区分"
        Me.Label77.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label78
        '
        Me.Label78.BackColor = System.Drawing.Color.FromArgb(CType(CType(239, Byte), Integer), CType(CType(254, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.Label78.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label78.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label78.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label78.Location = New System.Drawing.Point(2, 2)
        Me.Label78.Name = "Label78"
        Me.Label78.Size = New System.Drawing.Size(250, 22)
        Me.Label78.TabIndex = 87
        Me.Label78.Text = "④用紙振込－支払振込料テーブル"
        Me.Label78.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'PaidToriForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(239, Byte), Integer), CType(CType(254, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(1016, 734)
        Me.Controls.Add(Me.FX_EndTime)
        Me.Controls.Add(Me.Panel9)
        Me.Controls.Add(Me.FX_SndMaxOneCal)
        Me.Controls.Add(Me.FX_StartTime)
        Me.Controls.Add(Me.Panel8)
        Me.Controls.Add(Me.Panel7)
        Me.Controls.Add(Me.Label25)
        Me.Controls.Add(Me.Label26)
        Me.Controls.Add(Me.Label27)
        Me.Controls.Add(Me.Panel6)
        Me.Controls.Add(Me.Panel5)
        Me.Controls.Add(Me.Panel4)
        Me.Controls.Add(Me.Panel3)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Mode)
        Me.Controls.Add(Me.Label67)
        Me.Controls.Add(Me.Label69)
        Me.Controls.Add(Me.Label68)
        Me.Controls.Add(Me.Label70)
        Me.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Margin = New System.Windows.Forms.Padding(4)
        Me.Name = "PaidToriForm"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "取引金融機関マスター"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.Panel1.ResumeLayout(False)
        CType(Me.Fax, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PAIDTORIBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PaiderNewDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Tel, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Jyusyo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Ubin, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TKana, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel2.ResumeLayout(False)
        CType(Me.Code, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PaiderToriDS, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PaiderNewDataSetBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GcBK_Code, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GcBL_Code, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Y_Code, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KozaNo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KozaName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KozaKana, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FD_Umu, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FD_CpCode, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FD_FileName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FD_FolderName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FX_Umu, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FX_CpCode, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FX_TelNo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FX_SendMax, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FX_TubanMax, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FX_SgTrkMax, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FX_KyTrkMax, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FX_SndMaxOneCal, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Hik_Kin, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.K1_Kin, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.K2_Kin, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.K3_Kin, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Hik_Code, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.K1_Code, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.K2_Code, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.K3_Code, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FD_K1_DokoDoten, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FD_K1_DokoTaten, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FD_K2_DokoTaten, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FD_K2_DokoDoten, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FD_K3_DokoTaten, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FD_K3_DokoDoten, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FD_K3_Tako, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FD_K2_Tako, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FD_K1_Tako, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FAX_K3_Tako, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FAX_K2_Tako, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FAX_K1_Tako, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FAX_K3_DokoTaten, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FAX_K3_DokoDoten, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FAX_K2_DokoTaten, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FAX_K2_DokoDoten, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FAX_K1_DokoTaten, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FAX_K1_DokoDoten, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FX_StartTime, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FX_EndTime, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PA_K3_DokoTaten, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PA_K3_DokoDoten, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PA_K2_DokoTaten, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PA_K2_DokoDoten, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PA_K1_DokoTaten, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PA_K1_DokoDoten, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PA_K3_Tako, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PA_K2_Tako, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PA_K1_Tako, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataLeng, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CrLfUmu, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EofUmu, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel3.ResumeLayout(False)
        Me.Panel4.ResumeLayout(False)
        Me.Panel5.ResumeLayout(False)
        Me.FAX_PL.ResumeLayout(False)
        Me.FD_PL.ResumeLayout(False)
        Me.Panel6.ResumeLayout(False)
        Me.Panel7.ResumeLayout(False)
        Me.Panel8.ResumeLayout(False)
        Me.Panel9.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
