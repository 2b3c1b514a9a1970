Namespace Global.Fennoren.Shopaid.Data4Sql

    Public Class Setup

        ''' <summary>
        ''' The client's name, from the one row of the client table.
        ''' </summary>
        Public Shared Function GetClientName(ByVal con As DbConnection) As String
            Using cmd As DbCommand = con.CreateCommand
                cmd.CommandText = "SELECT client_name FROM client"
                Return Convert.ToString(cmd.ExecuteScalar)
            End Using
        End Function

    End Class

End Namespace
