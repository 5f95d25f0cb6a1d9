Imports System.IO
Imports System.Web
Imports System.Web.Hosting
Imports Fennoren.Shopaid

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' The page's site in a temporary folder (WebForm1.aspx, web.config and bin/), hosted in process by
''' ASP.NET; the Runner works inside that application, so code sees its web.config and a real
''' HttpContext.
''' </summary>
Public Class SiteHost
    Implements IDisposable

    Public ReadOnly SiteDir As String = Path.Combine(Path.GetTempPath(), "fennoren-site-" & Guid.NewGuid().ToString("N"))
    Public ReadOnly Runner As Runner

    Public Sub New()
        Me.New(False)
    End Sub

    ''' <param name="withoutTimeDiff">Leaves the TimeDiff setting out of web.config.</param>
    Friend Sub New(ByVal withoutTimeDiff As Boolean)
        Dim baseDir As String = AppDomain.CurrentDomain.BaseDirectory
        Directory.CreateDirectory(Path.Combine(SiteDir, "bin"))
        For Each dll As String In Directory.GetFiles(baseDir, "*.dll")
            File.Copy(dll, Path.Combine(SiteDir, "bin", Path.GetFileName(dll)))
        Next
        File.Copy(Path.Combine(baseDir, "site", "WebForm1.aspx"), Path.Combine(SiteDir, "WebForm1.aspx"))
        Dim config As XDocument = XDocument.Load(Path.Combine(baseDir, "site", "web.config"))
        If withoutTimeDiff Then config.Descendants("add").Where(Function(a) CStr(a.Attribute("key")) = "TimeDiff").Remove()
        config.Save(Path.Combine(SiteDir, "web.config"))
        Runner = CType(ApplicationHost.CreateApplicationHost(GetType(Runner), "/", SiteDir), Runner)
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        Directory.Delete(SiteDir, True)
    End Sub
End Class

Public Class Runner
    Inherits MarshalByRefObject

    Public Overrides Function InitializeLifetimeService() As Object
        Return Nothing
    End Function

    Public Function GetPage(ByVal page As String) As String
        Dim writer As New StringWriter
        HttpRuntime.ProcessRequest(New SimpleWorkerRequest(page, "", writer))
        Return writer.ToString()
    End Function

    ''' <summary>
    ''' The Lorvifen print of a transfer-in, made as the page makes it, inside a web request.
    ''' </summary>
    Public Function Print(ByVal storeCode As Integer, ByVal transactionDate As Date, ByVal series As String, ByVal number As Integer, ByVal fromStoreCode As Integer) As RTIPrint4Lorvifen
        HttpContext.Current = New HttpContext(New SimpleWorkerRequest("WebForm1.aspx", "", New StringWriter))
        Dim form As Interfaces.ITIPrint = TIPrintFormatFactory.PlugFormat("Lorvifen")
        form.StoreCode = storeCode
        form.TransactionDate = transactionDate
        form.TransactionSeries = series
        form.TransactionNumber = number
        CType(form, Lorvifen).FromStoreCode = fromStoreCode
        Return CType(form.CreatePrint(), RTIPrint4Lorvifen)
    End Function

    Public Function StoreDateTime(ByVal storeCode As Integer) As Date
        Return New Lorvifen With {.StoreCode = storeCode}.GetDateTime()
    End Function

    Public Function DateOnly() As Date
        Return Lorvifen.GetDateOnly()
    End Function

    ''' <summary>
    ''' How many other connections the database holds once this site's pool has closed its idle
    ''' ones (a closed backend leaves within moments).
    ''' </summary>
    Public Function HeldConnections() As Integer
        Npgsql.NpgsqlConnection.ClearAllPools()
        Threading.Thread.Sleep(200)
        Using con = Fennoren.Web.Util4TIPrint.GetConnection()
            con.Open()
            Return CInt(Fennoren.Web.Util4TIPrint.GetText(con, Nothing, "SELECT count(*) FROM pg_stat_activity WHERE datname = current_database() AND pid <> pg_backend_pid()"))
        End Using
    End Function

    ''' <summary>
    ''' Runs SQL on the site's database (test rows).
    ''' </summary>
    Public Sub Execute(ByVal sql As String)
        Using con = Fennoren.Web.Util4TIPrint.GetConnection()
            con.Open()
            Using cmd = con.CreateCommand()
                cmd.CommandText = sql
                cmd.ExecuteNonQuery()
            End Using
        End Using
    End Sub
End Class
