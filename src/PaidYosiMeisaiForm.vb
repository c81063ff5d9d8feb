' Holds the designer half of a Windows Forms form: its WithEvents controls, the edit state fields,
' construction and disposal. The constructor builds the controls, and Dispose releases the
' component container before the base form.
Option Explicit On 

Imports System.Runtime.InteropServices.Marshal
Imports System.Data.Sql
Imports System.Data.SqlClient
Imports System.ComponentModel
Imports FarPoint.Win.Spread
Imports FarPoint.Win.Spread.Model
Imports GrapeCity.Win.Editors

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class PaidYosiMeisaiForm
    Inherits System.Windows.Forms.Form

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The container is released only on explicit disposal and only if it was created, so the
        ' finalizer path does no managed cleanup.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' Base disposal runs on both paths, after the container has been released.
        MyBase.Dispose(disposing)
    End Sub

    'Windows フォーム デザイナーで必要です。
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Assigning a WithEvents field attaches any Handles-clause handlers for the new control and
    ''' detaches those on the old one.
    ''' </summary>
    Friend WithEvents ContextMenuStrip1 As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents SpreadRowInsert As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SpreadRowDelete As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PaiderToriDS As BankPaider.PaiderToriDS
    Friend WithEvents PaiderToriDSBindingSource1 As System.Windows.Forms.BindingSource
    Friend WithEvents ListColumn1 As GrapeCity.Win.Editors.ListColumn
    Friend WithEvents ListColumn3 As GrapeCity.Win.Editors.ListColumn
    Friend WithEvents PaidkubunTableAdapter As BankPaider.PaiderNewDataSetTableAdapters.PAIDKUBUNTableAdapter
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents SndTaniKbn As GrapeCity.Win.Editors.GcComboBox
    Friend WithEvents DropDownButton3 As GrapeCity.Win.Editors.DropDownButton
    Friend WithEvents SndGyoKbn As GrapeCity.Win.Editors.GcComboBox
    Friend WithEvents DropDownButton4 As GrapeCity.Win.Editors.DropDownButton
    Friend WithEvents cmdTestPrint As System.Windows.Forms.Button
    Friend WithEvents DropDownButton5 As GrapeCity.Win.Editors.DropDownButton
    Friend WithEvents ButtonRyuyo As System.Windows.Forms.Button

#Region " フィールド "
    ''' <summary>
    ''' With no As clause this field is typed Object and holds a boxed Integer.
    ''' </summary>
    Private ROW_MAX = 999	                        '処理レコードMAX（行数）

    Private nMode As Integer                        '0:追加 1:更新
    Private nYosiBan As Integer                     '摘要定型コード
    Private Edit_Flg As Boolean                     '変更チェック

    'FpSpread1パラメータ編集の為の宣言
    Dim FonCombo As New FarPoint.Win.Spread.CellType.ComboBoxCellType    'フォント種類Combo設定用
    ''' <summary>
    ''' Dim at class level makes these private fields, each cell type created once per form before
    ''' the constructor body runs.
    ''' </summary>
    Dim VAlignCombo As New FarPoint.Win.Spread.CellType.ComboBoxCellType 'フォント配置Combo設定用            
    Dim AlignCombo As New FarPoint.Win.Spread.CellType.ComboBoxCellType  '文字段組揃えCombo設定用            
    Dim PageCombo As New FarPoint.Win.Spread.CellType.ComboBoxCellType   '改ページCombo設定用 

    ''' <summary>
    ''' No initializer, so this stays Nothing until a control is assigned to it.
    ''' </summary>
    Private gCombo As FarPoint.Win.FpCombo          'アクティブコントロールによりTexBoxやComboBox等が変わる、共通のtypeがFpComboのため
#End Region

    ''' <summary>
    ''' InitializeComponent must run first so the control fields are set and their event handlers
    ''' wired.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

End Class
