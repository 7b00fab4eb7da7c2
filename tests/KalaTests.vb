''' <summary>
''' Tests registering, checking and deleting goods in kala, hiding and reshowing that form, and the
''' listing in frmListProduct; every test reaches the forms through Form1's buttons and drives them
''' by their text boxes, grid selection and dialog answers.
''' </summary>
Public Class KalaTests
    Inherits Shop

    ''' <summary>
    ''' The second header ends in a space, and the comparisons are exact, so the grids must keep it;
    ''' both kala and frmListProduct are held to this list.
    ''' </summary>
    Private Shared ReadOnly Headers As String() = {"کد کالا", "نام کالا ", "نوع کالا", "تعداد کالا", "قیمت کالا", "توضیح کالا"}

    <Fact>
    Public Sub Form1_opens_kala_frmListProduct_and_Form2()
        Open(Of kala)(Main.ButtonX1)
        Open(Of frmListProduct)(Main.ButtonX2)
        Open(Of Form2)(Main.ButtonX3)
    End Sub

    ''' <summary>
    ''' Fills TextBox1 to TextBox6 from the first six values in order, clicks Button1 and answers at
    ''' most one dialog with OK; the count, 0 or 1, tells whether a message appeared.
    ''' </summary>
    Private Function Register(ByVal form As kala, ByVal ParamArray values As String()) As Integer
        Dim boxes = {form.TextBox1, form.TextBox2, form.TextBox3, form.TextBox4, form.TextBox5, form.TextBox6}
        For i = 0 To 5
            boxes(i).Text = values(i)
        Next
        Return Answering(form.Button1, DialogResult.OK)
    End Function

    <Fact>
    Public Sub Registering_goods_inserts_the_row_clears_the_boxes_and_reloads_the_grid()
        Dim form = Open(Of kala)(Main.ButtonX1)
        Assert.Equal(Headers, form.DataGridView1.Columns.Cast(Of DataGridViewColumn)().Select(Function(c) c.HeaderText))

        Assert.Equal(1, Register(form, "7", "یخچال", "برقی", "2", "5000", "سفید"))

        ' Joining all six columns checks that each box landed in its own field.
        Assert.Equal({"7|یخچال|برقی|2|5000|سفید"}, Column("SELECT ID || '|' || name || '|' || noe || '|' || tedad || '|' || gimat || '|' || tozih FROM kala"))
        Assert.All({form.TextBox1, form.TextBox2, form.TextBox6}, Sub(box) Assert.Equal("", box.Text))
        Assert.Equal({"7"}, Cells(form.DataGridView1, 0))
        Assert.Equal("", form.ErrorProvider1.GetError(form.TextBox1))
    End Sub

    <Fact>
    Public Sub Bad_codes_mark_TextBox1_and_keep_the_values_and_a_corrected_code_still_registers()
        Dim form = Open(Of kala)(Main.ButtonX1)
        Register(form, "7", "یخچال", "برقی", "2", "5000", "")

        ' An empty code, a non-numeric one and the already used 7 are each refused without a
        ' dialog, with an error on TextBox1 and the typed values left in place.
        For Each code In {"", "abc", "7"}
            Assert.Equal(0, Register(form, code, "اجاق", "گازی", "1", "900", ""))
            Assert.NotEqual("", form.ErrorProvider1.GetError(form.TextBox1))
            Assert.Equal(code, form.TextBox1.Text)
            Assert.Equal("اجاق", form.TextBox2.Text)
        Next
        Assert.Equal({"7"}, Column("SELECT ID FROM kala"))

        Assert.Equal(1, Register(form, "8", "اجاق", "گازی", "1", "900", ""))
        Assert.Equal({"7", "8"}, Column("SELECT ID FROM kala ORDER BY ID"))
    End Sub

    <Fact>
    Public Sub Deleting_removes_only_the_selected_goods_after_Yes_and_nothing_after_No()
        Execute("INSERT INTO kala VALUES (?, ?, ?, ?, ?, ?)", 1, "میز", "چوبی", 1, 100, "")
        Execute("INSERT INTO kala VALUES (?, ?, ?, ?, ?, ?)", 2, "صندلی", "چوبی", 4, 50, "")
        Dim form = Open(Of kala)(Main.ButtonX1)
        form.DataGridView1.Rows(1).Selected = True

        ' No still brings a second dialog after the question, but both rows stay.
        Assert.Equal(2, Answering(form.Button2, DialogResult.No, DialogResult.OK))
        Assert.Equal({"1", "2"}, Column("SELECT ID FROM kala ORDER BY ID"))

        ' Yes removes only the selected row, ID 2, and the grid is reloaded without it.
        Assert.Equal(2, Answering(form.Button2, DialogResult.Yes, DialogResult.OK))
        Assert.Equal({"1"}, Column("SELECT ID FROM kala"))
        Assert.Equal({"1"}, Cells(form.DataGridView1, 0))
    End Sub

    <Fact>
    Public Sub Button3_hides_kala_and_Form1_shows_the_same_instance_again()
        Dim form = Open(Of kala)(Main.ButtonX1)
        form.TextBox2.Text = "فرش"
        ' Button3 hides the form rather than closing it, so the next click shows the same object
        ' with its text.
        form.Button3.PerformClick()
        Assert.False(form.Visible)

        Assert.Same(form, Open(Of kala)(Main.ButtonX1))
        Assert.Equal("فرش", form.TextBox2.Text)
    End Sub

    <Fact>
    Public Sub frmListProduct_lists_all_goods_under_six_headers()
        Execute("INSERT INTO kala VALUES (?, ?, ?, ?, ?, ?)", 3, "فرش", "دستباف", 1, 700, "")
        Execute("INSERT INTO kala VALUES (?, ?, ?, ?, ?, ?)", 4, "پرده", "مخمل", 2, 80, "")
        Dim form = Open(Of frmListProduct)(Main.ButtonX2)

        Assert.Equal(Headers, form.DataGridView1.Columns.Cast(Of DataGridViewColumn)().Select(Function(c) c.HeaderText))
        Assert.Equal({"فرش", "پرده"}, Cells(form.DataGridView1, 1))
    End Sub
End Class
