Imports System.Configuration
Imports System.Data.Common
Imports Npgsql

Namespace Web.Help
    ''' <summary>
    ''' The web application's connection and print settings, read from Web.config.
    ''' </summary>
    Public Class Helper
        ''' <summary>
        ''' A new, closed connection to the database that the connection string "Fennoren" names.
        ''' </summary>
        Public Shared Function GetConnection() As DbConnection
            Return New NpgsqlConnection(ConfigurationManager.ConnectionStrings("Fennoren").ConnectionString)
        End Function

        ''' <summary>
        ''' The number pattern of the setting "Precision", the decimals of a transaction's amounts.
        ''' </summary>
        Public Shared Function GetPrecision4Trans() As String
            Return GetPrecision4FormatFnc(ConfigurationManager.AppSettings("Precision"))
        End Function

        ''' <summary>
        ''' The format string of an amount bound in a report, as "{0:0.00}".
        ''' </summary>
        Public Shared Function GetPrecision4Reports() As String
            Return "{0:" & GetPrecision4Trans() & "}"
        End Function

        ''' <summary>
        ''' The number pattern for a precision: "0.00" for 2, "0" for 0.
        ''' </summary>
        Public Shared Function GetPrecision4FormatFnc(ByVal Precision As Integer) As String
            If Precision <= 0 Then Return "0"
            Return "0." & New String("0"c, Precision)
        End Function

        ''' <summary>
        ''' The folder under shopaid/billpages/bills/ that holds the client's Greetings/ and Terms/.
        ''' </summary>
        Public Shared Function GetParentFolderName() As String
            Return ConfigurationManager.AppSettings("ParentFolderName")
        End Function

        ''' <summary>
        ''' Runs ProcedureName on Con with each entry of Params as a named parameter and fills Result
        ''' with its rows. A failure is thrown to the caller; TaxBreakup, ErrorMessage and
        ''' Transaction are not used here.
        ''' </summary>
        Public Shared Sub GetTaxBreakUpResult(ByVal Con As DbConnection, ByVal Params As Hashtable, ByVal ProcedureName As String, ByVal IsStoredProcedure As Boolean, ByRef TaxBreakup As String(), ByVal Result As DataSet, ByRef ErrorMessage As String, ByVal Transaction As DbTransaction)
            Dim Cmd As DbCommand = CreateCommand(Con, ProcedureName, Params)
            If IsStoredProcedure Then Cmd.CommandType = CommandType.StoredProcedure
            Using rdr As DbDataReader = Cmd.ExecuteReader
                Result.Load(rdr, LoadOption.OverwriteChanges, ProcedureName)
            End Using
        End Sub

        ''' <summary>
        ''' A command on Con with each entry of Params as a named parameter.
        ''' </summary>
        Friend Shared Function CreateCommand(ByVal Con As DbConnection, ByVal CommandText As String, ByVal Params As Hashtable) As DbCommand
            Dim Cmd As DbCommand = Con.CreateCommand
            Cmd.CommandText = CommandText
            For Each Entry As DictionaryEntry In Params
                Dim Parameter As DbParameter = Cmd.CreateParameter
                Parameter.ParameterName = Entry.Key
                Parameter.Value = Entry.Value
                Cmd.Parameters.Add(Parameter)
            Next
            Return Cmd
        End Function
    End Class
End Namespace
