Imports System.Data.Common

Namespace Global.Fennoren.Shopaid.Data4Sql

    ''' <summary>The client's setup row.</summary>
    Public Class Setup

        ''' <summary>The client's name, read through the given open connection.</summary>
        Public Shared Function GetClientName(ByVal Con As DbConnection) As String
            Using Cmd As DbCommand = Con.CreateCommand()
                Cmd.CommandText = "SELECT client_name FROM setup"
                Return Convert.ToString(Cmd.ExecuteScalar())
            End Using
        End Function

    End Class

End Namespace
