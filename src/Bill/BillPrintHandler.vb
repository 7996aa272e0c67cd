Imports System.Web
Imports DevExpress.XtraReports.UI
Imports Fennoren.Shopaid.Interfaces

Namespace Bill
    ''' <summary>
    ''' The bill page: prints the transaction that the query string names (StoreCode,
    ''' TerminalNumber, TransactionDate, TransactionSeries, TransactionNumber, Type) as HTML, or
    ''' the error that ended the print.
    ''' </summary>
    Public Class BillPrintHandler
        Implements IHttpHandler

        Public ReadOnly Property IsReusable() As Boolean Implements IHttpHandler.IsReusable
            Get
                Return False
            End Get
        End Property

        Public Sub ProcessRequest(ByVal context As HttpContext) Implements IHttpHandler.ProcessRequest
            Dim Query As Specialized.NameValueCollection = context.Request.QueryString
            Dim Print As IBillPrint = New Transaction.IxvaVan
            Print.StoreCode = Query("StoreCode")
            Print.TerminalNumber = Query("TerminalNumber")
            Print.TransactionDate = Query("TransactionDate")
            Print.TransactionSeries = Query("TransactionSeries")
            Print.TransactionNumber = Query("TransactionNumber")
            Print.Type = Query("Type")
            context.Response.ContentType = "text/html"
            Try
                CType(Print.CreatePrint(), XtraReport).ExportToHtml(context.Response.OutputStream)
            Catch ex As ApplicationException
                context.Response.StatusCode = 500
                context.Response.Write(HttpUtility.HtmlEncode(ex.Message))
            End Try
        End Sub
    End Class
End Namespace
