''' <summary>One test a job, driving the forms as the program joins them.</summary>
Public Class Jobs

    ''' <summary>
    ''' Returns the fourteen card boxes in the grid's column order, which is also the order of
    ''' Person's fields, so a card can be compared with a Person row item by item.
    ''' </summary>
    Private Shared Function CardBoxes(ByVal records As h.RecordsForm) As TextBox()
        Return {records.Record_NumberTextBox, records.First_NameTextBox, records.Last_NameTextBox, records.TitleTextBox, records.Date_of_BirthTextBox, records.Home_PhoneTextBox, records.Cell_PhoneTextBox, records.Fax_PhoneTextBox, records.AddressTextBox, records.StreetTextBox, records.CityTextBox, records.StateTextBox, records.Postal_CodeTextBox, records.E_Mail_AddressTextBox}
    End Function

    <Fact>
    Public Sub StartOpensRecordsWithTabsAndHidesMain()
        ' OpenRecords clicks MainForm's button, so by now MainForm is hidden and RecordsForm is
        ' shown with its tabs visible. Both forms are disposed in Finally, so the next test's
        ' My.Forms gets new instances.
        Dim records As h.RecordsForm = OpenRecords(Person(1, "Ann", "Lee", "555-1"))
        Dim main As h.MainForm = Global.h.My.MyProject.Forms.MainForm
        Try
            Assert.True(records.Visible)
            Assert.True(records.TabControl1.Visible)
            ' Each tab's Text is read from its strip button, in the order the tabs were added.
            ' Later tests rely on index 2 being "Delete Data".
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
        Using records As h.RecordsForm = OpenRecords(people)
            ' DataGridViewX turns off the new-row line, so the grid has exactly one row for each
            ' record.
            Assert.Equal(2, records.DataGridViewX1.Rows.Count)
            For r As Integer = 0 To 1
                ' Each of the 14 cells shows its Person field as text. For example, record 1 reads
                ' "1", "Ann", "Lee", "Title1", "191", "555-1", and so on.
                Assert.Equal(people(r).Select(Function(field) CStr(field)), records.DataGridViewX1.Rows(r).Cells.Cast(Of DataGridViewCell).Select(Function(cell) CStr(cell.FormattedValue)))
            Next
        End Using
    End Sub

    <Fact>
    Public Sub RowClickFillsTheCard()
        Using records As h.RecordsForm = OpenRecords(Person(1, "Ann", "Lee", "555-1"), Person(2, "Bob", "Ray", "555-2"))
            ' Setting CurrentCell raises RowEnter, which copies row 1's cells into the card boxes.
            records.DataGridViewX1.CurrentCell = records.DataGridViewX1.Rows(1).Cells(0)
            Assert.Equal(Person(2, "Bob", "Ray", "555-2").Select(Function(field) CStr(field)), CardBoxes(records).Select(Function(box) box.Text))
        End Using
    End Sub

    <Fact>
    Public Sub SearchSelectsRecordNumberAndHomePhoneMatchesAndShowsTheLast()
        Using records As h.RecordsForm = OpenRecords(Person(1, "Ann", "Lee", "555-1"), Person(2, "Bob", "Ray", "555-2"), Person(3, "Cy", "Fox", "555-1"))
            ' In the stub TabControl, selecting index 2 shows that tab's panel and hides the other
            ' panels.
            records.TabControl1.SelectedTabIndex = 2
            records.TextBox4.Text = "555-1"
            ' "555-1" matches Home_Phone in rows 0 and 2 but no record number. Both rows have all
            ' 14 cells selected, and row 2, the last match, fills the boxes: "3", "Cy", "Fox",
            ' "193", "555-1", "mail3".
            records.Button1.PerformClick()
            Assert.True(records.DataGridViewX1.Rows(0).Cells(13).Selected)
            Assert.False(records.DataGridViewX1.Rows(1).Cells(13).Selected)
            Assert.True(records.DataGridViewX1.Rows(2).Cells(13).Selected)
            Assert.Equal({"3", "Cy", "Fox", "193", "555-1", "mail3"}, {records.Record_NumberTextBox1.Text, records.First_NameTextBox1.Text, records.Last_NameTextBox1.Text, records.Date_of_BirthTextBox1.Text, records.Home_PhoneTextBox1.Text, records.E_Mail_AddressTextBox1.Text})

            ' An empty or unknown phone matches nothing and leaves the boxes as they are.
            For Each phone As String In {"", "555-9"}
                records.TextBox4.Text = phone
                ' No cell equals "" or "555-9", so nothing is selected or copied, and the boxes
                ' still show record 3.
                records.Button1.PerformClick()
                Assert.Equal("3", records.Record_NumberTextBox1.Text)
            Next

            ' The record number that Find Name leaves in the box finds that record.
            records.TextBox3.Text = "Bob"
            ' "Bob" matches First_Name in row 1 and no Last_Name, so TextBox4 becomes "2". Button1
            ' then matches "2" in column 0.
            records.ToolStripButton4.PerformClick()
            records.Button1.PerformClick()
            Assert.True(records.DataGridViewX1.Rows(1).Cells(13).Selected)
            Assert.Equal({"2", "Bob", "555-2"}, {records.Record_NumberTextBox1.Text, records.First_NameTextBox1.Text, records.Home_PhoneTextBox1.Text})
        End Using
    End Sub

    <Fact>
    Public Sub FindNameTakesALastNameMatchInAnEarlierRow()
        Using records As h.RecordsForm = OpenRecords(Person(1, "Ann", "Smith", "555-1"), Person(2, "Smith", "Ray", "555-2"))
            records.TextBox3.Text = "Smith"
            ' The first pass finds "Smith" as a first name in row 1 and writes "2". The last-name
            ' pass then finds it in row 0 and overwrites that with "1", so the last-name match
            ' wins even though it sits in an earlier row.
            records.ToolStripButton4.PerformClick()
            Assert.Equal("1", records.TextBox4.Text)

            records.TextBox3.Text = "Ray"
            ' "Ray" matches only a last name, in row 1, so only the second pass writes, giving
            ' "2".
            records.ToolStripButton4.PerformClick()
            Assert.Equal("2", records.TextBox4.Text)
        End Using
    End Sub

    <Fact>
    Public Sub ClearAllEmptiesTheCardOnly()
        Using records As h.RecordsForm = OpenRecords(Person(1, "Ann", "Lee", "555-1"))
            ' Moving to row 0 fills the card through RowEnter, so the clear has text to remove.
            records.DataGridViewX1.CurrentCell = records.DataGridViewX1.Rows(0).Cells(1)
            records.ToolStripButton1.PerformClick()
            Assert.All(CardBoxes(records), Sub(box) Assert.Equal("", box.Text))
            ' GetChanges returns Nothing when no row was added, changed or deleted, which shows
            ' that clearing the card left the table untouched.
            Assert.Null(records.Famdb09DataSet.GetChanges())
            Assert.Equal("Ann", records.DataGridViewX1.Rows(0).Cells(1).FormattedValue)
        End Using
    End Sub

    <Fact>
    Public Sub ExportWritesTheGridAsCsv()
        Dim file As String = IO.Path.GetTempFileName()
        Using records As h.RecordsForm = OpenRecords(Person(1, "Ann", "Lee", "555-1"), Person(2, "Bob ""B""", "Ray", "555-2"))
            ' With FileName set, Export writes straight to this file and shows no save dialog.
            records.DataGridViewExportControl.FileName = file
            records.ToolStripButton2.PerformClick()
        End Using
        Dim lines As String() = IO.File.ReadAllLines(file)
        ' A header line plus one line per record; the grid has no new-row line to skip.
        Assert.Equal(3, lines.Length)
        Assert.StartsWith("""Record Number"",""First Name"",""Last Name"",""Company"",""Date of Birth"",""Home_Phone""", lines(0))
        Assert.Equal("""1"",""Ann"",""Lee"",""Title1"",""191"",""555-1"",""Cell1"",""Fax1"",""Address1"",""Street1"",""City1"",""State1"",""Code1"",""mail1""", lines(1))
        ' Every field is quoted and an inner quote is doubled, so Bob "B" is written as "Bob
        ' ""B""" (the VB literal doubles each quote again).
        Assert.StartsWith("""2"",""Bob """"B"""""",""Ray""", lines(2))
    End Sub

    <Fact>
    Public Sub SaveDataWritesGridEditsAndNavigatorAddsAndDeletes()
        Using records As h.RecordsForm = OpenRecords(Person(1, "Ann", "Lee", "555-1"), Person(2, "Bob", "Ray", "555-2"))
            records.DataGridViewX1.CurrentCell = records.DataGridViewX1.Rows(0).Cells(3)
            ' The Title edit is left open here. The save handler's EndEdit calls must commit it
            ' before UpdateAll writes the rows.
            records.DataGridViewX1.BeginEdit(True)
            records.DataGridViewX1.EditingControl.Text = "Boss"
            records.Sheet1BindingSource.Position = 1
            ' Position 1 is record 2, so this marks record 2 as deleted.
            records.BindingNavigatorDeleteItem.PerformClick()
            ' The added row gets the next auto-increment key, which the final check expects to be
            ' 3, one past the highest record loaded.
            records.BindingNavigatorAddNewItem.PerformClick()
            records.Sheet1BindingNavigatorSaveItem.PerformClick()
            ' Lets the ResetBindings call that DataGridViewX queued with BeginInvoke run, so the
            ' grid is redrawn from its source before its rows are counted.
            Application.DoEvents()
            Assert.Equal(2, records.DataGridViewX1.Rows.Count)
        End Using
        Dim table As DataTable = Saved()
        ' Saved reads the file again with a new adapter. The result shows that the insert of 3,
        ' the Title change to 1 and the delete of 2 all reached the database.
        Assert.Equal({1, 3}, table.Rows.Cast(Of DataRow).Select(Function(row) CInt(row("Record_Number"))))
        Assert.Equal("Boss", table.Rows.Find(1)("Title"))
    End Sub

    <Fact>
    Public Sub DeleteRemovesTheNumberedRecordOnly()
        Using records As h.RecordsForm = OpenRecords(Person(1, "Ann", "Lee", "555-1"), Person(2, "Bob", "Ray", "555-2"))
            records.TabControl1.SelectedTabIndex = 2
            ' "" and "x" fail Integer.TryParse, and 9 is not a key that Rows.Find locates, so none
            ' of these deletes anything.
            For Each number As String In {"", "9", "x"}
                records.TextBox4.Text = number
                records.Button2.PerformClick()
            Next
            Assert.Equal(2, Saved().Rows.Count)

            records.TextBox4.Text = "1"
            ' Button2 deletes record 1 and writes the change to the database at once, with no Save
            ' Data step.
            records.Button2.PerformClick()
            Assert.Equal(1, records.DataGridViewX1.Rows.Count)
            Assert.Equal({2}, Saved().Rows.Cast(Of DataRow).Select(Function(row) CInt(row("Record_Number"))))
        End Using
    End Sub

    <Fact>
    Public Sub NavigatorMovesThroughTheRecordsAndDeletesTheOneMovedTo()
        Using records As h.RecordsForm = OpenRecords(Person(1, "Ann", "Lee", "555-1"), Person(2, "Bob", "Ray", "555-2"), Person(3, "Cy", "Fox", "555-3"))
            ' Each pair is a navigator button and the position it should reach from the previous
            ' one: next 0→1, last →2, previous →1, first →0. The position box shows the same index
            ' counted from 1, and the grid's current row follows it.
            For Each move As Tuple(Of ToolStripButton, Integer) In {Tuple.Create(records.BindingNavigatorMoveNextItem, 1), Tuple.Create(records.BindingNavigatorMoveLastItem, 2), Tuple.Create(records.BindingNavigatorMovePreviousItem, 1), Tuple.Create(records.BindingNavigatorMoveFirstItem, 0)}
                move.Item1.PerformClick()
                Assert.Equal(move.Item2, records.Sheet1BindingSource.Position)
                Assert.Equal(CStr(move.Item2 + 1), records.BindingNavigatorPositionItem.Text)
                Assert.Equal(move.Item2, records.DataGridViewX1.CurrentRow.Index)
            Next
            records.BindingNavigatorMoveLastItem.PerformClick()
            records.BindingNavigatorDeleteItem.PerformClick()
            records.Sheet1BindingNavigatorSaveItem.PerformClick()
        End Using
        Assert.Equal({1, 2}, Saved().Rows.Cast(Of DataRow).Select(Function(row) CInt(row("Record_Number"))))
    End Sub

    <Fact>
    Public Sub BackToMainFormClosesRecordsAndShowsMain()
        Dim records As h.RecordsForm = OpenRecords(Person(1, "Ann", "Lee", "555-1"))
        Dim main As h.MainForm = Global.h.My.MyProject.Forms.MainForm
        Try
            ' Close raises FormClosing, which shows MainForm again. Because RecordsForm was opened
            ' with Show, closing it also disposes it.
            records.ToolStripMenuItem9.PerformClick()
            Assert.True(records.IsDisposed)
            Assert.True(main.Visible)
        Finally
            main.Dispose()
        End Try
    End Sub

    <Fact>
    Public Sub ExitApplicationClosesEveryForm()
        Dim records As h.RecordsForm = OpenRecords(Person(1, "Ann", "Lee", "555-1"))
        Dim main As h.MainForm = Global.h.My.MyProject.Forms.MainForm
        ' Application.Exit is expected to dispose both forms, including the hidden MainForm, so
        ' this test needs no Finally.
        records.ToolStripButton5.PerformClick()
        Assert.True(records.IsDisposed)
        Assert.True(main.IsDisposed)
    End Sub

End Class
