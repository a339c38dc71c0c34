''' <summary>
''' Holds the "Self Info" table that the main form binds to: ID counts up by itself, every other
''' column is text.
''' </summary>
Public Class dsSelf
    Inherits DataSet

    Public Sub New()
        Dim table As DataTable = Tables.Add("Self Info")
        table.Columns.Add("ID", GetType(Integer)).AutoIncrement = True
        For Each column As String In {"Name", "Street Address", "City", "State", "Zip", "Phone", "Email", "Custom Field"}
            table.Columns.Add(column)
        Next
    End Sub
End Class
