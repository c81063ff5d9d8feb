' Partial form logic for a trading-partner entry screen, keeping each combo box's visible Text and
' its stored Tag in step through GcCombo_FindList, rebuilding three sets of section headers from
' the amount fields and their codes, and loading lookup lists from table adapters. Drop-down
' handlers turn a chosen text into a Tag, and Win_Init turns stored Tags back into text.
' CodeList_Init loads the bank and account-type lists, and SitenList_Init loads branches filtered
' by the bank's Tag, so the bank's Tag must be set before branches load. GamenClear blanks every
' field and reloads the partner list.
Partial Public Class PaidToriForm
    Inherits System.Windows.Forms.Form

    Private Sub FD_Umu_DropDownClosed(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FD_Umu.DropDownClosed
        ' Only an edit made in this drop-down changes the Tag; closing it unchanged keeps the Tag
        ' as it was.
        If FD_Umu.Modified Then
            ' Columns 0 then 1 look up from text to stored value, the opposite direction of the 1,
            ' 0 calls in Win_Init.
            FD_Umu.Tag = GcCombo_FindList(FD_Umu, FD_Umu.Text, 0, 1)
        End If
    End Sub

    Private Sub FX_Umu_DropDownClosed(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FX_Umu.DropDownClosed
        If FX_Umu.Modified Then
            FX_Umu.Tag = GcCombo_FindList(FX_Umu, FX_Umu.Text, 0, 1)
        End If
    End Sub

    Private Sub Hik_Code_DropDownClosed(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Hik_Code.DropDownClosed
        If Hik_Code.Modified Then
            Hik_Code.Tag = GcCombo_FindList(Hik_Code, Hik_Code.Text, 0, 1)
        End If
    End Sub

    Private Sub K1_Code_DropDownClosed(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles K1_Code.DropDownClosed
        If K1_Code.Modified Then
            ' The K codes are part of the header text, so a changed code means every header set
            ' must be rebuilt.
            K1_Code.Tag = GcCombo_FindList(K1_Code, K1_Code.Text, 0, 1)
            'ヘッダーを作り直す
            HeaderMake(FD_K1_LBL, FD_K2_LBL, FD_K3_LBL)
            HeaderMake(FX_K1_LBL, FX_K2_LBL, FX_K3_LBL)
            HeaderMake(PP_K1_LBL, PP_K2_LBL, PP_K3_LBL)
        End If
    End Sub

    Private Sub K2_Code_DropDownClosed(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles K2_Code.DropDownClosed
        If K2_Code.Modified Then
            K2_Code.Tag = GcCombo_FindList(K2_Code, K2_Code.Text, 0, 1)
            'ヘッダーを作り直す
            HeaderMake(FD_K1_LBL, FD_K2_LBL, FD_K3_LBL)
            HeaderMake(FX_K1_LBL, FX_K2_LBL, FX_K3_LBL)
            HeaderMake(PP_K1_LBL, PP_K2_LBL, PP_K3_LBL)
        End If
    End Sub

    Private Sub K3_Code_DropDownClosed(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles K3_Code.DropDownClosed
        If K3_Code.Modified Then
            K3_Code.Tag = GcCombo_FindList(K3_Code, K3_Code.Text, 0, 1)
            'ヘッダーを作り直す
            HeaderMake(FD_K1_LBL, FD_K2_LBL, FD_K3_LBL)
            HeaderMake(FX_K1_LBL, FX_K2_LBL, FX_K3_LBL)
            HeaderMake(PP_K1_LBL, PP_K2_LBL, PP_K3_LBL)
        End If
    End Sub

    Private Sub CrLfUmu_DropDownClosed(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CrLfUmu.DropDownClosed
        If CrLfUmu.Modified Then
            CrLfUmu.Tag = GcCombo_FindList(CrLfUmu, CrLfUmu.Text, 0, 1)
        End If
    End Sub

    Private Sub EofUmu_DropDownClosed(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles EofUmu.DropDownClosed
        If EofUmu.Modified Then
            EofUmu.Tag = GcCombo_FindList(EofUmu, EofUmu.Text, 0, 1)
        End If
    End Sub

    Private Sub DataLeng_DropDownClosed(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DataLeng.DropDownClosed
        If DataLeng.Modified Then
            DataLeng.Tag = GcCombo_FindList(DataLeng, DataLeng.Text, 0, 1)
        End If
    End Sub

    Private Sub Win_Init()

        ' Each Tag must be set before this runs, since ToString on a Nothing Tag throws.
        GcBK_Code.Text = GcCombo_FindList(GcBK_Code, GcBK_Code.Tag.ToString, 0, 1)
        ' An empty bank text compares equal to Nothing, so the branch list loads only once a bank
        ' is resolved.
        If GcBK_Code.Text <> Nothing Then
            ' SitenList_Init filters branches by GcBK_Code.Tag, so the bank must be resolved
            ' before the branch line below.
            SitenList_Init()
        End If

        GcBL_Code.Text = GcCombo_FindList(GcBL_Code, GcBL_Code.Tag.ToString, 0, 1)
        Y_Code.Text = GcCombo_FindList(Y_Code, Y_Code.Tag.ToString, 0, 1)
        ' From here the columns are 1 then 0, while the three lines above use 0 then 1.
        FD_Umu.Text = GcCombo_FindList(FD_Umu, FD_Umu.Tag.ToString, 1, 0)
        FX_Umu.Text = GcCombo_FindList(FX_Umu, FX_Umu.Tag.ToString, 1, 0)
        Hik_Code.Text = GcCombo_FindList(Hik_Code, Hik_Code.Tag.ToString, 1, 0)
        K1_Code.Text = GcCombo_FindList(K1_Code, K1_Code.Tag.ToString, 1, 0)
        K2_Code.Text = GcCombo_FindList(K2_Code, K2_Code.Tag.ToString, 1, 0)
        K3_Code.Text = GcCombo_FindList(K3_Code, K3_Code.Tag.ToString, 1, 0)
        DataLeng.Text = GcCombo_FindList(DataLeng, DataLeng.Tag.ToString, 1, 0)
        CrLfUmu.Text = GcCombo_FindList(CrLfUmu, CrLfUmu.Tag.ToString, 1, 0)
        EofUmu.Text = GcCombo_FindList(EofUmu, EofUmu.Tag.ToString, 1, 0)

        'ヘッダーを作り直す
        HeaderMake(FD_K1_LBL, FD_K2_LBL, FD_K3_LBL)
        HeaderMake(FX_K1_LBL, FX_K2_LBL, FX_K3_LBL)
        HeaderMake(PP_K1_LBL, PP_K2_LBL, PP_K3_LBL)

    End Sub

    Private Sub CodeList_Init()


        ' Own-company data is loaded before the lists are rebuilt.
        GetJisyaInf(PaiderNewDataSet)

        CodeList_Make()

        GcBK_Code.Clear()
        ' The combo stays hidden while its source table is emptied and refilled, then reappears
        ' with no selected text.
        GcBK_Code.Visible = False
        Dim GinkoTableAdapter As New PaiderNewDataSetTableAdapters.PAIDGINKOTableAdapter
        If PaiderNewDataSet.Tables.Contains("PAIDGINKO") Then
            ' Fill adds to the rows a table already holds, so the table is emptied first to keep
            ' old rows from staying or repeating.
            PaiderNewDataSet.Tables("PAIDGINKO").Clear()
        End If
        GinkoTableAdapter.Fill(PaiderNewDataSet.PAIDGINKO)
        Me.GcBK_Code.Text = Nothing
        GcBK_Code.Visible = True

        Y_Code.Clear()
        Y_Code.Visible = False
        Dim YokinTableAdapter As New PaiderNewDataSetTableAdapters.PAIDYOKINTableAdapter
        If PaiderNewDataSet.Tables.Contains("PAIDYOKIN") Then
            PaiderNewDataSet.Tables("PAIDYOKIN").Clear()
        End If
        YokinTableAdapter.Fill(PaiderNewDataSet.PAIDYOKIN)
        Me.Y_Code.Text = Nothing
        Y_Code.Visible = True
    End Sub

    Private Sub SitenList_Init()

        GcBL_Code.Clear()
        GcBL_Code.Visible = False
        Dim SitenTableAdapter As New PaiderNewDataSetTableAdapters.PAIDSITENTableAdapter
        If PaiderNewDataSet.Tables.Contains("PAIDSITEN") Then
            PaiderNewDataSet.Tables("PAIDSITEN").Clear()
        End If
        ' Only branches matching the bank's Tag are loaded, so an unset bank Tag leaves this list
        ' unfiltered by any real bank.
        SitenTableAdapter.FillBy(PaiderNewDataSet.PAIDSITEN, GcBK_Code.Tag)
        Me.GcBL_Code.Text = Nothing
        GcBL_Code.Visible = True

    End Sub

    ''' <summary>
    ''' 取り引き先区分リスト作成
    ''' </summary>
    Private Sub CodeList_Make()
        ' Clear wipes the typed partner code, so it is saved here and put back after the list is
        ' reloaded.
        Dim Wk As String = Code.Text

        Code.Clear()

        Dim TorihikiTableAdapter As New PaiderToriDSTableAdapters.PAIDTORITableAdapter
        If PaiderToriDS.Tables.Contains("PAIDTORI") Then
            PaiderToriDS.Tables("PAIDTORI").Clear()
        End If
        TorihikiTableAdapter.Fill(PaiderToriDS.PAIDTORI)

        Code.Text = Wk

    End Sub

    ''' <summary>
    ''' 見出し作成
    ''' </summary>
    Private Sub HeaderMake(ByVal K1_LBL As Label, ByVal K2_LBL As Label, ByVal K3_LBL As Label)

        ' For each amount, blank or zero text gives the default label. Val also yields 0 for text
        ' such as "abc", so non-numeric input is cleared as well. Otherwise the amount "150" with
        ' code text "A" gives the label "150A".
        If K1_Kin.Text = Nothing Then
            K1_LBL.Text = "区分１"
        ElseIf Val(K1_Kin.Text) = 0 Then
            ' Besides setting the label, this blanks the amount field, so the second and third
            ' calls in a row already find it empty.
            K1_Kin.Text = Nothing
            K1_LBL.Text = "区分１"
        Else
            K1_LBL.Text = K1_Kin.Text & K1_Code.Text
        End If
        If K2_Kin.Text = Nothing Then
            K2_LBL.Text = "区分２"
        ElseIf Val(K2_Kin.Text) = 0 Then
            K2_Kin.Text = Nothing
            K2_LBL.Text = "区分２"
        Else
            K2_LBL.Text = K2_Kin.Text & K2_Code.Text
        End If
        If K3_Kin.Text = Nothing Then
            K3_LBL.Text = "区分３"
        ElseIf Val(K3_Kin.Text) = 0 Then
            K3_Kin.Text = Nothing
            K3_LBL.Text = "区分３"
        Else
            K3_LBL.Text = K3_Kin.Text & K3_Code.Text
        End If

    End Sub

    ''' <summary>
    ''' ファイルテーブルの編集
    ''' </summary>
    Private Sub ToriTableSet()

        ' The first PAIDJISYA row's fee and section values are copied onto the first PAIDTORI row,
        ' so both tables need at least one row or Rows(0) throws.
        With PaiderNewDataSet.PAIDTORI.Rows(0)
            .Item("Hik_Kin") = PaiderNewDataSet.PAIDJISYA.Rows(0).Item("Hik_Kin")
            .Item("Hik_Code") = PaiderNewDataSet.PAIDJISYA.Rows(0).Item("Hik_Code")
            .Item("K1_Kin") = PaiderNewDataSet.PAIDJISYA.Rows(0).Item("K1_Kin")
            .Item("K1_Code") = PaiderNewDataSet.PAIDJISYA.Rows(0).Item("K1_Code")
            .Item("K2_Kin") = PaiderNewDataSet.PAIDJISYA.Rows(0).Item("K2_Kin")
            .Item("K2_Code") = PaiderNewDataSet.PAIDJISYA.Rows(0).Item("K2_Code")
            .Item("K3_Kin") = PaiderNewDataSet.PAIDJISYA.Rows(0).Item("K3_Kin")
            .Item("K3_Code") = PaiderNewDataSet.PAIDJISYA.Rows(0).Item("K3_Code")
        End With
    End Sub

    ''' <summary>
    ''' 行数チェック
    ''' </summary>
    Private Function TourokuCheck()

        ' A separate dataset is filled so the count leaves the form's bound tables untouched.
        Dim Table As New BankPaider.PaiderNewDataSet
        Dim tableadpte As New PaiderNewDataSetTableAdapters.PAIDTORITableAdapter
        tableadpte.Fill(Table.PAIDTORI)

        ' Returns True once the stored rows reach ROW_MAX. With no As clause the result comes back
        ' as a boxed Boolean.
        If Table.PAIDTORI.Rows.Count >= ROW_MAX Then
            Return True
        End If
        Return False
    End Function

    ''' <summary>
    ''' 項目のクリア
    ''' </summary>
    Private Sub GamenClear()

        If PaiderNewDataSet.Tables.Contains("PAIDTORI") Then 'データをクリア
            PaiderNewDataSet.Tables("PAIDTORI").Clear()
        End If

        Hik_Kin.Text = Nothing
        Hik_Code.Text = Nothing
        K1_Kin.Text = Nothing
        K1_Code.Text = Nothing
        K2_Kin.Text = Nothing
        K2_Code.Text = Nothing
        K3_Kin.Text = Nothing
        K3_Code.Text = Nothing
        GcBK_Code.Text = Nothing
        GcBL_Code.Text = Nothing
        Y_Code.Text = Nothing
        FD_Umu.Text = Nothing
        FX_Umu.Text = Nothing
        DataLeng.Text = Nothing
        CrLfUmu.Text = Nothing
        EofUmu.Text = Nothing

        ' All amounts are blank by now, so every header falls back to its default label.
        HeaderMake(FD_K1_LBL, FD_K2_LBL, FD_K3_LBL)
        HeaderMake(FX_K1_LBL, FX_K2_LBL, FX_K3_LBL)
        HeaderMake(PP_K1_LBL, PP_K2_LBL, PP_K3_LBL)

        ' Delete stays off until a partner is loaded again.
        ButtonDelete.Enabled = False
        ' Code was not blanked above, so CodeList_Make reloads the list while keeping the code
        ' that was typed.
        CodeList_Make()
        Me.Code.Focus()
    End Sub

End Class
