Imports System.Data.OleDb

Module Module1

    ''' <summary>
    ''' The one connection that every form uses; factor.db is made from schema.sql next to factor.exe.
    ''' </summary>
    Public connect As New OleDbConnection("Data Source=|DataDirectory|factor.db")

End Module
