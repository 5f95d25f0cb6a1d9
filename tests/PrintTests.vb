Imports System.IO

Public Class PrintTests
    Implements IClassFixture(Of SiteHost)

    Private ReadOnly Site As SiteHost

    Public Sub New(ByVal site As SiteHost)
        Me.Site = site
    End Sub

    <Fact>
    Public Sub PrintsTheTransferInOfSeveralItemsAtAStoreWithACommission()
        Dim held As Integer = Site.Runner.HeldConnections()
        Dim report = Site.Runner.Print(3, #4/12/2017#, "TI", 2, 6)
        Assert.Equal(held, Site.Runner.HeldConnections())

        Assert.Equal("Lorvifen Fashions", report.lblFromStoreName.Text)
        Assert.Equal("12 Park Street" & vbCrLf & "Second Floor" & vbCrLf & "Kolkata - 700016. Phone : 033-22290011" & Environment.NewLine &
                     "VAT TIN Number : 19610000001" & Environment.NewLine & "CST TIN Number  : 19610000002", report.lblFromStoreDetails.Text)
        Assert.Equal("Lorvifen Central Warehouse", report.lblToStoreName.Text)
        Assert.Equal("Plot 7, Industrial Estate", report.lblToAddress1.Text)
        Assert.Equal("Sector 5" & vbCrLf & "Howrah - 711101" & vbCrLf, report.lblToAddress2.Text)
        Assert.Equal("033-26610022", report.lblToStorePhone.Text)
        Assert.Equal("19610000006", report.lblToStoreTin.Text)
        Assert.Equal("For Lorvifen Fashions", report.lblFooterStoreBrand.Text)

        Assert.Equal("TI2", report.lblInvoiceNo.Text)
        Assert.Equal("12/04/17", report.lblInvoiceDate.Text)
        Assert.Equal("IND-45", report.lblOrderNo.Text)
        Assert.Equal("10/04/17", report.lblOrderDate.Text)

        Dim data = CType(report.DataSource, DataSet)
        Assert.True(data.Tables.Contains(report.DataMember))
        Dim rows = data.Tables(report.DataMember).Rows
        Assert.Equal(15, rows.Count)
        Assert.Equal({450D, 1125D, 719.1D}, {rows(0)("RateWithCommission"), rows(1)("RateWithCommission"), rows(2)("RateWithCommission")})
        Assert.Equal({1350D, 2250D, 719.1D}, {rows(0)("Amount"), rows(1)("Amount"), rows(2)("Amount")})
        Assert.True(rows(3).IsNull("Amount"))

        Assert.Equal("6", report.cellTotalQty.Text)
        Assert.Equal("4319.10", report.cellTotAmt.Text)
        Assert.Equal("4319.10", report.lblGrandTotal.Text)
        Assert.Equal("Amount In Words : Rupees Four Thousand Three Hundred Nineteen and Ten Paise Only", report.lblAmtWrds.Text)
    End Sub

    <Fact>
    Public Sub ThePageShowsTheSampleTransferInPrint()
        Dim page As String = Site.Runner.GetPage("WebForm1.aspx")
        For Each expected In {"Lorvifen Fashions", "Lorvifen Central Warehouse", "TI2", "KRT-1001 - BLUE", "KRT-1002 - RED", "DUP-2001 - WHITE", "4319.10"}
            Assert.Contains(expected, page)
        Next
    End Sub

    <Fact>
    Public Sub TakesTheStoresOwnTermsBeforeTheSharedOnes()
        Dim termsDir = Path.Combine(Site.SiteDir, "shopaid", "transferinpages", "transferins", "Lorvifen", "Terms")
        Assert.Equal("Terms and Conditions", Site.Runner.Print(3, #4/12/2017#, "TI", 2, 6).lblterms.Text)

        Directory.CreateDirectory(termsDir)
        File.WriteAllText(Path.Combine(termsDir, "Terms.rtf"), "{\rtf1\ansi{\fonttbl{\f0 Tahoma;}}\f0 Shared terms\par}")
        Assert.Equal("Shared terms", Site.Runner.Print(3, #4/12/2017#, "TI", 2, 6).lblterms.Text)

        File.WriteAllText(Path.Combine(termsDir, "3.rtf"), "{\rtf1\ansi{\fonttbl{\f0 Tahoma;}}\f0 Store 3 terms\par}")
        Assert.Equal("Store 3 terms", Site.Runner.Print(3, #4/12/2017#, "TI", 2, 6).lblterms.Text)
        Directory.Delete(Path.Combine(Site.SiteDir, "shopaid"), True)
    End Sub

    <Fact>
    Public Sub FailsAtTheStepThatFails()
        Dim held As Integer = Site.Runner.HeldConnections()
        Dim unknownTransfer = Assert.Throws(Of ApplicationException)(Sub() Site.Runner.Print(3, #4/12/2017#, "TI", 99, 6))
        Assert.StartsWith("Error At: 39 ", unknownTransfer.Message)
        Assert.Equal(held, Site.Runner.HeldConnections())

        Dim unknownStore = Assert.Throws(Of ApplicationException)(Sub() Site.Runner.Print(99, #4/12/2017#, "TI", 2, 6))
        Assert.StartsWith("Error At: 2 ", unknownStore.Message)
    End Sub

    <Fact>
    Public Sub AnUnknownPrintFormatIsNamed()
        Dim ex = Assert.Throws(Of ApplicationException)(Sub() Fennoren.Shopaid.TIPrintFormatFactory.PlugFormat("Nowhere"))
        Assert.Contains("Nowhere", ex.Message)
    End Sub

    <Fact>
    Public Sub WritesAmountsInIndianWords()
        Assert.Equal("Rupees One Crore Twenty Three Lakh Forty Five Thousand Six Hundred Seventy Eight and Ninety Paise Only",
                     Fennoren.Web.Help.Helper.AmountInWords(12345678.9))
        Assert.Equal("Rupees Two Thousand Only", Fennoren.Web.Help.Helper.AmountInWords(2000))
    End Sub
End Class
