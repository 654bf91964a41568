Imports System.Reflection

''' <summary>
''' Answers the modal forms (message boxes and file dialogs) that the program opens while a test
''' runs, one reply each in the order they open, and keeps what each one said.
''' </summary>
Friend NotInheritable Class Answers
    Implements IDisposable

    ''' <summary>Each message box's text, and each file dialog's title and offered file name.</summary>
    Public ReadOnly Said As New List(Of String)
    Private ReadOnly replies As Queue(Of String)
    Private ReadOnly answered As New HashSet(Of Form)
    Private WithEvents clock As New Timer With {.Interval = 100, .Enabled = True}

    ''' <summary>
    ''' A reply is a message box button's text ("Yes", "No") or the path a file dialog chooses
    ''' (Nothing cancels it). Forms beyond the replies get a message box's first button, or Cancel.
    ''' </summary>
    Public Sub New(ParamArray replies() As String)
        Me.replies = New Queue(Of String)(replies)
    End Sub

    Private Sub clock_Tick(sender As Object, e As EventArgs) Handles clock.Tick
        For Each box In Application.OpenForms.Cast(Of Form)().Where(Function(f) f.Modal AndAlso Not answered.Contains(f)).ToList()
            answered.Add(box)
            Dim reply = If(replies.Count > 0, replies.Dequeue(), Nothing)
            Dim buttons = box.Controls.OfType(Of Button)().ToList()
            Dim message = box.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance)
            If message IsNot Nothing Then
                Said.Add(message.GetValue(box))
                Dim button = If(buttons.FirstOrDefault(Function(b) b.Text = reply), buttons(0))
                button.PerformClick()
            Else
                Dim name = box.Controls.OfType(Of ComboBox)().First(Function(c) c.DropDownStyle = ComboBoxStyle.DropDown)
                Said.Add(box.Text & ": " & name.Text)
                If reply IsNot Nothing Then name.Text = reply
                ' Clicked after this tick, so that a question the dialog asks (overwrite?) is answered too.
                box.BeginInvoke(New Action(AddressOf buttons.First(Function(b) If(reply Is Nothing, b.Text = "Cancel", b.Text = "Open" OrElse b.Text = "Save")).PerformClick))
            End If
        Next
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        clock.Dispose()
    End Sub
End Class

''' <summary>
''' Each test runs as a new user in a process of its own (see tests/run), with a folder of its own,
''' and closes every form it opened.
''' </summary>
Public MustInherit Class ProgramTest
    Implements IDisposable

    Protected Const ProgramKey As String = "SOFTWARE\\Ixravo Pad File Creator"
    Protected ReadOnly Folder As String = IO.Directory.CreateDirectory(IO.Path.Combine(IO.Path.GetTempPath(), IO.Path.GetRandomFileName())).FullName

    ''' <summary>Shows a main window the way the program starts it, which runs Paddata_Load.</summary>
    Friend Function Start() As Paddata
        Dim window As New Paddata
        window.Show()
        Application.DoEvents()
        Return window
    End Function

    ''' <summary>Copies a file of tests/data into this test's folder.</summary>
    Protected Function DataFile(name As String) As String
        Dim path = IO.Path.Combine(Folder, name)
        IO.File.Copy(IO.Path.Combine(IO.Path.GetDirectoryName(GetType(ProgramTest).Assembly.Location), "data", name), path)
        Return path
    End Function

    ''' <summary>Start &gt; Open File on path, answering testmaker's question if it asks.</summary>
    Friend Function Open(window As Paddata, path As String, ParamArray more() As String) As List(Of String)
        Using answers As New Answers({path}.Concat(more).ToArray())
            window.FilopenMenuItem1.PerformClick()
            Return answers.Said
        End Using
    End Function

    ''' <summary>The text boxes that Save writes and Open reads back.</summary>
    Protected Shared ReadOnly SavedBoxes As String() = {"companee", "addrone", "address2", "citytown", "stateprovince", "zipcode", "country", "compsite", "authorfirst", "authorlast", "authoremail", "contactfirst", "contactlast", "contactemale", "salesemail", "saportemail", "generalemail", "salesphone", "saportphone", "manephone", "programnam", "versionnumber", "costus", "costother", "recentchanges", "sysrequirements", "sizeinKbsbox", "expirecownt", "expireswth", "otherexpire", "keewords", "fortyfivechar", "eightychar", "twofiftydesc", "fourfiftydesc", "twothoudesc", "appinfo", "apporder", "screeenshot", "programicon", "padxmlfile", "primarydown", "secondarydown", "additionalone", "additionaltwo", "distperm", "eulaagree", "afillorderBox", "vendorIDbox", "prodIDbox", "comisnRateBox"}

    ''' <summary>
    ''' Fills every field that Save checks or writes, each box with its own name and a number, and
    ''' checks paidBox, as a registered copy has it.
    ''' </summary>
    Friend Shared Sub Fill(window As Paddata)
        window.paidBox.Checked = True
        window.afillitCheckBox.Checked = True
        window.AffilcomboBox.SelectedItem = "Kagi"
        For Each name In SavedBoxes
            window.Controls.Find(name, True)(0).Text = name & " 7"
        Next
        window.sizeinKbsbox.Text = "1500"
        window.padxmlfile.Text = "http://www.samplesoft.example/pad/tool.xml"
        window.DateTimePicker1.Value = New Date(2023, 11, 4)
        window.ReleaseTypeBox.SelectedItem = "Freeware"
        window.relstatComboBox.SelectedItem = "Beta"
        window.InstsupComboBox.SelectedItem = "Install and Uninstall"
        window.Catclassbox.SelectedItem = "Games & Entertainment::Puzzle & Word Games"
        window.yup.Checked = True
        For Each os In {"WinXP", "Win7 x64", "Linux", "Linux Gnome"}
            window.opersyschks.SetItemChecked(window.opersyschks.Items.IndexOf(os), True)
        Next
        window.languge.SetItemChecked(window.languge.Items.IndexOf("Malagasy"), True)
    End Sub

    ''' <summary>Start &gt; Save File, answering the save dialog with path, then the forms after it with more.</summary>
    Friend Function Save(window As Paddata, path As String, ParamArray more() As String) As List(Of String)
        Using answers As New Answers({path}.Concat(more).ToArray())
            window.SaveFileToolStripMenuItem.PerformClick()
            Return answers.Said
        End Using
    End Function

    ''' <summary>Lets the program's timers and messages run until done holds, for ten seconds at most.</summary>
    Protected Shared Sub WaitFor(done As Func(Of Boolean))
        Dim limit = Date.Now.AddSeconds(10)
        Do Until done() OrElse Date.Now > limit
            Application.DoEvents()
            Threading.Thread.Sleep(20)
        Loop
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        For Each window In Application.OpenForms.Cast(Of Form)().ToList()
            window.Dispose()
        Next
        IO.Directory.Delete(Folder, True)
    End Sub
End Class
