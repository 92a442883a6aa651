Imports Mono.Data.Sqlite

''' <summary>A temporary famdb09.db, made from the shipped schema, that the program is pointed at.</summary>
Module Records

    Public ReadOnly Fields As String() = {"Record_Number", "First_Name", "Last_Name", "Title", "Date_of_Birth", "Home_Phone", "Cell_Phone", "Fax_Phone", "Address", "Street", "City", "State", "Postal_Code", "E_Mail_Address"}

    ''' <summary>A Sheet1 row whose other fields are told apart by the record number.</summary>
    Function Person(ByVal number As Integer, ByVal first As String, ByVal last As String, ByVal phone As String) As Object()
        Return {number, first, last, "Title" & number, "19" & number, phone, "Cell" & number, "Fax" & number, "Address" & number, "Street" & number, "City" & number, "State" & number, "Code" & number, "mail" & number}
    End Function

    ''' <summary>
    ''' Makes a new famdb09.db holding the rows, points the program at it and opens RecordsForm from
    ''' MainForm's button, as the program does.
    ''' </summary>
    Function OpenRecords(ByVal ParamArray rows As Object()()) As h.RecordsForm
        Dim folder As String = IO.Path.Combine(IO.Path.GetTempPath(), IO.Path.GetRandomFileName())
        IO.Directory.CreateDirectory(folder)
        AppDomain.CurrentDomain.SetData("DataDirectory", folder)
        Using connection As New SqliteConnection("Data Source=" & IO.Path.Combine(folder, "famdb09.db"))
            connection.Open()
            Using command As New SqliteCommand(IO.File.ReadAllText(IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "famdb09.sql")), connection)
                command.ExecuteNonQuery()
            End Using
            For Each row As Object() In rows
                Using command As New SqliteCommand("INSERT INTO Sheet1 VALUES (" & String.Join(",", Fields.Select(Function(f) "@" & f)) & ")", connection)
                    For i As Integer = 0 To Fields.Length - 1
                        command.Parameters.AddWithValue("@" & Fields(i), row(i))
                    Next
                    command.ExecuteNonQuery()
                End Using
            Next
        End Using
        Global.h.My.MyProject.Forms.MainForm.Show()
        Global.h.My.MyProject.Forms.MainForm.Button1.PerformClick()
        Return Global.h.My.MyProject.Forms.RecordsForm
    End Function

    ''' <summary>Sheet1 as famdb09.db holds it now, read by a fresh adapter.</summary>
    Function Saved() As DataTable
        Dim data As New h.Famdb09DataSet()
        Call New h.Famdb09DataSetTableAdapters.Sheet1TableAdapter().Fill(data.Sheet1)
        Return data.Sheet1
    End Function

End Module
