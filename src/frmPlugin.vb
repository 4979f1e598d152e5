Imports DaikaHyoCalcPlugin
Imports Janus.Windows.GridEX
Imports System.Data.OleDb

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmPlugin
    Inherits DaikaHyoCalcPlugin.FormEx

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents cmbReverseCirculation As DaikaHyoCalcPlugin.ucComboBox
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents cmbConstructionMethod As DaikaHyoCalcPlugin.ucComboBox
    Friend WithEvents cmbLength As DaikaHyoCalcPlugin.ucComboBox
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents numGamma As DaikaHyoCalcPlugin.ucNumericEditBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents numDelta As DaikaHyoCalcPlugin.ucNumericEditBox
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents numEpsilon2 As DaikaHyoCalcPlugin.ucNumericEditBox
    Friend WithEvents numEpsilon1 As DaikaHyoCalcPlugin.ucNumericEditBox
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents numK As DaikaHyoCalcPlugin.ucNumericEditBox
    Friend WithEvents DstReverseCirculation1 As ReverseCirculation.dstReverseCirculation

    ''' <summary>
    ''' None of these Public fields has an initializer. The row array and the tables are Nothing,
    ''' and SekisanSuryo and SekoItemID are 0, until something assigns them.
    ''' </summary>
    Public BugakariLineItemRow() As DataRow
    Public SekoLineItemEditTable As DataTable
    Public SekoLineItem As DataTable
    Public SekoItem As DataTable
    Public KikaiSonryo As DataTable
    Public SekisanSuryo As Integer
    Public SettingValue As DataTable
    Public SekoItemID As Integer

    Private Plugin As Plugin
    ''' <summary>
    ''' This is Nothing until it is assigned, so code reading it must not run before that.
    ''' </summary>
    Private SettingValueRow() As DataRow
    ''' <summary>
    ''' Every line-item quantity is divided by this standard quantity.
    ''' </summary>
    Private Const StdSuryo As Integer = 1

    ''' <summary>
    ''' InitializeComponent has to run first, because every control field declared above is Nothing
    ''' until it does.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The Finally block makes the base form release its handle and child controls even if
        ' disposing a component throws.
        Try
            ' When disposing is False, the call comes from the finalizer, so other managed objects
            ' are left alone. The components container stays Nothing if no non-visual component
            ' was ever added to it.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' This runs on both the disposing and the finalizer path, so the base class always
            ' gets to clean up.
            MyBase.Dispose(disposing)
        End Try
    End Sub

End Class
