' Loads single fields from a pad XML file into the form, opens a pad file and records it in a
' four-slot recent-files list in the current user's registry, and runs a trial countdown. Each
' fill method reopens the file whose path is in padtitle, so padtitle must be set before they run.
' The open handler sets padtitle from the chosen file, then calls fillevrything and one of the
' addregentry methods. The addregentry methods write a name and path pair to the registry and show
' the matching menu item, and the getrecent methods read the names back into those items. Timer1
' increments the number in txtTime, and its change handler runs checks at fixed counts while
' paidBox is unchecked.
Imports System.Xml.XPath
Imports System.Xml
Imports System.IO
Imports Microsoft.Win32


Partial Public Class Paddata
    Inherits System.Windows.Forms.Form

   ''' <summary>
   ''' Reopens the file named by padtitle and copies the decoded content of File_Size_Bytes into
   ''' bytesBox. The loop keeps searching after a hit, so if the element occurs more than once,
   ''' later non-empty values overwrite earlier ones. A value equal to "True" is never copied.
   ''' Leaving through Exit Sub inside the Using block still disposes the reader.
   ''' </summary>
   Public Sub fillbytessize()
                Dim dataReader As Object
                dataReader = New XmlTextReader(padtitle.Text.ToString())
                Using dataReader
                dataReader.WhitespaceHandling = WhitespaceHandling.None

                ' The two reads step over the first two nodes, such as the declaration and the
                ' root element, before the search starts.
                dataReader.Read()
                dataReader.Read()
        While Not dataReader.EOF
            dataReader.Read()
            If Not dataReader.IsStartElement Then
                Exit Sub
            End If
            dataReader.Read()
            ' ReadToFollowing moves forward to the next element of that name anywhere later in the
            ' document, not only among children; when none is left, the reader ends at EOF.
            dataReader.ReadToFollowing("File_Size_Bytes")
            If dataReader.IsEmptyElement Then
                Exit Sub
            End If
            ' ReadInnerXml returns the element's content as markup and moves past its end tag.
            ' HtmlDecode then turns entities such as &amp; back into characters.
            Dim value = Net.WebUtility.HtmlDecode(dataReader.ReadInnerXml)
            If value <> "" And value <> "True" Then
                bytesBox.Text = value
            End If

        End While
        End Using
    End Sub
    ''' <summary>
    ''' Uses the same search as fillbytessize, but reads File_Size_K into sizeinKbsbox.
    ''' </summary>
    Public Sub fillKbytssize()
                Dim dataReader As Object
                dataReader = New XmlTextReader(padtitle.Text.ToString())
                Using dataReader
                dataReader.WhitespaceHandling = WhitespaceHandling.None

                dataReader.Read()
                dataReader.Read()
        While Not dataReader.EOF
            dataReader.Read()
            If Not dataReader.IsStartElement Then
                Exit Sub
            End If
            dataReader.Read()
            dataReader.ReadToFollowing("File_Size_K")
            If dataReader.IsEmptyElement Then
                Exit Sub
            End If
            Dim value = Net.WebUtility.HtmlDecode(dataReader.ReadInnerXml)
            If value <> "" And value <> "True" Then
                sizeinKbsbox.Text = value
            End If
        End While
        End Using
    End Sub

    ''' <summary>
    ''' Finds the Program_Category_Class value and selects the equal item in Catclassbox. Unlike the
    ''' size readers, it leaves the loop with Exit While, so the matching below still runs inside
    ''' the Using block. If the file has no such value, strSearch stays empty, and only an item
    ''' whose text is empty could be selected.
    ''' </summary>
    Public Sub fillcatclass()
                Dim i As Integer
                Dim strSearch As String
                Dim dataReader As Object
                dataReader = New XmlTextReader(padtitle.Text.ToString())
                Using dataReader
                dataReader.WhitespaceHandling = WhitespaceHandling.None

                dataReader.Read()
                dataReader.Read()
                strSearch = ""
        While Not dataReader.EOF
            dataReader.Read()
            If Not dataReader.IsStartElement Then
                Exit While
            End If
            dataReader.Read()
            dataReader.ReadToFollowing("Program_Category_Class")
            ' The EOF test also ends the loop when ReadToFollowing found no further match.
            If dataReader.IsEmptyElement Or dataReader.EOF Then
                Exit While
            End If


            ' dataReader is declared As Object, so its members are bound at run time. This needs
            ' Option Strict Off.
            Dim category As String = dataReader.ReadElementString("Program_Category_Class")
            If category <> "" Then
                strSearch = category
            End If
        End While

        ' An item is selected only if its text equals the value. For example, a file value of
        ' "Business" selects an item "Business". When nothing matches, the previous selection is
        ' left as it was.
        For i = 0 To Me.Catclassbox.Items.Count - 1

            If Me.Catclassbox.Items(i).ToString = strSearch.ToString Then
                Me.Catclassbox.SelectedItem = strSearch.ToString

                Exit For

            End If
        Next
        End Using
    End Sub

   ''' <summary>
   ''' Checks the item in opersyschks whose text equals the first comma-separated entry of
   ''' currntoprsystms. It never unchecks anything, so items checked earlier stay checked; the open
   ''' handler clears them before loading.
   ''' </summary>
   Public Sub filloperckbox()
                Dim firstos As String
                Dim i, firstlength As Integer
                firstos = ""
                ' The text is searched with a comma added, so a single system without one is
                ' taken whole. For example, "Win7,Win8" gives position 5 and a length of 4, so
                ' "Win7" is taken. Only that first system is checked.
                firstlength = InStr(1, Me.currntoprsystms.Text & ",", ",", CompareMethod.Binary) - 1
                ' With empty text the length is 0 and firstos is empty, so only an item with empty
                ' text could be checked.
                firstos = Strings.Left(Me.currntoprsystms.Text, firstlength)
        For i = 0 To Me.opersyschks.Items.Count - 1


            If Me.opersyschks.Items(i).ToString = firstos Then
                Me.opersyschks.SetItemChecked(i, True)
            End If
        Next
    End Sub
   ''' <summary>
   ''' Uses the same search as fillbytessize for Program_Change_Info into recentchanges. Because of
   ''' the decode, entity-escaped text in that element appears unescaped in the box.
   ''' </summary>
   Public Sub fillrcntchnges()
                Dim dataReader As Object
                dataReader = New XmlTextReader(padtitle.Text.ToString())
                Using dataReader
                dataReader.WhitespaceHandling = WhitespaceHandling.None

                dataReader.Read()
                dataReader.Read()
        While Not dataReader.EOF
            dataReader.Read()
            If Not dataReader.IsStartElement Then
                Exit Sub
            End If
            dataReader.Read()
            dataReader.ReadToFollowing("Program_Change_Info")
            If dataReader.IsEmptyElement Then
                Exit Sub
            End If
            Dim value = Net.WebUtility.HtmlDecode(dataReader.ReadInnerXml)
            If value <> "" And value <> "True" Then
                recentchanges.Text = value
            End If
        End While
        End Using
    End Sub

    ''' <summary>
    ''' Enables the five affiliate fields when checked and disables them when unchecked. The
    ''' Indeterminate state matches neither test, so the fields keep their current state.
    ''' </summary>
    Private Sub afillitCheckBox_CheckedChanged(ByVal sender As System.Object, _
     ByVal e As System.EventArgs) Handles afillitCheckBox.CheckedChanged

        If afillitCheckBox.CheckState = CheckState.Checked Then
            Me.AffilcomboBox.Enabled = True
        End If
        If afillitCheckBox.CheckState = CheckState.Checked Then
            Me.vendorIDbox.Enabled = True
        End If
        If afillitCheckBox.CheckState = CheckState.Checked Then
            Me.prodIDbox.Enabled = True
        End If
        If afillitCheckBox.CheckState = CheckState.Checked Then
            Me.afillorderBox.Enabled = True
        End If
        If afillitCheckBox.CheckState = CheckState.Checked Then
            Me.comisnRateBox.Enabled = True
        End If
        If afillitCheckBox.CheckState = CheckState.Unchecked Then
            Me.AffilcomboBox.Enabled = False
        End If
        If afillitCheckBox.CheckState = CheckState.Unchecked Then
            Me.vendorIDbox.Enabled = False
        End If
        If afillitCheckBox.CheckState = CheckState.Unchecked Then
            Me.prodIDbox.Enabled = False
        End If
        If afillitCheckBox.CheckState = CheckState.Unchecked Then
            Me.afillorderBox.Enabled = False
        End If
        If afillitCheckBox.CheckState = CheckState.Unchecked Then
            Me.comisnRateBox.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' Enables aspnum and aspmemberComboBox when checked and disables them when unchecked.
    ''' Indeterminate leaves both as they are.
    ''' </summary>
    Private Sub aspmemberCheckBox_CheckedChanged(ByVal sender As System.Object, _
     ByVal e As System.EventArgs) Handles aspmemberCheckBox.CheckedChanged

        If aspmemberCheckBox.CheckState = CheckState.Checked Then
            Me.aspnum.Enabled = True
        End If
        If aspmemberCheckBox.CheckState = CheckState.Checked Then
            Me.aspmemberComboBox.Enabled = True
        End If

        If aspmemberCheckBox.CheckState = CheckState.Unchecked Then
            Me.aspnum.Enabled = False
        End If
        If aspmemberCheckBox.CheckState = CheckState.Unchecked Then
            Me.aspmemberComboBox.Enabled = False
        End If

    End Sub

    ' Open pad menu item
    Private Sub FilopenMenuItem1_Click(ByVal sender As Object, _
     ByVal e As System.EventArgs) Handles FilopenMenuItem1.Click
        ' CheckedIndices changes as items are unchecked, so the loop runs over a copy instead of
        ' the collection it is changing.
        For Each i As Integer In New ArrayList(Me.opersyschks.CheckedIndices)
            Me.opersyschks.SetItemChecked(i, False)
        Next
        ' Clears fields left from a previously loaded pad, including padtitle, which the fill
        ' methods read as the file path.
        additionalone.Text = ""
        additionaltwo.Text = ""
        eulaagree.Text = ""
        distperm.Text = ""
        padtitle.Text = ""
        OpenFileDialog1.ShowReadOnly = True
        OpenFileDialog1.RestoreDirectory = True
        OpenFileDialog1.Filter = "Pad Files (*.xml)|*.xml"
        ' Displays an OpenFileDialog so the user can select an xml file.
        Dim padOpenDialog As New OpenFileDialog()
        padOpenDialog.Title = "Please Select Pad File"
        padOpenDialog.Filter = "Pad|*.xml"
        padOpenDialog.FileName = ""
        ' Starts the dialog in the folder held in lstfoldrTextBox when one is given.
        If lstfoldrTextBox.Text <> "" Then
            padOpenDialog.InitialDirectory = lstfoldrTextBox.Text.ToString
        End If
        Dim padDialogResult As Windows.Forms.DialogResult = padOpenDialog.ShowDialog
        If padDialogResult = Windows.Forms.DialogResult.Cancel Then
            Exit Sub
        Else
            padOpenDialog.RestoreDirectory = True

            If padDialogResult = Windows.Forms.DialogResult.OK Then
                ' padtitle must hold the full path before fillevrything runs, because the fill
                ' methods open the file through it.
                padtitle.Text = padOpenDialog.FileName
                Dim filen As String = padOpenDialog.FileName
                testmaker()
                ' Opens and immediately closes the chosen file, so a file that cannot be opened
                ' raises an exception here, before fillevrything runs.
                padOpenDialog.OpenFile().Close()
                padOpenDialog.Dispose()
                ' If haltCheckBox is checked after testmaker returns, it is reset for the next
                ' open and loading stops here, before any fields are filled or a recent entry is
                ' written.
                If haltCheckBox.CheckState = CheckState.Checked Then
                    haltCheckBox.CheckState = CheckState.Unchecked
                    Exit Sub
                End If
            End If
            fillevrything()

            ' Chooses the recent slot. When slot four is already in use, slot one is overwritten;
            ' otherwise the lowest disabled slot is used. For example, with slots one and two
            ' enabled and three and four disabled, the file goes to slot three. The methods that
            ' fill a slot enable its menu item, which is how a slot counts as taken.
            If Xmlfile4ToolStripMenuItem.Enabled = True Then


                Call addregentryone()
            ElseIf Xmlfile1ToolStripMenuItem.Enabled = False Then


                Call addregentryone()

            ElseIf Xmlfile2ToolStripMenuItem.Enabled = False Then

                Call addregentrytwo()

            ElseIf Xmlfile3ToolStripMenuItem.Enabled = False Then

                Call addregentrythree()

            ElseIf Xmlfile4ToolStripMenuItem.Enabled = False Then

                Call addregentryfour()

            End If


        End If
    End Sub

    ' Enter pad file name in registry


    Public Sub addregentryfour()
        ' Stores the upper-cased program name as "File Four" and the pad path as "Fourth Link"
        ' under the current user's recent-files key, creating the key if it is missing. It then
        ' shows menu item four with that name. Nothing is stored when programnam is empty.
        Dim subkey As RegistryKey
        If Me.programnam.Text.ToString = "" Then

        Else
            subkey = Registry.CurrentUser.OpenSubKey("SOFTWARE\\Ixravo Pad File Creator\\Recent Files\\", True)
              If subkey Is Nothing Then


                subkey = Registry.CurrentUser.CreateSubKey("SOFTWARE\\Ixravo Pad File Creator\\Recent Files\\")

            End If
            subkey.SetValue("File Four", programnam.Text.ToUpper)
            subkey.SetValue("Fourth Link", padtitle.Text.ToString)
            subkey.Close()
            Xmlfile4ToolStripMenuItem.Text = programnam.Text.ToUpper()
            Xmlfile4ToolStripMenuItem.Visible = True
            Xmlfile4ToolStripMenuItem.Enabled = True
        End If
    End Sub
    ''' <summary>
    ''' Works like addregentryfour, using "File Three", "Third Link" and menu item three.
    ''' </summary>
    Public Sub addregentrythree()
        Dim subkey As RegistryKey
        If Me.programnam.Text.ToString = "" Then

        Else
            subkey = Registry.CurrentUser.OpenSubKey("SOFTWARE\\Ixravo Pad File Creator\\Recent Files\\", True)
               If subkey Is Nothing Then

                subkey = Registry.CurrentUser.CreateSubKey("SOFTWARE\\Ixravo Pad File Creator\\Recent Files\\")
            End If


        subkey.SetValue("File Three", programnam.Text.ToUpper)
        subkey.SetValue("Third Link", padtitle.Text.ToString)
        subkey.Close()
        Xmlfile3ToolStripMenuItem.Text = programnam.Text.ToUpper()
        Xmlfile3ToolStripMenuItem.Visible = True
        Xmlfile3ToolStripMenuItem.Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' Works like addregentryfour, using "File Two", "Second Link" and menu item two.
    ''' </summary>
    Public Sub addregentrytwo()
        Dim subkey As RegistryKey
        If Me.programnam.Text.ToString = "" Then

        Else
            subkey = Registry.CurrentUser.OpenSubKey("SOFTWARE\\Ixravo Pad File Creator\\Recent Files\\", True)
              If subkey Is Nothing Then

                subkey = Registry.CurrentUser.CreateSubKey("SOFTWARE\\Ixravo Pad File Creator\\Recent Files\\")

            End If
            subkey.SetValue("File Two", programnam.Text.ToUpper)
            subkey.SetValue("Second Link", padtitle.Text.ToString)
            subkey.Close()
            Xmlfile2ToolStripMenuItem.Text = programnam.Text.ToUpper()
            Xmlfile2ToolStripMenuItem.Visible = True
            Xmlfile2ToolStripMenuItem.Enabled = True
        End If
    End Sub

    'Get fourth recent used
    Public Sub getfourthrecent()
        ' Reads the "File Four" name from the recent-files key, opened read-only, and shows it on
        ' menu item four. A missing key leaves the item untouched.
        Dim recentname As String
        Dim subkey As Object
        subkey = Registry.CurrentUser.OpenSubKey("SOFTWARE\\Ixravo Pad File Creator\\Recent Files\\", False)
        If subkey Is Nothing Then
        Else

            subkey.Close()
            subkey = Registry.CurrentUser.OpenSubKey("SOFTWARE\\Ixravo Pad File Creator\\Recent Files\\", False)
            ' GetValue returns the default 0 when the value does not exist, and ToString turns it
            ' into "0". Both that and an empty name leave the menu item unchanged.
            recentname = subkey.GetValue("File Four", 0).ToString
            subkey.Close()


            If recentname = "0" Then

                Exit Sub

            ElseIf recentname = "" Then

                Exit Sub

            End If

            Xmlfile4ToolStripMenuItem.Text = recentname
            Xmlfile4ToolStripMenuItem.Visible = True
            Xmlfile4ToolStripMenuItem.Enabled = True
        End If
    End Sub

    'Get third recent used
    Public Sub getthirdrecent()
        ' Works like getfourthrecent for "File Three" and menu item three.
        Dim recentname As String
        Dim subkey As Object
        subkey = Registry.CurrentUser.OpenSubKey("SOFTWARE\\Ixravo Pad File Creator\\Recent Files\\", False)
        If subkey Is Nothing Then
        Else

            subkey.Close()
            subkey = Registry.CurrentUser.OpenSubKey("SOFTWARE\\Ixravo Pad File Creator\\Recent Files\\", False)

            recentname = subkey.GetValue("File Three", 0).ToString
            subkey.Close()


            If recentname = "0" Then

                Exit Sub

            ElseIf recentname = "" Then

                Exit Sub

            End If


            Me.Xmlfile3ToolStripMenuItem.Text = recentname
            Me.Xmlfile3ToolStripMenuItem.Visible = True
            Me.Xmlfile3ToolStripMenuItem.Enabled = True
        End If
    End Sub

    'Get second recent used
    Public Sub getsecondrecent()
        ' Works like getfourthrecent for "File Two" and menu item two.
        Dim recentname As String
        Dim subkey As Object
        subkey = Registry.CurrentUser.OpenSubKey("SOFTWARE\\Ixravo Pad File Creator\\Recent Files\\", False)
        If subkey Is Nothing Then
        Else

            subkey.Close()
            subkey = Registry.CurrentUser.OpenSubKey("SOFTWARE\\Ixravo Pad File Creator\\Recent Files\\", False)

            recentname = subkey.GetValue("File Two", 0).ToString
            subkey.Close()


            If recentname = "0" Then

                Exit Sub

            ElseIf recentname = "" Then

                Exit Sub

            End If

            Xmlfile2ToolStripMenuItem.Text = recentname
            Xmlfile2ToolStripMenuItem.Visible = True
            Xmlfile2ToolStripMenuItem.Enabled = True
        End If
    End Sub

    'Get most recent used
    Public Sub getfirstrecent()
        ' Works like getfourthrecent for "File One" and menu item one. It also makes Clear List
        ' visible once a first entry is shown.
        Dim recentname As String
        Dim subkey As Object
        subkey = Registry.CurrentUser.OpenSubKey("SOFTWARE\\Ixravo Pad File Creator\\Recent Files\\", False)
        If subkey Is Nothing Then
        Else

            subkey.Close()
            subkey = Registry.CurrentUser.OpenSubKey("SOFTWARE\\Ixravo Pad File Creator\\Recent Files\\", False)

            recentname = subkey.GetValue("File One", 0).ToString
            subkey.Close()


            If recentname = "0" Then

                Exit Sub

            ElseIf recentname = "" Then

                Exit Sub

            End If


            Xmlfile1ToolStripMenuItem.Text = recentname
            Xmlfile1ToolStripMenuItem.Visible = True
            Xmlfile1ToolStripMenuItem.Enabled = True
            If Me.ClearListToolStripMenuItem.Visible = False Then
                Me.ClearListToolStripMenuItem.Visible = True
            End If
        End If
    End Sub

 ''' <summary>
 ''' Writes slot one ("File One" and "First Link") the same way as the other addregentry methods. It
 ''' also reveals ClearListToolStripMenuItem, because the list now has at least one entry.
 ''' </summary>
 Public Sub addregentryone()
        Dim subkey As RegistryKey
        If Me.programnam.Text.ToString = "" Then
        Else
            subkey = Registry.CurrentUser.OpenSubKey("SOFTWARE\\Ixravo Pad File Creator\\Recent Files\\", True)
            If subkey Is Nothing Then


                subkey = Registry.CurrentUser.CreateSubKey("SOFTWARE\\Ixravo Pad File Creator\\Recent Files\\")

            End If
            subkey.SetValue("File One", programnam.Text.ToUpper)
            subkey.SetValue("First Link", padtitle.Text.ToString)
            subkey.Close()
            Xmlfile1ToolStripMenuItem.Text = programnam.Text.ToUpper()
            Xmlfile1ToolStripMenuItem.Visible = True
            Xmlfile1ToolStripMenuItem.Enabled = True
            If Me.ClearListToolStripMenuItem.Visible = False Then
                Me.ClearListToolStripMenuItem.Visible = True
            End If
        End If
    End Sub
   ' Time label handler

   Private Sub txtTime_TextChanged(ByVal sender As System.Object, _
    ByVal e As System.EventArgs) Handles txtTime.TextChanged

        ' In here we'll do our processing to check for demo date and user paid status
        Dim txttimer As String = Me.txtTime.Text
        Dim value As Integer
        ' CInt throws if txtTime holds text that is not a number, so txtTime must always contain
        ' an integer.
        value = CInt(txttimer)


        ' Each check fires only when the count equals its exact value and paidBox is unchecked.
        ' Since Timer1 adds one per tick, each check fires once as the count passes it, unless
        ' txtTime is set back.
        If value = 3 And Me.paidBox.CheckState = CheckState.Unchecked Then


            checkforuser()

        End If

        If value = 26 And Me.paidBox.CheckState = CheckState.Unchecked Then


            checklstdateused()
        End If


        If value = 27 And Me.paidBox.CheckState = CheckState.Unchecked Then


            savethedatoday()

        End If

        ' At 900 the buy action is triggered and a message is shown. End then terminates the whole
        ' application at once, without the forms' normal closing events.
        If value = 900 And Me.paidBox.CheckState = CheckState.Unchecked Then


            BuyOnlineNowToolStripMenuItem.PerformClick()

            MsgBox("Time is expired. Buy online now" & vbCr & _
            "if you wish to continue today.")
            End
        End If

    End Sub
    ' Timer event handler
    Private Sub _
     Timer1_Tick1(ByVal sender As System.Object, _
      ByVal e As System.EventArgs) Handles Timer1.Tick

        ' Adds one to the number in txtTime. Writing the new text raises txtTime_TextChanged,
        ' which is where the count is checked. For example, "26" becomes "27", and the change
        ' handler then calls savethedatoday when paidBox is unchecked.
        Dim txtTimer As String = Me.txtTime.Text
        Dim value As Integer
        value = CInt(txtTimer)
        Dim newValue As Integer
        newValue = value + 1
        Me.txtTime.Text = CStr(newValue)

    End Sub


End Class
