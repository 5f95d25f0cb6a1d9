''' <summary>
''' Checks that store times are the local clock shifted by a TimeDiff offset in minutes: the
''' expected source goes from a Stores row, to the Options row, to web.config, and the last case
''' raises ApplicationException. Every test shares one SiteHost fixture and so one database, so each
''' test that changes rows puts them back in Finally.
''' </summary>
Public Class TimeTests
    Implements IClassFixture(Of SiteHost)

    Private ReadOnly Site As SiteHost

    Public Sub New(ByVal site As SiteHost)
        Me.Site = site
    End Sub

    Private Shared Sub AssertShiftedBy(ByVal minutes As Integer, ByVal actual As Date)
        ' Allows ten seconds either way for request and database time; minutes 330 expects about
        ' now plus 5.5 hours.
        Assert.InRange((actual - Date.Now.AddMinutes(minutes)).TotalSeconds, -10, 10)
    End Sub

    <Fact>
    Public Sub ShiftsTheClockByTheStoresOffset()
        ' The rows give a signed positive, a negative and an unsigned offset string.
        Site.Runner.Execute("INSERT INTO Stores (StoreCode, StoreName, TimeDiff) VALUES (901, 'Ahead', '+330'), (902, 'Behind', '-60'), (903, 'Bare', '45')")
        Try
            AssertShiftedBy(330, Site.Runner.StoreDateTime(901))
            AssertShiftedBy(-60, Site.Runner.StoreDateTime(902))
            AssertShiftedBy(45, Site.Runner.StoreDateTime(903))
        Finally
            Site.Runner.Execute("DELETE FROM Stores WHERE StoreCode IN (901, 902, 903)")
        End Try
    End Sub

    <Fact>
    Public Sub FallsBackFromTheOptionToWebConfigAndThenFails()
        Site.Runner.Execute("UPDATE Options SET OptionValue = '+120' WHERE ParamKey = 'TimeDiff'")
        Try
            AssertShiftedBy(120, Site.Runner.StoreDateTime(0))
            Site.Runner.Execute("UPDATE Options SET OptionValue = '' WHERE ParamKey = 'TimeDiff'")
            ' With the option empty, the test expects web.config's TimeDiff to give 330.
            AssertShiftedBy(330, Site.Runner.StoreDateTime(0))
            ' A separate site whose web.config lacks TimeDiff; disposing it deletes its temporary
            ' folder.
            Using bare As New SiteHost(withoutTimeDiff:=True)
                Dim ex = Assert.Throws(Of ApplicationException)(Sub() bare.Runner.StoreDateTime(0))
                Assert.Equal("TimeDiff Setting is not available in Session", ex.Message)
            End Using
        Finally
            ' Restoring +330 matters to GivesTheDateAlone, which expects that shift.
            Site.Runner.Execute("UPDATE Options SET OptionValue = '+330' WHERE ParamKey = 'TimeDiff'")
        End Try
    End Sub

    <Fact>
    Public Sub AFailingLookupIsReported()
        Dim ex = Assert.Throws(Of ApplicationException)(Sub() Site.Runner.StoreDateTime(999))
        Assert.EndsWith("; Could not get TimeDiff Setting", ex.Message)
    End Sub

    <Fact>
    Public Sub GivesTheDateAlone()
        Dim today As Date = Site.Runner.DateOnly()
        Assert.Equal(TimeSpan.Zero, today.TimeOfDay)
        Assert.Equal(Date.Now.AddMinutes(330).Date, today)
    End Sub
End Class
