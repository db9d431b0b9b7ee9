' Declares the controls of a Windows Forms configuration dialog: drop-down boxes, numeric
' spinners, text boxes, labels and picture boxes arranged on tabs, group boxes and panels, plus
' two buttons and several timers. Every control field is declared WithEvents, so any method whose
' Handles clause names that field is connected to the control's events as soon as the field is
' assigned. The class also keeps three private fields of form state. These live on the form
' instance rather than inside a method, so their values carry over from one event handler call to
' the next.
Imports System.Math
Imports System.Threading
Imports System.ComponentModel
Imports VB = Microsoft.VisualBasic

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmConfiguration
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Friend access exposes each control to other code in the same assembly through the form
    ''' instance. Assigning a new object to a WithEvents field detaches the Handles-bound handlers
    ''' from the old control and attaches them to the new one.
    ''' </summary>
    Friend WithEvents ControlSourceHydDropBox As System.Windows.Forms.ComboBox
    Friend WithEvents SetpointMethodDropBox As System.Windows.Forms.ComboBox
    Friend WithEvents JumperSetpointProbesLabel As System.Windows.Forms.Label
    Friend WithEvents HeatPumpChillerDropBox As System.Windows.Forms.ComboBox
    Friend WithEvents JumperHeatPumpChillerLabel As System.Windows.Forms.Label
    Friend WithEvents JumperNumberOfTanksLabel As System.Windows.Forms.Label
    Friend WithEvents NumberOfTanksDropBox As System.Windows.Forms.ComboBox
    Friend WithEvents ControlSourceAirLabel As System.Windows.Forms.Label
    Friend WithEvents ControlSourceAirDropBox As System.Windows.Forms.ComboBox
    Friend WithEvents AirHydPriorityDropBox As System.Windows.Forms.ComboBox
    Friend WithEvents JumperAirHydPriorityLabel As System.Windows.Forms.Label
    Friend WithEvents FluidSelectionGroup As System.Windows.Forms.GroupBox
    Friend WithEvents OutdoorFluidTypeDropBox As System.Windows.Forms.ComboBox
    Friend WithEvents IndoorFluidTypeDropBox As System.Windows.Forms.ComboBox
    Friend WithEvents OutdoorFluidMixDropBox As System.Windows.Forms.ComboBox
    Friend WithEvents IndoorFluidMixDropBox As System.Windows.Forms.ComboBox
    Friend WithEvents OutdoorLoopLabel As System.Windows.Forms.Label
    Friend WithEvents IndoorLoopLabel As System.Windows.Forms.Label
    Friend WithEvents FluidTypeLabel As System.Windows.Forms.Label
    Friend WithEvents FluidMixtureLabel As System.Windows.Forms.Label
    Friend WithEvents ConfigurationTabs As System.Windows.Forms.TabControl
    Friend WithEvents FirmwareUpdateButton As System.Windows.Forms.Button
    ''' <summary>
    ''' System.Windows.Forms.Timer raises Tick on the UI thread, so Tick handlers can update
    ''' controls directly. No Tick fires while Enabled is False, and a Tick handler that is still
    ''' running holds up the next one.
    ''' </summary>
    Friend WithEvents FirmwareUpdateTimer As System.Windows.Forms.Timer
    Friend WithEvents DisconnectTimer As System.Windows.Forms.Timer
    Friend WithEvents JumperSummer_SetbackLabel As System.Windows.Forms.Label
    Friend WithEvents SummerSetbackDropBox As System.Windows.Forms.ComboBox
    Friend WithEvents Label35 As System.Windows.Forms.Label
    ''' <summary>
    ''' NumericUpDown.Value is a Decimal that the control keeps between its Minimum and Maximum.
    ''' Reading it into an integer field needs a conversion, and that conversion rounds any
    ''' fractional part.
    ''' </summary>
    Friend WithEvents HeatCoolDelay As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label40 As System.Windows.Forms.Label
    Friend WithEvents OutdoorFanMaxReductionLabel As System.Windows.Forms.Label
    Friend WithEvents OutdoorFanMaxReductionDropBox As System.Windows.Forms.ComboBox
    Friend WithEvents PORTimer As System.Windows.Forms.Timer
    Friend WithEvents PORDisconnectTimer As System.Windows.Forms.Timer
    Friend WithEvents DelayChangeReadParametersTimer As System.Windows.Forms.Timer
    Friend WithEvents CSGroup As System.Windows.Forms.GroupBox
    Friend WithEvents Label41 As System.Windows.Forms.Label
    Friend WithEvents CSMaxCount As System.Windows.Forms.NumericUpDown
    Friend WithEvents CSCountReduceTime As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label46 As System.Windows.Forms.Label
    Friend WithEvents Label47 As System.Windows.Forms.Label
    Friend WithEvents CS_SCDelay As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label50 As System.Windows.Forms.Label
    Friend WithEvents SendPORTimer As System.Windows.Forms.Timer
    Friend WithEvents SendFirmwareUpdateTimer As System.Windows.Forms.Timer
    Friend WithEvents WV_OverrideButton As System.Windows.Forms.Button
    Friend WithEvents SplitParamTimer As System.Windows.Forms.Timer
    ''' <summary>
    ''' These picture boxes show a single image each and raise no value-change events.
    ''' </summary>
    Friend WithEvents YelOn16 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents TailLabel As System.Windows.Forms.Label
    Friend WithEvents Tail As System.Windows.Forms.Label
    Friend WithEvents TempLimitsLabel As System.Windows.Forms.Label
    Friend WithEvents O_OUT_MinLabel As System.Windows.Forms.Label
    Friend WithEvents O_OUT_Max As System.Windows.Forms.Label
    Friend WithEvents O_OUT_MaxLabel As System.Windows.Forms.Label
    Friend WithEvents O_OUT_Min As System.Windows.Forms.Label
    Friend WithEvents OutdoorPortLabel As System.Windows.Forms.Label
    Friend WithEvents UnitsLabel4 As System.Windows.Forms.Label
    Friend WithEvents I_OUT_MinLabel As System.Windows.Forms.Label
    Friend WithEvents I_OUT_Max As System.Windows.Forms.Label
    Friend WithEvents I_OUT_MaxLabel As System.Windows.Forms.Label
    Friend WithEvents I_OUT_Min As System.Windows.Forms.Label
    Friend WithEvents IndoorPortLabel As System.Windows.Forms.Label
    Friend WithEvents UnitsLabel3 As System.Windows.Forms.Label
    Friend WithEvents WVOnLabel As System.Windows.Forms.Label
    Friend WithEvents WVOnLED As System.Windows.Forms.PictureBox
    Friend WithEvents IndoorLoopPanel As System.Windows.Forms.Panel
    Friend WithEvents OutdoorLoopPanel As System.Windows.Forms.Panel
    Friend WithEvents DebugLabel As System.Windows.Forms.Label
    Friend WithEvents BACNetMaxInfoFramesDropBox As System.Windows.Forms.ComboBox
    Friend WithEvents MaxInfoLabel As System.Windows.Forms.Label
    Friend WithEvents WV_DelayLabel As System.Windows.Forms.Label
    Friend WithEvents WVSecsLabel As System.Windows.Forms.Label
    Friend WithEvents WV_Delay As System.Windows.Forms.NumericUpDown
    Friend WithEvents JumperS2_Auto_A_TFLabel As System.Windows.Forms.Label
    Friend WithEvents S2_AUTO_A_TFDropBox As System.Windows.Forms.ComboBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    ''' <summary>
    ''' Text boxes hold free text, so turning their contents into numbers means parsing input that
    ''' may be empty or not digits.
    ''' </summary>
    Friend WithEvents Ser_Num As System.Windows.Forms.TextBox
    Friend WithEvents Ser_MM As System.Windows.Forms.TextBox
    Friend WithEvents Ser_YY As System.Windows.Forms.TextBox

    ''' <summary>
    ''' UInt16 holds 0 to 65535. With integer overflow checking left on by default, assigning a
    ''' negative number or a larger one throws OverflowException instead of wrapping around.
    ''' </summary>
    Dim OldParameterChanged As UInt16
    Dim SplitParamTimerRunning As Boolean                   'Flag show split timer is running or not
    ''' <summary>
    ''' Like every Boolean field, this starts as False on each new form instance and stays False
    ''' until some code sets it.
    ''' </summary>
    Dim SkipSerOnLoad As Boolean
End Class
