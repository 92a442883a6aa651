''' <summary>One test a job, driving the forms as the program joins them.</summary>
Public Class Jobs

    <Fact>
    Public Sub StartOpensRecordsWithTabsAndHidesMain()
        UseDatabase(Person(1, "Ann", "Lee", "555-1"))
        Dim main As h.mf = Global.h.My.MyProject.Forms.mf
        main.Show()
        main.Button1.PerformClick()
        Dim records As h.ac = Global.h.My.MyProject.Forms.ac
        Try
            Assert.True(records.Visible)
            Assert.True(records.TabControl1.Visible)
            Assert.Equal({"Family Data", "Card", "Delete Data", "Input Data"}, records.TabControl1.Tabs.Select(Function(tab) tab.Text))
            Assert.False(main.Visible)
        Finally
            records.Dispose()
            main.Dispose()
        End Try
    End Sub

    <Fact>
    Public Sub LoadShowsEveryRowInFourteenColumns()
        Dim people As Object()() = {Person(1, "Ann", "Lee", "555-1"), Person(2, "Bob", "Ray", "555-2")}
        Using records As h.ac = OpenRecords(people)
            Assert.Equal(2, records.DataGridViewX1.Rows.Count)
            For r As Integer = 0 To 1
                Assert.Equal(people(r).Select(Function(field) CStr(field)), records.DataGridViewX1.Rows(r).Cells.Cast(Of DataGridViewCell).Select(Function(cell) CStr(cell.FormattedValue)))
            Next
        End Using
    End Sub

End Class
