' Stand-in for ContainerControl.Validate() in the windows that call it when Enter is pressed in a box, compiled into
' the program on non-Windows builds only.
' Why: Mono's Validate() only prints "not yet implemented" and returns True, so Enter never raised the box's
' Validating and nothing was sent. On Windows, Validate() raises Validating and then Validated on the focused box
' and on each container above it up to the window (those whose CausesValidation is set), stopping where Validating
' is cancelled, and returns whether none was. Form.Validate cannot be overridden, so each of these windows gets its
' own Validate (hiding the form's) that does the same.
' Closing a window: Mono's close runs ValidateChildren, which raises Validating on every box of the window, so each
' box's handler wrote its value to the board, and the focused box a second time as the closed window left the main
' window. Windows validates only that same chain of the focused box, once, so the windows with such handlers get a
' ValidateChildren that does only that and then leaves the window without a focused box.
Imports System.ComponentModel
Imports System.Reflection

Module FormValidation
    Friend Function ValidateActiveControl(ByVal form As ContainerControl) As Boolean
        Dim c As Control = form.ActiveControl
        While c IsNot Nothing AndAlso c IsNot form
            If c.CausesValidation Then
                Dim e As New CancelEventArgs()
                GetType(Control).GetMethod("OnValidating", BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(c, {e})
                If e.Cancel Then Return False
                GetType(Control).GetMethod("OnValidated", BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(c, {EventArgs.Empty})
            End If
            c = c.Parent
        End While
        Return True
    End Function

    Friend Function ValidateOnClose(ByVal form As ContainerControl) As Boolean
        ValidateOnClose = ValidateActiveControl(form)
        GetType(ContainerControl).GetField("active_control", BindingFlags.Instance Or BindingFlags.NonPublic).SetValue(form, Nothing)
    End Function
End Module

Partial Class frmAnalogInputs
    Public Shadows Function Validate() As Boolean
        Return ValidateActiveControl(Me)
    End Function

    Public Overrides Function ValidateChildren() As Boolean
        Return ValidateOnClose(Me)
    End Function
End Class

Partial Class frmCalibration
    Public Shadows Function Validate() As Boolean
        Return ValidateActiveControl(Me)
    End Function
End Class

Partial Class frmConfiguration
    Public Shadows Function Validate() As Boolean
        Return ValidateActiveControl(Me)
    End Function

    Public Overrides Function ValidateChildren() As Boolean
        Return ValidateOnClose(Me)
    End Function
End Class

Partial Class frmIndoorFan
    Public Shadows Function Validate() As Boolean
        Return ValidateActiveControl(Me)
    End Function

    Public Overrides Function ValidateChildren() As Boolean
        Return ValidateOnClose(Me)
    End Function
End Class

Partial Class frmModbusGeneric
    Public Shadows Function Validate() As Boolean
        Return ValidateActiveControl(Me)
    End Function

    Public Overrides Function ValidateChildren() As Boolean
        Return ValidateOnClose(Me)
    End Function
End Class

Partial Class frmModbusWattnode
    Public Shadows Function Validate() As Boolean
        Return ValidateActiveControl(Me)
    End Function
End Class

Partial Class frmPWMChannels
    Public Shadows Function Validate() As Boolean
        Return ValidateActiveControl(Me)
    End Function

    Public Overrides Function ValidateChildren() As Boolean
        Return ValidateOnClose(Me)
    End Function
End Class

Partial Class frmPoolRoomControl
    Public Shadows Function Validate() As Boolean
        Return ValidateActiveControl(Me)
    End Function

    Public Overrides Function ValidateChildren() As Boolean
        Return ValidateOnClose(Me)
    End Function
End Class

Partial Class frmSeries_ComW
    Public Shadows Function Validate() As Boolean
        Return ValidateActiveControl(Me)
    End Function

    Public Overrides Function ValidateChildren() As Boolean
        Return ValidateOnClose(Me)
    End Function
End Class

Partial Class frmSeries_Residential
    Public Shadows Function Validate() As Boolean
        Return ValidateActiveControl(Me)
    End Function

    Public Overrides Function ValidateChildren() As Boolean
        Return ValidateOnClose(Me)
    End Function
End Class

Partial Class frmSetpointControl
    Public Shadows Function Validate() As Boolean
        Return ValidateActiveControl(Me)
    End Function

    Public Overrides Function ValidateChildren() As Boolean
        Return ValidateOnClose(Me)
    End Function
End Class

Partial Class frmWater_Lines
    Public Shadows Function Validate() As Boolean
        Return ValidateActiveControl(Me)
    End Function

    Public Overrides Function ValidateChildren() As Boolean
        Return ValidateOnClose(Me)
    End Function
End Class
