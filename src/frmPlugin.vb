Imports DaikaHyoCalcPlugin
Imports Janus.Windows.GridEX
Imports System.Data.OleDb

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmPlugin
    Inherits DaikaHyoCalcPlugin.FormEx

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents on this and the other controls below lets any method with a Handles clause for
    ''' them receive their events, and the handlers re-bind when a field is reassigned.
    ''' </summary>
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
    ''' <summary>
    ''' Typed dataset instance held by the form, next to the designer-created controls.
    ''' </summary>
    Friend WithEvents DstReverseCirculation1 As ReverseCirculation.dstReverseCirculation

    ''' <summary>
    ''' Public fields, so code outside the form can assign or read them.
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
    Private SettingValueRow() As DataRow
    ''' <summary>
    ''' Every line-item quantity is divided by this standard quantity.
    ''' </summary>
    Private Const StdSuryo As Integer = 1

    ''' <summary>
    ''' The debugger steps over this attribute's target; InitializeComponent builds the controls, so
    ''' no control field is usable before it runs.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Finally makes sure the base disposal still runs even if disposing the components throws.
        Try
            ' When disposing is False, the call comes from finalization, so the managed components
            ' are left alone.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

End Class
