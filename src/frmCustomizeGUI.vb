Public Class frmCustomizeGUI
    ''' <summary>
    ''' Boxes start unchecked and this runs only on change, so nothing syncs until toggled.
    ''' </summary>
    Private Sub chkSelfName_CheckedChanged(sender As Object, e As EventArgs) Handles chkSelfName.CheckedChanged
        If chkSelfName.Checked = True Then
            frmSeaMain.txtSelfName.Visible = True
        End If

        If chkSelfName.Checked = False Then
            frmSeaMain.txtSelfName.Visible = False
        End If
    End Sub
End Class
