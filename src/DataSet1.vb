''' <summary>
''' Holds the "Employers" table that the main form binds to: ID counts up by itself, every other
''' column is text.
''' </summary>
Public Class DataSet1
    Inherits DataSet

    Public Sub New()
        Dim table As DataTable = Tables.Add("Employers")
        table.Columns.Add("ID", GetType(Integer)).AutoIncrement = True
        For Each column As String In {"Company Name", "Street Address", "City", "State", "Zip", "Phone", "Supervisor Name", "Supervisor Title", "Your Title", "Dates Employed", "Reason for Leaving", "Starting / Ending Pay", "Duties / Achievements"}
            table.Columns.Add(column)
        Next
    End Sub
End Class
