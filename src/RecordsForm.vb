' Lets the user browse, search, edit, delete and export the Sheet1 records of the famdb09 dataset
' in DataGridViewX1. Each time the grid enters a row, its fourteen cells are copied by position
' into a set of detail text boxes. Searches scan every grid row by comparing cell text. A name
' search sets TextBox4 to a record number, which the number/phone search and the delete button
' then read. Edits reach the database only through the save and delete handlers.
Imports DevComponents.Editors
Imports DevComponents.Editors.DateTimeAdv
Imports DevComponents.DotNetBar.Controls 
Imports DevComponents.Editors.Common
Public Class RecordsForm
    Private extraValue As Object

    ''' <summary>
    ''' Hides this form and brings back MainForm. The close is not cancelled here, so MainForm is
    ''' shown while this form goes away.
    ''' </summary>
    Private Sub RecordsForm_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        Me.Hide()
        My.Forms.MainForm.Show()

    End Sub
    Private Sub RecordsForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' The grid is filled here so that the name search called next has rows to scan.
        Me.Sheet1TableAdapter.Fill(Me.Famdb09DataSet.Sheet1)

        ' The name search runs once at load with whatever TextBox3 holds at that time, so it may
        ' already select cells and set TextBox4.
        Call ToolStripButton4_Click(sender, e)
        TabControl1.Visible = False
        Me.ToolStripProgressBar1.Visible = False
    End Sub
    Private Sub ToolStripButton2_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ToolStripButton2.Click
        Call DataGridViewExportControl1_ButtonClick(sender, e)
    End Sub

    ''' <summary>
    ''' The export control gets DataGridViewX1 each time it is clicked, just before Export runs, so
    ''' it always works on the grid as it stands then.
    ''' </summary>
    Private Sub DataGridViewExportControl1_ButtonClick(ByVal sender As Object, ByVal e As System.EventArgs)
        DataGridViewExportControl.DataGridView = DataGridViewX1
        DataGridViewExportControl.Export()
    End Sub


    ''' <summary>
    ''' Save Data: ends the grid's and the navigator's edits and writes the table to famdb09.
    ''' </summary>
    Private Sub Sheet1BindingNavigatorSaveItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Sheet1BindingNavigatorSaveItem.Click
        Me.DataGridViewX1.EndEdit()
        Me.Sheet1BindingSource.EndEdit()
        ' Mono's navigator stays on its old row after Add new, so a row still being added is ended here.
        Dim added As DataRowView = Me.Sheet1BindingSource.List.Cast(Of DataRowView)().LastOrDefault()
        If added IsNot Nothing AndAlso added.IsNew Then added.EndEdit()
        ' UpdateAll sends the pending inserts, updates and deletes of every table in the dataset.
        ' Both EndEdit calls must run first, or an edit still in progress in the grid is not
        ' saved.
        Me.TableAdapterManager.UpdateAll(Me.Famdb09DataSet)
    End Sub

    ''' <summary>
    ''' Delete: removes the record whose record number is in TextBox4 from the grid and famdb09.
    ''' </summary>
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Dim recordNumber As Integer
        ' If the text is not a whole number, nothing happens; for example, "12a" fails TryParse
        ' and no row is touched.
        If Integer.TryParse(TextBox4.Text, recordNumber) Then
            ' Rows.Find looks up the table's primary key, so this needs Sheet1 to have a key. If
            ' no row has that number, Find returns Nothing and nothing is deleted.
            Dim row As DataRow = Me.Famdb09DataSet.Sheet1.Rows.Find(recordNumber)
            If row IsNot Nothing Then
                row.Delete()
                ' Only this one row is sent to the database, so other unsaved edits stay pending
                ' until Save.
                Me.Sheet1TableAdapter.Update(row)
            End If
        End If
    End Sub

    Private Sub DataGridViewX1_DataError(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewDataErrorEventArgs)

    End Sub


    Private Sub DataGridViewX1_RowEnter(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridViewX1.RowEnter

        Dim rownumber As Integer
        rownumber = e.RowIndex

        ' Cells are read by column position, 0 to 13. If grid columns are reordered or inserted,
        ' the values land in the wrong text boxes.
        Me.Record_NumberTextBox.Text = DataGridViewX1.Rows(rownumber).Cells(0).FormattedValue
        Me.First_NameTextBox.Text = DataGridViewX1.Rows(rownumber).Cells(1).FormattedValue
        Me.Last_NameTextBox.Text = DataGridViewX1.Rows(rownumber).Cells(2).FormattedValue
        Me.TitleTextBox.Text = DataGridViewX1.Rows(rownumber).Cells(3).FormattedValue
        Me.Date_of_BirthTextBox.Text = DataGridViewX1.Rows(rownumber).Cells(4).FormattedValue
        Me.Home_PhoneTextBox.Text = DataGridViewX1.Rows(rownumber).Cells(5).FormattedValue
        Me.Cell_PhoneTextBox.Text = DataGridViewX1.Rows(rownumber).Cells(6).FormattedValue
        Me.Fax_PhoneTextBox.Text = DataGridViewX1.Rows(rownumber).Cells(7).FormattedValue
        Me.AddressTextBox.Text = DataGridViewX1.Rows(rownumber).Cells(8).FormattedValue
        Me.StreetTextBox.Text = DataGridViewX1.Rows(rownumber).Cells(9).FormattedValue
        Me.CityTextBox.Text = DataGridViewX1.Rows(rownumber).Cells(10).FormattedValue
        Me.StateTextBox.Text = DataGridViewX1.Rows(rownumber).Cells(11).FormattedValue
        Me.Postal_CodeTextBox.Text = DataGridViewX1.Rows(rownumber).Cells(12).FormattedValue
        Me.E_Mail_AddressTextBox.Text = DataGridViewX1.Rows(rownumber).Cells(13).FormattedValue

    End Sub

   
    ''' <summary>
    ''' Search handler for Button1. It finds rows whose record number (column 0) or home phone
    ''' (column 5) matches TextBox4.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click

        Dim myIndex As Int32 = 0
        Dim i As Int32 = 0
        Dim j As Int32 = 0
        For i = 0 To DataGridViewX1.Rows.Count - 1
            ' A match on either column counts, and every matching row is handled. If rows 3 and 7
            ' both match "42", both rows get all their cells selected, and the text boxes are left
            ' showing row 7.
            If Me.TextBox4.Text = DataGridViewX1.Rows(i).Cells(0).FormattedValue OrElse Me.TextBox4.Text = DataGridViewX1.Rows(i).Cells(5).FormattedValue Then
                myIndex = i
                For j = 0 To 13

                    Me.DataGridViewX1.Rows(myIndex).Cells(j).Selected = True
                Next
                ' These fill a second set of boxes, separate from the ones RowEnter fills. Column
                ' 3 goes to CompanyBox here, where RowEnter puts it in TitleTextBox.
                Me.Record_NumberTextBox1.Text = DataGridViewX1.Rows(myIndex).Cells(0).FormattedValue
                Me.First_NameTextBox1.Text = DataGridViewX1.Rows(myIndex).Cells(1).FormattedValue
                Me.Last_NameTextBox1.Text = DataGridViewX1.Rows(myIndex).Cells(2).FormattedValue
                Me.CompanyBox.Text = DataGridViewX1.Rows(myIndex).Cells(3).FormattedValue
                Me.Date_of_BirthTextBox1.Text = DataGridViewX1.Rows(myIndex).Cells(4).FormattedValue
                Me.Home_PhoneTextBox1.Text = DataGridViewX1.Rows(myIndex).Cells(5).FormattedValue

                Me.E_Mail_AddressTextBox1.Text = DataGridViewX1.Rows(myIndex).Cells(13).FormattedValue

            End If

        Next

       

    End Sub

    ''' <summary>
    ''' Name search: matches TextBox3 against the first-name column (1) and then the last-name
    ''' column (2). It selects the matching name cell in each row that matches and puts that row's
    ''' record number in TextBox4.
    ''' </summary>
    Private Sub ToolStripButton4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton4.Click

        Dim myIndex As Int32 = 0
        Dim i As Int32 = 0
        Dim j As Int32 = 0
        Dim t As Int32 = 0

        For i = 0 To DataGridViewX1.Rows.Count - 1
            If Me.TextBox3.Text = DataGridViewX1.Rows(i).Cells(1).FormattedValue Then
                myIndex = i
                For j = 0 To 13
                    t = j

                    Me.DataGridViewX1.Rows(myIndex).Cells(1).Selected = True
                Next
                ' When several rows match, each match overwrites TextBox4, so the last matching
                ' row wins.
                TextBox4.Text = DataGridViewX1.Rows(myIndex).Cells(0).FormattedValue
               

            End If

        Next

        ' The second pass compares every row against column 2.
        For p = 0 To DataGridViewX1.Rows.Count - 1
            If Me.TextBox3.Text = DataGridViewX1.Rows(p).Cells(2).FormattedValue Then
                myIndex = p
                For j = t To 13

                    Me.DataGridViewX1.Rows(myIndex).Cells(2).Selected = True
                Next
                ' This pass runs after the first-name pass, so a last-name match overrides a
                ' first-name match. For "Smith", if row 2 has Smith as a first name and row 5 has
                ' it as a last name, TextBox4 ends up with row 5's record number.
                TextBox4.Text = DataGridViewX1.Rows(myIndex).Cells(0).FormattedValue

            End If

        Next
    End Sub

    Private Sub ToolStripButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton1.Click

        ' Blanks the same fourteen detail boxes that RowEnter fills. The grid and dataset rows are
        ' not changed in this handler.
        Me.Record_NumberTextBox.Text = ""
        Me.First_NameTextBox.Text = ""
        Me.Last_NameTextBox.Text = ""
        Me.TitleTextBox.Text = ""
        Me.Date_of_BirthTextBox.Text = ""
        Me.Home_PhoneTextBox.Text = ""
        Me.Cell_PhoneTextBox.Text = ""
        Me.Fax_PhoneTextBox.Text = ""
        Me.AddressTextBox.Text = ""
        Me.StreetTextBox.Text = ""
        Me.CityTextBox.Text = ""
        Me.StateTextBox.Text = ""
        Me.Postal_CodeTextBox.Text = ""
        Me.E_Mail_AddressTextBox.Text = ""
    End Sub

    Private Sub ReflectionLabel5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub ToolStripButton5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton5.Click
        ' Application.Exit ends the whole application, whereas the Back To MainForm item closes
        ' only this form.
        Application.Exit()
    End Sub

    ''' <summary>
    ''' Options > Back To MainForm: closing this form brings MainForm back (RecordsForm_FormClosing).
    ''' </summary>
    Private Sub ToolStripMenuItem9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem9.Click
        Me.Close()
    End Sub

   

    Private Sub ExportToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
       
    End Sub

   
  

    Private Sub ExportToolStripMenuItem_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs)
       
    End Sub

    Private Sub ExportDatabaseToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        
    End Sub

    Private Sub MonthChangedEventHandler(ByVal sender As Object, ByVal e As System.Windows.Forms.DateRangeEventArgs)

    End Sub
End Class
