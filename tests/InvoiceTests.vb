''' <summary>
''' Tests searching, deleting and printing invoices in Form2, opened from the main window, against
''' three seeded invoices and one invoice line, checking the grid, the data file and the report
''' page.
''' </summary>
Public Class InvoiceTests
    Inherits Shop

    ''' <summary>
    ''' The number 1 is seeded twice so the tests can check that a search or delete by number
    ''' reaches both rows, while the single litkala row must still appear once.
    ''' </summary>
    Public Sub New()
        Execute("INSERT INTO factor VALUES (?, ?, ?, ?, ?, ?)", 1, "1405/01/10", "علی", "0912", "تهران", 5000)
        Execute("INSERT INTO factor VALUES (?, ?, ?, ?, ?, ?)", 11, "1405/02/01", "رضا", "0935", "قم", 700)
        Execute("INSERT INTO factor VALUES (?, ?, ?, ?, ?, ?)", 1, "1405/01/10", "علی", "0912", "تهران", 5000)
        Execute("INSERT INTO litkala VALUES (?, ?, ?, ?)", 1, "یخچال", 1, 5000)
    End Sub

    <Fact>
    Public Sub Form2_lists_finds_by_exact_number_and_lists_all_again()
        Dim form = Open(Of Form2)(Main.ButtonX3)
        Assert.Equal(6, form.DataGridView1.Columns.Count)
        Assert.Equal({"1", "11", "1"}, Cells(form.DataGridView1, 0))
        Assert.Equal("رضا", Cells(form.DataGridView1, 2)(1))

        ' Setting the text alone narrows the grid, and only exact numbers match, so 11 drops out.
        form.TextBox1.Text = "1"
        Assert.Equal({"1", "1"}, Cells(form.DataGridView1, 0))

        form.ButtonX3.PerformClick()
        Assert.Equal({"1", "11", "1"}, Cells(form.DataGridView1, 0))
    End Sub

    <Fact>
    Public Sub Deleting_an_invoice_after_Yes_removes_every_row_with_its_number()
        Dim form = Open(Of Form2)(Main.ButtonX3)
        form.TextBox1.Text = "5"
        ' With no invoice 5 the grid is empty, and the delete button shows no dialog at all.
        Assert.Equal(0, Answering(form.ButtonX2, DialogResult.Yes, DialogResult.OK))

        form.ButtonX3.PerformClick()
        form.DataGridView1.CurrentCell = form.DataGridView1(4, 2)

        ' Two dialogs come: the question answered Yes, then a notice; both rows numbered 1 are
        ' removed.
        Assert.Equal(2, Answering(form.ButtonX2, DialogResult.Yes, DialogResult.OK))
        Assert.Equal({"11"}, Column("SELECT numf FROM factor"))
        Assert.Equal({"11"}, Cells(form.DataGridView1, 0))
    End Sub

    <Fact>
    Public Sub Printing_shows_the_invoice_values_and_its_lines_in_Form3()
        Dim form = Open(Of Form2)(Main.ButtonX3)
        form.TextBox1.Text = "5"
        form.ButtonX1.PerformClick()
        Assert.Empty(Application.OpenForms.OfType(Of Form3)())

        form.ButtonX3.PerformClick()
        form.DataGridView1.CurrentCell = form.DataGridView1(1, 2)
        form.ButtonX1.PerformClick()

        Dim report = Application.OpenForms.OfType(Of Form3)().Single()
        Dim page = report.ReportViewer1.Controls(0).Text
        For Each shown In {"numf: 1", "tarikh: 1405/01/10", "onvan: علی", "tel: 0912", "adress: تهران", "qymatkol: 5000", "DataSet1_litkala"}
            Assert.Contains(shown, page)
        Next
        ' The invoice's one line appears exactly once even though two invoices carry number 1.
        Assert.Single(page.Split({vbCrLf, vbLf}, StringSplitOptions.None), "1 | یخچال | 1 | 5000")
    End Sub
End Class
