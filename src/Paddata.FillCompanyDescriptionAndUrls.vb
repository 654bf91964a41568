Partial Public Class Paddata
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Copies Address_1 into addrone. Button1_Click calls it right after fillcompanynme, and it
    ''' opens padtitle.Text with a reader of its own, so the file is parsed once more just for this
    ''' field.
    ''' </summary>
    Public Sub filladresone()
        Dim value As String
        ' XmlTextReader takes padtitle.Text as a URL or file path. A missing file or malformed XML
        ' throws from one of the Read calls, and nothing in this method catches it, so
        ' Button1_Click stops before its later fills run.
        Using reader As Object = New XmlTextReader(padtitle.Text)
        With reader
            .WhitespaceHandling = WhitespaceHandling.None
            .XmlResolver = Nothing
            ' If the file has no XML declaration, these two reads land on the root and then on its
            ' first child, so the loop below starts one node deeper than it does for a file with a
            ' declaration.
            .Read()
            .Read()
        End With

        ' After ReadInnerXml the reader sits on the node just past Address_1's end tag. The next
        ' pass steps one node further, so when that node is an end tag the method ends after a
        ' single match.
        Do While Not reader.EOF
            reader.Read()
            If Not reader.IsStartElement Then
                ' Leaving with Exit Sub inside the Using block still disposes the reader, so the
                ' file is released on this path and on the empty-element exit below.
                Exit Sub
            End If
            reader.Read()
            ' The match is on the exact qualified name, so Address_1 does not stop on Address_10
            ' or on a prefixed pad:Address_1.
            reader.ReadToFollowing("Address_1")
            ' When the search ran off the end, the reader is at EOF and IsEmptyElement is False,
            ' so a missing tag falls through to ReadInnerXml rather than leaving here.
            If reader.IsEmptyElement Then Exit Sub
            ' A CDATA section comes back with its <![CDATA[ wrapper, and a comment inside the
            ' element comes back as <!-- --> text; HtmlDecode only turns entity references such as
            ' &amp; into characters.
            value = Net.WebUtility.HtmlDecode(reader.ReadInnerXml())
            ' Because = binds tighter than Not, each Not applies to one comparison; And is not
            ' AndAlso, so both comparisons are always evaluated, which is harmless for two string
            ' compares.
            If Not value = "" And Not value = "True" Then
                addrone.Text = value
            End If
        Loop
        End Using
    End Sub

    ''' <summary>
    ''' Copies Address_2 into address2. A blank or self-closing Address_2 leaves address2 untouched,
    ''' so after loading one file and then another, text from the first file can remain in this box.
    ''' </summary>
    Public Sub filladresstwo()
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
            ' Address_2 and Address_1 are distinct exact names, so neither search stops on the
            ' other's element.
            reader.ReadToFollowing("Address_2")
            If reader.IsEmptyElement Then Exit Sub
            value = Net.WebUtility.HtmlDecode(reader.ReadInnerXml())
            If Not value = "" And Not value = "True" Then
                address2.Text = value
            End If
        Loop
        End Using
    End Sub

    ''' <summary>
    ''' Copies City_Town into citytown, following the same steps as filladresone: open, skip two
    ''' nodes, search, decode, then the guarded assignment.
    ''' </summary>
    Public Sub fillcity()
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
            ' Nothing trims the value, so leading or trailing spaces inside the element's text
            ' stay in citytown.
            reader.ReadToFollowing("City_Town")
            If reader.IsEmptyElement Then Exit Sub
            value = Net.WebUtility.HtmlDecode(reader.ReadInnerXml())
            If Not value = "" And Not value = "True" Then
                citytown.Text = value
            End If
        Loop
        End Using
    End Sub

    ''' <summary>
    ''' Copies State_Province into stateprovince exactly as written, so "ON" and "Ontario" are both
    ''' accepted; no lookup or validation happens here.
    ''' </summary>
    Public Sub fillstatprov()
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
            reader.ReadToFollowing("State_Province")
            If reader.IsEmptyElement Then Exit Sub
            value = Net.WebUtility.HtmlDecode(reader.ReadInnerXml())
            If Not value = "" And Not value = "True" Then
                stateprovince.Text = value
            End If
        Loop
        End Using
    End Sub

    ''' <summary>
    ''' Copies Zip_Postal_Code into zipcode as text; since it is never parsed as a number, a leading
    ''' zero as in "02134" is kept.
    ''' </summary>
    Public Sub fillzipcode()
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
            reader.ReadToFollowing("Zip_Postal_Code")
            If reader.IsEmptyElement Then Exit Sub
            value = Net.WebUtility.HtmlDecode(reader.ReadInnerXml())
            If Not value = "" And Not value = "True" Then
                zipcode.Text = value
            End If
        Loop
        End Using
    End Sub

    ''' <summary>
    ''' Copies Country into country. Any element named exactly Country that the search reaches
    ''' qualifies wherever it sits in the tree, and a later one reached on another pass overwrites
    ''' an earlier one.
    ''' </summary>
    Public Sub fillcountry()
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
            reader.ReadToFollowing("Country")
            If reader.IsEmptyElement Then Exit Sub
            value = Net.WebUtility.HtmlDecode(reader.ReadInnerXml())
            If Not value = "" And Not value = "True" Then
                country.Text = value
            End If
        Loop
        End Using
    End Sub

    ''' <summary>
    ''' Copies Company_WebSite_URL into compsite after decoding, so a query written as
    ''' ?a=1&amp;amp;b=2 in the file shows as ?a=1&amp;b=2; the URL is neither checked nor opened.
    ''' </summary>
    Public Sub fillcompwebsite()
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
            reader.ReadToFollowing("Company_WebSite_URL")
            If reader.IsEmptyElement Then Exit Sub
            value = Net.WebUtility.HtmlDecode(reader.ReadInnerXml())
            If Not value = "" And Not value = "True" Then
                compsite.Text = value
            End If
        Loop
        End Using
    End Sub

    ''' <summary>
    ''' Copies Author_First_Name into authorfirst; fillauthlastname reads the last name in a
    ''' separate pass, so the two names are never joined here.
    ''' </summary>
    Public Sub fillauthfrstname()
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
            reader.ReadToFollowing("Author_First_Name")
            If reader.IsEmptyElement Then Exit Sub
            value = Net.WebUtility.HtmlDecode(reader.ReadInnerXml())
            If Not value = "" And Not value = "True" Then
                authorfirst.Text = value
            End If
        Loop
        End Using
    End Sub

    ''' <summary>
    ''' Copies Author_Last_Name into authorlast, opening its own reader even though fillauthfrstname
    ''' has just parsed the same file.
    ''' </summary>
    Public Sub fillauthlastname()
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
            reader.ReadToFollowing("Author_Last_Name")
            If reader.IsEmptyElement Then Exit Sub
            value = Net.WebUtility.HtmlDecode(reader.ReadInnerXml())
            If Not value = "" And Not value = "True" Then
                authorlast.Text = value
            End If
        Loop
        End Using
    End Sub

    ''' <summary>
    ''' Copies Author_Email into authoremail with no check of its form; any non-empty text other
    ''' than "True" is accepted.
    ''' </summary>
    Public Sub fillauthemail()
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
            ' A self-closing <Author_Email/> exits the method at once, while
            ' <Author_Email></Author_Email> reaches ReadInnerXml, yields "" and is skipped by the
            ' guard; both leave authoremail unchanged.
            reader.ReadToFollowing("Author_Email")
            If reader.IsEmptyElement Then Exit Sub
            value = Net.WebUtility.HtmlDecode(reader.ReadInnerXml())
            If Not value = "" And Not value = "True" Then
                authoremail.Text = value
            End If
        Loop
        End Using
    End Sub

    ''' <summary>
    ''' Copies Contact_First_Name into contactfirst; the contact fields are read independently of
    ''' the author fields, so neither falls back to the other when blank.
    ''' </summary>
    Public Sub fillcontctfrstname()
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
            reader.ReadToFollowing("Contact_First_Name")
            If reader.IsEmptyElement Then Exit Sub
            value = Net.WebUtility.HtmlDecode(reader.ReadInnerXml())
            If Not value = "" And Not value = "True" Then
                contactfirst.Text = value
            End If
        Loop
        End Using
    End Sub

    ''' <summary>
    ''' Copies Contact_Last_Name into contactlast, with the same guard, so an empty element keeps
    ''' the earlier text.
    ''' </summary>
    Public Sub fillcntctlstname()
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
            reader.ReadToFollowing("Contact_Last_Name")
            If reader.IsEmptyElement Then Exit Sub
            value = Net.WebUtility.HtmlDecode(reader.ReadInnerXml())
            If Not value = "" And Not value = "True" Then
                contactlast.Text = value
            End If
        Loop
        End Using
    End Sub

    ''' <summary>
    ''' Copies Contact_Email into contactemale, again without validating the address.
    ''' </summary>
    Public Sub fillcontctemail()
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
            reader.ReadToFollowing("Contact_Email")
            If reader.IsEmptyElement Then Exit Sub
            value = Net.WebUtility.HtmlDecode(reader.ReadInnerXml())
            If Not value = "" And Not value = "True" Then
                contactemale.Text = value
            End If
        Loop
        End Using
    End Sub

    ''' <summary>
    ''' Copies Sales_Email into salesemail.
    ''' </summary>
    Public Sub fillsalesemail()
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
            ' Sales_Email and Sales_Phone are different exact names, so this search passes over
            ' the phone element.
            reader.ReadToFollowing("Sales_Email")
            If reader.IsEmptyElement Then Exit Sub
            value = Net.WebUtility.HtmlDecode(reader.ReadInnerXml())
            If Not value = "" And Not value = "True" Then
                salesemail.Text = value
            End If
        Loop
        End Using
    End Sub

    ''' <summary>
    ''' Copies Support_Email into saportemail.
    ''' </summary>
    Public Sub fillsaportemail()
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
            reader.ReadToFollowing("Support_Email")
            If reader.IsEmptyElement Then Exit Sub
            value = Net.WebUtility.HtmlDecode(reader.ReadInnerXml())
            If Not value = "" And Not value = "True" Then
                saportemail.Text = value
            End If
        Loop
        End Using
    End Sub

    ''' <summary>
    ''' Copies General_Email into generalemail.
    ''' </summary>
    Public Sub fillgenralemail()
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
            reader.ReadToFollowing("General_Email")
            If reader.IsEmptyElement Then Exit Sub
            value = Net.WebUtility.HtmlDecode(reader.ReadInnerXml())
            If Not value = "" And Not value = "True" Then
                generalemail.Text = value
            End If
        Loop
        End Using
    End Sub

    ''' <summary>
    ''' Copies Fax_Phone into faxfone as free text; digits, spaces and symbols such as "+" or "-"
    ''' are all kept as written.
    ''' </summary>
    Public Sub fillfaxphne()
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
            reader.ReadToFollowing("Fax_Phone")
            If reader.IsEmptyElement Then Exit Sub
            value = Net.WebUtility.HtmlDecode(reader.ReadInnerXml())
            If Not value = "" And Not value = "True" Then
                faxfone.Text = value
            End If
        Loop
        End Using
    End Sub

    ''' <summary>
    ''' Copies General_Phone into manephone.
    ''' </summary>
    Public Sub fillgenralphone()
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
            reader.ReadToFollowing("General_Phone")
            If reader.IsEmptyElement Then Exit Sub
            value = Net.WebUtility.HtmlDecode(reader.ReadInnerXml())
            If Not value = "" And Not value = "True" Then
                manephone.Text = value
            End If
        Loop
        End Using
    End Sub

    ''' <summary>
    ''' Copies Sales_Phone into salesphone.
    ''' </summary>
    Public Sub fillsalesfone()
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
            reader.ReadToFollowing("Sales_Phone")
            If reader.IsEmptyElement Then Exit Sub
            value = Net.WebUtility.HtmlDecode(reader.ReadInnerXml())
            If Not value = "" And Not value = "True" Then
                salesphone.Text = value
            End If
        Loop
        End Using
    End Sub

    ''' <summary>
    ''' Copies Support_Phone into saportphone, the last contact field Button1_Click fills before it
    ''' moves on to the program fields.
    ''' </summary>
    Public Sub fillsupportphone()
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
            reader.ReadToFollowing("Support_Phone")
            If reader.IsEmptyElement Then Exit Sub
            value = Net.WebUtility.HtmlDecode(reader.ReadInnerXml())
            If Not value = "" And Not value = "True" Then
                saportphone.Text = value
            End If
        Loop
        End Using
    End Sub

    ''' <summary>
    ''' Copies Program_System_Requirements into sysrequirements; Button1_Click calls it right after
    ''' fillcatclass.
    ''' </summary>
    Public Sub fillprsysreqmnts()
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
            reader.ReadToFollowing("Program_System_Requirements")
            If reader.IsEmptyElement Then Exit Sub
            ' Line breaks inside the element are part of its text, so a multi-line requirements
            ' block arrives as one string with the line ends embedded.
            value = Net.WebUtility.HtmlDecode(reader.ReadInnerXml())
            If Not value = "" And Not value = "True" Then
                sysrequirements.Text = value
            End If
        Loop
        End Using
    End Sub

    ''' <summary>
    ''' Copies File_Size_MB into mbsbox as text; "1.5" stays "1.5" with no unit conversion, and the
    ''' byte and kilobyte sizes come from fillbytessize and fillKbytssize in their own passes.
    ''' </summary>
    Public Sub fillmegabytsiz()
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
            ' The exact name keeps this search from stopping on other File_Size elements that come
            ' earlier in the file.
            reader.ReadToFollowing("File_Size_MB")
            If reader.IsEmptyElement Then Exit Sub
            value = Net.WebUtility.HtmlDecode(reader.ReadInnerXml())
            If Not value = "" And Not value = "True" Then
                mbsbox.Text = value
            End If
        Loop
        End Using
    End Sub

    ''' <summary>
    ''' Copies Expire_Count into expirecownt as text; a value like "30" is not converted to a
    ''' number, and Expire_Based_On is read separately by fillexpbasdon.
    ''' </summary>
    Public Sub fillexpirecnt()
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
            reader.ReadToFollowing("Expire_Count")
            If reader.IsEmptyElement Then Exit Sub
            value = Net.WebUtility.HtmlDecode(reader.ReadInnerXml())
            If Not value = "" And Not value = "True" Then
                expirecownt.Text = value
            End If
        Loop
        End Using
    End Sub

    ''' <summary>
    ''' Copies Expire_Other_Info into otherexpire; Button1_Click calls it last among the expiry
    ''' fills, after fillradio, fillexpirecnt and fillexpbasdon.
    ''' </summary>
    Public Sub fillothrexpire()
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
            reader.ReadToFollowing("Expire_Other_Info")
            If reader.IsEmptyElement Then Exit Sub
            value = Net.WebUtility.HtmlDecode(reader.ReadInnerXml())
            If Not value = "" And Not value = "True" Then
                otherexpire.Text = value
            End If
        Loop
        End Using
    End Sub

    ''' <summary>
    ''' Copies Keywords into keewords as one string; a list such as "editor, xml, pad" is neither
    ''' split nor trimmed.
    ''' </summary>
    Public Sub fillkywrds()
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
            reader.ReadToFollowing("Keywords")
            If reader.IsEmptyElement Then Exit Sub
            value = Net.WebUtility.HtmlDecode(reader.ReadInnerXml())
            If Not value = "" And Not value = "True" Then
                keewords.Text = value
            End If
        Loop
        End Using
    End Sub

    ''' <summary>
    ''' Copies Char_Desc_45 into fortyfivechar. No length check happens here, so a longer text is
    ''' copied in full.
    ''' </summary>
    Public Sub fillfortyfvchr()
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
            ' Exact name matching keeps "Char_Desc_45" from matching "Char_Desc_450", so the short
            ' and long descriptions do not get mixed up.
            reader.ReadToFollowing("Char_Desc_45")
            If reader.IsEmptyElement Then Exit Sub
            value = Net.WebUtility.HtmlDecode(reader.ReadInnerXml())
            If Not value = "" And Not value = "True" Then
                fortyfivechar.Text = value
            End If
        Loop
        End Using
    End Sub

    ''' <summary>
    ''' Copies Char_Desc_80 into eightychar; as with the other descriptions, the number in the
    ''' element name is not enforced as a limit.
    ''' </summary>
    Public Sub filleightychr()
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
            reader.ReadToFollowing("Char_Desc_80")
            If reader.IsEmptyElement Then Exit Sub
            value = Net.WebUtility.HtmlDecode(reader.ReadInnerXml())
            If Not value = "" And Not value = "True" Then
                eightychar.Text = value
            End If
        Loop
        End Using
    End Sub

    ''' <summary>
    ''' Copies Char_Desc_250 into twofiftydesc.
    ''' </summary>
    Public Sub filltwofftychr()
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
            reader.ReadToFollowing("Char_Desc_250")
            If reader.IsEmptyElement Then Exit Sub
            value = Net.WebUtility.HtmlDecode(reader.ReadInnerXml())
            If Not value = "" And Not value = "True" Then
                twofiftydesc.Text = value
            End If
        Loop
        End Using
    End Sub

    ''' <summary>
    ''' Copies Char_Desc_450 into fourfiftydesc.
    ''' </summary>
    Public Sub fillfrfiftychr()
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
            ' This search passes over Char_Desc_45 and Char_Desc_250 because their names differ.
            reader.ReadToFollowing("Char_Desc_450")
            If reader.IsEmptyElement Then Exit Sub
            value = Net.WebUtility.HtmlDecode(reader.ReadInnerXml())
            If Not value = "" And Not value = "True" Then
                fourfiftydesc.Text = value
            End If
        Loop
        End Using
    End Sub

    ''' <summary>
    ''' Copies Char_Desc_2000 into twothoudesc; the longest description goes through the same
    ''' ReadInnerXml and HtmlDecode steps, so any markup nested inside it is shown as text.
    ''' </summary>
    Public Sub filltwothochr()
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
            reader.ReadToFollowing("Char_Desc_2000")
            If reader.IsEmptyElement Then Exit Sub
            ' A description holding "&lt;b&gt;" in the file is decoded to "<b>", so the box shows
            ' the tag characters instead of treating them as formatting.
            value = Net.WebUtility.HtmlDecode(reader.ReadInnerXml())
            If Not value = "" And Not value = "True" Then
                twothoudesc.Text = value
            End If
        Loop
        End Using
    End Sub

    ''' <summary>
    ''' Copies Application_Info_URL into appinfo without checking that it is a well-formed URL.
    ''' </summary>
    Public Sub fillprgminfopage()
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
            reader.ReadToFollowing("Application_Info_URL")
            If reader.IsEmptyElement Then Exit Sub
            value = Net.WebUtility.HtmlDecode(reader.ReadInnerXml())
            If Not value = "" And Not value = "True" Then
                appinfo.Text = value
            End If
        Loop
        End Using
    End Sub

    ''' <summary>
    ''' Copies Application_Order_URL into apporder; the affiliate order page is a different element,
    ''' read by fillaffordpage only when afillitCheckBox is checked.
    ''' </summary>
    Public Sub fillprgmordrpage()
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
            reader.ReadToFollowing("Application_Order_URL")
            If reader.IsEmptyElement Then Exit Sub
            value = Net.WebUtility.HtmlDecode(reader.ReadInnerXml())
            If Not value = "" And Not value = "True" Then
                apporder.Text = value
            End If
        Loop
        End Using
    End Sub

    ''' <summary>
    ''' Copies Application_Icon_URL into programicon as text; the icon is not downloaded or
    ''' displayed here.
    ''' </summary>
    Public Sub filliconurl()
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
            reader.ReadToFollowing("Application_Icon_URL")
            If reader.IsEmptyElement Then Exit Sub
            value = Net.WebUtility.HtmlDecode(reader.ReadInnerXml())
            If Not value = "" And Not value = "True" Then
                programicon.Text = value
            End If
        Loop
        End Using
    End Sub

    ''' <summary>
    ''' Copies Application_XML_File_URL into padxmlfile. It is the only fill in this file that
    ''' Button1_Click calls after fillaffchckbox, just before filleula.
    ''' </summary>
    Public Sub fillpadxml()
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
            ' The exact name leaves other URL elements such as Application_Info_URL or
            ' Application_Icon_URL unmatched, even though they share the Application_ prefix.
            reader.ReadToFollowing("Application_XML_File_URL")
            If reader.IsEmptyElement Then Exit Sub
            value = Net.WebUtility.HtmlDecode(reader.ReadInnerXml())
            If Not value = "" And Not value = "True" Then
                padxmlfile.Text = value
            End If
        Loop
        End Using
    End Sub

End Class
