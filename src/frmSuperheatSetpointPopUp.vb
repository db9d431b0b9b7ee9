''' <summary>
''' Dialog that writes the value held in SuperheatSetpointChange to parameter 4 (heating), parameter
''' 5 (cooling) or both, depending on the button. Each handler writes, calls SendReadParameters,
''' confirms with a message box and hides the form, so set the field before showing it.
''' </summary>
Public Class frmSuperheatSetpointPopUp
    ''' <summary>
    ''' CShort turns this into a signed value, so anything above 32767 raises OverflowException
    ''' under default overflow checking.
    ''' </summary>
    Public SuperheatSetpointChange As UInt16


    Private Sub SuperheatSetpointPopUp_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub

    Private Sub HeatingButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HeatingButton.Click
        ChangeParameterValue(4, CShort(SuperheatSetpointChange))
        SendReadParameters()
        MsgBox("Heating Superheat Septoint has been changed")
        ' Hide, unlike Close, keeps this instance and its field for reuse.
        Me.Hide()
    End Sub

    Private Sub CoolingButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CoolingButton.Click
        ChangeParameterValue(5, CShort(SuperheatSetpointChange))
        SendReadParameters()
        MsgBox("Cooling Superheat Septoint has been changed")
        Me.Hide()
    End Sub

    Private Sub BothButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BothButton.Click
        ChangeParameterValue(4, CShort(SuperheatSetpointChange))
        ChangeParameterValue(5, CShort(SuperheatSetpointChange))
        ' Both parameters are written before the single SendReadParameters call.
        SendReadParameters()
        MsgBox("Heating and Cooling Superheat Septoints have been changed")
        Me.Hide()
    End Sub
End Class
