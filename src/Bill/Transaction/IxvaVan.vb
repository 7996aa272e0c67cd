' Builds a printable bill or bill-copy report for one sales transaction. The caller sets the
' identifying properties and then calls CreatePrint, which opens the shared connection and loads
' the transaction's header and detail XML, plus the store's details, through helper procedures. It
' copies store and customer fields into report labels, binds product rows to the detail band, and
' adds one table row per tax breakup line. It finishes with the bill header messages taken from
' the store's bill options. The connection is closed in Finally, and any failure is rethrown
' tagged with the last Stage marker reached.
Imports System.Data.Common
Imports System.IO
Imports System.Xml
Imports DevExpress.XtraReports.UI
Imports System.Drawing
Imports System.Text
Imports Fennoren.Web.Help
Imports Fennoren.Shopaid
Imports Fennoren.Shopaid.Interfaces
Imports Fennoren.Web.Util4BillPrint

Namespace Bill.Transaction
''' <summary>
''' Implements IBillPrint: callers fill the properties and call CreatePrint, which returns the
''' filled report as an Object.
''' </summary>
Public Class IxvaVan
    Implements IBillPrint
    ''' <summary>
    ''' Backing fields for the IBillPrint properties. CreatePrint reads them as given, so they must
    ''' be set before it is called.
    ''' </summary>
    Private Print_StoreCode As Integer
    Private Print_TerminalNumber As Integer
    Private Print_TransactionDate As Date
    Private Print_TransactionNumber As Integer
    Private Print_TransactionSeries As String
    Private Print_Type As String
    Private Print_FilePath As String
    Private Print_Mode As String
    Private Print_ImagePath As String
    ''' <summary>
    ''' Shared by every step of CreatePrint: opened at the start and closed in its Finally block.
    ''' </summary>
    Private Con As DbConnection
    Private Cmd As DbCommand
    Private rdr As DbDataReader

    ''' <summary>
    ''' Parameter bag passed to the helpers. CreatePrint builds it twice, first with the bill-copy
    ''' keys and then with the tax breakup keys.
    ''' </summary>
    Private ParamTable As Hashtable

    Private S As Shopaid.Data4Sql.Store
    Private C As Shopaid.Data4Sql.Currency

    Private CurDesc As String = ""
    Private Ref() As String
    Private Result As String = ""

    '    <<<<<<<<<<<<<<<<<<< Properties >>>>>>>>>>>>>>>>>>>

    Public Property StoreCode() As Integer Implements IBillPrint.StoreCode
        Get
            Return Print_StoreCode
        End Get
        Set(ByVal Value As Integer)
            Print_StoreCode = Value
        End Set
    End Property

    Public Property TerminalNumber() As Integer Implements IBillPrint.TerminalNumber
        Get
            Return Print_TerminalNumber
        End Get
        Set(ByVal Value As Integer)
            Print_TerminalNumber = Value
        End Set
    End Property

    Public Property TransactionDate() As Date Implements IBillPrint.TransactionDate
        Get
            Return Print_TransactionDate
        End Get
        Set(ByVal Value As Date)
            Print_TransactionDate = Value
        End Set
    End Property

    Public Property TransactionNumber() As Integer Implements IBillPrint.TransactionNumber
        Get
            Return Print_TransactionNumber
        End Get
        Set(ByVal Value As Integer)
            Print_TransactionNumber = Value
        End Set
    End Property

    Public Property TransactionSeries() As String Implements IBillPrint.TransactionSeries
        Get
            Return Print_TransactionSeries
        End Get
        Set(ByVal Value As String)
            Print_TransactionSeries = Value
        End Set
    End Property

    ''' <summary>
    ''' CreatePrint overwrites this field with the printed caption, "BILL" or "BILL COPY", so a
    ''' second call on the same instance sees the caption instead of the caller's value.
    ''' </summary>
    Public Property Type() As String Implements IBillPrint.Type
        Get
            Return Print_Type
        End Get
        Set(ByVal Value As String)
            Print_Type = Value
        End Set
    End Property

    Public Property FilePath() As String Implements IBillPrint.FilePath
        Get
            Return Print_FilePath
        End Get
        Set(ByVal Value As String)
            Print_FilePath = Value
        End Set
    End Property

    Public Property Mode() As String Implements IBillPrint.Mode
        Get
            Return Print_Mode
        End Get
        Set(ByVal Value As String)
            Print_Mode = Value
        End Set
    End Property

    ''' <summary>
    ''' Fills a new RWBill4Quavivo report in order: header XML, detail XML, store details, labels,
    ''' product bindings, tax breakup rows, then header messages. Each step advances Stage. Any
    ''' exception is rewrapped with the stage reached, and the connection is closed whether the
    ''' method returns or throws.
    ''' </summary>
    Public Function CreatePrint() As Object Implements IBillPrint.CreatePrint
        Dim xBillInfoNode As XmlNode
        Dim xBillHeaderDoc As XmlDocument

        Dim BillReport As New RWBill4Quavivo
        Dim tmpAddress As StringBuilder = New StringBuilder
        Dim stream As System.IO.StringReader

        Dim FontName As String
        Dim FontSize As Integer
        Dim mFont As Font

        Dim rowProduct As DataRow
        Dim i As Integer
        Dim dtTaxBreakup As DataTable
        Dim ndx As Integer
        Dim Precision4Reports As String
        Dim TaxType As Integer
        Dim FormatPrecision As String
        Dim TransId As Integer
        Dim columnTotAmount As DataColumn
        Dim dr As DataRow
        Dim TaxBreakup As String()
        Dim ErrorMessage As String
        Dim xOptionsXML As XmlDocument = New XmlDocument()
        Dim xOptionValue As XmlNode
        Dim objOptions As Shopaid.Data4Sql.OptionGroup

        Dim Stage As String = "0"

        Try
            ParamTable = New Hashtable
            ' Stage records the step reached. The Catch block reports it, so a change to the order
            ' of steps should move the markers with them.
            Stage = "1"

            ' The connection comes from the helper and is opened only if it is not already open.
            ' Every later helper call here reuses it.
            Con = Web.Help.Helper.GetConnection
            If Con.State <> ConnectionState.Open Then Con.Open()
            ' Keys BDate, BSeries, BNumber and SCode identify the bill for the header and detail
            ' helpers, which both receive the same table and the mode value 2.
            ParamTable.Add("BDate", Print_TransactionDate)
            ParamTable.Add("BSeries", Print_TransactionSeries)
            ParamTable.Add("BNumber", Print_TransactionNumber)
            ParamTable.Add("SCode", Print_StoreCode)

            Dim BillHeader As String
            BillHeader = Fennoren.Web.Util4BillPrint.BillPrintHelper.GetBillCopyHeader4Print(Con, ParamTable, 2)
            Dim xBillDetailDoc As XmlDocument

            ' Getting the Header Info and Product Info For the Given BillNumber
            Dim BillDetail As String
            BillDetail = Fennoren.Web.Util4BillPrint.BillPrintHelper.GetBillCopyDetail4Print(Con, ParamTable, 2)

            Stage = "2"
            ' A usable reply contains a BillInfo element. Any other reply is treated as an error
            ' text and thrown together with the procedure name, so the caller sees, for example,
            ' "<reply> - ssp_BillCopyHeader4Print".
            If BillHeader.Contains("<BillInfo>") = True Then
                xBillHeaderDoc = New XmlDocument
                xBillHeaderDoc.LoadXml(BillHeader)
            Else
                Throw New ApplicationException(BillHeader & " - " & "ssp_BillCopyHeader4Print")
            End If

            Stage = "3"
            ' Same check for the detail XML. The same BillDetail string is parsed again further
            ' down into the product DataSet.
            If BillDetail.Contains("<BillInfo>") = True Then
                xBillDetailDoc = New XmlDocument
                xBillDetailDoc.LoadXml(BillDetail)
            Else
                Throw New ApplicationException(BillDetail & " - " & "ssp_BillCopyDetail4Print")
            End If

            ' getting the Store Details and Msgs By passing the StoreCode

            Dim StoreDetails As String
            Dim xStoreDetailsDoc As XmlDocument = Nothing


            Stage = "4"
            ' Store details are fetched only for a non-zero store code. The reply must contain a
            ' StoreDetails element, or its text is thrown with the procedure name.
            If StoreCode <> 0 Then
                StoreDetails = Fennoren.Web.Util4BillPrint.BillPrintHelper.GetResult4StoredProcedure("ssp_GetStoreDetails4PrintOut", StoreCode)
                If StoreDetails.Contains("<StoreDetails>") = True Then
                    xStoreDetailsDoc = New XmlDocument
                    xStoreDetailsDoc.LoadXml(StoreDetails)
                Else
                    Throw New ApplicationException(StoreDetails & " - " & "ssp_GetStoreDetails4PrintOut")
                End If
            End If
            Stage = "5"
            ' The XPath begins with //, so the Store and BillHeader nodes are found anywhere in
            ' their documents, not only directly under the root.
            Dim xStoreNode As XmlNode = xStoreDetailsDoc.DocumentElement.SelectSingleNode("//StoreDetails/Store")
            xBillInfoNode = xBillHeaderDoc.DocumentElement.SelectSingleNode("//BillInfo/BillHeader")

            ' The logo path uses the client name with "&" and spaces removed. For example, "A & B
            ' Co" becomes "A  B Co" after the first Replace and "ABCo" after the second, giving
            ' /shopaid/logo/ABCo/quavivo.jpg.
            BillReport.JanauLogo.ImageUrl = "/shopaid/logo/" & Shopaid.Data4Sql.Setup.GetClientName(Con).Replace("&", "").Replace(" ", "") & "/quavivo.jpg"
            BillReport.VELBEZALogo.ImageUrl = "/shopaid/logo/" & Shopaid.Data4Sql.Setup.GetClientName(Con).Replace("&", "").Replace(" ", "") & "/velbeza.jpg"

            ' The setup label keeps its designed text when the client name is empty.
            If Fennoren.Shopaid.Data4Sql.Setup.GetClientName(Con) <> "" Then
                BillReport.lblSetup.Text() = Fennoren.Shopaid.Data4Sql.Setup.GetClientName(Con)
            End If


            ' Store address parts are joined with ", ". With Address1 "12 Main Rd", Address2 "Ward
            ' 3", CityName "Pune" and Pincode "411001", the result is "12 Main Rd, Ward 3, Pune -
            ' 411001.".
            If xStoreNode.Attributes("Address1") IsNot Nothing AndAlso xStoreNode.Attributes("Address1").Value <> "" Then
                tmpAddress.Append(xStoreNode.Attributes("Address1").Value)
            End If
            If xStoreNode.Attributes("Address2") IsNot Nothing AndAlso xStoreNode.Attributes("Address2").Value <> "" Then
                tmpAddress.Append(", " & xStoreNode.Attributes("Address2").Value)
            End If
            If xStoreNode.Attributes("Address3") IsNot Nothing AndAlso xStoreNode.Attributes("Address3").Value <> "" Then
                tmpAddress.Append(", " & xStoreNode.Attributes("Address3").Value)
            End If

            ' CityName and Pincode are read without a presence check, so the store XML must carry
            ' both attributes. The pincode and its dash are added only when both values are
            ' non-empty.
            If (xStoreNode.Attributes("CityName").Value <> "") And (xStoreNode.Attributes("Pincode").Value <> "") Then
                tmpAddress.Append(", " & xStoreNode.Attributes("CityName").Value & " - " & xStoreNode.Attributes("Pincode").Value & ".")
            Else
                tmpAddress.Append(", " & xStoreNode.Attributes("CityName").Value & ".")
            End If

            ' Each contact field is written only when its attribute exists and is non-empty.
            ' Otherwise the report cell keeps its designed text.
            If xStoreNode.Attributes("Mobile") IsNot Nothing AndAlso xStoreNode.Attributes("Mobile").Value <> "" Then
                BillReport.cellPhone.Text() = xStoreNode.Attributes("Mobile").Value
            End If
            If xStoreNode.Attributes("LandLine") IsNot Nothing AndAlso xStoreNode.Attributes("LandLine").Value <> "" Then
                BillReport.cellLandline.Text() = xStoreNode.Attributes("LandLine").Value
            End If
            If xStoreNode.Attributes("Email") IsNot Nothing AndAlso xStoreNode.Attributes("Email").Value <> "" Then
                BillReport.cellEmail.Text() = xStoreNode.Attributes("Email").Value
            End If
            If xStoreNode.Attributes("DLNumber") IsNot Nothing AndAlso xStoreNode.Attributes("DLNumber").Value <> "" Then
                BillReport.cellDLNo.Text() = xStoreNode.Attributes("DLNumber").Value
            End If
            ' The GSTIN shown for the store is taken from the bill header node, not from the store
            ' details.
            If xBillInfoNode.Attributes("StoreGSTIN") IsNot Nothing AndAlso xBillInfoNode.Attributes("StoreGSTIN").Value <> "" Then
                BillReport.cellTIN.Text() = xBillInfoNode.Attributes("StoreGSTIN").Value
            End If
            If xStoreNode.Attributes("CIN") IsNot Nothing AndAlso xStoreNode.Attributes("CIN").Value <> "" Then
                BillReport.cellCIN.Text() = xStoreNode.Attributes("CIN").Value
            End If

            Stage = "6"

            BillReport.cellStoreAddress.Text() = tmpAddress.ToString

            tmpAddress = New StringBuilder

            Stage = "7"
            If xBillInfoNode.Attributes("BillNumber") IsNot Nothing AndAlso xBillInfoNode.Attributes("BillNumber").Value <> "" Then
                BillReport.cellBillNum.Text() = xBillInfoNode.Attributes("BillNumber").Value
            End If

            If xBillInfoNode.Attributes("DoctorName") IsNot Nothing AndAlso xBillInfoNode.Attributes("DoctorName").Value <> "" Then
                BillReport.cellDoctorName.Text() = xBillInfoNode.Attributes("DoctorName").Value
            End If
            ' The customer's GST number is appended to the name. For example, "Ravi" with
            ' GSTNumber "X1" prints "Ravi , GSTIN : X1". Without a name, neither value is printed.
            If xBillInfoNode.Attributes("CustomerName") IsNot Nothing AndAlso xBillInfoNode.Attributes("CustomerName").Value <> "" Then
                Dim cellPatientText = xBillInfoNode.Attributes("CustomerName").Value
                If xBillInfoNode.Attributes("GSTNumber") IsNot Nothing AndAlso xBillInfoNode.Attributes("GSTNumber").Value <> "" Then
                    cellPatientText = cellPatientText & " , GSTIN : " & xBillInfoNode.Attributes("GSTNumber").Value
                End If

                BillReport.cellPatientName.Text() = cellPatientText

            End If

            If xBillInfoNode.Attributes("CAMobile") IsNot Nothing AndAlso xBillInfoNode.Attributes("CAMobile").Value <> "" Then
                BillReport.cellPatientMobile.Text() = xBillInfoNode.Attributes("CAMobile").Value
            End If

            ' Stage 8.1 comes before 8, so a failure while building the customer address reports
            ' "8.1".
            Stage = "8.1"

            ' The customer address is built directly in the cell text. Each present part adds its
            ' value followed by ", ", and city and pincode end the text. For example, "A1", "A2",
            ' "Pune", "411001" gives "A1, A2, Pune - 411001".
            If xBillInfoNode.Attributes("Address1") IsNot Nothing AndAlso xBillInfoNode.Attributes("Address1").Value <> "" Then
                BillReport.cellPatientAddress.Text() = xBillInfoNode.Attributes("Address1").Value & ", "
            End If

            If xBillInfoNode.Attributes("Address2") IsNot Nothing AndAlso xBillInfoNode.Attributes("Address2").Value <> "" Then
                BillReport.cellPatientAddress.Text() = BillReport.cellPatientAddress.Text() & xBillInfoNode.Attributes("Address2").Value & ", "
            End If
            If xBillInfoNode.Attributes("Address3") IsNot Nothing AndAlso xBillInfoNode.Attributes("Address3").Value <> "" Then
                BillReport.cellPatientAddress.Text() = BillReport.cellPatientAddress.Text() & xBillInfoNode.Attributes("Address3").Value & ", "
            End If
            ' CACityName and CAPincode are read without a presence check, so the bill header must
            ' carry both attributes.
            If (xBillInfoNode.Attributes("CACityName").Value <> "") AndAlso (xBillInfoNode.Attributes("CAPincode").Value <> "") Then
                BillReport.cellPatientAddress.Text() = BillReport.cellPatientAddress.Text() & xBillInfoNode.Attributes("CACityName").Value & " - " & xBillInfoNode.Attributes("CAPincode").Value
            Else
                BillReport.cellPatientAddress.Text() = BillReport.cellPatientAddress.Text() & xBillInfoNode.Attributes("CACityName").Value
            End If

            Stage = "8"

            tmpAddress = New StringBuilder

            Stage = "9"

            ' Only the exact value "Bill" prints as "BILL". Every other value, including an unset
            ' one, prints as "BILL COPY".
            If Print_Type = "Bill" Then
                Print_Type = "BILL"
            Else
                Print_Type = "BILL COPY"
            End If

            BillReport.lblType.Text() = Print_Type
            ' BillDate and BillTime are required attributes and are joined as "date - time".
            BillReport.cellDate.Text() = xBillInfoNode.Attributes("BillDate").Value & " - " & xBillInfoNode.Attributes("BillTime").Value
            ' Place of supply is printed only when both the state name and the state code are
            ' present, in the form "name & code".
            If xBillInfoNode.Attributes("PODStateName") IsNot Nothing AndAlso xBillInfoNode.Attributes("PODStateName").Value <> "" Then
                If xBillInfoNode.Attributes("PODState") IsNot Nothing AndAlso xBillInfoNode.Attributes("PODState").Value <> "" Then
                    BillReport.cellPOS.Text() = xBillInfoNode.Attributes("PODStateName").Value & " & " & xBillInfoNode.Attributes("PODState").Value
                End If
            End If

            stream = New System.IO.StringReader(BillDetail)

            ' ReadXml infers tables from the element names, so the detail XML must contain Product
            ' elements. The loop and the bindings below look up the table named Product.
            Dim dsProducts As New DataSet("Product")
            dsProducts.ReadXml(stream)

            Stage = "9.5"

            ' TotAmount is added as a Double column after loading, because the inferred columns
            ' hold text.
            columnTotAmount = New DataColumn("TotAmount", System.Type.GetType("System.Double"))
            dsProducts.Tables("Product").Columns.Add(columnTotAmount)

            ' Per row, TotAmount = BillAmount / SaleUnit. For example, 120 / 10 gives 12. The
            ' division is on Doubles, so a SaleUnit of 0 yields infinity or NaN rather than an
            ' exception, while non-numeric text makes CDbl throw.
            For Each rowProduct In dsProducts.Tables("Product").Rows
                rowProduct("Quantity") = CDbl(rowProduct("Quantity"))
                rowProduct("TotAmount") = CDbl(rowProduct("BillAmount")) / CDbl(rowProduct("SaleUnit"))

            Next


            Stage = "10"

            ' Format string that matches the configured report precision. It is applied only to
            ' the bound amount column.
            Precision4Reports = Helper.GetPrecision4Reports

            ' DataSource and DataMember make the detail band repeat once per Product row. Each
            ' binding path has the form "Product.<column>", so a renamed column in the detail XML
            ' breaks its cell.
            BillReport.DataSource = dsProducts
            BillReport.DataMember = "Product"


            BillReport.cellSNo.DataBindings.Add("Text", dsProducts, "Product.SNo")
            BillReport.cellQuantity.DataBindings.Add("Text", dsProducts, "Product.Quantity")
            BillReport.cellParticulers.DataBindings.Add("Text", dsProducts, "Product.ProductName")
            BillReport.cellUnit.DataBindings.Add("Text", dsProducts, "Product.UnitDescription")
            BillReport.cellMftName.DataBindings.Add("Text", dsProducts, "Product.MfrShortName")
            BillReport.cellBatchNo.DataBindings.Add("Text", dsProducts, "Product.BatchDescription")
            BillReport.cellExp.DataBindings.Add("Text", dsProducts, "Product.ExpDate1")
            BillReport.cellAmount.DataBindings.Add("Text", dsProducts, "Product.GrossWithDiscount", Precision4Reports)
            ' Totals are copied as text from the bill header without reformatting. TotalItems,
            ' TotalVAT and BillAmount must all be present.
            BillReport.lblItems.Text = xBillInfoNode.Attributes("TotalItems").Value
            BillReport.lblTax.Text = xBillInfoNode.Attributes("TotalVAT").Value
            BillReport.lblTotal.Text = xBillInfoNode.Attributes("BillAmount").Value

            BillReport.cellRate.DataBindings.Add("Text", dsProducts, "Product.Rate")
            BillReport.cellHSNCode.DataBindings.Add("Text", dsProducts, "Product.HSNCode")

            ' DiscountAmount must exist. An empty value prints as "0.00".
            If xBillInfoNode.Attributes("DiscountAmount").Value <> "" Then
                BillReport.lblDiscount.Text() = xBillInfoNode.Attributes("DiscountAmount").Value
            Else
                BillReport.lblDiscount.Text() = "0.00"
            End If

            ' The greetings RTF is looked up under the bills folder named by GetParentFolderName
            ' and loaded only if the file exists.
            If System.IO.File.Exists(System.Web.HttpContext.Current.Request.MapPath("/shopaid/billpages/bills/" & Web.Help.Helper.GetParentFolderName & "/Greetings/Greetings.rtf")) = True Then
                BillReport.lblGreetings.LoadFile(System.Web.HttpContext.Current.Request.MapPath("/shopaid/billpages/bills/" & Web.Help.Helper.GetParentFolderName & "/Greetings/Greetings.rtf"))
            End If
            ' Terms lookup order: a store-specific file such as Terms/12.rtf for store 12, then
            ' the shared Terms/Terms.rtf, then nothing, which leaves the designed text.
            If System.IO.File.Exists(System.Web.HttpContext.Current.Request.MapPath("/shopaid/billpages/bills/" & Web.Help.Helper.GetParentFolderName & "/Terms/" & Print_StoreCode & ".rtf")) = True Then
                BillReport.lblTerms.LoadFile(System.Web.HttpContext.Current.Server.MapPath("/shopaid/billpages/bills/" & Web.Help.Helper.GetParentFolderName & "/Terms/" & Print_StoreCode & ".rtf"))
            ElseIf System.IO.File.Exists(System.Web.HttpContext.Current.Request.MapPath("/shopaid/billpages/bills/" & Web.Help.Helper.GetParentFolderName & "/Terms/Terms.rtf")) = True Then
                BillReport.lblTerms.LoadFile(System.Web.HttpContext.Current.Server.MapPath("/shopaid/billpages/bills/" & Web.Help.Helper.GetParentFolderName & "/Terms/Terms.rtf"))
            End If


            ' A fresh parameter table, because the tax breakup procedure expects different keys
            ' than the bill-copy helpers.
            ParamTable = New Hashtable

            ' TransId and TaxType are converted implicitly from attribute text. A missing or
            ' non-numeric value throws, and the Catch block reports it as stage 10.
            TransId = xBillInfoNode.Attributes("TransId").Value
            TaxType = xBillInfoNode.Attributes("TaxType").Value

            ParamTable.Add("TransDate", Print_TransactionDate)
            ParamTable.Add("TransSeries", Print_TransactionSeries)
            ParamTable.Add("TransNumber", Print_TransactionNumber)
            ParamTable.Add("StoreCode", Print_StoreCode)
            ParamTable.Add("TerminalNumber", Print_TerminalNumber)
            ParamTable.Add("TransID", TransId)

            ' dsProducts is replaced with an empty DataSet before the helper fills it. The breakup
            ' is then read from its first table, while the report remains bound to the earlier
            ' product DataSet object.
            dsProducts = New DataSet
            Helper.GetTaxBreakUpResult(Con, ParamTable, "SSP_GetTaxBreakUp4Transaction", True, TaxBreakup, dsProducts, ErrorMessage, Nothing)


            FontName = "Tahoma"
            FontSize = 9
            mFont = New Font(FontName, FontSize, FontStyle.Regular)
            Dim rowTemp As XRTableRow
            Dim cellTemp As XRTableCell
            Dim gstTaxType As String = ""
            Dim taxtypept As String = ""


            ' Picks the state-level GST column shown in the heading and read from each breakup
            ' row: TaxType 0, 1 or 2 selects SGST and 3 selects UTGST. Any other value leaves
            ' gstTaxType empty.
            If TaxType = 1 Or TaxType = 0 Then
                BillReport.XrTableCell34.Text = "SGST"
                gstTaxType = "SGST"
            ElseIf TaxType = 2 Then
                BillReport.XrTableCell34.Text = "SGST"
                gstTaxType = "SGST"
            ElseIf TaxType = 3 Then
                BillReport.XrTableCell34.Text = "UTGST"
                gstTaxType = "UTGST"
            End If

            Dim objStore As Shopaid.Data4Sql.Store
            ' The store's Precision setting produces FormatPrecision, which is used for every
            ' number in the breakup table.
            objStore = New Shopaid.Data4Sql.Store("StoreCode=" & Print_StoreCode, Con)
            FormatPrecision = Helper.GetPrecision4FormatFnc(objStore.Precision)
            dtTaxBreakup = dsProducts.Tables(0)
            ' No breakup rows leaves the designed row untouched. Rows are written in the order the
            ' procedure returns them.
            For ndx = 0 To dtTaxBreakup.Rows.Count - 1
                dr = dtTaxBreakup.Rows(ndx)

                ' The first breakup row fills the row already laid out in the report. Every later
                ' row is built as a new table row and appended. The new cells are in the order
                ' Description, base value, CGST, SGST or UTGST, IGST, Cess, tax amount, and must
                ' stay in line with the designed row's columns.
                If ndx = 0 Then
                    If dr("Description") <> "" Then
                        BillReport.cellDesc.Text = dr("Description")
                    Else
                        BillReport.cellDesc.Text = ""
                    End If
                    ' Val reads the leading numeric part of the text, so "125.50" gives 125.5 and
                    ' non-numeric text gives 0, which takes the zero branch.
                    If Val(dr("Basevalue")) <> 0 Then
                        BillReport.cellBaseValue.Text = Format(Val(dr("Basevalue")), FormatPrecision)
                    Else
                        BillReport.cellBaseValue.Text = FormatPrecision
                    End If
                    If Val(dr("Cess")) <> 0 Then
                        BillReport.cellCess.Text = Format(Val(dr("Cess")), FormatPrecision)
                    Else
                        BillReport.cellCess.Text = FormatPrecision
                    End If
                    If Val(dr("TaxAmount")) <> 0 Then
                        BillReport.cellTax.Text = Format(Val(dr("TaxAmount")), FormatPrecision)
                    Else
                        BillReport.cellTax.Text = FormatPrecision
                    End If
                    If Val(dr(gstTaxType)) <> 0 Then
                        BillReport.cellSorUTgst.Text = Format(Val(dr(gstTaxType)), FormatPrecision)
                    Else
                        BillReport.cellSorUTgst.Text = FormatPrecision
                    End If

                    If Val(dr("CGST")) <> 0 Then
                        BillReport.cellCGST1.Text = Format(Val(dr("CGST")), FormatPrecision)
                    Else
                        BillReport.cellCGST1.Text = FormatPrecision
                    End If
                    If Val(dr("IGST")) <> 0 Then
                        BillReport.celliGST1.Text = Format(Val(dr("IGST")), FormatPrecision)
                    Else
                        BillReport.celliGST1.Text = FormatPrecision
                    End If
                Else
                    ' Create new table row.
                    rowTemp = New XRTableRow()
                    ' Font, height and widths are set explicitly because the new row does not
                    ' inherit the designed row's styling. Changing a width shifts that column
                    ' against the heading.
                    rowTemp.Font = mFont
                    rowTemp.Height = 21
                    rowTemp.Width = 517

                    cellTemp = New XRTableCell()
                    cellTemp.Width = 96
                    cellTemp.Text = Format(dr("Description"), "")
                    cellTemp.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
                    ' BorderSide values are combined as flags. Only the first cell adds a Left
                    ' border to close the table's outer edge, and the other cells draw Right and
                    ' Bottom so adjacent cells share one line.
                    cellTemp.Borders = DevExpress.XtraPrinting.BorderSide.Right + DevExpress.XtraPrinting.BorderSide.Left + DevExpress.XtraPrinting.BorderSide.Bottom
                    cellTemp.BorderColor = System.Drawing.Color.Black
                    cellTemp.Font = mFont
                    rowTemp.Cells.Add(cellTemp)

                    cellTemp = New XRTableCell()
                    cellTemp.Width = 87
                    cellTemp.Font = mFont
                    cellTemp.BorderColor = System.Drawing.Color.Black
                    cellTemp.Text = Format(Val(dr("Basevalue")), FormatPrecision)
                    cellTemp.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
                    cellTemp.Borders = DevExpress.XtraPrinting.BorderSide.Right + DevExpress.XtraPrinting.BorderSide.Bottom
                    rowTemp.Cells.Add(cellTemp)

                    cellTemp = New XRTableCell()
                    cellTemp.Width = 83
                    cellTemp.Font = mFont
                    cellTemp.BorderColor = System.Drawing.Color.Black
                    cellTemp.Text = Format(Val(dr("CGST")), FormatPrecision)
                    cellTemp.Borders = DevExpress.XtraPrinting.BorderSide.Right + DevExpress.XtraPrinting.BorderSide.Bottom
                    cellTemp.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
                    rowTemp.Cells.Add(cellTemp)

                    cellTemp = New XRTableCell()
                    cellTemp.Width = 83
                    cellTemp.Font = mFont
                    cellTemp.BorderColor = System.Drawing.Color.Black
                    ' Reads the same SGST or UTGST column chosen above for the first row, so every
                    ' row follows the heading.
                    cellTemp.Text = Format(Val(dr(gstTaxType)), FormatPrecision)
                    cellTemp.Borders = DevExpress.XtraPrinting.BorderSide.Right + DevExpress.XtraPrinting.BorderSide.Bottom
                    cellTemp.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
                    rowTemp.Cells.Add(cellTemp)

                    cellTemp = New XRTableCell()
                    cellTemp.Width = 83
                    cellTemp.Font = mFont
                    cellTemp.BorderColor = System.Drawing.Color.Black
                    cellTemp.Text = Format(Val(dr("IGST")), FormatPrecision)
                    cellTemp.Borders = DevExpress.XtraPrinting.BorderSide.Right + DevExpress.XtraPrinting.BorderSide.Bottom
                    cellTemp.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
                    rowTemp.Cells.Add(cellTemp)

                    cellTemp = New XRTableCell()
                    cellTemp.Width = 83
                    cellTemp.Font = mFont
                    cellTemp.BorderColor = System.Drawing.Color.Black
                    cellTemp.Text = Format(Val(dr("Cess")), FormatPrecision)
                    cellTemp.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
                    cellTemp.Borders = DevExpress.XtraPrinting.BorderSide.Right + DevExpress.XtraPrinting.BorderSide.Bottom
                    rowTemp.Cells.Add(cellTemp)

                    cellTemp = New XRTableCell()
                    cellTemp.Width = 82
                    cellTemp.Font = mFont
                    cellTemp.BorderColor = System.Drawing.Color.Black
                    cellTemp.Text = Format(Val(dr("TaxAmount")), FormatPrecision)
                    cellTemp.Borders = DevExpress.XtraPrinting.BorderSide.Right + DevExpress.XtraPrinting.BorderSide.Bottom
                    cellTemp.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
                    rowTemp.Cells.Add(cellTemp)

                    ' Each extra row goes below the rows already in TableTaxDetails, so breakup
                    ' order is preserved.
                    BillReport.TableTaxDetails.Rows.Add(rowTemp)

                End If

            Next

            ' The builder is reused to collect the header messages.
            tmpAddress = New StringBuilder

            Dim xMessageKey As String = ""


            ' Loads the option group described as 'Bill' and its parameters for this store as XML.
            ' The parameter nodes are looked up by ParameterKey.
            objOptions = New Shopaid.Data4Sql.OptionGroup("OptionGroupDescription = 'Bill'", Con)
            xOptionsXML.LoadXml(objOptions.GetOptionParametersXML(Print_StoreCode))

            ' Collects BillHeaderMessage1 to 3 in order, each non-empty value followed by CRLF.
            ' For example, values "Thanks", "" and "Visit again" give "Thanks" CRLF "Visit again"
            ' CRLF. Each key must exist in the options XML.
            For i = 0 To 2
                If i = 0 Then
                    xMessageKey = "BillHeaderMessage1"
                ElseIf i = 1 Then
                    xMessageKey = "BillHeaderMessage2"
                ElseIf i = 2 Then
                    xMessageKey = "BillHeaderMessage3"
                End If
                xOptionValue = xOptionsXML.SelectSingleNode("//BillOptions/Parameter[@ParameterKey = '" & xMessageKey & "']")
                If xOptionValue.Attributes("ParameterValue").Value <> "" Then
                    tmpAddress.Append(xOptionValue.Attributes("ParameterValue").Value & vbCrLf)
                End If
            Next
            BillReport.XrTableCell7.Text = tmpAddress.ToString

            ' The report is returned unprinted as an Object. The Finally block still closes the
            ' connection before control leaves.
            Return BillReport


        Catch ex As Exception
            ' Only the message is kept, as in "Error At : 9.5     Error : <message>", so the
            ' original exception type and stack are not passed on.
            Throw New ApplicationException("Error At : " & Stage & "     Error : " & ex.Message)
        Finally
            ' Runs on success and on failure, so the connection opened here never stays open past
            ' the call.
            If Con.State <> ConnectionState.Closed Then Con.Close()
        End Try

    End Function

End Class
End Namespace
