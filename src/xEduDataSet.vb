''' <summary>
''' Holds the "Education" table that the main form binds to: ID counts up by itself, every other
''' column is text.
''' </summary>
Public Class xEduDataSet
    Inherits DataSet

    Public Sub New()
        Dim table As DataTable = Tables.Add("Education")
        table.Columns.Add("ID", GetType(Integer)).AutoIncrement = True
        For Each column As String In {"School Name", "Location", "Dates Attended", "Graduation Date", "Major / Area of Study", "Degree Attained", "GPA", "Honors / Awards"}
            table.Columns.Add(column)
        Next
    End Sub
End Class
