' On each load, the page gets a print format by name from the factory, fills it with fixed
' transaction details plus mode and type from view state, and gives the built report to the
' viewer, showing any exception message instead.
Imports Fennoren.Shopaid
Public Class WebForm1
    Inherits System.Web.UI.Page

    Protected Sub Page_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        Dim Form As Shopaid.Interfaces.ITIPrint = Nothing
        Dim ErrMsg As String = ""
        Try
            Form = TIPrintFormatFactory.PlugFormat("Lorvifen")
            ViewState("FromStore") = 1

            With Form
                .StoreCode = 3
                .TerminalNumber = 1
                .TransactionDate = "2017-04-12 00:00:00.000"
                .TransactionNumber = 2
                .TransactionSeries = "TI"
                ' The cast throws, and is caught below, if the factory returns anything other than
                ' Lorvifen.
                CType(Form, Lorvifen).FromStoreCode = 6
                ' View state returns Object, so a missing key assigns Nothing here.
                .Mode = ViewState("Mode")
                .Type = ViewState("Type")
                ' If anything above throws, no report is assigned and the page shows ErrMsg.
                rptViewer.Report = .CreatePrint
            End With
        Catch ex As Exception
            ErrMsg = ex.Message
            ' Encoding makes the message show as literal text rather than markup.
            frmPrint.Controls.Add(New System.Web.UI.LiteralControl(Server.HtmlEncode(ErrMsg)))
        End Try
    End Sub

End Class
