Imports System.Data.Common

Namespace Shopaid.Data4Sql
    ''' <summary>
    ''' One store row, picked by a filter such as "StoreCode=1".
    ''' </summary>
    Public Class Store
        Private Store_Precision As Integer

        Public Sub New(ByVal Filter As String, ByVal Con As DbConnection)
            Dim Cmd As DbCommand = Con.CreateCommand
            Cmd.CommandText = "SELECT Precision FROM Store WHERE " & Filter
            Store_Precision = Cmd.ExecuteScalar
        End Sub

        ''' <summary>
        ''' The number of decimals that the store prints amounts with.
        ''' </summary>
        Public ReadOnly Property Precision() As Integer
            Get
                Return Store_Precision
            End Get
        End Property
    End Class
End Namespace
