Public Class MainForm

    <STAThread()> _
    Shared Sub Main()
        Application.Run(My.Forms.MainForm)
    End Sub

    ''' <summary>
    ''' Opens the records form with its tabs, which RecordsForm_Load hides, and hides this form
    ''' until RecordsForm closes.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        My.Forms.RecordsForm.Show()
        My.Forms.RecordsForm.TabControl1.Visible = True
        Me.Hide()
    End Sub
End Class
