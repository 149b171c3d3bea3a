''' <summary>
''' Checks the tweak switches. Changing a switch writes its registry values at once and shows the
''' reboot label, while loading only reads them and gives absent values a default. Each page's
''' suggest button sets its own page's switches, and the gauge shows the share of recommended switch
''' states.
''' </summary>
Public Class TweakTests
    Inherits FormTest

    Const MEMORY As String = "SYSTEM\CurrentControlSet\Control\Session Manager\Memory Management"
    Const FILESYSTEM As String = "SYSTEM\CurrentControlSet\Control\FileSystem"

    <Fact>
    Public Sub SwitchingWritesTheSettingAndAsksForAReboot()
        Start()
        Assert.False(Form.lblReboot.Visible)
        Form.switchHibernate.Value = False
        Form.switchBootDefrag.Value = False
        Form.switchPageFile.Value = False
        Form.switchPrefetch.Value = False
        ' Turning prefetch off writes 0 to both EnablePrefetcher and EnableSuperfetch.
        Assert.Equal(0, GetHKLM("SYSTEM\CurrentControlSet\Control\Power", "HibernateEnabled"))
        Assert.Equal("N", GetHKLM("SOFTWARE\Microsoft\Dfrg\BootOptimizeFunction", "Enable"))
        Assert.Empty(CType(GetHKLM(MEMORY, "PagingFiles"), String()))
        Assert.Equal(0, GetHKLM(MEMORY & "\PrefetchParameters", "EnablePrefetcher"))
        Assert.Equal(0, GetHKLM(MEMORY & "\PrefetchParameters", "EnableSuperfetch"))
        Assert.True(Form.lblReboot.Visible)
        Form.switchPageFile.Value = True
        Form.switchBootDefrag.Value = True
        ' Turning the page file back on writes a one-entry multi-string, where turning it off
        ' wrote an empty one.
        Assert.Equal({"?:\pagefile.sys"}, CType(GetHKLM(MEMORY, "PagingFiles"), String()))
        Assert.Equal("Y", GetHKLM("SOFTWARE\Microsoft\Dfrg\BootOptimizeFunction", "Enable"))
    End Sub

    <Fact>
    Public Sub SwitchesShowTheRegistryOnLoadAndAbsentValuesTheirDefault()
        ' Each preset value is one the test expects to turn its switch against the default:
        ' WSearch Start 4 turns indexing off, DisableDeleteNotify 1 turns TRIM off, and
        ' PagingFiles {""} turns the page file off.
        SetHKLM("SYSTEM\CurrentControlSet\Services\WSearch", "Start", 4)
        SetHKLM(FILESYSTEM, "NtfsMemoryUsage", 2)
        SetHKLM(FILESYSTEM, "DisableDeleteNotify", 1)
        SetHKLM("SOFTWARE\Microsoft\Dfrg\BootOptimizeFunction", "Enable", "N")
        SetHKLM(MEMORY, "PagingFiles", New String() {""})
        SetHKLM(MEMORY, "ClearPageFileAtShutdown", 1)
        Start()
        Assert.False(Form.switchIndexService.Value)
        Assert.True(Form.switchNTFTMemoryUsage.Value)
        Assert.False(Form.switchTRIM.Value)
        Assert.False(Form.switchBootDefrag.Value)
        Assert.False(Form.switchPageFile.Value)
        Assert.True(Form.switchClearPageFile.Value)
        ' absent: on for these
        Assert.True(Form.switchPrefetch.Value)
        Assert.True(Form.switchHibernate.Value)
        Assert.True(Form.switchDateStamp.Value)
        Assert.True(Form.switch83Name.Value)
        Assert.True(Form.switchCompatAss.Value)
        ' absent: off for these, though the designer shows them on
        Assert.False(Form.switchSystemFilesInMemory.Value)
        Assert.False(Form.switchLargeSystemCache.Value)
        ' loading wrote nothing
        Assert.Null(GetHKLM(FILESYSTEM, "NtfsDisable8dot3NameCreation"))
        Assert.False(Form.lblReboot.Visible)
    End Sub

    <Fact>
    Public Sub SuggestSettingsSetsAndWritesTheSwitchesOfItsOwnPage()
        Start()
        ' ButtonX2 and then ButtonX6 lead from the status page to page 2. Prefetch and hibernate,
        ' which are not on that page, keep their defaults.
        Form.ButtonX2.PerformClick()
        Form.ButtonX6.PerformClick()
        Form.btnBestSettings_2.PerformClick()
        Assert.True(Form.switchSystemFilesInMemory.Value)
        Assert.True(Form.switchLargeSystemCache.Value)
        Assert.Equal(1, GetHKLM(MEMORY, "DisablePagingExecutive"))
        Assert.Equal(1, GetHKLM(MEMORY, "LargeSystemCache"))
        Assert.True(Form.switchPrefetch.Value)
        Assert.True(Form.switchHibernate.Value)
        Form.ButtonX7.PerformClick()
        Form.ButtonX10.PerformClick()
        Form.ButtonX13.PerformClick()
        ' Page 5's suggestion turns off both page-file switches and writes an empty PagingFiles.
        Form.btnBestSettings_5.PerformClick()
        Assert.False(Form.switchPageFile.Value)
        Assert.False(Form.switchClearPageFile.Value)
        Assert.Empty(CType(GetHKLM(MEMORY, "PagingFiles"), String()))
    End Sub

    <Fact>
    Public Sub GaugeShowsTheShareOfRecommendedSwitchesOfPagesOneToSix()
        Dim pointer = Function() Form.statusPointer.LinearScales(0).Pointers(0).Value
        SetHKLM(FILESYSTEM, "NtfsMemoryUsage", 2)
        Start()
        ' recommended: NTFS memory usage, clear page file (absent = off) and TRIM (absent = on)
        Assert.Equal(300 / 11, pointer(), 6)
        Form.switchHibernate.Value = False
        ' Hibernate off counts as recommended, so the pointer moves to 4 of 11. Turning TRIM off
        ' then brings it back to 3 of 11.
        Assert.Equal(400 / 11, pointer(), 6)
        Form.switchTRIM.Value = False
        Assert.Equal(300 / 11, pointer(), 6)
        Form.switch83Name.Value = False
        Form.switchCompatAss.Value = False
        ' Turning both of these off together leaves the count at three, so the pointer does not
        ' move.
        Assert.Equal(300 / 11, pointer(), 6)
    End Sub
End Class
