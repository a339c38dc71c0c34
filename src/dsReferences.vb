''' <summary>
''' Holds the "References" table that the main form binds to: ID counts up by itself, every other
''' column is text.
''' </summary>
Public Class dsReferences
    Inherits DataSet

    Public Sub New()
        Dim table As DataTable = Tables.Add("References")
        table.Columns.Add("ID", GetType(Integer)).AutoIncrement = True
        For Each column As String In {"Name", "Phone", "Address", "Email", "Company", "Relationship"}
            table.Columns.Add(column)
        Next
    End Sub
End Class
