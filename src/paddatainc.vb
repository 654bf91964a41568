Imports System.Text
Imports System.IO
Imports System.Windows
Imports System.Security.Cryptography
Imports Microsoft.Win32
Partial Public Class Paddata
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Reads a stored user name from the current user's registry, shows it with ".txt" appended in
    ''' localregval, and calls remotelookup only when the name is neither empty nor "0". If the key
    ''' is absent it returns before touching localregval, so the remote check is skipped.
    ''' </summary>
    Public Sub checkforuser()
        Dim localregname As String = ""
        Dim regResult As String
        Dim testsubKey As Object = Registry.CurrentUser.OpenSubKey("SOFTWARE\\Ixravo Pad File Creator\\UserName", False)
        If testsubKey Is Nothing Then
            Return
        Else
            regResult = ""
            testsubKey = Registry.CurrentUser.OpenSubKey("SOFTWARE\\Ixravo Pad File Creator\\UserName", False)
            ' GetValue returns the default 0 when the value is missing, and ToString turns that
            ' into "0", which the branch below treats as no user.
            regResult = testsubKey.GetValue("kl68du4n22", 0).ToString()
            testsubKey.Close()
            localregname = regResult.ToString & ".txt"
            localregval.Text = ""
            ' remotelookup reads localregval as both the remote file name and the local file name,
            ' so it must be filled before that call.
            localregval.Text = localregname
            If regResult = "" Then
                Return
            ElseIf regResult = "0".ToString Then
                Return
            Else
                remotelookup()
            End If
        End If
    End Sub

    ''' <summary>
    ''' Downloads the file named in localregval from the fixed site into the program's folder, and
    ''' ticks paidBox only when the whole download and write succeed.
    ''' </summary>
    Public Sub remotelookup()
        Dim GetFile As Integer
        Dim Buffer As Integer
        Dim outStream As FileStream
        Dim Size(1000000) As Byte
        Dim NewFile As String
        Dim FetchFile As String
        Dim urlnow As String = "http://www.ixravosoftware.com/".ToString

        ' Any failure (bad response, network error, unwritable folder) jumps to the handler, which
        ' clears the error and leaves paidBox as it was.
        On Error GoTo handler
        ''''*********paid user text file to be downloaded here************''''
        FetchFile = urlnow.ToString & localregval.Text()
        '''***********************paid user data file downloaded here*******''''
        NewFile = "C:\Program Files\Ixravo Pad File Creator\" & localregval.Text().ToString
        ''''These codes are here to download a file from host computer to client************''''
        Dim Stream As Stream
        Dim newurlcode As System.Net.HttpWebRequest = System.Net.WebRequest.Create(FetchFile)
        ' GetResponse throws for an error status, so a missing file on the server ends up in the
        ' handler rather than writing anything.
        Dim response As System.Net.HttpWebResponse = newurlcode.GetResponse()
        Stream = response.GetResponseStream()
        ' Size(1000000) holds 1,000,001 bytes, so a download is cut at that length. Buffer counts
        ' the room still left in the array.
        Buffer = Size.Length
        GetFile = 0
        Do While Buffer > 0
            Dim Readd As Integer
            ' Read may return fewer bytes than asked, so each chunk goes in at offset GetFile. The
            ' loop stops when the stream ends (Read returns 0) or the array is full.
            Readd = Stream.Read(Size, GetFile, Buffer)
            If Readd = 0 Then
                Exit Do
            End If
            GetFile += Readd
            Buffer -= Readd
        Loop
        outStream = New FileStream(NewFile.ToString, FileMode.OpenOrCreate, FileAccess.Write)
        ' Only the GetFile bytes actually received are written, not the whole array.
        outStream.Write(Size, 0, GetFile)
        Stream.Close()
        outStream.Close()
        ' Reached only after both streams are closed without error, so a checked paidBox means the
        ' file was saved.
        paidBox.CheckState = CheckState.Checked
        Return
handler:
        Err.Clear()
    End Sub

    Private Sub secureform_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim secure As New secure
        secure.Show()
    End Sub

    Private Sub ExitToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ExitToolStripMenuItem.Click

        Dim question As Object = "Are you sure you want to exit?"
        Dim answer, style As Object
        Dim title As Object = "Exit program?"
        style = MsgBoxStyle.YesNo
        ' The answer is compared to MsgBoxResult.Yes; on No nothing happens and the form stays
        ' open.
        answer = MsgBox(question, style, title)
        Select Case answer
            Case MsgBoxResult.Yes
                End
        End Select
    End Sub
    Public Sub checkfornag()
        Dim nagkey As RegistryKey
        ' The notice form is shown only while the Notify key is absent. Creating that key
        ' elsewhere suppresses it on later loads.
        nagkey = Registry.CurrentUser.OpenSubKey("SOFTWARE\\Ixravo Pad File Creator\\Notify", False)
        If nagkey Is Nothing Then
            Dim notefy As New notefy
            notefy.Show()
        End If
    End Sub


    ''' <summary>
    ''' Replaces the plain date digits in dattdyTextBox with their UTF-8 Base64 form in place. For
    ''' example, "123" becomes "MTIz". After this call the box no longer holds plain digits.
    ''' </summary>
    Public Sub EncryptData()
        Dim encodeddatahere As String
        Dim bymethod As Byte()
        Dim theinstaldate As Object = dattdyTextBox.Text
        ''''''''''*************string is converted to byte array******''''''''''''''''''''
        bymethod = System.Text.Encoding.UTF8.GetBytes(theinstaldate)
        encodeddatahere = Convert.ToBase64String(bymethod)
        '''''''''********encode date ends here**********'''''''''''''
        dattdyTextBox.Text = encodeddatahere.ToString()
    End Sub
    ''' <summary>
    ''' Encodes today's digits and stores them as lstdateis under the Date key, creating the key on
    ''' first use. savedatoday must have filled dattdyTextBox before this runs.
    ''' </summary>
    Public Sub savethedatoday()
        EncryptData()
        Dim subKeydat As RegistryKey
        ' openspecific sub key
        'returns null reference if key does not exist
        subKeydat = Registry.CurrentUser.OpenSubKey("SOFTWARE\\Ixravo Pad File Creator\\Date", True)
        ' create the key if it does not exist
        If (subKeydat Is Nothing) Then
            subKeydat = Registry.CurrentUser.CreateSubKey("SOFTWARE\\Ixravo Pad File Creator\\Date")
        End If
        subKeydat.SetValue("lstdateis", dattdyTextBox.Text.ToString())
        ' close  sub key
        subKeydat.Close()
    End Sub
    ''' <summary>
    ''' Builds today's date as digits only: it keeps the text before the first space of the
    ''' date-time string and drops the slashes. The result depends on the current culture's short
    ''' date format.
    ''' </summary>
    Public Sub savedatoday()
        Dim tdistored As String = Today.Date.ToString
        Dim isstoredtoday As String = Today.Date.ToString
        ' InStr is 1-based, so subtracting one gives the length of the date part before the space.
        Dim spacepos As Integer = InStr(tdistored, " ")
        spacepos = spacepos - 1
        tdistored = Strings.Left(tdistored, spacepos).ToString
        tdistored = Replace(tdistored, "/", "")
        dattdyTextBox.Text = tdistored.ToString
    End Sub
    ''' <summary>
    ''' Reverses EncryptData for the stored value: it decodes the Base64 in datusedTextBox back to
    ''' its UTF-8 text. FromBase64String throws if the stored text is not valid Base64.
    ''' </summary>
    Public Sub decryptdate()
        Dim decoded64 As String = datusedTextBox.Text.ToString
        '*********this is where the answer is converted to string from byte array**************
        Dim resultString As String
        Dim returnArray As Byte() = Convert.FromBase64String(decoded64)
        resultString = System.Text.Encoding.UTF8.GetString(returnArray)
        datusedTextBox.Text = resultString
    End Sub
    ''' <summary>
    ''' Compares the last stored usage date with today's digits. If they match, it opens the order
    ''' page, shows a message and ends the program.
    ''' </summary>
    Public Sub checklstdateused()
        Dim appdatelocal As String
        Dim testsubKey As RegistryKey = Registry.CurrentUser.OpenSubKey("SOFTWARE\\Ixravo Pad File Creator\\Date", False)
        If testsubKey Is Nothing Then
            Return
        Else
            ''''*****gets date stored and is the encoded instaldate is shown here***************
            appdatelocal = testsubKey.GetValue("lstdateis", 0).ToString()
            datusedTextBox.Text = appdatelocal.ToString
            decryptdate()
            ''''*******************closes the opened key that was used to gather data***************
            testsubKey.Close()
            ' dattdyTextBox must still hold plain digits here, as set by savedatoday. Once
            ' savethedatoday has encoded it, the two boxes no longer match.
            If dattdyTextBox.Text.ToString = datusedTextBox.Text.ToString Then
                BuyOnlineNowToolStripMenuItem.PerformClick()
                MsgBox("Ixravo Pad File Creator has already been used today!" & Chr(13) & "Order online now to get unlimited program access.", MsgBoxStyle.Information)
                End
            End If
            If appdatelocal = "" Then
                Return
            ElseIf appdatelocal = "0" Then
                Return
            End If
        End If
    End Sub
    ''' <summary>
    ''' Fills today's date digits, shows the notice if needed, then loads the four recent file
    ''' entries and the last used folder from the registry.
    ''' </summary>
    Private Sub Paddata_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        savedatoday()
        checkfornag()
        getfirstrecent()
        getsecondrecent()
        getthirdrecent()
        getfourthrecent()
        getlastfolder()
    End Sub
    ''' <summary>
    ''' Derives the folder of the most recent file from "First Link" and shows it in
    ''' lstfoldrTextBox.
    ''' </summary>
    Public Sub getlastfolder()
        Dim folder As String = ""
        Dim firstlink As String
        Dim testsubKey As Object = Registry.CurrentUser.OpenSubKey("SOFTWARE\\Ixravo Pad File Creator\\Recent Files\\", False)
        If testsubKey Is Nothing Then
            Return
        Else
            testsubKey.Close()
            testsubKey = Registry.CurrentUser.OpenSubKey("SOFTWARE\\Ixravo Pad File Creator\\Recent Files\\", False)
            firstlink = testsubKey.GetValue("First Link", 0).ToString()
            testsubKey.Close()
            Dim Instringrev As Integer = InStrRev(firstlink, "\")
            ' InStrRev finds the last backslash, and Left keeps everything up to and including it.
            ' For example, "C:\pads\a.xml" gives position 8 and "C:\pads\".
            folder = Strings.Left(firstlink, Instringrev)
            ' A stored "0" or a value without a backslash gives position 0 and an empty folder,
            ' which leaves the text box unchanged.
            If folder = "" Then
            Else
                lstfoldrTextBox.Text = folder
            End If
        End If
    End Sub

    ''' <summary>
    ''' Loads the file named in padtitle into every form field through the fill calls. When the
    ''' affiliate box ends up checked, it also rescans the file for an affiliate name and fills the
    ''' affiliate fields.
    ''' </summary>
    Public Sub fillevrything()

        ' Cleared first so that a checked state after the fill calls comes from this file, not
        ' from one loaded earlier.
        If afillitCheckBox.CheckState = CheckState.Checked Then
            afillitCheckBox.CheckState = CheckState.Unchecked
        End If

        fillcompanynme()
        filladresone()
        filladresstwo()
        fillcity()
        fillstatprov()
        fillzipcode()
        fillcountry()
        fillcompwebsite()
        fillauthfrstname()
        fillauthlastname()
        fillauthemail()
        fillcontctfrstname()
        fillcntctlstname()
        fillcontctemail()
        fillsalesemail()
        fillsaportemail()
        fillgenralemail()
        fillfaxphne()
        fillgenralphone()
        fillsalesfone()
        fillsupportphone()
        fillprgrmname()
        fillprgramvrsn()
        fillthemonth()
        filltheday()
        filltheyear()
        fillusdollrs()
        fillothrcrrncy()
        fillothrcost()
        fillprogtype()
        fillrlsstatus()
        fillinstllaport()
        filloperatngsys()
        filllanguage()
        fillrcntchnges()
        fillcatclass()
        fillprsysreqmnts()
        fillbytessize()
        fillKbytssize()
        fillmegabytsiz()
        fillradio()
        fillexpirecnt()
        fillexpbasdon()
        fillothrexpire()
        fillkywrds()
        fillfortyfvchr()
        filleightychr()
        filltwofftychr()
        fillfrfiftychr()
        filltwothochr()
        fillprgminfopage()
        fillprgmordrpage()
        fillscrnshot()
        filliconurl()
        fillprmrydwnld()
        fillscndrydwn()
        filladtnldwn()
        fillfrthdwnld()
        filldistperm()
        fillaffchckbox()
        fillpadxml()
        filleula()

        ' The path in padtitle is opened for reading. The Using block disposes the reader even
        ' when the GoTo jumps to closereader.
        Using sr As New StreamReader(padtitle.Text.ToString)
        Dim line = ""

        If afillitCheckBox.CheckState = CheckState.Unchecked Then

        Else

            Dim pageend As String = ""
            Dim taillength As Integer = 0
            Dim tail As String = ""
            Dim namepart As String
            Dim underscore As Integer
            Dim namelength As Integer
            Dim affiliatename As String
            Dim reversed As String
            Dim linecount As Integer

            pageend = "Page>"
            linecount = 0
            ' Reads lines until one ends with "Page>". After 296 lines the GoTo stops the scan
            ' with no affiliate set.
            Do Until Microsoft.VisualBasic.Strings.Right(line, 5).ToString = pageend Or linecount = 296
                line = sr.ReadLine()
                linecount += 1
                If linecount >= 296 Then GoTo closereader
            Loop

            reversed = StrReverse(line)
            ' InStr from position 14 of the reversed line finds the last "_" that sits at least 14
            ' characters from the end. Its position minus one is the length of the text after it.
            ' For example, "id_abcd_12345Page>" has that "_" 16th from the end, so taillength is
            ' 15.
            taillength = InStr(14, reversed, "_") - 1
            ' With no "_" from the 14th character from the end on, the line names no affiliate.
            If taillength < 0 Then GoTo closereader
            ' Continuing the example, tail is "abcd_12345Page>".
            tail = Microsoft.VisualBasic.Strings.Right(line, taillength)
            ' The affiliate name runs up to the next "_". In the example underscore is 5 and
            ' namepart is "abcd_".
            underscore = InStr(1, tail, "_")
            namepart = Microsoft.VisualBasic.Left(tail, underscore)
            ' Searching from position 4 finds that closing "_" in namepart, so namelength is 4 and
            ' the name is "abcd".
            namelength = InStr(4, namepart, "_") - 1
            affiliatename = Microsoft.VisualBasic.Left(namepart, namelength)
            theaffbox.Text = affiliatename
            ' These calls run only after theaffbox holds the parsed name.
            pickaffcategory()
            fillaffordpage()
            fillvendrid()
            fillproductrid()
            fillcomrate()
        End If
closereader:
        sr.Close()
        End Using
    End Sub

    Private Sub AboutToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AboutToolStripMenuItem1.Click
        Dim about As New AboutBox1
        about.Show()
    End Sub

    Private Sub RecentMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RecentMenuItem1.Click

    End Sub

    ''' <summary>
    ''' Loads the entry stored as "First Link". A missing value reads as "0" and, like an empty
    ''' value, leaves the form untouched.
    ''' </summary>
    Private Sub Xmlfile1ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Xmlfile1ToolStripMenuItem.Click
        Dim firstrecent As String
        Dim subKey As Object = Registry.CurrentUser.OpenSubKey("SOFTWARE\\Ixravo Pad File Creator\\Recent Files\\", False)
        If subKey Is Nothing Then
            Return
        Else
            firstrecent = ""
            subKey.Close()
            subKey = Registry.CurrentUser.OpenSubKey("SOFTWARE\\Ixravo Pad File Creator\\Recent Files\\", False)
            firstrecent = subKey.GetValue("First Link", 0).ToString()
            subKey.Close()
            If firstrecent = "0" Then
                Return
            ElseIf firstrecent = "" Then
                Return
            End If
            padtitle.Text = ""
            ' fillevrything reads its file path from padtitle, so the path is set before the call.
            padtitle.Text = firstrecent.ToString
            fillevrything()
        End If
    End Sub

    ''' <summary>
    ''' Same as the first entry, but reads "Second Link".
    ''' </summary>
    Private Sub Xmlfile2ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Xmlfile2ToolStripMenuItem.Click
        Dim secondrecent As String
        Dim subKeye As Object = Registry.CurrentUser.OpenSubKey("SOFTWARE\\Ixravo Pad File Creator\\Recent Files\\", False)
        If subKeye Is Nothing Then
            Return
        Else
            secondrecent = ""
            subKeye.Close()
            subKeye = Registry.CurrentUser.OpenSubKey("SOFTWARE\\Ixravo Pad File Creator\\Recent Files\\", False)
            secondrecent = subKeye.GetValue("Second Link", 0).ToString()
            subKeye.Close()
            If secondrecent = "0" Then
                Return
            ElseIf secondrecent = "" Then
                Return
            End If
            padtitle.Text = ""
            padtitle.Text = secondrecent.ToString
            fillevrything()
        End If
    End Sub

    ''' <summary>
    ''' Same pattern for "Third Link". The key is opened twice and closed after each read.
    ''' </summary>
    Private Sub Xmlfile3ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Xmlfile3ToolStripMenuItem.Click
        Dim thirdrecent As String
        Dim testsubKey As Object = Registry.CurrentUser.OpenSubKey("SOFTWARE\\Ixravo Pad File Creator\\Recent Files\\", False)
        If testsubKey Is Nothing Then
            Return
        Else
            thirdrecent = ""
            testsubKey.Close()
            testsubKey = Registry.CurrentUser.OpenSubKey("SOFTWARE\\Ixravo Pad File Creator\\Recent Files\\", False)
            thirdrecent = testsubKey.GetValue("Third Link", 0).ToString()
            testsubKey.Close()
            If thirdrecent = "0" Then
                Return
            ElseIf thirdrecent = "" Then
                Return
            End If
            padtitle.Text = ""
            padtitle.Text = thirdrecent.ToString
            fillevrything()
        End If
    End Sub

    ''' <summary>
    ''' Same pattern for "Fourth Link".
    ''' </summary>
    Private Sub Xmlfile4ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Xmlfile4ToolStripMenuItem.Click
        Dim fourthrecent As String
        Dim subKeye As Object = Registry.CurrentUser.OpenSubKey("SOFTWARE\\Ixravo Pad File Creator\\Recent Files\\", False)
        If subKeye Is Nothing Then
            Return
        Else
            fourthrecent = ""
            subKeye.Close()
            subKeye = Registry.CurrentUser.OpenSubKey("SOFTWARE\\Ixravo Pad File Creator\\Recent Files\\", False)
            fourthrecent = subKeye.GetValue("Fourth Link", 0).ToString()
            subKeye.Close()
            If fourthrecent = "0" Then
                Return
            ElseIf fourthrecent = "" Then
                Return
            End If
            padtitle.Text = ""
            padtitle.Text = fourthrecent.ToString
            fillevrything()
        End If
    End Sub

    ''' <summary>
    ''' Clears, hides and disables all four recent file menu items, then deletes the whole Recent
    ''' Files registry subtree.
    ''' </summary>
    Private Sub ClearListToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ClearListToolStripMenuItem.Click

        Xmlfile1ToolStripMenuItem.Text = ""
        Xmlfile2ToolStripMenuItem.Text = ""
        Xmlfile3ToolStripMenuItem.Text = ""
        Xmlfile4ToolStripMenuItem.Text = ""
        Xmlfile1ToolStripMenuItem.Visible = False
        Xmlfile2ToolStripMenuItem.Visible = False
        Xmlfile3ToolStripMenuItem.Visible = False
        Xmlfile4ToolStripMenuItem.Visible = False
        Xmlfile1ToolStripMenuItem.Enabled = False
        Xmlfile2ToolStripMenuItem.Enabled = False
        Xmlfile3ToolStripMenuItem.Enabled = False
        Xmlfile4ToolStripMenuItem.Enabled = False
        ' Opened writable because deleting a subkey tree needs write access on the parent.
        Dim checksubKey As RegistryKey = Registry.CurrentUser.OpenSubKey("SOFTWARE\\Ixravo Pad File Creator\\", True)
        If checksubKey Is Nothing Then
        Else
            'deletes the Recent Files Registry Data
            checksubKey.DeleteSubKeyTree("Recent Files")
            checksubKey.Close()
            ' The Clear List item is hidden only when the parent key existed and the delete ran.
            ClearListToolStripMenuItem.Visible = False
        End If

    End Sub

    ''' <summary>
    ''' Opens the order page with the browser executable under the fixed Program Files path. If that
    ''' folder is missing, it shows the page address in a message instead.
    ''' </summary>
    Private Sub BuyOnlineNowToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BuyOnlineNowToolStripMenuItem.Click
        Dim expexplor As String = "C:\Program Files\Internet Explorer"
        If Not System.IO.Directory.Exists(expexplor) Then
            MsgBox("Internet Explore not found. Please visit us at " & Chr(13) & "http://ixravosoftware.com/xmlpadcreator.html")
        Else
            Dim myFile As String
            myFile = "http://www.ixravosoftware.com/xmlpadcreator.html"
            Shell("C:\Program Files\Internet Explorer\iexplore.exe " & myFile, AppWinStyle.NormalFocus)
        End If
    End Sub

    Private Sub TabPage3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TabPage3.Click

    End Sub

    Private Sub curlanguagbox_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles curlanguagbox.TextChanged

    End Sub

    ''' <summary>
    ''' Allows only one checked language. Once a second checked item is counted, it warns and
    ''' unchecks every item.
    ''' </summary>
    Private Sub languge_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles languge.SelectedIndexChanged
        Dim checkedindex, index, checkedcount As Integer
        checkedcount = 0

        ' CheckedIndices is copied into an ArrayList, so unchecking items inside the loop does not
        ' change the collection being enumerated.
        For Each index In New ArrayList(Me.languge.CheckedIndices)
            checkedcount += 1
            ' With three or more items checked, the copied list still holds all of them, so the
            ' message can appear again for each extra item.
            If checkedcount > 1 Then
                MsgBox(checkedcount.ToString & " languages selected!" & vbCr & "Only one language can be checked!" & vbCr & "Please select only one language!", MsgBoxStyle.Exclamation)
                For Each checkedindex In New ArrayList(Me.languge.CheckedIndices)
                    languge.SetItemChecked(checkedindex, False)
                Next
            End If
        Next index
    End Sub

    ''' <summary>
    ''' Opens a new instance of the secure form each time the menu item is clicked.
    ''' </summary>
    Private Sub UnlockToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UnlockToolStripMenuItem.Click
        Dim secure As New secure
        secure.Show()
    End Sub

    Private Sub TabPage2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TabPage2.Click

    End Sub
End Class
