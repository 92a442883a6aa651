' Stand-in for the Teroid DataGridView print and export controls (not served by any registry
' here). The print control holds nothing; the export control writes a grid as CSV.
Namespace Teroid.DataGridViewPrintControl
    Public Class DataGridViewPrintControl
        Inherits UserControl
    End Class
End Namespace

Namespace Teroid.DataGridViewExportControl
    Public Class DataGridViewExportControl
        Inherits UserControl

        ''' <summary>The grid that Export writes.</summary>
        Public Property DataGridView As DataGridView

        ''' <summary>Where Export writes; when empty, Export asks the user for a file name.</summary>
        Public Property FileName As String

        ''' <summary>Writes the grid's header and rows to a CSV file, which Excel opens.</summary>
        Public Sub Export()
            Dim name As String = FileName
            If String.IsNullOrEmpty(name) Then
                Using dialog As New SaveFileDialog With {.Filter = "CSV (*.csv)|*.csv", .DefaultExt = "csv"}
                    If dialog.ShowDialog() <> DialogResult.OK Then Return
                    name = dialog.FileName
                End Using
            End If
            Using writer As New IO.StreamWriter(name)
                writer.WriteLine(String.Join(",", DataGridView.Columns.Cast(Of DataGridViewColumn).Select(Function(c) Quote(c.HeaderText))))
                For Each row As DataGridViewRow In DataGridView.Rows
                    If Not row.IsNewRow Then writer.WriteLine(String.Join(",", row.Cells.Cast(Of DataGridViewCell).Select(Function(c) Quote(Convert.ToString(c.FormattedValue)))))
                Next
            End Using
        End Sub

        Private Shared Function Quote(ByVal text As String) As String
            Return """" & text.Replace("""", """""") & """"
        End Function
    End Class
End Namespace
