Partial Public Class PaidToriForm
    Inherits System.Windows.Forms.Form

    'メモ: 以下のプロシージャは Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。  
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart3()
        Dim DateHourDisplayField2 As GrapeCity.Win.Editors.Fields.DateHourDisplayField = New GrapeCity.Win.Editors.Fields.DateHourDisplayField
        Dim DateLiteralDisplayField2 As GrapeCity.Win.Editors.Fields.DateLiteralDisplayField = New GrapeCity.Win.Editors.Fields.DateLiteralDisplayField
        Dim DateMinuteDisplayField3 As GrapeCity.Win.Editors.Fields.DateMinuteDisplayField = New GrapeCity.Win.Editors.Fields.DateMinuteDisplayField
        Dim DateLiteralDisplayField3 As GrapeCity.Win.Editors.Fields.DateLiteralDisplayField = New GrapeCity.Win.Editors.Fields.DateLiteralDisplayField
        Dim DateHourField3 As GrapeCity.Win.Editors.Fields.DateHourField = New GrapeCity.Win.Editors.Fields.DateHourField
        Dim DateLiteralField3 As GrapeCity.Win.Editors.Fields.DateLiteralField = New GrapeCity.Win.Editors.Fields.DateLiteralField
        Dim DateMinuteField3 As GrapeCity.Win.Editors.Fields.DateMinuteField = New GrapeCity.Win.Editors.Fields.DateMinuteField
        Dim DateLiteralField4 As GrapeCity.Win.Editors.Fields.DateLiteralField = New GrapeCity.Win.Editors.Fields.DateLiteralField
        Dim DateHourDisplayField3 As GrapeCity.Win.Editors.Fields.DateHourDisplayField = New GrapeCity.Win.Editors.Fields.DateHourDisplayField
        Dim DateLiteralDisplayField4 As GrapeCity.Win.Editors.Fields.DateLiteralDisplayField = New GrapeCity.Win.Editors.Fields.DateLiteralDisplayField
        Dim DateMinuteDisplayField4 As GrapeCity.Win.Editors.Fields.DateMinuteDisplayField = New GrapeCity.Win.Editors.Fields.DateMinuteDisplayField
        Dim DateLiteralDisplayField5 As GrapeCity.Win.Editors.Fields.DateLiteralDisplayField = New GrapeCity.Win.Editors.Fields.DateLiteralDisplayField
        Dim DateHourField4 As GrapeCity.Win.Editors.Fields.DateHourField = New GrapeCity.Win.Editors.Fields.DateHourField
        Dim DateLiteralField5 As GrapeCity.Win.Editors.Fields.DateLiteralField = New GrapeCity.Win.Editors.Fields.DateLiteralField
        Dim DateMinuteField4 As GrapeCity.Win.Editors.Fields.DateMinuteField = New GrapeCity.Win.Editors.Fields.DateMinuteField
        Dim DateLiteralField6 As GrapeCity.Win.Editors.Fields.DateLiteralField = New GrapeCity.Win.Editors.Fields.DateLiteralField
        Dim ListItem3 As GrapeCity.Win.Editors.ListItem = New GrapeCity.Win.Editors.ListItem
        Dim SubItem5 As GrapeCity.Win.Editors.SubItem = New GrapeCity.Win.Editors.SubItem
        Dim SubItem6 As GrapeCity.Win.Editors.SubItem = New GrapeCity.Win.Editors.SubItem
        Dim ListItem4 As GrapeCity.Win.Editors.ListItem = New GrapeCity.Win.Editors.ListItem
        Dim SubItem7 As GrapeCity.Win.Editors.SubItem = New GrapeCity.Win.Editors.SubItem
        Dim SubItem8 As GrapeCity.Win.Editors.SubItem = New GrapeCity.Win.Editors.SubItem
        Dim ListItem5 As GrapeCity.Win.Editors.ListItem = New GrapeCity.Win.Editors.ListItem
        Dim SubItem9 As GrapeCity.Win.Editors.SubItem = New GrapeCity.Win.Editors.SubItem
        Dim SubItem10 As GrapeCity.Win.Editors.SubItem = New GrapeCity.Win.Editors.SubItem
        Dim ListItem6 As GrapeCity.Win.Editors.ListItem = New GrapeCity.Win.Editors.ListItem
        Dim SubItem11 As GrapeCity.Win.Editors.SubItem = New GrapeCity.Win.Editors.SubItem
        Dim SubItem12 As GrapeCity.Win.Editors.SubItem = New GrapeCity.Win.Editors.SubItem
        Dim ListItem7 As GrapeCity.Win.Editors.ListItem = New GrapeCity.Win.Editors.ListItem
        Dim SubItem13 As GrapeCity.Win.Editors.SubItem = New GrapeCity.Win.Editors.SubItem
        Dim SubItem14 As GrapeCity.Win.Editors.SubItem = New GrapeCity.Win.Editors.SubItem
        Dim ListItem8 As GrapeCity.Win.Editors.ListItem = New GrapeCity.Win.Editors.ListItem
        Dim SubItem15 As GrapeCity.Win.Editors.SubItem = New GrapeCity.Win.Editors.SubItem
        Dim SubItem16 As GrapeCity.Win.Editors.SubItem = New GrapeCity.Win.Editors.SubItem

        'FAX_K1_DokoTaten
        '
        Me.FAX_K1_DokoTaten.Location = New System.Drawing.Point(130, 70)
        Me.FAX_K1_DokoTaten.Name = "FAX_K1_DokoTaten"
        Me.GcShortcut1.SetShortcuts(Me.FAX_K1_DokoTaten, New GrapeCity.Win.Editors.ShortcutCollection(New System.Windows.Forms.Keys() {System.Windows.Forms.Keys.F2}, New Object() {Me.FAX_K1_DokoTaten}, New String() {"SetZero"}))
        Me.FAX_K1_DokoTaten.Size = New System.Drawing.Size(60, 22)
        Me.FAX_K1_DokoTaten.TabIndex = 46
        '
        'FAX_K1_DokoDoten
        '
        Me.FAX_K1_DokoDoten.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.PAIDTORIBindingSource, "FAX_K1_DokoDoten", True))
        Me.FAX_K1_DokoDoten.Fields.DecimalPart.MaxDigits = 0
        Me.FAX_K1_DokoDoten.Fields.IntegerPart.GroupSizes = New Integer() {3, 0}
        Me.FAX_K1_DokoDoten.Fields.IntegerPart.MaxDigits = 4
        Me.FAX_K1_DokoDoten.Fields.SignSuffix.NegativePattern = "円"
        Me.FAX_K1_DokoDoten.Fields.SignSuffix.PositivePattern = "円"
        Me.FAX_K1_DokoDoten.Location = New System.Drawing.Point(70, 70)
        Me.FAX_K1_DokoDoten.Name = "FAX_K1_DokoDoten"
        Me.GcShortcut1.SetShortcuts(Me.FAX_K1_DokoDoten, New GrapeCity.Win.Editors.ShortcutCollection(New System.Windows.Forms.Keys() {System.Windows.Forms.Keys.F2}, New Object() {Me.FAX_K1_DokoDoten}, New String() {"SetZero"}))
        Me.FAX_K1_DokoDoten.Size = New System.Drawing.Size(60, 22)
        Me.FAX_K1_DokoDoten.TabIndex = 45
        '
        'FX_StartTime
        '
        Me.FX_StartTime.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.PAIDTORIBindingSource, "FX_StartTime", True))
        DateHourDisplayField2.ShowLeadingZero = True
        DateLiteralDisplayField2.Text = "時"
        DateMinuteDisplayField3.ShowLeadingZero = True
        DateLiteralDisplayField3.Text = "分"
        Me.FX_StartTime.DisplayFields.AddRange(New GrapeCity.Win.Editors.Fields.DateDisplayField() {DateHourDisplayField2, DateLiteralDisplayField2, DateMinuteDisplayField3, DateLiteralDisplayField3})
        DateLiteralField3.Text = "時"
        DateLiteralField4.Text = "分"
        Me.FX_StartTime.Fields.AddRange(New GrapeCity.Win.Editors.Fields.DateField() {DateHourField3, DateLiteralField3, DateMinuteField3, DateLiteralField4})
        Me.FX_StartTime.Location = New System.Drawing.Point(538, 646)
        Me.FX_StartTime.Name = "FX_StartTime"
        Me.GcShortcut1.SetShortcuts(Me.FX_StartTime, New GrapeCity.Win.Editors.ShortcutCollection(New System.Windows.Forms.Keys() {System.Windows.Forms.Keys.F2, System.Windows.Forms.Keys.F5, System.Windows.Forms.Keys.Return Or System.Windows.Forms.Keys.Control}, New Object() {Me.FX_StartTime, Me.FX_StartTime, Me.FX_StartTime}, New String() {"ShortcutClear", "SetNow", "ApplyRecommendedValue"}))
        Me.FX_StartTime.Size = New System.Drawing.Size(70, 22)
        Me.FX_StartTime.TabIndex = 25
        Me.FX_StartTime.Value = Nothing
        Me.FX_StartTime.Visible = False
        '
        'FX_EndTime
        '
        Me.FX_EndTime.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.PAIDTORIBindingSource, "FX_EndTime", True))
        DateHourDisplayField3.ShowLeadingZero = True
        DateLiteralDisplayField4.Text = "時"
        DateMinuteDisplayField4.ShowLeadingZero = True
        DateLiteralDisplayField5.Text = "分"
        Me.FX_EndTime.DisplayFields.AddRange(New GrapeCity.Win.Editors.Fields.DateDisplayField() {DateHourDisplayField3, DateLiteralDisplayField4, DateMinuteDisplayField4, DateLiteralDisplayField5})
        DateLiteralField5.Text = "時"
        DateLiteralField6.Text = "分"
        Me.FX_EndTime.Fields.AddRange(New GrapeCity.Win.Editors.Fields.DateField() {DateHourField4, DateLiteralField5, DateMinuteField4, DateLiteralField6})
        Me.FX_EndTime.Location = New System.Drawing.Point(538, 672)
        Me.FX_EndTime.Name = "FX_EndTime"
        Me.GcShortcut1.SetShortcuts(Me.FX_EndTime, New GrapeCity.Win.Editors.ShortcutCollection(New System.Windows.Forms.Keys() {System.Windows.Forms.Keys.F2, System.Windows.Forms.Keys.F5, System.Windows.Forms.Keys.Return Or System.Windows.Forms.Keys.Control}, New Object() {Me.FX_EndTime, Me.FX_EndTime, Me.FX_EndTime}, New String() {"ShortcutClear", "SetNow", "ApplyRecommendedValue"}))
        Me.FX_EndTime.Size = New System.Drawing.Size(70, 22)
        Me.FX_EndTime.TabIndex = 26
        Me.FX_EndTime.Value = Nothing
        Me.FX_EndTime.Visible = False
        '
        'PA_K3_DokoTaten
        '
        Me.PA_K3_DokoTaten.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.PAIDTORIBindingSource, "PA_K3_DokoTaten", True))
        Me.PA_K3_DokoTaten.Fields.DecimalPart.MaxDigits = 0
        Me.PA_K3_DokoTaten.Fields.IntegerPart.GroupSizes = New Integer() {3, 0}
        Me.PA_K3_DokoTaten.Fields.IntegerPart.MaxDigits = 4
        Me.PA_K3_DokoTaten.Fields.SignPrefix.NegativePattern = ""
        Me.PA_K3_DokoTaten.Fields.SignSuffix.NegativePattern = "円"
        Me.PA_K3_DokoTaten.Fields.SignSuffix.PositivePattern = "円"
        Me.PA_K3_DokoTaten.Location = New System.Drawing.Point(370, 70)
        Me.PA_K3_DokoTaten.Name = "PA_K3_DokoTaten"
        Me.GcShortcut1.SetShortcuts(Me.PA_K3_DokoTaten, New GrapeCity.Win.Editors.ShortcutCollection(New System.Windows.Forms.Keys() {System.Windows.Forms.Keys.F2}, New Object() {Me.PA_K3_DokoTaten}, New String() {"SetZero"}))
        Me.PA_K3_DokoTaten.Size = New System.Drawing.Size(60, 22)
        Me.PA_K3_DokoTaten.TabIndex = 50
        '
        'PA_K3_DokoDoten
        '
        Me.PA_K3_DokoDoten.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.PAIDTORIBindingSource, "PA_K3_DokoDoten", True))
        Me.PA_K3_DokoDoten.Fields.DecimalPart.MaxDigits = 0
        Me.PA_K3_DokoDoten.Fields.IntegerPart.GroupSizes = New Integer() {3, 0}
        Me.PA_K3_DokoDoten.Fields.IntegerPart.MaxDigits = 4
        Me.PA_K3_DokoDoten.Fields.SignPrefix.NegativePattern = ""
        Me.PA_K3_DokoDoten.Fields.SignSuffix.NegativePattern = "円"
        Me.PA_K3_DokoDoten.Fields.SignSuffix.PositivePattern = "円"
        Me.PA_K3_DokoDoten.Location = New System.Drawing.Point(310, 70)
        Me.PA_K3_DokoDoten.Name = "PA_K3_DokoDoten"
        Me.GcShortcut1.SetShortcuts(Me.PA_K3_DokoDoten, New GrapeCity.Win.Editors.ShortcutCollection(New System.Windows.Forms.Keys() {System.Windows.Forms.Keys.F2}, New Object() {Me.PA_K3_DokoDoten}, New String() {"SetZero"}))
        Me.PA_K3_DokoDoten.Size = New System.Drawing.Size(60, 22)
        Me.PA_K3_DokoDoten.TabIndex = 49
        '
        'PA_K2_DokoTaten
        '
        Me.PA_K2_DokoTaten.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.PAIDTORIBindingSource, "PA_K2_DokoTaten", True))
        Me.PA_K2_DokoTaten.Fields.DecimalPart.MaxDigits = 0
        Me.PA_K2_DokoTaten.Fields.IntegerPart.GroupSizes = New Integer() {3, 0}
        Me.PA_K2_DokoTaten.Fields.IntegerPart.MaxDigits = 4
        Me.PA_K2_DokoTaten.Fields.SignPrefix.NegativePattern = ""
        Me.PA_K2_DokoTaten.Fields.SignSuffix.NegativePattern = "円"
        Me.PA_K2_DokoTaten.Fields.SignSuffix.PositivePattern = "円"
        Me.PA_K2_DokoTaten.Location = New System.Drawing.Point(250, 70)
        Me.PA_K2_DokoTaten.Name = "PA_K2_DokoTaten"
        Me.GcShortcut1.SetShortcuts(Me.PA_K2_DokoTaten, New GrapeCity.Win.Editors.ShortcutCollection(New System.Windows.Forms.Keys() {System.Windows.Forms.Keys.F2}, New Object() {Me.PA_K2_DokoTaten}, New String() {"SetZero"}))
        Me.PA_K2_DokoTaten.Size = New System.Drawing.Size(60, 22)
        Me.PA_K2_DokoTaten.TabIndex = 48
        '
        'PA_K2_DokoDoten
        '
        Me.PA_K2_DokoDoten.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.PAIDTORIBindingSource, "PA_K2_DokoDoten", True))
        Me.PA_K2_DokoDoten.Fields.DecimalPart.MaxDigits = 0
        Me.PA_K2_DokoDoten.Fields.IntegerPart.GroupSizes = New Integer() {3, 0}
        Me.PA_K2_DokoDoten.Fields.IntegerPart.MaxDigits = 4
        Me.PA_K2_DokoDoten.Fields.SignPrefix.NegativePattern = ""
        Me.PA_K2_DokoDoten.Fields.SignSuffix.NegativePattern = "円"
        Me.PA_K2_DokoDoten.Fields.SignSuffix.PositivePattern = "円"
        Me.PA_K2_DokoDoten.Location = New System.Drawing.Point(190, 70)
        Me.PA_K2_DokoDoten.Name = "PA_K2_DokoDoten"
        Me.GcShortcut1.SetShortcuts(Me.PA_K2_DokoDoten, New GrapeCity.Win.Editors.ShortcutCollection(New System.Windows.Forms.Keys() {System.Windows.Forms.Keys.F2}, New Object() {Me.PA_K2_DokoDoten}, New String() {"SetZero"}))
        Me.PA_K2_DokoDoten.Size = New System.Drawing.Size(60, 22)
        Me.PA_K2_DokoDoten.TabIndex = 47
        '
        'PA_K1_DokoTaten
        '
        Me.PA_K1_DokoTaten.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.PAIDTORIBindingSource, "PA_K1_DokoTaten", True))
        Me.PA_K1_DokoTaten.Fields.DecimalPart.MaxDigits = 0
        Me.PA_K1_DokoTaten.Fields.IntegerPart.GroupSizes = New Integer() {3, 0}
        Me.PA_K1_DokoTaten.Fields.IntegerPart.MaxDigits = 4
        Me.PA_K1_DokoTaten.Fields.SignSuffix.NegativePattern = "円"
        Me.PA_K1_DokoTaten.Fields.SignSuffix.PositivePattern = "円"
        Me.PA_K1_DokoTaten.Location = New System.Drawing.Point(130, 70)
        Me.PA_K1_DokoTaten.Name = "PA_K1_DokoTaten"
        Me.GcShortcut1.SetShortcuts(Me.PA_K1_DokoTaten, New GrapeCity.Win.Editors.ShortcutCollection(New System.Windows.Forms.Keys() {System.Windows.Forms.Keys.F2}, New Object() {Me.PA_K1_DokoTaten}, New String() {"SetZero"}))
        Me.PA_K1_DokoTaten.Size = New System.Drawing.Size(60, 22)
        Me.PA_K1_DokoTaten.TabIndex = 46
        '
        'PA_K1_DokoDoten
        '
        Me.PA_K1_DokoDoten.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.PAIDTORIBindingSource, "PA_K1_DokoDoten", True))
        Me.PA_K1_DokoDoten.Fields.DecimalPart.MaxDigits = 0
        Me.PA_K1_DokoDoten.Fields.IntegerPart.GroupSizes = New Integer() {3, 0}
        Me.PA_K1_DokoDoten.Fields.IntegerPart.MaxDigits = 4
        Me.PA_K1_DokoDoten.Fields.SignSuffix.NegativePattern = "円"
        Me.PA_K1_DokoDoten.Fields.SignSuffix.PositivePattern = "円"
        Me.PA_K1_DokoDoten.Location = New System.Drawing.Point(70, 70)
        Me.PA_K1_DokoDoten.Name = "PA_K1_DokoDoten"
        Me.GcShortcut1.SetShortcuts(Me.PA_K1_DokoDoten, New GrapeCity.Win.Editors.ShortcutCollection(New System.Windows.Forms.Keys() {System.Windows.Forms.Keys.F2}, New Object() {Me.PA_K1_DokoDoten}, New String() {"SetZero"}))
        Me.PA_K1_DokoDoten.Size = New System.Drawing.Size(60, 22)
        Me.PA_K1_DokoDoten.TabIndex = 45
        '
        'PA_K3_Tako
        '
        Me.PA_K3_Tako.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.PAIDTORIBindingSource, "PA_K3_Tako", True))
        Me.PA_K3_Tako.Fields.DecimalPart.MaxDigits = 0
        Me.PA_K3_Tako.Fields.IntegerPart.GroupSizes = New Integer() {3, 0}
        Me.PA_K3_Tako.Fields.IntegerPart.MaxDigits = 4
        Me.PA_K3_Tako.Fields.SignPrefix.NegativePattern = ""
        Me.PA_K3_Tako.Fields.SignSuffix.NegativePattern = "円"
        Me.PA_K3_Tako.Fields.SignSuffix.PositivePattern = "円"
        Me.PA_K3_Tako.Location = New System.Drawing.Point(310, 90)
        Me.PA_K3_Tako.Name = "PA_K3_Tako"
        Me.GcShortcut1.SetShortcuts(Me.PA_K3_Tako, New GrapeCity.Win.Editors.ShortcutCollection(New System.Windows.Forms.Keys() {System.Windows.Forms.Keys.F2}, New Object() {Me.PA_K3_Tako}, New String() {"SetZero"}))
        Me.PA_K3_Tako.Size = New System.Drawing.Size(120, 22)
        Me.PA_K3_Tako.TabIndex = 53
        '
        'PA_K2_Tako
        '
        Me.PA_K2_Tako.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.PAIDTORIBindingSource, "PA_K2_Tako", True))
        Me.PA_K2_Tako.Fields.DecimalPart.MaxDigits = 0
        Me.PA_K2_Tako.Fields.IntegerPart.GroupSizes = New Integer() {3, 0}
        Me.PA_K2_Tako.Fields.IntegerPart.MaxDigits = 4
        Me.PA_K2_Tako.Fields.SignPrefix.NegativePattern = ""
        Me.PA_K2_Tako.Fields.SignSuffix.NegativePattern = "円"
        Me.PA_K2_Tako.Fields.SignSuffix.PositivePattern = "円"
        Me.PA_K2_Tako.Location = New System.Drawing.Point(190, 90)
        Me.PA_K2_Tako.Name = "PA_K2_Tako"
        Me.GcShortcut1.SetShortcuts(Me.PA_K2_Tako, New GrapeCity.Win.Editors.ShortcutCollection(New System.Windows.Forms.Keys() {System.Windows.Forms.Keys.F2}, New Object() {Me.PA_K2_Tako}, New String() {"SetZero"}))
        Me.PA_K2_Tako.Size = New System.Drawing.Size(120, 22)
        Me.PA_K2_Tako.TabIndex = 52
        '
        'PA_K1_Tako
        '
        Me.PA_K1_Tako.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.PAIDTORIBindingSource, "PA_K1_Tako", True))
        Me.PA_K1_Tako.Fields.DecimalPart.MaxDigits = 0
        Me.PA_K1_Tako.Fields.IntegerPart.GroupSizes = New Integer() {3, 0}
        Me.PA_K1_Tako.Fields.IntegerPart.MaxDigits = 4
        Me.PA_K1_Tako.Fields.SignSuffix.NegativePattern = "円"
        Me.PA_K1_Tako.Fields.SignSuffix.PositivePattern = "円"
        Me.PA_K1_Tako.Location = New System.Drawing.Point(70, 90)
        Me.PA_K1_Tako.Name = "PA_K1_Tako"
        Me.GcShortcut1.SetShortcuts(Me.PA_K1_Tako, New GrapeCity.Win.Editors.ShortcutCollection(New System.Windows.Forms.Keys() {System.Windows.Forms.Keys.F2}, New Object() {Me.PA_K1_Tako}, New String() {"SetZero"}))
        Me.PA_K1_Tako.Size = New System.Drawing.Size(120, 22)
        Me.PA_K1_Tako.TabIndex = 51
        '
        'DataLeng
        '
        Me.DataLeng.DataBindings.Add(New System.Windows.Forms.Binding("Tag", Me.PAIDTORIBindingSource, "DataLeng", True))
        SubItem5.Value = "120バイト"
        SubItem6.Value = "1"
        ListItem3.SubItems.AddRange(New GrapeCity.Win.Editors.SubItem() {SubItem5, SubItem6})
        SubItem7.Value = "126バイト"
        SubItem8.Value = "2"
        ListItem4.SubItems.AddRange(New GrapeCity.Win.Editors.SubItem() {SubItem7, SubItem8})
        Me.DataLeng.Items.AddRange(New GrapeCity.Win.Editors.ListItem() {ListItem3, ListItem4})
        Me.DataLeng.ListHeaderPane.Height = 22
        Me.DataLeng.ListHeaderPane.Visible = False
        Me.DataLeng.Location = New System.Drawing.Point(136, 76)
        Me.DataLeng.Name = "DataLeng"
        Me.GcShortcut1.SetShortcuts(Me.DataLeng, New GrapeCity.Win.Editors.ShortcutCollection(New System.Windows.Forms.Keys() {System.Windows.Forms.Keys.F2}, New Object() {Me.DataLeng}, New String() {"ShortcutClear"}))
        Me.DataLeng.ShowOverflowTip = True
        Me.DataLeng.SideButtons.AddRange(New GrapeCity.Win.Editors.SideButtonBase() {Me.DropDownButton11})
        Me.DataLeng.Size = New System.Drawing.Size(84, 22)
        Me.DataLeng.StatusBar.Text = "120バイト"
        Me.DataLeng.TabIndex = 73
        Me.DataLeng.Tag = ""
        '
        'CrLfUmu
        '
        Me.CrLfUmu.DataBindings.Add(New System.Windows.Forms.Binding("Tag", Me.PAIDTORIBindingSource, "CrLfUmu", True))
        SubItem9.Value = "有"
        SubItem10.Value = "1"
        ListItem5.SubItems.AddRange(New GrapeCity.Win.Editors.SubItem() {SubItem9, SubItem10})
        SubItem11.Value = "無"
        SubItem12.Value = "2"
        ListItem6.SubItems.AddRange(New GrapeCity.Win.Editors.SubItem() {SubItem11, SubItem12})
        Me.CrLfUmu.Items.AddRange(New GrapeCity.Win.Editors.ListItem() {ListItem5, ListItem6})
        Me.CrLfUmu.ListHeaderPane.Height = 22
        Me.CrLfUmu.ListHeaderPane.Visible = False
        Me.CrLfUmu.Location = New System.Drawing.Point(136, 100)
        Me.CrLfUmu.Name = "CrLfUmu"
        Me.GcShortcut1.SetShortcuts(Me.CrLfUmu, New GrapeCity.Win.Editors.ShortcutCollection(New System.Windows.Forms.Keys() {System.Windows.Forms.Keys.F2}, New Object() {Me.CrLfUmu}, New String() {"ShortcutClear"}))
        Me.CrLfUmu.ShowOverflowTip = True
        Me.CrLfUmu.SideButtons.AddRange(New GrapeCity.Win.Editors.SideButtonBase() {Me.DropDownButton12})
        Me.CrLfUmu.Size = New System.Drawing.Size(40, 22)
        Me.CrLfUmu.TabIndex = 75
        Me.CrLfUmu.Tag = ""
        '
        'EofUmu
        '
        Me.EofUmu.DataBindings.Add(New System.Windows.Forms.Binding("Tag", Me.PAIDTORIBindingSource, "EofUmu", True))
        SubItem13.Value = "有"
        SubItem14.Value = "1"
        ListItem7.SubItems.AddRange(New GrapeCity.Win.Editors.SubItem() {SubItem13, SubItem14})
        SubItem15.Value = "無"
        SubItem16.Value = "2"
        ListItem8.SubItems.AddRange(New GrapeCity.Win.Editors.SubItem() {SubItem15, SubItem16})
        Me.EofUmu.Items.AddRange(New GrapeCity.Win.Editors.ListItem() {ListItem7, ListItem8})
        Me.EofUmu.ListHeaderPane.Height = 22
        Me.EofUmu.ListHeaderPane.Visible = False
        Me.EofUmu.Location = New System.Drawing.Point(313, 100)
        Me.EofUmu.Name = "EofUmu"
        Me.GcShortcut1.SetShortcuts(Me.EofUmu, New GrapeCity.Win.Editors.ShortcutCollection(New System.Windows.Forms.Keys() {System.Windows.Forms.Keys.F2}, New Object() {Me.EofUmu}, New String() {"ShortcutClear"}))
        Me.EofUmu.ShowOverflowTip = True
        Me.EofUmu.SideButtons.AddRange(New GrapeCity.Win.Editors.SideButtonBase() {Me.DropDownButton13})
        Me.EofUmu.Size = New System.Drawing.Size(40, 22)
        Me.EofUmu.TabIndex = 77
        Me.EofUmu.Tag = ""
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
        Me.Panel3.Location = New System.Drawing.Point(24, 279)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(500, 108)
        Me.Panel3.TabIndex = 91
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
        'Panel4
        '
        Me.Panel4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel4.Controls.Add(Me.K3_Code)
        Me.Panel4.Controls.Add(Me.K2_Code)
        Me.Panel4.Controls.Add(Me.K1_Code)
        Me.Panel4.Controls.Add(Me.Hik_Code)
        Me.Panel4.Controls.Add(Me.K3_Kin)
        Me.Panel4.Controls.Add(Me.K2_Kin)
        Me.Panel4.Controls.Add(Me.K1_Kin)
        Me.Panel4.Controls.Add(Me.Hik_Kin)
        Me.Panel4.Controls.Add(Me.Label35)
        Me.Panel4.Controls.Add(Me.Label34)
        Me.Panel4.Controls.Add(Me.Label33)
        Me.Panel4.Controls.Add(Me.Label32)
        Me.Panel4.Controls.Add(Me.Label31)
        Me.Panel4.Controls.Add(Me.Label30)
        Me.Panel4.Controls.Add(Me.Label29)
        Me.Panel4.Controls.Add(Me.Label28)
        Me.Panel4.Location = New System.Drawing.Point(550, 84)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(349, 136)
        Me.Panel4.TabIndex = 94
        '
        'Label35
        '
        Me.Label35.BackColor = System.Drawing.Color.FromArgb(CType(CType(239, Byte), Integer), CType(CType(254, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.Label35.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label35.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label35.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label35.Location = New System.Drawing.Point(8, 92)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(60, 22)
        Me.Label35.TabIndex = 94
        Me.Label35.Text = "区分３"
        Me.Label35.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label34
        '
        Me.Label34.BackColor = System.Drawing.Color.FromArgb(CType(CType(239, Byte), Integer), CType(CType(254, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.Label34.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label34.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label34.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label34.Location = New System.Drawing.Point(8, 72)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(60, 22)
        Me.Label34.TabIndex = 93
        Me.Label34.Text = "区分２"
        Me.Label34.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label33
        '
        Me.Label33.BackColor = System.Drawing.Color.FromArgb(CType(CType(239, Byte), Integer), CType(CType(254, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.Label33.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label33.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label33.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label33.Location = New System.Drawing.Point(8, 52)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(60, 22)
        Me.Label33.TabIndex = 92
        Me.Label33.Text = "区分１"
        Me.Label33.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label32
        '
        Me.Label32.BackColor = System.Drawing.Color.FromArgb(CType(CType(239, Byte), Integer), CType(CType(254, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.Label32.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label32.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label32.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label32.Location = New System.Drawing.Point(223, 15)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(60, 22)
        Me.Label32.TabIndex = 91
        Me.Label32.Text = "非控除"
        Me.Label32.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label32.Visible = False
        '
        'Label31
        '
        Me.Label31.BackColor = System.Drawing.Color.FromArgb(CType(CType(239, Byte), Integer), CType(CType(254, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.Label31.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label31.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label31.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label31.Location = New System.Drawing.Point(150, 30)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(60, 22)
        Me.Label31.TabIndex = 90
        Me.Label31.Text = "意味"
        Me.Label31.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label30
        '
        Me.Label30.BackColor = System.Drawing.Color.FromArgb(CType(CType(239, Byte), Integer), CType(CType(254, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.Label30.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label30.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label30.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label30.Location = New System.Drawing.Point(70, 30)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(80, 22)
        Me.Label30.TabIndex = 89
        Me.Label30.Text = "金額(円)"
        Me.Label30.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label29
        '
        Me.Label29.BackColor = System.Drawing.Color.FromArgb(CType(CType(239, Byte), Integer), CType(CType(254, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.Label29.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label29.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label29.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label29.Location = New System.Drawing.Point(8, 30)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(60, 22)
        Me.Label29.TabIndex = 88
        Me.Label29.Text = "区分"
        Me.Label29.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label28
        '
        Me.Label28.BackColor = System.Drawing.Color.FromArgb(CType(CType(239, Byte), Integer), CType(CType(254, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.Label28.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label28.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label28.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label28.Location = New System.Drawing.Point(2, 2)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(180, 22)
        Me.Label28.TabIndex = 87
        Me.Label28.Text = "①振込金額区分テーブル"
        Me.Label28.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel5
        '
        Me.Panel5.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel5.Controls.Add(Me.FAX_PL)
        Me.Panel5.Controls.Add(Me.FD_PL)
        Me.Panel5.Controls.Add(Me.FX_Umu)
        Me.Panel5.Controls.Add(Me.Label18)
        Me.Panel5.Controls.Add(Me.FD_Umu)
        Me.Panel5.Controls.Add(Me.Label14)
        Me.Panel5.Location = New System.Drawing.Point(23, 410)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(500, 292)
        Me.Panel5.TabIndex = 92
        '
        'FAX_PL
        '
        Me.FAX_PL.Controls.Add(Me.Label19)
        Me.FAX_PL.Controls.Add(Me.FX_CpCode)
        Me.FAX_PL.Controls.Add(Me.Label20)
        Me.FAX_PL.Controls.Add(Me.FX_TelNo)
        Me.FAX_PL.Controls.Add(Me.Label21)
        Me.FAX_PL.Controls.Add(Me.Label22)
        Me.FAX_PL.Controls.Add(Me.FX_KyTrkMax)
        Me.FAX_PL.Controls.Add(Me.FX_SendMax)
        Me.FAX_PL.Controls.Add(Me.FX_SgTrkMax)
        Me.FAX_PL.Controls.Add(Me.FX_TubanMax)
        Me.FAX_PL.Controls.Add(Me.Label23)
        Me.FAX_PL.Controls.Add(Me.Label24)
        Me.FAX_PL.Location = New System.Drawing.Point(117, 134)
        Me.FAX_PL.Name = "FAX_PL"
        Me.FAX_PL.Size = New System.Drawing.Size(372, 150)
        Me.FAX_PL.TabIndex = 102
        '
        'Label19
        '
        Me.Label19.BackColor = System.Drawing.Color.FromArgb(CType(CType(239, Byte), Integer), CType(CType(254, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.Label19.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label19.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label19.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label19.Location = New System.Drawing.Point(10, 2)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(120, 22)
        Me.Label19.TabIndex = 79
        Me.Label19.Text = "企業コード"
        Me.Label19.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label20
        '
        Me.Label20.BackColor = System.Drawing.Color.FromArgb(CType(CType(239, Byte), Integer), CType(CType(254, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.Label20.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label20.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label20.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label20.Location = New System.Drawing.Point(10, 28)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(120, 22)
        Me.Label20.TabIndex = 81
        Me.Label20.Text = "送信先FAX番号"
        Me.Label20.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label21
        '
        Me.Label21.BackColor = System.Drawing.Color.FromArgb(CType(CType(239, Byte), Integer), CType(CType(254, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.Label21.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label21.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label21.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label21.Location = New System.Drawing.Point(10, 52)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(120, 22)
        Me.Label21.TabIndex = 82
        Me.Label21.Text = "連続送信枚数"
        Me.Label21.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label22
        '
        Me.Label22.BackColor = System.Drawing.Color.FromArgb(CType(CType(239, Byte), Integer), CType(CType(254, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.Label22.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label22.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label22.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label22.Location = New System.Drawing.Point(182, 52)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(140, 22)
        Me.Label22.TabIndex = 83
        Me.Label22.Text = "依頼書通番最大数"
        Me.Label22.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label23
        '
        Me.Label23.BackColor = System.Drawing.Color.FromArgb(CType(CType(239, Byte), Integer), CType(CType(254, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.Label23.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label23.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label23.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label23.Location = New System.Drawing.Point(10, 100)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(170, 22)
        Me.Label23.TabIndex = 84
        Me.Label23.Text = "総合振込登録可能件数"
        Me.Label23.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label24
        '
        Me.Label24.BackColor = System.Drawing.Color.FromArgb(CType(CType(239, Byte), Integer), CType(CType(254, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.Label24.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label24.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label24.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label24.Location = New System.Drawing.Point(182, 100)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(170, 22)
        Me.Label24.TabIndex = 85
        Me.Label24.Text = "給与振込登録可能件数"
        Me.Label24.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'FD_PL
        '
        Me.FD_PL.Controls.Add(Me.EofUmu)
        Me.FD_PL.Controls.Add(Me.Label76)
        Me.FD_PL.Controls.Add(Me.CrLfUmu)
        Me.FD_PL.Controls.Add(Me.Label75)
        Me.FD_PL.Controls.Add(Me.DataLeng)
        Me.FD_PL.Controls.Add(Me.Label41)
        Me.FD_PL.Controls.Add(Me.FolderBtn)
        Me.FD_PL.Controls.Add(Me.Label15)
        Me.FD_PL.Controls.Add(Me.FD_CpCode)
        Me.FD_PL.Controls.Add(Me.Label16)
        Me.FD_PL.Controls.Add(Me.FD_FileName)
        Me.FD_PL.Controls.Add(Me.Label17)
        Me.FD_PL.Controls.Add(Me.FD_FolderName)
        Me.FD_PL.Location = New System.Drawing.Point(117, 1)
        Me.FD_PL.Name = "FD_PL"
        Me.FD_PL.Size = New System.Drawing.Size(372, 130)
        Me.FD_PL.TabIndex = 101
        '
        'Label76
        '
        Me.Label76.BackColor = System.Drawing.Color.FromArgb(CType(CType(239, Byte), Integer), CType(CType(254, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.Label76.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label76.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label76.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label76.Location = New System.Drawing.Point(189, 100)
        Me.Label76.Name = "Label76"
        Me.Label76.Size = New System.Drawing.Size(120, 22)
        Me.Label76.TabIndex = 76
        Me.Label76.Text = "最終レコード(EOF)"
        Me.Label76.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label75
        '
        Me.Label75.BackColor = System.Drawing.Color.FromArgb(CType(CType(239, Byte), Integer), CType(CType(254, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.Label75.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label75.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label75.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label75.Location = New System.Drawing.Point(10, 100)
        Me.Label75.Name = "Label75"
        Me.Label75.Size = New System.Drawing.Size(120, 22)
        Me.Label75.TabIndex = 74
        Me.Label75.Text = "改行コード(CRLF)"
        Me.Label75.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label41
        '
        Me.Label41.BackColor = System.Drawing.Color.FromArgb(CType(CType(239, Byte), Integer), CType(CType(254, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.Label41.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label41.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label41.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label41.Location = New System.Drawing.Point(10, 76)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(120, 22)
        Me.Label41.TabIndex = 72
        Me.Label41.Text = "データ長"
        Me.Label41.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
    End Sub

End Class
