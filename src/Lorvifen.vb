' Builds a printable transfer-in note. CreatePrint uses one connection to read the transfer
' header, the product lines and the details of both stores, then fills an RTIPrint4Lorvifen report
' and returns it as Object. The store in StoreCode supplies the From labels, the commission and
' the precision. The store set through FromStoreCode supplies the To labels. Both store codes,
' together with the transaction date, series and number, key the header, detail and product
' queries. Product lines get a serial number, a rate lowered by the commission and an amount; they
' are padded to 15 rows and bound to the report cells, and their totals fill the footer.
' GetDateTime shifts the server clock by a minute offset that it finds through GetTimeDiff or the
' web config.
Imports System.Data.SqlClient
Imports System.Data.OleDb
Imports Fennoren.Shopaid.Interfaces
Imports Fennoren.Web.Help
Imports System.Globalization
Imports Fennoren.Shopaid.Data4Sql
Imports System.Web.HttpContext
Imports System.IO
Imports System.Text
Imports Fennoren.Web.Util4TIPrint

''' <summary>
''' Builds the transfer-in print as an RTIPrint4Lorvifen report. The ITIPrint properties and
''' FromStoreCode must be set before CreatePrint is called.
''' </summary>
Public Class Lorvifen
    Implements ITIPrint

    ''' <summary>
    ''' Every step of CreatePrint uses this connection. GetTimeDiff opens a connection of its own
    ''' and never touches this one.
    ''' </summary>
    Private Con As System.Data.Common.DbConnection
    Private Cmd As System.Data.Common.DbCommand



    ''' <summary>
    ''' StepMarker holds a marker for the last step reached. Any failure is rethrown as an
    ''' ApplicationException whose message carries that marker and the original message, so keep
    ''' markers unique when adding steps.
    ''' </summary>
    Function CreatePrint() As Object Implements ITIPrint.CreatePrint
        Dim StepMarker As String = ""
        Try
            StepMarker = "1"
            Con = GetConnection()
            ' An already open connection is used as it is; otherwise it is opened here. It is
            ' closed once the print is made or fails.
            If Con.State <> ConnectionState.Open Then
                Con.Open()
            End If
            StepMarker = "2"

            ' The filter puts the code straight after "StoreCode=", so code 12 gives
            ' "StoreCode=12". This store's Precision becomes the report's Precision parameter.
            Dim Store As New Fennoren.Shopaid.Data4Sql.Store("StoreCode=" & Print_StoreCode, Con)
            StepMarker = "3"
            Dim precisionFnc As String = GetPrecision4FormatFnc(Store.Precision)
            Dim precisionQty As String = Fennoren.Web.Help.Helper.GetPrecision4XtraReportQty(Con, False, Print_StoreCode, False, Nothing, False, Nothing)


            StepMarker = "4"
            ' The header query and the detail query get the same five keys, except for the date.
            ' The header helper receives it as FDate and the detail helper as gDate. FSCode is the
            ' store set through FromStoreCode.
            Dim HdrDetails As New Hashtable
            Dim DtlDetails As New Hashtable
            HdrDetails.Add("FDate", Print_TransactionDate)
            HdrDetails.Add("gNumber", Print_TransactionNumber)
            HdrDetails.Add("gSeries", Print_TransactionSeries)
            HdrDetails.Add("SCode", Print_StoreCode)
            HdrDetails.Add("FSCode", Print_ToStoreCode)

            StepMarker = "5"
            Dim XMLHeader As String = TIPrintHelper.GetTransferInCopyHeader4Print(Con, HdrDetails)

            StepMarker = "6"
            DtlDetails.Add("gDate", Print_TransactionDate)
            DtlDetails.Add("gNumber", Print_TransactionNumber)
            DtlDetails.Add("gSeries", Print_TransactionSeries)
            DtlDetails.Add("SCode", Print_StoreCode)
            DtlDetails.Add("FSCode", Print_ToStoreCode)

            StepMarker = "7"
            Dim XMLDetail As String = TIPrintHelper.GetTransferInCopyDetail4Print(Con, DtlDetails, 0, "0.00")
            StepMarker = "8"

            StepMarker = "9"
            ' The commission percentage comes from the StoreCode store, and the product loop uses
            ' it to lower each MRP.
            Dim StoreObj As New Fennoren.Shopaid.Data4Sql.Store("StoreCode=" & Print_StoreCode, Con)
            Dim commisionPercentage As Double = StoreObj.CommissionPercentage
            Dim ClientName As String = ""
            ' The procedure returns the store as XML text. Any reply without a <StoreDetails>
            ' element is treated as an error text and thrown as the reply, a hyphen and the
            ' procedure name.
            Dim strFromStoreDetails As String = GetResult4StoredProcedure("ssp_GetStoreDetails4PrintOut", Print_StoreCode)
            Dim FromAddress1, FromAddress2, FromAddress3, FromLandLine, FromStoreBrand, FromStoreName, FromTinNumber, FromCSTNumber, FromCityName, FromPinCode As String
            Dim xmlStoreDoc As System.Xml.XmlDocument
            Dim xmlStoreElement As Xml.XmlNode
            StepMarker = "10"
            If strFromStoreDetails.Contains("<StoreDetails>") Then
                xmlStoreDoc = New Xml.XmlDocument
                ' With no resolver, LoadXml does not fetch any external DTD or entity that the
                ' text refers to.
                xmlStoreDoc.XmlResolver = Nothing
                xmlStoreDoc.LoadXml(strFromStoreDetails)
            Else
                Throw New ApplicationException(strFromStoreDetails & "-" & "ssp_GetStoreDetails4PrintOut")
            End If
            StepMarker = "11"
            ' Only the first Store element is read. If there is none, the node is Nothing, and the
            ' attribute reads below fail under step 12.
            xmlStoreElement = xmlStoreDoc.SelectSingleNode("//StoreDetails/Store")
            StepMarker = "12"
            ' Each of these attributes must be present, even if empty. Attributes returns Nothing
            ' for a missing name, and reading its Value then fails the step.
            FromAddress1 = xmlStoreElement.Attributes("Address1").Value
            FromAddress2 = xmlStoreElement.Attributes("Address2").Value
            FromAddress3 = xmlStoreElement.Attributes("Address3").Value
            FromLandLine = xmlStoreElement.Attributes("LandLine").Value
            ' The client name is the fallback for the From store name and the footer, and it also
            ' picks the folder searched for the terms file.
            ClientName = Fennoren.Shopaid.Data4Sql.Setup.GetClientName(Con)
            FromStoreBrand = xmlStoreElement.Attributes("StoreBrandName").Value
            FromStoreName = xmlStoreElement.Attributes("StoreName").Value
            FromTinNumber = xmlStoreElement.Attributes("TINNumber").Value
            FromCSTNumber = xmlStoreElement.Attributes("CSTNumber").Value
            FromCityName = xmlStoreElement.Attributes("CityName").Value
            FromPinCode = xmlStoreElement.Attributes("Pincode").Value
            StepMarker = "13"

            ' The same procedure and the same checks are applied to the FromStoreCode store, and
            ' its values fill the To labels.
            Dim strToStoreDetails As String = GetResult4StoredProcedure("ssp_GetStoreDetails4PrintOut", Print_ToStoreCode)
            Dim ToAddress1, ToAddress2, ToAddress3, ToStoreName, ToTINNumber, ToCSTNumber, ToLandLine, ToStoreBrandName, ToCityName, ToPinCode As String

            Dim xmlStoreDocTo As System.Xml.XmlDocument
            Dim xmlStoreElementTo As Xml.XmlNode
            StepMarker = "14"
            If strToStoreDetails.Contains("<StoreDetails>") Then
                xmlStoreDocTo = New Xml.XmlDocument
                xmlStoreDocTo.XmlResolver = Nothing
                xmlStoreDocTo.LoadXml(strToStoreDetails)
            Else
                Throw New ApplicationException(strToStoreDetails & "-" & "ssp_GetStoreDetails4PrintOut")
            End If
            StepMarker = "15"
            xmlStoreElementTo = xmlStoreDocTo.SelectSingleNode("//StoreDetails/Store")
            StepMarker = "16"
            ToAddress1 = xmlStoreElementTo.Attributes("Address1").Value
            ToAddress2 = xmlStoreElementTo.Attributes("Address2").Value
            ToAddress3 = xmlStoreElementTo.Attributes("Address3").Value
            ToStoreName = xmlStoreElementTo.Attributes("StoreName").Value
            ToTINNumber = xmlStoreElementTo.Attributes("TINNumber").Value
            ToCSTNumber = xmlStoreElementTo.Attributes("CSTNumber").Value
            ToLandLine = xmlStoreElementTo.Attributes("LandLine").Value
            ToStoreBrandName = xmlStoreElementTo.Attributes("StoreBrandName").Value
            ToCityName = xmlStoreElementTo.Attributes("CityName").Value
            ToPinCode = xmlStoreElementTo.Attributes("Pincode").Value
            StepMarker = "17"
            Dim XMLHeaderDoc As New Xml.XmlDocument
            XMLHeaderDoc.XmlResolver = Nothing
            XMLHeaderDoc.LoadXml(XMLHeader)
            StepMarker = "18"
            Dim XMLHeaderElement As Xml.XmlNode

            ' Because the XPath starts with //, it searches the whole document. The first
            ' TransferIn element found supplies the indent number and date used at step 39.
            XMLHeaderElement = XMLHeaderDoc.DocumentElement.SelectSingleNode("//TransferInCopy/TransferIn")

            Dim Terms As String
            StepMarker = "19"
            Terms = Fennoren.Web.Help.Helper.GetOptionValue(1, 27, Print_StoreCode, Con, Nothing)
            StepMarker = "20"
            Dim xtraReportTI As New RTIPrint4Lorvifen()
            StepMarker = "21"
            xtraReportTI.Parameters("Precision").Value = precisionFnc
            StepMarker = "22"
            Dim strToStoreAddress As New StringBuilder
            StepMarker = "23"
            ' A non-empty brand name wins. Otherwise StoreName is shown, and it may be empty as
            ' well.
            If ToStoreBrandName <> "" Then
                xtraReportTI.lblToStoreName.Text = ToStoreBrandName
            Else
                xtraReportTI.lblToStoreName.Text = ToStoreName
            End If
            ' Address1 has a label of its own. Address2, Address3 and the city line share one
            ' multi-line label, each ending in CrLf, so that label ends with a break whenever any
            ' part is present.
            If ToAddress1 <> "" Then
                xtraReportTI.lblToAddress1.Text = ToAddress1
            End If
            StepMarker = "24"
            If ToAddress2 <> "" Then
                strToStoreAddress.Append(ToAddress2)
                strToStoreAddress.Append(vbCrLf)
            End If
            StepMarker = "25"
            If ToAddress3 <> "" Then
                strToStoreAddress.Append(ToAddress3)
                strToStoreAddress.Append(vbCrLf)
            End If
            ' City and pincode share one line: "City" and "100001" give "City - 100001". A pincode
            ' without a city is dropped.
            If ToCityName <> "" Then
                If ToPinCode <> "" Then
                    strToStoreAddress.Append(ToCityName & " - " & ToPinCode)
                    strToStoreAddress.Append(vbCrLf)
                Else
                    strToStoreAddress.Append(ToCityName)
                    strToStoreAddress.Append(vbCrLf)
                End If
            End If
            StepMarker = "25.1"
            xtraReportTI.lblToAddress2.Text = strToStoreAddress.ToString
            StepMarker = "26"

            ' When the phone, TIN or CST value is empty, the label keeps the text it has in the
            ' report design.
            If ToLandLine <> "" Then
                xtraReportTI.lblToStorePhone.Text = ToLandLine
            End If
            StepMarker = "27"
            If ToTINNumber <> "" Then
                xtraReportTI.lblToStoreTin.Text = ToTINNumber
            End If
            StepMarker = "28"
            If ToCSTNumber <> "" Then
                xtraReportTI.lblToStoreCST.Text = ToCSTNumber
            End If
            StepMarker = "29"


            StepMarker = "30"


            Dim strFromStoreAddress As New StringBuilder
            StepMarker = "31"
            ' Here the fallback is the client name from Setup rather than the store's name.
            If FromStoreBrand <> "" Then
                xtraReportTI.lblFromStoreName.Text = FromStoreBrand
            Else
                xtraReportTI.lblFromStoreName.Text = ClientName
            End If
            ' Unlike the To block, Address1 here joins the other lines in a single label.
            If FromAddress1 <> "" Then
                strFromStoreAddress.Append(FromAddress1)
                strFromStoreAddress.Append(vbCrLf)
            End If
            StepMarker = "32"
            If FromAddress2 <> "" Then
                strFromStoreAddress.Append(FromAddress2)
                strFromStoreAddress.Append(vbCrLf)
            End If
            StepMarker = "33"
            If FromAddress3 <> "" Then
                strFromStoreAddress.Append(FromAddress3)
                strFromStoreAddress.Append(vbCrLf)
            End If
            If FromCityName <> "" Then
                If FromPinCode <> "" Then
                    ' The city line ends with ". " and no line break, so the phone number follows
                    ' on the same line; AppendLine then closes the line, with or without a phone.
                    ' Example: "City - 100001. Phone : 12345". The TIN line ends with a break, but
                    ' CST comes last and has none.
                    strFromStoreAddress.Append(FromCityName & " - " & FromPinCode & ". ")
                Else
                    strFromStoreAddress.Append(FromCityName & ". ")
                End If
            End If
            StepMarker = "34"
            If FromLandLine <> "" Then
                ' Trim only strips spaces at the ends, so trailing spaces in the landline are not
                ' printed.
                strFromStoreAddress.Append(Trim("Phone : " & FromLandLine))
            End If
            strFromStoreAddress.AppendLine()

            StepMarker = "35"
            If FromTinNumber <> "" Then
                strFromStoreAddress.Append(Trim("VAT TIN Number : " & FromTinNumber))
                strFromStoreAddress.AppendLine()
            End If
            StepMarker = "36"
            If FromCSTNumber <> "" Then
                strFromStoreAddress.Append(Trim("CST TIN Number  : " & FromCSTNumber))
            End If

            StepMarker = "37"
            xtraReportTI.lblFromStoreDetails.Text = strFromStoreAddress.ToString
            StepMarker = "38"
            Dim ConsigneeDetails As New StringBuilder
            If FromAddress1 <> "" Then
                ConsigneeDetails.Append(FromAddress1 & ",")
            End If
            If FromAddress2 <> "" Then
                ConsigneeDetails.Append(FromAddress2 & ",")
            End If
            If FromAddress3 <> "" Then
                ConsigneeDetails.Append(FromAddress3 & ",")
            End If
            If FromCityName <> "" Then
                If FromPinCode <> "" Then
                    ConsigneeDetails.Append(FromCityName & " - " & FromPinCode)
                Else
                    ConsigneeDetails.Append(FromCityName)
                End If
            End If

            StepMarker = "39"
            ' Indent number and date are copied as the strings held in the header XML. The invoice
            ' number is the series followed by the number with no separator, so "TI" and 42 give
            ' "TI42".
            xtraReportTI.lblOrderNo.Text = XMLHeaderElement.Attributes("IndentNumber").Value
            xtraReportTI.lblOrderDate.Text = XMLHeaderElement.Attributes("IndentDate").Value
            xtraReportTI.lblInvoiceDate.Text = Format(Print_TransactionDate, "dd/MM/yy")
            xtraReportTI.lblInvoiceNo.Text = Print_TransactionSeries & Print_TransactionNumber

            StepMarker = "40"

            Dim datasetDetails As New System.Data.DataSet("ProductDetail")
            StepMarker = "41"
            Dim xmlStringReader As New StringReader(XMLDetail)
            StepMarker = "42"

            datasetDetails.ReadXml(xmlStringReader)

            StepMarker = "43"

            Dim dsProducts As DataSet = New DataSet
            Dim ht As New Hashtable
            ht.Add("gDate", Print_TransactionDate)
            ht.Add("gNumber", Print_TransactionNumber)
            ht.Add("gSeries", Print_TransactionSeries)
            ht.Add("SCode", Print_StoreCode)
            ht.Add("FSCode", Print_ToStoreCode)
            ht.Add("Mode", 1)
            ' With Mode set to 1, the procedure fills dsProducts. Its first table must be named
            ' Products, because the loop uses Tables(0) while the bindings below use the name
            ' Products.
            GetResult(Con, ht, "ssp_TransferInCopyDetailXML", True, Nothing, dsProducts, Nothing, Nothing)

            Dim siNo As Integer = 0
            ' The three computed columns are added after loading, so they start empty. The loop
            ' fills them for real rows, and padding rows keep them empty.
            Dim SiNoCol As New DataColumn("SiNo", System.Type.GetType("System.Int32"))
            Dim amtCol As New DataColumn("Amount", System.Type.GetType("System.Decimal"))
            Dim rateCol As New DataColumn("RateWithCommission", System.Type.GetType("System.Decimal"))
            dsProducts.Tables(0).Columns.Add(SiNoCol)
            dsProducts.Tables(0).Columns.Add(amtCol)
            dsProducts.Tables(0).Columns.Add(rateCol)
            Dim dRow As DataRow
            Dim commisionAmt As Double
            Dim AmtWithComm As Double
            Dim totalQty As Double
            ' For each row, the commission is MRP times the percentage over 100, the rate is MRP
            ' minus the commission, and the amount is the rate times Quantity. With MRP 500, 20
            ' percent and quantity 3, the commission is 100, the rate 400 and the amount 1200,
            ' which is added to the running amount total. A percentage of 0 leaves the rate equal
            ' to MRP.
            For Each dRow In dsProducts.Tables(0).Rows
                siNo += 1
                dRow("SiNo") = siNo
                commisionAmt = CDbl(dRow("MRP")) * commisionPercentage / 100
                dRow("RateWithCommission") = CDbl(dRow("MRP")) - commisionAmt
                totalQty += dRow("Quantity")
                dRow("Amount") = (dRow("RateWithCommission")) * dRow("Quantity")
                AmtWithComm = AmtWithComm + dRow("Amount")
            Next

            ' Short lists are padded with blank rows up to 15; for example, 4 products get 11
            ' blank rows. Lists of 15 or more rows are left as they are. The totals were summed
            ' above, so the blank rows add nothing.
            Dim cntrows As Double = dsProducts.Tables(0).Rows.Count
            If cntrows < 15 Then
                For i As Integer = 1 To 15 - cntrows
                    Dim dr As DataRow = dsProducts.Tables(0).NewRow
                    dsProducts.Tables(0).Rows.Add(dr)
                Next
            End If

            Dim TransPrecision As String
            Dim ReportPrecision As String
            TransPrecision = GetPrecision4Trans()
            ReportPrecision = GetPrecision4Reports()
            ' The report iterates the Products table, and every cell binding names its column
            ' through that same table.
            xtraReportTI.DataSource = dsProducts
            xtraReportTI.DataMember = "Products"


            xtraReportTI.cellSNo.DataBindings.Add("Text", dsProducts, "Products.SiNo")
            xtraReportTI.cellArticle.DataBindings.Add("Text", dsProducts, "Products.AlternateProductCodes")
            ' MRP, rate and amount are formatted with the reports' precision string. Serial
            ' number, article, size and quantity are bound without a format.
            xtraReportTI.cellMRP.DataBindings.Add("Text", dsProducts, "Products.MRP", ReportPrecision)
            xtraReportTI.cellSizeDetails.DataBindings.Add("Text", dsProducts, "Products.SizeDetails")
            xtraReportTI.cellQty.DataBindings.Add("Text", dsProducts, "Products.Quantity")
            xtraReportTI.cellRate.DataBindings.Add("Text", dsProducts, "Products.RateWithCommission", ReportPrecision)
            xtraReportTI.cellAmount.DataBindings.Add("Text", dsProducts, "Products.Amount", ReportPrecision)

            ' The "Fixed" named format gives at least one digit before the decimal point and
            ' exactly two after it, so 1200 prints as "1200.00". The grand total below uses the
            ' same format.
            xtraReportTI.cellTotalQty.Text = totalQty
            xtraReportTI.cellTotAmt.Text = Format(AmtWithComm, "Fixed")

            StepMarker = "44"
            xtraReportTI.lblGrandTotal.Text = Format(AmtWithComm, "Fixed")
            StepMarker = "45"
            ' The words are built from the same commission-adjusted total that the grand total
            ' shows.
            xtraReportTI.lblAmtWrds.Text = "Amount In Words : " & Fennoren.Web.Help.Helper.AmountInWords(Val(AmtWithComm))

            ' A terms file named after the store code is preferred over the client's shared
            ' Terms.rtf. If neither exists, lblterms keeps its design content.
            If File.Exists(System.Web.HttpContext.Current.Server.MapPath("/shopaid/transferinpages/transferins/" & ClientName & "/Terms/" & Print_StoreCode & ".rtf")) Then
                xtraReportTI.lblterms.LoadFile(System.Web.HttpContext.Current.Server.MapPath("/shopaid/transferinpages/transferins/" & ClientName & "/Terms/" & Print_StoreCode & ".rtf"))
            ElseIf File.Exists(System.Web.HttpContext.Current.Server.MapPath("/shopaid/transferinpages/transferins/" & ClientName & "/Terms/" & "Terms.rtf")) Then
                xtraReportTI.lblterms.LoadFile(System.Web.HttpContext.Current.Server.MapPath("/shopaid/transferinpages/transferins/" & ClientName & "/Terms/" & "Terms.rtf"))
            End If

            ' The footer signs for the From store's brand, or for the client name when the brand
            ' is empty. This is the same fallback rule as the From store name label.
            If FromStoreBrand <> "" Then
                xtraReportTI.lblFooterStoreBrand.Text = "For " & FromStoreBrand
            Else
                xtraReportTI.lblFooterStoreBrand.Text = "For " & ClientName
            End If
            Return xtraReportTI
        Catch ex As Exception
            ' Only the message is carried into the new exception. An ApplicationException thrown
            ' for a bad store reply is wrapped again, so its text appears after the step marker.
            Throw New ApplicationException("Error At: " & StepMarker & "       Error : " & ex.Message)
        Finally
            If Con IsNot Nothing Then Con.Close()
        End Try
    End Function

#Region "ITIPrint Members"

    Public Property FilePath() As String Implements ITIPrint.FilePath
        Get
            Return Print_FilePath
        End Get
        Set(ByVal value As String)
            Print_FilePath = value
        End Set
    End Property

    Public Property ImagePath() As String Implements ITIPrint.ImagePath
        Get
            Return Print_ImagePath
        End Get
        Set(ByVal value As String)
            Print_ImagePath = value
        End Set
    End Property

    Public Property Mode() As String Implements ITIPrint.Mode
        Get
            Return Print_Mode
        End Get
        Set(ByVal value As String)
            Print_Mode = value
        End Set
    End Property

    Private Print_FilePath As String
    Private Print_ImagePath As String

    Private Print_Mode As String

    ''' <summary>
    ''' This is the print's own store. It drives the From labels, the commission, the precision and
    ''' the terms file name, and GetTimeDiff uses it for its store lookup.
    ''' </summary>
    Private Print_StoreCode As Integer
    Public Property StoreCode() As Integer Implements ITIPrint.StoreCode
        Get
            Return Print_StoreCode
        End Get
        Set(ByVal value As Integer)
            Print_StoreCode = value
        End Set
    End Property

    Private Print_TerminalNumber As Integer
    Public Property TerminalNumber() As Integer Implements ITIPrint.TerminalNumber
        Get
            Return Print_TerminalNumber
        End Get
        Set(ByVal value As Integer)
            Print_TerminalNumber = value
        End Set
    End Property

    ''' <summary>
    ''' The header query receives it as FDate and the detail queries as gDate. It is printed as the
    ''' invoice date in dd/MM/yy form.
    ''' </summary>
    Private Print_TransactionDate As Date
    Public Property TransactionDate() As Date Implements ITIPrint.TransactionDate
        Get
            Return Print_TransactionDate
        End Get
        Set(ByVal value As Date)
            Print_TransactionDate = value
        End Set
    End Property

    Private Print_TransactionNumber As Integer
    Public Property TransactionNumber() As Integer Implements ITIPrint.TransactionNumber
        Get
            Return Print_TransactionNumber
        End Get
        Set(ByVal value As Integer)
            Print_TransactionNumber = value
        End Set
    End Property

    ''' <summary>
    ''' Sent as gSeries to each query, and put in front of the number in the invoice number label.
    ''' </summary>
    Private Print_TransactionSeries As String
    Public Property TransactionSeries() As String Implements ITIPrint.TransactionSeries
        Get
            Return Print_TransactionSeries
        End Get
        Set(ByVal value As String)
            Print_TransactionSeries = value
        End Set
    End Property
    ''' <summary>
    ''' Holds the other store of the transfer. Only the FromStoreCode setter assigns it, and
    ''' CreatePrint sends it as FSCode and prints its details in the To labels.
    ''' </summary>
    Private Print_ToStoreCode As Integer
    Public Property FromStoreCode() As Integer
        Get
            Return Print_ToStoreCode
        End Get
        Set(ByVal value As Integer)
            Print_ToStoreCode = value
        End Set
    End Property
    Private Print_Type As String
    Public Property Type() As String Implements ITIPrint.Type
        Get
            Return Print_Type
        End Get
        Set(ByVal value As String)
            Print_Type = value
        End Set
    End Property

