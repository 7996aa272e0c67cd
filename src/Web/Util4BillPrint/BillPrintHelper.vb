Imports System.Data.Common
Imports Fennoren.Web.Help

Namespace Web.Util4BillPrint
    ''' <summary>
    ''' Runs the bill print's procedures. Each returns its XML as text, or, when the bill can't be
    ''' read, the error text that the caller reports with the procedure's name.
    ''' </summary>
    Public Class BillPrintHelper
        ''' <summary>
        ''' The bill's header, &lt;BillInfo&gt;&lt;BillHeader …/&gt;&lt;/BillInfo&gt;. Version is
        ''' the caller's form of the print; the procedure has one form.
        ''' </summary>
        Public Shared Function GetBillCopyHeader4Print(ByVal Con As DbConnection, ByVal Params As Hashtable, ByVal Version As Integer) As String
            Return GetXml(Helper.CreateCommand(Con, "ssp_BillCopyHeader4Print", Params))
        End Function

        ''' <summary>
        ''' The bill's lines, &lt;BillInfo&gt; with a Product element for each. Version as for the
        ''' header.
        ''' </summary>
        Public Shared Function GetBillCopyDetail4Print(ByVal Con As DbConnection, ByVal Params As Hashtable, ByVal Version As Integer) As String
            Return GetXml(Helper.CreateCommand(Con, "ssp_BillCopyDetail4Print", Params))
        End Function

        ''' <summary>
        ''' Runs ProcedureName with Code as its one parameter, on a connection of its own.
        ''' </summary>
        Public Shared Function GetResult4StoredProcedure(ByVal ProcedureName As String, ByVal Code As Integer) As String
            Using Con As DbConnection = Helper.GetConnection
                Con.Open()
                Return GetXml(Helper.CreateCommand(Con, ProcedureName, New Hashtable From {{"", Code}}))
            End Using
        End Function

        Private Shared Function GetXml(ByVal Cmd As DbCommand) As String
            Cmd.CommandType = CommandType.StoredProcedure
            Try
                Dim Xml As Object = Cmd.ExecuteScalar
                If IsDBNull(Xml) Then Return "No data found"
                Return Xml
            Catch ex As DbException
                Return ex.Message
            End Try
        End Function
    End Class
End Namespace
