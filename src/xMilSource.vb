''' <summary>
''' Holds the "xMilDataTable" table that the main form binds to: ID counts up by itself, every other
''' column is text.
''' </summary>
Public Class xMilSource
    Inherits DataSet

    Public Sub New()
        Dim table As DataTable = Tables.Add("xMilDataTable")
        table.Columns.Add("ID", GetType(Integer)).AutoIncrement = True
        For Each column As String In {"Branch", "Dates Served", "Type of Discharge", "Honors / Awards"}
            table.Columns.Add(column)
        Next
    End Sub
End Class