#End Region

#Region "getDateTime()"

    ''' <summary>
    ''' Being Shared, it has no store code of its own. It goes through a new UtilPage and keeps only
    ''' the date part, with the time set to midnight.
    ''' </summary>
    Public Shared Function GetDateOnly() As Date
        Try
            Dim up As New UtilPage
            Return up.GetDateTime.Date
        Catch ex As Exception
            Throw ex
        End Try
    End Function

    ''' <summary>
    ''' The offset is in minutes. It comes from the store or option setting first, and from the web
    ''' config only when that is empty; if both are empty, an exception is thrown.
    ''' </summary>
    Function GetDateTime() As Date
        Dim timeDiff As String
        Dim adjustedDate As Date

        Try
            ' timeDiff starts as Nothing, which VB compares equal to "", so GetTimeDiff is always
            ' called.
            If timeDiff = "" Then
                timeDiff = GetTimeDiff()
            End If

            If timeDiff = "" Then
                timeDiff = GetWebConfigValue("TimeDiff")
            End If

            If timeDiff = "" Then
                Throw New ApplicationException("TimeDiff Setting is not available in Session")
            ElseIf timeDiff.IndexOf("+") > -1 Or timeDiff.IndexOf("-") > -1 Then
                Dim Sign As String = Microsoft.VisualBasic.Left(timeDiff, 1)
                Select Case Sign
                    Case "+"
                        timeDiff = Replace(timeDiff, "+", "", 1, -1)
                        adjustedDate = DateAdd(DateInterval.Minute, Val(timeDiff), System.DateTime.Now)
                    Case "-"
                        timeDiff = Replace(timeDiff, "-", "", 1, -1)
                        adjustedDate = DateAdd(DateInterval.Minute, Val(timeDiff) * -1, System.DateTime.Now)
                End Select
            Else
                ' An unsigned value is added as positive minutes. Val gives 0 for text that does
                ' not start with a number, which leaves Now unchanged.
                adjustedDate = DateAdd(DateInterval.Minute, Val(timeDiff), System.DateTime.Now)
            End If
            Return adjustedDate
        Catch ex As ApplicationException
            Throw ex
        Catch ex As Exception
            Throw ex
        End Try
    End Function

    ''' <summary>
    ''' Uses a fresh connection rather than the report's connection. Finally closes it whenever
    ''' GetConnection returned one.
    ''' </summary>
    Function GetTimeDiff() As String
        Dim timeDiffCon As System.Data.Common.DbConnection
        Try
            timeDiffCon = GetConnection()
            timeDiffCon.Open()
            ' For an Integer, Nothing means 0, so store code 0 falls back to the TimeDiff option
            ' lookup.
            If Print_StoreCode <> Nothing Then
                Dim store As New Fennoren.Shopaid.Data4Sql.Store("StoreCode=" & Print_StoreCode, timeDiffCon)
                Return store.TimeDiff
            Else
                Return GetOptionValue4ParamKey("TimeDiff", Nothing, timeDiffCon, Nothing)

            End If

        Catch ex As Exception
            ' Open and lookup failures all surface with "; Could not get TimeDiff Setting" after
            ' the original message, and GetDateTime rethrows them as they are.
            Throw New ApplicationException(ex.Message & "; Could not get TimeDiff Setting")
        Finally
            If timeDiffCon Is Nothing Then

            Else
                timeDiffCon.Close()
            End If
        End Try

    End Function

#End Region
End Class
