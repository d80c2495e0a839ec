Imports System.Data.OleDb
Namespace Homepage
''' <summary>
''' The one connection every screen shares. The database file hr.db sits beside the program and is
''' made from Database/hr.sql by the start command.
''' </summary>
Public Module DatabaseModule
    Public Connection As New OleDbConnection("Provider=Microsoft.ACE.OLEDB.12.0;Data Source=" &
        IO.Path.Combine(Application.StartupPath, "hr.db"))

    Public Sub connectdatabase()
        If Connection.State <> ConnectionState.Open Then
            Connection.Open()
        End If
    End Sub
End Module
End Namespace
