' Loads single fields from an XML file whose location is the text of padtitle and shows them in
' the form's controls. Each fill method opens its own reader on that location, so the methods do
' not depend on the order they are called in. Each method moves forward with ReadToFollowing to
' its element and keeps the last non-empty decoded value. If that element is self-closing, the
' whole method stops at once. Release status and install support become combo box indexes, and the
' language and other-cost values are copied to text boxes. The OS list is copied into
' currntoprsystms, and filloperatngsys then calls one of the pick methods to check the named
' items.
Partial Public Class Paddata
    Inherits System.Windows.Forms.Form

    Public Sub fillrlsstatus()
        Dim xmlFile As Object
        ' XmlTextReader treats this text as a file path or URL. The Using block closes the reader
        ' on every exit, including the early Exit Sub.
        xmlFile = New System.Xml.XmlTextReader(padtitle.Text.ToString)
        Using xmlFile
        xmlFile.WhitespaceHandling = Xml.WhitespaceHandling.None
        ' These two Read calls move the reader forward two nodes before the scan loop starts.
        xmlFile.Read()
        Dim status As String
        Dim readinnerxml
        xmlFile.Read()
        status = "Alpha"
        While (Not xmlFile.EOF)
            xmlFile.Read()
            ' IsStartElement first skips to the next content node. The loop therefore ends at the
            ' first end tag, or at EOF, that it meets there.
            If (Not xmlFile.IsStartElement) Then
                Exit While
            End If

            xmlFile.Read()
            ' When no element is found, the reader is at EOF and ReadInnerXml returns "", which the
            ' check below skips.
            xmlFile.ReadToFollowing("Program_Release_Status")
            ' For a self-closing <Program_Release_Status/>, the method returns here and
            ' relstatComboBox keeps its current selection.
            If (xmlFile.IsEmptyElement) Then
                Exit Sub
            Else
                readinnerxml = Net.WebUtility.HtmlDecode(xmlFile.ReadInnerXml)
                ' Empty text and the exact text "True" are ignored, so status keeps its earlier
                ' value. A match found in a later pass of the loop overwrites an earlier one.
                If (Not readinnerxml.ToString = "") And (Not readinnerxml.ToString = "True".ToString) Then

                    status = readinnerxml.ToString
                End If

            End If
        End While

        ' The tag starts at 1, so text that matches none of the five names selects index 1, the
        ' same index as Beta. For example, "Final" gives 1. A file without the element keeps
        ' "Alpha" and gives 0.
        Dim rlstattag As Integer
        rlstattag = 1
        If (status = "Alpha") Then
            rlstattag = 0
        End If
        If (status = "Beta") Then
            rlstattag = 1
        End If
        If (status = "Major Update") Then
            rlstattag = 2
        End If
        If (status = "Minor Update") Then
            rlstattag = 3
        End If
        If (status = "New Release") Then
            rlstattag = 4
        End If

        relstatComboBox.SelectedIndex = rlstattag
        End Using
    End Sub
    Public Sub fillinstllaport()
        Dim xmlFile
        xmlFile = New System.Xml.XmlTextReader(padtitle.Text.ToString)
        Using xmlFile
        xmlFile.WhitespaceHandling = Xml.WhitespaceHandling.None
        xmlFile.Read()
        Dim support As String

        Dim readinnerxml
        xmlFile.Read()


        ' When the element is absent, this default maps to index 3 below. Text that matches none
        ' of the names maps to 1.
        support = "No support"
        While (Not xmlFile.EOF)
            xmlFile.Read()
            If (Not xmlFile.IsStartElement) Then
                Exit While
            End If
            xmlFile.Read()
            xmlFile.ReadToFollowing("Program_Install_Support")

            ' For a self-closing element, the method returns and InstsupComboBox keeps its current
            ' selection.
            If (xmlFile.IsEmptyElement) Then
                Exit Sub
            Else
                readinnerxml = Net.WebUtility.HtmlDecode(xmlFile.ReadInnerXml)

                If (Not readinnerxml.ToString = "") And (Not readinnerxml.ToString = "True".ToString) Then

                    support = readinnerxml.ToString
                End If

            End If
        End While
        Dim insptag As Integer
        insptag = 1
        If support = "Install Only" Then
            insptag = 0
        End If

        If support = "Install and Uninstall" Then
            insptag = 1
        End If
        If support = "Uninstall Only" Then
            insptag = 2
        End If
        If support = "No support" Then
            insptag = 3
        End If
        ' The indexes assume the combo box items are in the order Install Only, Install and
        ' Uninstall, Uninstall Only, No support.
        InstsupComboBox.SelectedIndex = insptag
        End Using
    End Sub
    ''' <summary>
    ''' If Program_OS_Support is absent, currntoprsystms keeps whatever text it already had, and
    ''' that text is what gets split and checked.
    ''' </summary>
    Public Sub filloperatngsys()
        Dim xmlFile
        xmlFile = New System.Xml.XmlTextReader(padtitle.Text.ToString)
        Using xmlFile
        xmlFile.WhitespaceHandling = Xml.WhitespaceHandling.None
        xmlFile.Read()

        Dim separator As String

        Dim readinnerxml
        xmlFile.Read()


        separator = ","
        While (Not xmlFile.EOF)
            xmlFile.Read()
            If (Not xmlFile.IsStartElement) Then
                Exit While
            End If

            xmlFile.Read()

            xmlFile.ReadToFollowing("Program_OS_Support")
            If (xmlFile.IsEmptyElement) Then
                Exit Sub
            Else
                readinnerxml = Net.WebUtility.HtmlDecode(xmlFile.ReadInnerXml)
                If (Not readinnerxml.ToString = "") And (Not readinnerxml.ToString = "True".ToString) Then

                    ' The pick methods compare each comma-separated piece to the item text
                    ' exactly, so any spaces around the commas stay part of the names.
                    currntoprsystms.Text = readinnerxml.ToString
                End If

            End If
        End While
        Dim systems As String
        systems = currntoprsystms.Text
        Dim strPos As Integer
        strPos = 0
        Dim oscount As Integer
        oscount = 0

        ' Counts the commas. For "A,B,C", the first InStr gives 2, the search from 3 gives 4, and
        ' the search from 5 gives 0, so oscount = 2 and pickthreeOs runs.
        strPos = InStr(systems, separator, CompareMethod.Binary)

        While (strPos > 0)
            oscount = oscount + 1

            strPos = InStr(strPos + 1, systems, separator, CompareMethod.Binary)

        End While
        ' Only 0 to 3 commas lead to a pick method, so a list of five or more names checks
        ' nothing. Empty text has no commas and goes to pickoneOs.
        If oscount = 0 Then
            pickoneOs()
        End If
        If oscount = 1 Then
            picktwoOs()
        End If
        If oscount = 2 Then
            pickthreeOs()

        End If
        If oscount = 3 Then
            pickfourOs()
        End If
        End Using

    End Sub
    ''' <summary>
    ''' Used by filloperatngsys when the text holds exactly three commas. For each of the four
    ''' names, it checks the first item whose text equals that name, in the order first, last,
    ''' second, third. Items that were already checked stay checked.
    ''' </summary>
    Public Sub pickfourOs()
        Dim lastos As String

        Dim thirdos As String
        Dim j As Integer = 0
        Dim reversed As String
        ' Reversing the text turns the position of the last comma into the length of the last
        ' name: "A,B,C,D" reversed gives "D,C,B,A", so lastlength = 1 and the last name is "D".
        reversed = StrReverse(currntoprsystms.Text)
        Dim firstlength As Integer = InStr(1, (currntoprsystms.Text), ",") - 1
        Dim firstos As String = Microsoft.VisualBasic.Left(currntoprsystms.Text, firstlength)
        Dim restlength As Integer = Len(currntoprsystms.Text)

        Dim firstcomma As Integer = InStr(1, (currntoprsystms.Text), ",")
        ' With "A,B,C,D": restlength = 7 - 2 = 5, so afterfirst = "B,C,D" and secondos = "B".
        restlength = restlength - firstcomma
        Dim afterfirst As String = Microsoft.VisualBasic.Right(currntoprsystms.Text, restlength)
        Dim secondcomma As Integer = InStr(1, afterfirst, ",")
        Dim secondos As String = Microsoft.VisualBasic.Left(afterfirst, secondcomma - 1)

        Dim secondlength As Integer = InStr(1, afterfirst, ",") - 1
        Dim aftersecond As String

        ' restlength = 5 - 1 - 1 = 3, so aftersecond = "C,D" and thirdos = "C".
        restlength = restlength - secondlength - 1
        aftersecond = Microsoft.VisualBasic.Right(afterfirst, restlength)
        Dim thirdlength As Integer = InStr(1, aftersecond, ",") - 1


        thirdos = Microsoft.VisualBasic.Left(aftersecond, thirdlength)


        Dim i As Integer
        For i = 0 To opersyschks.Items.Count - 1
            If (opersyschks.Items.Item(i).ToString = firstos) Then
                opersyschks.SetItemChecked(i, True)

                Exit For
            End If
        Next
        ' From the reversed text, the position of its first comma minus one gives the length of
        ' the last name.
        Dim lastlength As Integer = InStr(1, reversed, ",") - 1
        lastos = Microsoft.VisualBasic.Right(currntoprsystms.Text, lastlength)
        For j = 0 To opersyschks.Items.Count - 1
            If (opersyschks.Items.Item(j).ToString = lastos) Then
                opersyschks.SetItemChecked(j, True)

                Exit For
            End If
        Next

        Dim k As Integer
        For k = 0 To opersyschks.Items.Count - 1
            If (opersyschks.Items.Item(k).ToString = secondos) Then
                opersyschks.SetItemChecked(k, True)

                Exit For
            End If
        Next
        Dim l As Integer
        For l = 0 To opersyschks.Items.Count - 1
            If (opersyschks.Items.Item(l).ToString = thirdos) Then
                opersyschks.SetItemChecked(l, True)
                ' This last loop ends the method with Exit Sub, while the earlier loops use Exit
                ' For so the following names are still checked.
                Exit Sub
            End If
        Next
    End Sub
    ''' <summary>
    ''' Handles exactly two commas. For "A,B,C", firstos = "A", and afterfirst = Right(text, 5 - 2)
    ''' = "B,C", so secondos = "B". The reversed text "C,B,A" gives lastlength 1, so lastos = "C".
    ''' </summary>
    Public Sub pickthreeOs()

        Dim lastos, secondos As String
        Dim i As Integer = 0
        Dim reversed As String
        reversed = StrReverse(currntoprsystms.Text)
        Dim firstlength As Integer = InStr(1, (currntoprsystms.Text), ",") - 1
        Dim firstos As String = Microsoft.VisualBasic.Left(currntoprsystms.Text, firstlength)
        Dim restlength As Integer = Len(currntoprsystms.Text)

        Dim firstcomma As Integer = InStr(1, (currntoprsystms.Text), ",")
        restlength = restlength - firstcomma
        Dim afterfirst As String
        afterfirst = Microsoft.VisualBasic.Right(currntoprsystms.Text, restlength)
        Dim secondlength As Integer = InStr(1, afterfirst, ",") - 1
        secondos = Microsoft.VisualBasic.Left(afterfirst, secondlength)
        For i = 0 To opersyschks.Items.Count - 1

            If (opersyschks.Items.Item(i).ToString = firstos) Then
                opersyschks.SetItemChecked(i, True)
                Exit For

            End If
        Next
        Dim lastlength As Integer = InStr(1, reversed, ",") - 1
        lastos = Microsoft.VisualBasic.Right(currntoprsystms.Text, lastlength)

        For i = 0 To opersyschks.Items.Count - 1

            If (opersyschks.Items.Item(i).ToString = lastos) Then
                opersyschks.SetItemChecked(i, True)
                Exit For

            End If
        Next
        For i = 0 To opersyschks.Items.Count - 1

            If (opersyschks.Items.Item(i).ToString = secondos) Then
                opersyschks.SetItemChecked(i, True)
                Exit Sub
            End If
        Next
    End Sub
    ''' <summary>
    ''' Handles exactly one comma. For "A,B", firstos = Left(text, 2 - 1) = "A". The reversed text
    ''' "B,A" gives lastlength 1, so lastos = "B".
    ''' </summary>
    Public Sub picktwoOs()

        Dim firstos As String
        Dim i As Integer = 0
        Dim reversed, lastos As String
        Dim firstlength As Integer = InStr(1, (currntoprsystms.Text), ",") - 1
        firstos = Microsoft.VisualBasic.Left(currntoprsystms.Text, firstlength)
        For i = 0 To opersyschks.Items.Count - 1
            If opersyschks.Items.Item(i).ToString = firstos Then
                opersyschks.SetItemChecked(i, True)
                Exit For
            End If
        Next
        reversed = StrReverse(currntoprsystms.Text)
        Dim lastlength As Integer = InStr(1, (reversed), ",") - 1
        lastos = Microsoft.VisualBasic.Right(currntoprsystms.Text, lastlength)
        For i = 0 To opersyschks.Items.Count - 1
            If opersyschks.Items.Item(i).ToString = lastos Then
                opersyschks.SetItemChecked(i, True)
                Exit Sub
            End If
        Next

    End Sub
    ''' <summary>
    ''' With no commas, the whole text is treated as one name, and the first item equal to it is
    ''' checked.
    ''' </summary>
    Public Sub pickoneOs()
        Dim i As Integer = 0
        For i = 0 To opersyschks.Items.Count - 1
            If (opersyschks.Items.Item(i).ToString = currntoprsystms.Text) Then
                opersyschks.SetItemChecked(i, True)
                Exit Sub

            End If
        Next

    End Sub
    ''' <summary>
    ''' Unlike the other fill methods, this one rejects only empty text, so "True" is copied as a
    ''' language. The whole text is then compared with each item, so only a single language name can
    ''' match.
    ''' </summary>
    Public Sub filllanguage()

        Dim xmlFile
        xmlFile = New System.Xml.XmlTextReader(padtitle.Text.ToString)
        Using xmlFile
        xmlFile.WhitespaceHandling = Xml.WhitespaceHandling.None
        xmlFile.Read()

        Dim readinnerxml
        xmlFile.Read()


        While (Not xmlFile.EOF)
            xmlFile.Read()

            If (Not xmlFile.IsStartElement) Then
                Exit While
            End If

            xmlFile.Read()
            xmlFile.ReadToFollowing("Program_Language")

            ' For a self-closing element, the method returns here, and no language item is
            ' checked.
            If (xmlFile.IsEmptyElement) Then
                Exit Sub
            Else
                readinnerxml = Net.WebUtility.HtmlDecode(xmlFile.ReadInnerXml)
                If Not readinnerxml.ToString = "" Then
                    curlanguagbox.Text = readinnerxml.ToString
                End If

            End If
        End While
        Dim serlang As Integer = 0
        For serlang = 0 To languge.Items.Count - 1
            ' Each item is compared as an Object to the string. Only the first equal item is
            ' checked, and the method then returns.
            If (languge.Items.Item(serlang) = curlanguagbox.Text) Then
                languge.SetItemChecked(serlang, True)
                Exit Sub
            End If
        Next
        End Using

    End Sub
    ''' <summary>
    ''' Copies the decoded Program_Cost_Other text into costother without any mapping. If the value
    ''' is empty or "True", or the element is absent, the box keeps its text.
    ''' </summary>
    Public Sub fillothrcost()
        Dim xmlFile
        xmlFile = New System.Xml.XmlTextReader(padtitle.Text.ToString)
        Using xmlFile
        xmlFile.WhitespaceHandling = Xml.WhitespaceHandling.None
        xmlFile.Read()

        Dim readinnerxml
        xmlFile.Read()


        While (Not xmlFile.EOF)
            xmlFile.Read()
            If (Not xmlFile.IsStartElement) Then
                Exit While
            End If

            xmlFile.Read()
            xmlFile.ReadToFollowing("Program_Cost_Other")

            If (xmlFile.IsEmptyElement) Then
                Exit Sub
            Else
                readinnerxml = Net.WebUtility.HtmlDecode(xmlFile.ReadInnerXml)

                If (Not readinnerxml.ToString = "") And (Not readinnerxml.ToString = "True".ToString) Then

                    costother.Text = readinnerxml.ToString
                End If

            End If
        End While
        End Using

    End Sub


End Class
