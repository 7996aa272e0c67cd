Imports System.IO
Imports System.Net.Http
Imports Npgsql
Imports Xunit

''' <summary>
''' The bill page as test.sh serves it: its own database, fennoren_test, and its own app root.
''' Store 1 (precision 2) has a pincode and two bill header messages; store 2 (precision 3) has
''' neither.
''' </summary>
Public Class BillPrintTests
    Implements IClassFixture(Of BillPrintTests.StoreData)

    Private Const Page As String = "http://127.0.0.1:8090/BillPrint.axd?TerminalNumber=1&TransactionDate=2026-12-15&TransactionSeries=A"
    Private Const ConnectionString As String = "Host=127.0.0.1;Database=fennoren_test;Username=fennoren;Password=fennoren"
    Private Const BillsFolder As String = "/tmp/fennoren-test-app/shopaid/billpages/bills/Quavivo/"

    Public Class StoreData
        Public Sub New()
            Sql("INSERT INTO Setup VALUES (@p0)", "A & B Pharma")
            Sql("INSERT INTO Store (StoreCode, Address1, Address2, CityName, Pincode, Mobile, LandLine, Email, DLNumber, CIN, GSTIN, Precision) VALUES (1, @p0, @p1, @p2, @p3, @p4, @p5, @p6, @p7, @p8, @p9, 2)",
                "12 Main Road", "Near Bus Stand", "Chennai", "600001", "9840000001", "044-2400001", "store1@example.com", "DL-1234", "U24230TN2020PTC000001", "33AAACA0001A1Z5")
            Sql("INSERT INTO Store (StoreCode, Address1, CityName, Precision) VALUES (2, @p0, @p1, 3)", "5 Hill Street", "Ooty")
            Sql("INSERT INTO OptionGroup (OptionGroupId, OptionGroupDescription) VALUES (1, @p0)", "Bill")
            For Each StoreCode In {1, 2}
                For Each Key In {"BillHeaderMessage1", "BillHeaderMessage2", "BillHeaderMessage3"}
                    Sql("INSERT INTO OptionParameter VALUES (1, @p0, @p1, @p2)", StoreCode, Key, If(StoreCode = 1 AndAlso Key <> "BillHeaderMessage2", Key & " of store one", ""))
                Next
            Next
        End Sub
    End Class

    Private Shared Sub Sql(ByVal Text As String, ByVal ParamArray Values() As Object)
        Using Con As New NpgsqlConnection(ConnectionString)
            Con.Open()
            Using Cmd As New NpgsqlCommand(Text, Con)
                For i = 0 To Values.Length - 1
                    Cmd.Parameters.AddWithValue("p" & i, If(Values(i), DBNull.Value))
                Next
                Cmd.ExecuteNonQuery()
            End Using
        End Using
    End Sub

    ''' <summary>Bill A&lt;Number&gt; of the store, on 2026-12-15, its TransId the number.</summary>
    Private Shared Sub AddBill(ByVal StoreCode As Integer, ByVal Number As Integer, ByVal TaxType As Integer, ByVal Discount As Object)
        Sql("INSERT INTO Bill (TransId, StoreCode, BillDate, BillTime, BillSeries, BillNumber, CustomerName, GSTNumber, CAMobile, Address1, CACityName, CAPincode, DoctorName, PODState, PODStateName, TaxType, TotalItems, TotalVAT, DiscountAmount, BillAmount) " &
            "VALUES (@p0, @p1, @p2, @p3, 'A', @p0, @p4, @p5, @p6, @p7, @p8, @p9, @p10, @p11, @p12, @p13, 2, 30.07, @p14, 215)",
            Number, StoreCode, New Date(2026, 12, 15), New TimeSpan(10, 30, 0), "Ravi Kumar", "33ABCDE1234F1Z5", "9840000002", "4 Lake View", "Chennai", "600002", "Dr. Meena", "33", "Tamil Nadu", TaxType, Discount)
    End Sub

    ''' <summary>A line of the bill; the state's tax goes to SGST, or to UTGST for TaxType 3.</summary>
    Private Shared Sub AddLine(ByVal TransId As Integer, ByVal SNo As Integer, ByVal Product As String, ByVal Tax As String, ByVal BaseValue As Decimal, ByVal CGST As Decimal, ByVal StateTax As Decimal, ByVal UnionTerritory As Boolean)
        Sql("INSERT INTO BillLine (TransId, SNo, ProductName, HSNCode, UnitDescription, MfrShortName, BatchDescription, ExpDate, Quantity, Rate, GrossWithDiscount, BillAmount, SaleUnit, TaxDescription, BaseValue, CGST, SGST, UTGST) " &
            "VALUES (@p0, @p1, @p2, @p3, @p4, @p5, @p6, @p7, 2, 30, 60, 60, 10, @p8, @p9, @p10, @p11, @p12)",
            TransId, SNo, Product, "3004", "Strip", "ABC", "B" & SNo, New Date(2027, 6, 30), Tax, BaseValue, CGST, If(UnionTerritory, 0D, StateTax), If(UnionTerritory, StateTax, 0D))
    End Sub

    Private Shared Function GetBill(ByVal StoreCode As Integer, ByVal Number As Integer, ByVal Type As String) As String
        Using Client As New HttpClient
            Return Client.GetAsync(Page & "&StoreCode=" & StoreCode & "&TransactionNumber=" & Number & "&Type=" & Type).Result.Content.ReadAsStringAsync().Result
        End Using
    End Function

    <Fact>
    Public Sub PrintsTheBillOfATransaction()
        AddBill(1, 101, 1, 5)
        AddLine(101, 1, "Paracetamol 500mg", "GST 12%", 53.57D, 3.22D, 3.21D, False)
        AddLine(101, 2, "Cough Syrup", "GST 18%", 131.36D, 11.83D, 11.82D, False)

        Dim Html As String = GetBill(1, 101, "Bill")

        Assert.Contains("<div>A &amp; B Pharma</div>", Html)
        Assert.Contains("<img src=""/shopaid/logo/ABPharma/quavivo.jpg""></td><td>BillHeaderMessage1 of store one<br>BillHeaderMessage3 of store one<br></td>", Html)
        Assert.Contains("<td>12 Main Road, Near Bus Stand, Chennai - 600001.</td>", Html)
        Assert.Contains("<td>9840000001</td><td>LandLine Number</td><td>044-2400001</td><td>Email ID</td><td>store1@example.com</td>", Html)
        Assert.Contains("<td>DL-1234</td><td>CIN </td><td>U24230TN2020PTC000001</td><td>GSTIN</td><td>33AAACA0001A1Z5</td>", Html)
        Assert.Contains("<td>BILL</td>", Html)
        Assert.Contains("<td>A101</td><td>Date &amp; Time</td><td>15/12/2026 - 10:30</td>", Html)
        Assert.Contains("<td>Tamil Nadu &amp; 33</td>", Html)
        Assert.Contains("<td>Ravi Kumar , GSTIN : 33ABCDE1234F1Z5</td><td>Doctor Name</td><td>Dr. Meena</td>", Html)
        Assert.Contains("<td>4 Lake View, Chennai - 600002</td><td>Patient Mobile</td><td>9840000002</td>", Html)
        Assert.Contains("<tr><td>1</td><td>Paracetamol 500mg</td><td>3004</td><td>Strip</td><td>ABC</td><td>B1</td><td>2</td><td>06/27</td><td>30.00</td><td>60.00</td></tr>", Html)
        Assert.Contains("<tr><td>2</td><td>Cough Syrup</td>", Html)
        Assert.Contains("<td>Total Items :</td><td>2</td><td>Discount</td><td>5.00</td>", Html)
        Assert.Contains("<td>Tax</td><td>30.07</td>", Html)
        Assert.Contains("<td>Net Amount</td><td>215.00</td>", Html)
        ' The second rate's row follows the designed one, CGST before SGST as in the heading.
        Assert.Contains("<td> CGST </td><td>SGST</td>", Html)
        Assert.Contains("<tr><td>GST 12%</td><td>53.57</td><td>3.22</td><td>3.21</td><td>0.00</td><td>0.00</td><td>6.43</td></tr>" &
                        "<tr><td>GST 18%</td><td>131.36</td><td>11.83</td><td>11.82</td><td>0.00</td><td>0.00</td><td>23.65</td></tr>", Html)
    End Sub

    <Fact>
    Public Sub PrintsBillCopyForAnyOtherType()
        AddBill(1, 102, 1, 5)
        AddLine(102, 1, "Paracetamol 500mg", "GST 12%", 53.57D, 3.22D, 3.21D, False)

        Dim Html As String = GetBill(1, 102, "bill")

        Assert.Contains("<td>BILL COPY</td>", Html)
    End Sub

    <Fact>
    Public Sub TaxTypeThreePrintsUtgst()
        AddBill(1, 103, 3, 5)
        AddLine(103, 1, "Paracetamol 500mg", "GST 12%", 53.57D, 3.22D, 3.21D, True)
        AddLine(103, 2, "Cough Syrup", "GST 18%", 131.36D, 11.83D, 11.82D, True)

        Dim Html As String = GetBill(1, 103, "Bill")

        Assert.Contains("<td> CGST </td><td>UTGST</td>", Html)
        Assert.Contains("<tr><td>GST 12%</td><td>53.57</td><td>3.22</td><td>3.21</td>", Html)
        Assert.Contains("<tr><td>GST 18%</td><td>131.36</td><td>11.83</td><td>11.82</td>", Html)
    End Sub

    <Fact>
    Public Sub PrintsMissingValuesAsTheirDefaults()
        AddBill(2, 104, 0, Nothing)
        AddLine(104, 1, "Paracetamol 500mg", "GST 0%", 60, 0, 0, False)

        Dim Html As String = GetBill(2, 104, "Bill")

        ' Without a pincode the store address ends at the city.
        Assert.Contains("<td>5 Hill Street, Ooty.</td>", Html)
        Assert.Contains("<td>Discount</td><td>0.00</td>", Html)
        ' Store 2 prints the breakup with three decimals, zero taxes as the pattern itself.
        Assert.Contains("<tr><td>GST 0%</td><td>60.000</td><td>0.000</td><td>0.000</td><td>0.000</td><td>0.000</td><td>0.000</td></tr>", Html)
    End Sub

    <Fact>
    Public Sub GreetingsAndTermsFilesReplaceTheDesignedText()
        AddBill(1, 105, 1, 5)
        AddLine(105, 1, "Paracetamol 500mg", "GST 12%", 53.57D, 3.22D, 3.21D, False)
        AddBill(2, 106, 1, 5)
        AddLine(106, 1, "Paracetamol 500mg", "GST 12%", 53.57D, 3.22D, 3.21D, False)
        Directory.CreateDirectory(BillsFolder & "Greetings")
        Directory.CreateDirectory(BillsFolder & "Terms")
        Try
            Dim Designed As String = GetBill(1, 105, "Bill")
            File.WriteAllText(BillsFolder & "Greetings/Greetings.rtf", "{\rtf1\ansi Get well soon\par}")
            File.WriteAllText(BillsFolder & "Terms/Terms.rtf", "{\rtf1\ansi Terms of every store\par}")
            File.WriteAllText(BillsFolder & "Terms/1.rtf", "{\rtf1\ansi Terms of store one\par}")

            Dim StoreOne As String = GetBill(1, 105, "Bill")
            Dim StoreTwo As String = GetBill(2, 106, "Bill")

            Assert.Contains(">Greetings<", Designed)
            Assert.Contains(">Terms and Conditions<", Designed)
            Assert.Contains(">Get well soon<", StoreOne)
            Assert.DoesNotContain(">Greetings<", StoreOne)
            Assert.Contains(">Terms of store one<", StoreOne)
            Assert.Contains(">Terms of every store<", StoreTwo)
        Finally
            Directory.Delete(BillsFolder, True)
        End Try
    End Sub

    <Fact>
    Public Sub TransactionNotInTheDatabaseEndsAtStageTwo()
        Dim Html As String = GetBill(1, 999, "Bill")

        Assert.StartsWith("Error At : 2 ", Html)
        Assert.EndsWith(" - ssp_BillCopyHeader4Print", Html)
    End Sub
End Class
