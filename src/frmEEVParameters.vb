' Windows Forms child window with numeric fields for heat start position and delays, heat and cool
' superheat setpoints, and a show/hide checkbox. On load it joins the main MDI window, copies the
' shared parameter counter and its own caption into fields, checks the checkbox, then calls
' UpdateForm.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmEEVParameters
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents Label80 As System.Windows.Forms.Label
    Friend WithEvents Label82 As System.Windows.Forms.Label
    Friend WithEvents EEVStartPosHeat As System.Windows.Forms.NumericUpDown
    Friend WithEvents CompDelayHeat As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label55 As System.Windows.Forms.Label
    Friend WithEvents EEVStartDelayHeat As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label57 As System.Windows.Forms.Label
    Friend WithEvents Label59 As System.Windows.Forms.Label
    Friend WithEvents Label79 As System.Windows.Forms.Label
    Friend WithEvents Label81 As System.Windows.Forms.Label
    Friend WithEvents Label84 As System.Windows.Forms.Label
    Friend WithEvents SH_Setpoint_Cool As System.Windows.Forms.NumericUpDown
    Friend WithEvents SH_Setpoint_Heat As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label73 As System.Windows.Forms.Label
    Friend WithEvents Label74 As System.Windows.Forms.Label
    Friend WithEvents chkShowHide As System.Windows.Forms.CheckBox

    ''' <summary>
    ''' Set at load to two more than Gen2_Objects.ParameterChanged, so it starts out unequal to that
    ''' counter.
    ''' </summary>
    Dim OldParameterChanged As UInt16
    ''' <summary>
    ''' Holds the window caption as it was at load.
    ''' </summary>
    Dim MeOldText As String

    Private Sub EEV1_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        Me.MdiParent = frmJALNODEXMain
        OldParameterChanged = Gen2_Objects.ParameterChanged + 2
        MeOldText = Me.Text

        ' Set before UpdateForm so the first refresh runs with the box checked.
        Me.chkShowHide.Checked = True
        UpdateForm()
    End Sub

End Class
