Partial Public Class Paddata
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Reads Program_Release_Status from the file at the path in padtitle and selects the matching
    ''' relstatComboBox entry.
    ''' </summary>
    Public Sub fillrlsstatus()
        Dim xmlFile As Object
        ' Each fill routine opens its own reader on padtitle.Text, so the box must hold a readable
        ' file path before any of them runs.
        xmlFile = New System.Xml.XmlTextReader(padtitle.Text.ToString)
        Using xmlFile
        xmlFile.WhitespaceHandling = Xml.WhitespaceHandling.None
        xmlFile.Read()
        Dim isproperty As String
        Dim readinnerxml
        ' These two reads move the reader past the first two nodes before the element search
        ' starts.
        xmlFile.Read()
        ' A missing or blank element leaves this default, so the combo box selects index 0.
        isproperty = "Alpha"
        While (Not xmlFile.EOF)
            xmlFile.Read()
            If (Not xmlFile.IsStartElement) Then
                Exit While
            End If

            xmlFile.Read()
            Dim xx
            ' ReadToFollowing returns a Boolean, so xx only ever holds "True" or "False". When no
            ' element is found, the reader is at EOF and ReadInnerXml returns "", which the check
            ' below skips.
            xx = xmlFile.ReadToFollowing("Program_Release_Status").ToString
            ' An empty element such as <Program_Release_Status/> leaves the sub early, so the
            ' combo box keeps its current selection.
            If (xmlFile.IsEmptyElement) Then
                Exit Sub
            Else
                readinnerxml = Net.WebUtility.HtmlDecode(xmlFile.ReadInnerXml)
                ' Blank values and the literal text "True" are ignored. Of the values accepted,
                ' the last one read is kept.
                If (Not readinnerxml.ToString = "") And (Not readinnerxml.ToString = "True".ToString) Then

                    isproperty = readinnerxml.ToString
                End If

            End If
        End While

        Dim rlstattag As Integer
        ' Any text not listed below selects index 1, the same as "Beta".
        rlstattag = 1
        If (isproperty.ToString = "Alpha") Then
            rlstattag = 0
        End If
        If (isproperty.ToString = "Beta") Then
            rlstattag = 1
        End If
        If (isproperty.ToString = "Major Update") Then
            rlstattag = 2
        End If
        If (isproperty.ToString = "Minor Update") Then
            rlstattag = 3
        End If
        If (isproperty.ToString = "New Release") Then
            rlstattag = 4
        End If

        ' The indexes assume the combo box items are in the order Alpha, Beta, Major Update, Minor
        ' Update, New Release.
        relstatComboBox.SelectedIndex = rlstattag
        End Using
    End Sub
    Public Sub fillinstllaport()
        Dim xmlFile
        xmlFile = New System.Xml.XmlTextReader(padtitle.Text.ToString)
        Using xmlFile
        xmlFile.WhitespaceHandling = Xml.WhitespaceHandling.None
        xmlFile.Read()
        Dim isproperty As String

        Dim readinnerxml
        xmlFile.Read()


        ' A missing element selects index 3. Any text not matched below selects index 1.
        isproperty = "No support"
        While (Not xmlFile.EOF)
            xmlFile.Read()
            If (Not xmlFile.IsStartElement) Then
                Exit While
            End If
            Dim xx
            xmlFile.Read()
            xx = xmlFile.ReadToFollowing("Program_Install_Support").ToString

            If (xmlFile.IsEmptyElement) Then
                Exit Sub
            Else
                readinnerxml = Net.WebUtility.HtmlDecode(xmlFile.ReadInnerXml)

                If (Not readinnerxml.ToString = "") And (Not readinnerxml.ToString = "True".ToString) Then

                    isproperty = readinnerxml.ToString
                End If

            End If
        End While
        Dim insptag As Integer
        insptag = 1
        If isproperty.ToString = "Install Only" Then
            insptag = 0
        End If

        If isproperty.ToString = "Install and Uninstall" Then
            insptag = 1
        End If
        If isproperty.ToString = "Uninstall Only" Then
            insptag = 2
        End If
        If isproperty.ToString = "No support" Then
            insptag = 3
        End If
        ' The indexes assume the combo box items are in the order Install Only, Install and
        ' Uninstall, Uninstall Only, No support.
        InstsupComboBox.SelectedIndex = insptag
        End Using
    End Sub
    ''' <summary>
    ''' Copies Program_OS_Support into currntoprsystms, then checks up to four names from that
    ''' comma-separated list.
    ''' </summary>
    Public Sub filloperatngsys()
        Dim xmlFile
        xmlFile = New System.Xml.XmlTextReader(padtitle.Text.ToString)
        Using xmlFile
        xmlFile.WhitespaceHandling = Xml.WhitespaceHandling.None
        xmlFile.Read()

        Dim isproperty As String

        Dim readinnerxml
        xmlFile.Read()


        isproperty = ","
        While (Not xmlFile.EOF)
            xmlFile.Read()
            If (Not xmlFile.IsStartElement) Then
                Exit While
            End If

            xmlFile.Read()

            Dim xx
            xx = xmlFile.ReadToFollowing("Program_OS_Support").ToString
            If (xmlFile.IsEmptyElement) Then
                Exit Sub
            Else
                readinnerxml = Net.WebUtility.HtmlDecode(xmlFile.ReadInnerXml)
                If (Not readinnerxml.ToString = "") And (Not readinnerxml.ToString = "True".ToString) Then

                    ' If no value is found, currntoprsystms keeps its previous text, and that text
                    ' is still parsed below.
                    currntoprsystms.Text = readinnerxml.ToString
                End If

            End If
        End While
        Dim oopp As String
        oopp = currntoprsystms.Text.ToString
        Dim strPos As Integer
        strPos = 0
        Dim lenn As Integer
        Dim curposis As Integer
        curposis = 0

        ' Counts the commas in the list. For example, "A,B,C" has 2 commas, which means three
        ' names.
        strPos = InStr(oopp, isproperty, CompareMethod.Binary)

        lenn = Len(oopp)
        While (strPos > 0)
            curposis = curposis + 1

            strPos = InStr(strPos + 1, oopp, isproperty, CompareMethod.Binary)

        End While
        Dim oscount As Integer
        oscount = curposis
        ' More than three commas matches no branch here, so no operating system is checked.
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
    ''' Splits "A,B,C,D" into four names. Names are compared to the items exactly and are not
    ''' trimmed, so "A, B" yields " B", which matches no item.
    ''' </summary>
    Public Sub pickfourOs()
        Dim curtwoosis As String

        Dim curfourooo As String
        Dim jm As Integer = 0
        Dim ahh As String
        ' Reversing the text turns the position of the last comma into the length of the last
        ' name: "A,B,C,D" reversed gives "D,C,B,A", so seveto = 1 and the last name is "D".
        ahh = StrReverse(currntoprsystms.Text.ToString)
        Dim iah As Integer = InStr(1, (currntoprsystms.Text.ToString), ",") - 1
        Dim tjos As String = Microsoft.VisualBasic.Left(currntoprsystms.Text.ToString, iah)
        Dim plmm As Integer = Len(currntoprsystms.Text)

        Dim fourooss As Integer = InStr(1, (currntoprsystms.Text.ToString), ",")
        ' With "A,B,C,D": plmm = 7 - 2 = 5, so fullfourft = "B,C,D" and fourcurrntdd = "B".
        plmm = plmm - fourooss
        Dim fullfourft As String = Microsoft.VisualBasic.Right(currntoprsystms.Text.ToString, plmm)
        Dim nnpmin As Integer = InStr(1, fullfourft, ",")
        Dim fourcurrntdd As String = Microsoft.VisualBasic.Left(fullfourft, nnpmin - 1)
        Dim fullfourftlength As Integer = Len(fourcurrntdd)

        Dim pll As Integer = InStr(1, fullfourft.ToString, ",") - 1
        Dim prlsoo As String

        ' plmm = 5 - 1 - 1 = 3, so prlsoo = "C,D" and curfourooo = "C".
        plmm = plmm - pll - 1
        prlsoo = Microsoft.VisualBasic.Right(fullfourft.ToString, plmm)
        Dim iahb As Integer = InStr(1, prlsoo, ",") - 1


        curfourooo = Microsoft.VisualBasic.Left(prlsoo, iahb)


        Dim arlstt As Integer
        ' These loops only set checks and never clear any, so items checked earlier stay checked.
        For arlstt = 0 To opersyschks.Items.Count - 1
            If (opersyschks.Items.Item(arlstt).ToString = tjos.ToString) Then
                opersyschks.SetItemChecked(arlstt, True)

                Exit For
            End If
        Next
        Dim seveto As Integer = InStr(1, ahh.ToString, ",") - 1
        curtwoosis = Microsoft.VisualBasic.Right(currntoprsystms.Text.ToString, seveto)
        For jm = 0 To opersyschks.Items.Count - 1
            If (opersyschks.Items.Item(jm).ToString = curtwoosis.ToString) Then
                opersyschks.SetItemChecked(jm, True)

                Exit For
            End If
        Next

        Dim lmnlla As Integer
        For lmnlla = 0 To opersyschks.Items.Count - 1
            If (opersyschks.Items.Item(lmnlla).ToString = fourcurrntdd.ToString) Then
                opersyschks.SetItemChecked(lmnlla, True)

                Exit For
            End If
        Next
        Dim lmnlla_b As Integer
        For lmnlla_b = 0 To opersyschks.Items.Count - 1
            If (opersyschks.Items.Item(lmnlla_b).ToString = curfourooo.ToString) Then
                opersyschks.SetItemChecked(lmnlla_b, True)
                Exit Sub
            End If
        Next
    End Sub
    ''' <summary>
    ''' Splits "A,B,C" into the first name, the text before the second comma ("B") and the text
    ''' after the last comma ("C").
    ''' </summary>
    Public Sub pickthreeOs()

        Dim os, seventwoft As String
        Dim kk As Integer = 0
        Dim hmpp As String
        hmpp = StrReverse(currntoprsystms.Text.ToString)
        Dim zexd As Integer = InStr(1, (currntoprsystms.Text.ToString), ",") - 1
        Dim tjos As String = Microsoft.VisualBasic.Left(currntoprsystms.Text.ToString, zexd)
        Dim nmll As Integer = Len(currntoprsystms.Text)

        Dim plzz As Integer = InStr(1, (currntoprsystms.Text.ToString), ",")
        nmll = nmll - plzz
        Dim mnlop As String
        mnlop = Microsoft.VisualBasic.Right(currntoprsystms.Text.ToString, nmll)
        Dim xnnn As Integer = InStr(1, mnlop, ",") - 1
        seventwoft = Microsoft.VisualBasic.Left(mnlop, xnnn)
        For kk = 0 To opersyschks.Items.Count - 1

            If (opersyschks.Items.Item(kk).ToString = tjos.ToString) Then
                opersyschks.SetItemChecked(kk, True)
                Exit For

            End If
        Next
        Dim iahb As Integer = InStr(1, hmpp.ToString, ",") - 1
        os = Microsoft.VisualBasic.Right(currntoprsystms.Text.ToString, iahb)

        For kk = 0 To opersyschks.Items.Count - 1

            If (opersyschks.Items.Item(kk).ToString = os.ToString) Then
                opersyschks.SetItemChecked(kk, True)
                Exit For

            End If
        Next
        For kk = 0 To opersyschks.Items.Count - 1

            If (opersyschks.Items.Item(kk).ToString = seventwoft.ToString) Then
                opersyschks.SetItemChecked(kk, True)
                Exit Sub
            End If
        Next
    End Sub
    ''' <summary>
    ''' Splits "A,B" at the first comma for the first name, and at the last comma, found through the
    ''' reversed text, for the second name.
    ''' </summary>
    Public Sub picktwoOs()

        Dim cruntos As String
        Dim jm As Integer = 0
        Dim ahh, gkf As String
        Dim iah As Integer = InStr(1, (currntoprsystms.Text.ToString), ",") - 1
        cruntos = Microsoft.VisualBasic.Left(currntoprsystms.Text.ToString, iah)
        For jm = 0 To opersyschks.Items.Count - 1
            If opersyschks.Items.Item(jm).ToString = cruntos.ToString Then
                opersyschks.SetItemChecked(jm, True)
                Exit For
            End If
        Next
        ahh = StrReverse(currntoprsystms.Text.ToString)
        Dim cah As Integer = InStr(1, (ahh.ToString), ",") - 1
        gkf = Microsoft.VisualBasic.Right(currntoprsystms.Text.ToString, cah)
        For jm = 0 To opersyschks.Items.Count - 1
            If opersyschks.Items.Item(jm).ToString = gkf.ToString Then
                opersyschks.SetItemChecked(jm, True)
                Exit Sub
            End If
        Next

    End Sub
    ''' <summary>
    ''' Compares the whole text, so it is used only when the list has no comma.
    ''' </summary>
    Public Sub pickoneOs()
        Dim jm As Integer = 0
        For jm = 0 To opersyschks.Items.Count - 1
            If (opersyschks.Items.Item(jm).ToString = currntoprsystms.Text.ToString) Then
                opersyschks.SetItemChecked(jm, True)
                Exit Sub

            End If
        Next

    End Sub
    ''' <summary>
    ''' Reads Program_Language into curlanguagbox and checks the one languge item equal to the whole
    ''' text.
    ''' </summary>
    Public Sub filllanguage()

        Dim xmlFile
        xmlFile = New System.Xml.XmlTextReader(padtitle.Text.ToString)
        Using xmlFile
        xmlFile.WhitespaceHandling = Xml.WhitespaceHandling.None
        xmlFile.Read()
        Dim isproperty As String

        Dim readinnerxml
        xmlFile.Read()


        isproperty = ","
        While (Not xmlFile.EOF)
            xmlFile.Read()

            If (Not xmlFile.IsStartElement) Then
                Exit While
            End If

            xmlFile.Read()
            Dim xx
            xx = xmlFile.ReadToFollowing("Program_Language").ToString

            If (xmlFile.IsEmptyElement) Then
                Exit Sub
            Else
                readinnerxml = Net.WebUtility.HtmlDecode(xmlFile.ReadInnerXml)
                ' Unlike the other fields, the text "True" is accepted here.
                If Not readinnerxml.ToString = "" Then
                    curlanguagbox.Text = readinnerxml.ToString
                End If

            End If
        End While
        Dim serlang As Integer = 0
        For serlang = 0 To languge.Items.Count - 1
            ' Compares the item to the whole text, so a value holding several languages checks
            ' nothing unless one item is that exact text.
            If (languge.Items.Item(serlang) = curlanguagbox.Text) Then
                languge.SetItemChecked(serlang, True)
                Exit Sub
            End If
        Next
        End Using

    End Sub
    ''' <summary>
    ''' Copies Program_Cost_Other into costother. A missing, blank or empty element leaves the box's
    ''' current text unchanged.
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
            Dim xx
            xx = xmlFile.ReadToFollowing("Program_Cost_Other").ToString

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
