' Declares the controls and data components of a Windows Forms window built mostly from GrapeCity
' editor controls, and provides the window's construction and disposal. The constructor runs
' InitializeComponent, which creates the objects held in these fields. Until it runs, every field
' below is Nothing. The form holds a binding source, typed datasets and a table adapter typed for
' the PAIDTORI table. Dispose first releases the components container and then the base form.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class PaidToriForm
    Inherits System.Windows.Forms.Form

    'Windows フォーム デザイナーで必要です。
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Friend lets other code in the same assembly reach each control. WithEvents lets handlers in
    ''' any partial part of this class attach with Handles clauses. Assigning a new object to one of
    ''' these fields moves those handlers to the new object.
    ''' </summary>
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Mode As System.Windows.Forms.Label
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    ''' <summary>
    ''' GcComboBox is the GrapeCity combo editor. The ListColumn fields further down are the column
    ''' type such a combo uses for a multi-column drop-down list.
    ''' </summary>
    Friend WithEvents Code As GrapeCity.Win.Editors.GcComboBox
    Friend WithEvents DropDownButton2 As GrapeCity.Win.Editors.DropDownButton
    Friend WithEvents Label47 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents TKana As GrapeCity.Win.Editors.GcTextBox
    ''' <summary>
    ''' GcShortcut is the GrapeCity component for binding keyboard shortcuts to actions on editor
    ''' controls.
    ''' </summary>
    Friend WithEvents GcShortcut1 As GrapeCity.Win.Editors.GcShortcut
    Friend WithEvents TName As GrapeCity.Win.Editors.GcTextBox
    Friend WithEvents Ubin As GrapeCity.Win.Editors.GcTextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Jyusyo As GrapeCity.Win.Editors.GcTextBox
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents GcBK_Code As GrapeCity.Win.Editors.GcComboBox
    Friend WithEvents DropDownButton1 As GrapeCity.Win.Editors.DropDownButton
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    ''' <summary>
    ''' GcNumber is the GrapeCity numeric editor, so KozaNo and the FX_ and PA_ number fields hold
    ''' numeric values rather than free text.
    ''' </summary>
    Friend WithEvents KozaNo As GrapeCity.Win.Editors.GcNumber
    Friend WithEvents Y_Code As GrapeCity.Win.Editors.GcComboBox
    Friend WithEvents DropDownButton4 As GrapeCity.Win.Editors.DropDownButton
    Friend WithEvents GcBL_Code As GrapeCity.Win.Editors.GcComboBox
    Friend WithEvents DropDownButton3 As GrapeCity.Win.Editors.DropDownButton
    Friend WithEvents Panel4 As System.Windows.Forms.Panel
    Friend WithEvents Panel5 As System.Windows.Forms.Panel
    Friend WithEvents KozaName As GrapeCity.Win.Editors.GcTextBox
    Friend WithEvents KozaKana As GrapeCity.Win.Editors.GcTextBox
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents FD_Umu As GrapeCity.Win.Editors.GcComboBox
    Friend WithEvents DropDownButton6 As GrapeCity.Win.Editors.DropDownButton
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents FD_FolderName As GrapeCity.Win.Editors.GcTextBox
    Friend WithEvents FD_FileName As GrapeCity.Win.Editors.GcTextBox
    Friend WithEvents FD_CpCode As GrapeCity.Win.Editors.GcTextBox
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents FX_Umu As GrapeCity.Win.Editors.GcComboBox
    Friend WithEvents DropDownButton7 As GrapeCity.Win.Editors.DropDownButton
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents FX_CpCode As GrapeCity.Win.Editors.GcTextBox
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents FX_TelNo As GrapeCity.Win.Editors.GcTextBox
    Friend WithEvents FX_SendMax As GrapeCity.Win.Editors.GcNumber
    Friend WithEvents FX_TubanMax As GrapeCity.Win.Editors.GcNumber
    Friend WithEvents FX_KyTrkMax As GrapeCity.Win.Editors.GcNumber
    Friend WithEvents FX_SgTrkMax As GrapeCity.Win.Editors.GcNumber
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents FX_SndMaxOneCal As GrapeCity.Win.Editors.GcNumber
    Friend WithEvents Label30 As System.Windows.Forms.Label
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents Label35 As System.Windows.Forms.Label
    Friend WithEvents Label34 As System.Windows.Forms.Label
    Friend WithEvents Label33 As System.Windows.Forms.Label
    Friend WithEvents Label32 As System.Windows.Forms.Label
    Friend WithEvents Label31 As System.Windows.Forms.Label
    Friend WithEvents ButtonDelete As System.Windows.Forms.Button
    Friend WithEvents ButtonMenu As System.Windows.Forms.Button
    Friend WithEvents ButtonKosin As System.Windows.Forms.Button
    ''' <summary>
    ''' A BindingSource sits between bound controls and a data source, tracking the current row and
    ''' passing edits through to it.
    ''' </summary>
    Friend WithEvents PaiderNewDataSetBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents PaiderNewDataSet As BankPaider.PaiderNewDataSet
    Friend WithEvents ListColumn1 As GrapeCity.Win.Editors.ListColumn
    Friend WithEvents ListColumn3 As GrapeCity.Win.Editors.ListColumn
    Friend WithEvents PAIDTORIBindingSource As System.Windows.Forms.BindingSource
    ''' <summary>
    ''' A generated table adapter of this type moves rows between the database and the typed
    ''' PAIDTORI table of PaiderNewDataSet.
    ''' </summary>
    Friend WithEvents PAIDTORITableAdapter As BankPaider.PaiderNewDataSetTableAdapters.PAIDTORITableAdapter
    ''' <summary>
    ''' GcDate is the GrapeCity date and time editor, used here for a start and an end time.
    ''' </summary>
    Friend WithEvents FX_StartTime As GrapeCity.Win.Editors.GcDate
    Friend WithEvents FX_EndTime As GrapeCity.Win.Editors.GcDate
    Friend WithEvents FolderBtn As System.Windows.Forms.Button
    ''' <summary>
    ''' PaiderToriDS is a typed dataset class separate from PaiderNewDataSet, so its tables are
    ''' distinct objects from those in PaiderNewDataSet.
    ''' </summary>
    Friend WithEvents PaiderToriDS As BankPaider.PaiderToriDS
    Friend WithEvents ListColumn4 As GrapeCity.Win.Editors.ListColumn
    Friend WithEvents ListColumn6 As GrapeCity.Win.Editors.ListColumn
    Friend WithEvents ListColumn7 As GrapeCity.Win.Editors.ListColumn
    Friend WithEvents ListColumn9 As GrapeCity.Win.Editors.ListColumn
    Friend WithEvents ListColumn5 As GrapeCity.Win.Editors.ListColumn
    Friend WithEvents ListColumn10 As GrapeCity.Win.Editors.ListColumn
    Friend WithEvents ListColumn8 As GrapeCity.Win.Editors.ListColumn
    Friend WithEvents ListColumn12 As GrapeCity.Win.Editors.ListColumn
    Friend WithEvents Panel9 As System.Windows.Forms.Panel
    Friend WithEvents PA_K3_DokoTaten As GrapeCity.Win.Editors.GcNumber
    Friend WithEvents PA_K3_DokoDoten As GrapeCity.Win.Editors.GcNumber
    Friend WithEvents PA_K2_DokoTaten As GrapeCity.Win.Editors.GcNumber
    Friend WithEvents PA_K2_DokoDoten As GrapeCity.Win.Editors.GcNumber
    Friend WithEvents PA_K1_DokoTaten As GrapeCity.Win.Editors.GcNumber
    Friend WithEvents PA_K1_DokoDoten As GrapeCity.Win.Editors.GcNumber
    Friend WithEvents Label36 As System.Windows.Forms.Label
    Friend WithEvents Label40 As System.Windows.Forms.Label
    Friend WithEvents PP_K3_LBL As System.Windows.Forms.Label
    Friend WithEvents PA_K3_Tako As GrapeCity.Win.Editors.GcNumber
    Friend WithEvents PA_K2_Tako As GrapeCity.Win.Editors.GcNumber
    Friend WithEvents PA_K1_Tako As GrapeCity.Win.Editors.GcNumber
    Friend WithEvents Label51 As System.Windows.Forms.Label
    Friend WithEvents Label61 As System.Windows.Forms.Label
    Friend WithEvents Label62 As System.Windows.Forms.Label
    Friend WithEvents Label71 As System.Windows.Forms.Label
    Friend WithEvents Label72 As System.Windows.Forms.Label
    Friend WithEvents Label73 As System.Windows.Forms.Label
    Friend WithEvents Label74 As System.Windows.Forms.Label
    Friend WithEvents PP_K2_LBL As System.Windows.Forms.Label
    Friend WithEvents PP_K1_LBL As System.Windows.Forms.Label
    Friend WithEvents Label77 As System.Windows.Forms.Label
    Friend WithEvents Label78 As System.Windows.Forms.Label
    Friend WithEvents Label41 As System.Windows.Forms.Label
    Friend WithEvents EofUmu As GrapeCity.Win.Editors.GcComboBox
    Friend WithEvents DropDownButton13 As GrapeCity.Win.Editors.DropDownButton
    Friend WithEvents Label76 As System.Windows.Forms.Label
    Friend WithEvents CrLfUmu As GrapeCity.Win.Editors.GcComboBox
    Friend WithEvents DropDownButton12 As GrapeCity.Win.Editors.DropDownButton
    Friend WithEvents Label75 As System.Windows.Forms.Label
    Friend WithEvents DataLeng As GrapeCity.Win.Editors.GcComboBox
    Friend WithEvents DropDownButton11 As GrapeCity.Win.Editors.DropDownButton

    ''' <summary>
    ''' Dim at class level declares a private field. With no As clause its type is Object, so 99 is
    ''' stored boxed and any arithmetic on it is resolved at run time. As an instance field
    ''' initializer, it is assigned before the constructor body runs.
    ''' </summary>
    Dim ROW_MAX = 99

    ''' <summary>
    ''' Field initializers such as ROW_MAX run first, and then InitializeComponent builds the
    ''' controls. Any code added after that call can rely on the control fields being set.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' disposing is True only for an explicit Dispose call. On the finalizer path, managed
        ' objects may already have been finalized, so they are left alone. The Nothing check
        ' covers a form whose components container was never created.
        If disposing AndAlso components IsNot Nothing Then
            ' Disposing the container disposes each component that was added to it.
            components.Dispose()
        End If
        ' The base call comes last, so the form's handle and child controls are released after the
        ' container. It runs on both the disposing and the finalizer paths.
        MyBase.Dispose(disposing)
    End Sub

End Class
