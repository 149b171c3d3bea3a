' Starts frmMain as the program does, on a registry, a device list and a stand-in log of the tests' own.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

Friend Class TestApp
    Inherits Global.TweakSSD.My.MyApplication

    ''' <summary>
    ''' The process id is in the name, so two test runs at once never share a folder.
    ''' </summary>
    Public Shared ReadOnly Work As String = Path.Combine(Path.GetTempPath(), "tweakssd-tests-" & Process.GetCurrentProcess().Id)

    ''' <summary>
    ''' The shared constructor runs before TestApp is first used, which is before any form starts.
    ''' It points the registry (Mono's MONO_REGISTRY_PATH), the WMI device list and the stub log
    ''' into Work.
    ''' </summary>
    Shared Sub New()
        Directory.CreateDirectory(Work)
        Environment.SetEnvironmentVariable("MONO_REGISTRY_PATH", Path.Combine(Work, "registry"))
        Environment.SetEnvironmentVariable("TWEAKSSD_DEVICES", Path.Combine(Work, "devices.txt"))
        Environment.SetEnvironmentVariable("TWEAKSSD_STUB_LOG", Path.Combine(Work, "stubs.log"))
        Dim stubs = Path.GetFullPath(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "..", "..", "..", "..", "stubs", "bin"))
        Environment.SetEnvironmentVariable("PATH", stubs & Path.PathSeparator & Environment.GetEnvironmentVariable("PATH"))
    End Sub

    ''' <summary>
    ''' OnCreateMainForm builds MainForm as the program's own startup does. Show raises Load, and
    ''' DoEvents handles pending messages, so the controls hold their loaded values before a test
    ''' reads them.
    ''' </summary>
    Public Shared Function StartForm() As Global.TweakSSD.frmMain
        Dim app As New TestApp
        app.OnCreateMainForm()
        app.MainForm.Show()
        Application.DoEvents()
        Return app.MainForm
    End Function
End Class

''' <summary>
''' Base class of the form tests, which reset shared state in the constructor and close the form in
''' Dispose. The per-process folder, the environment variables, the registry and the shared settings
''' are common to all tests, which is why the assembly attribute above turns off parallel test runs.
''' </summary>
Public MustInherit Class FormTest
    Implements IDisposable
    Protected Form As Global.TweakSSD.frmMain
    Friend ReadOnly Settings As Global.TweakSSD.My.MySettings = Global.TweakSSD.My.MySettings.Default

    ''' <summary>
    ''' xUnit builds a new instance for each test, so this runs before every test. It deletes only
    ''' the files in Work, not its subfolders.
    ''' </summary>
    Protected Sub New()
        For Each file In Directory.GetFiles(TestApp.Work)
            IO.File.Delete(file)
        Next
        ' With throwOnMissingSubKey False, a key that does not exist is skipped instead of raising
        ' an error.
        Registry.LocalMachine.DeleteSubKeyTree("SYSTEM", False)
        Registry.LocalMachine.DeleteSubKeyTree("SOFTWARE", False)
        ' Settings is the one shared default instance, so values from the last test would carry
        ' over without this reset. StatusTests expect the buy link to be built from this URL. An
        ' empty serial leaves the program unlicensed.
        Settings("ServerURL") = "http://127.0.0.1:9"
        Settings("SerialNumber") = ""
    End Sub

    Protected Sub Start()
        Form = TestApp.StartForm()
    End Sub

    ''' <summary>
    ''' Registry.SetValue creates the key if it is missing and picks the value kind from the .NET
    ''' type: Integer gives a DWord, String a string, and String() a multi-string.
    ''' </summary>
    Protected Shared Sub SetHKLM(key As String, name As String, value As Object)
        Registry.SetValue("HKEY_LOCAL_MACHINE\" & key, name, value)
    End Sub

    ''' <summary>
    ''' A missing key and a missing value both give Nothing here.
    ''' </summary>
    Protected Shared Function GetHKLM(key As String, name As String) As Object
        Return Registry.GetValue("HKEY_LOCAL_MACHINE\" & key, name, Nothing)
    End Function

    ''' <summary>
    ''' LinkLabel has no public way to raise LinkClicked, so the protected OnLinkClicked is called
    ''' through reflection with the label's first link.
    ''' </summary>
    Protected Shared Sub ClickLink(link As LinkLabel)
        link.GetType().GetMethod("OnLinkClicked", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).Invoke(link, {New LinkLabelLinkClickedEventArgs(link.Links(0))})
    End Sub

    ''' <summary>The calls the stand-ins of stubs/bin recorded, waiting a little for those still starting.</summary>
    Protected Shared Function StubCalls(expected As Integer) As String()
        Dim log = Path.Combine(TestApp.Work, "stubs.log")
        ' Waits at most 50 × 100 ms = 5 s. If fewer lines came, it returns those anyway, and the
        ' caller's assertion shows what is missing.
        For tries = 1 To 50
            If IO.File.Exists(log) AndAlso IO.File.ReadAllLines(log).Length >= expected Then Exit For
            Threading.Thread.Sleep(100)
        Next
        Return If(IO.File.Exists(log), IO.File.ReadAllLines(log), New String() {})
    End Function

    ''' <summary>
    ''' Both calls are null-conditional, so a test that never called Start still disposes cleanly.
    ''' </summary>
    Public Sub Dispose() Implements IDisposable.Dispose
        Form?.Close()
        Form?.Dispose()
    End Sub
End Class
