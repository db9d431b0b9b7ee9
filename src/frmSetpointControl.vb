'*******************************************************************************************
'Description:       Displays setpoints/thresholds for hot and cold water tank temps.
'*******************************************************************************************
Imports System.Threading
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmSetpointControl
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets methods of this partial class bind to these controls' events through Handles
    ''' clauses, and rebinds them whenever the field is reassigned.
    ''' </summary>
    Friend WithEvents S1TopUpLabel As System.Windows.Forms.Label
    Friend WithEvents AmberOn16 As System.Windows.Forms.PictureBox
    Friend WithEvents AmberOff16 As System.Windows.Forms.PictureBox
    ''' <summary>
    ''' A Windows Forms timer raises Tick on the UI thread, so its handlers can update the form's
    ''' controls directly.
    ''' </summary>
    Friend WithEvents DelayChangeReadParametersTimer As System.Windows.Forms.Timer
    Friend WithEvents ICRLabel As System.Windows.Forms.Label
    Friend WithEvents TwoTankGroup As System.Windows.Forms.GroupBox
    Friend WithEvents JumperColdTankEnable As System.Windows.Forms.CheckBox
    Friend WithEvents JumperHotTankEnable As System.Windows.Forms.CheckBox
    Friend WithEvents JumperHotColdPriority As System.Windows.Forms.CheckBox
    Friend WithEvents YelOn16 As System.Windows.Forms.PictureBox
    Friend WithEvents JumperTwoTankAuto As System.Windows.Forms.CheckBox
    Friend WithEvents ICRTimer As System.Windows.Forms.Label
    Friend WithEvents OFFTimer As System.Windows.Forms.Label
    Friend WithEvents LineGroup As System.Windows.Forms.GroupBox
    Friend WithEvents Label4 As System.Windows.Forms.Label

    ''' <summary>
    ''' Unsigned 16-bit, so it holds 0 through 65535 and starts at 0 until first assigned.
    ''' </summary>
    Private OldParameterChanged As UInt16
    Private DelayObjectUpdateFlag As Boolean
    ''' <summary>
    ''' Both doubles start at 0.0 before any assignment.
    ''' </summary>
    Private LastHotTankValue As Double
    Private LastColdTankValue As Double
    ''' <summary>
    ''' Starts False until assigned.
    ''' </summary>
    Private HAC_W_2_TANK As Boolean

End Class
