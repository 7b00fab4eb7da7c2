Imports System.Data.OleDb

''' <summary>
''' The data of Report1: the table litkala, the lines of the invoices.
''' </summary>
Public Class DataSet1
    Inherits DataSet

    Public ReadOnly Property litkala As New DataTable("litkala")

    Public Sub New()
        Tables.Add(litkala)
    End Sub
End Class

Namespace DataSet1TableAdapters

    Public Class litkalaTableAdapter

        Public Property Connection As OleDbConnection
        Public Property ClearBeforeFill As Boolean

        ''' <summary>
        ''' Reads the rows of litkala on Connection into the table and returns their count.
        ''' </summary>
        Public Function Fill(ByVal dataTable As DataTable) As Integer
            If ClearBeforeFill Then
                dataTable.Clear()
            End If
            Return New OleDbDataAdapter("SELECT * FROM litkala", Connection).Fill(dataTable)
        End Function
    End Class

End Namespace
