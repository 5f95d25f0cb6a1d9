Imports System.Data.Common

Namespace Global.Fennoren.Shopaid.Data4Sql

    ''' <summary>
    ''' The store row that the filter (such as "StoreCode=3") selects.
    ''' </summary>
    Public Class Store

        Public Sub New(ByVal filter As String, ByVal con As DbConnection)
            Using cmd As DbCommand = con.CreateCommand()
                cmd.CommandText = "SELECT Precision, CommissionPercentage, TimeDiff FROM Stores WHERE " & filter
                Using reader As DbDataReader = cmd.ExecuteReader()
                    If Not reader.Read() Then Throw New ApplicationException("Store not found: " & filter)
                    Precision = reader.GetInt32(0)
                    CommissionPercentage = Convert.ToDouble(reader(1))
                    TimeDiff = Convert.ToString(reader(2))
                End Using
            End Using
        End Sub

        Public ReadOnly Property Precision As Integer
        Public ReadOnly Property CommissionPercentage As Double
        Public ReadOnly Property TimeDiff As String

    End Class

    Public Class Setup

        Public Shared Function GetClientName(ByVal con As DbConnection) As String
            Using cmd As DbCommand = con.CreateCommand()
                cmd.CommandText = "SELECT ClientName FROM Setup"
                Return Convert.ToString(cmd.ExecuteScalar())
            End Using
        End Function

    End Class

End Namespace
