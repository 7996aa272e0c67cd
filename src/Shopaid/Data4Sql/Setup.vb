Imports System.Data.Common

Namespace Shopaid.Data4Sql
    ''' <summary>
    ''' The client's setup.
    ''' </summary>
    Public Class Setup
        ''' <summary>
        ''' The client's name, or "" when the setup has none.
        ''' </summary>
        Public Shared Function GetClientName(ByVal Con As DbConnection) As String
            Dim Cmd As DbCommand = Con.CreateCommand
            Cmd.CommandText = "SELECT ClientName FROM Setup"
            Return If(Cmd.ExecuteScalar, "")
        End Function
    End Class
End Namespace
