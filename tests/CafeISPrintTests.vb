Imports System.Drawing
Imports System.Drawing.Imaging
Imports System.IO
Imports ExampleHost
Imports Npgsql
Imports Xunit

''' <summary>Loads bills.sql once into the database that the example's web.config names, and clears the sites of earlier runs.</summary>
Public Class BillRows
    Public Sub New()
        If Directory.Exists(CafeISPrintTests.Sites) Then Directory.Delete(CafeISPrintTests.Sites, True)
        Dim config = XDocument.Load(Path.Combine(CafeISPrintTests.Here, "web.config"))
        Using con As New NpgsqlConnection(config.<configuration>.<connectionStrings>.<add>.@connectionString)
            con.Open()
            Using cmd As New NpgsqlCommand(File.ReadAllText(Path.Combine(CafeISPrintTests.Here, "bills.sql")), con)
                cmd.ExecuteNonQuery()
            End Using
        End Using
    End Sub
End Class

''' <summary>Prints the bills of bills.sql through the example's host, in sites made in new folders.</summary>
Public Class CafeISPrintTests
    Implements IClassFixture(Of BillRows)

    Friend Shared ReadOnly Here As String = AppDomain.CurrentDomain.BaseDirectory

    Friend Shared ReadOnly Sites As String = Path.Combine(Path.GetTempPath(), "isprint-test-sites")

    Private Const TermsText As String = "Goods once sent are not taken back."

    ''' <summary>A site: the example's web.config, bin/ with the host and the plug-in, and with files, a logo and a terms file.</summary>
    Private Shared Function MakeSite(Optional ByVal withFiles As Boolean = False, Optional ByVal namePrefix As String = "") As String
        Dim site As String = Path.Combine(Sites, namePrefix & Guid.NewGuid().ToString("N"))
        Directory.CreateDirectory(Path.Combine(site, "bin"))
        For Each file As String In Directory.GetFiles(Here)
            If file.EndsWith(".dll") OrElse file.EndsWith(".exe") Then
                IO.File.Copy(file, Path.Combine(site, "bin", Path.GetFileName(file)))
            End If
        Next
        IO.File.Copy(Path.Combine(Here, "web.config"), Path.Combine(site, "web.config"))
        If withFiles Then
            Directory.CreateDirectory(Path.Combine(site, "images"))
            Using logo As New Bitmap(40, 20)
                logo.Save(Path.Combine(site, "images", "ISLogo.jpg"), ImageFormat.Jpeg)
            End Using
            Directory.CreateDirectory(Path.Combine(site, "isprint", "Terms"))
            IO.File.WriteAllText(Path.Combine(site, "isprint", "Terms", "Terms.txt"), TermsText)
        End If
        Return site
    End Function

    Private Shared Function Shown(ByVal name As String, ByVal text As String) As String
        Return name & ": " & text & Environment.NewLine
    End Function

    Private Shared Function Lines(ByVal printed As String) As String()
        Return printed.Split(CChar(vbLf)).Where(Function(line) line.StartsWith("Line: ")).ToArray()
    End Function

    <Fact>
    Public Sub BillToAnotherStore_PrintsBothAddressesTotalsLinesAndBrandSignOff()
        Dim printed As String = PrintHost.Create(MakeSite()).Print(901, "IS", 42, #11/30/2026#)

        Assert.Contains(Shown("cellStoreBrandName", "Bean There"), printed)
        Assert.Contains(Shown("CellStoreAddress", "Cafe Central" & vbCrLf & "1 Church St," & vbCrLf & "Near Park," & vbCrLf & _
            "Pune - 411001" & vbCrLf & "E-mail : central@bean.example" & vbCrLf & "Phone : 020-111" & vbCrLf & _
            "Fax : 020-112" & vbCrLf & "TIN : TIN901" & vbCrLf & "CST : CST901" & vbCrLf), printed)
        Assert.Contains(Shown("cellCustomerName", "Cafe North"), printed)
        Assert.Contains(Shown("cellCusAddress", "9 Hill Rd," & vbCrLf & "Block B," & vbCrLf & "Nashik - 422001" & vbCrLf & _
            "Phone : 0253-222" & vbCrLf & " TIN : TIN902" & vbCrLf), printed)
        Assert.Contains(Shown("CellDesgination", "Destination : Nashik"), printed)
        Assert.Contains(Shown("CellDespatch", "Despatched Through  : Lorry MH-12"), printed)
        Assert.Contains(Shown("CellDCNo", "CST/VAT/TAX : IS42"), printed)
        Assert.Contains(Shown("CellDate", " Invoice Date : 30/11/2026"), printed)
        Assert.Contains(Shown("CellTotalAmount", "123700.00"), printed)
        Assert.Contains(Shown("cellTotal", "123449.75"), printed)
        Assert.Contains(Shown("celldiscount", "250.00"), printed)
        Assert.Contains(Shown("cellrod", "0.40"), printed)
        Assert.Contains(Shown("CellTaxAmt1", "617.28"), printed)
        Assert.Contains(Shown("cellTotalQty", "31"), printed)
        Assert.Contains(Shown("CellAmountInWords", "Rupees One Lakh Twenty Three Thousand Four Hundred Forty Nine and Seventy Five Paise Only"), printed)
        Assert.Contains(Shown("lblsignfor", "For  Bean There"), printed)
        Dim printedLines As String() = Lines(printed)
        Assert.Equal(15, printedLines.Length)
        Assert.Equal("Line: A1 | Espresso Beans | 900.00 | 10 | Kg | VAT 5% | 857.15 | 2.50 | 8571.46", printedLines(0))
        Assert.Equal("Line: B2 | Paper Cups | 2.00 | 20 | Nos | VAT 12.5% | 1.60 | 0.00 | 32.00", printedLines(1))
        Assert.Equal("Line: C3 | Milk Powder | 400.00 | 1 | Kg | VAT 5% | 380.95 | 0.00 | 380.95", printedLines(2))
        Assert.All(printedLines.Skip(3), Sub(line) Assert.Equal("Line:  |  |  |  |  |  |  |  | ", line))
    End Sub

    <Fact>
    Public Sub BillOfStoreWithoutBrandToNoStore_SignsOffWithSetupAndLeavesReceiverAsDesigned()
        Dim printed As String = PrintHost.Create(MakeSite()).Print(903, "TR", 5, #12/1/2026#)

        Assert.Contains(Shown("lblsignfor", "For Local Franchisee"), printed)
        Assert.Contains(Shown("cellStoreBrandName", "Corner Kiosk"), printed)
        Assert.Contains(Shown("CellStoreAddress", "Corner Kiosk" & vbCrLf & " - " & vbCrLf), printed)
        Assert.Contains(Shown("cellCustomerName", "cellCustomerName"), printed)
        Assert.Contains(Shown("CellDesgination", "Destination :"), printed)
        Assert.DoesNotContain("cellCusAddress", printed)
        Assert.Equal("Line: D4 | Green Tea | 35.000 | 3 | Box | VAT 5% | 33.333 | 0.000 | 100.000", Lines(printed)(0))
    End Sub

    <Theory>
    <InlineData("")>
    <InlineData("site with spaces ")>
    Public Sub SiteWithLogoAndTerms_FillsPictureAndDeclaration(ByVal namePrefix As String)
        Dim printed As String = PrintHost.Create(MakeSite(withFiles:=True, namePrefix:=namePrefix)).Print(901, "IS", 42, #11/30/2026#)

        Assert.Contains(Shown("lblDeclaration", TermsText), printed)
        Assert.Contains(Shown("XrPictureBox1", "image 40x20"), printed)
    End Sub

    <Fact>
    Public Sub UnknownStoreOrBill_RaisesApplicationExceptionNamingTheProcedure()
        Dim host As PrintHost = PrintHost.Create(MakeSite())

        Dim noStore = Assert.Throws(Of ApplicationException)(Function() host.Print(999, "IS", 42, #11/30/2026#))
        Assert.Contains("Store 999 not found", noStore.Message)
        Assert.EndsWith("ssp_GetStoreDetails4PrintOut", noStore.Message)
        Dim noBill = Assert.Throws(Of ApplicationException)(Function() host.Print(901, "IS", 43, #11/30/2026#))
        Assert.EndsWith("ssp_BillCopyHeader4Print", noBill.Message)
    End Sub

End Class
