' Declares the fields and lifetime hooks of a payment-detail Windows Form. Table adapters, binding
' sources, GrapeCity editors and a Spread context menu are held as WithEvents fields so event
' handlers can bind to them. Module-level fields track the screen mode, the transfer number and
' the running totals. The constructor builds the controls through InitializeComponent.
Option Strict Off
Option Explicit On

Imports MyUserControl
Imports System.Runtime.InteropServices.Marshal
Imports System.ComponentModel.Design
Imports GrapeCity.Win.Editors
Imports FarPoint.Win.Spread

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class PaidFuriMeisaiForm
	Inherits System.Windows.Forms.Form

	'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
	<System.Diagnostics.DebuggerNonUserCode()> _
	Protected Overrides Sub Dispose(ByVal disposing As Boolean)
		' components stays Nothing when no container-held components were created, so it is
		' disposed only when present and only on an explicit dispose; the base form is disposed in
		' every case.
		If disposing AndAlso components IsNot Nothing Then
			components.Dispose()
		End If
		MyBase.Dispose(disposing)
	End Sub
	'Windows フォーム デザイナで必要です。
	Private components As System.ComponentModel.IContainer

	Friend WithEvents PaiderNewDataSet As BankPaider.PaiderNewDataSet
	Friend WithEvents Panel10 As System.Windows.Forms.Panel
	Friend WithEvents LblMes As System.Windows.Forms.Label
	Friend WithEvents PAIDMEISAITableAdapter As BankPaider.PaiderNewDataSetTableAdapters.PAIDMEISAITableAdapter
	Friend WithEvents PAIDHEADTableAdapter As BankPaider.PaiderNewDataSetTableAdapters.PAIDHEADTableAdapter
	Friend WithEvents PAIDHEADBindingSource As System.Windows.Forms.BindingSource
	Friend WithEvents Panel11 As System.Windows.Forms.Panel
	Friend WithEvents GcNumBan As GrapeCity.Win.Editors.GcNumber
	Friend WithEvents Label13 As System.Windows.Forms.Label
	Friend WithEvents PAIDTORITableAdapter As BankPaider.PaiderNewDataSetTableAdapters.PAIDTORITableAdapter
	Friend WithEvents TbkName As GrapeCity.Win.Editors.GcTextBox
	Friend WithEvents TbsName As GrapeCity.Win.Editors.GcTextBox
	Friend WithEvents TbyName As GrapeCity.Win.Editors.GcTextBox
	Friend WithEvents TbKozaNo As GrapeCity.Win.Editors.GcTextBox
	Friend WithEvents TbKozaName As GrapeCity.Win.Editors.GcTextBox
	Friend WithEvents PAIDMEISAIBindingSource As System.Windows.Forms.BindingSource
	Friend WithEvents ContextMenuStrip1 As System.Windows.Forms.ContextMenuStrip
	Friend WithEvents SpreadRowInsert As System.Windows.Forms.ToolStripMenuItem
	Friend WithEvents SpreadRowDelete As System.Windows.Forms.ToolStripMenuItem
	Friend WithEvents PAIDTORIBindingSource As System.Windows.Forms.BindingSource
	Friend WithEvents PAIDTORITableAdapter1 As BankPaider.PaiderToriDSTableAdapters.PAIDTORITableAdapter

	''' <summary>
	''' Typed Object rather than Integer, so under Option Strict Off any comparison against this 999
	''' limit is late-bound.
	''' </summary>
	Dim ROW_MAX As Object = 999
	Dim nMode As Integer '画面モード(0:初期 1:新規 2:修正 3:参照)
	Dim nFuriBan As Integer '現在処理中の振込番号
	Dim nFuriKbn As Integer ' 1:振込依頼データ入力 2:当日振込依頼データ入力
	Dim Edit_Flg As Boolean
	Dim nSaiso_Flg As Boolean
	Dim nTorikesi_Flg As Boolean
	Dim nBtType As Integer '銀行システムの種類
	Dim nGPKei As Integer

	Dim nGKei As Integer '総件数
	''' <summary>
	''' Long rather than Integer, so the total amount can exceed the Integer maximum of
	''' 2,147,483,647 that still bounds nGKei.
	''' </summary>
	Dim nGKin As Long    '総金額

	Dim strSndHead As _stSndHead

	Dim strSndMeisai As _stSndMeisai

	''' <summary>
	''' The bound 2 gives three elements, indexes 0 through 2.
	''' </summary>
	Dim strStateKei(2) As _stStateKei

	'自動仕訳用 ｱﾚｻｷ
	Dim arSndHead As New ArrayList()
	Dim arSndMeisai As New ArrayList()

	''' <summary>
	''' A single combo cell type instance, reusable by any Spread cell assigned it.
	''' </summary>
	Dim CodeCombo As New FarPoint.Win.Spread.CellType.ComboBoxCellType
	Private spAction As New FarPoint.Win.Spread.SpreadActions

	Private gCombo As FarPoint.Win.FpCombo

	''' <summary>
	''' The controls exist only after InitializeComponent returns.
	''' </summary>
	Public Sub New()
		InitializeComponent()
	End Sub

End Class
