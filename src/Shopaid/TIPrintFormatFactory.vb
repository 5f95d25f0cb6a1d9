Imports Fennoren.Shopaid.Interfaces

Namespace Global.Fennoren.Shopaid

    Public Class TIPrintFormatFactory

        ''' <summary>
        ''' Creates the print format class of that name (such as "Lorvifen").
        ''' </summary>
        Public Shared Function PlugFormat(ByVal formatName As String) As ITIPrint
            For Each formatType As Type In GetType(TIPrintFormatFactory).Assembly.GetTypes()
                If formatType.Name = formatName AndAlso GetType(ITIPrint).IsAssignableFrom(formatType) Then
                    Return CType(Activator.CreateInstance(formatType), ITIPrint)
                End If
            Next
            Throw New ApplicationException("Print format not found: " & formatName)
        End Function

    End Class

End Namespace
