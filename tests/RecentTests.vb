Imports Microsoft.Win32

Public Class RecentTests
    Inherits ProgramTest

    <Fact>
    Public Sub OpenedFileJoinsRecentAndReloadsOnTheNextStartUntilTheListIsCleared()
        ' DataFile copies the fixture into this test's own folder, so each test works on a fresh
        ' copy.
        Dim path = DataFile("sample.xml")
        Dim first = Start()
        Open(first, path)
        Assert.Equal("SAMPLE TOOL", first.Xmlfile1ToolStripMenuItem.Text)
        ' The first window is disposed before the second starts, so the second window's slot can
        ' only come from what the first run stored in the registry.
        first.Dispose()

        Dim window = Start()
        Assert.Equal("SAMPLE TOOL", window.Xmlfile1ToolStripMenuItem.Text)
        Assert.True(window.Xmlfile1ToolStripMenuItem.Enabled)
        ' The company box is still empty before the click, so the slot names the file without
        ' loading it. Clicking the slot is what fills the fields.
        Assert.Equal("", window.companee.Text)
        window.Xmlfile1ToolStripMenuItem.PerformClick()
        Assert.Equal(path, window.padtitle.Text)
        Assert.Equal("Sample Soft", window.companee.Text)

        window.ClearListToolStripMenuItem.PerformClick()
        Assert.False(window.Xmlfile1ToolStripMenuItem.Available)
        Assert.False(window.ClearListToolStripMenuItem.Available)
        ' Clearing the list removes the whole Recent Files key, not just its values.
        Assert.Null(Registry.CurrentUser.OpenSubKey(ProgramKey & "\\Recent Files"))
    End Sub

    <Fact>
    Public Sub EachOpenTakesTheNextFreeSlotThenSlotOneAgain()
        Dim window = Start()
        For Each name In {"one", "two", "three", "four", "five"}
            Dim path = DataFile("sample.xml")
            Dim named = IO.Path.Combine(Folder, name & ".xml")
            ' Each copy gets its own tool name, so each slot's menu text shows which file took it.
            ' The fixture is deleted because File.Copy throws if the target exists, and DataFile
            ' copies it again on the next pass.
            IO.File.WriteAllText(named, IO.File.ReadAllText(path).Replace("Sample Tool", name))
            IO.File.Delete(path)
            Open(window, named)
        Next

        ' There are four slots for five opens, so the fifth file wraps round to slot one. Slots
        ' two to four keep their files.
        Assert.Equal({"FIVE", "TWO", "THREE", "FOUR"}, {window.Xmlfile1ToolStripMenuItem.Text, window.Xmlfile2ToolStripMenuItem.Text, window.Xmlfile3ToolStripMenuItem.Text, window.Xmlfile4ToolStripMenuItem.Text})
        Using recent = Registry.CurrentUser.OpenSubKey(ProgramKey & "\\Recent Files")
            ' Each slot's path is kept under its own value name, and slot three still points at
            ' three.xml.
            Assert.Equal(IO.Path.Combine(Folder, "three.xml"), recent.GetValue("Third Link"))
        End Using
    End Sub
End Class
