' Stand-in for DevExpress.XtraReports.Web (DevExpress XtraReports 8.2, a commercial library that no
' registry serves): the viewer renders its report as plain HTML, with no positioning, paging or
' export; the toolbar renders nothing of its own.
Imports System.Web
Imports System.Web.UI
Imports System.Web.UI.WebControls
Imports DevExpress.XtraReports.UI

Namespace DevExpress.XtraReports.Web

    Public Class ReportToolbar
        Inherits WebControl
    End Class

    ''' <summary>
    ''' Renders the bands in print order; the detail band once for each row of the DataSource's
    ''' table named by DataMember, its bound controls showing that row's values.
    ''' </summary>
    Public Class ReportViewer
        Inherits WebControl

        Private Shared ReadOnly PrintOrder As Type() = {GetType(ReportHeaderBand), GetType(PageHeaderBand), GetType(GroupHeaderBand), GetType(DetailBand), GetType(ReportFooterBand), GetType(PageFooterBand)}

        Public Property Report As XtraReport

        Protected Overrides ReadOnly Property TagKey As HtmlTextWriterTag
            Get
                Return HtmlTextWriterTag.Div
            End Get
        End Property

        Protected Overrides Sub RenderContents(ByVal writer As HtmlTextWriter)
            If Report Is Nothing Then Return
            For Each bandType As Type In PrintOrder
                For Each band As Band In Report.Bands.Where(Function(b) b.GetType() Is bandType)
                    If TypeOf band Is DetailBand Then
                        For Each row As DataRow In DetailRows()
                            RenderItem(writer, band, row)
                        Next
                    Else
                        RenderItem(writer, band, Nothing)
                    End If
                Next
            Next
        End Sub

        Private Function DetailRows() As IEnumerable(Of DataRow)
            Dim data As DataSet = TryCast(Report.DataSource, DataSet)
            If data Is Nothing OrElse Not data.Tables.Contains(Report.DataMember) Then Return New DataRow() {}
            Return data.Tables(Report.DataMember).Rows.Cast(Of DataRow)()
        End Function

        Private Shared Sub RenderItem(ByVal writer As HtmlTextWriter, ByVal item As XRControl, ByVal row As DataRow)
            Dim table As XRTable = TryCast(item, XRTable)
            If table IsNot Nothing Then
                writer.Write("<table border=""1"">")
                For Each tableRow As XRTableRow In table.Rows
                    writer.Write("<tr>")
                    For Each cell As XRTableCell In tableRow.Cells
                        writer.Write("<td>")
                        RenderItem(writer, cell, row)
                        writer.Write("</td>")
                    Next
                    writer.Write("</tr>")
                Next
                writer.Write("</table>")
                Return
            End If
            writer.Write("<div>")
            If item.Controls.Count = 0 Then
                Dim text As String = item.Text
                Dim binding As XRBinding = item.DataBindings.Find(Function(b) b.PropertyName = "Text")
                If row IsNot Nothing AndAlso binding IsNot Nothing Then text = binding.GetText(row)
                writer.Write(HttpUtility.HtmlEncode(text).Replace(vbCrLf, vbLf).Replace(vbLf, "<br/>"))
            End If
            For Each child As XRControl In item.Controls
                RenderItem(writer, child, row)
            Next
            writer.Write("</div>")
        End Sub
    End Class

End Namespace
