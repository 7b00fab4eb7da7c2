Imports Mono.Data.Sqlite

' The forms share one connection and their default instances: no two tests may run at once.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Starts the program's main window on a data file made from the shipped schema, answers its
''' dialogs, and reads the data file back. Disposing closes every form.
''' </summary>
Public MustInherit Class Shop
    Implements IDisposable

    Private ReadOnly DataFile As String
    Protected ReadOnly Main As New Form1

    Protected Sub New()
        Dim folder = Path.Combine(Path.GetTempPath(), Guid.NewGuid().ToString("N"))
        Directory.CreateDirectory(folder)
        DataFile = Path.Combine(folder, "factor.db")
        AppDomain.CurrentDomain.SetData("DataDirectory", folder)
        Execute(File.ReadAllText("schema.sql"))
        Main.Show()
    End Sub

    Protected Sub Execute(ByVal sql As String, ByVal ParamArray values As Object())
        Using connection As New SqliteConnection("Data Source=" & DataFile)
            connection.Open()
            Using command As New SqliteCommand(sql, connection)
                For Each value In values
                    command.Parameters.Add(New SqliteParameter With {.Value = value})
                Next
                command.ExecuteNonQuery()
            End Using
        End Using
    End Sub

    ''' <summary>The first column of every row that the query returns, as text.</summary>
    Protected Function Column(ByVal sql As String) As List(Of String)
        Dim values As New List(Of String)
        Using connection As New SqliteConnection("Data Source=" & DataFile)
            connection.Open()
            Using reader = New SqliteCommand(sql, connection).ExecuteReader()
                While reader.Read()
                    values.Add(Convert.ToString(reader(0)))
                End While
            End Using
        End Using
        Return values
    End Function

    ''' <summary>Clicks a button of Form1 and returns the form of type T that it shows.</summary>
    Protected Function Open(Of T As Form)(ByVal button As Button) As T
        button.PerformClick()
        Dim shown = Application.OpenForms.OfType(Of T)().Single()
        Assert.True(shown.Visible)
        Return shown
    End Function

    ''' <summary>Clicks the button and gives each dialog it opens the next answer; returns how many it answered.</summary>
    Protected Function Answering(ByVal button As Button, ByVal ParamArray answers As DialogResult()) As Integer
        Dim answered = 0
        Dim last As Form = Nothing
        Using timer As New Timer With {.Interval = 50}
            AddHandler timer.Tick,
                Sub()
                    Dim dialog = Application.OpenForms.Cast(Of Form)().FirstOrDefault(Function(f) f.GetType().Name = "MessageBoxForm")
                    If dialog IsNot Nothing AndAlso dialog IsNot last AndAlso answered < answers.Length Then
                        last = dialog
                        dialog.DialogResult = answers(answered)
                        answered += 1
                    End If
                End Sub
            timer.Start()
            button.PerformClick()
        End Using
        Return answered
    End Function

    Protected Shared Function Cells(ByVal grid As DataGridView, ByVal column As Integer) As List(Of String)
        Return (From row In grid.Rows.Cast(Of DataGridViewRow)() Where Not row.IsNewRow
                Select Convert.ToString(row.Cells(column).Value)).ToList()
    End Function

    Public Sub Dispose() Implements IDisposable.Dispose
        For Each shown In Application.OpenForms.Cast(Of Form)().ToList()
            shown.Dispose()
        Next
        Main.Dispose()
        connect.Close()
    End Sub
End Class
