Namespace Global.Fennoren.Web.Util4IPOPrint

    ''' <summary>
    ''' Reads an internal purchase order for printing. The keys of the parameter table are the
    ''' procedure's parameters and its values their values; IsPending chooses the pending order
    ''' over the posted one with the same keys.
    ''' </summary>
    Public Class IPOPrintHelper

        ''' <summary>
        ''' The order header as DataSet XML, or "No Record Found" when there is no such order. The
        ''' table is emptied once read, so that the caller can fill it again for the detail request.
        ''' </summary>
        Public Shared Function GetInternalPOCopyHeader4Print(ByVal con As DbConnection, ByVal paramTable As Hashtable, ByVal isPending As Boolean) As String
            Dim header As DataTable = Fill(con, "ssp_GetInternalPOCopyHeader4Print", paramTable, isPending, 0)
            paramTable.Clear()
            If header.Rows.Count = 0 Then Return "No Record Found"
            Return ToXml(header)
        End Function

        ''' <summary>
        ''' The order's lines from the given one on (0 for all) as DataSet XML.
        ''' </summary>
        Public Shared Function GetInternalPOCopyDetail4Print(ByVal con As DbConnection, ByVal paramTable As Hashtable, ByVal isPending As Boolean, ByVal firstRow As Integer) As String
            Return ToXml(Fill(con, "ssp_GetInternalPOCopyDetail4Print", paramTable, isPending, firstRow))
        End Function

        Private Shared Function Fill(ByVal con As DbConnection, ByVal procedureName As String, ByVal paramTable As Hashtable, ByVal isPending As Boolean, ByVal firstRow As Integer) As DataTable
            Using cmd As New NpgsqlCommand() With {.Connection = CType(con, NpgsqlConnection)}
                Dim arguments As New List(Of String)
                For Each key As String In paramTable.Keys
                    arguments.Add(key & " => @" & key)
                    cmd.Parameters.AddWithValue(key, paramTable(key))
                Next
                arguments.Add("isPending => @isPending")
                cmd.Parameters.AddWithValue("isPending", isPending)
                cmd.Parameters.AddWithValue("firstRow", firstRow)
                cmd.CommandText = "SELECT * FROM " & procedureName & "(" & String.Join(", ", arguments) & ") OFFSET @firstRow"
                Dim table As New DataTable("Table")
                Using reader As DbDataReader = cmd.ExecuteReader
                    table.Load(reader)
                End Using
                Return table
            End Using
        End Function

        ''' <summary>
        ''' The table as DataSet XML with its schema, so that the reader gets the columns' types and
        ''' every column even when there are no rows.
        ''' </summary>
        Private Shared Function ToXml(ByVal table As DataTable) As String
            Dim data As New DataSet
            data.Tables.Add(table)
            Using writer As New IO.StringWriter
                data.WriteXml(writer, XmlWriteMode.WriteSchema)
                Return writer.ToString
            End Using
        End Function

    End Class

End Namespace
