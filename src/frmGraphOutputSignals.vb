' Declares the controls and per-signal state of a form that shows output signals, with two chart
' controls and on/off labels for PHS1 and PHS2, plus labels for the other outputs. The constructor
' runs InitializeComponent before anything else. Dispose releases the designer components
' container only during managed disposal, then always hands off to the base form. The signal
' fields hold one value per signal: L1–L6 and SH as Boolean, the rest as UShort.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmGraphOutputSignals
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' InitializeComponent must run first, since the WithEvents control fields stay Nothing until
    ''' it assigns them.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            ' The container is disposed only on an explicit Dispose call and not during
            ' finalization. A form without designer components leaves it Nothing, so the check
            ' skips it.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' Because this call sits in Finally, the base form is still disposed even if disposing
            ' the container throws.
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents Stage2Label As System.Windows.Forms.Label
    Friend WithEvents RV1Label As System.Windows.Forms.Label
    Friend WithEvents RV2Label As System.Windows.Forms.Label
    Friend WithEvents SOL1Label As System.Windows.Forms.Label
    Friend WithEvents SOL2Label As System.Windows.Forms.Label
    Friend WithEvents L1Label As System.Windows.Forms.Label
    Friend WithEvents L2Label As System.Windows.Forms.Label
    Friend WithEvents L3Label As System.Windows.Forms.Label
    Friend WithEvents L4Label As System.Windows.Forms.Label
    Friend WithEvents L5Label As System.Windows.Forms.Label
    Friend WithEvents L6Label As System.Windows.Forms.Label
    Friend WithEvents SHLabel As System.Windows.Forms.Label
    Friend WithEvents RefreshRate As System.Windows.Forms.Label
    Friend WithEvents chkPHS2 As System.Windows.Forms.CheckBox
    Friend WithEvents chkPHS1 As System.Windows.Forms.CheckBox
    Friend WithEvents PHS2Label As System.Windows.Forms.Label
    Friend WithEvents PHS2_ON_OFF As System.Windows.Forms.Label
    Friend WithEvents PHS2Chart As System.Windows.Forms.DataVisualization.Charting.Chart
    Friend WithEvents PHS1Label As System.Windows.Forms.Label
    Friend WithEvents PHS1_ON_OFF As System.Windows.Forms.Label
    Friend WithEvents PHS1Chart As System.Windows.Forms.DataVisualization.Charting.Chart
    Friend WithEvents L4_Tip As System.Windows.Forms.ToolTip

    Private OldParameterChanged As UShort
    Private NextYPosition As UShort '      This is the next Y Position for the time and date stamp
    Private NextOnOffLabel As UShort '     This is the next Label Y Position below the graphing area
    Private Yspacing As UShort '           This is the spacing between labels 

    ''' <summary>
    ''' Dim at class level makes these Private fields, the same as the Private declarations above.
    ''' </summary>
    Dim DO0Signal As UShort
    Dim DO1Signal As UShort
    Dim DO2Signal As UShort
    Dim DO3Signal As UShort
    Dim ICRSignal As UShort
    Dim L1Signal As Boolean
    Dim L2Signal As Boolean
    Dim L3Signal As Boolean
    Dim L4Signal As Boolean
    Dim L5Signal As Boolean
    Dim L6Signal As Boolean
    Dim SHSignal As Boolean
    Dim STAGE1Signal As UShort
    Dim STAGE2Signal As UShort
    Dim RV1Signal As UShort
    Dim RV2Signal As UShort
    Dim SOL1Signal As UShort
    Dim SOL2Signal As UShort
    Dim DHSignal As UShort

    Dim PHS1Signal As UShort
    Dim PHS2Signal As UShort

End Class
