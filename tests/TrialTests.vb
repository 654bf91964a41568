Imports Microsoft.Win32

Public Class TrialTests
    Inherits ProgramTest

    ''' <summary>
    ''' Stored values are compared as Base64 of their UTF-8 text, which is the form the program's
    ''' date value takes.
    ''' </summary>
    Private Shared Function Base64(value As String) As String
        Return Convert.ToBase64String(System.Text.Encoding.UTF8.GetBytes(value))
    End Function

    <Fact>
    Public Sub DontShowThisAgainDisablesTheNoticeForTheNextStart()
        Start()
        Dim notice = Application.OpenForms.OfType(Of notefy)().Single()
        Assert.True(notice.Visible)
        Using answers As New Answers("OK")
            ' Ticking the box acts at once: it shows a message and creates the Notify key before
            ' the notice is closed.
            notice.CheckBox1.Checked = True
            Assert.Equal({"This warning message is disabled."}, answers.Said)
        End Using
        Assert.NotNull(Registry.CurrentUser.OpenSubKey(ProgramKey & "\\Notify"))
        notice.YesButton.PerformClick()
        Assert.Empty(Application.OpenForms.OfType(Of notefy)())

        ' On the next start the Notify key keeps the notice from opening.
        Start()
        Assert.Empty(Application.OpenForms.OfType(Of notefy)())
    End Sub

    <Fact>
    Public Sub AnotherDaysDateLetsTick26GoOnAndTick27StoresToday()
        Using dates = Registry.CurrentUser.CreateSubKey(ProgramKey & "\\Date")
            ' An old date differs from today, so tick 26 goes on instead of stopping.
            dates.SetValue("lstdateis", Base64("01012001"))
        End Using
        Dim window = Start()
        ' Setting txtTime just below the tick under test lets the program's timer reach it soon.
        ' WaitFor pumps messages until the count shows 27, so ticks 26 and 27 both run.
        window.txtTime.Text = "25"
        WaitFor(Function() window.txtTime.Text = "27")

        ' The stored date shows decoded in datusedTextBox. Tick 27 then replaces it with today's
        ' short date with the slashes removed.
        Assert.Equal("01012001", window.datusedTextBox.Text)
        Using dates = Registry.CurrentUser.OpenSubKey(ProgramKey & "\\Date")
            Assert.Equal(Base64(Today.ToShortDateString().Replace("/", "")), dates.GetValue("lstdateis"))
        End Using
    End Sub

    <Fact>
    Public Sub Tick3LooksUpAStoredUserAndTheUnreachableServerLeavesItUnpaid()
        Using user = Registry.CurrentUser.CreateSubKey(ProgramKey & "\\UserName")
            user.SetValue("kl68du4n22", "AnnAuthor")
        End Using
        Dim window = Start()
        window.txtTime.Text = "2"
        ' The stored user name is looked up at tick 3 and becomes the name plus .txt. With no
        ' server reachable, paidBox stays unchecked.
        WaitFor(Function() window.txtTime.Text = "3")

        Assert.Equal("AnnAuthor.txt", window.localregval.Text)
        Assert.False(window.paidBox.Checked)
    End Sub

    <Fact>
    Public Sub ACheckedPaidBoxSkipsEveryTick()
        Using user = Registry.CurrentUser.CreateSubKey(ProgramKey & "\\UserName")
            user.SetValue("kl68du4n22", "AnnAuthor")
        End Using
        Dim window = Start()
        ' With paidBox checked, tick 3 and ticks 26 and 27 do nothing: no name lookup happens and
        ' no Date key is written.
        window.paidBox.Checked = True
        window.txtTime.Text = "2"
        WaitFor(Function() window.txtTime.Text = "3")
        window.txtTime.Text = "26"
        WaitFor(Function() window.txtTime.Text = "27")

        Assert.Equal("", window.localregval.Text)
        Assert.Null(Registry.CurrentUser.OpenSubKey(ProgramKey & "\\Date"))
    End Sub
End Class
