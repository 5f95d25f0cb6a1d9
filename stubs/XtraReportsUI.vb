' Stand-in for DevExpress.XtraReports.UI (DevExpress XtraReports 8.2, a commercial library that no
' registry serves): the report, its bands and controls with only the members that the report files
' use. Layout properties are only held; Text, the child controls, tables, data bindings and the
' rich text's plain text are what ReportViewer renders.
Imports System.ComponentModel
Imports DevExpress.XtraPrinting

Namespace DevExpress.XtraReports.UI

    Public Class XRControl
        Inherits Component
        Implements ISupportInitialize

        Public Property Name As String
        Public Property Text As String = ""
        Public Property Location As Point
        Public Property Size As Size
        Public Property Padding As PaddingInfo
        Public Property Borders As BorderSide
        Public Property BorderColor As Color
        Public Property BorderWidth As Single
        Public Property Font As Font
        Public Property TextAlignment As TextAlignment
        Public ReadOnly Property StylePriority As New StylePriority
        Public ReadOnly Property Controls As New List(Of XRControl)
        Public ReadOnly Property DataBindings As New XRBindingCollection

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    Public Class StylePriority
        Public Property UseBorders As Boolean = True
        Public Property UseBorderColor As Boolean = True
        Public Property UseBorderWidth As Boolean = True
        Public Property UseFont As Boolean = True
        Public Property UseForeColor As Boolean = True
        Public Property UsePadding As Boolean = True
        Public Property UseTextAlignment As Boolean = True
    End Class

    ''' <summary>
    ''' Binds a property of a control to a column: DataMember is "Table.Column".
    ''' </summary>
    Public Class XRBinding
        Public Property PropertyName As String
        Public Property DataSource As Object
        Public Property DataMember As String
        Public Property FormatString As String

        ''' <summary>
        ''' The bound column's value in the row, through FormatString when one is given; empty when
        ''' the row's table has no such column or the value is null.
        ''' </summary>
        Public Function GetText(ByVal row As DataRow) As String
            Dim column As String = DataMember.Substring(DataMember.LastIndexOf("."c) + 1)
            If Not row.Table.Columns.Contains(column) OrElse row.IsNull(column) Then Return ""
            If String.IsNullOrEmpty(FormatString) Then Return Convert.ToString(row(column))
            Return String.Format(FormatString, row(column))
        End Function
    End Class

    Public Class XRBindingCollection
        Inherits List(Of XRBinding)

        Public Overloads Sub Add(ByVal propertyName As String, ByVal dataSource As Object, ByVal dataMember As String, Optional ByVal formatString As String = Nothing)
            Add(New XRBinding With {.PropertyName = propertyName, .DataSource = dataSource, .DataMember = dataMember, .FormatString = formatString})
        End Sub
    End Class

    Public Class XRSummary
        Public Property FormatString As String
    End Class

    Public Class XRLabel
        Inherits XRControl

        Public Property Multiline As Boolean
        Public Property Summary As XRSummary
    End Class

    Public Class XRTableCell
        Inherits XRLabel
    End Class

    Public Class XRTableRow
        Inherits XRControl

        Public ReadOnly Property Cells As New List(Of XRTableCell)
    End Class

    Public Class XRTable
        Inherits XRControl

        Public ReadOnly Property Rows As New List(Of XRTableRow)
    End Class

    ''' <summary>
    ''' Holds an RTF document; Text is its plain text.
    ''' </summary>
    Public Class XRRichText
        Inherits XRControl

        Private rtf As String = ""

        Public Property SerializableRtfString As String
            Get
                Return rtf
            End Get
            Set(ByVal value As String)
                rtf = value
                Text = PlainText(value)
            End Set
        End Property

        Public Sub LoadFile(ByVal path As String)
            SerializableRtfString = System.IO.File.ReadAllText(path, Encoding.GetEncoding(1252))
        End Sub

        ''' <summary>
        ''' Drops the RTF groups that hold no body text (font and colour tables, "\*" destinations
        ''' and the like) and the control words; \par and \line become line breaks, \tab a tab,
        ''' \'hh the code page 1252 character and \\, \{, \} themselves.
        ''' </summary>
        Private Shared Function PlainText(ByVal rtf As String) As String
            Dim skipped As String() = {"fonttbl", "colortbl", "stylesheet", "info", "pict", "header", "footer", "generator"}
            Dim result As New StringBuilder
            Dim depth As Integer = 0
            Dim skipDepth As Integer = -1
            Dim groupStart As Boolean = False
            Dim i As Integer = 0
            Do While i < rtf.Length
                Dim c As Char = rtf(i)
                i += 1
                Select Case c
                    Case "{"c
                        depth += 1
                        groupStart = True
                        Continue Do
                    Case "}"c
                        If depth = skipDepth Then skipDepth = -1
                        depth -= 1
                    Case ControlChars.Cr, ControlChars.Lf
                    Case "\"c
                        If i >= rtf.Length Then Exit Do
                        Dim n As Char = rtf(i)
                        If Char.IsLetter(n) Then
                            Dim start As Integer = i
                            Do While i < rtf.Length AndAlso Char.IsLetter(rtf(i))
                                i += 1
                            Loop
                            Dim word As String = rtf.Substring(start, i - start)
                            If i < rtf.Length AndAlso rtf(i) = "-"c Then i += 1
                            Do While i < rtf.Length AndAlso Char.IsDigit(rtf(i))
                                i += 1
                            Loop
                            If i < rtf.Length AndAlso rtf(i) = " "c Then i += 1
                            If groupStart AndAlso skipDepth < 0 AndAlso Array.IndexOf(skipped, word) >= 0 Then skipDepth = depth
                            If skipDepth < 0 Then
                                If word = "par" OrElse word = "line" Then result.Append(vbCrLf)
                                If word = "tab" Then result.Append(vbTab)
                            End If
                        ElseIf n = "*"c Then
                            i += 1
                            If skipDepth < 0 Then skipDepth = depth
                        ElseIf n = "'"c AndAlso i + 2 < rtf.Length Then
                            If skipDepth < 0 Then result.Append(Encoding.GetEncoding(1252).GetString({Convert.ToByte(rtf.Substring(i + 1, 2), 16)}))
                            i += 3
                        Else
                            If skipDepth < 0 AndAlso (n = "\"c OrElse n = "{"c OrElse n = "}"c) Then result.Append(n)
                            i += 1
                        End If
                    Case Else
                        If skipDepth < 0 Then result.Append(c)
                End Select
                groupStart = False
            Loop
            Return result.ToString().Trim()
        End Function
    End Class

    Public Class Band
        Inherits XRControl

        Public Property Height As Integer
    End Class

    Public Class DetailBand
        Inherits Band
    End Class

    Public Class PageHeaderBand
        Inherits Band
    End Class

    Public Class PageFooterBand
        Inherits Band
    End Class

    Public Class ReportHeaderBand
        Inherits Band
    End Class

    Public Class ReportFooterBand
        Inherits Band
    End Class

    Public Class GroupHeaderBand
        Inherits Band
    End Class

    Public Class XtraReport
        Inherits XRControl

        Public ReadOnly Property Bands As New List(Of Band)
        Public ReadOnly Property Parameters As New Parameters.ParameterCollection
        Public Property DataSource As Object
        Public Property DataMember As String
        Public Property Margins As System.Drawing.Printing.Margins
        Public Property PageHeight As Integer
        Public Property PageWidth As Integer
        Public Property PaperKind As System.Drawing.Printing.PaperKind
        Public Property Version As String
    End Class

End Namespace
