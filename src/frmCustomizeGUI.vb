''' <summary>
''' Lets the user choose which "self" text boxes on frmSeaMain are shown, with one checkbox per box.
''' Every handler reads only its own checkbox's Checked value and writes only the Visible property
''' of the matching control on frmSeaMain, which it reaches through that form's default instance.
''' The handlers share no state and can fire in any order.
''' </summary>
Public Class frmCustomizeGUI
    ''' <summary>
    ''' Boxes start unchecked and this runs only on change, so nothing syncs until toggled.
    ''' </summary>
    Private Sub chkSelfName_CheckedChanged(sender As Object, e As EventArgs) Handles chkSelfName.CheckedChanged
        ' Checked is a Boolean, so exactly one of the two If blocks runs, and together they set
        ' Visible equal to Checked.
        If chkSelfName.Checked = True Then
            frmSeaMain.txtSelfName.Visible = True
        End If

        If chkSelfName.Checked = False Then
            frmSeaMain.txtSelfName.Visible = False
        End If
    End Sub

    ''' <summary>
    ''' Same pattern as above: ticking the box shows the street address field on the main form, and
    ''' clearing it hides it.
    ''' </summary>
    Private Sub chkSelfStreetAddress_CheckedChanged(sender As Object, e As EventArgs) Handles chkSelfStreetAddress.CheckedChanged
        If chkSelfStreetAddress.Checked = True Then
            frmSeaMain.txtSelfStreetAddress.Visible = True
        End If

        If chkSelfStreetAddress.Checked = False Then
            frmSeaMain.txtSelfStreetAddress.Visible = False
        End If
    End Sub

    Private Sub chkSelfCity_CheckedChanged(sender As Object, e As EventArgs) Handles chkSelfCity.CheckedChanged
        If chkSelfCity.Checked = True Then
            frmSeaMain.txtSelfCity.Visible = True
        End If

        If chkSelfCity.Checked = False Then
            frmSeaMain.txtSelfCity.Visible = False
        End If
    End Sub

    Private Sub chkSelfState_CheckedChanged(sender As Object, e As EventArgs) Handles chkSelfState.CheckedChanged
        If chkSelfState.Checked = True Then
            frmSeaMain.txtSelfState.Visible = True
        End If

        If chkSelfState.Checked = False Then
            frmSeaMain.txtSelfState.Visible = False
        End If
    End Sub

    ''' <summary>
    ''' Hiding a field only changes Visible, so any text already typed into it stays in the control.
    ''' </summary>
    Private Sub chkSelfZip_CheckedChanged(sender As Object, e As EventArgs) Handles chkSelfZip.CheckedChanged
        If chkSelfZip.Checked = True Then
            frmSeaMain.txtSelfZip.Visible = True
        End If

        If chkSelfZip.Checked = False Then
            frmSeaMain.txtSelfZip.Visible = False
        End If
    End Sub

    Private Sub chkSelfEmail_CheckedChanged(sender As Object, e As EventArgs) Handles chkSelfEmail.CheckedChanged
        If chkSelfEmail.Checked = True Then
            frmSeaMain.txtSelfEmail.Visible = True
        End If

        If chkSelfEmail.Checked = False Then
            frmSeaMain.txtSelfEmail.Visible = False
        End If
    End Sub

    ''' <summary>
    ''' Each field needs its own checkbox and handler written out like this one, because nothing
    ''' here loops over the controls.
    ''' </summary>
    Private Sub chkSelfCustomField_CheckedChanged(sender As Object, e As EventArgs) Handles chkSelfCustomField.CheckedChanged
        If chkSelfCustomField.Checked = True Then
            frmSeaMain.txtSelfCustomField.Visible = True
        End If

        If chkSelfCustomField.Checked = False Then
            frmSeaMain.txtSelfCustomField.Visible = False
        End If
    End Sub
End Class
