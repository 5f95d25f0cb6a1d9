Imports System.Data.Common
Imports Fennoren.Web.Util4TIPrint

Namespace Global.Fennoren.Web.Help

    Public Class Helper

        Private Shared ReadOnly Ones As String() = {"", "One", "Two", "Three", "Four", "Five", "Six", "Seven", "Eight", "Nine", "Ten", "Eleven", "Twelve", "Thirteen", "Fourteen", "Fifteen", "Sixteen", "Seventeen", "Eighteen", "Nineteen"}
        Private Shared ReadOnly Tens As String() = {"", "", "Twenty", "Thirty", "Forty", "Fifty", "Sixty", "Seventy", "Eighty", "Ninety"}

        ''' <summary>
        ''' The report format string for quantities, from the "QtyPrecision" option of the store
        ''' (whole numbers when it has none). The transaction is used only with useTransaction; the
        ''' other flags and the session do not change the format.
        ''' </summary>
        Public Shared Function GetPrecision4XtraReportQty(ByVal con As DbConnection, ByVal useTransaction As Boolean, ByVal storeCode As Integer, ByVal forSummary As Boolean, ByVal trans As DbTransaction, ByVal forExport As Boolean, ByVal session As Object) As String
            Dim decimals As String = GetOptionValue4ParamKey("QtyPrecision", storeCode, con, If(useTransaction, trans, Nothing))
            Return "{0:" & GetPrecision4FormatFnc(CInt(Val(decimals))) & "}"
        End Function

        ''' <summary>
        ''' The option's value by module and option number, the store's own before the general one
        ''' (store 0); empty when there is neither.
        ''' </summary>
        Public Shared Function GetOptionValue(ByVal moduleId As Integer, ByVal optionNo As Integer, ByVal storeCode As Integer, ByVal con As DbConnection, ByVal trans As DbTransaction) As String
            Return GetText(con, trans, "SELECT OptionValue FROM Options WHERE ModuleId = @ModuleId AND OptionNo = @OptionNo AND StoreCode IN (0, @StoreCode) ORDER BY StoreCode DESC LIMIT 1", "ModuleId", moduleId, "OptionNo", optionNo, "StoreCode", storeCode)
        End Function

        ''' <summary>
        ''' The amount in English words with Indian grouping (crore, lakh, thousand), the paise
        ''' when there are any: 123456.5 gives "Rupees One Lakh Twenty Three Thousand Four Hundred
        ''' Fifty Six and Fifty Paise Only".
        ''' </summary>
        Public Shared Function AmountInWords(ByVal amount As Double) As String
            Dim totalPaise As Long = CLng(Math.Round(amount * 100, MidpointRounding.AwayFromZero))
            Dim rupees As Long = totalPaise \ 100
            Dim paise As Long = totalPaise Mod 100
            Dim words As String = "Rupees " & If(rupees = 0, "Zero", IndianWords(rupees))
            If paise > 0 Then words &= " and " & IndianWords(paise) & " Paise"
            Return words & " Only"
        End Function

        Private Shared Function IndianWords(ByVal number As Long) As String
            Dim parts As New List(Of String)
            If number >= 10000000 Then
                parts.Add(IndianWords(number \ 10000000) & " Crore")
                number = number Mod 10000000
            End If
            If number >= 100000 Then
                parts.Add(Below100(number \ 100000) & " Lakh")
                number = number Mod 100000
            End If
            If number >= 1000 Then
                parts.Add(Below100(number \ 1000) & " Thousand")
                number = number Mod 1000
            End If
            If number >= 100 Then
                parts.Add(Ones(CInt(number \ 100)) & " Hundred")
                number = number Mod 100
            End If
            If number > 0 Then parts.Add(Below100(number))
            Return String.Join(" ", parts)
        End Function

        Private Shared Function Below100(ByVal number As Long) As String
            If number < 20 Then Return Ones(CInt(number))
            Return Tens(CInt(number \ 10)) & If(number Mod 10 > 0, " " & Ones(CInt(number Mod 10)), "")
        End Function

    End Class

End Namespace
