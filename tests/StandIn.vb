''' <summary>
''' The tests share one display and the program's settings, so they run one at a time, in this
''' collection. xunit runs them on pool threads: Windows Forms must not leave its
''' synchronization context there, where Mono's web requests would post their callbacks to a
''' message loop that nobody runs, and stall.
''' </summary>
<CollectionDefinition("Desktop")>
Public NotInheritable Class Desktop
    Implements ICollectionFixture(Of Desktop)

    Public Sub New()
        WindowsFormsSynchronizationContext.AutoInstall = False
    End Sub
End Class

''' <summary>
''' The Salesforce stand-in from stubs/, started on a free port of 127.0.0.1 with its seed data,
''' and the program's login settings pointed at it.
''' </summary>
Friend NotInheritable Class StandIn
    Implements IDisposable

    Public Const User As String = "kitting@example.com"
    Public Const Password As String = "kitting-pass"
    ' Three of the seed's cases.
    Public Const Minato As String = "a0A5j00000AbC01EAA"
    Public Const Hikari As String = "a0A5j00000AbC02EAA"
    Public Const Sakura As String = "a0A5j00000AbC03EAA"

    Public ReadOnly Server As SforceStub.StubServer

    Public Shared ReadOnly Property Settings As KittingSupportCustomerManegeSystem.My.MySettings
        Get
            Return KittingSupportCustomerManegeSystem.My.MySettings.Default
        End Get
    End Property

    Public Sub New()
        Dim probe As New Sockets.TcpListener(IPAddress.Loopback, 0)
        probe.Start()
        Dim port As Integer = CType(probe.LocalEndpoint, IPEndPoint).Port
        probe.Stop()
        Server = New SforceStub.StubServer(port, Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "seed.xml"))
        Server.Start()
        Settings.URL = "http://127.0.0.1:" & port & "/services/Soap/u/31.0"
        Settings.ID = User
        Settings.PWD = Password
        Settings.PROXYUse = False
    End Sub

    ''' <summary>A field of a case as the stand-in holds it now.</summary>
    Public Function Value(ByVal id As String, ByVal field As String) As String
        Return Server.Value("Anken__c", id, field)
    End Function

    Public Sub Dispose() Implements IDisposable.Dispose
        Server.Stop()
    End Sub
End Class
