' Loading the form fills the grid with every row of the kala table through the connection object
' `connect`, then relabels the first six columns by position.
Imports System.Data
Imports System.Data.OleDb

Public Class frmListProduct

    Private Sub frmListProduct_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        LoadDatagridview()
    End Sub


    Private Sub LoadDatagridview()
        Dim ds As New DataSet
        Dim dataAdapter As New OleDbDataAdapter()
        Dim cmd As OleDbCommand
        cmd = connect.CreateCommand()
        cmd.CommandText = "Select * from [kala]"
        dataAdapter.SelectCommand = cmd
        dataAdapter.Fill(ds, "kala")

        DataGridView1.DataSource = ds
        ' This rebinding to the first table replaces the DataSet binding above, so the grid shows
        ' the kala rows directly.
        DataGridView1.DataSource = ds.Tables(0)

        ' Headers are set by index, so kala must return at least six columns in this order; fewer
        ' columns would throw.
        DataGridView1.Columns(0).HeaderText = "کد کالا"
        DataGridView1.Columns(1).HeaderText = "نام کالا "
        DataGridView1.Columns(2).HeaderText = "نوع کالا"
        DataGridView1.Columns(3).HeaderText = "تعداد کالا"
        DataGridView1.Columns(4).HeaderText = "قیمت کالا"
        DataGridView1.Columns(5).HeaderText = "توضیح کالا"
    End Sub

End Class
