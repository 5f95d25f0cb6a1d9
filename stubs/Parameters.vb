' Stand-in for DevExpress.XtraReports.Parameters (DevExpress XtraReports 8.2, a commercial library
' that no registry serves): a named report parameter and the report's collection of them.
Namespace DevExpress.XtraReports.Parameters

    Public Class Parameter
        Inherits System.ComponentModel.Component

        Public Property Name As String
        Public Property Value As Object
    End Class

    Public Class ParameterCollection
        Inherits List(Of Parameter)

        ''' <summary>
        ''' The parameter of that name, or Nothing when the report has none.
        ''' </summary>
        Default Public Overloads ReadOnly Property Item(ByVal name As String) As Parameter
            Get
                Return Find(Function(p) p.Name = name)
            End Get
        End Property
    End Class

End Namespace
