Partial Public Class PaidPrintReport
    Inherits DataDynamics.ActiveReports.ActiveReport3

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(PaidPrintReport))
        Me.PageHeader = New DataDynamics.ActiveReports.PageHeader
        Me.Title = New DataDynamics.ActiveReports.Label
        Me.Label20 = New DataDynamics.ActiveReports.Label
        Me.Label1 = New DataDynamics.ActiveReports.Label
        Me.SihaKbn = New DataDynamics.ActiveReports.TextBox
        Me.Label2 = New DataDynamics.ActiveReports.Label
        Me.Label3 = New DataDynamics.ActiveReports.Label
        Me.Label6 = New DataDynamics.ActiveReports.Label
        Me.Label7 = New DataDynamics.ActiveReports.Label
        Me.Label8 = New DataDynamics.ActiveReports.Label
        Me.Label9 = New DataDynamics.ActiveReports.Label
        Me.Label10 = New DataDynamics.ActiveReports.Label
        Me.Label11 = New DataDynamics.ActiveReports.Label
        Me.Label12 = New DataDynamics.ActiveReports.Label
        Me.Label13 = New DataDynamics.ActiveReports.Label
        Me.Label14 = New DataDynamics.ActiveReports.Label
        Me.Label15 = New DataDynamics.ActiveReports.Label
        Me.Label16 = New DataDynamics.ActiveReports.Label
        Me.Label17 = New DataDynamics.ActiveReports.Label
        Me.Label18 = New DataDynamics.ActiveReports.Label
        Me.TbkName = New DataDynamics.ActiveReports.TextBox
        Me.TbsName = New DataDynamics.ActiveReports.TextBox
        Me.TbKozaNo = New DataDynamics.ActiveReports.TextBox
        Me.Kikan = New DataDynamics.ActiveReports.TextBox
        Me.TbyName = New DataDynamics.ActiveReports.TextBox
        Me.TbKozaKana = New DataDynamics.ActiveReports.TextBox
        Me.TbKozaName = New DataDynamics.ActiveReports.TextBox
        Me.IraiDay = New DataDynamics.ActiveReports.TextBox
        Me.PayDay = New DataDynamics.ActiveReports.TextBox
        Me.GFuriKin = New DataDynamics.ActiveReports.TextBox
        Me.Tekiyo = New DataDynamics.ActiveReports.TextBox
        Me.FuriSu = New DataDynamics.ActiveReports.TextBox
        Me.SbName = New DataDynamics.ActiveReports.TextBox
        Me.BtName = New DataDynamics.ActiveReports.TextBox
        Me.ToName = New DataDynamics.ActiveReports.TextBox
        Me.PrintDay = New DataDynamics.ActiveReports.TextBox
        Me.JisyaName = New DataDynamics.ActiveReports.TextBox
        Me.Label19 = New DataDynamics.ActiveReports.Label
        Me.Page = New DataDynamics.ActiveReports.TextBox
        Me.Label21 = New DataDynamics.ActiveReports.Label
        Me.Label22 = New DataDynamics.ActiveReports.Label
        Me.Label23 = New DataDynamics.ActiveReports.Label
        Me.Label24 = New DataDynamics.ActiveReports.Label
        Me.Label25 = New DataDynamics.ActiveReports.Label
        Me.Label26 = New DataDynamics.ActiveReports.Label
        Me.Label27 = New DataDynamics.ActiveReports.Label
        Me.Label28 = New DataDynamics.ActiveReports.Label
        Me.Label29 = New DataDynamics.ActiveReports.Label
        Me.Label30 = New DataDynamics.ActiveReports.Label
        Me.Label31 = New DataDynamics.ActiveReports.Label
        Me.Label32 = New DataDynamics.ActiveReports.Label
        Me.Label33 = New DataDynamics.ActiveReports.Label
        Me.Label34 = New DataDynamics.ActiveReports.Label
        Me.Label35 = New DataDynamics.ActiveReports.Label
        Me.Label36 = New DataDynamics.ActiveReports.Label
        Me.Label37 = New DataDynamics.ActiveReports.Label
        Me.Label38 = New DataDynamics.ActiveReports.Label
        Me.Label39 = New DataDynamics.ActiveReports.Label
        Me.Ban = New DataDynamics.ActiveReports.TextBox
        Me.Detail = New DataDynamics.ActiveReports.Detail
        Me.SihaKin = New DataDynamics.ActiveReports.TextBox
        Me.Gyo = New DataDynamics.ActiveReports.TextBox
        Me.BK_Name = New DataDynamics.ActiveReports.TextBox
        Me.K_Name = New DataDynamics.ActiveReports.TextBox
        Me.BL_Name = New DataDynamics.ActiveReports.TextBox
        Me.Y_Name = New DataDynamics.ActiveReports.TextBox
        Me.KozaNo = New DataDynamics.ActiveReports.TextBox
        Me.G_Code = New DataDynamics.ActiveReports.TextBox
        Me.KjFurKin = New DataDynamics.ActiveReports.TextBox
        Me.FuriKin = New DataDynamics.ActiveReports.TextBox
        Me.SihFurKin = New DataDynamics.ActiveReports.TextBox
        Me.S_State = New DataDynamics.ActiveReports.TextBox
        Me.SndDay = New DataDynamics.ActiveReports.TextBox
        Me.SndDay_Time = New DataDynamics.ActiveReports.TextBox
        Me.TuBan = New DataDynamics.ActiveReports.TextBox
        Me.SndKaisu = New DataDynamics.ActiveReports.TextBox
        Me.CT_Evidence = New DataDynamics.ActiveReports.TextBox
        Me.KozaName = New DataDynamics.ActiveReports.TextBox
        Me.BK_Kana = New DataDynamics.ActiveReports.TextBox
        Me.BL_Kana = New DataDynamics.ActiveReports.TextBox
        Me.S_Code = New DataDynamics.ActiveReports.TextBox
        Me.KozaKana = New DataDynamics.ActiveReports.TextBox
        Me.PageFooter = New DataDynamics.ActiveReports.PageFooter
        Me.TextBox42 = New DataDynamics.ActiveReports.TextBox
        Me.SihaKin_S = New DataDynamics.ActiveReports.TextBox
        Me.KjFurKin_S = New DataDynamics.ActiveReports.TextBox
        Me.FuriKin_S = New DataDynamics.ActiveReports.TextBox
        Me.SihFurKin_S = New DataDynamics.ActiveReports.TextBox
        Me.TextBox47 = New DataDynamics.ActiveReports.TextBox
        Me.FuriSu_S = New DataDynamics.ActiveReports.TextBox
        Me.Sokei_S = New DataDynamics.ActiveReports.TextBox
        Me.TextBox50 = New DataDynamics.ActiveReports.TextBox
        Me.TextBox51 = New DataDynamics.ActiveReports.TextBox
        Me.FuriSu_G = New DataDynamics.ActiveReports.TextBox
        Me.TextBox53 = New DataDynamics.ActiveReports.TextBox
        Me.KjFurKin_G = New DataDynamics.ActiveReports.TextBox
        Me.SihaKin_G = New DataDynamics.ActiveReports.TextBox
        Me.FuriKin_G = New DataDynamics.ActiveReports.TextBox
        Me.SihFurKin_G = New DataDynamics.ActiveReports.TextBox
        Me.TextBox58 = New DataDynamics.ActiveReports.TextBox
        Me.Sokei_G = New DataDynamics.ActiveReports.TextBox
        CType(Me.Title, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label20, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SihaKbn, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label17, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label18, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbkName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbsName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbKozaNo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Kikan, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbyName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbKozaKana, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbKozaName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IraiDay, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PayDay, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GFuriKin, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Tekiyo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FuriSu, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SbName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BtName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ToName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PrintDay, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.JisyaName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label19, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Page, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label21, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label22, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label23, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label24, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label25, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label26, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label27, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label28, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label29, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label30, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label31, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label32, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label33, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label34, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label35, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label36, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label37, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label38, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label39, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ban, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SihaKin, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Gyo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BK_Name, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.K_Name, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BL_Name, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Y_Name, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KozaNo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.G_Code, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KjFurKin, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FuriKin, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SihFurKin, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.S_State, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SndDay, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SndDay_Time, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TuBan, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SndKaisu, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CT_Evidence, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KozaName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BK_Kana, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BL_Kana, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.S_Code, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KozaKana, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox42, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SihaKin_S, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KjFurKin_S, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FuriKin_S, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SihFurKin_S, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox47, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FuriSu_S, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Sokei_S, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox50, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox51, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FuriSu_G, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox53, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KjFurKin_G, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SihaKin_G, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FuriKin_G, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SihFurKin_G, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox58, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Sokei_G, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'PageHeader
        '
        Me.PageHeader.Controls.AddRange(New DataDynamics.ActiveReports.ARControl() {Me.Title, Me.Label20, Me.Label1, Me.SihaKbn, Me.Label2, Me.Label3, Me.Label6, Me.Label7, Me.Label8, Me.Label9, Me.Label10, Me.Label11, Me.Label12, Me.Label13, Me.Label14, Me.Label15, Me.Label16, Me.Label17, Me.Label18, Me.TbkName, Me.TbsName, Me.TbKozaNo, Me.Kikan, Me.TbyName, Me.TbKozaKana, Me.TbKozaName, Me.IraiDay, Me.PayDay, Me.GFuriKin, Me.Tekiyo, Me.FuriSu, Me.SbName, Me.BtName, Me.ToName, Me.PrintDay, Me.JisyaName, Me.Label19, Me.Page, Me.Label21, Me.Label22, Me.Label23, Me.Label24, Me.Label25, Me.Label26, Me.Label27, Me.Label28, Me.Label29, Me.Label30, Me.Label31, Me.Label32, Me.Label33, Me.Label34, Me.Label35, Me.Label36, Me.Label37, Me.Label38, Me.Label39, Me.Ban})
        Me.PageHeader.Height = 2.244094!
        Me.PageHeader.Name = "PageHeader"
        '
        'Title
        '
        Me.Title.Border.BottomColor = System.Drawing.Color.Black
        Me.Title.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Title.Border.LeftColor = System.Drawing.Color.Black
        Me.Title.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Title.Border.RightColor = System.Drawing.Color.Black
        Me.Title.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Title.Border.TopColor = System.Drawing.Color.Black
        Me.Title.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Title.Height = 0.3149607!
        Me.Title.HyperLink = Nothing
        Me.Title.Left = 2.957636!
        Me.Title.Name = "Title"
        Me.Title.Style = "text-align: center; font-weight: bold; background-color: #FFE0C0; font-size: 20.25" & _
            "pt; font-family: ＭＳ Ｐゴシック; "
        Me.Title.Text = "総合振込依頼書"
        Me.Title.Top = 0.1574803!
        Me.Title.Width = 5.511811!
        '
        'Label20
        '
        Me.Label20.Border.BottomColor = System.Drawing.Color.Black
        Me.Label20.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label20.Border.LeftColor = System.Drawing.Color.Black
        Me.Label20.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label20.Border.RightColor = System.Drawing.Color.Black
        Me.Label20.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label20.Border.TopColor = System.Drawing.Color.Black
        Me.Label20.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label20.Height = 0.3149607!
        Me.Label20.HyperLink = Nothing
        Me.Label20.Left = 0.5511811!
        Me.Label20.Name = "Label20"
        Me.Label20.Style = "text-align: center; font-size: 9.75pt; font-family: ＭＳ Ｐゴシック; vertical-align: middle; "
        Me.Label20.Text = "金融機関名"
        Me.Label20.Top = 1.968504!
        Me.Label20.Width = 0.7480315!
        '
        'Label1
        '
        Me.Label1.Border.BottomColor = System.Drawing.Color.Black
        Me.Label1.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label1.Border.LeftColor = System.Drawing.Color.Black
        Me.Label1.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label1.Border.RightColor = System.Drawing.Color.Black
        Me.Label1.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label1.Border.TopColor = System.Drawing.Color.Black
        Me.Label1.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label1.Height = 0.1968504!
        Me.Label1.HyperLink = Nothing
        Me.Label1.Left = 0.3149606!
        Me.Label1.Name = "Label1"
        Me.Label1.Style = "text-align: center; font-size: 9.75pt; font-family: ＭＳ Ｐゴシック; vertical-align: middle; "
        Me.Label1.Text = "支払区分"
        Me.Label1.Top = 0.1574803!
        Me.Label1.Width = 0.7480315!
        '
        'SihaKbn
        '
        Me.SihaKbn.Border.BottomColor = System.Drawing.Color.Black
        Me.SihaKbn.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.SihaKbn.Border.LeftColor = System.Drawing.Color.Black
        Me.SihaKbn.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.SihaKbn.Border.RightColor = System.Drawing.Color.Black
        Me.SihaKbn.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.SihaKbn.Border.TopColor = System.Drawing.Color.Black
        Me.SihaKbn.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.SihaKbn.Height = 0.1968504!
        Me.SihaKbn.Left = 1.102362!
        Me.SihaKbn.Name = "SihaKbn"
        Me.SihaKbn.OutputFormat = resources.GetString("SihaKbn.OutputFormat")
        Me.SihaKbn.Style = "text-align: center; font-size: 9.75pt; font-family: ＭＳ Ｐゴシック; vertical-align: " & _
            "middle; "
        Me.SihaKbn.Tag = ""
        Me.SihaKbn.Text = "支払済"
        Me.SihaKbn.Top = 0.1574803!
        Me.SihaKbn.Width = 0.7480315!
        '
        'Label2
        '
        Me.Label2.Border.BottomColor = System.Drawing.Color.Black
        Me.Label2.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label2.Border.LeftColor = System.Drawing.Color.Black
        Me.Label2.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label2.Border.RightColor = System.Drawing.Color.Black
        Me.Label2.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label2.Border.TopColor = System.Drawing.Color.Black
        Me.Label2.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label2.Height = 0.1968504!
        Me.Label2.HyperLink = Nothing
        Me.Label2.Left = 0.3149606!
        Me.Label2.Name = "Label2"
        Me.Label2.Style = "text-align: center; font-size: 9.75pt; font-family: ＭＳ Ｐゴシック; vertical-align: middle; "
        Me.Label2.Text = "振込元金融機関"
        Me.Label2.Top = 0.7086614!
        Me.Label2.Width = 1.102362!
        '
        'Label3
        '
        Me.Label3.Border.BottomColor = System.Drawing.Color.Black
        Me.Label3.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label3.Border.LeftColor = System.Drawing.Color.Black
        Me.Label3.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label3.Border.RightColor = System.Drawing.Color.Black
        Me.Label3.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label3.Border.TopColor = System.Drawing.Color.Black
        Me.Label3.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label3.Height = 0.1968504!
        Me.Label3.HyperLink = Nothing
        Me.Label3.Left = 0.3149606!
        Me.Label3.Name = "Label3"
        Me.Label3.Style = "text-align: center; font-size: 9.75pt; font-family: ＭＳ Ｐゴシック; vertical-align: middle; "
        Me.Label3.Text = "金融機関名"
        Me.Label3.Top = 0.9055118!
        Me.Label3.Width = 0.7480315!
        '
        'Label6
        '
        Me.Label6.Border.BottomColor = System.Drawing.Color.Black
        Me.Label6.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label6.Border.LeftColor = System.Drawing.Color.Black
        Me.Label6.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label6.Border.RightColor = System.Drawing.Color.Black
        Me.Label6.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label6.Border.TopColor = System.Drawing.Color.Black
        Me.Label6.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label6.Height = 0.1968504!
        Me.Label6.HyperLink = Nothing
        Me.Label6.Left = 1.259843!
        Me.Label6.Name = "Label6"
        Me.Label6.Style = "text-align: center; font-size: 9.75pt; font-family: ＭＳ Ｐゴシック; vertical-align: middle; "
        Me.Label6.Text = "店舗名"
        Me.Label6.Top = 0.9055118!
        Me.Label6.Width = 0.7480315!
        '
        'Label7
        '
        Me.Label7.Border.BottomColor = System.Drawing.Color.Black
        Me.Label7.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label7.Border.LeftColor = System.Drawing.Color.Black
        Me.Label7.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label7.Border.RightColor = System.Drawing.Color.Black
        Me.Label7.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label7.Border.TopColor = System.Drawing.Color.Black
        Me.Label7.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label7.Height = 0.1968504!
        Me.Label7.HyperLink = Nothing
        Me.Label7.Left = 2.204725!
        Me.Label7.Name = "Label7"
        Me.Label7.Style = "text-align: center; font-size: 9.75pt; font-family: ＭＳ Ｐゴシック; vertical-align: middle; "
        Me.Label7.Text = "口座番号"
        Me.Label7.Top = 0.9055118!
        Me.Label7.Width = 0.7480315!
        '
        'Label8
        '
        Me.Label8.Border.BottomColor = System.Drawing.Color.Black
        Me.Label8.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label8.Border.LeftColor = System.Drawing.Color.Black
        Me.Label8.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label8.Border.RightColor = System.Drawing.Color.Black
        Me.Label8.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label8.Border.TopColor = System.Drawing.Color.Black
        Me.Label8.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label8.Height = 0.1968504!
        Me.Label8.HyperLink = Nothing
        Me.Label8.Left = 3.937008!
        Me.Label8.Name = "Label8"
        Me.Label8.Style = "text-align: center; font-size: 9.75pt; font-family: ＭＳ Ｐゴシック; vertical-align: middle; "
        Me.Label8.Text = "持込年月日"
        Me.Label8.Top = 0.6299213!
        Me.Label8.Width = 0.7480315!
        '
        'Label9
        '
        Me.Label9.Border.BottomColor = System.Drawing.Color.Black
        Me.Label9.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label9.Border.LeftColor = System.Drawing.Color.Black
        Me.Label9.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label9.Border.RightColor = System.Drawing.Color.Black
        Me.Label9.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label9.Border.TopColor = System.Drawing.Color.Black
        Me.Label9.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label9.Height = 0.3937008!
        Me.Label9.HyperLink = Nothing
        Me.Label9.Left = 0.3149606!
        Me.Label9.Name = "Label9"
        Me.Label9.Style = "text-align: center; font-size: 9.75pt; font-family: ＭＳ Ｐゴシック; vertical-align: middle; "
        Me.Label9.Text = "名義"
        Me.Label9.Top = 1.299213!
        Me.Label9.Width = 0.1968504!
        '
        'Label10
        '
        Me.Label10.Border.BottomColor = System.Drawing.Color.Black
        Me.Label10.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label10.Border.LeftColor = System.Drawing.Color.Black
        Me.Label10.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label10.Border.RightColor = System.Drawing.Color.Black
        Me.Label10.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label10.Border.TopColor = System.Drawing.Color.Black
        Me.Label10.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label10.Height = 0.1968504!
        Me.Label10.HyperLink = Nothing
        Me.Label10.Left = 3.937008!
        Me.Label10.Name = "Label10"
        Me.Label10.Style = "text-align: center; font-size: 9.75pt; font-family: ＭＳ Ｐゴシック; vertical-align: middle; "
        Me.Label10.Text = "振込年月日"
        Me.Label10.Top = 0.8267716!
        Me.Label10.Width = 0.7480315!
        '
        'Label11
        '
        Me.Label11.Border.BottomColor = System.Drawing.Color.Black
        Me.Label11.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label11.Border.LeftColor = System.Drawing.Color.Black
        Me.Label11.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label11.Border.RightColor = System.Drawing.Color.Black
        Me.Label11.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label11.Border.TopColor = System.Drawing.Color.Black
        Me.Label11.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label11.Height = 0.1968504!
        Me.Label11.HyperLink = Nothing
        Me.Label11.Left = 10.31496!
        Me.Label11.Name = "Label11"
        Me.Label11.Style = "text-align: center; font-size: 9.75pt; font-family: ＭＳ Ｐゴシック; vertical-align: middle; "
        Me.Label11.Text = "頁"
        Me.Label11.Top = 0.7874016!
        Me.Label11.Width = 0.7480315!
        '
        'Label12
        '
        Me.Label12.Border.BottomColor = System.Drawing.Color.Black
        Me.Label12.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label12.Border.LeftColor = System.Drawing.Color.Black
        Me.Label12.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label12.Border.RightColor = System.Drawing.Color.Black
        Me.Label12.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label12.Border.TopColor = System.Drawing.Color.Black
        Me.Label12.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label12.Height = 0.3149606!
        Me.Label12.HyperLink = Nothing
        Me.Label12.Left = 3.937008!
        Me.Label12.Name = "Label12"
        Me.Label12.Style = "text-align: center; font-weight: bold; font-size: 12pt; font-family: ＭＳ Ｐゴシック; v" & _
            "ertical-align: middle; "
        Me.Label12.Text = "振込金額合計"
        Me.Label12.Top = 1.417323!
        Me.Label12.Width = 1.181102!
        '
        'Label13
        '
        Me.Label13.Border.BottomColor = System.Drawing.Color.Black
        Me.Label13.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label13.Border.LeftColor = System.Drawing.Color.Black
        Me.Label13.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label13.Border.RightColor = System.Drawing.Color.Black
        Me.Label13.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label13.Border.TopColor = System.Drawing.Color.Black
        Me.Label13.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label13.Height = 0.1968504!
        Me.Label13.HyperLink = Nothing
        Me.Label13.Left = 3.937008!
        Me.Label13.Name = "Label13"
        Me.Label13.Style = "text-align: center; font-size: 9.75pt; font-family: ＭＳ Ｐゴシック; vertical-align: middle; "
        Me.Label13.Text = "摘要"
        Me.Label13.Top = 1.102362!
        Me.Label13.Width = 0.3937008!
        '
        'Label14
        '
        Me.Label14.Border.BottomColor = System.Drawing.Color.Black
        Me.Label14.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label14.Border.LeftColor = System.Drawing.Color.Black
        Me.Label14.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label14.Border.RightColor = System.Drawing.Color.Black
        Me.Label14.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label14.Border.TopColor = System.Drawing.Color.Black
        Me.Label14.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label14.Height = 0.1968504!
        Me.Label14.HyperLink = Nothing
        Me.Label14.Left = 7.007874!
        Me.Label14.Name = "Label14"
        Me.Label14.Style = "text-align: center; font-size: 9.75pt; font-family: ＭＳ Ｐゴシック; vertical-align: middle; "
        Me.Label14.Text = "種別"
        Me.Label14.Top = 0.6299213!
        Me.Label14.Width = 0.3937008!
        '
        'Label15
        '
        Me.Label15.Border.BottomColor = System.Drawing.Color.Black
        Me.Label15.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label15.Border.LeftColor = System.Drawing.Color.Black
        Me.Label15.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label15.Border.RightColor = System.Drawing.Color.Black
        Me.Label15.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label15.Border.TopColor = System.Drawing.Color.Black
        Me.Label15.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label15.Height = 0.1968504!
        Me.Label15.HyperLink = Nothing
        Me.Label15.Left = 7.401575!
        Me.Label15.Name = "Label15"
        Me.Label15.Style = "text-align: center; font-size: 9.75pt; font-family: ＭＳ Ｐゴシック; vertical-align: middle; "
        Me.Label15.Text = "媒体"
        Me.Label15.Top = 0.6299213!
        Me.Label15.Width = 0.3937008!
        '
        'Label16
        '
        Me.Label16.Border.BottomColor = System.Drawing.Color.Black
        Me.Label16.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label16.Border.LeftColor = System.Drawing.Color.Black
        Me.Label16.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label16.Border.RightColor = System.Drawing.Color.Black
        Me.Label16.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label16.Border.TopColor = System.Drawing.Color.Black
        Me.Label16.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label16.Height = 0.1968504!
        Me.Label16.HyperLink = Nothing
        Me.Label16.Left = 8.897638!
        Me.Label16.Name = "Label16"
        Me.Label16.Style = "text-align: center; font-size: 9.75pt; font-family: ＭＳ Ｐゴシック; vertical-align: middle; "
        Me.Label16.Text = "印刷日："
        Me.Label16.Top = 0.07874016!
        Me.Label16.Width = 0.7874016!
        '
        'Label17
        '
        Me.Label17.Border.BottomColor = System.Drawing.Color.Black
        Me.Label17.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label17.Border.LeftColor = System.Drawing.Color.Black
        Me.Label17.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label17.Border.RightColor = System.Drawing.Color.Black
        Me.Label17.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label17.Border.TopColor = System.Drawing.Color.Black
        Me.Label17.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label17.Height = 0.3937008!
        Me.Label17.HyperLink = Nothing
        Me.Label17.Left = 8.897638!
        Me.Label17.Name = "Label17"
        Me.Label17.Style = "text-align: center; font-size: 9.75pt; font-family: ＭＳ Ｐゴシック; vertical-align: middle; "
        Me.Label17.Text = "会社名："
        Me.Label17.Top = 0.3149606!
        Me.Label17.Width = 0.7874016!
        '
        'Label18
        '
        Me.Label18.Border.BottomColor = System.Drawing.Color.Black
        Me.Label18.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label18.Border.LeftColor = System.Drawing.Color.Black
        Me.Label18.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label18.Border.RightColor = System.Drawing.Color.Black
        Me.Label18.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label18.Border.TopColor = System.Drawing.Color.Black
        Me.Label18.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label18.Height = 0.1968504!
        Me.Label18.HyperLink = Nothing
        Me.Label18.Left = 7.795275!
        Me.Label18.Name = "Label18"
        Me.Label18.Style = "text-align: center; font-size: 9.75pt; font-family: ＭＳ Ｐゴシック; vertical-align: middle; "
        Me.Label18.Text = "登録"
        Me.Label18.Top = 0.6299213!
        Me.Label18.Width = 0.3937008!
        '
        'TbkName
        '
        Me.TbkName.Border.BottomColor = System.Drawing.Color.Black
        Me.TbkName.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.TbkName.Border.LeftColor = System.Drawing.Color.Black
        Me.TbkName.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.TbkName.Border.RightColor = System.Drawing.Color.Black
        Me.TbkName.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.TbkName.Border.TopColor = System.Drawing.Color.Black
        Me.TbkName.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.TbkName.CanGrow = False
        Me.TbkName.Height = 0.1968504!
        Me.TbkName.Left = 0.3149606!
        Me.TbkName.Name = "TbkName"
        Me.TbkName.OutputFormat = resources.GetString("TbkName.OutputFormat")
        Me.TbkName.Style = "text-align: left; font-size: 9.75pt; font-family: ＭＳ Ｐゴシック; white-space: nowr" & _
            "ap; vertical-align: middle; "
        Me.TbkName.Tag = ""
        Me.TbkName.Text = Nothing
        Me.TbkName.Top = 1.102362!
        Me.TbkName.Width = 0.7480315!
        '
        'TbsName
        '
        Me.TbsName.Border.BottomColor = System.Drawing.Color.Black
        Me.TbsName.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.TbsName.Border.LeftColor = System.Drawing.Color.Black
        Me.TbsName.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.TbsName.Border.RightColor = System.Drawing.Color.Black
        Me.TbsName.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.TbsName.Border.TopColor = System.Drawing.Color.Black
        Me.TbsName.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.TbsName.CanGrow = False
        Me.TbsName.Height = 0.1968504!
        Me.TbsName.Left = 1.259843!
        Me.TbsName.Name = "TbsName"
        Me.TbsName.OutputFormat = resources.GetString("TbsName.OutputFormat")
        Me.TbsName.Style = "text-align: left; font-size: 9.75pt; font-family: ＭＳ Ｐゴシック; white-space: nowr" & _
            "ap; vertical-align: middle; "
        Me.TbsName.Tag = ""
        Me.TbsName.Text = Nothing
        Me.TbsName.Top = 1.102362!
        Me.TbsName.Width = 0.7480315!
        '
        'TbKozaNo
        '
        Me.TbKozaNo.Border.BottomColor = System.Drawing.Color.Black
        Me.TbKozaNo.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.TbKozaNo.Border.LeftColor = System.Drawing.Color.Black
        Me.TbKozaNo.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.TbKozaNo.Border.RightColor = System.Drawing.Color.Black
        Me.TbKozaNo.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.TbKozaNo.Border.TopColor = System.Drawing.Color.Black
        Me.TbKozaNo.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.TbKozaNo.Height = 0.1968504!
        Me.TbKozaNo.Left = 2.204725!
        Me.TbKozaNo.Name = "TbKozaNo"
        Me.TbKozaNo.OutputFormat = resources.GetString("TbKozaNo.OutputFormat")
        Me.TbKozaNo.Style = "text-align: right; font-size: 9.75pt; font-family: ＭＳ Ｐゴシック; vertical-align: " & _
            "middle; "
        Me.TbKozaNo.Tag = ""
        Me.TbKozaNo.Text = Nothing
        Me.TbKozaNo.Top = 1.102362!
        Me.TbKozaNo.Width = 0.7480315!
        '
        'Kikan
        '
        Me.Kikan.Border.BottomColor = System.Drawing.Color.Black
        Me.Kikan.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Kikan.Border.LeftColor = System.Drawing.Color.Black
        Me.Kikan.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Kikan.Border.RightColor = System.Drawing.Color.Black
        Me.Kikan.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Kikan.Border.TopColor = System.Drawing.Color.Black
        Me.Kikan.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Kikan.CanGrow = False
        Me.Kikan.Height = 0.3937008!
        Me.Kikan.Left = 1.062992!
        Me.Kikan.Name = "Kikan"
        Me.Kikan.OutputFormat = resources.GetString("Kikan.OutputFormat")
        Me.Kikan.Style = "text-align: center; font-size: 9.75pt; font-family: ＭＳ Ｐゴシック; white-space: inh" & _
            "erit; vertical-align: middle; "
        Me.Kikan.Tag = ""
        Me.Kikan.Text = Nothing
        Me.Kikan.Top = 0.9055118!
        Me.Kikan.Width = 0.1968504!
        '
        'TbyName
        '
        Me.TbyName.Border.BottomColor = System.Drawing.Color.Black
        Me.TbyName.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.TbyName.Border.LeftColor = System.Drawing.Color.Black
        Me.TbyName.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.TbyName.Border.RightColor = System.Drawing.Color.Black
        Me.TbyName.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.TbyName.Border.TopColor = System.Drawing.Color.Black
        Me.TbyName.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.TbyName.CanGrow = False
        Me.TbyName.Height = 0.3937008!
        Me.TbyName.Left = 2.007874!
        Me.TbyName.Name = "TbyName"
        Me.TbyName.OutputFormat = resources.GetString("TbyName.OutputFormat")
        Me.TbyName.Style = "text-align: center; font-size: 9.75pt; font-family: ＭＳ Ｐゴシック; white-space: inh" & _
            "erit; vertical-align: middle; "
        Me.TbyName.Tag = ""
        Me.TbyName.Text = Nothing
        Me.TbyName.Top = 0.9055118!
        Me.TbyName.Width = 0.1968504!
        '
        'TbKozaKana
        '
        Me.TbKozaKana.Border.BottomColor = System.Drawing.Color.Black
        Me.TbKozaKana.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.TbKozaKana.Border.LeftColor = System.Drawing.Color.Black
        Me.TbKozaKana.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.TbKozaKana.Border.RightColor = System.Drawing.Color.Black
        Me.TbKozaKana.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.TbKozaKana.Border.TopColor = System.Drawing.Color.Black
        Me.TbKozaKana.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.TbKozaKana.Height = 0.1968504!
        Me.TbKozaKana.Left = 0.511811!
        Me.TbKozaKana.Name = "TbKozaKana"
        Me.TbKozaKana.OutputFormat = resources.GetString("TbKozaKana.OutputFormat")
        Me.TbKozaKana.Style = "text-align: left; font-size: 9.75pt; font-family: ＭＳ Ｐゴシック; white-space: nowr" & _
            "ap; vertical-align: middle; "
        Me.TbKozaKana.Tag = ""
        Me.TbKozaKana.Text = Nothing
        Me.TbKozaKana.Top = 1.299213!
        Me.TbKozaKana.Width = 2.440945!
        '
        'TbKozaName
        '
        Me.TbKozaName.Border.BottomColor = System.Drawing.Color.Black
        Me.TbKozaName.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.TbKozaName.Border.LeftColor = System.Drawing.Color.Black
        Me.TbKozaName.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.TbKozaName.Border.RightColor = System.Drawing.Color.Black
        Me.TbKozaName.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.TbKozaName.Border.TopColor = System.Drawing.Color.Black
        Me.TbKozaName.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.TbKozaName.Height = 0.1968504!
        Me.TbKozaName.Left = 0.511811!
        Me.TbKozaName.Name = "TbKozaName"
        Me.TbKozaName.OutputFormat = resources.GetString("TbKozaName.OutputFormat")
        Me.TbKozaName.Style = "text-align: left; font-size: 9.75pt; font-family: ＭＳ Ｐゴシック; white-space: nowr" & _
            "ap; vertical-align: middle; "
        Me.TbKozaName.Tag = ""
        Me.TbKozaName.Text = Nothing
        Me.TbKozaName.Top = 1.496063!
        Me.TbKozaName.Width = 2.440945!
        '
        'IraiDay
        '
        Me.IraiDay.Border.BottomColor = System.Drawing.Color.Black
        Me.IraiDay.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.IraiDay.Border.LeftColor = System.Drawing.Color.Black
        Me.IraiDay.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.IraiDay.Border.RightColor = System.Drawing.Color.Black
        Me.IraiDay.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.IraiDay.Border.TopColor = System.Drawing.Color.Black
        Me.IraiDay.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.IraiDay.Height = 0.1968504!
        Me.IraiDay.Left = 4.68504!
        Me.IraiDay.Name = "IraiDay"
        Me.IraiDay.OutputFormat = resources.GetString("IraiDay.OutputFormat")
        Me.IraiDay.Style = "text-align: left; font-size: 9.75pt; font-family: ＭＳ Ｐゴシック; vertical-align: m" & _
            "iddle; "
        Me.IraiDay.Tag = ""
        Me.IraiDay.Text = "平成20年12月31日(木)"
        Me.IraiDay.Top = 0.6299213!
        Me.IraiDay.Width = 1.574803!
        '
        'PayDay
        '
        Me.PayDay.Border.BottomColor = System.Drawing.Color.Black
        Me.PayDay.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.PayDay.Border.LeftColor = System.Drawing.Color.Black
        Me.PayDay.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.PayDay.Border.RightColor = System.Drawing.Color.Black
        Me.PayDay.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.PayDay.Border.TopColor = System.Drawing.Color.Black
        Me.PayDay.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.PayDay.Height = 0.1968504!
        Me.PayDay.Left = 4.68504!
        Me.PayDay.Name = "PayDay"
        Me.PayDay.OutputFormat = resources.GetString("PayDay.OutputFormat")
        Me.PayDay.Style = "text-align: left; font-size: 9.75pt; font-family: ＭＳ Ｐゴシック; vertical-align: m" & _
            "iddle; "
        Me.PayDay.Tag = ""
        Me.PayDay.Text = Nothing
        Me.PayDay.Top = 0.8267716!
        Me.PayDay.Width = 1.574803!
        '
        'GFuriKin
        '
        Me.GFuriKin.Border.BottomColor = System.Drawing.Color.Black
        Me.GFuriKin.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.GFuriKin.Border.LeftColor = System.Drawing.Color.Black
        Me.GFuriKin.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.GFuriKin.Border.RightColor = System.Drawing.Color.Black
        Me.GFuriKin.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.GFuriKin.Border.TopColor = System.Drawing.Color.Black
        Me.GFuriKin.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.GFuriKin.Height = 0.3149607!
        Me.GFuriKin.Left = 5.11811!
        Me.GFuriKin.Name = "GFuriKin"
        Me.GFuriKin.OutputFormat = resources.GetString("GFuriKin.OutputFormat")
        Me.GFuriKin.Style = "text-align: right; font-weight: bold; font-size: 14.25pt; font-family: ＭＳ Ｐゴシッ" & _
            "ク; vertical-align: middle; "
        Me.GFuriKin.Tag = ""
        Me.GFuriKin.Text = "\999,999,999"
        Me.GFuriKin.Top = 1.417323!
        Me.GFuriKin.Width = 1.377953!
        '
        'Tekiyo
        '
        Me.Tekiyo.Border.BottomColor = System.Drawing.Color.Black
        Me.Tekiyo.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Tekiyo.Border.LeftColor = System.Drawing.Color.Black
        Me.Tekiyo.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Tekiyo.Border.RightColor = System.Drawing.Color.Black
        Me.Tekiyo.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Tekiyo.Border.TopColor = System.Drawing.Color.Black
        Me.Tekiyo.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Tekiyo.Height = 0.1968504!
        Me.Tekiyo.Left = 4.330709!
        Me.Tekiyo.Name = "Tekiyo"
        Me.Tekiyo.OutputFormat = resources.GetString("Tekiyo.OutputFormat")
        Me.Tekiyo.Style = "text-align: left; font-size: 9.75pt; font-family: ＭＳ Ｐゴシック; white-space: nowr" & _
            "ap; vertical-align: middle; "
        Me.Tekiyo.Tag = ""
        Me.Tekiyo.Text = Nothing
        Me.Tekiyo.Top = 1.102362!
        Me.Tekiyo.Width = 2.755906!
        '
        'FuriSu
        '
        Me.FuriSu.Border.BottomColor = System.Drawing.Color.Black
        Me.FuriSu.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.FuriSu.Border.LeftColor = System.Drawing.Color.Black
        Me.FuriSu.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.FuriSu.Border.RightColor = System.Drawing.Color.Black
        Me.FuriSu.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.FuriSu.Border.TopColor = System.Drawing.Color.Black
        Me.FuriSu.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.FuriSu.Height = 0.3149606!
        Me.FuriSu.Left = 7.480315!
        Me.FuriSu.Name = "FuriSu"
        Me.FuriSu.OutputFormat = resources.GetString("FuriSu.OutputFormat")
        Me.FuriSu.Style = "text-align: right; font-weight: bold; font-size: 14.25pt; font-family: ＭＳ Ｐゴシッ" & _
            "ク; vertical-align: middle; "
        Me.FuriSu.Tag = ""
        Me.FuriSu.Text = "999件"
        Me.FuriSu.Top = 1.417323!
        Me.FuriSu.Width = 0.7480315!
        '
        'SbName
        '
        Me.SbName.Border.BottomColor = System.Drawing.Color.Black
        Me.SbName.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.SbName.Border.LeftColor = System.Drawing.Color.Black
        Me.SbName.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.SbName.Border.RightColor = System.Drawing.Color.Black
        Me.SbName.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.SbName.Border.TopColor = System.Drawing.Color.Black
        Me.SbName.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.SbName.Height = 0.1968504!
        Me.SbName.Left = 7.007874!
        Me.SbName.Name = "SbName"
        Me.SbName.OutputFormat = resources.GetString("SbName.OutputFormat")
        Me.SbName.Style = "text-align: left; font-size: 9.75pt; font-family: ＭＳ Ｐゴシック; vertical-align: m" & _
            "iddle; "
        Me.SbName.Tag = ""
        Me.SbName.Text = Nothing
        Me.SbName.Top = 0.8267716!
        Me.SbName.Width = 0.3937008!
        '
        'BtName
        '
        Me.BtName.Border.BottomColor = System.Drawing.Color.Black
        Me.BtName.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.BtName.Border.LeftColor = System.Drawing.Color.Black
        Me.BtName.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.BtName.Border.RightColor = System.Drawing.Color.Black
        Me.BtName.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.BtName.Border.TopColor = System.Drawing.Color.Black
        Me.BtName.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.BtName.Height = 0.1968504!
        Me.BtName.Left = 7.401575!
        Me.BtName.Name = "BtName"
        Me.BtName.OutputFormat = resources.GetString("BtName.OutputFormat")
        Me.BtName.Style = "text-align: left; font-size: 9.75pt; font-family: ＭＳ Ｐゴシック; vertical-align: m" & _
            "iddle; "
        Me.BtName.Tag = ""
        Me.BtName.Text = Nothing
        Me.BtName.Top = 0.8267716!
        Me.BtName.Width = 0.3937008!
        '
        'ToName
        '
        Me.ToName.Border.BottomColor = System.Drawing.Color.Black
        Me.ToName.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.ToName.Border.LeftColor = System.Drawing.Color.Black
        Me.ToName.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.ToName.Border.RightColor = System.Drawing.Color.Black
        Me.ToName.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.ToName.Border.TopColor = System.Drawing.Color.Black
        Me.ToName.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.ToName.Height = 0.1968504!
        Me.ToName.Left = 7.795275!
        Me.ToName.Name = "ToName"
        Me.ToName.OutputFormat = resources.GetString("ToName.OutputFormat")
        Me.ToName.Style = "text-align: left; font-size: 9.75pt; font-family: ＭＳ Ｐゴシック; vertical-align: m" & _
            "iddle; "
        Me.ToName.Tag = ""
        Me.ToName.Text = Nothing
        Me.ToName.Top = 0.8267716!
        Me.ToName.Width = 0.3937008!
        '
        'PrintDay
        '
        Me.PrintDay.Border.BottomColor = System.Drawing.Color.Black
        Me.PrintDay.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.PrintDay.Border.LeftColor = System.Drawing.Color.Black
        Me.PrintDay.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.PrintDay.Border.RightColor = System.Drawing.Color.Black
        Me.PrintDay.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.PrintDay.Border.TopColor = System.Drawing.Color.Black
        Me.PrintDay.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.PrintDay.Height = 0.1968504!
        Me.PrintDay.Left = 9.68504!
        Me.PrintDay.Name = "PrintDay"
        Me.PrintDay.OutputFormat = resources.GetString("PrintDay.OutputFormat")
        Me.PrintDay.Style = "text-align: left; font-size: 9.75pt; font-family: ＭＳ Ｐゴシック; vertical-align: m" & _
            "iddle; "
        Me.PrintDay.Tag = ""
        Me.PrintDay.Text = "平成20年12月31日(木)"
        Me.PrintDay.Top = 0.07874016!
        Me.PrintDay.Width = 1.417323!
        '
        'JisyaName
        '
        Me.JisyaName.Border.BottomColor = System.Drawing.Color.Black
        Me.JisyaName.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.JisyaName.Border.LeftColor = System.Drawing.Color.Black
        Me.JisyaName.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.JisyaName.Border.RightColor = System.Drawing.Color.Black
        Me.JisyaName.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.JisyaName.Border.TopColor = System.Drawing.Color.Black
        Me.JisyaName.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.JisyaName.Height = 0.3937008!
        Me.JisyaName.Left = 9.68504!
        Me.JisyaName.Name = "JisyaName"
        Me.JisyaName.OutputFormat = resources.GetString("JisyaName.OutputFormat")
        Me.JisyaName.Style = "text-align: left; font-size: 9.75pt; font-family: ＭＳ Ｐゴシック; vertical-align: m" & _
            "iddle; "
        Me.JisyaName.Tag = ""
        Me.JisyaName.Text = Nothing
        Me.JisyaName.Top = 0.3149606!
        Me.JisyaName.Width = 1.574803!
        '
        'Label19
        '
        Me.Label19.Border.BottomColor = System.Drawing.Color.Black
        Me.Label19.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label19.Border.LeftColor = System.Drawing.Color.Black
        Me.Label19.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label19.Border.RightColor = System.Drawing.Color.Black
        Me.Label19.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label19.Border.TopColor = System.Drawing.Color.Black
        Me.Label19.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label19.Height = 0.3149606!
        Me.Label19.HyperLink = Nothing
        Me.Label19.Left = 6.771654!
        Me.Label19.Name = "Label19"
        Me.Label19.Style = "text-align: center; font-weight: bold; font-size: 12pt; font-family: ＭＳ Ｐゴシック; " & _
            "vertical-align: middle; "
        Me.Label19.Text = "件数"
        Me.Label19.Top = 1.417323!
        Me.Label19.Width = 0.7086614!
        '
        'Page
        '
        Me.Page.Border.BottomColor = System.Drawing.Color.Black
        Me.Page.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Page.Border.LeftColor = System.Drawing.Color.Black
        Me.Page.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Page.Border.RightColor = System.Drawing.Color.Black
        Me.Page.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Page.Border.TopColor = System.Drawing.Color.Black
        Me.Page.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Page.Height = 0.1968504!
        Me.Page.Left = 10.31496!
        Me.Page.Name = "Page"
        Me.Page.OutputFormat = resources.GetString("Page.OutputFormat")
        Me.Page.Style = "text-align: center; font-size: 9.75pt; font-family: ＭＳ Ｐゴシック; vertical-align: " & _
            "middle; "
        Me.Page.Tag = ""
        Me.Page.Text = Nothing
        Me.Page.Top = 0.984252!
        Me.Page.Width = 0.7480315!
        '
        'Label21
        '
        Me.Label21.Border.BottomColor = System.Drawing.Color.Black
        Me.Label21.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label21.Border.LeftColor = System.Drawing.Color.Black
        Me.Label21.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label21.Border.RightColor = System.Drawing.Color.Black
        Me.Label21.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label21.Border.TopColor = System.Drawing.Color.Black
        Me.Label21.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label21.Height = 0.3149607!
        Me.Label21.HyperLink = Nothing
        Me.Label21.Left = 0.3149606!
        Me.Label21.Name = "Label21"
        Me.Label21.Style = "text-align: center; font-size: 9.75pt; font-family: ＭＳ Ｐゴシック; vertical-align: " & _
            "middle; "
        Me.Label21.Text = "No"
        Me.Label21.Top = 1.968504!
        Me.Label21.Width = 0.2362205!
        '
        'Label22
        '
        Me.Label22.Border.BottomColor = System.Drawing.Color.Black
        Me.Label22.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label22.Border.LeftColor = System.Drawing.Color.Black
        Me.Label22.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label22.Border.RightColor = System.Drawing.Color.Black
        Me.Label22.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label22.Border.TopColor = System.Drawing.Color.Black
        Me.Label22.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label22.Height = 0.3149607!
        Me.Label22.HyperLink = Nothing
        Me.Label22.Left = 1.299213!
        Me.Label22.Name = "Label22"
        Me.Label22.Style = "text-align: center; font-size: 9.75pt; font-family: ＭＳ Ｐゴシック; vertical-align: " & _
            "middle; "
        Me.Label22.Text = "種別"
        Me.Label22.Top = 1.968504!
        Me.Label22.Width = 0.2362205!
        '
        'Label23
        '
        Me.Label23.Border.BottomColor = System.Drawing.Color.Black
        Me.Label23.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label23.Border.LeftColor = System.Drawing.Color.Black
        Me.Label23.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label23.Border.RightColor = System.Drawing.Color.Black
        Me.Label23.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label23.Border.TopColor = System.Drawing.Color.Black
        Me.Label23.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label23.Height = 0.3149607!
        Me.Label23.HyperLink = Nothing
        Me.Label23.Left = 1.535433!
        Me.Label23.Name = "Label23"
        Me.Label23.Style = "text-align: center; font-size: 9.75pt; font-family: ＭＳ Ｐゴシック; vertical-align: " & _
            "middle; "
        Me.Label23.Text = "店舗名"
        Me.Label23.Top = 1.968504!
        Me.Label23.Width = 0.7480315!
        '
        'Label24
        '
        Me.Label24.Border.BottomColor = System.Drawing.Color.Black
        Me.Label24.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label24.Border.LeftColor = System.Drawing.Color.Black
        Me.Label24.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label24.Border.RightColor = System.Drawing.Color.Black
        Me.Label24.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label24.Border.TopColor = System.Drawing.Color.Black
        Me.Label24.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label24.Height = 0.3149607!
        Me.Label24.HyperLink = Nothing
        Me.Label24.Left = 2.283465!
        Me.Label24.Name = "Label24"
        Me.Label24.Style = "text-align: center; font-size: 9.75pt; font-family: ＭＳ Ｐゴシック; vertical-align: " & _
            "middle; "
        Me.Label24.Text = "預金"
        Me.Label24.Top = 1.968504!
        Me.Label24.Width = 0.2362205!
        '
        'Label25
        '
        Me.Label25.Border.BottomColor = System.Drawing.Color.Black
        Me.Label25.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label25.Border.LeftColor = System.Drawing.Color.Black
        Me.Label25.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label25.Border.RightColor = System.Drawing.Color.Black
        Me.Label25.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label25.Border.TopColor = System.Drawing.Color.Black
        Me.Label25.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label25.Height = 0.3149607!
        Me.Label25.HyperLink = Nothing
        Me.Label25.Left = 2.519685!
        Me.Label25.Name = "Label25"
        Me.Label25.Style = "text-align: center; font-size: 9.75pt; font-family: ＭＳ Ｐゴシック; vertical-align: " & _
            "middle; "
        Me.Label25.Text = "口座番号"
        Me.Label25.Top = 1.968504!
        Me.Label25.Width = 0.7480315!
        '
        'Label26
        '
        Me.Label26.Border.BottomColor = System.Drawing.Color.Black
        Me.Label26.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label26.Border.LeftColor = System.Drawing.Color.Black
        Me.Label26.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label26.Border.RightColor = System.Drawing.Color.Black
        Me.Label26.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label26.Border.TopColor = System.Drawing.Color.Black
        Me.Label26.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label26.Height = 0.1574803!
        Me.Label26.HyperLink = Nothing
        Me.Label26.Left = 3.267717!
        Me.Label26.Name = "Label26"
        Me.Label26.Style = "text-align: center; font-size: 6pt; font-family: ＭＳ Ｐゴシック; vertical-align: mid" & _
            "dle; "
        Me.Label26.Text = "社内ｺｰﾄﾞ"
        Me.Label26.Top = 1.968504!
        Me.Label26.Width = 0.472441!
        '
        'Label27
        '
        Me.Label27.Border.BottomColor = System.Drawing.Color.Black
        Me.Label27.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label27.Border.LeftColor = System.Drawing.Color.Black
        Me.Label27.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label27.Border.RightColor = System.Drawing.Color.Black
        Me.Label27.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label27.Border.TopColor = System.Drawing.Color.Black
        Me.Label27.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label27.Height = 0.1574803!
        Me.Label27.HyperLink = Nothing
        Me.Label27.Left = 3.267717!
        Me.Label27.Name = "Label27"
        Me.Label27.Style = "text-align: center; font-size: 6pt; font-family: ＭＳ Ｐゴシック; vertical-align: mid" & _
            "dle; "
        Me.Label27.Text = "登録ｺｰﾄﾞ"
        Me.Label27.Top = 2.125984!
        Me.Label27.Width = 0.472441!
        '
        'Label28
        '
        Me.Label28.Border.BottomColor = System.Drawing.Color.Black
        Me.Label28.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label28.Border.LeftColor = System.Drawing.Color.Black
        Me.Label28.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label28.Border.RightColor = System.Drawing.Color.Black
        Me.Label28.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label28.Border.TopColor = System.Drawing.Color.Black
        Me.Label28.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label28.Height = 0.3149606!
        Me.Label28.HyperLink = Nothing
        Me.Label28.Left = 3.740158!
        Me.Label28.Name = "Label28"
        Me.Label28.Style = "text-align: center; font-size: 9.75pt; font-family: ＭＳ Ｐゴシック; vertical-align: " & _
            "middle; "
        Me.Label28.Text = "振込先名称"
        Me.Label28.Top = 1.968504!
        Me.Label28.Width = 2.244094!
        '
        'Label29
        '
        Me.Label29.Border.BottomColor = System.Drawing.Color.Black
        Me.Label29.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label29.Border.LeftColor = System.Drawing.Color.Black
        Me.Label29.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label29.Border.RightColor = System.Drawing.Color.Black
        Me.Label29.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label29.Border.TopColor = System.Drawing.Color.Black
        Me.Label29.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label29.Height = 0.3149607!
        Me.Label29.HyperLink = Nothing
        Me.Label29.Left = 5.984252!
        Me.Label29.Name = "Label29"
        Me.Label29.Style = "text-align: center; font-size: 8.25pt; font-family: ＭＳ Ｐゴシック; vertical-align: " & _
            "middle; "
        Me.Label29.Text = "支払対象金額"
        Me.Label29.Top = 1.968504!
        Me.Label29.Width = 0.7480315!
        '
        'Label30
        '
        Me.Label30.Border.BottomColor = System.Drawing.Color.Black
        Me.Label30.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label30.Border.LeftColor = System.Drawing.Color.Black
        Me.Label30.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label30.Border.RightColor = System.Drawing.Color.Black
        Me.Label30.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label30.Border.TopColor = System.Drawing.Color.Black
        Me.Label30.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label30.Height = 0.3149607!
        Me.Label30.HyperLink = Nothing
        Me.Label30.Left = 6.732284!
        Me.Label30.Name = "Label30"
        Me.Label30.Style = "text-align: center; font-size: 8.25pt; font-family: ＭＳ Ｐゴシック; vertical-align: " & _
            "middle; "
        Me.Label30.Text = "控除振込料"
        Me.Label30.Top = 1.968504!
        Me.Label30.Width = 0.3937008!
        '
        'Label31
        '
        Me.Label31.Border.BottomColor = System.Drawing.Color.Black
        Me.Label31.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label31.Border.LeftColor = System.Drawing.Color.Black
        Me.Label31.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label31.Border.RightColor = System.Drawing.Color.Black
        Me.Label31.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label31.Border.TopColor = System.Drawing.Color.Black
        Me.Label31.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label31.Height = 0.3149607!
        Me.Label31.HyperLink = Nothing
        Me.Label31.Left = 7.125985!
        Me.Label31.Name = "Label31"
        Me.Label31.Style = "text-align: center; font-size: 9.75pt; font-family: ＭＳ Ｐゴシック; vertical-align: " & _
            "middle; "
        Me.Label31.Text = "振込金額"
        Me.Label31.Top = 1.968504!
        Me.Label31.Width = 0.7480315!
        '
        'Label32
        '
        Me.Label32.Border.BottomColor = System.Drawing.Color.Black
        Me.Label32.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label32.Border.LeftColor = System.Drawing.Color.Black
        Me.Label32.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label32.Border.RightColor = System.Drawing.Color.Black
        Me.Label32.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label32.Border.TopColor = System.Drawing.Color.Black
        Me.Label32.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label32.Height = 0.3149607!
        Me.Label32.HyperLink = Nothing
        Me.Label32.Left = 7.874016!
        Me.Label32.Name = "Label32"
        Me.Label32.Style = "text-align: center; font-size: 8.25pt; font-family: ＭＳ Ｐゴシック; vertical-align: " & _
            "middle; "
        Me.Label32.Text = "支払振込料"
        Me.Label32.Top = 1.968504!
        Me.Label32.Width = 0.3937008!
        '
        'Label33
        '
        Me.Label33.Border.BottomColor = System.Drawing.Color.Black
        Me.Label33.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label33.Border.LeftColor = System.Drawing.Color.Black
        Me.Label33.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label33.Border.RightColor = System.Drawing.Color.Black
        Me.Label33.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label33.Border.TopColor = System.Drawing.Color.Black
        Me.Label33.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label33.Height = 0.3149607!
        Me.Label33.HyperLink = Nothing
        Me.Label33.Left = 8.267716!
        Me.Label33.Name = "Label33"
        Me.Label33.Style = "text-align: center; font-size: 9.75pt; font-family: ＭＳ Ｐゴシック; vertical-align: " & _
            "middle; "
        Me.Label33.Text = "状態"
        Me.Label33.Top = 1.968504!
        Me.Label33.Width = 0.472441!
        '
        'Label34
        '
        Me.Label34.Border.BottomColor = System.Drawing.Color.Black
        Me.Label34.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label34.Border.LeftColor = System.Drawing.Color.Black
        Me.Label34.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label34.Border.RightColor = System.Drawing.Color.Black
        Me.Label34.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label34.Border.TopColor = System.Drawing.Color.Black
        Me.Label34.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label34.Height = 0.1574803!
        Me.Label34.HyperLink = Nothing
        Me.Label34.Left = 8.740157!
        Me.Label34.Name = "Label34"
        Me.Label34.Style = "text-align: center; font-size: 8.25pt; font-family: ＭＳ Ｐゴシック; vertical-align: " & _
            "middle; "
        Me.Label34.Text = "依頼日"
        Me.Label34.Top = 1.968504!
        Me.Label34.Width = 1.181102!
        '
        'Label35
        '
        Me.Label35.Border.BottomColor = System.Drawing.Color.Black
        Me.Label35.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label35.Border.LeftColor = System.Drawing.Color.Black
        Me.Label35.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label35.Border.RightColor = System.Drawing.Color.Black
        Me.Label35.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label35.Border.TopColor = System.Drawing.Color.Black
        Me.Label35.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label35.Height = 0.1574803!
        Me.Label35.HyperLink = Nothing
        Me.Label35.Left = 9.92126!
        Me.Label35.Name = "Label35"
        Me.Label35.Style = "text-align: center; font-size: 8.25pt; font-family: ＭＳ Ｐゴシック; vertical-align: " & _
            "middle; "
        Me.Label35.Text = "依頼時間"
        Me.Label35.Top = 1.968504!
        Me.Label35.Width = 0.5511811!
        '
        'Label36
        '
        Me.Label36.Border.BottomColor = System.Drawing.Color.Black
        Me.Label36.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label36.Border.LeftColor = System.Drawing.Color.Black
        Me.Label36.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label36.Border.RightColor = System.Drawing.Color.Black
        Me.Label36.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label36.Border.TopColor = System.Drawing.Color.Black
        Me.Label36.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label36.Height = 0.1574803!
        Me.Label36.HyperLink = Nothing
        Me.Label36.Left = 10.47244!
        Me.Label36.Name = "Label36"
        Me.Label36.Style = "text-align: center; font-size: 8.25pt; font-family: ＭＳ Ｐゴシック; vertical-align: " & _
            "middle; "
        Me.Label36.Text = "通番"
        Me.Label36.Top = 1.968504!
        Me.Label36.Width = 0.3149606!
        '
        'Label37
        '
        Me.Label37.Border.BottomColor = System.Drawing.Color.Black
        Me.Label37.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label37.Border.LeftColor = System.Drawing.Color.Black
        Me.Label37.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label37.Border.RightColor = System.Drawing.Color.Black
        Me.Label37.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label37.Border.TopColor = System.Drawing.Color.Black
        Me.Label37.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label37.Height = 0.1574803!
        Me.Label37.HyperLink = Nothing
        Me.Label37.Left = 10.7874!
        Me.Label37.Name = "Label37"
        Me.Label37.Style = "text-align: center; font-size: 6pt; font-family: ＭＳ Ｐゴシック; vertical-align: mid" & _
            "dle; "
        Me.Label37.Text = "送信数"
        Me.Label37.Top = 1.968504!
        Me.Label37.Width = 0.3149606!
        '
        'Label38
        '
        Me.Label38.Border.BottomColor = System.Drawing.Color.Black
        Me.Label38.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label38.Border.LeftColor = System.Drawing.Color.Black
        Me.Label38.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label38.Border.RightColor = System.Drawing.Color.Black
        Me.Label38.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label38.Border.TopColor = System.Drawing.Color.Black
        Me.Label38.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label38.Height = 0.1574804!
        Me.Label38.HyperLink = Nothing
        Me.Label38.Left = 8.740157!
        Me.Label38.Name = "Label38"
        Me.Label38.Style = "text-align: center; font-size: 8.25pt; font-family: ＭＳ Ｐゴシック; vertical-align: " & _
            "middle; "
        Me.Label38.Text = "確認書番号または全銀ファイル名"
        Me.Label38.Top = 2.125984!
        Me.Label38.Width = 2.362205!
        '
        'Label39
        '
        Me.Label39.Border.BottomColor = System.Drawing.Color.Black
        Me.Label39.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label39.Border.LeftColor = System.Drawing.Color.Black
        Me.Label39.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label39.Border.RightColor = System.Drawing.Color.Black
        Me.Label39.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label39.Border.TopColor = System.Drawing.Color.Black
        Me.Label39.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label39.Height = 0.1968504!
        Me.Label39.HyperLink = Nothing
        Me.Label39.Left = 0.3149606!
        Me.Label39.Name = "Label39"
        Me.Label39.Style = "text-align: center; font-size: 9.75pt; font-family: ＭＳ Ｐゴシック; vertical-align: " & _
            "middle; "
        Me.Label39.Text = "支払番号"
        Me.Label39.Top = 0.4330709!
        Me.Label39.Width = 0.7480315!
        '
        'Ban
        '
        Me.Ban.Border.BottomColor = System.Drawing.Color.Black
        Me.Ban.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Ban.Border.LeftColor = System.Drawing.Color.Black
        Me.Ban.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Ban.Border.RightColor = System.Drawing.Color.Black
        Me.Ban.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Ban.Border.TopColor = System.Drawing.Color.Black
        Me.Ban.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Ban.Height = 0.1968504!
        Me.Ban.Left = 1.102362!
        Me.Ban.Name = "Ban"
        Me.Ban.OutputFormat = resources.GetString("Ban.OutputFormat")
        Me.Ban.Style = "text-align: right; font-size: 9.75pt; font-family: ＭＳ Ｐゴシック; vertical-align: " & _
            "middle; "
        Me.Ban.Tag = ""
        Me.Ban.Text = "00000019"
        Me.Ban.Top = 0.4330709!
        Me.Ban.Width = 0.7480315!
        '
        'Detail
        '
        Me.Detail.ColumnSpacing = 0!
        Me.Detail.Controls.AddRange(New DataDynamics.ActiveReports.ARControl() {Me.SihaKin, Me.Gyo, Me.BK_Name, Me.K_Name, Me.BL_Name, Me.Y_Name, Me.KozaNo, Me.G_Code, Me.KjFurKin, Me.FuriKin, Me.SihFurKin, Me.S_State, Me.SndDay, Me.SndDay_Time, Me.TuBan, Me.SndKaisu, Me.CT_Evidence, Me.KozaName, Me.BK_Kana, Me.BL_Kana, Me.S_Code, Me.KozaKana})
        Me.Detail.Height = 0.3937008!
        Me.Detail.Name = "Detail"
        '
        'SihaKin
        '
        Me.SihaKin.Border.BottomColor = System.Drawing.Color.Black
        Me.SihaKin.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.SihaKin.Border.LeftColor = System.Drawing.Color.Black
        Me.SihaKin.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.SihaKin.Border.RightColor = System.Drawing.Color.Black
        Me.SihaKin.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.SihaKin.Border.TopColor = System.Drawing.Color.Black
        Me.SihaKin.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.SihaKin.CanGrow = False
        Me.SihaKin.DataField = "SihaKin"
        Me.SihaKin.Height = 0.3937008!
        Me.SihaKin.Left = 5.984252!
        Me.SihaKin.Name = "SihaKin"
        Me.SihaKin.OutputFormat = resources.GetString("SihaKin.OutputFormat")
        Me.SihaKin.Style = "text-align: right; font-size: 9.75pt; font-family: ＭＳ Ｐゴシック; vertical-align: " & _
            "middle; "
        Me.SihaKin.Tag = ""
        Me.SihaKin.Text = "123,180,900"
        Me.SihaKin.Top = 0!
        Me.SihaKin.Width = 0.7480315!
        '
        'Gyo
        '
        Me.Gyo.Border.BottomColor = System.Drawing.Color.Black
        Me.Gyo.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Gyo.Border.LeftColor = System.Drawing.Color.Black
        Me.Gyo.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Gyo.Border.RightColor = System.Drawing.Color.Black
        Me.Gyo.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Gyo.Border.TopColor = System.Drawing.Color.Black
        Me.Gyo.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Gyo.CanGrow = False
        Me.Gyo.DataField = "Gyo"
        Me.Gyo.Height = 0.3937008!
        Me.Gyo.Left = 0.3149606!
        Me.Gyo.Name = "Gyo"
        Me.Gyo.OutputFormat = resources.GetString("Gyo.OutputFormat")
        Me.Gyo.Style = "text-align: center; font-size: 8.25pt; font-family: ＭＳ Ｐゴシック; vertical-align: " & _
            "middle; "
        Me.Gyo.Tag = ""
        Me.Gyo.Text = "999"
        Me.Gyo.Top = 0!
        Me.Gyo.Width = 0.2362205!
        '
        'BK_Name
        '
        Me.BK_Name.Border.BottomColor = System.Drawing.Color.Black
        Me.BK_Name.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.BK_Name.Border.LeftColor = System.Drawing.Color.Black
        Me.BK_Name.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.BK_Name.Border.RightColor = System.Drawing.Color.Black
        Me.BK_Name.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.BK_Name.Border.TopColor = System.Drawing.Color.Black
        Me.BK_Name.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.BK_Name.CanGrow = False
        Me.BK_Name.DataField = "BK_Name"
        Me.BK_Name.Height = 0.1968504!
        Me.BK_Name.Left = 0.5511811!
        Me.BK_Name.Name = "BK_Name"
        Me.BK_Name.OutputFormat = resources.GetString("BK_Name.OutputFormat")
        Me.BK_Name.Style = "text-align: left; font-size: 9.75pt; font-family: ＭＳ Ｐゴシック; white-space: nowra" & _
            "p; vertical-align: middle; "
        Me.BK_Name.Tag = ""
        Me.BK_Name.Text = Nothing
        Me.BK_Name.Top = 0.1968504!
        Me.BK_Name.Width = 0.7480315!
        '
        'K_Name
        '
        Me.K_Name.Border.BottomColor = System.Drawing.Color.Black
        Me.K_Name.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.K_Name.Border.LeftColor = System.Drawing.Color.Black
        Me.K_Name.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.K_Name.Border.RightColor = System.Drawing.Color.Black
        Me.K_Name.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.K_Name.Border.TopColor = System.Drawing.Color.Black
        Me.K_Name.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.K_Name.CanGrow = False
        Me.K_Name.DataField = "K_Name"
        Me.K_Name.Height = 0.3937008!
        Me.K_Name.Left = 1.299213!
        Me.K_Name.Name = "K_Name"
        Me.K_Name.OutputFormat = resources.GetString("K_Name.OutputFormat")
        Me.K_Name.Style = "text-align: center; font-size: 8.25pt; font-family: ＭＳ Ｐゴシック; vertical-align: " & _
            "middle; "
        Me.K_Name.Tag = ""
        Me.K_Name.Text = "銀行"
        Me.K_Name.Top = 0!
        Me.K_Name.Width = 0.2362205!
        '
        'BL_Name
        '
        Me.BL_Name.Border.BottomColor = System.Drawing.Color.Black
        Me.BL_Name.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.BL_Name.Border.LeftColor = System.Drawing.Color.Black
        Me.BL_Name.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.BL_Name.Border.RightColor = System.Drawing.Color.Black
        Me.BL_Name.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.BL_Name.Border.TopColor = System.Drawing.Color.Black
        Me.BL_Name.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.BL_Name.CanGrow = False
        Me.BL_Name.DataField = "BL_Name"
        Me.BL_Name.Height = 0.1968504!
        Me.BL_Name.Left = 1.535433!
        Me.BL_Name.Name = "BL_Name"
        Me.BL_Name.OutputFormat = resources.GetString("BL_Name.OutputFormat")
        Me.BL_Name.Style = "text-align: left; font-size: 9.75pt; font-family: ＭＳ Ｐゴシック; white-space: nowra" & _
            "p; vertical-align: middle; "
        Me.BL_Name.Tag = ""
        Me.BL_Name.Text = Nothing
        Me.BL_Name.Top = 0.1968504!
        Me.BL_Name.Width = 0.7480315!
        '
        'Y_Name
        '
        Me.Y_Name.Border.BottomColor = System.Drawing.Color.Black
        Me.Y_Name.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Y_Name.Border.LeftColor = System.Drawing.Color.Black
        Me.Y_Name.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Y_Name.Border.RightColor = System.Drawing.Color.Black
        Me.Y_Name.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Y_Name.Border.TopColor = System.Drawing.Color.Black
        Me.Y_Name.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Y_Name.CanGrow = False
        Me.Y_Name.DataField = "Y_Name"
        Me.Y_Name.Height = 0.3937008!
        Me.Y_Name.Left = 2.283465!
        Me.Y_Name.Name = "Y_Name"
        Me.Y_Name.OutputFormat = resources.GetString("Y_Name.OutputFormat")
        Me.Y_Name.Style = "text-align: center; font-size: 8.25pt; font-family: ＭＳ Ｐゴシック; vertical-align: " & _
            "middle; "
        Me.Y_Name.Tag = ""
        Me.Y_Name.Text = "銀行"
        Me.Y_Name.Top = 0!
        Me.Y_Name.Width = 0.2362205!
        '
        'KozaNo
        '
        Me.KozaNo.Border.BottomColor = System.Drawing.Color.Black
        Me.KozaNo.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.KozaNo.Border.LeftColor = System.Drawing.Color.Black
        Me.KozaNo.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.KozaNo.Border.RightColor = System.Drawing.Color.Black
        Me.KozaNo.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.KozaNo.Border.TopColor = System.Drawing.Color.Black
        Me.KozaNo.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.KozaNo.CanGrow = False
        Me.KozaNo.DataField = "KozaNo"
        Me.KozaNo.Height = 0.3937008!
        Me.KozaNo.Left = 2.519685!
        Me.KozaNo.Name = "KozaNo"
        Me.KozaNo.OutputFormat = resources.GetString("KozaNo.OutputFormat")
        Me.KozaNo.Style = "text-align: right; font-size: 9.75pt; font-family: ＭＳ Ｐゴシック; vertical-align: " & _
            "middle; "
        Me.KozaNo.Tag = ""
        Me.KozaNo.Text = Nothing
        Me.KozaNo.Top = 0!
        Me.KozaNo.Width = 0.7480315!
        '
        'G_Code
        '
        Me.G_Code.Border.BottomColor = System.Drawing.Color.Black
        Me.G_Code.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.G_Code.Border.LeftColor = System.Drawing.Color.Black
        Me.G_Code.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.G_Code.Border.RightColor = System.Drawing.Color.Black
        Me.G_Code.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.G_Code.Border.TopColor = System.Drawing.Color.Black
        Me.G_Code.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.G_Code.CanGrow = False
        Me.G_Code.DataField = "G_Code"
        Me.G_Code.Height = 0.1968504!
        Me.G_Code.Left = 3.267717!
        Me.G_Code.Name = "G_Code"
        Me.G_Code.OutputFormat = resources.GetString("G_Code.OutputFormat")
        Me.G_Code.Style = "text-align: right; font-size: 9.75pt; font-family: ＭＳ Ｐゴシック; vertical-align: " & _
            "middle; "
        Me.G_Code.Tag = ""
        Me.G_Code.Text = Nothing
        Me.G_Code.Top = 0.1968504!
        Me.G_Code.Width = 0.472441!
        '
        'KjFurKin
        '
        Me.KjFurKin.Border.BottomColor = System.Drawing.Color.Black
        Me.KjFurKin.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.KjFurKin.Border.LeftColor = System.Drawing.Color.Black
        Me.KjFurKin.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.KjFurKin.Border.RightColor = System.Drawing.Color.Black
        Me.KjFurKin.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.KjFurKin.Border.TopColor = System.Drawing.Color.Black
        Me.KjFurKin.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.KjFurKin.CanGrow = False
        Me.KjFurKin.DataField = "KjFurKin"
        Me.KjFurKin.Height = 0.3937008!
        Me.KjFurKin.Left = 6.732284!
        Me.KjFurKin.Name = "KjFurKin"
        Me.KjFurKin.OutputFormat = resources.GetString("KjFurKin.OutputFormat")
        Me.KjFurKin.Style = "text-align: right; font-size: 9.75pt; font-family: ＭＳ Ｐゴシック; vertical-align: " & _
            "middle; "
        Me.KjFurKin.Tag = ""
        Me.KjFurKin.Text = "1,900"
        Me.KjFurKin.Top = 0!
        Me.KjFurKin.Width = 0.3937008!
        '
        'FuriKin
        '
        Me.FuriKin.Border.BottomColor = System.Drawing.Color.Black
        Me.FuriKin.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.FuriKin.Border.LeftColor = System.Drawing.Color.Black
        Me.FuriKin.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.FuriKin.Border.RightColor = System.Drawing.Color.Black
        Me.FuriKin.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.FuriKin.Border.TopColor = System.Drawing.Color.Black
        Me.FuriKin.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.FuriKin.CanGrow = False
        Me.FuriKin.DataField = "FuriKin"
        Me.FuriKin.Height = 0.3937008!
        Me.FuriKin.Left = 7.125985!
        Me.FuriKin.Name = "FuriKin"
        Me.FuriKin.OutputFormat = resources.GetString("FuriKin.OutputFormat")
        Me.FuriKin.Style = "text-align: right; font-size: 9.75pt; font-family: ＭＳ Ｐゴシック; vertical-align: " & _
            "middle; "
        Me.FuriKin.Tag = ""
        Me.FuriKin.Text = "123,180,900"
        Me.FuriKin.Top = 0!
        Me.FuriKin.Width = 0.7480315!
        '
        'SihFurKin
        '
        Me.SihFurKin.Border.BottomColor = System.Drawing.Color.Black
        Me.SihFurKin.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.SihFurKin.Border.LeftColor = System.Drawing.Color.Black
        Me.SihFurKin.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.SihFurKin.Border.RightColor = System.Drawing.Color.Black
        Me.SihFurKin.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.SihFurKin.Border.TopColor = System.Drawing.Color.Black
        Me.SihFurKin.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.SihFurKin.CanGrow = False
        Me.SihFurKin.DataField = "SihFurKin"
        Me.SihFurKin.Height = 0.3937008!
        Me.SihFurKin.Left = 7.874016!
        Me.SihFurKin.Name = "SihFurKin"
        Me.SihFurKin.OutputFormat = resources.GetString("SihFurKin.OutputFormat")
        Me.SihFurKin.Style = "text-align: right; font-size: 9.75pt; font-family: ＭＳ Ｐゴシック; vertical-align: " & _
            "middle; "
        Me.SihFurKin.Tag = ""
        Me.SihFurKin.Text = "1,900"
        Me.SihFurKin.Top = 0!
        Me.SihFurKin.Width = 0.3937008!
        '
        'S_State
        '
        Me.S_State.Border.BottomColor = System.Drawing.Color.Black
        Me.S_State.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.S_State.Border.LeftColor = System.Drawing.Color.Black
        Me.S_State.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.S_State.Border.RightColor = System.Drawing.Color.Black
        Me.S_State.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.S_State.Border.TopColor = System.Drawing.Color.Black
        Me.S_State.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.S_State.CanGrow = False
        Me.S_State.DataField = "S_State"
        Me.S_State.Height = 0.3937008!
        Me.S_State.Left = 8.267716!
        Me.S_State.Name = "S_State"
        Me.S_State.OutputFormat = resources.GetString("S_State.OutputFormat")
        Me.S_State.Style = "text-align: center; font-size: 9.75pt; font-family: ＭＳ Ｐゴシック; white-space: now" & _
            "rap; vertical-align: middle; "
        Me.S_State.Tag = ""
        Me.S_State.Text = "送信済"
        Me.S_State.Top = 0!
        Me.S_State.Width = 0.472441!
        '
        'SndDay
        '
        Me.SndDay.Border.BottomColor = System.Drawing.Color.Black
        Me.SndDay.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.SndDay.Border.LeftColor = System.Drawing.Color.Black
        Me.SndDay.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.SndDay.Border.RightColor = System.Drawing.Color.Black
        Me.SndDay.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.SndDay.Border.TopColor = System.Drawing.Color.Black
        Me.SndDay.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.SndDay.CanGrow = False
        Me.SndDay.DataField = "SndDay"
        Me.SndDay.Height = 0.1968504!
        Me.SndDay.Left = 8.740158!
        Me.SndDay.Name = "SndDay"
        Me.SndDay.OutputFormat = resources.GetString("SndDay.OutputFormat")
        Me.SndDay.Style = "text-align: left; font-size: 8.25pt; font-family: ＭＳ Ｐゴシック; white-space: nowr" & _
            "ap; vertical-align: middle; "
        Me.SndDay.Tag = ""
        Me.SndDay.Text = "平成20年12月31日(木)"
        Me.SndDay.Top = 0!
        Me.SndDay.Width = 1.181102!
        '
        'SndDay_Time
        '
        Me.SndDay_Time.Border.BottomColor = System.Drawing.Color.Black
        Me.SndDay_Time.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.SndDay_Time.Border.LeftColor = System.Drawing.Color.Black
        Me.SndDay_Time.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.SndDay_Time.Border.RightColor = System.Drawing.Color.Black
        Me.SndDay_Time.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.SndDay_Time.Border.TopColor = System.Drawing.Color.Black
        Me.SndDay_Time.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.SndDay_Time.CanGrow = False
        Me.SndDay_Time.DataField = "SndDay"
        Me.SndDay_Time.Height = 0.1968504!
        Me.SndDay_Time.Left = 9.92126!
        Me.SndDay_Time.Name = "SndDay_Time"
        Me.SndDay_Time.OutputFormat = resources.GetString("SndDay_Time.OutputFormat")
        Me.SndDay_Time.Style = "text-align: left; font-size: 8.25pt; font-family: ＭＳ Ｐゴシック; white-space: nowr" & _
            "ap; vertical-align: middle; "
        Me.SndDay_Time.Tag = ""
        Me.SndDay_Time.Text = "14時30分"
        Me.SndDay_Time.Top = 0!
        Me.SndDay_Time.Width = 0.5511811!
        '
        'TuBan
        '
        Me.TuBan.Border.BottomColor = System.Drawing.Color.Black
        Me.TuBan.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.TuBan.Border.LeftColor = System.Drawing.Color.Black
        Me.TuBan.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.TuBan.Border.RightColor = System.Drawing.Color.Black
        Me.TuBan.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.TuBan.Border.TopColor = System.Drawing.Color.Black
        Me.TuBan.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.TuBan.CanGrow = False
        Me.TuBan.DataField = "TuBan"
        Me.TuBan.Height = 0.1968504!
        Me.TuBan.Left = 10.47244!
        Me.TuBan.Name = "TuBan"
        Me.TuBan.OutputFormat = resources.GetString("TuBan.OutputFormat")
        Me.TuBan.Style = "text-align: center; font-size: 8.25pt; font-family: ＭＳ Ｐゴシック; vertical-align: " & _
            "middle; "
        Me.TuBan.Tag = ""
        Me.TuBan.Text = "001"
        Me.TuBan.Top = 0!
        Me.TuBan.Width = 0.3149606!
        '
        'SndKaisu
        '
        Me.SndKaisu.Border.BottomColor = System.Drawing.Color.Black
        Me.SndKaisu.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.SndKaisu.Border.LeftColor = System.Drawing.Color.Black
        Me.SndKaisu.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.SndKaisu.Border.RightColor = System.Drawing.Color.Black
        Me.SndKaisu.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.SndKaisu.Border.TopColor = System.Drawing.Color.Black
        Me.SndKaisu.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.SndKaisu.CanGrow = False
        Me.SndKaisu.DataField = "SndKaisu"
        Me.SndKaisu.Height = 0.1968504!
        Me.SndKaisu.Left = 10.7874!
        Me.SndKaisu.Name = "SndKaisu"
        Me.SndKaisu.OutputFormat = resources.GetString("SndKaisu.OutputFormat")
        Me.SndKaisu.Style = "text-align: center; font-size: 8.25pt; font-family: ＭＳ Ｐゴシック; vertical-align: " & _
            "middle; "
        Me.SndKaisu.Tag = ""
        Me.SndKaisu.Text = "99回"
        Me.SndKaisu.Top = 0!
        Me.SndKaisu.Width = 0.3149606!
        '
        'CT_Evidence
        '
        Me.CT_Evidence.Border.BottomColor = System.Drawing.Color.Black
        Me.CT_Evidence.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.CT_Evidence.Border.LeftColor = System.Drawing.Color.Black
        Me.CT_Evidence.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.CT_Evidence.Border.RightColor = System.Drawing.Color.Black
        Me.CT_Evidence.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.CT_Evidence.Border.TopColor = System.Drawing.Color.Black
        Me.CT_Evidence.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.CT_Evidence.CanGrow = False
        Me.CT_Evidence.DataField = "CT_Evidence"
        Me.CT_Evidence.Height = 0.1968504!
        Me.CT_Evidence.Left = 8.740158!
        Me.CT_Evidence.Name = "CT_Evidence"
        Me.CT_Evidence.OutputFormat = resources.GetString("CT_Evidence.OutputFormat")
        Me.CT_Evidence.Style = "text-align: left; font-size: 8.25pt; font-family: ＭＳ Ｐゴシック; white-space: nowr" & _
            "ap; vertical-align: middle; "
        Me.CT_Evidence.Tag = ""
        Me.CT_Evidence.Text = "平成20年12月31日(木)"
        Me.CT_Evidence.Top = 0.1968504!
        Me.CT_Evidence.Width = 2.362205!
        '
        'KozaName
        '
        Me.KozaName.Border.BottomColor = System.Drawing.Color.Black
        Me.KozaName.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.KozaName.Border.LeftColor = System.Drawing.Color.Black
        Me.KozaName.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.KozaName.Border.RightColor = System.Drawing.Color.Black
        Me.KozaName.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.KozaName.Border.TopColor = System.Drawing.Color.Black
        Me.KozaName.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.KozaName.CanGrow = False
        Me.KozaName.DataField = "KozaName"
        Me.KozaName.Height = 0.1968504!
        Me.KozaName.Left = 3.740158!
        Me.KozaName.Name = "KozaName"
        Me.KozaName.Style = "text-align: left; font-size: 9pt; font-family: ＭＳ Ｐゴシック; white-space: nowrap;" & _
            " vertical-align: middle; "
        Me.KozaName.Tag = ""
        Me.KozaName.Text = Nothing
        Me.KozaName.Top = 0.1968504!
        Me.KozaName.Width = 2.244094!
        '
        'BK_Kana
        '
        Me.BK_Kana.Border.BottomColor = System.Drawing.Color.Black
        Me.BK_Kana.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Dash
        Me.BK_Kana.Border.LeftColor = System.Drawing.Color.Black
        Me.BK_Kana.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.BK_Kana.Border.RightColor = System.Drawing.Color.Black
        Me.BK_Kana.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.BK_Kana.Border.TopColor = System.Drawing.Color.Black
        Me.BK_Kana.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.BK_Kana.CanGrow = False
        Me.BK_Kana.DataField = "BK_Kana"
        Me.BK_Kana.Height = 0.1968504!
        Me.BK_Kana.Left = 0.5511811!
        Me.BK_Kana.Name = "BK_Kana"
        Me.BK_Kana.OutputFormat = resources.GetString("BK_Kana.OutputFormat")
        Me.BK_Kana.Style = "text-align: left; font-size: 9.75pt; font-family: ＭＳ Ｐゴシック; white-space: nowra" & _
            "p; vertical-align: middle; "
        Me.BK_Kana.Tag = ""
        Me.BK_Kana.Text = Nothing
        Me.BK_Kana.Top = 0!
        Me.BK_Kana.Width = 0.7480315!
        '
        'BL_Kana
        '
        Me.BL_Kana.Border.BottomColor = System.Drawing.Color.Black
        Me.BL_Kana.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Dash
        Me.BL_Kana.Border.LeftColor = System.Drawing.Color.Black
        Me.BL_Kana.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.BL_Kana.Border.RightColor = System.Drawing.Color.Black
        Me.BL_Kana.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.BL_Kana.Border.TopColor = System.Drawing.Color.Black
        Me.BL_Kana.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.BL_Kana.CanGrow = False
        Me.BL_Kana.DataField = "BL_Kana"
        Me.BL_Kana.Height = 0.1968504!
        Me.BL_Kana.Left = 1.535433!
        Me.BL_Kana.Name = "BL_Kana"
        Me.BL_Kana.OutputFormat = resources.GetString("BL_Kana.OutputFormat")
        Me.BL_Kana.Style = "text-align: left; font-size: 9.75pt; font-family: ＭＳ Ｐゴシック; white-space: nowra" & _
            "p; vertical-align: middle; "
        Me.BL_Kana.Tag = ""
        Me.BL_Kana.Text = Nothing
        Me.BL_Kana.Top = 0!
        Me.BL_Kana.Width = 0.7480315!
        '
        'S_Code
        '
        Me.S_Code.Border.BottomColor = System.Drawing.Color.Black
        Me.S_Code.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Dash
        Me.S_Code.Border.LeftColor = System.Drawing.Color.Black
        Me.S_Code.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.S_Code.Border.RightColor = System.Drawing.Color.Black
        Me.S_Code.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.S_Code.Border.TopColor = System.Drawing.Color.Black
        Me.S_Code.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.S_Code.CanGrow = False
        Me.S_Code.DataField = "S_Code"
        Me.S_Code.Height = 0.1968504!
        Me.S_Code.Left = 3.267717!
        Me.S_Code.Name = "S_Code"
        Me.S_Code.OutputFormat = resources.GetString("S_Code.OutputFormat")
        Me.S_Code.Style = "text-align: right; font-size: 9.75pt; font-family: ＭＳ Ｐゴシック; vertical-align: " & _
            "middle; "
        Me.S_Code.Tag = ""
        Me.S_Code.Text = Nothing
        Me.S_Code.Top = 0!
        Me.S_Code.Width = 0.472441!
        '
        'KozaKana
        '
        Me.KozaKana.Border.BottomColor = System.Drawing.Color.Black
        Me.KozaKana.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Dash
        Me.KozaKana.Border.LeftColor = System.Drawing.Color.Black
        Me.KozaKana.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.KozaKana.Border.RightColor = System.Drawing.Color.Black
        Me.KozaKana.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.KozaKana.Border.TopColor = System.Drawing.Color.Black
        Me.KozaKana.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.KozaKana.CanGrow = False
        Me.KozaKana.DataField = "KozaKana"
        Me.KozaKana.Height = 0.1968504!
        Me.KozaKana.Left = 3.740158!
        Me.KozaKana.Name = "KozaKana"
        Me.KozaKana.Style = "text-align: left; font-size: 9pt; font-family: ＭＳ Ｐゴシック; white-space: nowrap;" & _
            " vertical-align: middle; "
        Me.KozaKana.Tag = ""
        Me.KozaKana.Text = Nothing
        Me.KozaKana.Top = 0!
        Me.KozaKana.Width = 2.244094!
        '
        'PageFooter
        '
        Me.PageFooter.Controls.AddRange(New DataDynamics.ActiveReports.ARControl() {Me.TextBox42, Me.SihaKin_S, Me.KjFurKin_S, Me.FuriKin_S, Me.SihFurKin_S, Me.TextBox47, Me.FuriSu_S, Me.Sokei_S, Me.TextBox50, Me.TextBox51, Me.FuriSu_G, Me.TextBox53, Me.KjFurKin_G, Me.SihaKin_G, Me.FuriKin_G, Me.SihFurKin_G, Me.TextBox58, Me.Sokei_G})
        Me.PageFooter.Height = 0.7874016!
        Me.PageFooter.Name = "PageFooter"
        '
        'TextBox42
        '
        Me.TextBox42.Border.BottomColor = System.Drawing.Color.Black
        Me.TextBox42.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.TextBox42.Border.LeftColor = System.Drawing.Color.Black
        Me.TextBox42.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.TextBox42.Border.RightColor = System.Drawing.Color.Black
        Me.TextBox42.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.TextBox42.Border.TopColor = System.Drawing.Color.Black
        Me.TextBox42.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.TextBox42.CanGrow = False
        Me.TextBox42.Height = 0.3937008!
        Me.TextBox42.Left = 0.3149606!
        Me.TextBox42.Name = "TextBox42"
        Me.TextBox42.OutputFormat = resources.GetString("TextBox42.OutputFormat")
        Me.TextBox42.Style = "text-align: center; font-size: 18pt; font-family: ＭＳ Ｐゴシック; vertical-align: m" & _
            "iddle; "
        Me.TextBox42.Tag = ""
        Me.TextBox42.Text = "頁　　計"
        Me.TextBox42.Top = 0!
        Me.TextBox42.Width = 4.88189!
        '
        'SihaKin_S
        '
        Me.SihaKin_S.Border.BottomColor = System.Drawing.Color.Black
        Me.SihaKin_S.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.SihaKin_S.Border.LeftColor = System.Drawing.Color.Black
        Me.SihaKin_S.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.SihaKin_S.Border.RightColor = System.Drawing.Color.Black
        Me.SihaKin_S.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.SihaKin_S.Border.TopColor = System.Drawing.Color.Black
        Me.SihaKin_S.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.SihaKin_S.CanGrow = False
        Me.SihaKin_S.Height = 0.3937008!
        Me.SihaKin_S.Left = 5.984252!
        Me.SihaKin_S.Name = "SihaKin_S"
        Me.SihaKin_S.OutputFormat = resources.GetString("SihaKin_S.OutputFormat")
        Me.SihaKin_S.Style = "text-align: right; font-size: 9.75pt; font-family: ＭＳ Ｐゴシック; vertical-align: " & _
            "middle; "
        Me.SihaKin_S.Tag = ""
        Me.SihaKin_S.Text = "123,180,900"
        Me.SihaKin_S.Top = 0!
        Me.SihaKin_S.Width = 0.7480315!
        '
        'KjFurKin_S
        '
        Me.KjFurKin_S.Border.BottomColor = System.Drawing.Color.Black
        Me.KjFurKin_S.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.KjFurKin_S.Border.LeftColor = System.Drawing.Color.Black
        Me.KjFurKin_S.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.KjFurKin_S.Border.RightColor = System.Drawing.Color.Black
        Me.KjFurKin_S.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.KjFurKin_S.Border.TopColor = System.Drawing.Color.Black
        Me.KjFurKin_S.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.KjFurKin_S.CanGrow = False
        Me.KjFurKin_S.Height = 0.3937008!
        Me.KjFurKin_S.Left = 6.732284!
        Me.KjFurKin_S.Name = "KjFurKin_S"
        Me.KjFurKin_S.OutputFormat = resources.GetString("KjFurKin_S.OutputFormat")
        Me.KjFurKin_S.Style = "text-align: right; font-weight: normal; font-size: 6.75pt; font-family: ＭＳ Ｐゴシック" & _
            "; vertical-align: middle; "
        Me.KjFurKin_S.Tag = ""
        Me.KjFurKin_S.Text = "111,900"
        Me.KjFurKin_S.Top = 0!
        Me.KjFurKin_S.Width = 0.3937008!
        '
        'FuriKin_S
        '
        Me.FuriKin_S.Border.BottomColor = System.Drawing.Color.Black
        Me.FuriKin_S.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.FuriKin_S.Border.LeftColor = System.Drawing.Color.Black
        Me.FuriKin_S.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.FuriKin_S.Border.RightColor = System.Drawing.Color.Black
        Me.FuriKin_S.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.FuriKin_S.Border.TopColor = System.Drawing.Color.Black
        Me.FuriKin_S.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.FuriKin_S.CanGrow = False
        Me.FuriKin_S.Height = 0.3937008!
        Me.FuriKin_S.Left = 7.125985!
        Me.FuriKin_S.Name = "FuriKin_S"
        Me.FuriKin_S.OutputFormat = resources.GetString("FuriKin_S.OutputFormat")
        Me.FuriKin_S.Style = "text-align: right; font-size: 9.75pt; font-family: ＭＳ Ｐゴシック; vertical-align: " & _
            "middle; "
        Me.FuriKin_S.Tag = ""
        Me.FuriKin_S.Text = "123,180,900"
        Me.FuriKin_S.Top = 0!
        Me.FuriKin_S.Width = 0.7480315!
        '
        'SihFurKin_S
        '
        Me.SihFurKin_S.Border.BottomColor = System.Drawing.Color.Black
        Me.SihFurKin_S.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.SihFurKin_S.Border.LeftColor = System.Drawing.Color.Black
        Me.SihFurKin_S.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.SihFurKin_S.Border.RightColor = System.Drawing.Color.Black
        Me.SihFurKin_S.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.SihFurKin_S.Border.TopColor = System.Drawing.Color.Black
        Me.SihFurKin_S.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.SihFurKin_S.CanGrow = False
        Me.SihFurKin_S.Height = 0.3937008!
        Me.SihFurKin_S.Left = 7.874016!
        Me.SihFurKin_S.Name = "SihFurKin_S"
        Me.SihFurKin_S.OutputFormat = resources.GetString("SihFurKin_S.OutputFormat")
        Me.SihFurKin_S.Style = "text-align: right; font-weight: normal; font-size: 6.75pt; font-family: ＭＳ Ｐゴシッ" & _
            "ク; vertical-align: middle; "
        Me.SihFurKin_S.Tag = ""
        Me.SihFurKin_S.Text = "11,900"
        Me.SihFurKin_S.Top = 0!
        Me.SihFurKin_S.Width = 0.3937008!
        '
        'TextBox47
        '
        Me.TextBox47.Border.BottomColor = System.Drawing.Color.Black
        Me.TextBox47.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.TextBox47.Border.LeftColor = System.Drawing.Color.Black
        Me.TextBox47.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.TextBox47.Border.RightColor = System.Drawing.Color.Black
        Me.TextBox47.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.TextBox47.Border.TopColor = System.Drawing.Color.Black
        Me.TextBox47.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.TextBox47.CanGrow = False
        Me.TextBox47.Height = 0.3937008!
        Me.TextBox47.Left = 5.590551!
        Me.TextBox47.Name = "TextBox47"
        Me.TextBox47.OutputFormat = resources.GetString("TextBox47.OutputFormat")
        Me.TextBox47.Style = "text-align: center; font-weight: bold; font-size: 14.25pt; font-family: ＭＳ Ｐゴシッ" & _
            "ク; vertical-align: middle; "
        Me.TextBox47.Tag = ""
        Me.TextBox47.Text = "件"
        Me.TextBox47.Top = 0!
        Me.TextBox47.Width = 0.3937008!
        '
        'FuriSu_S
        '
        Me.FuriSu_S.Border.BottomColor = System.Drawing.Color.Black
        Me.FuriSu_S.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.FuriSu_S.Border.LeftColor = System.Drawing.Color.Black
        Me.FuriSu_S.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.FuriSu_S.Border.RightColor = System.Drawing.Color.Black
        Me.FuriSu_S.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.FuriSu_S.Border.TopColor = System.Drawing.Color.Black
        Me.FuriSu_S.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.FuriSu_S.CanGrow = False
        Me.FuriSu_S.Height = 0.3937008!
        Me.FuriSu_S.Left = 5.19685!
        Me.FuriSu_S.Name = "FuriSu_S"
        Me.FuriSu_S.OutputFormat = resources.GetString("FuriSu_S.OutputFormat")
        Me.FuriSu_S.Style = "text-align: right; font-weight: bold; font-size: 12pt; font-family: ＭＳ Ｐゴシック;" & _
            " vertical-align: middle; "
        Me.FuriSu_S.Tag = ""
        Me.FuriSu_S.Text = "900"
        Me.FuriSu_S.Top = 0!
        Me.FuriSu_S.Width = 0.3937008!
        '
        'Sokei_S
        '
        Me.Sokei_S.Border.BottomColor = System.Drawing.Color.Black
        Me.Sokei_S.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Sokei_S.Border.LeftColor = System.Drawing.Color.Black
        Me.Sokei_S.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Sokei_S.Border.RightColor = System.Drawing.Color.Black
        Me.Sokei_S.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Sokei_S.Border.TopColor = System.Drawing.Color.Black
        Me.Sokei_S.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Sokei_S.CanGrow = False
        Me.Sokei_S.Height = 0.3937008!
        Me.Sokei_S.Left = 10.35433!
        Me.Sokei_S.Name = "Sokei_S"
        Me.Sokei_S.OutputFormat = resources.GetString("Sokei_S.OutputFormat")
        Me.Sokei_S.Style = "text-align: right; font-size: 9.75pt; font-family: ＭＳ Ｐゴシック; vertical-align: " & _
            "middle; "
        Me.Sokei_S.Tag = ""
        Me.Sokei_S.Text = "123,180,900"
        Me.Sokei_S.Top = 0!
        Me.Sokei_S.Width = 0.7480315!
        '
        'TextBox50
        '
        Me.TextBox50.Border.BottomColor = System.Drawing.Color.Black
        Me.TextBox50.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.TextBox50.Border.LeftColor = System.Drawing.Color.Black
        Me.TextBox50.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.TextBox50.Border.RightColor = System.Drawing.Color.Black
        Me.TextBox50.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.TextBox50.Border.TopColor = System.Drawing.Color.Black
        Me.TextBox50.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.TextBox50.CanGrow = False
        Me.TextBox50.Height = 0.3937008!
        Me.TextBox50.Left = 8.267716!
        Me.TextBox50.Name = "TextBox50"
        Me.TextBox50.OutputFormat = resources.GetString("TextBox50.OutputFormat")
        Me.TextBox50.Style = "text-align: center; font-size: 11.25pt; font-family: ＭＳ Ｐゴシック; vertical-align: " & _
            "middle; "
        Me.TextBox50.Tag = ""
        Me.TextBox50.Text = "振込金額＋支払振込料(頁計)"
        Me.TextBox50.Top = 0!
        Me.TextBox50.Width = 2.086614!
        '
        'TextBox51
        '
        Me.TextBox51.Border.BottomColor = System.Drawing.Color.Black
        Me.TextBox51.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.TextBox51.Border.LeftColor = System.Drawing.Color.Black
        Me.TextBox51.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.TextBox51.Border.RightColor = System.Drawing.Color.Black
        Me.TextBox51.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.TextBox51.Border.TopColor = System.Drawing.Color.Black
        Me.TextBox51.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.TextBox51.CanGrow = False
        Me.TextBox51.Height = 0.3937008!
        Me.TextBox51.Left = 0.3149606!
        Me.TextBox51.Name = "TextBox51"
        Me.TextBox51.OutputFormat = resources.GetString("TextBox51.OutputFormat")
        Me.TextBox51.Style = "text-align: center; font-size: 18pt; font-family: ＭＳ Ｐゴシック; vertical-align: m" & _
            "iddle; "
        Me.TextBox51.Tag = ""
        Me.TextBox51.Text = "合　　計"
        Me.TextBox51.Top = 0.3937008!
        Me.TextBox51.Width = 4.88189!
        '
        'FuriSu_G
        '
        Me.FuriSu_G.Border.BottomColor = System.Drawing.Color.Black
        Me.FuriSu_G.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.FuriSu_G.Border.LeftColor = System.Drawing.Color.Black
        Me.FuriSu_G.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.FuriSu_G.Border.RightColor = System.Drawing.Color.Black
        Me.FuriSu_G.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.FuriSu_G.Border.TopColor = System.Drawing.Color.Black
        Me.FuriSu_G.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.FuriSu_G.CanGrow = False
        Me.FuriSu_G.Height = 0.3937008!
        Me.FuriSu_G.Left = 5.19685!
        Me.FuriSu_G.Name = "FuriSu_G"
        Me.FuriSu_G.OutputFormat = resources.GetString("FuriSu_G.OutputFormat")
        Me.FuriSu_G.Style = "text-align: right; font-weight: bold; font-size: 12pt; font-family: ＭＳ Ｐゴシック;" & _
            " vertical-align: middle; "
        Me.FuriSu_G.Tag = ""
        Me.FuriSu_G.Text = "900"
        Me.FuriSu_G.Top = 0.3937008!
        Me.FuriSu_G.Width = 0.3937008!
        '
        'TextBox53
        '
        Me.TextBox53.Border.BottomColor = System.Drawing.Color.Black
        Me.TextBox53.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.TextBox53.Border.LeftColor = System.Drawing.Color.Black
        Me.TextBox53.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.TextBox53.Border.RightColor = System.Drawing.Color.Black
        Me.TextBox53.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.TextBox53.Border.TopColor = System.Drawing.Color.Black
        Me.TextBox53.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.TextBox53.CanGrow = False
        Me.TextBox53.Height = 0.3937008!
        Me.TextBox53.Left = 5.590551!
        Me.TextBox53.Name = "TextBox53"
        Me.TextBox53.OutputFormat = resources.GetString("TextBox53.OutputFormat")
        Me.TextBox53.Style = "text-align: center; font-weight: bold; font-size: 14.25pt; font-family: ＭＳ Ｐゴシッ" & _
            "ク; vertical-align: middle; "
        Me.TextBox53.Tag = ""
        Me.TextBox53.Text = "件"
        Me.TextBox53.Top = 0.3937008!
        Me.TextBox53.Width = 0.3937008!
        '
        'KjFurKin_G
        '
        Me.KjFurKin_G.Border.BottomColor = System.Drawing.Color.Black
        Me.KjFurKin_G.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.KjFurKin_G.Border.LeftColor = System.Drawing.Color.Black
        Me.KjFurKin_G.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.KjFurKin_G.Border.RightColor = System.Drawing.Color.Black
        Me.KjFurKin_G.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.KjFurKin_G.Border.TopColor = System.Drawing.Color.Black
        Me.KjFurKin_G.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.KjFurKin_G.CanGrow = False
        Me.KjFurKin_G.Height = 0.3937008!
        Me.KjFurKin_G.Left = 6.732284!
        Me.KjFurKin_G.Name = "KjFurKin_G"
        Me.KjFurKin_G.OutputFormat = resources.GetString("KjFurKin_G.OutputFormat")
        Me.KjFurKin_G.Style = "text-align: right; font-weight: normal; font-size: 6.75pt; font-family: ＭＳ Ｐゴシック" & _
            "; vertical-align: middle; "
        Me.KjFurKin_G.Tag = ""
        Me.KjFurKin_G.Text = "111,900"
        Me.KjFurKin_G.Top = 0.3937008!
        Me.KjFurKin_G.Width = 0.3937008!
        '
        'SihaKin_G
        '
        Me.SihaKin_G.Border.BottomColor = System.Drawing.Color.Black
        Me.SihaKin_G.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.SihaKin_G.Border.LeftColor = System.Drawing.Color.Black
        Me.SihaKin_G.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.SihaKin_G.Border.RightColor = System.Drawing.Color.Black
        Me.SihaKin_G.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.SihaKin_G.Border.TopColor = System.Drawing.Color.Black
        Me.SihaKin_G.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.SihaKin_G.CanGrow = False
        Me.SihaKin_G.Height = 0.3937008!
        Me.SihaKin_G.Left = 5.984252!
        Me.SihaKin_G.Name = "SihaKin_G"
        Me.SihaKin_G.OutputFormat = resources.GetString("SihaKin_G.OutputFormat")
        Me.SihaKin_G.Style = "text-align: right; font-size: 9.75pt; font-family: ＭＳ Ｐゴシック; vertical-align: " & _
            "middle; "
        Me.SihaKin_G.Tag = ""
        Me.SihaKin_G.Text = "123,180,900"
        Me.SihaKin_G.Top = 0.3937008!
        Me.SihaKin_G.Width = 0.7480315!
        '
        'FuriKin_G
        '
        Me.FuriKin_G.Border.BottomColor = System.Drawing.Color.Black
        Me.FuriKin_G.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.FuriKin_G.Border.LeftColor = System.Drawing.Color.Black
        Me.FuriKin_G.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.FuriKin_G.Border.RightColor = System.Drawing.Color.Black
        Me.FuriKin_G.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.FuriKin_G.Border.TopColor = System.Drawing.Color.Black
        Me.FuriKin_G.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.FuriKin_G.CanGrow = False
        Me.FuriKin_G.Height = 0.3937008!
        Me.FuriKin_G.Left = 7.125985!
        Me.FuriKin_G.Name = "FuriKin_G"
        Me.FuriKin_G.OutputFormat = resources.GetString("FuriKin_G.OutputFormat")
        Me.FuriKin_G.Style = "text-align: right; font-size: 9.75pt; font-family: ＭＳ Ｐゴシック; vertical-align: " & _
            "middle; "
        Me.FuriKin_G.Tag = ""
        Me.FuriKin_G.Text = "123,180,900"
        Me.FuriKin_G.Top = 0.3937008!
        Me.FuriKin_G.Width = 0.7480315!
        '
        'SihFurKin_G
        '
        Me.SihFurKin_G.Border.BottomColor = System.Drawing.Color.Black
        Me.SihFurKin_G.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.SihFurKin_G.Border.LeftColor = System.Drawing.Color.Black
        Me.SihFurKin_G.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.SihFurKin_G.Border.RightColor = System.Drawing.Color.Black
        Me.SihFurKin_G.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.SihFurKin_G.Border.TopColor = System.Drawing.Color.Black
        Me.SihFurKin_G.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.SihFurKin_G.CanGrow = False
        Me.SihFurKin_G.Height = 0.3937008!
        Me.SihFurKin_G.Left = 7.874016!
        Me.SihFurKin_G.Name = "SihFurKin_G"
        Me.SihFurKin_G.OutputFormat = resources.GetString("SihFurKin_G.OutputFormat")
        Me.SihFurKin_G.Style = "text-align: right; font-weight: normal; font-size: 6.75pt; font-family: ＭＳ Ｐゴシッ" & _
            "ク; vertical-align: middle; "
        Me.SihFurKin_G.Tag = ""
        Me.SihFurKin_G.Text = "1,900"
        Me.SihFurKin_G.Top = 0.3937008!
        Me.SihFurKin_G.Width = 0.3937008!
        '
        'TextBox58
        '
        Me.TextBox58.Border.BottomColor = System.Drawing.Color.Black
        Me.TextBox58.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.TextBox58.Border.LeftColor = System.Drawing.Color.Black
        Me.TextBox58.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.TextBox58.Border.RightColor = System.Drawing.Color.Black
        Me.TextBox58.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.TextBox58.Border.TopColor = System.Drawing.Color.Black
        Me.TextBox58.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.TextBox58.CanGrow = False
        Me.TextBox58.Height = 0.3937008!
        Me.TextBox58.Left = 8.267716!
        Me.TextBox58.Name = "TextBox58"
        Me.TextBox58.OutputFormat = resources.GetString("TextBox58.OutputFormat")
        Me.TextBox58.Style = "text-align: center; font-size: 11.25pt; font-family: ＭＳ Ｐゴシック; vertical-align: " & _
            "middle; "
        Me.TextBox58.Tag = ""
        Me.TextBox58.Text = "振込金額＋支払振込料(合計)"
        Me.TextBox58.Top = 0.3937008!
        Me.TextBox58.Width = 2.086614!
        '
        'Sokei_G
        '
        Me.Sokei_G.Border.BottomColor = System.Drawing.Color.Black
        Me.Sokei_G.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Sokei_G.Border.LeftColor = System.Drawing.Color.Black
        Me.Sokei_G.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Sokei_G.Border.RightColor = System.Drawing.Color.Black
        Me.Sokei_G.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Sokei_G.Border.TopColor = System.Drawing.Color.Black
        Me.Sokei_G.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Sokei_G.CanGrow = False
        Me.Sokei_G.Height = 0.3937008!
        Me.Sokei_G.Left = 10.35433!
        Me.Sokei_G.Name = "Sokei_G"
        Me.Sokei_G.OutputFormat = resources.GetString("Sokei_G.OutputFormat")
        Me.Sokei_G.Style = "text-align: right; font-size: 9.75pt; font-family: ＭＳ Ｐゴシック; vertical-align: " & _
            "middle; "
        Me.Sokei_G.Tag = ""
        Me.Sokei_G.Text = "123,180,900"
        Me.Sokei_G.Top = 0.3937008!
        Me.Sokei_G.Width = 0.7480315!
        '
        'PaidPrintReport
        '
        Me.MasterReport = False
        Me.PageSettings.Margins.Bottom = 0.2755905!
        Me.PageSettings.Margins.Left = 0.1181102!
        Me.PageSettings.Margins.Right = 0.1181102!
        Me.PageSettings.Margins.Top = 0.1968504!
        Me.PageSettings.Orientation = DataDynamics.ActiveReports.Document.PageOrientation.Landscape
        Me.PageSettings.PaperHeight = 11.69!
        Me.PageSettings.PaperWidth = 8.27!
        Me.PrintWidth = 11.42708!
        Me.Sections.Add(Me.PageHeader)
        Me.Sections.Add(Me.Detail)
        Me.Sections.Add(Me.PageFooter)
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-style: normal; text-decoration: none; font-weight: normal; font-size: 10pt; color:" & _
                    " Black; font-family: MS UI Gothic; ddo-char-set: 128; ", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 16pt; font-weight: bold; ", "Heading1", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 14pt; font-weight: bold; ", "Heading2", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 13pt; font-weight: bold; ", "Heading3", "Normal"))
        CType(Me.Title, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label20, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SihaKbn, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label17, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label18, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbkName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbsName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbKozaNo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Kikan, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbyName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbKozaKana, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbKozaName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.IraiDay, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PayDay, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GFuriKin, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Tekiyo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FuriSu, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SbName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BtName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ToName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PrintDay, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.JisyaName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label19, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Page, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label21, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label22, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label23, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label24, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label25, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label26, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label27, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label28, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label29, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label30, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label31, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label32, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label33, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label34, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label35, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label36, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label37, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label38, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label39, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Ban, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SihaKin, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Gyo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BK_Name, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.K_Name, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BL_Name, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Y_Name, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KozaNo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.G_Code, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KjFurKin, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FuriKin, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SihFurKin, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.S_State, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SndDay, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SndDay_Time, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TuBan, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SndKaisu, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CT_Evidence, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KozaName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BK_Kana, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BL_Kana, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.S_Code, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KozaKana, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox42, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SihaKin_S, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KjFurKin_S, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FuriKin_S, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SihFurKin_S, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox47, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FuriSu_S, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Sokei_S, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox50, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox51, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FuriSu_G, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox53, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KjFurKin_G, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SihaKin_G, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FuriKin_G, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SihFurKin_G, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox58, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Sokei_G, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub
End Class
