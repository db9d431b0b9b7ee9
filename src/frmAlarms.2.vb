Partial Public Class frmAlarms
    Inherits System.Windows.Forms.Form

    '**************************
    ' this function loads the divices icons and paramters
    '**************************
    ''' <summary>
    ''' Sets the MDI parent, hides all thirteen disable indicators and, only if no parameters have
    ''' been read, asks the unit for them. The OldParameterChanged offset is taken last, after any
    ''' read request has been sent.
    ''' </summary>
    Private Sub Alarms_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' define the MDI parent form
        MdiParent = frmJALNODEXMain
        ' initialize the Leds
        LedDisableODFLO.Visible = False
        ' Each indicator is hidden one by one. A disable LED added to the form needs its own line
        ' here, or it keeps its designer visibility on load.
        LedDisableODFLOPerm.Visible = False
        LedDisableIDFLO.Visible = False
        LedDisableIDFLOPerm.Visible = False
        LedDisablePM1.Visible = False
        LedDisablePM2.Visible = False
        LedDisableODFlow.Visible = False
        LedDisableIDFlow.Visible = False
        LedDisableCM1.Visible = False
        LedDisableCM1Perm.Visible = False
        LedDisableC1Status.Visible = False
        LedDisableC1StatusPerm.Visible = False
        LedDisableCondensate.Visible = False
        ' A read is sent only when no parameters are held yet. If sizeofparameters is nonzero, no
        ' request goes out and the values already held stay as they are.
        If sizeofparameters = 0 Then
            SendReadParameters()
        End If
        ' Offsetting by 2 means OldParameterChanged never equals ParameterChanged right after
        ' load, so any later comparison of the two sees them as differing. OldParameterChanged is
        ' UInt16, so a sum above 65535 throws OverflowException while integer overflow checks are
        ' on.
        OldParameterChanged = ParameterChanged + 2
    End Sub

End Class
