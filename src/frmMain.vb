''' <summary>
''' Window of a Windows tuning tool that ties each switch to one or more registry values under
''' HKEY_LOCAL_MACHINE. Load fills the tweaks table and copies the current registry state into the
''' switches. It then clears bLoading, so later switch changes are written back. After the load and
''' after each write, UpdateStatus sets a gauge to the percentage of switches outside page 8 that
''' stand at the state their green on colour marks as recommended. A server named in the settings
''' answers the licence and version queries and hosts the buy and download pages, and the licence
''' result gates the TRIM button. The TRIM page lists physical disks through the WMI Storage
''' namespace on its first visit, and RetrimDisk runs defrag.exe on each lettered volume of the
''' selected disk.
''' </summary>
Public Class frmMain
    Private Const MEMORY_KEY As String = "SYSTEM\CurrentControlSet\Control\Session Manager\Memory Management"
    Private Const FILESYSTEM_KEY As String = "SYSTEM\CurrentControlSet\Control\FileSystem"
    Private Const WINDOWS_KEY As String = "HKEY_LOCAL_MACHINE\SOFTWARE\Microsoft\Windows NT\CurrentVersion"

    ''' <summary>The Windows setting behind a switch: its key under HKLM, its value name(s),
    ''' the values written for on and off, and how an absent value reads.</summary>
    Private Class Tweak
        ''' <summary>
        ''' Names may list several value names that share one on/off pair; only the first is read at
        ''' load, but every one is written. AbsentOn is the state shown when that first value, or
        ''' its key, is missing.
        ''' </summary>
        Public ReadOnly Key As String, Names As String(), OnValue As Object, OffValue As Object, AbsentOn As Boolean

        Public Sub New(key As String, names As String, onValue As Object, offValue As Object, absentOn As Boolean)
            Me.Key = "HKEY_LOCAL_MACHINE\" & key
            ' Nothing is trimmed after the split, so a space after a comma would become part of
            ' the next name.
            Me.Names = names.Split(","c)
            Me.OnValue = onValue
            Me.OffValue = offValue
            Me.AbsentOn = absentOn
        End Sub
    End Class

    Private tweaks As Dictionary(Of SwitchButton, Tweak)
    ''' <summary>
    ''' Starts True so that ValueChanged events raised before and during Load write nothing. At that
    ''' point the table may not exist yet, or the switches are only mirroring the registry.
    ''' </summary>
    Private bLoading As Boolean = True
    Private bLicensed As Boolean

    Private Sub frmMain_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Registry.SetValue picks the value kind from the object type: Integer pairs become
        ' DWORDs, "Y" and "N" become strings, and the String arrays become multi-strings.
        tweaks = New Dictionary(Of SwitchButton, Tweak) From {
            {switchPrefetch, New Tweak(MEMORY_KEY & "\PrefetchParameters", "EnablePrefetcher,EnableSuperfetch", 3, 0, True)},
            {switchIndexService, New Tweak("SYSTEM\CurrentControlSet\Services\WSearch", "Start", 2, 4, True)},
            {switchSystemFilesInMemory, New Tweak(MEMORY_KEY, "DisablePagingExecutive", 1, 0, False)},
            {switchLargeSystemCache, New Tweak(MEMORY_KEY, "LargeSystemCache", 1, 0, False)},
            {switchNTFTMemoryUsage, New Tweak(FILESYSTEM_KEY, "NtfsMemoryUsage", 2, 1, False)},
            {switchHibernate, New Tweak("SYSTEM\CurrentControlSet\Control\Power", "HibernateEnabled", 1, 0, True)},
            {switchDateStamp, New Tweak(FILESYSTEM_KEY, "NtfsDisableLastAccessUpdate", 0, 1, True)},
            {switchBootDefrag, New Tweak("SOFTWARE\Microsoft\Dfrg\BootOptimizeFunction", "Enable", "Y", "N", True)},
            {switchPageFile, New Tweak(MEMORY_KEY, "PagingFiles", New String() {"?:\pagefile.sys"}, New String() {}, True)},
            {switchClearPageFile, New Tweak(MEMORY_KEY, "ClearPageFileAtShutdown", 1, 0, False)},
            {switchTRIM, New Tweak(FILESYSTEM_KEY, "DisableDeleteNotify", 0, 1, True)},
            {switch83Name, New Tweak(FILESYSTEM_KEY, "NtfsDisable8dot3NameCreation", 0, 1, True)},
            {switchCompatAss, New Tweak("SYSTEM\CurrentControlSet\Services\PcaSvc", "Start", 2, 4, True)}}
        For Each pair In tweaks
            ' GetValue gives Nothing both for a missing value (the default passed here) and for a
            ' missing key, so both cases show AbsentOn.
            Dim value = Registry.GetValue(pair.Value.Key, pair.Value.Names(0), Nothing)
            If value Is Nothing Then
                pair.Key.Value = pair.Value.AbsentOn
            ElseIf TypeOf value Is String() Then
                ' Reads as on when any entry is non-empty: a single paging-file entry reads on,
                ' while an empty list or {""} reads off.
                pair.Key.Value = CType(value, String()).Any(Function(file) file <> "")
            Else
                ' Comparing text lets an Integer DWORD match an Integer OnValue. Any other value
                ' reads off, so an EnablePrefetcher of 1 shows the prefetch switch off because
                ' only 3 matches.
                pair.Key.Value = value.ToString() = pair.Value.OnValue.ToString()
            End If
        Next
        bLoading = False
        UpdateStatus()

        lblVersion.Text = "v" & My.Application.Info.Version.ToString(3)
        lblEdition.Text = Registry.GetValue(WINDOWS_KEY, "ProductName", "")
        Dim ahci = Registry.GetValue("HKEY_LOCAL_MACHINE\SYSTEM\CurrentControlSet\Services\storahci", "Start", Nothing)
        If ahci IsNot Nothing Then lblAHCI.Text = If(ahci = 0, "AHCI mode is enabled", "AHCI mode is not enabled")
        Dim windows10 As Boolean = Registry.GetValue(WINDOWS_KEY, "CurrentMajorVersionNumber", 0) = 10
        lblCortana.Visible = windows10
        picCortana.Visible = windows10
        ' Runs synchronously, so the window finishes loading only after the licence server answers
        ' or the request fails.
        CheckLicense()
    End Sub

    ' ---- navigation

    Private Sub ShowPage(page As PageSliderPage)
        objPageSlider.SelectedPage = page
        ' Lists disks on the first visit to page 7; if none were found, the next visit queries
        ' again.
        If page Is PageSliderPage7 AndAlso advTree1.Nodes.Count = 0 Then ListDisks()
    End Sub

    Private Sub btnSwitch_Status_Click(sender As Object, e As EventArgs) Handles btnSwitch_Status.Click
        ShowPage(PageSliderPage9)
    End Sub

    Private Sub btnSwitch_Optimization_Click(sender As Object, e As EventArgs) Handles btnSwitch_Optimization.Click, ButtonX2.Click
        ShowPage(PageSliderPage1)
    End Sub

    Private Sub btnSwitch_Trim_Click(sender As Object, e As EventArgs) Handles btnSwitch_Trim.Click
        ShowPage(PageSliderPage7)
    End Sub

    Private Sub btnSwitch_Other_Click(sender As Object, e As EventArgs) Handles btnSwitch_Other.Click
        ShowPage(PageSliderPage8)
    End Sub

    Private Sub btnNext_Click(sender As Object, e As EventArgs) Handles ButtonX6.Click, ButtonX7.Click, ButtonX10.Click, ButtonX13.Click, ButtonX16.Click, ButtonX19.Click
        With objPageSlider.Controls
            ' The next page is the control after the button's parent in the slider's Controls.
            ' Each of these buttons must therefore sit directly on a page that is not the last,
            ' with the pages stored in display order.
            ShowPage(.Item(.IndexOf(CType(sender, Control).Parent) + 1))
        End With
    End Sub

    ' ---- tweaks and the status gauge

    ''' <summary>The recommended state of a switch is the one the designer paints green.</summary>
    Private Function Recommended(switch As SwitchButton) As Boolean
        ' ARGB values are compared because Color equality also weighs colour names; any other on
        ' colour makes off the recommended state.
        Return switch.OnBackColor.ToArgb() = Color.FromArgb(128, 255, 128).ToArgb()
    End Function

    Private Sub switch_ValueChanged(sender As Object, e As EventArgs) Handles switchPrefetch.ValueChanged, switchIndexService.ValueChanged,
            switchSystemFilesInMemory.ValueChanged, switchLargeSystemCache.ValueChanged, switchNTFTMemoryUsage.ValueChanged,
            switchHibernate.ValueChanged, switchDateStamp.ValueChanged, switchBootDefrag.ValueChanged, switchPageFile.ValueChanged,
            switchClearPageFile.ValueChanged, switchTRIM.ValueChanged, switch83Name.ValueChanged, switchCompatAss.ValueChanged
        If bLoading Then Return
        Dim switch = CType(sender, SwitchButton)
        Dim tweak = tweaks(switch)
        For Each valueName In tweak.Names
            ' Every name gets the same value, e.g. both prefetch values become 3 or both become 0.
            ' SetValue creates a missing key, and it throws, uncaught here, when writing under
            ' HKEY_LOCAL_MACHINE is not allowed.
            Registry.SetValue(tweak.Key, valueName, If(switch.Value, tweak.OnValue, tweak.OffValue))
        Next
        lblReboot.Visible = True
        UpdateStatus()
    End Sub

    Private Sub btnBestSettings_Click(sender As Object, e As EventArgs) Handles btnBestSettings_1.Click, btnBestSettings_2.Click,
            btnBestSettings_3.Click, btnBestSettings_4.Click, btnBestSettings_5.Click, btnBestSettings_6.Click
        For Each toggle In CType(sender, Control).Parent.Controls.OfType(Of SwitchButton)()
            toggle.Value = Recommended(toggle)
        Next
    End Sub

    ''' <summary>The gauge shows the share of the switches on pages 1 to 6 that stand at their recommended value.</summary>
    Private Sub UpdateStatus()
        Dim counted = tweaks.Keys.Where(Function(switch) switch.Parent IsNot PageSliderPage8).ToList()
        ' / divides as Double, so 7 of 10 counted switches at their recommended state put the
        ' pointer at 70.
        statusPointer.LinearScales(0).Pointers(0).Value = 100 * counted.Where(Function(switch) switch.Value = Recommended(switch)).Count() / counted.Count
    End Sub

    ' ---- licence, update check and links

    Private Function AskServer(query As String) As String
        Using client As New Net.WebClient
            ' TrimEnd leaves exactly one slash before the query whether or not the setting ends
            ' with one. Trim drops whitespace, such as a trailing line break, from the reply.
            Return client.DownloadString(My.Settings.ServerURL.TrimEnd("/"c) & "/" & query).Trim()
        End Using
    End Function

    ''' <summary>Licensed only when the vendor's licence server accepts the serial number of the settings.</summary>
    Private Sub CheckLicense()
        bLicensed = False
        If My.Settings.SerialNumber <> "" Then
            Try
                ' Escaping keeps & or spaces in the serial from breaking the query. Only the exact
                ' reply "valid" licenses, and only WebException is caught.
                bLicensed = AskServer("license?serial=" & Uri.EscapeDataString(My.Settings.SerialNumber)) = "valid"
            Catch ex As Net.WebException
            End Try
        End If
        lblRegisteredUser.Text = If(bLicensed, My.Settings.RegisteredUser, "Not registered")
        lblSerialNumber.Text = If(bLicensed, My.Settings.SerialNumber, "Unlicensed version")
        lnkBuy.Visible = Not bLicensed
        For Each buy In {btnBuy_1, btnBuy_2, btnBuy_3, btnBuy_4, btnBuy_5, btnBuy_6, btnBuy_7}
            buy.Visible = Not bLicensed
        Next
        UpdateTrimButton()
    End Sub

    Private Sub linkCheckUpdate_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles linkCheckUpdate.LinkClicked
        Try
            Dim latest = AskServer("version")
            lblUpdateAvailable.Text = "v" & latest
            Dim newest As Version = Nothing
            ' Version compares field by field, so 1.10 counts as newer than 1.9; a reply that
            ' fails to parse is only shown.
            If Version.TryParse(latest, newest) AndAlso newest > My.Application.Info.Version Then
                linkCheckUpdate.Visible = False
                linkDownload.Visible = True
            End If
        Catch ex As Net.WebException
            lblUpdateAvailable.Text = "not reachable"
        End Try
    End Sub

    Private Sub OpenPage(url As String)
        Process.Start(New ProcessStartInfo("explorer.exe", url) With {.UseShellExecute = False})
    End Sub

    Private Sub btnBuy_Click(sender As Object, e As EventArgs) Handles btnBuy_1.Click, btnBuy_2.Click, btnBuy_3.Click, btnBuy_4.Click,
            btnBuy_5.Click, btnBuy_6.Click, btnBuy_7.Click, lnkBuy.LinkClicked
        OpenPage(My.Settings.ServerURL.TrimEnd("/"c) & "/buy")
    End Sub

    Private Sub linkDownload_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles linkDownload.LinkClicked
        OpenPage(My.Settings.ServerURL.TrimEnd("/"c) & "/download")
    End Sub

    Private Sub lblURL_Click(sender As Object, e As EventArgs) Handles lblURL.Click
        OpenPage(lblURL.Text)
    End Sub

    Private Sub lblReboot_Click(sender As Object, e As EventArgs) Handles lblReboot.Click
        Process.Start(New ProcessStartInfo("shutdown.exe", "/r /t 0") With {.UseShellExecute = False})
    End Sub

    ' ---- TRIM optimization

    Private Function Storage() As Object
        Return CreateObject("WbemScripting.SWbemLocator").ConnectServer(".", "root\Microsoft\Windows\Storage")
    End Function

    Private Sub ListDisks()
        ' Partitions are fetched once and scanned for each disk; DiskNumber and DeviceId are
        ' compared as strings because their WMI types differ.
        Dim partitions = Storage().ExecQuery("SELECT * FROM MSFT_Partition")
        For Each disk In Storage().ExecQuery("SELECT * FROM MSFT_PhysicalDisk")
            Dim count = 0
            For Each part In partitions
                If CStr(part.DiskNumber) = CStr(disk.DeviceId) Then count += 1
            Next
            Dim node As New Node(disk.FriendlyName) With {.Tag = CStr(disk.DeviceId)}
            node.Cells.Add(New Cell(If(disk.MediaType = 4, "SSD", "HDD")))
            node.Cells.Add(New Cell(count.ToString()))
            advTree1.Nodes.Add(node)
        Next
    End Sub

    Private Sub UpdateTrimButton()
        btnTRIM.Enabled = bLicensed AndAlso advTree1.SelectedNode IsNot Nothing
    End Sub

    Private Sub advTree1_AfterNodeSelect(sender As Object, e As EventArgs) Handles advTree1.AfterNodeSelect
        UpdateTrimButton()
    End Sub

    Private Sub btnTRIM_Click(sender As Object, e As EventArgs) Handles btnTRIM.Click
        If bLicensed AndAlso advTree1.SelectedNode IsNot Nothing Then RetrimDisk(advTree1.SelectedNode.Tag)
    End Sub

    ''' <summary>Retrims each lettered volume of a disk with defrag.exe, showing its output and the run's progress.
    ''' The disk list and btnTRIM stay off until the run ends.</summary>
    Friend Sub RetrimDisk(diskNumber As String)
        Dim volumes As New List(Of String), failed As New List(Of String)
        For Each part In Storage().ExecQuery("SELECT * FROM MSFT_Partition")
            ' DriveLetter arrives as a character code, 0 when a partition has no letter; ChrW(67)
            ' gives "C", so the volume becomes "C:".
            If CStr(part.DiskNumber) = diskNumber AndAlso part.DriveLetter <> 0 Then volumes.Add(ChrW(part.DriveLetter) & ":")
        Next
        Dim steps = {StepItem1, StepItem2, StepItem3, StepItem4, StepItem5}
        For Each stepItem In steps
            stepItem.Value = 0
        Next
        txtOutput.Clear()
        ' With no lettered volumes the loop is skipped, and the run ends as completed with all
        ' five steps full.
        objProgress.Maximum = volumes.Count
        objProgress.Value = 0
        objProgressSteps.Visible = True
        ' DoEvents below lets clicks through, so both controls stay disabled to keep a second run
        ' from starting inside this one.
        advTree1.Enabled = False
        btnTRIM.Enabled = False
        For i = 0 To volumes.Count - 1
            lblAction.Text = "Optimizing volume " & volumes(i)
            Dim defrag = Process.Start(New ProcessStartInfo("defrag.exe", volumes(i) & " /L") With {.UseShellExecute = False, .RedirectStandardOutput = True, .CreateNoWindow = True})
            ' ReadLine blocks until defrag writes a line, so the window responds only between
            ' lines.
            Do Until defrag.StandardOutput.EndOfStream
                txtOutput.AppendText(defrag.StandardOutput.ReadLine() & vbCrLf)
                Application.DoEvents()
                If IsDisposed Then Return ' the window was closed during the run
            Loop
            defrag.WaitForExit()
            If defrag.ExitCode <> 0 Then failed.Add(volumes(i))
            objProgress.Value = i + 1
            ' steps 1 to 4 fill as the share of the volumes done grows
            For s = 0 To 3
                ' With 3 volumes: after i=0 only step 1 passes (3<=4), after i=1 steps 1 and 2
                ' pass (6<=8), and after i=2 all four pass (12<=12). Step 5 fills only on success.
                If (s + 1) * volumes.Count <= 4 * (i + 1) Then steps(s).Value = 100
            Next
        Next
        advTree1.Enabled = True
        UpdateTrimButton()
        If failed.Count > 0 Then
            lblAction.Text = "Retrim failed on volume " & String.Join(", ", failed)
            ' A failed run keeps its partial steps, with step 5 left empty.
            Return
        End If
        For Each stepItem In steps
            stepItem.Value = 100
        Next
        lblAction.Text = "Completed!"
    End Sub
End Class
