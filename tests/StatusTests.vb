Public Class StatusTests
    Inherits FormTest

    Const WINDOWS As String = "SOFTWARE\Microsoft\Windows NT\CurrentVersion"

    ''' <summary>Starts the stand-in vendor server on a free loopback port and points the settings at it.</summary>
    Private Function StartServer(version As String) As HttpListener
        ' Port 0 lets the system pick a free port. The port is read and the probe released so that
        ' HttpListener can take it.
        Dim probe As New TcpListener(IPAddress.Loopback, 0)
        probe.Start()
        Dim port = CType(probe.LocalEndpoint, IPEndPoint).Port
        probe.Stop()
        Settings("ServerURL") = "http://127.0.0.1:" & port
        ' HttpListener needs every prefix to end in "/".
        Return VendorServer.Start(Settings.ServerURL & "/", version)
    End Function

    <Fact>
    Public Sub DetailsComeFromTheVersionAndTheRegistry()
        SetHKLM(WINDOWS, "ProductName", "Windows 10 Pro")
        SetHKLM(WINDOWS, "CurrentMajorVersionNumber", 10)
        ' The test expects a Start value of 0 for storahci to read as enabled. It also expects a
        ' present CurrentMajorVersionNumber to show the Cortana items on page 1.
        SetHKLM("SYSTEM\CurrentControlSet\Services\storahci", "Start", 0)
        Start()
        Assert.Equal("v2.0.0", Form.lblVersion.Text)
        Assert.Equal("Windows 10 Pro", Form.lblEdition.Text)
        Assert.Equal("AHCI mode is enabled", Form.lblAHCI.Text)
        Form.ButtonX2.PerformClick()
        Assert.True(Form.lblCortana.Visible)
        Assert.True(Form.picCortana.Visible)
    End Sub

    <Fact>
    Public Sub DetailsOfAnOlderWindowsWithoutAhciInfo()
        ' This test sets no CurrentMajorVersionNumber and no storahci key, so the Cortana items
        ' stay hidden and AHCI reads as unknown.
        SetHKLM(WINDOWS, "ProductName", "Windows 7 Ultimate")
        Start()
        Assert.Equal("AHCI status unknown!", Form.lblAHCI.Text)
        Form.ButtonX2.PerformClick()
        Assert.False(Form.lblCortana.Visible)
        Form.Close()
        ' The second form reads the registry again at load, and a Start value of 3 reads as not
        ' enabled.
        SetHKLM("SYSTEM\CurrentControlSet\Services\storahci", "Start", 3)
        Start()
        Assert.Equal("AHCI mode is not enabled", Form.lblAHCI.Text)
    End Sub

    <Fact>
    Public Sub UpdateCheckShowsTheServersVersionAndOffersANewerOne()
        Using server = StartServer("2.1.0")
            Start()
            ClickLink(Form.linkCheckUpdate)
            Assert.Equal("v2.1.0", Form.lblUpdateAvailable.Text)
            Assert.True(Form.linkDownload.Visible)
            Assert.False(Form.linkCheckUpdate.Visible)
            ClickLink(Form.linkDownload)
            Assert.Equal({"explorer.exe " & Settings.ServerURL & "/download"}, StubCalls(1))
        End Using
    End Sub

    <Fact>
    Public Sub UpdateCheckWithTheSameVersionAnAnswerThatIsNoVersionOrNoServer()
        Using server = StartServer("2.0.0")
            Start()
            ClickLink(Form.linkCheckUpdate)
            Assert.Equal("v2.0.0", Form.lblUpdateAvailable.Text)
            Assert.False(Form.linkDownload.Visible)
        End Using
        ' StartServer changes ServerURL after the form has started. The test expects the next
        ' check to use the new URL, and expects an answer that is not a plain version to be shown
        ' without a download link.
        Using server = StartServer("2.1.0-beta")
            ClickLink(Form.linkCheckUpdate)
            Assert.Equal("v2.1.0-beta", Form.lblUpdateAvailable.Text)
            Assert.False(Form.linkDownload.Visible)
        End Using
        ' The second listener is closed by now, so this check finds no server.
        ClickLink(Form.linkCheckUpdate)
        Assert.Equal("not reachable", Form.lblUpdateAvailable.Text)
    End Sub

    <Fact>
    Public Sub WithoutASerialTheProgramIsUnlicensed()
        Start()
        Assert.Equal("Not registered", Form.lblRegisteredUser.Text)
        Assert.Equal("Unlicensed version", Form.lblSerialNumber.Text)
        Assert.True(Form.lnkBuy.Visible)
        Form.ButtonX2.PerformClick()
        Assert.True(Form.btnBuy_1.Visible)
    End Sub

    <Fact>
    Public Sub ASerialTheServerRefusesLeavesTheProgramUnlicensed()
        Using server = StartServer("2.0.0")
            Settings("RegisteredUser") = "Jane Doe"
            Settings("SerialNumber") = "1234-5678"
            Start()
            Assert.Equal("Not registered", Form.lblRegisteredUser.Text)
            Assert.Equal("Unlicensed version", Form.lblSerialNumber.Text)
            Assert.True(Form.lnkBuy.Visible)
            Form.btnSwitch_Trim.PerformClick()
            Assert.True(Form.btnBuy_2.Visible)
            Assert.False(Form.btnTRIM.Enabled)
        End Using
    End Sub

    <Fact>
    Public Sub BuyAndTheLinksOfTheStatusBarReachTheirStandIns()
        Start()
        Form.ButtonX2.PerformClick()
        Form.btnBuy_1.PerformClick()
        ClickLink(Form.lnkBuy)
        Form.lblURL.RaiseClick()
        Form.lblReboot.RaiseClick()
        Assert.Equal({"explorer.exe http://127.0.0.1:9/buy", "explorer.exe http://127.0.0.1:9/buy",
                      "explorer.exe http://www.obnorio.example", "shutdown.exe /r /t 0"}, StubCalls(4).OrderBy(Function(line) line))
    End Sub
End Class
