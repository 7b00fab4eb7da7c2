' A Windows form that lists, adds and deletes rows of the kala table through OLE DB, all sharing
' the one connection object connect. Adding reads six text boxes into a parameterized INSERT, then
' clears the boxes and reloads the grid. Deleting asks for confirmation, takes the id of the first
' selected grid row, runs a DELETE and reloads the grid. The grid is filled on form load and after
' each successful change.
Imports System.Data.OleDb

Public Class kala

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Try
            Dim command As OleDbCommand

            Dim query As String = "INSERT INTO " & _
                "kala(ID,name,noe,tedad,gimat,tozih)" & _
                "VALUES(@id, @name, @noe, @tedad, @gimat, @tozih)"
            command = New OleDbCommand(query, connect)

            ' OLE DB binds parameters by position, not by name, so these Add calls must stay in
            ' the same order as the placeholders in the VALUES list.
            command.Parameters.Add(New OleDbParameter("@id", TextBox1.Text))
            command.Parameters.Add(New OleDbParameter("@name", TextBox2.Text))
            command.Parameters.Add(New OleDbParameter("@noe", TextBox3.Text))
            command.Parameters.Add(New OleDbParameter("@tedad", TextBox4.Text))
            command.Parameters.Add(New OleDbParameter("@gimat", TextBox5.Text))
            command.Parameters.Add(New OleDbParameter("@tozih", TextBox6.Text))

            connect.Open()
            command.ExecuteNonQuery()
            connect.Close()
            ' Runs only after a successful insert, so a failed insert leaves the typed values in
            ' place for correction.
            Call clen()
            ErrorProvider1.SetError(TextBox1, "")
            Call LoadDatagridview()
            MsgBox("اطلاعات کالا با موفقیت ثبت شد ")
        Catch ex As Exception
            ' Closing here means the next handler's Open does not throw because the connection was
            ' left open when ExecuteNonQuery failed.
            connect.Close()
            ErrorProvider1.SetError(TextBox1, "اطلاعات ورودی صحیح نیست مجدد سعی کنید")
        End Try
       
    End Sub

    Private Sub clen()
        TextBox1.Text = ""
        TextBox2.Text = ""
        TextBox3.Text = ""
        TextBox4.Text = ""
        TextBox5.Text = ""
        TextBox6.Text = ""
    End Sub
    ''' <summary>
    ''' Fill opens and closes a closed connection by itself, so this can run without an explicit
    ''' Open.
    ''' </summary>
    Private Sub LoadDatagridview()
        Dim ds As New DataSet
        Dim dataAdapter As New OleDbDataAdapter
        Dim cmd As OleDbCommand
        cmd = connect.CreateCommand
        cmd.CommandText = "Select * from [kala]"
        dataAdapter.SelectCommand = cmd
        dataAdapter.Fill(ds, "kala")
        DataGridView1.DataSource = ds
        ' This second assignment replaces the DataSet binding, so the grid shows the first table
        ' directly.
        DataGridView1.DataSource = ds.Tables(0)
        ' Headers are set by index 0 to 5, so the table needs at least six columns in insert
        ' order.
        DataGridView1.Columns(0).HeaderText = "کد کالا"
        DataGridView1.Columns(1).HeaderText = "نام کالا "
        DataGridView1.Columns(2).HeaderText = "نوع کالا"
        DataGridView1.Columns(3).HeaderText = "تعداد کالا"
        DataGridView1.Columns(4).HeaderText = "قیمت کالا"
        DataGridView1.Columns(5).HeaderText = "توضیح کالا"
    End Sub

    Private Sub GroupBox2_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GroupBox2.Enter

    End Sub

    Private Sub kala_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Call LoadDatagridview()
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Dim confirm As String = MsgBox("ایا مطمئن هستید", MsgBoxStyle.YesNo)

        If confirm = vbYes Then
            ' With no rows or no selected row, nothing happens and no message is shown.
            If (DataGridView1.Rows.Count > 0) Then
                If (DataGridView1.SelectedRows.Count > 0) Then
                    Dim x As Integer
                    x = DataGridView1.SelectedRows(0).Cells("id").Value
                    ' Checked first because Open throws on a connection that is already open.
                    If (Not connect.State = ConnectionState.Open) Then
                        connect.Open()
                    End If
                    Dim pakcomand As New OleDbCommand
                    pakcomand.Connection = connect

                    pakcomand.CommandText = "DELETE FROM kala WHERE id=" & x

                    pakcomand.ExecuteNonQuery()
                    connect.Close()
                    Call LoadDatagridview()
                    MsgBox("اطلاعات  با موفقيت حذف شد")

                End If
            End If

        ElseIf confirm = vbNo Then
            MsgBox("اطلاعات مورد نظر حذف نشد")
        End If
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        ' Hide keeps the form instance alive instead of closing and disposing it.
        Me.Hide()
    End Sub
End Class
