' Partial Windows Forms form that declares a set of Label controls and three state fields; it has
' no methods, so nothing here sets the labels' text or reads or writes the fields.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmAlarms
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Friend lets any code in the same assembly reach these labels, and WithEvents lets methods
    ''' bind to their events with Handles clauses, with the binding following whatever control the
    ''' field currently holds.
    ''' </summary>
    Friend WithEvents CMMaxCount As System.Windows.Forms.Label
    Friend WithEvents HPSMaxCount As System.Windows.Forms.Label
    Friend WithEvents PMMaxCount_2 As System.Windows.Forms.Label
    Friend WithEvents CSMaxCount_2 As System.Windows.Forms.Label
    Friend WithEvents CMMaxCount_2 As System.Windows.Forms.Label
    Friend WithEvents HPSMaxCount_2_1 As System.Windows.Forms.Label
    Friend WithEvents LPSMaxCount_2_1 As System.Windows.Forms.Label
    Friend WithEvents IDFLOMaxCount As System.Windows.Forms.Label
    Friend WithEvents ODFLOMaxCount As System.Windows.Forms.Label
    ''' <summary>
    ''' Unlike the grid of labels above, the per-unit labels in this group carry a Timer suffix, and
    ''' they are declared exactly like the others.
    ''' </summary>
    Friend WithEvents LP1_Count_Timer As System.Windows.Forms.Label
    Friend WithEvents LPS1_Count As System.Windows.Forms.Label
    Friend WithEvents PM1_Count As System.Windows.Forms.Label
    Friend WithEvents C1StatusCount As System.Windows.Forms.Label
    Friend WithEvents CM1_Count As System.Windows.Forms.Label
    Friend WithEvents HPS1_Count As System.Windows.Forms.Label
    Friend WithEvents IDFLO_Count As System.Windows.Forms.Label
    Friend WithEvents ODFLO_Count As System.Windows.Forms.Label
    Friend WithEvents PM2_Count As System.Windows.Forms.Label
    Friend WithEvents C2StatusCount As System.Windows.Forms.Label
    Friend WithEvents CM2_Count As System.Windows.Forms.Label
    Friend WithEvents HPS2_Count As System.Windows.Forms.Label
    Friend WithEvents LPS2_Count As System.Windows.Forms.Label
    Friend WithEvents SC_Timer1 As System.Windows.Forms.Label
    Friend WithEvents HPS1Cutout As System.Windows.Forms.Label
    Friend WithEvents LPS1Cutout As System.Windows.Forms.Label
    Friend WithEvents SC_Timer2 As System.Windows.Forms.Label
    Friend WithEvents HPS2Cutout As System.Windows.Forms.Label
    Friend WithEvents LPS2Cutout As System.Windows.Forms.Label
    Friend WithEvents PM1_Count_Timer As System.Windows.Forms.Label
    Friend WithEvents ODFLO_Count_Timer As System.Windows.Forms.Label
    Friend WithEvents IDFLO_Count_Timer As System.Windows.Forms.Label
    Friend WithEvents HP1_Count_Timer As System.Windows.Forms.Label
    Friend WithEvents CM1_Count_Timer As System.Windows.Forms.Label
    Friend WithEvents CS1_Count_Timer As System.Windows.Forms.Label
    Friend WithEvents CM2_Count_Timer As System.Windows.Forms.Label
    Friend WithEvents CS2_Count_Timer As System.Windows.Forms.Label
    Friend WithEvents HP2_Count_Timer As System.Windows.Forms.Label
    Friend WithEvents PM2_Count_Timer As System.Windows.Forms.Label
    Friend WithEvents LP2_Count_Timer As System.Windows.Forms.Label
    ''' <summary>
    ''' These three generically numbered labels come after the named ones and, like them, are only
    ''' declared here.
    ''' </summary>
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents Label42 As System.Windows.Forms.Label
    Friend WithEvents Label36 As System.Windows.Forms.Label

#Region "Variables"
    ''' <summary>
    ''' A class-level Dim is Private, and a UInt16 field starts at 0; under VB's default overflow
    ''' checking, assigning a value above 65535 or below 0 throws OverflowException.
    ''' </summary>
    Dim OldParameterChanged As UInt16
    ''' <summary>
    ''' Starts as False until other code of the class sets it.
    ''' </summary>
    Private Defrosting As Boolean
    ''' <summary>
    ''' Public, so any code holding the form can change it; it starts at 0 and cannot hold a
    ''' negative row number.
    ''' </summary>
    Public row_num As UInt16
#End Region

End Class
