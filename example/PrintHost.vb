' The web application's part in printing a bill, and no more: an ASP.NET application domain over the site
' folder, the current request of a page in it, the plug-in created as an IISPrint, and what its report holds,
' as text.
Imports System.IO
Imports System.Text
Imports System.Web
Imports System.Web.Hosting
Imports DevExpress.XtraReports.UI
Imports Fennoren.InternalSales.Transaction
Imports Fennoren.Shopaid.Interfaces

Public Class PrintHost
    Inherits MarshalByRefObject

    ''' <summary>The page that prints: the plug-in maps its logo and terms files from it.</summary>
    Public Const PrintPage As String = "isprint/Print.aspx"

    ''' <summary>A host in a new application domain over siteDir, whose web.config holds the settings and whose bin folder holds this assembly.</summary>
    Public Shared Function Create(ByVal siteDir As String) As PrintHost
        Return CType(ApplicationHost.CreateApplicationHost(GetType(PrintHost), "/", siteDir), PrintHost)
    End Function

    ''' <summary>Prints the bill and returns what the report holds; the plug-in's errors come through as they are.</summary>
    Public Function Print(ByVal storeCode As Int32, ByVal series As String, ByVal number As Int32, ByVal billDate As Date) As String
        HttpContext.Current = New HttpContext(New PageRequest(PrintPage))
        Dim plugin As IISPrint = New CafeISPrint
        plugin.StoreCode = storeCode
        plugin.TransactionSeries = series
        plugin.TransactionNumber = number
        plugin.TransactionDate = billDate
        Return Describe(CType(plugin.CreatePrint(), XtraReport))
    End Function

    ''' <summary>
    ''' "Name: text" for every control whose text is set, band by band, the picture box's image, then a
    ''' "Line:" for each row of the report's data, with the values that the bound cells (the detail band's) show.
    ''' </summary>
    Private Shared Function Describe(ByVal report As XtraReport) As String
        Dim text As New StringBuilder
        Dim boundCells As New List(Of XRControl)
        For Each band As XRControl In report.Bands
            Describe(band, text, boundCells)
        Next
        For Each row As DataRow In CType(report.DataSource, DataSet).Tables(report.DataMember).Rows
            Dim values As New List(Of String)
            For Each cell As XRControl In boundCells
                Dim binding As XRBinding = cell.DataBindings(0)
                Dim column As String = binding.DataMember.Substring(binding.DataMember.LastIndexOf("."c) + 1)
                values.Add(String.Format(If(binding.FormatString = "", "{0}", binding.FormatString), row(column)))
            Next
            text.AppendLine("Line: " & String.Join(" | ", values))
        Next
        Return text.ToString()
    End Function

    Private Shared Sub Describe(ByVal control As XRControl, ByVal text As StringBuilder, ByVal boundCells As List(Of XRControl))
        If Not String.IsNullOrEmpty(control.Text) Then
            text.AppendLine(control.Name & ": " & control.Text)
        End If
        If TypeOf control Is XRPictureBox AndAlso CType(control, XRPictureBox).Image IsNot Nothing Then
            Dim image As System.Drawing.Image = CType(control, XRPictureBox).Image
            text.AppendLine(control.Name & ": image " & image.Width & "x" & image.Height)
        End If
        If control.DataBindings.Count > 0 Then
            boundCells.Add(control)
        End If
        For Each child As XRControl In control.Controls
            Describe(child, text, boundCells)
        Next
    End Sub

    ''' <summary>The request of a page below the site's root. Mono's SimpleWorkerRequest takes only the first segment of a page's path as its file path.</summary>
    Private Class PageRequest
        Inherits SimpleWorkerRequest

        Private ReadOnly page As String

        Public Sub New(ByVal page As String)
            MyBase.New(page, "", New StringWriter)
            Me.page = page
        End Sub

        Public Overrides Function GetFilePath() As String
            Return "/" & page
        End Function

        Public Overrides Function GetPathInfo() As String
            Return ""
        End Function
    End Class

End Class
