' Declares the main window's designer-generated controls and its form-level state: menu items,
' labels, status labels, a picture box and two timers, held as WithEvents fields, plus the polling
' counters, alarm, limit and fault flags, and device-ID fields that the form keeps between calls.
Imports System.Windows.Forms.DataVisualization.Charting
Imports System.Threading
Imports System.IO
Imports ALLETO.Module5

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmJALNODEXMain
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Because these fields are declared WithEvents, a Handles clause can bind their events, and
    ''' assigning a new control to a field moves those handlers onto the new control.
    ''' </summary>
    Friend WithEvents OutputSignalsGraphToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PurpleOn16 As System.Windows.Forms.PictureBox
    Friend WithEvents BACnetTimeoutGraphToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    ''' <summary>
    ''' A System.Windows.Forms.Timer raises Tick on the UI thread, so its handler can update
    ''' controls directly without Invoke, but a slow handler blocks the window while it runs.
    ''' </summary>
    Friend WithEvents ManualOverrideButtonTimer As System.Windows.Forms.Timer
    Friend WithEvents FirmwareUpdateToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DebugLabel As System.Windows.Forms.Label
    Friend WithEvents PORToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ParametersFailure As System.Windows.Forms.Label
    Friend WithEvents ToolStripSeparator19 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents Stage1EnableDisableToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Stage2EnableDisableToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents InputSignalsGraphToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents IndoorFanGraphToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TimerStateLabel As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents rxstatelabel As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents SNLabel As System.Windows.Forms.Label
    Friend WithEvents SerNumLabel As System.Windows.Forms.Label
    Friend WithEvents SelfTestToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DatalogPageToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents EraseAllDatalogsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AdvancedToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ObjectsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SystemTimersToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents JumpersToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ParametersToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents EEV_PID_ParamtetersToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DebugModeToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CalibrationToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator16 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripSeparator20 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ServiceModeToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Stage1ServiceToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Stage2ServiceToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    ''' <summary>
    ''' This is the same Windows Forms timer type as above, so its Tick also runs on the UI thread.
    ''' </summary>
    Friend WithEvents PortStatusTimer As System.Windows.Forms.Timer
    Friend WithEvents ToolStripSeparator21 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents EEVTestToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ManualOverrideToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents RTDResistanceCheckToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem

    ''' <summary>
    ''' The array is declared without bounds, so it is Nothing until it is assigned or ReDim'd;
    ''' indexing it or reading Length before then throws NullReferenceException.
    ''' </summary>
    Dim param() As String 'comma delimited parameter description strings
    Dim sizeofparam As UShort
    ''' <summary>
    ''' Like the array above, this stays Nothing until it is allocated.
    ''' </summary>
    Dim proplist() As BACNET_PROPERTY_ID
    Dim lastitem As UShort
    ''' <summary>
    ''' As a UShort, this and the other index fields cover 0 to 65535. With VB's default overflow
    ''' checking, stepping past either end throws OverflowException instead of wrapping.
    ''' </summary>
    Dim listindex As UShort 'the number of properties to next read
    Dim propindex As UShort 'the next property to read in the current object
    Dim packet_index As UShort
    ''' <summary>
    ''' Boolean fields start as False when the form is constructed.
    ''' </summary>
    Dim StartPolling As Boolean
    Dim testpoint As Single
    Dim testcnt As UShort
    ''' <summary>
    ''' Being Public, this flag and the other Public fields can be read and set by code outside the
    ''' form through a form reference.
    ''' </summary>
    Public RefreshGraphs As Boolean
    Public Manual_Override As Boolean
    Dim WasBACNet As Boolean
    Dim OldParameterChanged As UShort
    Public originalme_text As String
    Dim DatalogRateInit As Boolean
    Dim LCDChangeDone As Boolean
    Public xfirm As UShort
    Public xfirms As String
    Dim xfirmr As String
    Dim PCAPP_Ready As String


    'A series of booleans that indicate whether the fault/limit/alarm has been recorded to file
    Public AlarmFormDisplayed As Boolean
    ''' <summary>
    ''' In a VB Dim list, the trailing As Boolean applies to every name, so each of these flags is a
    ''' Boolean that starts as False.
    ''' </summary>
    Public AlarmRecordedLPS1, AlarmRecordedLPS2, AlarmRecordedHPS1, AlarmRecordedHPS2, AlarmRecordedPM_1, AlarmRecordedPM_2, AlarmRecordedODFLO As Boolean
    Public AlarmRecordedIDFLO, AlarmRecordedCM1, AlarmRecordedCM2, AlarmRecordedC1Status, AlarmRecordedC2Status, AlarmRecordedLOC1, AlarmRecordedLOC2 As Boolean
    Public AlarmRecordedLowCharge1, AlarmRecordedLowCharge2, AlarmRecordedPERM1, AlarmRecordedPERM2, AlarmRecordedCondensate, AlarmRecordedMultDefrost As Boolean
    Public AlarmRecordedS1NotPumping, AlarmRecordedS2NotPumping, AlarmRecordedHPS1_HYD, AlarmRecordedLPS1_HYD As Boolean
    Public LimitRecordedLowIOut, LimitRecordedHighIOut, LimitRecordedLowOOut, LimitRecordedHighOOut As Boolean
    Public LimitRecordedS1TooHot, LimitRecordedS2TooHot, LimitRecordedS1offS2Alarm, LimitRecordedS2offS1Alarm As Boolean
    Public FaultRecordedFlash, FaultRecordedLCD, FaultRecordedDI, FaultRecordedDO, FaultRecordedPWM, FaultRecordedCBAtoD, FaultRecordedRTC As Boolean
    Public FaultRecordedKeyboard, FaultRecordedMODBUS, FaultRecordedBACNet, FaultRecordedLPS1, FaultRecordedHPS1, FaultRecordedLPS2, FaultRecordedHPS2 As Boolean
    Public FaultRecordedTS1, FaultRecordedTS2, FaultRecordedHTS, FaultRecordedCTS, FaultRecordedI_IN, FaultRecordedI_OUT, FaultRecordedO_IN, FaultRecordedO_OUT As Boolean
    Public FaultRecordedCOLD_TANK, FaultRecordedHOT_TANK, FaultRecordedBAPISTAT As Boolean


    'Variables declared for setting the Device ID
    Dim InstanceNoHigh As UShort
    Dim InstanceNoLow As UShort
    ''' <summary>
    ''' A UInteger holds values up to 4294967295, beyond the 65535 limit of the two UShort fields
    ''' above it.
    ''' </summary>
    Dim InstanceNo As UInteger
    Dim Comport As UShort
    Dim BoardYear As String
    Dim YF As Boolean
    ''' <summary>
    ''' Both names in this list are Boolean and start as False.
    ''' </summary>
    Dim GEN2connected, GEN2disconnecting As Boolean
    ''' <summary>
    ''' This string starts as Nothing, not an empty string. Concatenating it with &amp; treats
    ''' Nothing as empty, but calling a member such as Length on it throws.
    ''' </summary>
    Public datalogstring As String

    ''' <summary>
    ''' An Integer field starts at 0 until it is assigned.
    ''' </summary>
    Private m_ChildFormNumber As Integer

End Class
