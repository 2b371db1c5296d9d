Imports System.Threading
Imports dgOutCorpDB_1_25.TelvinoWebServices
Imports Xunit

''' <summary>
''' The Telvino web service through the generated proxy, set up as dgOUT_CorpDBV2 does, against
''' the stand-in that the test command starts (its address in TELVINO_WS_URL).
''' </summary>
Public Class WebServiceTests
    ''' <summary>
    ''' The environment variable overrides the built-in local fallback. The value must end with "/"
    ''' because the service path is appended directly.
    ''' </summary>
    Public Shared ReadOnly Location As String = If(Environment.GetEnvironmentVariable("TELVINO_WS_URL"), "http://127.0.0.1:5088/")

    Private Shared Function Proxy() As TelvinoInterface
        Dim itf As New TelvinoInterface()
        itf.Url = Location.ToLower() & "TELVINO/TelvinoWebServices.asmx"
        Return itf
    End Function

    <Fact>
    Public Sub BatchIdsAreCreatedOnceAndFoundByName()
        ' A fresh name per run keeps batches left from earlier runs from matching.
        Dim name As String = "WS-" & Guid.NewGuid().ToString("N")
        ' The same name must return the same id, a new name a new id. Lookup by name returns the
        ' id, or the given default -1 when the name is unknown.
        Dim id As Long = Proxy().GetOrCreateBatchID(name, 1, 1, 1, 1)
        Assert.Equal(id, Proxy().GetOrCreateBatchID(name, 1, 1, 1, 1))
        Assert.NotEqual(id, Proxy().GetOrCreateBatchID(name & "-other", 1, 1, 1, 1))
        Assert.Equal(CInt(id), Proxy().GetBatchIDByName(name, -1))
        Assert.Equal(-1, Proxy().GetBatchIDByName("WS-unknown-" & Guid.NewGuid().ToString("N"), -1))
    End Sub

    <Fact>
    Public Sub AsyncCallRaisesCompletedWithTheResult()
        Dim name As String = "WS-" & Guid.NewGuid().ToString("N")
        Dim itf As TelvinoInterface = Proxy()
        Dim id As Long = itf.GetOrCreateBatchID(name, 1, 1, 1, 1)
        Dim done As New ManualResetEvent(False)
        Dim e As GetBatchIDByNameCompletedEventArgs = Nothing
        ' The handler stores the event args and signals. The 30-second wait makes a lost callback
        ' fail the test instead of hanging it, and UserState echoes the object passed to the call.
        AddHandler itf.GetBatchIDByNameCompleted, Sub(sender, args)
                                                      e = args
                                                      done.Set()
                                                  End Sub
        itf.GetBatchIDByNameAsync(name, -1, "state")
        Assert.True(done.WaitOne(30000))
        Assert.Null(e.Error)
        Assert.Equal("state", e.UserState)
        Assert.Equal(CInt(id), e.Result)
    End Sub
End Class
