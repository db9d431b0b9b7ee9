' Declares the controls and private state of a Windows Forms form whose class is split across
' partial files. Most readouts come in pairs suffixed 1 and 2: labels, LED picture boxes, counters
' and timers. Private flags and counters hold state that the class's event handlers share between
' calls. Fields marked WithEvents let the class's methods bind to control and timer events through
' Handles clauses. The DesignerGenerated attribute marks the class as maintained by the Windows
' Forms designer, so its layout code is regenerated when the form is edited.
Imports System.Threading
Imports System.IO.Ports

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmSeries_ComW
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Controls come in pairs that differ only by a 1 or 2 suffix, so a change to one readout
    ''' usually needs the same change to its twin to keep both sets consistent.
    ''' </summary>
    Friend WithEvents SH1_Value As System.Windows.Forms.Label
    Friend WithEvents EvaporatingTemp1 As System.Windows.Forms.Label
    ''' <summary>
    ''' ManualPosition1 is a TextBox rather than a Label, so it is the one user-editable value in
    ''' the first group and has no counterpart with a 2 suffix.
    ''' </summary>
    Friend WithEvents ManualPosition1 As System.Windows.Forms.TextBox
    Friend WithEvents CurrentPosition1 As System.Windows.Forms.Label
    Friend WithEvents CurrentSteps1 As System.Windows.Forms.Label
    Friend WithEvents LPS1_Count As System.Windows.Forms.Label
    Friend WithEvents HPS1_Count As System.Windows.Forms.Label
    Friend WithEvents SC_Timer2 As System.Windows.Forms.Label
    Friend WithEvents AI_1 As System.Windows.Forms.Label
    Friend WithEvents Stage2Timer As System.Windows.Forms.Label
    Friend WithEvents LPS2_Count As System.Windows.Forms.Label
    Friend WithEvents HPS2_Count As System.Windows.Forms.Label
    Friend WithEvents SH2_Value As System.Windows.Forms.Label
    Friend WithEvents CondensingTemp2 As System.Windows.Forms.Label
    Friend WithEvents EvaporatingTemp2 As System.Windows.Forms.Label
    Friend WithEvents CurrentPosition2 As System.Windows.Forms.Label
    Friend WithEvents CurrentSteps2 As System.Windows.Forms.Label
    Friend WithEvents CompressionRatio1 As System.Windows.Forms.Label
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents CompressionRatio2 As System.Windows.Forms.Label
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents WhiteOn24 As System.Windows.Forms.PictureBox
    ''' <summary>
    ''' These are System.Windows.Forms timers, which raise Tick on the UI thread, so their handlers
    ''' can update controls directly without Invoke.
    ''' </summary>
    Friend WithEvents DelaySendReadParametersTimer As System.Windows.Forms.Timer
    Friend WithEvents DelayObjectUpdateTimer As System.Windows.Forms.Timer
    Friend WithEvents RV2DisabledLED As System.Windows.Forms.PictureBox
    Friend WithEvents EEV1Led As System.Windows.Forms.PictureBox
    Friend WithEvents EEV2Led As System.Windows.Forms.PictureBox
    Friend WithEvents HydAuxGroup As System.Windows.Forms.GroupBox
    Friend WithEvents T_Y3A As System.Windows.Forms.CheckBox
    Friend WithEvents Label49 As System.Windows.Forms.Label
    Friend WithEvents Label52 As System.Windows.Forms.Label
    Friend WithEvents HydAuxLed As System.Windows.Forms.PictureBox
    Friend WithEvents AmberOn16 As System.Windows.Forms.PictureBox
    Friend WithEvents AmberOff16 As System.Windows.Forms.PictureBox
    Friend WithEvents PurpleOn24 As System.Windows.Forms.PictureBox
    Friend WithEvents AmberOn24 As System.Windows.Forms.PictureBox
    Friend WithEvents HeatLabel As System.Windows.Forms.Label
    Friend WithEvents WhiteOn16 As System.Windows.Forms.PictureBox
    Friend WithEvents SC1TimerFlash As System.Windows.Forms.Timer
    Friend WithEvents SC2TimerFlash As System.Windows.Forms.Timer
    Friend WithEvents SlashLabel As System.Windows.Forms.Label
    Friend WithEvents CoolLabel As System.Windows.Forms.Label
    Friend WithEvents InServiceMode1LED As System.Windows.Forms.PictureBox
    Friend WithEvents InServiceMode2LED As System.Windows.Forms.PictureBox
    ''' <summary>
    ''' Because it is declared WithEvents, this button's Click can be handled by any method of the
    ''' class that names it in a Handles clause.
    ''' </summary>
    Friend WithEvents WV_OverrideButton As System.Windows.Forms.Button
    Friend WithEvents dP1 As System.Windows.Forms.Label
    Friend WithEvents dP1Label As System.Windows.Forms.Label
    Friend WithEvents dP2 As System.Windows.Forms.Label
    Friend WithEvents dP2Label As System.Windows.Forms.Label
    Friend WithEvents HPS1_AlarmLED As System.Windows.Forms.PictureBox
    Friend WithEvents LPS1_AlarmLED As System.Windows.Forms.PictureBox
    Friend WithEvents HPS2_AlarmLED As System.Windows.Forms.PictureBox
    Friend WithEvents LPS2_AlarmLED As System.Windows.Forms.PictureBox
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents COND_APP2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents EVAP_DELTA2 As System.Windows.Forms.Label
    Friend WithEvents DT2Label As System.Windows.Forms.Label
    Friend WithEvents DT1Label As System.Windows.Forms.Label
    Friend WithEvents APP1Label As System.Windows.Forms.Label
    Friend WithEvents APP1unitLabel As System.Windows.Forms.Label
    Friend WithEvents COND_APP1 As System.Windows.Forms.Label
    Friend WithEvents Label31 As System.Windows.Forms.Label
    Friend WithEvents EVAP_DELTA1 As System.Windows.Forms.Label
    ''' <summary>
    ''' HP_ID is also a TextBox, so its text can be typed by the user rather than only set by code.
    ''' </summary>
    Friend WithEvents HP_ID As System.Windows.Forms.TextBox

    ''' <summary>
    ''' These are instance fields, so each open form keeps its own copy. Booleans start as False
    ''' until the class assigns them.
    ''' </summary>
    Private ReadyForService1 As Boolean
    Private ReadyForService2 As Boolean
    ''' <summary>
    ''' As a UShort this holds 0 to 65535 and starts at 0, so nothing has been recorded until the
    ''' first assignment.
    ''' </summary>
    Private oldtstat As UShort      'used to detect tstat changing
    Private SkipUpdateForm As Boolean
    Private DelayObjectUpdateFlag As Boolean

    ''' <summary>
    ''' EEVStepRange also starts at 0 until it is assigned.
    ''' </summary>
    Private EEVStepRange As UShort

    ''' <summary>
    ''' Starts at 0 and, being unsigned, can never hold a negative value.
    ''' </summary>
    Private OldParameterChanged As UShort   'used to detect changes made by other user
    ''' <summary>
    ''' The per-stage started flags begin False for each new form instance.
    ''' </summary>
    Private Stage1Started As Boolean
    Private Stage2Started As Boolean
    ''' <summary>
    ''' The flashing flags also begin False and are tracked separately for the 1 and 2 sets.
    ''' </summary>
    Private SC1Flashing As Boolean
    Private SC2Flashing As Boolean

End Class
