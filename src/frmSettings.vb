''' <summary>
''' Defines a settings form whose load, update-button and topmost-checkbox events are wired to
''' handlers; only the checkbox handler reads any control state.
''' </summary>
Public Class frmSettings

    Private Sub frmSettings_Load(sender As Object, e As EventArgs) Handles MyBase.Load

    End Sub

    Private Sub btnUpdate_Click(sender As Object, e As EventArgs) Handles btnUpdate.Click

    End Sub

    Private Sub chkTopMost_CheckedChanged(sender As Object, e As EventArgs) Handles chkTopMost.CheckedChanged
        If chkTopMost.Checked = True Then

        End If
    End Sub
End Class
