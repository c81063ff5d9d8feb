Partial Public Class PaidToriForm
    Inherits System.Windows.Forms.Form

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart2()

        Dim ListItem1 As GrapeCity.Win.Editors.ListItem = New GrapeCity.Win.Editors.ListItem()
        Dim SubItem1 As GrapeCity.Win.Editors.SubItem = New GrapeCity.Win.Editors.SubItem()
        Dim SubItem2 As GrapeCity.Win.Editors.SubItem = New GrapeCity.Win.Editors.SubItem()
        Dim ListItem2 As GrapeCity.Win.Editors.ListItem = New GrapeCity.Win.Editors.ListItem()
        Dim SubItem3 As GrapeCity.Win.Editors.SubItem = New GrapeCity.Win.Editors.SubItem()
        Dim SubItem4 As GrapeCity.Win.Editors.SubItem = New GrapeCity.Win.Editors.SubItem()
        Dim ListItem3 As GrapeCity.Win.Editors.ListItem = New GrapeCity.Win.Editors.ListItem()
        Dim SubItem5 As GrapeCity.Win.Editors.SubItem = New GrapeCity.Win.Editors.SubItem()
        Dim SubItem6 As GrapeCity.Win.Editors.SubItem = New GrapeCity.Win.Editors.SubItem()
        Dim ListItem4 As GrapeCity.Win.Editors.ListItem = New GrapeCity.Win.Editors.ListItem()
        Dim SubItem7 As GrapeCity.Win.Editors.SubItem = New GrapeCity.Win.Editors.SubItem()
        Dim SubItem8 As GrapeCity.Win.Editors.SubItem = New GrapeCity.Win.Editors.SubItem()
        Dim ListItem5 As GrapeCity.Win.Editors.ListItem = New GrapeCity.Win.Editors.ListItem()
        Dim SubItem9 As GrapeCity.Win.Editors.SubItem = New GrapeCity.Win.Editors.SubItem()
        Dim SubItem10 As GrapeCity.Win.Editors.SubItem = New GrapeCity.Win.Editors.SubItem()
        Dim ListItem6 As GrapeCity.Win.Editors.ListItem = New GrapeCity.Win.Editors.ListItem()
        Dim SubItem11 As GrapeCity.Win.Editors.SubItem = New GrapeCity.Win.Editors.SubItem()
        Dim SubItem12 As GrapeCity.Win.Editors.SubItem = New GrapeCity.Win.Editors.SubItem()
        Dim ListItem7 As GrapeCity.Win.Editors.ListItem = New GrapeCity.Win.Editors.ListItem()
        Dim SubItem13 As GrapeCity.Win.Editors.SubItem = New GrapeCity.Win.Editors.SubItem()
        Dim SubItem14 As GrapeCity.Win.Editors.SubItem = New GrapeCity.Win.Editors.SubItem()
        Dim ListItem8 As GrapeCity.Win.Editors.ListItem = New GrapeCity.Win.Editors.ListItem()
        Dim SubItem15 As GrapeCity.Win.Editors.SubItem = New GrapeCity.Win.Editors.SubItem()
        Dim SubItem16 As GrapeCity.Win.Editors.SubItem = New GrapeCity.Win.Editors.SubItem()
        Dim ListItem9 As GrapeCity.Win.Editors.ListItem = New GrapeCity.Win.Editors.ListItem()
        Dim SubItem17 As GrapeCity.Win.Editors.SubItem = New GrapeCity.Win.Editors.SubItem()
        Dim SubItem18 As GrapeCity.Win.Editors.SubItem = New GrapeCity.Win.Editors.SubItem()
        Dim ListItem10 As GrapeCity.Win.Editors.ListItem = New GrapeCity.Win.Editors.ListItem()
        Dim SubItem19 As GrapeCity.Win.Editors.SubItem = New GrapeCity.Win.Editors.SubItem()
        Dim SubItem20 As GrapeCity.Win.Editors.SubItem = New GrapeCity.Win.Editors.SubItem()
        
        '
        'FX_Umu
        '
        SubItem1.Value = "有"
        SubItem2.Value = "1"
        ListItem1.SubItems.AddRange(New GrapeCity.Win.Editors.SubItem() {SubItem1, SubItem2})
        SubItem3.Value = "無"
        SubItem4.Value = "2"
        ListItem2.SubItems.AddRange(New GrapeCity.Win.Editors.SubItem() {SubItem3, SubItem4})
        Me.FX_Umu.Items.AddRange(New GrapeCity.Win.Editors.ListItem() {ListItem1, ListItem2})
        Me.FX_Umu.ListHeaderPane.Height = 22
        Me.FX_Umu.ListHeaderPane.Visible = False
        Me.FX_Umu.Location = New System.Drawing.Point(16, 159)
        Me.FX_Umu.Name = "FX_Umu"
        Me.GcShortcut1.SetShortcuts(Me.FX_Umu, New GrapeCity.Win.Editors.ShortcutCollection(New System.Windows.Forms.Keys() {System.Windows.Forms.Keys.F2}, New Object() {Me.FX_Umu}, New String() {"ShortcutClear"}))
        Me.FX_Umu.ShowOverflowTip = True
        Me.FX_Umu.SideButtons.AddRange(New GrapeCity.Win.Editors.SideButtonBase() {Me.DropDownButton7})
        Me.FX_Umu.Size = New System.Drawing.Size(40, 22)
        Me.FX_Umu.TabIndex = 18
        '
        'FX_CpCode
        '
        Me.FX_CpCode.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PAIDTORIBindingSource, "FX_CpCode", True))
        Me.FX_CpCode.Location = New System.Drawing.Point(136, 2)
        Me.FX_CpCode.MaxLength = 10
        Me.FX_CpCode.Name = "FX_CpCode"
        Me.GcShortcut1.SetShortcuts(Me.FX_CpCode, New GrapeCity.Win.Editors.ShortcutCollection(New System.Windows.Forms.Keys() {System.Windows.Forms.Keys.F2}, New Object() {Me.FX_CpCode}, New String() {"ShortcutClear"}))
        Me.FX_CpCode.ShowOverflowTip = True
        Me.FX_CpCode.Size = New System.Drawing.Size(134, 22)
        Me.FX_CpCode.TabIndex = 19
        '
        'FX_TelNo
        '
        Me.FX_TelNo.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PAIDTORIBindingSource, "FX_TelNo", True))
        Me.FX_TelNo.Location = New System.Drawing.Point(136, 28)
        Me.FX_TelNo.MaxLength = 20
        Me.FX_TelNo.Name = "FX_TelNo"
        Me.GcShortcut1.SetShortcuts(Me.FX_TelNo, New GrapeCity.Win.Editors.ShortcutCollection(New System.Windows.Forms.Keys() {System.Windows.Forms.Keys.F2}, New Object() {Me.FX_TelNo}, New String() {"ShortcutClear"}))
        Me.FX_TelNo.ShowOverflowTip = True
        Me.FX_TelNo.Size = New System.Drawing.Size(225, 22)
        Me.FX_TelNo.TabIndex = 20
        '
        'FX_SendMax
        '
        Me.FX_SendMax.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.PAIDTORIBindingSource, "FX_SendMax", True))
        Me.FX_SendMax.Fields.DecimalPart.MaxDigits = 0
        Me.FX_SendMax.Fields.IntegerPart.GroupSizes = New Integer() {0}
        Me.FX_SendMax.Fields.IntegerPart.MaxDigits = 2
        Me.FX_SendMax.Fields.SignPrefix.NegativePattern = ""
        Me.FX_SendMax.Fields.SignSuffix.NegativePattern = "枚"
        Me.FX_SendMax.Fields.SignSuffix.PositivePattern = "枚"
        Me.FX_SendMax.Location = New System.Drawing.Point(40, 76)
        Me.FX_SendMax.Name = "FX_SendMax"
        Me.GcShortcut1.SetShortcuts(Me.FX_SendMax, New GrapeCity.Win.Editors.ShortcutCollection(New System.Windows.Forms.Keys() {System.Windows.Forms.Keys.F2}, New Object() {Me.FX_SendMax}, New String() {"SetZero"}))
        Me.FX_SendMax.Size = New System.Drawing.Size(52, 22)
        Me.FX_SendMax.TabIndex = 21
        '
        'FX_TubanMax
        '
        Me.FX_TubanMax.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.PAIDTORIBindingSource, "FX_TubanMax", True))
        Me.FX_TubanMax.Fields.DecimalPart.MaxDigits = 0
        Me.FX_TubanMax.Fields.IntegerPart.GroupSizes = New Integer() {0}
        Me.FX_TubanMax.Fields.IntegerPart.MaxDigits = 9
        Me.FX_TubanMax.Fields.SignSuffix.PositivePattern = "件"
        Me.FX_TubanMax.Location = New System.Drawing.Point(220, 76)
        Me.FX_TubanMax.Name = "FX_TubanMax"
        Me.GcShortcut1.SetShortcuts(Me.FX_TubanMax, New GrapeCity.Win.Editors.ShortcutCollection(New System.Windows.Forms.Keys() {System.Windows.Forms.Keys.F2}, New Object() {Me.FX_TubanMax}, New String() {"SetZero"}))
        Me.FX_TubanMax.Size = New System.Drawing.Size(52, 22)
        Me.FX_TubanMax.TabIndex = 22
        '
        'FX_SgTrkMax
        '
        Me.FX_SgTrkMax.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.PAIDTORIBindingSource, "FX_SgTrkMax", True))
        Me.FX_SgTrkMax.Fields.DecimalPart.MaxDigits = 0
        Me.FX_SgTrkMax.Fields.IntegerPart.GroupSizes = New Integer() {0}
        Me.FX_SgTrkMax.Fields.IntegerPart.MaxDigits = 9
        Me.FX_SgTrkMax.Fields.SignSuffix.PositivePattern = "件"
        Me.FX_SgTrkMax.Location = New System.Drawing.Point(40, 124)
        Me.FX_SgTrkMax.Name = "FX_SgTrkMax"
        Me.GcShortcut1.SetShortcuts(Me.FX_SgTrkMax, New GrapeCity.Win.Editors.ShortcutCollection(New System.Windows.Forms.Keys() {System.Windows.Forms.Keys.F2}, New Object() {Me.FX_SgTrkMax}, New String() {"SetZero"}))
        Me.FX_SgTrkMax.Size = New System.Drawing.Size(52, 22)
        Me.FX_SgTrkMax.TabIndex = 23
        '
        'FX_KyTrkMax
        '
        Me.FX_KyTrkMax.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.PAIDTORIBindingSource, "FX_KyTrkMax", True))
        Me.FX_KyTrkMax.Fields.DecimalPart.MaxDigits = 0
        Me.FX_KyTrkMax.Fields.IntegerPart.GroupSizes = New Integer() {0}
        Me.FX_KyTrkMax.Fields.IntegerPart.MaxDigits = 9
        Me.FX_KyTrkMax.Fields.SignSuffix.PositivePattern = "件"
        Me.FX_KyTrkMax.Location = New System.Drawing.Point(220, 124)
        Me.FX_KyTrkMax.Name = "FX_KyTrkMax"
        Me.GcShortcut1.SetShortcuts(Me.FX_KyTrkMax, New GrapeCity.Win.Editors.ShortcutCollection(New System.Windows.Forms.Keys() {System.Windows.Forms.Keys.F2}, New Object() {Me.FX_KyTrkMax}, New String() {"SetZero"}))
        Me.FX_KyTrkMax.Size = New System.Drawing.Size(52, 22)
        Me.FX_KyTrkMax.TabIndex = 24
        '
        'FX_SndMaxOneCal
        '
        Me.FX_SndMaxOneCal.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.PAIDTORIBindingSource, "FX_SndMaxOneCal", True))
        Me.FX_SndMaxOneCal.Fields.DecimalPart.MaxDigits = 0
        Me.FX_SndMaxOneCal.Fields.IntegerPart.GroupSizes = New Integer() {0}
        Me.FX_SndMaxOneCal.Fields.IntegerPart.MaxDigits = 9
        Me.FX_SndMaxOneCal.Fields.SignSuffix.PositivePattern = "枚"
        Me.FX_SndMaxOneCal.Location = New System.Drawing.Point(538, 700)
        Me.FX_SndMaxOneCal.Name = "FX_SndMaxOneCal"
        Me.GcShortcut1.SetShortcuts(Me.FX_SndMaxOneCal, New GrapeCity.Win.Editors.ShortcutCollection(New System.Windows.Forms.Keys() {System.Windows.Forms.Keys.F2}, New Object() {Me.FX_SndMaxOneCal}, New String() {"SetZero"}))
        Me.FX_SndMaxOneCal.Size = New System.Drawing.Size(52, 22)
        Me.FX_SndMaxOneCal.TabIndex = 27
        Me.FX_SndMaxOneCal.Visible = False
        '
        'Hik_Kin
        '
        Me.Hik_Kin.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.PAIDTORIBindingSource, "Hik_Kin", True))
        Me.Hik_Kin.Fields.DecimalPart.MaxDigits = 0
        Me.Hik_Kin.Fields.IntegerPart.GroupSizes = New Integer() {3, 0}
        Me.Hik_Kin.Fields.IntegerPart.MaxDigits = 6
        Me.Hik_Kin.Fields.SignSuffix.NegativePattern = "円"
        Me.Hik_Kin.Fields.SignSuffix.PositivePattern = "円"
        Me.Hik_Kin.Location = New System.Drawing.Point(230, 40)
        Me.Hik_Kin.Name = "Hik_Kin"
        Me.GcShortcut1.SetShortcuts(Me.Hik_Kin, New GrapeCity.Win.Editors.ShortcutCollection(New System.Windows.Forms.Keys() {System.Windows.Forms.Keys.F2}, New Object() {Me.Hik_Kin}, New String() {"SetZero"}))
        Me.Hik_Kin.Size = New System.Drawing.Size(80, 22)
        Me.Hik_Kin.TabIndex = 28
        Me.Hik_Kin.Visible = False
        '
        'K1_Kin
        '
        Me.K1_Kin.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.PAIDTORIBindingSource, "K1_Kin", True))
        Me.K1_Kin.Fields.DecimalPart.MaxDigits = 0
        Me.K1_Kin.Fields.IntegerPart.GroupSizes = New Integer() {3, 0}
        Me.K1_Kin.Fields.IntegerPart.MaxDigits = 6
        Me.K1_Kin.Fields.SignSuffix.NegativePattern = "円"
        Me.K1_Kin.Fields.SignSuffix.PositivePattern = "円"
        Me.K1_Kin.Location = New System.Drawing.Point(70, 52)
        Me.K1_Kin.Name = "K1_Kin"
        Me.GcShortcut1.SetShortcuts(Me.K1_Kin, New GrapeCity.Win.Editors.ShortcutCollection(New System.Windows.Forms.Keys() {System.Windows.Forms.Keys.F2}, New Object() {Me.K1_Kin}, New String() {"SetZero"}))
        Me.K1_Kin.Size = New System.Drawing.Size(80, 22)
        Me.K1_Kin.TabIndex = 30
        '
        'K2_Kin
        '
        Me.K2_Kin.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.PAIDTORIBindingSource, "K2_Kin", True))
        Me.K2_Kin.Fields.DecimalPart.MaxDigits = 0
        Me.K2_Kin.Fields.IntegerPart.GroupSizes = New Integer() {3, 0}
        Me.K2_Kin.Fields.IntegerPart.MaxDigits = 6
        Me.K2_Kin.Fields.SignSuffix.NegativePattern = "円"
        Me.K2_Kin.Fields.SignSuffix.PositivePattern = "円"
        Me.K2_Kin.Location = New System.Drawing.Point(70, 72)
        Me.K2_Kin.Name = "K2_Kin"
        Me.GcShortcut1.SetShortcuts(Me.K2_Kin, New GrapeCity.Win.Editors.ShortcutCollection(New System.Windows.Forms.Keys() {System.Windows.Forms.Keys.F2}, New Object() {Me.K2_Kin}, New String() {"SetZero"}))
        Me.K2_Kin.Size = New System.Drawing.Size(80, 22)
        Me.K2_Kin.TabIndex = 32
        '
        'K3_Kin
        '
        Me.K3_Kin.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.PAIDTORIBindingSource, "K3_Kin", True))
        Me.K3_Kin.Fields.DecimalPart.MaxDigits = 0
        Me.K3_Kin.Fields.IntegerPart.GroupSizes = New Integer() {3, 0}
        Me.K3_Kin.Fields.IntegerPart.MaxDigits = 6
        Me.K3_Kin.Fields.SignSuffix.NegativePattern = "円"
        Me.K3_Kin.Fields.SignSuffix.PositivePattern = "円"
        Me.K3_Kin.Location = New System.Drawing.Point(70, 92)
        Me.K3_Kin.Name = "K3_Kin"
        Me.GcShortcut1.SetShortcuts(Me.K3_Kin, New GrapeCity.Win.Editors.ShortcutCollection(New System.Windows.Forms.Keys() {System.Windows.Forms.Keys.F2}, New Object() {Me.K3_Kin}, New String() {"SetZero"}))
        Me.K3_Kin.Size = New System.Drawing.Size(80, 22)
        Me.K3_Kin.TabIndex = 34
        '
        'Hik_Code
        '
        Me.Hik_Code.DataBindings.Add(New System.Windows.Forms.Binding("Tag", Me.PAIDTORIBindingSource, "Hik_Code", True))
        SubItem5.Value = "未満"
        SubItem6.Value = "1"
        ListItem3.SubItems.AddRange(New GrapeCity.Win.Editors.SubItem() {SubItem5, SubItem6})
        SubItem7.Value = "以上"
        SubItem8.Value = "2"
        ListItem4.SubItems.AddRange(New GrapeCity.Win.Editors.SubItem() {SubItem7, SubItem8})
        Me.Hik_Code.Items.AddRange(New GrapeCity.Win.Editors.ListItem() {ListItem3, ListItem4})
        Me.Hik_Code.ListHeaderPane.Height = 22
        Me.Hik_Code.ListHeaderPane.Visible = False
        Me.Hik_Code.Location = New System.Drawing.Point(230, 68)
        Me.Hik_Code.Name = "Hik_Code"
        Me.GcShortcut1.SetShortcuts(Me.Hik_Code, New GrapeCity.Win.Editors.ShortcutCollection(New System.Windows.Forms.Keys() {System.Windows.Forms.Keys.F2}, New Object() {Me.Hik_Code}, New String() {"ShortcutClear"}))
        Me.Hik_Code.SideButtons.AddRange(New GrapeCity.Win.Editors.SideButtonBase() {Me.DropDownButton5})
        Me.Hik_Code.Size = New System.Drawing.Size(60, 22)
        Me.Hik_Code.TabIndex = 29
        Me.Hik_Code.Visible = False
        '
        'K1_Code
        '
        Me.K1_Code.DataBindings.Add(New System.Windows.Forms.Binding("Tag", Me.PAIDTORIBindingSource, "K1_Code", True))
        SubItem9.Value = "未満"
        SubItem10.Value = "1"
        ListItem5.SubItems.AddRange(New GrapeCity.Win.Editors.SubItem() {SubItem9, SubItem10})
        SubItem11.Value = "以上"
        SubItem12.Value = "2"
        ListItem6.SubItems.AddRange(New GrapeCity.Win.Editors.SubItem() {SubItem11, SubItem12})
        Me.K1_Code.Items.AddRange(New GrapeCity.Win.Editors.ListItem() {ListItem5, ListItem6})
        Me.K1_Code.ListHeaderPane.Height = 22
        Me.K1_Code.ListHeaderPane.Visible = False
        Me.K1_Code.Location = New System.Drawing.Point(150, 52)
        Me.K1_Code.Name = "K1_Code"
        Me.GcShortcut1.SetShortcuts(Me.K1_Code, New GrapeCity.Win.Editors.ShortcutCollection(New System.Windows.Forms.Keys() {System.Windows.Forms.Keys.F2}, New Object() {Me.K1_Code}, New String() {"ShortcutClear"}))
        Me.K1_Code.SideButtons.AddRange(New GrapeCity.Win.Editors.SideButtonBase() {Me.DropDownButton8})
        Me.K1_Code.Size = New System.Drawing.Size(60, 22)
        Me.K1_Code.TabIndex = 31
        '
        'K2_Code
        '
        Me.K2_Code.DataBindings.Add(New System.Windows.Forms.Binding("Tag", Me.PAIDTORIBindingSource, "K2_Code", True))
        SubItem13.Value = "未満"
        SubItem14.Value = "1"
        ListItem7.SubItems.AddRange(New GrapeCity.Win.Editors.SubItem() {SubItem13, SubItem14})
        SubItem15.Value = "以上"
        SubItem16.Value = "2"
        ListItem8.SubItems.AddRange(New GrapeCity.Win.Editors.SubItem() {SubItem15, SubItem16})
        Me.K2_Code.Items.AddRange(New GrapeCity.Win.Editors.ListItem() {ListItem7, ListItem8})
        Me.K2_Code.ListHeaderPane.Height = 22
        Me.K2_Code.ListHeaderPane.Visible = False
        Me.K2_Code.Location = New System.Drawing.Point(150, 72)
        Me.K2_Code.Name = "K2_Code"
        Me.GcShortcut1.SetShortcuts(Me.K2_Code, New GrapeCity.Win.Editors.ShortcutCollection(New System.Windows.Forms.Keys() {System.Windows.Forms.Keys.F2}, New Object() {Me.K2_Code}, New String() {"ShortcutClear"}))
        Me.K2_Code.SideButtons.AddRange(New GrapeCity.Win.Editors.SideButtonBase() {Me.DropDownButton9})
        Me.K2_Code.Size = New System.Drawing.Size(60, 22)
        Me.K2_Code.TabIndex = 33
        '
        'K3_Code
        '
        Me.K3_Code.DataBindings.Add(New System.Windows.Forms.Binding("Tag", Me.PAIDTORIBindingSource, "K3_Code", True))
        SubItem17.Value = "未満"
        SubItem18.Value = "1"
        ListItem9.SubItems.AddRange(New GrapeCity.Win.Editors.SubItem() {SubItem17, SubItem18})
        SubItem19.Value = "以上"
        SubItem20.Value = "2"
        ListItem10.SubItems.AddRange(New GrapeCity.Win.Editors.SubItem() {SubItem19, SubItem20})
        Me.K3_Code.Items.AddRange(New GrapeCity.Win.Editors.ListItem() {ListItem9, ListItem10})
        Me.K3_Code.ListHeaderPane.Height = 22
        Me.K3_Code.ListHeaderPane.Visible = False
        Me.K3_Code.Location = New System.Drawing.Point(150, 92)
        Me.K3_Code.Name = "K3_Code"
        Me.GcShortcut1.SetShortcuts(Me.K3_Code, New GrapeCity.Win.Editors.ShortcutCollection(New System.Windows.Forms.Keys() {System.Windows.Forms.Keys.F2}, New Object() {Me.K3_Code}, New String() {"ShortcutClear"}))
        Me.K3_Code.SideButtons.AddRange(New GrapeCity.Win.Editors.SideButtonBase() {Me.DropDownButton10})
        Me.K3_Code.Size = New System.Drawing.Size(60, 22)
        Me.K3_Code.TabIndex = 35
        '
        'FD_K1_DokoDoten
        '
        Me.FD_K1_DokoDoten.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.PAIDTORIBindingSource, "FD_K1_DokoDoten", True))
        Me.FD_K1_DokoDoten.Fields.DecimalPart.MaxDigits = 0
        Me.FD_K1_DokoDoten.Fields.IntegerPart.GroupSizes = New Integer() {3, 0}
        Me.FD_K1_DokoDoten.Fields.IntegerPart.MaxDigits = 4
        Me.FD_K1_DokoDoten.Fields.SignSuffix.NegativePattern = "円"
        Me.FD_K1_DokoDoten.Fields.SignSuffix.PositivePattern = "円"
        Me.FD_K1_DokoDoten.Location = New System.Drawing.Point(70, 70)
        Me.FD_K1_DokoDoten.Name = "FD_K1_DokoDoten"
        Me.GcShortcut1.SetShortcuts(Me.FD_K1_DokoDoten, New GrapeCity.Win.Editors.ShortcutCollection(New System.Windows.Forms.Keys() {System.Windows.Forms.Keys.F2}, New Object() {Me.FD_K1_DokoDoten}, New String() {"SetZero"}))
        Me.FD_K1_DokoDoten.Size = New System.Drawing.Size(60, 22)
        Me.FD_K1_DokoDoten.TabIndex = 36
        '
        'FD_K1_DokoTaten
        '
        Me.FD_K1_DokoTaten.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.PAIDTORIBindingSource, "FD_K1_DokoTaten", True))
        Me.FD_K1_DokoTaten.Fields.DecimalPart.MaxDigits = 0
        Me.FD_K1_DokoTaten.Fields.IntegerPart.GroupSizes = New Integer() {3, 0}
        Me.FD_K1_DokoTaten.Fields.IntegerPart.MaxDigits = 4
        Me.FD_K1_DokoTaten.Fields.SignSuffix.NegativePattern = "円"
        Me.FD_K1_DokoTaten.Fields.SignSuffix.PositivePattern = "円"
        Me.FD_K1_DokoTaten.Location = New System.Drawing.Point(130, 70)
        Me.FD_K1_DokoTaten.Name = "FD_K1_DokoTaten"
        Me.GcShortcut1.SetShortcuts(Me.FD_K1_DokoTaten, New GrapeCity.Win.Editors.ShortcutCollection(New System.Windows.Forms.Keys() {System.Windows.Forms.Keys.F2}, New Object() {Me.FD_K1_DokoTaten}, New String() {"SetZero"}))
        Me.FD_K1_DokoTaten.Size = New System.Drawing.Size(60, 22)
        Me.FD_K1_DokoTaten.TabIndex = 37
        '
        'FD_K2_DokoTaten
        '
        Me.FD_K2_DokoTaten.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.PAIDTORIBindingSource, "FD_K2_DokoTaten", True))
        Me.FD_K2_DokoTaten.Fields.DecimalPart.MaxDigits = 0
        Me.FD_K2_DokoTaten.Fields.IntegerPart.GroupSizes = New Integer() {3, 0}
        Me.FD_K2_DokoTaten.Fields.IntegerPart.MaxDigits = 4
        Me.FD_K2_DokoTaten.Fields.SignPrefix.NegativePattern = ""
        Me.FD_K2_DokoTaten.Fields.SignSuffix.NegativePattern = "円"
        Me.FD_K2_DokoTaten.Fields.SignSuffix.PositivePattern = "円"
        Me.FD_K2_DokoTaten.Location = New System.Drawing.Point(250, 70)
        Me.FD_K2_DokoTaten.Name = "FD_K2_DokoTaten"
        Me.GcShortcut1.SetShortcuts(Me.FD_K2_DokoTaten, New GrapeCity.Win.Editors.ShortcutCollection(New System.Windows.Forms.Keys() {System.Windows.Forms.Keys.F2}, New Object() {Me.FD_K2_DokoTaten}, New String() {"SetZero"}))
        Me.FD_K2_DokoTaten.Size = New System.Drawing.Size(60, 22)
        Me.FD_K2_DokoTaten.TabIndex = 39
        '
        'FD_K2_DokoDoten
        '
        Me.FD_K2_DokoDoten.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.PAIDTORIBindingSource, "FD_K2_DokoDoten", True))
        Me.FD_K2_DokoDoten.Fields.DecimalPart.MaxDigits = 0
        Me.FD_K2_DokoDoten.Fields.IntegerPart.GroupSizes = New Integer() {3, 0}
        Me.FD_K2_DokoDoten.Fields.IntegerPart.MaxDigits = 4
        Me.FD_K2_DokoDoten.Fields.SignPrefix.NegativePattern = ""
        Me.FD_K2_DokoDoten.Fields.SignSuffix.NegativePattern = "円"
        Me.FD_K2_DokoDoten.Fields.SignSuffix.PositivePattern = "円"
        Me.FD_K2_DokoDoten.Location = New System.Drawing.Point(190, 70)
        Me.FD_K2_DokoDoten.Name = "FD_K2_DokoDoten"
        Me.GcShortcut1.SetShortcuts(Me.FD_K2_DokoDoten, New GrapeCity.Win.Editors.ShortcutCollection(New System.Windows.Forms.Keys() {System.Windows.Forms.Keys.F2}, New Object() {Me.FD_K2_DokoDoten}, New String() {"SetZero"}))
        Me.FD_K2_DokoDoten.Size = New System.Drawing.Size(60, 22)
        Me.FD_K2_DokoDoten.TabIndex = 38
        '
        'FD_K3_DokoTaten
        '
        Me.FD_K3_DokoTaten.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.PAIDTORIBindingSource, "FD_K3_DokoTaten", True))
        Me.FD_K3_DokoTaten.Fields.DecimalPart.MaxDigits = 0
        Me.FD_K3_DokoTaten.Fields.IntegerPart.GroupSizes = New Integer() {3, 0}
        Me.FD_K3_DokoTaten.Fields.IntegerPart.MaxDigits = 4
        Me.FD_K3_DokoTaten.Fields.SignPrefix.NegativePattern = ""
        Me.FD_K3_DokoTaten.Fields.SignSuffix.NegativePattern = "円"
        Me.FD_K3_DokoTaten.Fields.SignSuffix.PositivePattern = "円"
        Me.FD_K3_DokoTaten.Location = New System.Drawing.Point(370, 70)
        Me.FD_K3_DokoTaten.Name = "FD_K3_DokoTaten"
        Me.GcShortcut1.SetShortcuts(Me.FD_K3_DokoTaten, New GrapeCity.Win.Editors.ShortcutCollection(New System.Windows.Forms.Keys() {System.Windows.Forms.Keys.F2}, New Object() {Me.FD_K3_DokoTaten}, New String() {"SetZero"}))
        Me.FD_K3_DokoTaten.Size = New System.Drawing.Size(60, 22)
        Me.FD_K3_DokoTaten.TabIndex = 41
        '
        'FD_K3_DokoDoten
        '
        Me.FD_K3_DokoDoten.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.PAIDTORIBindingSource, "FD_K3_DokoDoten", True))
        Me.FD_K3_DokoDoten.Fields.DecimalPart.MaxDigits = 0
        Me.FD_K3_DokoDoten.Fields.IntegerPart.GroupSizes = New Integer() {3, 0}
        Me.FD_K3_DokoDoten.Fields.IntegerPart.MaxDigits = 4
        Me.FD_K3_DokoDoten.Fields.SignPrefix.NegativePattern = ""
        Me.FD_K3_DokoDoten.Fields.SignSuffix.NegativePattern = "円"
        Me.FD_K3_DokoDoten.Fields.SignSuffix.PositivePattern = "円"
        Me.FD_K3_DokoDoten.Location = New System.Drawing.Point(310, 70)
        Me.FD_K3_DokoDoten.Name = "FD_K3_DokoDoten"
        Me.GcShortcut1.SetShortcuts(Me.FD_K3_DokoDoten, New GrapeCity.Win.Editors.ShortcutCollection(New System.Windows.Forms.Keys() {System.Windows.Forms.Keys.F2}, New Object() {Me.FD_K3_DokoDoten}, New String() {"SetZero"}))
        Me.FD_K3_DokoDoten.Size = New System.Drawing.Size(60, 22)
        Me.FD_K3_DokoDoten.TabIndex = 40
        '
        'FD_K3_Tako
        '
        Me.FD_K3_Tako.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.PAIDTORIBindingSource, "FD_K3_Tako", True))
        Me.FD_K3_Tako.Fields.DecimalPart.MaxDigits = 0
        Me.FD_K3_Tako.Fields.IntegerPart.GroupSizes = New Integer() {3, 0}
        Me.FD_K3_Tako.Fields.IntegerPart.MaxDigits = 4
        Me.FD_K3_Tako.Fields.SignPrefix.NegativePattern = ""
        Me.FD_K3_Tako.Fields.SignSuffix.NegativePattern = "円"
        Me.FD_K3_Tako.Fields.SignSuffix.PositivePattern = "円"
        Me.FD_K3_Tako.Location = New System.Drawing.Point(310, 90)
        Me.FD_K3_Tako.Name = "FD_K3_Tako"
        Me.GcShortcut1.SetShortcuts(Me.FD_K3_Tako, New GrapeCity.Win.Editors.ShortcutCollection(New System.Windows.Forms.Keys() {System.Windows.Forms.Keys.F2}, New Object() {Me.FD_K3_Tako}, New String() {"SetZero"}))
        Me.FD_K3_Tako.Size = New System.Drawing.Size(120, 22)
        Me.FD_K3_Tako.TabIndex = 44
        '
        'FD_K2_Tako
        '
        Me.FD_K2_Tako.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.PAIDTORIBindingSource, "FD_K2_Tako", True))
        Me.FD_K2_Tako.Fields.DecimalPart.MaxDigits = 0
        Me.FD_K2_Tako.Fields.IntegerPart.GroupSizes = New Integer() {3, 0}
        Me.FD_K2_Tako.Fields.IntegerPart.MaxDigits = 4
        Me.FD_K2_Tako.Fields.SignPrefix.NegativePattern = ""
        Me.FD_K2_Tako.Fields.SignSuffix.NegativePattern = "円"
        Me.FD_K2_Tako.Fields.SignSuffix.PositivePattern = "円"
        Me.FD_K2_Tako.Location = New System.Drawing.Point(190, 90)
        Me.FD_K2_Tako.Name = "FD_K2_Tako"
        Me.GcShortcut1.SetShortcuts(Me.FD_K2_Tako, New GrapeCity.Win.Editors.ShortcutCollection(New System.Windows.Forms.Keys() {System.Windows.Forms.Keys.F2}, New Object() {Me.FD_K2_Tako}, New String() {"SetZero"}))
        Me.FD_K2_Tako.Size = New System.Drawing.Size(120, 22)
        Me.FD_K2_Tako.TabIndex = 43
        '
        'FD_K1_Tako
        '
        Me.FD_K1_Tako.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.PAIDTORIBindingSource, "FD_K1_Tako", True))
        Me.FD_K1_Tako.Fields.DecimalPart.MaxDigits = 0
        Me.FD_K1_Tako.Fields.IntegerPart.GroupSizes = New Integer() {3, 0}
        Me.FD_K1_Tako.Fields.IntegerPart.MaxDigits = 4
        Me.FD_K1_Tako.Fields.SignSuffix.NegativePattern = "円"
        Me.FD_K1_Tako.Fields.SignSuffix.PositivePattern = "円"
        Me.FD_K1_Tako.Location = New System.Drawing.Point(70, 90)
        Me.FD_K1_Tako.Name = "FD_K1_Tako"
        Me.GcShortcut1.SetShortcuts(Me.FD_K1_Tako, New GrapeCity.Win.Editors.ShortcutCollection(New System.Windows.Forms.Keys() {System.Windows.Forms.Keys.F2}, New Object() {Me.FD_K1_Tako}, New String() {"SetZero"}))
        Me.FD_K1_Tako.Size = New System.Drawing.Size(120, 22)
        Me.FD_K1_Tako.TabIndex = 42
        '
        'FAX_K3_Tako
        '
        Me.FAX_K3_Tako.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.PAIDTORIBindingSource, "FAX_K3_Tako", True))
        Me.FAX_K3_Tako.Fields.DecimalPart.MaxDigits = 0
        Me.FAX_K3_Tako.Fields.IntegerPart.GroupSizes = New Integer() {3, 0}
        Me.FAX_K3_Tako.Fields.IntegerPart.MaxDigits = 4
        Me.FAX_K3_Tako.Fields.SignPrefix.NegativePattern = ""
        Me.FAX_K3_Tako.Fields.SignSuffix.NegativePattern = "円"
        Me.FAX_K3_Tako.Fields.SignSuffix.PositivePattern = "円"
        Me.FAX_K3_Tako.Location = New System.Drawing.Point(310, 90)
        Me.FAX_K3_Tako.Name = "FAX_K3_Tako"
        Me.GcShortcut1.SetShortcuts(Me.FAX_K3_Tako, New GrapeCity.Win.Editors.ShortcutCollection(New System.Windows.Forms.Keys() {System.Windows.Forms.Keys.F2}, New Object() {Me.FAX_K3_Tako}, New String() {"SetZero"}))
        Me.FAX_K3_Tako.Size = New System.Drawing.Size(120, 22)
        Me.FAX_K3_Tako.TabIndex = 53
        '
        'FAX_K2_Tako
        '
        Me.FAX_K2_Tako.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.PAIDTORIBindingSource, "FAX_K2_Tako", True))
        Me.FAX_K2_Tako.Fields.DecimalPart.MaxDigits = 0
        Me.FAX_K2_Tako.Fields.IntegerPart.GroupSizes = New Integer() {3, 0}
        Me.FAX_K2_Tako.Fields.IntegerPart.MaxDigits = 4
        Me.FAX_K2_Tako.Fields.SignPrefix.NegativePattern = ""
        Me.FAX_K2_Tako.Fields.SignSuffix.NegativePattern = "円"
        Me.FAX_K2_Tako.Fields.SignSuffix.PositivePattern = "円"
        Me.FAX_K2_Tako.Location = New System.Drawing.Point(190, 90)
        Me.FAX_K2_Tako.Name = "FAX_K2_Tako"
        Me.GcShortcut1.SetShortcuts(Me.FAX_K2_Tako, New GrapeCity.Win.Editors.ShortcutCollection(New System.Windows.Forms.Keys() {System.Windows.Forms.Keys.F2}, New Object() {Me.FAX_K2_Tako}, New String() {"SetZero"}))
        Me.FAX_K2_Tako.Size = New System.Drawing.Size(120, 22)
        Me.FAX_K2_Tako.TabIndex = 52
        '
        'FAX_K1_Tako
        '
        Me.FAX_K1_Tako.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.PAIDTORIBindingSource, "FAX_K1_Tako", True))
        Me.FAX_K1_Tako.Fields.DecimalPart.MaxDigits = 0
        Me.FAX_K1_Tako.Fields.IntegerPart.GroupSizes = New Integer() {3, 0}
        Me.FAX_K1_Tako.Fields.IntegerPart.MaxDigits = 4
        Me.FAX_K1_Tako.Fields.SignSuffix.NegativePattern = "円"
        Me.FAX_K1_Tako.Fields.SignSuffix.PositivePattern = "円"
        Me.FAX_K1_Tako.Location = New System.Drawing.Point(70, 90)
        Me.FAX_K1_Tako.Name = "FAX_K1_Tako"
        Me.GcShortcut1.SetShortcuts(Me.FAX_K1_Tako, New GrapeCity.Win.Editors.ShortcutCollection(New System.Windows.Forms.Keys() {System.Windows.Forms.Keys.F2}, New Object() {Me.FAX_K1_Tako}, New String() {"SetZero"}))
        Me.FAX_K1_Tako.Size = New System.Drawing.Size(120, 22)
        Me.FAX_K1_Tako.TabIndex = 51
        '
        'FAX_K3_DokoTaten
        '
        Me.FAX_K3_DokoTaten.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.PAIDTORIBindingSource, "FAX_K3_DokoTaten", True))
        Me.FAX_K3_DokoTaten.Fields.DecimalPart.MaxDigits = 0
        Me.FAX_K3_DokoTaten.Fields.IntegerPart.GroupSizes = New Integer() {3, 0}
        Me.FAX_K3_DokoTaten.Fields.IntegerPart.MaxDigits = 4
        Me.FAX_K3_DokoTaten.Fields.SignPrefix.NegativePattern = ""
        Me.FAX_K3_DokoTaten.Fields.SignSuffix.NegativePattern = "円"
        Me.FAX_K3_DokoTaten.Fields.SignSuffix.PositivePattern = "円"
        Me.FAX_K3_DokoTaten.Location = New System.Drawing.Point(370, 70)
        Me.FAX_K3_DokoTaten.Name = "FAX_K3_DokoTaten"
        Me.GcShortcut1.SetShortcuts(Me.FAX_K3_DokoTaten, New GrapeCity.Win.Editors.ShortcutCollection(New System.Windows.Forms.Keys() {System.Windows.Forms.Keys.F2}, New Object() {Me.FAX_K3_DokoTaten}, New String() {"SetZero"}))
        Me.FAX_K3_DokoTaten.Size = New System.Drawing.Size(60, 22)
        Me.FAX_K3_DokoTaten.TabIndex = 50
        '
        'FAX_K3_DokoDoten
        '
        Me.FAX_K3_DokoDoten.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.PAIDTORIBindingSource, "FAX_K3_DokoDoten", True))
        Me.FAX_K3_DokoDoten.Fields.DecimalPart.MaxDigits = 0
        Me.FAX_K3_DokoDoten.Fields.IntegerPart.GroupSizes = New Integer() {3, 0}
        Me.FAX_K3_DokoDoten.Fields.IntegerPart.MaxDigits = 4
        Me.FAX_K3_DokoDoten.Fields.SignPrefix.NegativePattern = ""
        Me.FAX_K3_DokoDoten.Fields.SignSuffix.NegativePattern = "円"
        Me.FAX_K3_DokoDoten.Fields.SignSuffix.PositivePattern = "円"
        Me.FAX_K3_DokoDoten.Location = New System.Drawing.Point(310, 70)
        Me.FAX_K3_DokoDoten.Name = "FAX_K3_DokoDoten"
        Me.GcShortcut1.SetShortcuts(Me.FAX_K3_DokoDoten, New GrapeCity.Win.Editors.ShortcutCollection(New System.Windows.Forms.Keys() {System.Windows.Forms.Keys.F2}, New Object() {Me.FAX_K3_DokoDoten}, New String() {"SetZero"}))
        Me.FAX_K3_DokoDoten.Size = New System.Drawing.Size(60, 22)
        Me.FAX_K3_DokoDoten.TabIndex = 49
        '
        'FAX_K2_DokoTaten
        '
        Me.FAX_K2_DokoTaten.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.PAIDTORIBindingSource, "FAX_K2_DokoTaten", True))
        Me.FAX_K2_DokoTaten.Fields.DecimalPart.MaxDigits = 0
        Me.FAX_K2_DokoTaten.Fields.IntegerPart.GroupSizes = New Integer() {3, 0}
        Me.FAX_K2_DokoTaten.Fields.IntegerPart.MaxDigits = 4
        Me.FAX_K2_DokoTaten.Fields.SignPrefix.NegativePattern = ""
        Me.FAX_K2_DokoTaten.Fields.SignSuffix.NegativePattern = "円"
        Me.FAX_K2_DokoTaten.Fields.SignSuffix.PositivePattern = "円"
        Me.FAX_K2_DokoTaten.Location = New System.Drawing.Point(250, 70)
        Me.FAX_K2_DokoTaten.Name = "FAX_K2_DokoTaten"
        Me.GcShortcut1.SetShortcuts(Me.FAX_K2_DokoTaten, New GrapeCity.Win.Editors.ShortcutCollection(New System.Windows.Forms.Keys() {System.Windows.Forms.Keys.F2}, New Object() {Me.FAX_K2_DokoTaten}, New String() {"SetZero"}))
        Me.FAX_K2_DokoTaten.Size = New System.Drawing.Size(60, 22)
        Me.FAX_K2_DokoTaten.TabIndex = 48
        '
        'FAX_K2_DokoDoten
        '
        Me.FAX_K2_DokoDoten.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.PAIDTORIBindingSource, "FAX_K2_DokoDoten", True))
        Me.FAX_K2_DokoDoten.Fields.DecimalPart.MaxDigits = 0
        Me.FAX_K2_DokoDoten.Fields.IntegerPart.GroupSizes = New Integer() {3, 0}
        Me.FAX_K2_DokoDoten.Fields.IntegerPart.MaxDigits = 4
        Me.FAX_K2_DokoDoten.Fields.SignPrefix.NegativePattern = ""
        Me.FAX_K2_DokoDoten.Fields.SignSuffix.NegativePattern = "円"
        Me.FAX_K2_DokoDoten.Fields.SignSuffix.PositivePattern = "円"
        Me.FAX_K2_DokoDoten.Location = New System.Drawing.Point(190, 70)
        Me.FAX_K2_DokoDoten.Name = "FAX_K2_DokoDoten"
        Me.GcShortcut1.SetShortcuts(Me.FAX_K2_DokoDoten, New GrapeCity.Win.Editors.ShortcutCollection(New System.Windows.Forms.Keys() {System.Windows.Forms.Keys.F2}, New Object() {Me.FAX_K2_DokoDoten}, New String() {"SetZero"}))
        Me.FAX_K2_DokoDoten.Size = New System.Drawing.Size(60, 22)
        Me.FAX_K2_DokoDoten.TabIndex = 47
        '
        'FAX_K1_DokoTaten
        '
        Me.FAX_K1_DokoTaten.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.PAIDTORIBindingSource, "FAX_K1_DokoTaten", True))
        Me.FAX_K1_DokoTaten.Fields.DecimalPart.MaxDigits = 0
        Me.FAX_K1_DokoTaten.Fields.IntegerPart.GroupSizes = New Integer() {3, 0}
        Me.FAX_K1_DokoTaten.Fields.IntegerPart.MaxDigits = 4
        Me.FAX_K1_DokoTaten.Fields.SignSuffix.NegativePattern = "円"
        Me.FAX_K1_DokoTaten.Fields.SignSuffix.PositivePattern = "円"
    End Sub

End Class
