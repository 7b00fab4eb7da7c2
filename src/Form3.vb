''' <summary>
''' On load, refills the litkala table and refreshes the report viewer.
''' </summary>
Public Class Form3

    Private Sub Form3_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.litkalaTableAdapter.Fill(Me.DataSet1.litkala)

        ReportViewer1.RefreshReport()


    End Sub
End Class
