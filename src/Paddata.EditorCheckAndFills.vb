' Fills the editor form's fields from the XML file whose path is the text of padtitle, and checks
' whether that file's MAIN_Pad_EDITOR element names Ixravo. Each fill method shown opens its own
' XmlTextReader on that path, skips two nodes, searches forward for one element name, and copies
' the decoded inner XML into one control, so the file is read once per field. Button1_Click runs
' the fills in a fixed order, then reads the same file as plain text to take an affiliate name,
' but only when afillitCheckBox is checked.
Imports System.IO
Imports System.Xml

Partial Public Class Paddata
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Asks the user whether to keep loading when the MAIN_Pad_EDITOR text lacks "Ixravo", and
    ''' answering No only checks haltCheckBox. If the element is missing, ReadToFollowing leaves the
    ''' reader at end of file, ReadInnerXml returns an empty string, and the prompt is shown.
    ''' </summary>
    Public Sub testmaker()
        Dim ourfile As Boolean
        ' Declared as Object, so the reader's members are late-bound and a misspelt member fails
        ' only at run time.
        Using reader As Object = New XmlTextReader(padtitle.Text)
        With reader
            .WhitespaceHandling = WhitespaceHandling.None
            ' With no resolver, external DTDs and entities referenced by the file are not fetched.
            .XmlResolver = Nothing
            .Read()
            .Read()
        End With

        Do While Not reader.EOF
            reader.Read()
            ' IsStartElement skips non-content nodes, so an end tag or end of file here ends the
            ' loop.
            If Not reader.IsStartElement Then
                Exit Do
            End If
            reader.Read()
            ' ReadToFollowing searches the rest of the document at any depth, not only the
            ' children of the current node.
            reader.ReadToFollowing("MAIN_Pad_EDITOR")
            Dim editor = reader.ReadInnerXml()
            ' The match is case-sensitive, so "ixravo" would not count.
            Dim madehere As Boolean = editor.Contains("Ixravo")
            If madehere Then
                ourfile = True
            End If
            ' Only the first pass can reach the prompt: either it matched and ourfile stays True,
            ' or it prompts and leaves the method.
            If ourfile = False Then
                Err.Clear()
                Dim Msg, Style, Title, Response1
                Msg = "This xml file wasn't created by Ixravo Software" & vbCr & " and may not load properly if you choose to continue." & vbCr & "Would you like to continue to try to load this xml file?"
                Title = "Continue loading xml file?"    ' Define title.
                Style = vbYesNo ' Define buttons.
                ' Display message.
                Response1 = MsgBox(Msg, Style, Title)
                If Response1 = vbNo Then    ' User chose No.
                    haltCheckBox.CheckState = CheckState.Checked
                End If
                ' Leaving from inside the Using block still disposes the reader.
                Exit Sub
            End If
        Loop

        reader.Close()
        End Using
    End Sub

    ''' <summary>
    ''' Copies the decoded Company_Name text into companee. A self-closing element ends the method,
    ''' and an empty or "True" value leaves the field as it was. Because the loop keeps searching
    ''' after a match, a later Company_Name element overwrites an earlier one.
    ''' </summary>
    Public Sub fillcompanynme()
        Dim value As String
        Using reader As Object = New XmlTextReader(padtitle.Text)
        With reader
            .WhitespaceHandling = WhitespaceHandling.None
            .XmlResolver = Nothing
            .Read()
            .Read()
        End With

        Do While Not reader.EOF
            reader.Read()
            If Not reader.IsStartElement Then
                Exit Sub
            End If
            reader.Read()
            reader.ReadToFollowing("Company_Name")
            If reader.IsEmptyElement Then Exit Sub
            ' The inner XML keeps "&" as "&amp;" and so on, so it is decoded before it is shown.
            value = Net.WebUtility.HtmlDecode(reader.ReadInnerXml())
            If Not value = "" And Not value = "True" Then
                companee.Text = value
            End If
        Loop
        End Using
    End Sub

    ''' <summary>
    ''' Refills the form from the file on each click. Each call rereads the file on its own, and
    ''' filllanguage appears twice in the list.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Call fillcompanynme()
        Call filladresone()
        Call filladresstwo()
        Call fillcity()
        Call fillstatprov()
        Call fillzipcode()
        Call fillcountry()
        Call fillcompwebsite()

        Call fillauthfrstname()
        Call fillauthlastname()
        Call fillauthemail()
        Call fillcontctfrstname()
        Call fillcntctlstname()
        Call fillcontctemail()
        Call fillsalesemail()
        Call fillsaportemail()
        Call fillgenralemail()
        Call fillfaxphne()
        Call fillgenralphone()
        Call fillsalesfone()
        Call fillsupportphone()

        Call fillprgrmname()
        Call fillprgramvrsn()
        Call fillthemonth()
        Call filltheday()
        Call filltheyear()
        Call filllanguage()
        Call fillusdollrs()
        Call fillothrcrrncy()
        Call fillothrcost()
        Call fillprogtype()
        Call fillrlsstatus()
        Call fillinstllaport()
        Call filloperatngsys()
        Call filllanguage()
        Call fillrcntchnges()

        Call fillcatclass()
        Call fillprsysreqmnts()
        Call fillbytessize()
        Call fillKbytssize()
        Call fillmegabytsiz()
        Call fillradio()
        Call fillexpirecnt()
        Call fillexpbasdon()
        Call fillothrexpire()

        Call fillkywrds()
        Call fillfortyfvchr()
        Call filleightychr()
        Call filltwofftychr()
        Call fillfrfiftychr()
        Call filltwothochr()
        Call fillprgminfopage()
        Call fillprgmordrpage()
        Call fillscrnshot()
        Call filliconurl()

        Call fillprmrydwnld()
        Call fillscndrydwn()
        Call filladtnldwn()
        Call fillfrthdwnld()

        Call filldistperm()
        Call fillaffchckbox()
        Call fillpadxml()
        Call filleula()

        Dim underscore As Integer
        Dim strname As String
        Dim newtext As String
        Dim gun As Integer
        Dim pageend As String
        ' The same path is read again as raw lines, because the affiliate name is cut out of line
        ' text rather than parsed XML.
        Using myreader As StreamReader = New StreamReader(padtitle.Text.ToString())
        Dim line As String = ""
        Dim linelength As Integer
        Dim restlength As Integer
        Dim affiliatename As String

        ' With the box unchecked the affiliate fields stay untouched, and Exit Sub still disposes
        ' the StreamReader.
        If afillitCheckBox.CheckState = CheckState.Unchecked Then Exit Sub
        linelength = 0
        restlength = 0
        pageend = "Page>"
        gun = 0
        Do Until Microsoft.VisualBasic.Right(line, 5).ToString = pageend Or gun = 296
            line = myreader.ReadLine()
            gun = gun + 1
            If gun >= 296 Then GoTo finised
        Loop
        ' Example: for a 40-character line, restlength is 26, so newtext is the line without its
        ' first 14 characters.
        linelength = Len(line)
        restlength = linelength - 14
        newtext = Microsoft.VisualBasic.Right(line, restlength)
        ' Finds the first "_" at or after character 12 of newtext, for example at position 15.
        ' strname is then the first 15 characters, including that underscore.
        ' Without such an underscore the line holds no affiliate name, and the affiliate fills
        ' are skipped.
        underscore = InStr(12, newtext, "_")
        If underscore = 0 Then GoTo finised
        strname = Microsoft.VisualBasic.Left(newtext, underscore)
        ' This is the first underscore anywhere in strname, which may come before position 12. If
        ' it is at 6, affiliatename is the first 5 characters.
        gun = InStr(1, strname, "_") - 1
        affiliatename = Microsoft.VisualBasic.Left(strname, gun)
        ' The name is shown in theaffbox before the affiliate fills below run.
        theaffbox.Text = affiliatename

        ' These calls run only when an underscore was found and an affiliate name taken.
        Call pickaffcategory()
        Call fillaffordpage()
        Call fillvendrid()
        Call fillproductrid()
        Call fillcomrate()
' Both skip paths jump here, so the affiliate fills are bypassed while End Using still closes the
' file.
finised:
        End Using
    End Sub

    ''' <summary>
    ''' Sets a radio button from Has_Expire_Info. "Y" checks yup, "N" checks nope, and any other
    ''' value leaves both as they were. Neither button is ever cleared here.
    ''' </summary>
    Public Sub fillradio()
        Dim value As String
        Using reader As Object = New XmlTextReader(padtitle.Text)
        With reader
            .WhitespaceHandling = WhitespaceHandling.None
            .XmlResolver = Nothing
            .Read()
            .Read()
        End With

        Do While Not reader.EOF
            reader.Read()
            If Not reader.IsStartElement Then
                Exit Sub
            End If
            reader.Read()
            reader.ReadToFollowing("Has_Expire_Info")
            ' A self-closing Has_Expire_Info element ends the method without touching either
            ' button.
            If reader.IsEmptyElement Then Exit Sub
            value = Net.WebUtility.HtmlDecode(reader.ReadInnerXml())
            If Not value = "" And value = "Y" Then
                yup.Checked = True
            End If
            If Not value = "" And value = "N" Then
                nope.Checked = True
            End If
        Loop
        End Using

    End Sub

    ''' <summary>
    ''' Copies the decoded Expire_Based_On text into expireswth, skipping empty and "True" values. A
    ''' self-closing element ends the search.
    ''' </summary>
    Public Sub fillexpbasdon()
        Dim value As String
        Using reader As Object = New XmlTextReader(padtitle.Text)
        With reader
            .WhitespaceHandling = WhitespaceHandling.None
            .XmlResolver = Nothing
            .Read()
            .Read()
        End With

        Do While Not reader.EOF
            reader.Read()
            If Not reader.IsStartElement Then
                Exit Sub
            End If
            reader.Read()
            reader.ReadToFollowing("Expire_Based_On")
            If reader.IsEmptyElement Then Exit Sub
            value = Net.WebUtility.HtmlDecode(reader.ReadInnerXml())
            If Not value = "" And Not value = "True" Then
                expireswth.Text = value
            End If
        Loop
        End Using

    End Sub

    ''' <summary>
    ''' Copies the decoded EULA text into eulaagree. HtmlDecode turns entities such as "&amp;lt;"
    ''' back into "&lt;", so licence text with markup characters shows as written.
    ''' </summary>
    Public Sub filleula()
        Dim value As String
        Using reader As Object = New XmlTextReader(padtitle.Text)
        With reader
            .WhitespaceHandling = WhitespaceHandling.None
            .XmlResolver = Nothing
            .Read()
            .Read()
        End With

        Do While Not reader.EOF
            reader.Read()
            If Not reader.IsStartElement Then
                Exit Sub
            End If
            reader.Read()
            reader.ReadToFollowing("EULA")
            If reader.IsEmptyElement Then Exit Sub
            value = Net.WebUtility.HtmlDecode(reader.ReadInnerXml())
            If Not value = "" And Not value = "True" Then
                eulaagree.Text = value
            End If
        Loop
        End Using

    End Sub

    ''' <summary>
    ''' Copies the decoded Distribution_Permissions text into distperm. Empty, "True" and
    ''' self-closing values leave the field unchanged.
    ''' </summary>
    Public Sub filldistperm()
        Dim value As String
        Using reader As Object = New XmlTextReader(padtitle.Text)
        With reader
            .WhitespaceHandling = WhitespaceHandling.None
            .XmlResolver = Nothing
            .Read()
            .Read()
        End With

        Do While Not reader.EOF
            reader.Read()
            If Not reader.IsStartElement Then
                Exit Sub
            End If
            reader.Read()
            reader.ReadToFollowing("Distribution_Permissions")
            If reader.IsEmptyElement Then Exit Sub
            value = Net.WebUtility.HtmlDecode(reader.ReadInnerXml())
            If Not value = "" And Not value = "True" Then
                distperm.Text = value
            End If
        Loop
        End Using

    End Sub

    ''' <summary>
    ''' Copies the decoded Additional_Download_URL_1 text into additionalone. Only the element with
    ''' the exact name ending in "_1" is matched.
    ''' </summary>
    Public Sub filladtnldwn()
        Dim value As String
        Using reader As Object = New XmlTextReader(padtitle.Text)
        With reader
            .WhitespaceHandling = WhitespaceHandling.None
            .XmlResolver = Nothing
            .Read()
            .Read()
        End With

        Do While Not reader.EOF
            reader.Read()
            If Not reader.IsStartElement Then
                Exit Sub
            End If
            reader.Read()
            reader.ReadToFollowing("Additional_Download_URL_1")
            If reader.IsEmptyElement Then Exit Sub
            value = Net.WebUtility.HtmlDecode(reader.ReadInnerXml())
            If Not value = "" And Not value = "True" Then
                additionalone.Text = value
            End If
        Loop
        End Using

    End Sub

    ''' <summary>
    ''' Copies the decoded Secondary_Download_URL text into secondarydown, following the same skip
    ''' rules as the other fills.
    ''' </summary>
    Public Sub fillscndrydwn()
        Dim value As String
        Using reader As Object = New XmlTextReader(padtitle.Text)
        With reader
            .WhitespaceHandling = WhitespaceHandling.None
            .XmlResolver = Nothing
            .Read()
            .Read()
        End With

        Do While Not reader.EOF
            reader.Read()
            If Not reader.IsStartElement Then
                Exit Sub
            End If
            reader.Read()
            reader.ReadToFollowing("Secondary_Download_URL")
            If reader.IsEmptyElement Then Exit Sub
            value = Net.WebUtility.HtmlDecode(reader.ReadInnerXml())
            If Not value = "" And Not value = "True" Then
                secondarydown.Text = value
            End If
        Loop
        End Using

    End Sub

End Class
