Imports Microsoft.Win32

Public Class StartTests
    Inherits ProgramTest

    <Fact>
    Public Sub StartShowsTheMainWindowWithItsTabsTheNoticeAndTheRecentSlots()
        ' Slots one and three are filled and slot two is left empty, to show that each slot is
        ' read on its own.
        Using recent = Registry.CurrentUser.CreateSubKey(ProgramKey & "\\Recent Files")
            recent.SetValue("File One", "SAMPLE TOOL")
            recent.SetValue("First Link", "/nowhere/sample.xml")
            recent.SetValue("File Three", "THIRD TOOL")
        End Using
        Dim seen As Paddata = Nothing
        Dim tabs As New List(Of String)
        Dim notice = False
        ' MyApplication.Run blocks in its message loop, so a timer looks at the open forms half a
        ' second in. It then closes the main window, which lets Run return.
        Dim look As New Timer With {.Interval = 500}
        AddHandler look.Tick, Sub()
                                  look.Stop()
                                  seen = Application.OpenForms.OfType(Of Paddata)().Single()
                                  tabs.AddRange(seen.TabControl1.TabPages.Cast(Of TabPage)().Select(Function(t) t.Text.Trim()))
                                  ' Single also asserts that exactly one main window and one
                                  ' notice are open.
                                  notice = Application.OpenForms.OfType(Of notefy)().Single().Visible
                                  seen.Close()
                              End Sub
        look.Start()
        ' The program is started through its application class rather than Start, so the startup
        ' path, including the notice, is covered.
        Dim program As New Global.xmlCreator.My.MyApplication
        program.Run(New String() {})

        Assert.Equal({"Program Data", "45-2000 Char. Desc.", "Download Urls", "My Company", "Affiliate", "Distribution", "Eula", "Ixravo Group Member Data", "Help"}, tabs)
        Assert.True(notice)
        Assert.Contains("Open", seen.RichTextBox1.Text)
        Assert.Equal("SAMPLE TOOL", seen.Xmlfile1ToolStripMenuItem.Text)
        Assert.True(seen.Xmlfile1ToolStripMenuItem.Enabled)
        Assert.True(seen.ClearListToolStripMenuItem.Available)
        ' Slot two has no stored name, so its item stays disabled.
        Assert.False(seen.Xmlfile2ToolStripMenuItem.Enabled)
        Assert.Equal("THIRD TOOL", seen.Xmlfile3ToolStripMenuItem.Text)
    End Sub
End Class
