Public Class TrimTests
    Inherits FormTest

    Public Sub New()
        IO.File.WriteAllLines(Path.Combine(TestApp.Work, "devices.txt"), {
            "MSFT_PhysicalDisk" & vbTab & "DeviceId=0" & vbTab & "FriendlyName=Samsung SSD 860" & vbTab & "MediaType=4",
            "MSFT_PhysicalDisk" & vbTab & "DeviceId=1" & vbTab & "FriendlyName=WD Blue" & vbTab & "MediaType=3" & vbTab & "Size=1000204886016",
            "MSFT_Partition" & vbTab & "DiskNumber=0" & vbTab & "DriveLetter=0",
            "MSFT_Partition" & vbTab & "DiskNumber=0" & vbTab & "DriveLetter=C",
            "MSFT_Partition" & vbTab & "DiskNumber=1" & vbTab & "DriveLetter=E",
            "MSFT_Partition" & vbTab & "DiskNumber=0" & vbTab & "DriveLetter=D"})
    End Sub

    <Fact>
    Public Sub TheTrimPageListsTheDisksWithTypeAndPartitions()
        Start()
        Form.btnSwitch_Trim.PerformClick()
        ' Each row becomes its cell texts joined by "|".
        Dim rows = Form.advTree1.Items.Cast(Of ListViewItem)().Select(Function(row) String.Join("|", row.SubItems.Cast(Of ListViewItem.ListViewSubItem)().Select(Function(cell) cell.Text)))
        ' The test expects MediaType 4 to show as SSD and 3 as HDD. Disk 0's count of 3 includes
        ' its partition without a letter.
        Assert.Equal({"Samsung SSD 860|SSD|3", "WD Blue|HDD|1"}, rows)
        ' Leaving the page and coming back must not add the disks a second time.
        Form.btnSwitch_Status.PerformClick()
        Form.btnSwitch_Trim.PerformClick()
        Assert.Equal(2, Form.advTree1.Items.Count)
    End Sub

    <Fact>
    Public Sub RetrimRunsDefragForEachLetteredVolumeOfTheDisk()
        Start()
        Form.btnSwitch_Trim.PerformClick()
        Dim listOnDuringRun = False
        ' Or keeps the flag true once the list has been seen enabled at any change of the output.
        AddHandler Form.txtOutput.TextChanged, Sub() listOnDuringRun = listOnDuringRun Or Form.advTree1.Enabled
        ' "0" is the DeviceId. Only C and D are retrimmed, in partition order: the unlettered
        ' partition is passed over, and E belongs to disk 1.
        Form.RetrimDisk("0")
        Assert.Equal({"Invoking retrim on (C:)...", "Invoking retrim on (D:)..."}, Form.txtOutput.Lines.Where(Function(line) line.StartsWith("Invoking")))
        ' The progress value counts the two volumes that were retrimmed.
        Assert.Equal(2, Form.objProgress.Value)
        Assert.Equal("Completed!", Form.lblAction.Text)
        Assert.All({Form.StepItem1, Form.StepItem2, Form.StepItem3, Form.StepItem4, Form.StepItem5}, Sub(stepItem) Assert.Equal(100, stepItem.Value))
        Assert.False(listOnDuringRun)
        Assert.True(Form.advTree1.Enabled)
    End Sub

    <Fact>
    Public Sub ARetrimThatDefragRefusesIsShownAsFailed()
        ' a defrag.exe of the test's own, ahead on PATH, that refuses volume D: as Windows' does a volume that can't be retrimmed
        Dim refusing = Path.Combine(TestApp.Work, "refusing")
        Directory.CreateDirectory(refusing)
        IO.File.WriteAllText(Path.Combine(refusing, "defrag.exe"), "#!/bin/sh" & vbLf & "echo ""Invoking retrim on ($1)...""" & vbLf &
                             "[ ""$1"" != D: ] || { echo ""The operation requested is not supported by the hardware backing the volume.""; exit 1; }" & vbLf)
        Process.Start("chmod", "+x " & Path.Combine(refusing, "defrag.exe")).WaitForExit()
        Dim searchPath = Environment.GetEnvironmentVariable("PATH")
        Environment.SetEnvironmentVariable("PATH", refusing & Path.PathSeparator & searchPath)
        ' The Finally restores PATH even if the form fails to start. RetrimDisk runs inside the
        ' Try, so its defrag calls find the refusing script first.
        Try
            Start()
            Form.btnSwitch_Trim.PerformClick()
            Form.RetrimDisk("0")
        Finally
            Environment.SetEnvironmentVariable("PATH", searchPath)
        End Try
        Assert.Contains("not supported", Form.txtOutput.Text)
        Assert.Equal("Retrim failed on volume D:", Form.lblAction.Text)
        ' The failed run leaves the last step at 0.
        Assert.Equal(0, Form.StepItem5.Value)
    End Sub

    <Fact>
    Public Sub UnlicensedTheTrimButtonStaysOffWithADiskSelected()
        Start()
        Form.btnSwitch_Trim.PerformClick()
        Form.advTree1.SelectedNode = Form.advTree1.Nodes(0)
        Assert.Same(Form.advTree1.Nodes(0), Form.advTree1.SelectedNode)
        Assert.False(Form.btnTRIM.Enabled)
        Assert.True(Form.btnBuy_2.Visible)
        ' Button.PerformClick does nothing on a disabled button, so no retrim runs and the output
        ' stays empty.
        Form.btnTRIM.PerformClick()
        Assert.Equal("", Form.txtOutput.Text)
    End Sub
End Class
