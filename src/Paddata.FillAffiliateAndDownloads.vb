Imports System.Xml

Partial Public Class Paddata
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Each later matching element overwrites the box, so the last non-empty match in the file
    ''' wins; a value of exactly "True" is never copied.
    ''' </summary>
    Public Sub fillproductrid()
        ' Declared as Object, so every reader call below is late bound and resolved at run time.
        Using XmlTxtRdr As Object = New XmlTextReader(padtitle.Text)
        ' With no resolver, external DTDs and entities named in the file are not fetched.
        XmlTxtRdr.XmlResolver = Nothing

        'Don't create nodes for whitespace
        XmlTxtRdr.WhitespaceHandling = System.Xml.WhitespaceHandling.None
        ' These two reads step past the first nodes, typically the XML declaration and the root
        ' start tag.
        XmlTxtRdr.Read()
        XmlTxtRdr.Read()

        Dim elementname As String = "Affiliates_" & theaffbox.Text & "_Product_ID"

        ' With theaffbox "Foo" the searched name is "Affiliates_Foo_Product_ID"; element names are
        ' case-sensitive.
        While Not XmlTxtRdr.EOF
            XmlTxtRdr.Read()

            ' IsStartElement skips to content first; any node that is not a start element ends the
            ' scan.
            If Not XmlTxtRdr.IsStartElement Then
                Exit While
            End If

            'Search for start element/node named elementname 
            XmlTxtRdr.Read()
            ' ReadToFollowing searches forward through the whole rest of the document, not only
            ' children; its Boolean result is discarded.
            XmlTxtRdr.ReadToFollowing(elementname)

            'Just in case has no data
            If XmlTxtRdr.IsEmptyElement Then
                ' A self-closing element such as <Name/> ends the routine without touching the
                ' box.
                Exit Sub
            End If

            'get all or part of document contents and makes it into a string
            Dim value As String = Net.WebUtility.HtmlDecode(XmlTxtRdr.ReadInnerXml)

            'check for contents to prodIDbox
            'use empty string or qoute as datatype string
            If value <> "" And value <> "True" Then
                ' ReadInnerXml returns raw markup, which HtmlDecode turns back into text, so
                ' "A &amp; B" becomes "A & B"; nested tags are copied as text.
                prodIDbox.Text = value
            End If
        End While
        End Using
    End Sub

    Public Sub fillvendrid()
        Using XmlTxtRdr As Object = New XmlTextReader(padtitle.Text)
        XmlTxtRdr.XmlResolver = Nothing

        'Don't create nodes for whitespace
        XmlTxtRdr.WhitespaceHandling = System.Xml.WhitespaceHandling.None
        XmlTxtRdr.Read()
        XmlTxtRdr.Read()

        Dim elementname As String = "Affiliates_" & theaffbox.Text & "_Vendor_ID"

        While Not XmlTxtRdr.EOF
            XmlTxtRdr.Read()

            If Not XmlTxtRdr.IsStartElement Then
                Exit While
            End If

            'Search for start element/node named elementname 
            XmlTxtRdr.Read()
            XmlTxtRdr.ReadToFollowing(elementname)

            'Just in case has no data
            If XmlTxtRdr.IsEmptyElement Or XmlTxtRdr.EOF Then
                Exit Sub
            End If

            'single element/node, made into a string
            Dim value As String = XmlTxtRdr.ReadElementString(elementname)

            ' ReadElementString decodes entities, so "A &amp; B" becomes "A & B", and it throws
            ' XmlException if the element holds child elements.
            If value <> "" And value <> "True" Then
                vendorIDbox.Text = value

            End If
        End While
        End Using
    End Sub

    Public Sub fillaffordpage()
        Using XmlTxtRdr As Object = New XmlTextReader(padtitle.Text)
        XmlTxtRdr.XmlResolver = Nothing

        'Don't create nodes for whitespace
        XmlTxtRdr.WhitespaceHandling = System.Xml.WhitespaceHandling.None
        XmlTxtRdr.Read()
        XmlTxtRdr.Read()

        Dim elementname As String = "Affiliates_" & theaffbox.Text & "_Order_Page"

        While Not XmlTxtRdr.EOF
            XmlTxtRdr.Read()

            If Not XmlTxtRdr.IsStartElement Then
                Exit While
            End If

            'Search for start element/node named elementname 
            XmlTxtRdr.Read()
            XmlTxtRdr.ReadToFollowing(elementname)

            'Just in case has no data
            If XmlTxtRdr.IsEmptyElement Or XmlTxtRdr.EOF Then
                Exit Sub
            End If

            'single element/node, made into a string
            Dim value As String = XmlTxtRdr.ReadElementString(elementname)

            If value <> "" And value <> "True" Then
                afillorderBox.Text = value
            End If
        End While
        End Using
    End Sub


    Public Sub fillcomrate()

        Using XmlTxtRdr As Object = New XmlTextReader(padtitle.Text)
        XmlTxtRdr.XmlResolver = Nothing

        'Don't create nodes for whitespace
        XmlTxtRdr.WhitespaceHandling = System.Xml.WhitespaceHandling.None
        XmlTxtRdr.Read()
        XmlTxtRdr.Read()

        ' With theaffbox "Foo" this searches "Affiliates_Foo_Maximum_Commission_Rate"; the rate is
        ' copied as text and not parsed as a number.
        Dim elementname As String = "Affiliates_" & theaffbox.Text & "_Maximum_Commission_Rate"

        While Not XmlTxtRdr.EOF
            XmlTxtRdr.Read()

            If Not XmlTxtRdr.IsStartElement Then
                Exit While
            End If


            XmlTxtRdr.Read()
            XmlTxtRdr.ReadToFollowing(elementname)

            'Just in case has no data
            If XmlTxtRdr.IsEmptyElement Then
                Exit Sub
            End If


            'get all or part of document contents and makes it into a string
            Dim value As String = Net.WebUtility.HtmlDecode(XmlTxtRdr.ReadInnerXml)

            'check for contents to comisnRateBox
            'use empty string or qoute as datatype string
            If value <> "" And value <> "True" Then
                comisnRateBox.Text = value
            End If
        End While
        XmlTxtRdr.close()
        End Using
    End Sub
    Sub pickaffcategory()
        Dim i As Integer = 0
        Dim j As Integer = 0 'byval default
        ' With an empty list max is -1 and the loop body does not run.
        Dim max As Integer = AffilcomboBox.Items.Count - 1


        For i = j To max

            ' The comparison is exact and case-sensitive; without a match the selection is left as
            ' it was.
            If (AffilcomboBox.Items.Item(i).ToString = theaffbox.Text.ToString) Then
                AffilcomboBox.SelectedItem = theaffbox.Text.ToString
                Exit Sub
            End If
        Next

    End Sub
    Sub fillaffchckbox()
        Using XmlTxtRdr As Object = New XmlTextReader(padtitle.Text)
        XmlTxtRdr.XmlResolver = Nothing


        'Don't create nodes for whitespace
        XmlTxtRdr.WhitespaceHandling = System.Xml.WhitespaceHandling.None
        XmlTxtRdr.Read()
        XmlTxtRdr.Read()

        While Not XmlTxtRdr.EOF
            XmlTxtRdr.Read()

            If Not XmlTxtRdr.IsStartElement Then
                Exit While
            End If

            'Search for start element/node named Affiliates_FORM
            XmlTxtRdr.Read()
            XmlTxtRdr.ReadToFollowing("Affiliates_FORM")

            'Just in case has no data
            If XmlTxtRdr.IsEmptyElement Then
                Exit Sub
            End If

            'get all or part of document contents and makes it into a string
            Dim value As String = Net.WebUtility.HtmlDecode(XmlTxtRdr.ReadInnerXml)

            ' Only an exact "Y" checks the box; "y" or "N" leave it as it is, and nothing here
            ' ever unchecks it.
            If value <> "" And value <> "True" And value = "Y" Then
                afillitCheckBox.CheckState = CheckState.Checked
            End If
        End While
        End Using
    End Sub

    Sub fillfrthdwnld()
        Using XmlTxtRdr As Object = New XmlTextReader(padtitle.Text)
        XmlTxtRdr.XmlResolver = Nothing

        'Don't create nodes for whitespace
        XmlTxtRdr.WhitespaceHandling = System.Xml.WhitespaceHandling.None
        XmlTxtRdr.Read()
        XmlTxtRdr.Read()

        While Not XmlTxtRdr.EOF
            XmlTxtRdr.Read()

            If Not XmlTxtRdr.IsStartElement Then
                Exit While
            End If

            'Search for start element/node named Additional_Download_URL_2
            XmlTxtRdr.Read()
            XmlTxtRdr.ReadToFollowing("Additional_Download_URL_2")

            'Just in case has no data
            If XmlTxtRdr.IsEmptyElement Then
                Exit Sub
            End If

            'get all or part of document contents and makes it into a string
            Dim value As String = Net.WebUtility.HtmlDecode(XmlTxtRdr.ReadInnerXml)

            If value <> "" And value <> "True" Then
                additionaltwo.Text = value
            End If
        End While
        End Using
    End Sub
    Sub fillprmrydwnld()
        Using XmlTxtRdr As Object = New XmlTextReader(padtitle.Text)
        XmlTxtRdr.XmlResolver = Nothing

        'Don't create nodes for whitespace
        XmlTxtRdr.WhitespaceHandling = System.Xml.WhitespaceHandling.None
        XmlTxtRdr.Read()
        XmlTxtRdr.Read()

        While Not XmlTxtRdr.EOF
            XmlTxtRdr.Read()

            If Not XmlTxtRdr.IsStartElement Then
                Exit While
            End If

            'Search for start element/node named Primary_Download_URL
            XmlTxtRdr.Read()
            XmlTxtRdr.ReadToFollowing("Primary_Download_URL")

            'Just in case has no data
            If XmlTxtRdr.IsEmptyElement Then
                Exit Sub
            End If

            'get all or part of document contents and makes it into a string
            Dim value As String = Net.WebUtility.HtmlDecode(XmlTxtRdr.ReadInnerXml)

            If value <> "" And value <> "True" Then
                primarydown.Text = value
            End If
        End While
        End Using
    End Sub

    Sub fillscrnshot()
        Using XmlTxtRdr As Object = New XmlTextReader(padtitle.Text)
        XmlTxtRdr.XmlResolver = Nothing

        'Don't create nodes for whitespace
        XmlTxtRdr.WhitespaceHandling = System.Xml.WhitespaceHandling.None
        XmlTxtRdr.Read()
        XmlTxtRdr.Read()

        While Not XmlTxtRdr.EOF
            XmlTxtRdr.Read()

            If Not XmlTxtRdr.IsStartElement Then
                Exit While
            End If

            'Search for start element/node named Application_Screenshot_URL
            XmlTxtRdr.Read()
            XmlTxtRdr.ReadToFollowing("Application_Screenshot_URL")

            'Just in case has no data
            If XmlTxtRdr.IsEmptyElement Then
                Exit Sub
            End If

            'get all or part of document contents and makes it into a string
            Dim value As String = Net.WebUtility.HtmlDecode(XmlTxtRdr.ReadInnerXml)

            If value <> "" And value <> "True" Then
                screeenshot.Text = value
            End If
        End While
        End Using
    End Sub

End Class
