Partial Public Class Paddata
    Inherits System.Windows.Forms.Form

    Public Sub filladresone()
        Dim pos As Object
        Using gide As Object = New XmlTextReader(padtitle.Text.ToString)
        With gide
            .WhitespaceHandling = WhitespaceHandling.None
            .XmlResolver = Nothing
            .Read()
            .Read()
        End With

        Do While Not gide.EOF
            gide.Read()
            If Not gide.IsStartElement Then
                Exit Sub
            End If
            gide.Read()
            gide.ReadToFollowing("Address_1").ToString()
            If gide.IsEmptyElement Then Exit Sub
            pos = Net.WebUtility.HtmlDecode(gide.ReadInnerXml())
            If Not pos.ToString() = "" And Not pos.ToString = "True".ToString Then
                addrone.Text = pos.ToString()
            End If
        Loop
        End Using
    End Sub

    Public Sub filladresstwo()
        Dim pos As Object
        Using gide As Object = New XmlTextReader(padtitle.Text.ToString)
        With gide
            .WhitespaceHandling = WhitespaceHandling.None
            .XmlResolver = Nothing
            .Read()
            .Read()
        End With

        Do While Not gide.EOF
            gide.Read()
            If Not gide.IsStartElement Then
                Exit Sub
            End If
            gide.Read()
            gide.ReadToFollowing("Address_2").ToString()
            If gide.IsEmptyElement Then Exit Sub
            pos = Net.WebUtility.HtmlDecode(gide.ReadInnerXml())
            If Not pos.ToString() = "" And Not pos.ToString = "True".ToString Then
                address2.Text = pos.ToString()
            End If
        Loop
        End Using
    End Sub

    Public Sub fillcity()
        Dim pos As Object
        Using gide As Object = New XmlTextReader(padtitle.Text.ToString)
        With gide
            .WhitespaceHandling = WhitespaceHandling.None
            .XmlResolver = Nothing
            .Read()
            .Read()
        End With

        Do While Not gide.EOF
            gide.Read()
            If Not gide.IsStartElement Then
                Exit Sub
            End If
            gide.Read()
            gide.ReadToFollowing("City_Town").ToString()
            If gide.IsEmptyElement Then Exit Sub
            pos = Net.WebUtility.HtmlDecode(gide.ReadInnerXml())
            If Not pos.ToString() = "" And Not pos.ToString = "True".ToString Then
                citytown.Text = pos.ToString()
            End If
        Loop
        End Using
    End Sub

    Public Sub fillstatprov()
        Dim pos As Object
        Using gide As Object = New XmlTextReader(padtitle.Text.ToString)
        With gide
            .WhitespaceHandling = WhitespaceHandling.None
            .XmlResolver = Nothing
            .Read()
            .Read()
        End With

        Do While Not gide.EOF
            gide.Read()
            If Not gide.IsStartElement Then
                Exit Sub
            End If
            gide.Read()
            gide.ReadToFollowing("State_Province").ToString()
            If gide.IsEmptyElement Then Exit Sub
            pos = Net.WebUtility.HtmlDecode(gide.ReadInnerXml())
            If Not pos.ToString() = "" And Not pos.ToString = "True".ToString Then
                stateprovince.Text = pos.ToString()
            End If
        Loop
        End Using
    End Sub

    Public Sub fillzipcode()
        Dim pos As Object
        Using gide As Object = New XmlTextReader(padtitle.Text.ToString)
        With gide
            .WhitespaceHandling = WhitespaceHandling.None
            .XmlResolver = Nothing
            .Read()
            .Read()
        End With

        Do While Not gide.EOF
            gide.Read()
            If Not gide.IsStartElement Then
                Exit Sub
            End If
            gide.Read()
            gide.ReadToFollowing("Zip_Postal_Code").ToString()
            If gide.IsEmptyElement Then Exit Sub
            pos = Net.WebUtility.HtmlDecode(gide.ReadInnerXml())
            If Not pos.ToString() = "" And Not pos.ToString = "True".ToString Then
                zipcode.Text = pos.ToString()
            End If
        Loop
        End Using
    End Sub

    Public Sub fillcountry()
        Dim pos As Object
        Using gide As Object = New XmlTextReader(padtitle.Text.ToString)
        With gide
            .WhitespaceHandling = WhitespaceHandling.None
            .XmlResolver = Nothing
            .Read()
            .Read()
        End With

        Do While Not gide.EOF
            gide.Read()
            If Not gide.IsStartElement Then
                Exit Sub
            End If
            gide.Read()
            gide.ReadToFollowing("Country").ToString()
            If gide.IsEmptyElement Then Exit Sub
            pos = Net.WebUtility.HtmlDecode(gide.ReadInnerXml())
            If Not pos.ToString() = "" And Not pos.ToString = "True".ToString Then
                country.Text = pos.ToString()
            End If
        Loop
        End Using
    End Sub

    Public Sub fillcompwebsite()
        Dim pos As Object
        Using gide As Object = New XmlTextReader(padtitle.Text.ToString)
        With gide
            .WhitespaceHandling = WhitespaceHandling.None
            .XmlResolver = Nothing
            .Read()
            .Read()
        End With

        Do While Not gide.EOF
            gide.Read()
            If Not gide.IsStartElement Then
                Exit Sub
            End If
            gide.Read()
            gide.ReadToFollowing("Company_WebSite_URL").ToString()
            If gide.IsEmptyElement Then Exit Sub
            pos = Net.WebUtility.HtmlDecode(gide.ReadInnerXml())
            If Not pos.ToString() = "" And Not pos.ToString = "True".ToString Then
                compsite.Text = pos.ToString()
            End If
        Loop
        End Using
    End Sub

    Public Sub fillauthfrstname()
        Dim pos As Object
        Using gide As Object = New XmlTextReader(padtitle.Text.ToString)
        With gide
            .WhitespaceHandling = WhitespaceHandling.None
            .XmlResolver = Nothing
            .Read()
            .Read()
        End With

        Do While Not gide.EOF
            gide.Read()
            If Not gide.IsStartElement Then
                Exit Sub
            End If
            gide.Read()
            gide.ReadToFollowing("Author_First_Name").ToString()
            If gide.IsEmptyElement Then Exit Sub
            pos = Net.WebUtility.HtmlDecode(gide.ReadInnerXml())
            If Not pos.ToString() = "" And Not pos.ToString = "True".ToString Then
                authorfirst.Text = pos.ToString()
            End If
        Loop
        End Using
    End Sub

    Public Sub fillauthlastname()
        Dim pos As Object
        Using gide As Object = New XmlTextReader(padtitle.Text.ToString)
        With gide
            .WhitespaceHandling = WhitespaceHandling.None
            .XmlResolver = Nothing
            .Read()
            .Read()
        End With

        Do While Not gide.EOF
            gide.Read()
            If Not gide.IsStartElement Then
                Exit Sub
            End If
            gide.Read()
            gide.ReadToFollowing("Author_Last_Name").ToString()
            If gide.IsEmptyElement Then Exit Sub
            pos = Net.WebUtility.HtmlDecode(gide.ReadInnerXml())
            If Not pos.ToString() = "" And Not pos.ToString = "True".ToString Then
                authorlast.Text = pos.ToString()
            End If
        Loop
        End Using
    End Sub

    Public Sub fillauthemail()
        Dim pos As Object
        Using gide As Object = New XmlTextReader(padtitle.Text.ToString)
        With gide
            .WhitespaceHandling = WhitespaceHandling.None
            .XmlResolver = Nothing
            .Read()
            .Read()
        End With

        Do While Not gide.EOF
            gide.Read()
            If Not gide.IsStartElement Then
                Exit Sub
            End If
            gide.Read()
            gide.ReadToFollowing("Author_Email").ToString()
            If gide.IsEmptyElement Then Exit Sub
            pos = Net.WebUtility.HtmlDecode(gide.ReadInnerXml())
            If Not pos.ToString() = "" And Not pos.ToString = "True".ToString Then
                authoremail.Text = pos.ToString()
            End If
        Loop
        End Using
    End Sub

    Public Sub fillcontctfrstname()
        Dim pos As Object
        Using gide As Object = New XmlTextReader(padtitle.Text.ToString)
        With gide
            .WhitespaceHandling = WhitespaceHandling.None
            .XmlResolver = Nothing
            .Read()
            .Read()
        End With

        Do While Not gide.EOF
            gide.Read()
            If Not gide.IsStartElement Then
                Exit Sub
            End If
            gide.Read()
            gide.ReadToFollowing("Contact_First_Name").ToString()
            If gide.IsEmptyElement Then Exit Sub
            pos = Net.WebUtility.HtmlDecode(gide.ReadInnerXml())
            If Not pos.ToString() = "" And Not pos.ToString = "True".ToString Then
                contactfirst.Text = pos.ToString()
            End If
        Loop
        End Using
    End Sub

    Public Sub fillcntctlstname()
        Dim pos As Object
        Using gide As Object = New XmlTextReader(padtitle.Text.ToString)
        With gide
            .WhitespaceHandling = WhitespaceHandling.None
            .XmlResolver = Nothing
            .Read()
            .Read()
        End With

        Do While Not gide.EOF
            gide.Read()
            If Not gide.IsStartElement Then
                Exit Sub
            End If
            gide.Read()
            gide.ReadToFollowing("Contact_Last_Name").ToString()
            If gide.IsEmptyElement Then Exit Sub
            pos = Net.WebUtility.HtmlDecode(gide.ReadInnerXml())
            If Not pos.ToString() = "" And Not pos.ToString = "True".ToString Then
                contactlast.Text = pos.ToString()
            End If
        Loop
        End Using
    End Sub

    Public Sub fillcontctemail()
        Dim pos As Object
        Using gide As Object = New XmlTextReader(padtitle.Text.ToString)
        With gide
            .WhitespaceHandling = WhitespaceHandling.None
            .XmlResolver = Nothing
            .Read()
            .Read()
        End With

        Do While Not gide.EOF
            gide.Read()
            If Not gide.IsStartElement Then
                Exit Sub
            End If
            gide.Read()
            gide.ReadToFollowing("Contact_Email").ToString()
            If gide.IsEmptyElement Then Exit Sub
            pos = Net.WebUtility.HtmlDecode(gide.ReadInnerXml())
            If Not pos.ToString() = "" And Not pos.ToString = "True".ToString Then
                contactemale.Text = pos.ToString()
            End If
        Loop
        End Using
    End Sub

    Public Sub fillsalesemail()
        Dim pos As Object
        Using gide As Object = New XmlTextReader(padtitle.Text.ToString)
        With gide
            .WhitespaceHandling = WhitespaceHandling.None
            .XmlResolver = Nothing
            .Read()
            .Read()
        End With

        Do While Not gide.EOF
            gide.Read()
            If Not gide.IsStartElement Then
                Exit Sub
            End If
            gide.Read()
            gide.ReadToFollowing("Sales_Email").ToString()
            If gide.IsEmptyElement Then Exit Sub
            pos = Net.WebUtility.HtmlDecode(gide.ReadInnerXml())
            If Not pos.ToString() = "" And Not pos.ToString = "True".ToString Then
                salesemail.Text = pos.ToString()
            End If
        Loop
        End Using
    End Sub

    Public Sub fillsaportemail()
        Dim pos As Object
        Using gide As Object = New XmlTextReader(padtitle.Text.ToString)
        With gide
            .WhitespaceHandling = WhitespaceHandling.None
            .XmlResolver = Nothing
            .Read()
            .Read()
        End With

        Do While Not gide.EOF
            gide.Read()
            If Not gide.IsStartElement Then
                Exit Sub
            End If
            gide.Read()
            gide.ReadToFollowing("Support_Email").ToString()
            If gide.IsEmptyElement Then Exit Sub
            pos = Net.WebUtility.HtmlDecode(gide.ReadInnerXml())
            If Not pos.ToString() = "" And Not pos.ToString = "True".ToString Then
                saportemail.Text = pos.ToString()
            End If
        Loop
        End Using
    End Sub

    Public Sub fillgenralemail()
        Dim pos As Object
        Using gide As Object = New XmlTextReader(padtitle.Text.ToString)
        With gide
            .WhitespaceHandling = WhitespaceHandling.None
            .XmlResolver = Nothing
            .Read()
            .Read()
        End With

        Do While Not gide.EOF
            gide.Read()
            If Not gide.IsStartElement Then
                Exit Sub
            End If
            gide.Read()
            gide.ReadToFollowing("General_Email").ToString()
            If gide.IsEmptyElement Then Exit Sub
            pos = Net.WebUtility.HtmlDecode(gide.ReadInnerXml())
            If Not pos.ToString() = "" And Not pos.ToString = "True".ToString Then
                generalemail.Text = pos.ToString()
            End If
        Loop
        End Using
    End Sub

    Public Sub fillfaxphne()
        Dim pos As Object
        Using gide As Object = New XmlTextReader(padtitle.Text.ToString)
        With gide
            .WhitespaceHandling = WhitespaceHandling.None
            .XmlResolver = Nothing
            .Read()
            .Read()
        End With

        Do While Not gide.EOF
            gide.Read()
            If Not gide.IsStartElement Then
                Exit Sub
            End If
            gide.Read()
            gide.ReadToFollowing("Fax_Phone").ToString()
            If gide.IsEmptyElement Then Exit Sub
            pos = Net.WebUtility.HtmlDecode(gide.ReadInnerXml())
            If Not pos.ToString() = "" And Not pos.ToString = "True".ToString Then
                faxfone.Text = pos.ToString()
            End If
        Loop
        End Using
    End Sub

    Public Sub fillgenralphone()
        Dim pos As Object
        Using gide As Object = New XmlTextReader(padtitle.Text.ToString)
        With gide
            .WhitespaceHandling = WhitespaceHandling.None
            .XmlResolver = Nothing
            .Read()
            .Read()
        End With

        Do While Not gide.EOF
            gide.Read()
            If Not gide.IsStartElement Then
                Exit Sub
            End If
            gide.Read()
            gide.ReadToFollowing("General_Phone").ToString()
            If gide.IsEmptyElement Then Exit Sub
            pos = Net.WebUtility.HtmlDecode(gide.ReadInnerXml())
            If Not pos.ToString() = "" And Not pos.ToString = "True".ToString Then
                manephone.Text = pos.ToString()
            End If
        Loop
        End Using
    End Sub

    Public Sub fillsalesfone()
        Dim pos As Object
        Using gide As Object = New XmlTextReader(padtitle.Text.ToString)
        With gide
            .WhitespaceHandling = WhitespaceHandling.None
            .XmlResolver = Nothing
            .Read()
            .Read()
        End With

        Do While Not gide.EOF
            gide.Read()
            If Not gide.IsStartElement Then
                Exit Sub
            End If
            gide.Read()
            gide.ReadToFollowing("Sales_Phone").ToString()
            If gide.IsEmptyElement Then Exit Sub
            pos = Net.WebUtility.HtmlDecode(gide.ReadInnerXml())
            If Not pos.ToString() = "" And Not pos.ToString = "True".ToString Then
                salesphone.Text = pos.ToString()
            End If
        Loop
        End Using
    End Sub

    Public Sub fillsupportphone()
        Dim pos As Object
        Using gide As Object = New XmlTextReader(padtitle.Text.ToString)
        With gide
            .WhitespaceHandling = WhitespaceHandling.None
            .XmlResolver = Nothing
            .Read()
            .Read()
        End With

        Do While Not gide.EOF
            gide.Read()
            If Not gide.IsStartElement Then
                Exit Sub
            End If
            gide.Read()
            gide.ReadToFollowing("Support_Phone").ToString()
            If gide.IsEmptyElement Then Exit Sub
            pos = Net.WebUtility.HtmlDecode(gide.ReadInnerXml())
            If Not pos.ToString() = "" And Not pos.ToString = "True".ToString Then
                saportphone.Text = pos.ToString()
            End If
        Loop
        End Using
    End Sub

    Public Sub fillprsysreqmnts()
        Dim pos As Object
        Using gide As Object = New XmlTextReader(padtitle.Text.ToString)
        With gide
            .WhitespaceHandling = WhitespaceHandling.None
            .XmlResolver = Nothing
            .Read()
            .Read()
        End With

        Do While Not gide.EOF
            gide.Read()
            If Not gide.IsStartElement Then
                Exit Sub
            End If
            gide.Read()
            gide.ReadToFollowing("Program_System_Requirements").ToString()
            If gide.IsEmptyElement Then Exit Sub
            pos = Net.WebUtility.HtmlDecode(gide.ReadInnerXml())
            If Not pos.ToString() = "" And Not pos.ToString = "True".ToString Then
                sysrequirements.Text = pos.ToString()
            End If
        Loop
        End Using
    End Sub

    Public Sub fillmegabytsiz()
        Dim pos As Object
        Using gide As Object = New XmlTextReader(padtitle.Text.ToString)
        With gide
            .WhitespaceHandling = WhitespaceHandling.None
            .XmlResolver = Nothing
            .Read()
            .Read()
        End With

        Do While Not gide.EOF
            gide.Read()
            If Not gide.IsStartElement Then
                Exit Sub
            End If
            gide.Read()
            gide.ReadToFollowing("File_Size_MB").ToString()
            If gide.IsEmptyElement Then Exit Sub
            pos = Net.WebUtility.HtmlDecode(gide.ReadInnerXml())
            If Not pos.ToString() = "" And Not pos.ToString = "True".ToString Then
                mbsbox.Text = pos.ToString()
            End If
        Loop
        End Using
    End Sub

    Public Sub fillexpirecnt()
        Dim pos As Object
        Using gide As Object = New XmlTextReader(padtitle.Text.ToString)
        With gide
            .WhitespaceHandling = WhitespaceHandling.None
            .XmlResolver = Nothing
            .Read()
            .Read()
        End With

        Do While Not gide.EOF
            gide.Read()
            If Not gide.IsStartElement Then
                Exit Sub
            End If
            gide.Read()
            gide.ReadToFollowing("Expire_Count").ToString()
            If gide.IsEmptyElement Then Exit Sub
            pos = Net.WebUtility.HtmlDecode(gide.ReadInnerXml())
            If Not pos.ToString() = "" And Not pos.ToString = "True".ToString Then
                expirecownt.Text = pos.ToString()
            End If
        Loop
        End Using
    End Sub

    Public Sub fillothrexpire()
        Dim pos As Object
        Using gide As Object = New XmlTextReader(padtitle.Text.ToString)
        With gide
            .WhitespaceHandling = WhitespaceHandling.None
            .XmlResolver = Nothing
            .Read()
            .Read()
        End With

        Do While Not gide.EOF
            gide.Read()
            If Not gide.IsStartElement Then
                Exit Sub
            End If
            gide.Read()
            gide.ReadToFollowing("Expire_Other_Info").ToString()
            If gide.IsEmptyElement Then Exit Sub
            pos = Net.WebUtility.HtmlDecode(gide.ReadInnerXml())
            If Not pos.ToString() = "" And Not pos.ToString = "True".ToString Then
                otherexpire.Text = pos.ToString()
            End If
        Loop
        End Using
    End Sub

    Public Sub fillkywrds()
        Dim pos As Object
        Using gide As Object = New XmlTextReader(padtitle.Text.ToString)
        With gide
            .WhitespaceHandling = WhitespaceHandling.None
            .XmlResolver = Nothing
            .Read()
            .Read()
        End With

        Do While Not gide.EOF
            gide.Read()
            If Not gide.IsStartElement Then
                Exit Sub
            End If
            gide.Read()
            gide.ReadToFollowing("Keywords").ToString()
            If gide.IsEmptyElement Then Exit Sub
            pos = Net.WebUtility.HtmlDecode(gide.ReadInnerXml())
            If Not pos.ToString() = "" And Not pos.ToString = "True".ToString Then
                keewords.Text = pos.ToString()
            End If
        Loop
        End Using
    End Sub

    Public Sub fillfortyfvchr()
        Dim pos As Object
        Using gide As Object = New XmlTextReader(padtitle.Text.ToString)
        With gide
            .WhitespaceHandling = WhitespaceHandling.None
            .XmlResolver = Nothing
            .Read()
            .Read()
        End With

        Do While Not gide.EOF
            gide.Read()
            If Not gide.IsStartElement Then
                Exit Sub
            End If
            gide.Read()
            gide.ReadToFollowing("Char_Desc_45").ToString()
            If gide.IsEmptyElement Then Exit Sub
            pos = Net.WebUtility.HtmlDecode(gide.ReadInnerXml())
            If Not pos.ToString() = "" And Not pos.ToString = "True".ToString Then
                fortyfivechar.Text = pos.ToString()
            End If
        Loop
        End Using
    End Sub

    Public Sub filleightychr()
        Dim pos As Object
        Using gide As Object = New XmlTextReader(padtitle.Text.ToString)
        With gide
            .WhitespaceHandling = WhitespaceHandling.None
            .XmlResolver = Nothing
            .Read()
            .Read()
        End With

        Do While Not gide.EOF
            gide.Read()
            If Not gide.IsStartElement Then
                Exit Sub
            End If
            gide.Read()
            gide.ReadToFollowing("Char_Desc_80").ToString()
            If gide.IsEmptyElement Then Exit Sub
            pos = Net.WebUtility.HtmlDecode(gide.ReadInnerXml())
            If Not pos.ToString() = "" And Not pos.ToString = "True".ToString Then
                eightychar.Text = pos.ToString()
            End If
        Loop
        End Using
    End Sub

    Public Sub filltwofftychr()
        Dim pos As Object
        Using gide As Object = New XmlTextReader(padtitle.Text.ToString)
        With gide
            .WhitespaceHandling = WhitespaceHandling.None
            .XmlResolver = Nothing
            .Read()
            .Read()
        End With

        Do While Not gide.EOF
            gide.Read()
            If Not gide.IsStartElement Then
                Exit Sub
            End If
            gide.Read()
            gide.ReadToFollowing("Char_Desc_250").ToString()
            If gide.IsEmptyElement Then Exit Sub
            pos = Net.WebUtility.HtmlDecode(gide.ReadInnerXml())
            If Not pos.ToString() = "" And Not pos.ToString = "True".ToString Then
                twofiftydesc.Text = pos.ToString()
            End If
        Loop
        End Using
    End Sub

    Public Sub fillfrfiftychr()
        Dim pos As Object
        Using gide As Object = New XmlTextReader(padtitle.Text.ToString)
        With gide
            .WhitespaceHandling = WhitespaceHandling.None
            .XmlResolver = Nothing
            .Read()
            .Read()
        End With

        Do While Not gide.EOF
            gide.Read()
            If Not gide.IsStartElement Then
                Exit Sub
            End If
            gide.Read()
            gide.ReadToFollowing("Char_Desc_450").ToString()
            If gide.IsEmptyElement Then Exit Sub
            pos = Net.WebUtility.HtmlDecode(gide.ReadInnerXml())
            If Not pos.ToString() = "" And Not pos.ToString = "True".ToString Then
                fourfiftydesc.Text = pos.ToString()
            End If
        Loop
        End Using
    End Sub

    Public Sub filltwothochr()
        Dim pos As Object
        Using gide As Object = New XmlTextReader(padtitle.Text.ToString)
        With gide
            .WhitespaceHandling = WhitespaceHandling.None
            .XmlResolver = Nothing
            .Read()
            .Read()
        End With

        Do While Not gide.EOF
            gide.Read()
            If Not gide.IsStartElement Then
                Exit Sub
            End If
            gide.Read()
            gide.ReadToFollowing("Char_Desc_2000").ToString()
            If gide.IsEmptyElement Then Exit Sub
            pos = Net.WebUtility.HtmlDecode(gide.ReadInnerXml())
            If Not pos.ToString() = "" And Not pos.ToString = "True".ToString Then
                twothoudesc.Text = pos.ToString()
            End If
        Loop
        End Using
    End Sub

    Public Sub fillprgminfopage()
        Dim pos As Object
        Using gide As Object = New XmlTextReader(padtitle.Text.ToString)
        With gide
            .WhitespaceHandling = WhitespaceHandling.None
            .XmlResolver = Nothing
            .Read()
            .Read()
        End With

        Do While Not gide.EOF
            gide.Read()
            If Not gide.IsStartElement Then
                Exit Sub
            End If
            gide.Read()
            gide.ReadToFollowing("Application_Info_URL").ToString()
            If gide.IsEmptyElement Then Exit Sub
            pos = Net.WebUtility.HtmlDecode(gide.ReadInnerXml())
            If Not pos.ToString() = "" And Not pos.ToString = "True".ToString Then
                appinfo.Text = pos.ToString()
            End If
        Loop
        End Using
    End Sub

    Public Sub fillprgmordrpage()
        Dim pos As Object
        Using gide As Object = New XmlTextReader(padtitle.Text.ToString)
        With gide
            .WhitespaceHandling = WhitespaceHandling.None
            .XmlResolver = Nothing
            .Read()
            .Read()
        End With

        Do While Not gide.EOF
            gide.Read()
            If Not gide.IsStartElement Then
                Exit Sub
            End If
            gide.Read()
            gide.ReadToFollowing("Application_Order_URL").ToString()
            If gide.IsEmptyElement Then Exit Sub
            pos = Net.WebUtility.HtmlDecode(gide.ReadInnerXml())
            If Not pos.ToString() = "" And Not pos.ToString = "True".ToString Then
                apporder.Text = pos.ToString()
            End If
        Loop
        End Using
    End Sub

    Public Sub filliconurl()
        Dim pos As Object
        Using gide As Object = New XmlTextReader(padtitle.Text.ToString)
        With gide
            .WhitespaceHandling = WhitespaceHandling.None
            .XmlResolver = Nothing
            .Read()
            .Read()
        End With

        Do While Not gide.EOF
            gide.Read()
            If Not gide.IsStartElement Then
                Exit Sub
            End If
            gide.Read()
            gide.ReadToFollowing("Application_Icon_URL").ToString()
            If gide.IsEmptyElement Then Exit Sub
            pos = Net.WebUtility.HtmlDecode(gide.ReadInnerXml())
            If Not pos.ToString() = "" And Not pos.ToString = "True".ToString Then
                programicon.Text = pos.ToString()
            End If
        Loop
        End Using
    End Sub

    Public Sub fillpadxml()
        Dim pos As Object
        Using gide As Object = New XmlTextReader(padtitle.Text.ToString)
        With gide
            .WhitespaceHandling = WhitespaceHandling.None
            .XmlResolver = Nothing
            .Read()
            .Read()
        End With

        Do While Not gide.EOF
            gide.Read()
            If Not gide.IsStartElement Then
                Exit Sub
            End If
            gide.Read()
            gide.ReadToFollowing("Application_XML_File_URL").ToString()
            If gide.IsEmptyElement Then Exit Sub
            pos = Net.WebUtility.HtmlDecode(gide.ReadInnerXml())
            If Not pos.ToString() = "" And Not pos.ToString = "True".ToString Then
                padxmlfile.Text = pos.ToString()
            End If
        Loop
        End Using
    End Sub

End Class
