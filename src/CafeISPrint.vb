' Builds a filled-in bill printout object for one transaction. The caller sets the store code,
' transaction date, series and number through the properties, then calls CreatePrint. CreatePrint
' reads store details, bill header and bill detail XML, and copies store and customer address text
' into an RWBill4Cafe template. It totals tax per tax description, binds the product rows to the
' template's cells, and returns the template. A connection and a parameter Hashtable are held in
' fields for the duration of one call, and both are released in the Finally block.
Imports Fennoren.Shopaid.Interfaces
Imports Fennoren.Web.Help
Imports System.Xml
Imports System.Text
Imports System.Data
Imports System.Data.Common
Imports Fennoren.Shopaid
Imports System.IO
Imports Fennoren.Shopaid.Data4Sql
Imports System.Drawing
Imports Fennoren.Web.Util4ISPrint

Public Class CafeISPrint
    Implements Fennoren.Shopaid.Interfaces.IISPrint
    Private Print_StoreCode As Int32

    Private Print_TerminalNumber As Int32

    Private Print_TransactionDate As Date

    Private Print_TransactionNumber As Int32

    Private Print_TransactionSeries As String

    Private Print_Type As String

    Private Print_FilePath As String

    Private Print_Mode As String

    Private Print_ImagePath As String

    Private Con As DbConnection

    Private ParamTable As Hashtable

    ''' <summary>
    ''' Returns the RWBill4Cafe template as Object, and rethrows any exception. Each XML attribute
    ''' read here uses .Value directly, so a missing attribute in any returned XML fails with a
    ''' NullReferenceException.
    ''' </summary>
    Public Function CreatePrint() As Object Implements Interfaces.IISPrint.CreatePrint
        Dim AddressString As New StringBuilder

        Try
            Dim objTemplate As New RWBill4Cafe
            ParamTable = New Hashtable
            ' The connection is opened before the ISBillHelper calls, because they receive Con and
            ' are expected to query through it.
            Con = Helper.GetConnection()
            Con.Open()
            Dim tempXml As String = Helper.GetResult4StoredProcedure("ssp_GetStoreDetails4PrintOut", StoreCode)
            Dim StoreDetailsXml As XmlDocument
            ' The stored procedure result is treated as XML only when it contains the
            ' <StoreDetails> marker. Any other text is taken as an error message and rethrown with
            ' the procedure name appended.
            If tempXml.Contains("<StoreDetails>") Then
                StoreDetailsXml = New XmlDocument
                StoreDetailsXml.LoadXml(tempXml)
            Else
                Throw New ApplicationException(tempXml + "-ssp_GetStoreDetails4PrintOut")
            End If
            Dim StoreNode As XmlNode = StoreDetailsXml.SelectSingleNode("//StoreDetails/Store")
            ' Both the value precision and the rate precision come from the same Precision
            ' attribute of the store node. They are later passed together to
            ' GetBillCopyDetail4Print.
            Dim ProductValPrecision As String = StoreNode.Attributes("Precision").Value
            Dim ProductRatePrecision As String = StoreNode.Attributes("Precision").Value
            ParamTable.Add("BDate", TransactionDate)
            ParamTable.Add("BSeries", TransactionSeries)
            ParamTable.Add("BNumber", TransactionNumber)
            ParamTable.Add("SCode", StoreCode)

            ' The printed bill number is the series text followed directly by the number; for
            ' example, series "A" and number 125 give "A125".
            Dim BillNumber As String = TransactionSeries & TransactionNumber

            Dim ResultBillCopyHeader As String = ISBillHelper.GetBillCopyHeader4Print(Con, ParamTable)
            ParamTable.Add("BDate", TransactionDate)
            ParamTable.Add("BSeries", TransactionSeries)
            ParamTable.Add("BNumber", TransactionNumber)
            ParamTable.Add("SCode", Print_StoreCode)

            Dim ResultBillCopyDetail As String = ISBillHelper.GetBillCopyDetail4Print(Con, ParamTable, ProductValPrecision, ProductRatePrecision)

            Dim BillCopyHeaderDoc As XmlDocument
            Dim BillCopyDetailDoc As XmlDocument
            If ResultBillCopyHeader.Contains("<BillInfo>") Then
                BillCopyHeaderDoc = New XmlDocument
                BillCopyHeaderDoc.LoadXml(ResultBillCopyHeader)
            Else
                Throw New ApplicationException(ResultBillCopyHeader + " - ssp_BillCopyHeader4Print")
            End If
            If ResultBillCopyDetail.Contains("<BillInfo>") Then
                BillCopyDetailDoc = New XmlDocument
                BillCopyDetailDoc.LoadXml(ResultBillCopyDetail)
            Else
                Throw New ApplicationException(ResultBillCopyDetail + " - ssp_BillCopyDetail4Print")
            End If

            ' The detail XML, already confirmed to contain <BillInfo>, is also loaded into a
            ' DataSet. Its first table supplies the product rows for tax totals, padding and
            ' binding.
            Dim readStream As StringReader = New StringReader(ResultBillCopyDetail)
            Dim DS As DataSet = New DataSet("Products")
            DS.ReadXml(readStream)

            Dim billHeaderNode As XmlNode = BillCopyHeaderDoc.DocumentElement.SelectSingleNode("//BillInfo/BillHeader")
            Dim storeBrandName As String
            ' The heading uses StoreBrandName when it is non-empty and falls back to StoreName
            ' otherwise.
            If StoreNode.Attributes("StoreBrandName").Value <> "" Then
                storeBrandName = StoreNode.Attributes("StoreBrandName").Value
            Else
                storeBrandName = StoreNode.Attributes("StoreName").Value
            End If
            ' The signature line also follows StoreBrandName. When that is empty, the text comes
            ' from the Setup record with SetupId 1, read over the open connection.
            If StoreNode.Attributes("StoreBrandName").Value <> "" Then
                objTemplate.lblsignfor.Text = "For  " + StoreNode.Attributes("StoreBrandName").Value
            Else
                'For Local Franchisee
                Dim setup As New Data4Sql.Setup("SetupId='1'", Con)
                objTemplate.lblsignfor.Text = setup.Information
            End If


            ' Server.MapPath resolves paths relative to the current web request, so this code
            ' needs HttpContext.Current to be set. The logo is loaded only if the file exists, and
            ' the picture box keeps its design-time image otherwise.
            If System.IO.File.Exists(System.Web.HttpContext.Current.Server.MapPath("../images/ISLogo.jpg")) Then
                objTemplate.XrPictureBox1.Image = Image.FromFile(System.Web.HttpContext.Current.Server.MapPath("../images/ISLogo.jpg"))

            End If

            Dim termsPath As String = Nothing

            If System.IO.File.Exists(System.Web.HttpContext.Current.Server.MapPath("..\isprint\Terms\Terms.txt")) = True Then

                termsPath = System.Web.HttpContext.Current.Server.MapPath("..\isprint\Terms\Terms.txt")
            End If
            ' The terms text is loaded only when the file exists. Otherwise the declaration label
            ' is left as designed.
            If termsPath IsNot Nothing Then
                Using sr As New StreamReader(termsPath)
                    objTemplate.lblDeclaration.Text = sr.ReadToEnd()

                End Using
            End If
            ' billHeaderNode comes from the header document. It must carry Transport,
            ' CustomerCode, BillDate, GrossAmount, ROD, TotalQuantity, BillAmount, DiscountAmount
            ' and TotalVAT.
            objTemplate.CellDespatch.Text = "Despatched Through  : " & billHeaderNode.Attributes("Transport").Value

            Dim cityName As String = StoreNode.Attributes("CityName").Value
            objTemplate.cellStoreBrandName.Text = storeBrandName
            Dim storeAddress As StringBuilder = New StringBuilder()
            ' The store address block always starts with StoreName and always includes the "city -
            ' pincode" line. Address lines, e-mail, phone, fax, TIN and CST are added only when
            ' non-empty, each ending with a line break.
            storeAddress.Append(StoreNode.Attributes("StoreName").Value + vbCrLf)
            If StoreNode.Attributes("Address1").Value <> "" Then
                storeAddress.Append(StoreNode.Attributes("Address1").Value + "," + vbCrLf)
            End If
            If StoreNode.Attributes("Address2").Value <> "" Then
                storeAddress.Append(StoreNode.Attributes("Address2").Value + "," + vbCrLf)
            End If
            If StoreNode.Attributes("Address3").Value <> "" Then
                storeAddress.Append(StoreNode.Attributes("Address3").Value + "," + vbCrLf)
            End If
            storeAddress.Append((cityName + " - ") & StoreNode.Attributes("Pincode").Value + vbCrLf)
            If StoreNode.Attributes("Email").Value <> "" Then
                storeAddress.Append("E-mail : " & StoreNode.Attributes("Email").Value + vbCrLf)
            End If

            If StoreNode.Attributes("LandLine").Value <> "" Then
                storeAddress.Append("Phone : " & StoreNode.Attributes("LandLine").Value + vbCrLf)
            End If
            If StoreNode.Attributes("Fax").Value <> "" Then
                storeAddress.Append("Fax : " & StoreNode.Attributes("Fax").Value + vbCrLf)
            End If
            If StoreNode.Attributes("TINNumber").Value <> "" Then
                storeAddress.Append("TIN : " + StoreNode.Attributes("TINNumber").Value + vbCrLf)
            End If
            If StoreNode.Attributes("CSTNumber").Value <> "" Then
                storeAddress.Append("CST : " & StoreNode.Attributes("CSTNumber").Value + vbCrLf)
            End If
            objTemplate.CellStoreAddress.Text = storeAddress.ToString()
            ' Val turns a missing or non-numeric CustomerCode into 0, which skips the customer
            ' section. The customer's details are fetched with the same store-details procedure,
            ' keyed by the customer code instead of the store code.
            If Val(billHeaderNode.Attributes("CustomerCode").Value) <> 0 Then
                ' Set Shipped Addr
                tempXml = Helper.GetResult4StoredProcedure("ssp_GetStoreDetails4PrintOut", billHeaderNode.Attributes("CustomerCode").Value)
                If tempXml.Contains("<StoreDetails>") Then
                    StoreDetailsXml = New XmlDocument
                    StoreDetailsXml.LoadXml(tempXml)
                Else
                    Throw New ApplicationException(tempXml + "-ssp_GetStoreDetails4PrintOut")
                End If
                ' StoreNode and cityName are rebound to the customer here. From this point on they
                ' describe the customer, not the issuing store, which the next block depends on.
                StoreNode = StoreDetailsXml.SelectSingleNode("//StoreDetails/Store")
                cityName = StoreNode.Attributes("CityName").Value
                objTemplate.CellDesgination.Text = "Destination : " & cityName
            End If

            ' Builds the customer name and address from the rebound StoreNode. Unlike the store
            ' block, the city line is skipped when cityName is empty.
            If Val(billHeaderNode.Attributes("CustomerCode").Value) <> 0 Then
                objTemplate.cellCustomerName.Text = StoreNode.Attributes("StoreName").Value
                If StoreNode.Attributes("Address1").Value <> "" Then
                    AddressString.Append(StoreNode.Attributes("Address1").Value + "," + vbCrLf)
                End If
                If StoreNode.Attributes("Address2").Value <> "" Then
                    AddressString.Append(StoreNode.Attributes("Address2").Value + "," + vbCrLf)
                End If
                If StoreNode.Attributes("Address3").Value <> "" Then
                    AddressString.Append(StoreNode.Attributes("Address3").Value + "," + vbCrLf)
                End If
                If cityName <> "" Then
                    AddressString.Append((cityName + " - ") & StoreNode.Attributes("Pincode").Value + vbCrLf)
                End If
                If StoreNode.Attributes("Email").Value <> "" Then
                    AddressString.Append("E-mail : " & StoreNode.Attributes("Email").Value + vbCrLf)
                End If

                If StoreNode.Attributes("LandLine").Value <> "" Then
                    AddressString.Append("Phone : " & StoreNode.Attributes("LandLine").Value + vbCrLf)
                End If
                If StoreNode.Attributes("Fax").Value <> "" Then
                    AddressString.Append(" Fax : " & StoreNode.Attributes("Fax").Value + vbCrLf)
                End If
                If StoreNode.Attributes("TINNumber").Value <> "" Then
                    AddressString.Append(" TIN : " & StoreNode.Attributes("TINNumber").Value + vbCrLf)
                End If
                If StoreNode.Attributes("CSTNumber").Value <> "" Then
                    AddressString.Append(" CST : " & StoreNode.Attributes("CSTNumber").Value + vbCrLf)
                End If
                objTemplate.cellCusAddress.Text = AddressString.ToString()
            End If
            ' Each distinct Tax value becomes one row holding the summed TaxAmount. TaxDesc is the
            ' primary key, so Rows.Find can locate an existing row. For example, two product rows
            ' with the same Tax value and amounts 10 and 4 leave one TaxTable row holding 14.
            Dim dtTax As DataTable = New DataTable("TaxTable")
            dtTax.Columns.Add(New DataColumn("TaxDesc", GetType(String)))
            dtTax.Columns.Add(New DataColumn("TaxAmt", GetType(Decimal)))
            Dim primaryKey(1) As DataColumn
            primaryKey(0) = dtTax.Columns("TaxDesc")
            dtTax.PrimaryKey = primaryKey
            Dim findRow As DataRow
            For Each row As DataRow In DS.Tables(0).Rows
                findRow = dtTax.Rows.Find(row("Tax"))
                If findRow IsNot Nothing Then
                    ' Val converts both the stored total and the new amount to Double before
                    ' adding, so a blank amount counts as 0.
                    findRow.Item(1) = Val(findRow(1)) + Val(row("TaxAmount"))
                Else
                    '' add new
                    findRow = dtTax.NewRow()
                    findRow(0) = row("Tax")
                    findRow(1) = row("TaxAmount")
                    dtTax.Rows.Add(findRow)
                End If
                dtTax.AcceptChanges()

            Next
            ' When there are fewer than 20 product rows, empty rows are appended until the count
            ' reaches 15. For example, 4 rows get 11 blank rows for a total of 15, while 15 to 19
            ' rows get none because the loop range is empty.
            Dim numOfRows As Double = DS.Tables(0).Rows.Count
            If numOfRows < 20 Then
                For i As Integer = 1 To (15 - numOfRows)
                    Dim dr As DataRow = DS.Tables(0).NewRow()
                    DS.Tables(0).Rows.Add(dr)
                Next
            End If

            ' This precision string is used as the format string for the Price and PDiscountPer
            ' bindings below.
            Dim ReportRatePrecision As String = Helper.GetPrecision4Reports
            ' Bill No / Date
            objTemplate.CellDCNo.Text = "CST/VAT/TAX : " & BillNumber
            objTemplate.CellDate.Text = " Invoice Date : " & billHeaderNode.Attributes("BillDate").Value

            'bind
            objTemplate.DataSource = DS
            ' The report is bound to the DataSet with member "Products". Each cell binds to a
            ' "Products." column path, so the detail XML must yield those column names.
            objTemplate.DataMember = "Products"

            objTemplate.cellProductCode.DataBindings.Add("Text", DS, "Products.ProductCode")
            objTemplate.cellProductName.DataBindings.Add("Text", DS, "Products.ProductName")
            objTemplate.cellpmrp.DataBindings.Add("Text", DS, "Products.MRP")
            objTemplate.cellQty.DataBindings.Add("Text", DS, "Products.Quantity")
            objTemplate.celltax.DataBindings.Add("Text", DS, "Products.Tax")

            objTemplate.cellRate.DataBindings.Add("Text", DS, "Products.Price", ReportRatePrecision)
            objTemplate.cellProdDisc.DataBindings.Add("Text", DS, "Products.PDiscountPer", ReportRatePrecision)
            objTemplate.cellAmount.DataBindings.Add("Text", DS, "Products.GrossAmount") 'amt
            objTemplate.cellUnitDesc.DataBindings.Add("Text", DS, "Products.UnitDescription")

            ' The total shown is GrossAmount minus ROD. For example, 1000.40 and 0.40 give
            ' "1000.00", since the "FIXED" format prints two decimal places.
            objTemplate.CellTotalAmount.Text = Format(Val(billHeaderNode.Attributes("GrossAmount").Value) - Val(billHeaderNode.Attributes("ROD").Value), "FIXED")
            objTemplate.cellTotalQty.Text = Val(billHeaderNode.Attributes("TotalQuantity").Value)
            ' AmountInWords receives the raw BillAmount attribute text, not the Val-converted
            ' number.
            objTemplate.CellAmountInWords.Text = Helper.AmountInWords(billHeaderNode.Attributes("BillAmount").Value)
            objTemplate.cellTotal.Text = Format(Val(billHeaderNode.Attributes("BillAmount").Value), "FIXED")
            objTemplate.celldiscount.Text = Format(Val(billHeaderNode.Attributes("DiscountAmount").Value), "FIXED")
            objTemplate.cellrod.Text = Format(Val(billHeaderNode.Attributes("ROD").Value), "FIXED")
            ' CellTaxAmt1 is set from the header's TotalVAT, not from dtTax, and only on the first
            ' pass. It is filled once when at least one tax row exists and left unchanged when
            ' dtTax is empty.
            For i As Integer = 0 To (dtTax.Rows.Count - 1)
                If i = 0 Then
                    objTemplate.CellTaxAmt1.Text = Format(Val(billHeaderNode.Attributes("TotalVAT").Value), "FIXED")

                End If
            Next
            Return objTemplate
        Catch ex As Exception
            Throw ex
        Finally
            ' The connection is closed and the parameter table cleared whether the method returns
            ' or throws. Both fields are created again at the start of the next call.
            If Con IsNot Nothing Then
                Con.Close()
            End If
            If ParamTable IsNot Nothing Then
                ParamTable.Clear()
            End If
        End Try


    End Function

    ''' <summary>
    ''' Set by the caller before CreatePrint. Of these properties, only StoreCode, TransactionDate,
    ''' TransactionSeries and TransactionNumber are read by CreatePrint; FilePath, Mode,
    ''' TerminalNumber and Type are stored but not used in this class.
    ''' </summary>
    Public Property FilePath() As String Implements Interfaces.IISPrint.FilePath
        Get
            Return Print_FilePath
        End Get
        Set(ByVal Value As String)
            Print_FilePath = Value
        End Set
    End Property

    Public Property Mode() As String Implements Interfaces.IISPrint.Mode
        Get
            Return Print_Mode
        End Get
        Set(ByVal Value As String)
            Print_Mode = Value
        End Set
    End Property

    ''' <summary>
    ''' StoreCode keys the store-details procedure and is passed as the SCode parameter to the bill
    ''' header query.
    ''' </summary>
    Public Property StoreCode() As Int32 Implements Interfaces.IISPrint.StoreCode
        Get
            Return Print_StoreCode
        End Get
        Set(ByVal Value As Int32)
            Print_StoreCode = Value
        End Set
    End Property

    Public Property TerminalNumber() As Int32 Implements Interfaces.IISPrint.TerminalNumber
        Get
            Return Print_TerminalNumber
        End Get
        Set(ByVal Value As Int32)
            Print_TerminalNumber = Value
        End Set
    End Property

    Public Property TransactionDate() As Date Implements Interfaces.IISPrint.TransactionDate
        Get
            Return Print_TransactionDate
        End Get
        Set(ByVal Value As Date)
            Print_TransactionDate = Value
        End Set
    End Property

    Public Property TransactionNumber() As Int32 Implements Interfaces.IISPrint.TransactionNumber
        Get
            Return Print_TransactionNumber
        End Get
        Set(ByVal Value As Int32)
            Print_TransactionNumber = Value
        End Set
    End Property

    ''' <summary>
    ''' TransactionSeries and TransactionNumber are sent separately as BSeries and BNumber, and
    ''' concatenated for the printed bill number.
    ''' </summary>
    Public Property TransactionSeries() As String Implements Interfaces.IISPrint.TransactionSeries
        Get
            Return Print_TransactionSeries
        End Get
        Set(ByVal Value As String)
            Print_TransactionSeries = Value
        End Set
    End Property

    Public Property Type() As String Implements Interfaces.IISPrint.Type
        Get
            Return Print_Type
        End Get
        Set(ByVal Value As String)
            Print_Type = Value
        End Set
    End Property
End Class
