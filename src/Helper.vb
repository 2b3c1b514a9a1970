Namespace Global.Fennoren.Web.Help

    Public Class Helper

        ''' <summary>
        ''' The option that holds a store's number of decimal digits, and the digits where the store
        ''' sets none.
        ''' </summary>
        Private Const DecimalDigitsOption As Integer = 5
        Private Const DefaultDecimalDigits As Integer = 2

        ''' <summary>
        ''' A new, closed connection to the shop database named by the SHOPAID_CONNECTION setting.
        ''' </summary>
        Public Shared Function GetConnection() As DbConnection
            Return New NpgsqlConnection(Environment.GetEnvironmentVariable("SHOPAID_CONNECTION"))
        End Function

        ''' <summary>
        ''' The store's value of an option, or Nothing where the store has none.
        ''' </summary>
        Public Shared Function GetOptionValue(ByVal moduleId As Integer, ByVal optionId As Integer, ByVal storeCode As Integer, ByVal con As DbConnection, ByVal transaction As DbTransaction) As Object
            Using cmd As New NpgsqlCommand("SELECT option_value FROM store_option WHERE module_id = @module AND option_id = @option AND store_code = @store", CType(con, NpgsqlConnection), CType(transaction, NpgsqlTransaction))
                cmd.Parameters.AddWithValue("module", moduleId)
                cmd.Parameters.AddWithValue("option", optionId)
                cmd.Parameters.AddWithValue("store", storeCode)
                Return cmd.ExecuteScalar
            End Using
        End Function

        ''' <summary>
        ''' The Date that a dd/MM/yyyy text names.
        ''' </summary>
        Public Shared Function DateFormat(ByVal text As String) As Date
            Return Date.ParseExact(text, "dd/MM/yyyy", CultureInfo.InvariantCulture)
        End Function

        ''' <summary>
        ''' The report format string for the store's decimal digits, e.g. "{0:n2}". The flags and the
        ''' last value belong to the host's other reports; this library passes them off, and they
        ''' change nothing here.
        ''' </summary>
        Public Shared Function GetPrecision4XtraReports(ByVal con As DbConnection, ByVal hostFlag1 As Boolean, ByVal storeCode As Integer, ByVal hostFlag2 As Boolean, ByVal transaction As DbTransaction, ByVal hostFlag3 As Boolean, ByVal hostValue As Object) As String
            Dim digits As Object = GetOptionValue(1, DecimalDigitsOption, storeCode, con, transaction)
            If digits Is Nothing Then digits = DefaultDecimalDigits
            Return "{0:n" & CInt(digits) & "}"
        End Function

    End Class

End Namespace
