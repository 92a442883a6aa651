''' <summary>
''' Table Sheet1 of famdb09.db, keyed by Record_Number. New rows take the next record number.
''' </summary>
Public Class Famdb09DataSet
    Inherits DataSet

    Public ReadOnly Property Sheet1 As New DataTable("Sheet1")

    Public Sub New()
        Dim key As DataColumn = Sheet1.Columns.Add("Record_Number", GetType(Integer))
        key.AutoIncrement = True
        For Each name As String In {"First_Name", "Last_Name", "Title", "Date_of_Birth", "Home_Phone", "Cell_Phone", "Fax_Phone", "Address", "Street", "City", "State", "Postal_Code", "E_Mail_Address"}
            Sheet1.Columns.Add(name)
        Next
        Sheet1.PrimaryKey = {key}
        Tables.Add(Sheet1)
    End Sub
End Class
