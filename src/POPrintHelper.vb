Namespace Global.Fennoren.Web.Util4POPrint

    Public Class POPrintHelper

        ''' <summary>
        ''' Calls the named procedure with one value, on a connection of its own, and returns its
        ''' text: empty where the procedure answers nothing.
        ''' </summary>
        Public Shared Function GetResult4StoredProcedure(ByVal procedureName As String, ByVal value As String) As String
            Using con As NpgsqlConnection = CType(Web.Help.Helper.GetConnection, NpgsqlConnection)
                con.Open()
                Using cmd As New NpgsqlCommand("SELECT " & procedureName & "(@value)", con)
                    cmd.Parameters.AddWithValue("value", value)
                    Return Convert.ToString(cmd.ExecuteScalar)
                End Using
            End Using
        End Function

    End Class

End Namespace
