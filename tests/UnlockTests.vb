Imports System.Runtime.InteropServices
Imports Microsoft.Win32

Public Class UnlockTests
    Inherits ProgramTest

    <DllImport("libc")>
    Private Shared Function dup(fd As Integer) As Integer
    End Function

    <DllImport("libc")>
    Private Shared Function dup2(fd As Integer, target As Integer) As Integer
    End Function

    ''' <summary>
    ''' Opens the unlock form from a fresh main window and fills in a name and a code that does not
    ''' match.
    ''' </summary>
    Private Function OpenUnlock() As secure
        Start().UnlockToolStripMenuItem.PerformClick()
        Dim unlock = Application.OpenForms.OfType(Of secure)().Single()
        unlock.firstnamebox.Text = "Ann"
        unlock.secndnambox.Text = "Author"
        unlock.codeentrybox.Text = "wrong"
        Return unlock
    End Function

    <Fact>
    Public Sub AWrongCodeCountsATryAndStoresNoUser()
        Dim unlock = OpenUnlock()
        unlock.Button1.PerformClick()

        ' A refused code raises the try count and writes no UserName key.
        Assert.Equal("1", unlock.counttries.Text)
        Assert.Null(Registry.CurrentUser.OpenSubKey(ProgramKey & "\\UserName"))
    End Sub

    <Fact>
    Public Sub TheFifthTryRunsTheShutdownStandIn()
        Dim unlock = OpenUnlock()
        ' Four refused tries come first, so the next click is the fifth.
        For tries = 1 To 4
            unlock.Button1.PerformClick()
        Next
        Dim printed = IO.Path.Combine(Folder, "printed.txt")
        ' The fifth try prints to standard output. The test points descriptor 1 at a file with
        ' libc dup2 and puts the saved copy back in Finally, even if the click throws.
        Dim saved = dup(1)
        Using output As New IO.FileStream(printed, IO.FileMode.Create)
            dup2(output.SafeFileHandle.DangerousGetHandle().ToInt32(), 1)
            Try
                unlock.Button1.PerformClick()
                ' The output can appear after the click returns, so the test waits until the file
                ' has content.
                WaitFor(Function() New IO.FileInfo(printed).Length > 0)
            Finally
                dup2(saved, 1)
            End Try
        End Using

        Assert.Equal("5", unlock.counttries.Text)
        ' The printed line shows that the fifth try asks to run shutdown with -l and a zero delay.
        Assert.Equal("stubs/shutdown: asked to run: shutdown -l -t 00", IO.File.ReadAllText(printed).Trim())
    End Sub
End Class
