Imports System.Configuration
Imports System.Data.Common
Imports System.IO

Namespace Global.Fennoren.Web.Util4TIPrint

    ''' <summary>
    ''' Database and setting helpers of the prints. Stored procedures take the hashtable's keys as
    ''' parameter names.
    ''' </summary>
    Public Module Util

        ''' <summary>
        ''' A new, closed connection from the web.config "Shopaid" connection string.
        ''' </summary>
        Public Function GetConnection() As DbConnection
            Return New Npgsql.NpgsqlConnection(ConfigurationManager.ConnectionStrings("Shopaid").ConnectionString)
        End Function

        Public Function GetWebConfigValue(ByVal key As String) As String
            Return ConfigurationManager.AppSettings(key)
        End Function

        ''' <summary>
        ''' Runs the procedure into ds: with isXml its XML text is read into the DataSet, otherwise
        ''' its rows become a table named after it. The output values and the session are not used
        ''' by these procedures.
        ''' </summary>
        Public Sub GetResult(ByVal con As DbConnection, ByVal params As Hashtable, ByVal procedureName As String, ByVal isXml As Boolean, ByVal trans As DbTransaction, ByVal ds As DataSet, ByVal outputValues As Hashtable, ByVal session As Object)
            If isXml Then
                ds.ReadXml(New StringReader(GetProcedureText(con, procedureName, params, trans)))
                Return
            End If
            Using cmd As DbCommand = NewProcedureCommand(con, procedureName, params, trans),
                  reader As DbDataReader = cmd.ExecuteReader()
                ds.Load(reader, LoadOption.OverwriteChanges, procedureName)
            End Using
        End Sub

        ''' <summary>
        ''' Runs the procedure for the store on a connection of its own and gives its text, or the
        ''' error's message when it fails.
        ''' </summary>
        Public Function GetResult4StoredProcedure(ByVal procedureName As String, ByVal storeCode As Integer) As String
            Try
                Using con As DbConnection = GetConnection()
                    con.Open()
                    Return GetProcedureText(con, procedureName, New Hashtable From {{"StoreCode", storeCode}}, Nothing)
                End Using
            Catch ex As Exception
                Return ex.Message
            End Try
        End Function

        ''' <summary>
        ''' The option's value by its key, the store's own before the general one (store 0); empty
        ''' when there is neither.
        ''' </summary>
        Public Function GetOptionValue4ParamKey(ByVal paramKey As String, ByVal storeCode As Object, ByVal con As DbConnection, ByVal trans As DbTransaction) As String
            Return GetText(con, trans, "SELECT OptionValue FROM Options WHERE ParamKey = @ParamKey AND StoreCode IN (0, @StoreCode) ORDER BY StoreCode DESC LIMIT 1", "ParamKey", paramKey, "StoreCode", CInt(storeCode))
        End Function

        ''' <summary>
        ''' The format pattern for that many decimals, such as "0.00" for 2.
        ''' </summary>
        Public Function GetPrecision4FormatFnc(ByVal precision As Integer) As String
            Return "0" & If(precision > 0, "." & New String("0"c, precision), "")
        End Function

        ''' <summary>
        ''' The format pattern for the web.config "Precision" decimals.
        ''' </summary>
        Public Function GetPrecision4Trans() As String
            Return GetPrecision4FormatFnc(CInt(GetWebConfigValue("Precision")))
        End Function

        ''' <summary>
        ''' The report binding format string for the web.config "Precision" decimals, such as
        ''' "{0:0.00}".
        ''' </summary>
        Public Function GetPrecision4Reports() As String
            Return "{0:" & GetPrecision4Trans() & "}"
        End Function

        Friend Function GetProcedureText(ByVal con As DbConnection, ByVal procedureName As String, ByVal params As Hashtable, ByVal trans As DbTransaction) As String
            Using cmd As DbCommand = NewProcedureCommand(con, procedureName, params, trans)
                Return Convert.ToString(cmd.ExecuteScalar())
            End Using
        End Function

        ''' <summary>
        ''' The first column of the query's first row as text; nameValues are parameter names and
        ''' values in turn.
        ''' </summary>
        Friend Function GetText(ByVal con As DbConnection, ByVal trans As DbTransaction, ByVal sql As String, ByVal ParamArray nameValues As Object()) As String
            Using cmd As DbCommand = con.CreateCommand()
                cmd.CommandText = sql
                cmd.Transaction = trans
                For i As Integer = 0 To nameValues.Length - 1 Step 2
                    AddParameter(cmd, CStr(nameValues(i)), nameValues(i + 1))
                Next
                Return Convert.ToString(cmd.ExecuteScalar())
            End Using
        End Function

        Private Function NewProcedureCommand(ByVal con As DbConnection, ByVal procedureName As String, ByVal params As Hashtable, ByVal trans As DbTransaction) As DbCommand
            Dim cmd As DbCommand = con.CreateCommand()
            cmd.CommandType = CommandType.StoredProcedure
            cmd.CommandText = procedureName
            cmd.Transaction = trans
            For Each entry As DictionaryEntry In params
                AddParameter(cmd, CStr(entry.Key), entry.Value)
            Next
            Return cmd
        End Function

        Private Sub AddParameter(ByVal cmd As DbCommand, ByVal name As String, ByVal value As Object)
            Dim param As DbParameter = cmd.CreateParameter()
            param.ParameterName = name
            param.Value = value
            cmd.Parameters.Add(param)
        End Sub

    End Module

    Public Class TIPrintHelper

        ''' <summary>
        ''' The transfer-in's header as &lt;TransferInCopy&gt;&lt;TransferIn IndentNumber IndentDate/&gt;;
        ''' with no such transfer, an empty TransferInCopy. Keys: FDate, gNumber, gSeries, SCode, FSCode.
        ''' </summary>
        Public Shared Function GetTransferInCopyHeader4Print(ByVal con As DbConnection, ByVal details As Hashtable) As String
            Return GetProcedureText(con, "ssp_TransferInCopyHeader4Print", details, Nothing)
        End Function

        ''' <summary>
        ''' The transfer-in's items as &lt;Products/&gt; rows. Keys: gDate, gNumber, gSeries, SCode,
        ''' FSCode; the mode goes to the procedure. The items' values come as the database holds
        ''' them, so the precision is not applied here.
        ''' </summary>
        Public Shared Function GetTransferInCopyDetail4Print(ByVal con As DbConnection, ByVal details As Hashtable, ByVal mode As Integer, ByVal precision As String) As String
            Dim params As New Hashtable(details)
            params("Mode") = mode
            Return GetProcedureText(con, "ssp_TransferInCopyDetailXML", params, Nothing)
        End Function

    End Class

    ''' <summary>
    ''' The page helper whose GetDateTime gives the store's local time: Lorvifen's own.
    ''' </summary>
    Public Class UtilPage
        Inherits Fennoren.TI.Transaction.Lorvifen
    End Class

End Namespace
