' Declares the controls of a Windows Forms form as WithEvents fields, so Handles clauses can
' attach event handlers to them. The controls are a combo box, labels, check boxes, picture boxes,
' group boxes, text boxes, buttons and three timers. Private Boolean, UShort and Double fields
' keep form state between those events.
Imports System.Math
Imports ALLETO.MainForm

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmSeries_Residential
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Friend lets any code in the same assembly reach each control, and WithEvents lets methods
    ''' attach to its events through Handles clauses. If a field is assigned a new control, those
    ''' handlers move to the new one.
    ''' </summary>
    Friend WithEvents AuxOnlyTempDropBox As System.Windows.Forms.ComboBox
    Friend WithEvents S2Label1 As System.Windows.Forms.Label
    Friend WithEvents S2Label2 As System.Windows.Forms.Label
    Friend WithEvents Label51 As System.Windows.Forms.Label
    ''' <summary>
    ''' A System.Windows.Forms.Timer raises Tick on the thread that owns the form, so its handlers
    ''' can change the controls directly without Invoke.
    ''' </summary>
    Friend WithEvents DelaySendReadParametersTimer As System.Windows.Forms.Timer
    Friend WithEvents DelayObjectUpdateTimer As System.Windows.Forms.Timer
    Friend WithEvents SetStage2Button As System.Windows.Forms.Button
    Friend WithEvents SetAirAUXButton As System.Windows.Forms.Button
    Friend WithEvents AI_0 As System.Windows.Forms.Label
    Friend WithEvents A_LPS1 As System.Windows.Forms.CheckBox
    Friend WithEvents A_FAN As System.Windows.Forms.CheckBox
    Friend WithEvents PurpleOn24 As System.Windows.Forms.PictureBox
    Friend WithEvents ZoneCircGroup As System.Windows.Forms.GroupBox
    Friend WithEvents HotZoneLabel As System.Windows.Forms.Label
    Friend WithEvents ColdZoneLabel As System.Windows.Forms.Label
    Friend WithEvents HotZoneLed As System.Windows.Forms.PictureBox
    Friend WithEvents ColdZoneLed As System.Windows.Forms.PictureBox
    Friend WithEvents Label58 As System.Windows.Forms.Label
    Friend WithEvents PCRejectionModeGroup As System.Windows.Forms.GroupBox
    Friend WithEvents JumperPC_REJECTION_MODE As System.Windows.Forms.CheckBox
    Friend WithEvents RejectingToLabel As System.Windows.Forms.Label
    Friend WithEvents StartingLabel As System.Windows.Forms.Label
    Friend WithEvents DHLed As System.Windows.Forms.PictureBox
    Friend WithEvents T_DH As System.Windows.Forms.CheckBox
    Friend WithEvents WhiteOn24 As System.Windows.Forms.PictureBox
    Friend WithEvents ACLimitsLabel As System.Windows.Forms.Label
    Friend WithEvents HydLimitsLabel As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents HydAuxDisableLed As System.Windows.Forms.PictureBox
    Friend WithEvents SC1TimerFlash As System.Windows.Forms.Timer
    Friend WithEvents AuxOnlyDoneLabel As System.Windows.Forms.Label
    Friend WithEvents InServiceModeLED As System.Windows.Forms.PictureBox
    Friend WithEvents SC_Value As System.Windows.Forms.TextBox
    Friend WithEvents LiquidLineTemp1 As System.Windows.Forms.TextBox
    Friend WithEvents dP As System.Windows.Forms.Label
    Friend WithEvents dPLabel As System.Windows.Forms.Label
    Friend WithEvents SolenoidValve1Group As System.Windows.Forms.GroupBox
    Friend WithEvents SOL1Led As System.Windows.Forms.PictureBox
    Friend WithEvents A_SOL1 As System.Windows.Forms.CheckBox
    Friend WithEvents T_SOL1 As System.Windows.Forms.CheckBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents WV_OverrideButton As System.Windows.Forms.Button

    ''' <summary>
    ''' Dim at class level makes these fields Private to the form. Each starts at its type default
    ''' (False, 0 or 0.0) until code assigns it.
    ''' </summary>
    Dim ReadyForService1 As Boolean
    Dim oldtstat As UShort                              'used to see if thermostat has changed
    Dim SkipUpdateForm As Boolean
    Dim DelayObjectUpdateFlag As Boolean
    ''' <summary>
    ''' UShort holds 0 through 65535, so any value stored here must fit that range.
    ''' </summary>
    Dim OldParameterChanged As UShort
    Dim Stage1Started As Boolean                        'Flag used to see if the time delay has already been started for S1 outputs.
    Dim Stage2Started As Boolean                        'Flag used to see if the time delay has already been started for S2 outputs.

    ''' <summary>
    ''' Starts at 0.0, so any comparison made before a value is stored here uses 0.0.
    ''' </summary>
    Dim LastOutdoorTemp As Double
    Dim SC1Flashing As Boolean

End Class
