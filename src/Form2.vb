' Lists rows of the factor table in a grid, filters them by invoice number as the user types,
' prints the selected row through Form3's report viewer, and deletes it after confirmation. Each
' query opens and closes the shared connect connection itself, so no handler may call another
' while the connection is open. dbgrid is the common reload used on load, by ButtonX3 and after a
' delete. Print and delete read the selected row's cells by index, relying on the select list's
' column order.
Imports System.Data.OleDb

Public Class Form2

    Private Sub Form2_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        dbgrid()

    End Sub
    ''' <summary>
    ''' Builds a fresh DataSet on each call, so a previous filtered view is replaced rather than
    ''' merged.
    ''' </summary>
    Private Sub dbgrid()
        connect.Open()
        Dim sda As OleDbDataAdapter
        Dim dbDataSet As New DataSet
        Dim query As String
        query = "SELECT numf as [شماره فاکتور] ,tarikh as [نام جنس],onvan as [تعداد],tel as [فی],adress as [آدرس], qymatkol as [قیمت کل] from factor  "
        sda = New OleDbDataAdapter(query, connect)
        sda.Fill(dbDataSet, "tbl")
        DataGridView1.DataSource = dbDataSet.Tables("tbl")
        connect.Close()
    End Sub

    Private Sub TextBox1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox1.TextChanged

        connect.Open()
        Dim sda As OleDbDataAdapter
        Dim dbDataSet As New DataSet
        Dim query As String
        query = "SELECT numf as [شماره فاکتور] ,tarikh as [نام جنس],onvan as [تعداد],tel as [فی],adress as [آدرس], qymatkol as [قیمت کل] from factor where numf=? "
        sda = New OleDbDataAdapter(query, connect)
        ' OleDb binds ? placeholders by position, so the parameter name is only a label. The query
        ' runs again on every keystroke, including when the box is emptied.
        sda.SelectCommand.Parameters.AddWithValue("@numf", TextBox1.Text)
        sda.Fill(dbDataSet, "tbl")
        DataGridView1.DataSource = dbDataSet.Tables("tbl")
        connect.Close()

    End Sub

    Private Sub ButtonX3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonX3.Click
        ' Reloads every row to undo the TextBox1 filter, but leaves the filter text in the box.
        dbgrid()
    End Sub

    Private Sub ButtonX1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonX1.Click
        ' Clicking a cell selects its whole row; with no invoice row selected there is nothing to print.
        If DataGridView1.SelectedRows.Count = 0 OrElse DataGridView1.SelectedRows(0).IsNewRow Then Exit Sub

        Form3.litkalaTableAdapter.Connection = connect
        ' Loads the report's litkala data through the same connection before the parameters are
        ' set and the viewer is refreshed.
        Form3.litkalaTableAdapter.Fill(Form3.DataSet1.litkala)

        Dim parameters As New List(Of Microsoft.Reporting.WinForms.ReportParameter)
        ' Indexes 0 to 5 follow the query's column order.
        parameters.Add(New Microsoft.Reporting.WinForms.ReportParameter("numf", DataGridView1.SelectedRows(0).Cells(0).Value.ToString))
        parameters.Add(New Microsoft.Reporting.WinForms.ReportParameter("tarikh", DataGridView1.SelectedRows(0).Cells(1).Value.ToString))
        parameters.Add(New Microsoft.Reporting.WinForms.ReportParameter("onvan", DataGridView1.SelectedRows(0).Cells(2).Value.ToString))
        parameters.Add(New Microsoft.Reporting.WinForms.ReportParameter("tel", DataGridView1.SelectedRows(0).Cells(3).Value.ToString))
        parameters.Add(New Microsoft.Reporting.WinForms.ReportParameter("adress", DataGridView1.SelectedRows(0).Cells(4).Value.ToString))
        parameters.Add(New Microsoft.Reporting.WinForms.ReportParameter("qymatkol", DataGridView1.SelectedRows(0).Cells(5).Value.ToString))
        Form3.ReportViewer1.LocalReport.SetParameters(parameters)
        Form3.ReportViewer1.RefreshReport()
        Form3.Show()

    End Sub

    Private Sub ButtonX2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonX2.Click
        If DataGridView1.SelectedRows.Count = 0 OrElse DataGridView1.SelectedRows(0).IsNewRow Then Exit Sub

        If MessageBox.Show("آیا برای حذف اطمینان دارید؟", "هشدار", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = Windows.Forms.DialogResult.Yes Then
            Dim numf As String
            numf = DataGridView1.SelectedRows(0).Cells(0).Value

            Dim CmdDB As OleDbCommand
            Dim query As String
            query = "delete  from factor  where numf=? "
            connect.Open()
            CmdDB = New OleDbCommand(query, connect)
            CmdDB.Parameters.AddWithValue("@numf", numf)
            CmdDB.ExecuteNonQuery()
            MsgBox("این فاکتور با موفقیت حذف شد", MsgBoxStyle.OkOnly, "توجه")
            connect.Close()

            ' This runs only after Close, because dbgrid opens connect itself and opening an
            ' OleDbConnection that is already open throws.
            dbgrid()

        End If

    End Sub
End Class
