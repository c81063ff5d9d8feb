' Partial report class built on the ActiveReports ActiveReport3 base, which declares the page
' header, detail and page footer sections, the labels and text boxes placed on them, and private
' fields for row counts, paging and running totals. The constructor sets up the base report first
' and then calls InitializeComponent.
Imports System.Drawing.Printing
Imports DataDynamics.ActiveReports

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class PaidPrintReport
    Inherits DataDynamics.ActiveReports.ActiveReport3

    ''' <summary>
    ''' The sections are declared WithEvents so that handler methods can attach to their events.
    ''' </summary>
    Private WithEvents PageHeader As DataDynamics.ActiveReports.PageHeader
    Private WithEvents Detail As DataDynamics.ActiveReports.Detail
    Private WithEvents PageFooter As DataDynamics.ActiveReports.PageFooter
    ''' <summary>
    ''' The named text boxes come in pairs, each name appearing once ending in _S and once ending in
    ''' _G.
    ''' </summary>
    Friend WithEvents Label39 As DataDynamics.ActiveReports.Label
    Friend WithEvents Ban As DataDynamics.ActiveReports.TextBox
    Friend WithEvents TextBox42 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents SihaKin_S As DataDynamics.ActiveReports.TextBox
    Friend WithEvents KjFurKin_S As DataDynamics.ActiveReports.TextBox
    Friend WithEvents FuriKin_S As DataDynamics.ActiveReports.TextBox
    Friend WithEvents SihFurKin_S As DataDynamics.ActiveReports.TextBox
    Friend WithEvents TextBox47 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents FuriSu_S As DataDynamics.ActiveReports.TextBox
    Friend WithEvents Sokei_S As DataDynamics.ActiveReports.TextBox
    Friend WithEvents TextBox50 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents TextBox51 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents FuriSu_G As DataDynamics.ActiveReports.TextBox
    Friend WithEvents TextBox53 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents KjFurKin_G As DataDynamics.ActiveReports.TextBox
    Friend WithEvents SihaKin_G As DataDynamics.ActiveReports.TextBox
    Friend WithEvents FuriKin_G As DataDynamics.ActiveReports.TextBox
    Friend WithEvents SihFurKin_G As DataDynamics.ActiveReports.TextBox
    Friend WithEvents TextBox58 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents Sokei_G As DataDynamics.ActiveReports.TextBox

    ''' <summary>
    ''' Declared without a type, so it is typed as Object.
    ''' </summary>
    Dim WinWidth

    Private Const MAX_ROWCOUNT As Integer = 12
    Dim bSpaceGyo As Boolean
    Dim nDataCnt As Integer
    Dim m_Pages As Long
    Dim nPages As Integer
    Dim nFuriBan As Integer
    Dim nFuriKbn As Integer
    Dim nCnt As Integer
    ''' <summary>
    ''' Both fields share the _stKei type but are separate fields, so each holds its own set of
    ''' values.
    ''' </summary>
    Dim stKei As _stKei
    Dim stGKei As _stKei
    ''' <summary>
    ''' Created when the instance is built, so it is not Nothing before any code uses it.
    ''' </summary>
    Dim arSyokei As New System.Collections.ArrayList

    ''' <summary>
    ''' The base constructor must run before InitializeComponent so the report exists when its
    ''' controls are set up.
    ''' </summary>
    Public Sub New()
        MyBase.New()
        InitializeComponent()
    End Sub

    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        MyBase.Dispose(disposing)
    End Sub

End Class
