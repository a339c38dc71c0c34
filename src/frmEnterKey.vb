''' <summary>
''' Dialog form whose Cancel button closes it; its load and OK click handlers take no action.
''' </summary>
Public Class frmEnterKey
    Private Sub frmEnterKey_Load(sender As Object, e As EventArgs) Handles MyBase.Load

    End Sub

    Private Sub btnCancel_Click(sender As Object, e As EventArgs) Handles btnCancel.Click
        ' When the form is shown with ShowDialog, closing it here returns DialogResult.Cancel.
        Me.Close()

    End Sub

    Private Sub btnOK_Click(sender As Object, e As EventArgs) Handles btnOK.Click

    End Sub
End Class
