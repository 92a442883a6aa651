Public Class mf

    <STAThread()> _
    Shared Sub Main()
        Application.Run(My.Forms.mf)
    End Sub

    ''' <summary>
    ''' Opens the records form with its tabs, which ac_Load hides, and hides this form until ac
    ''' closes.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        My.Forms.ac.Show()
        My.Forms.ac.TabControl1.Visible = True
        Me.Hide()
    End Sub
End Class
