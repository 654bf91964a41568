' Checks the form's fields when the Save File menu item is clicked, then builds a Pad XML document
' from them and writes it to a file the user picks. The single handler runs in a fixed order: a
' chain of checks that each show a message and return on the first failure, a conversion of the
' kilobyte size into bytes and megabytes, then the element tree built section by section under one
' root, and last a save dialog whose default name comes from the XML file URL field. Nothing is
' written unless every check passes and the dialog returns OK. The document exists only in memory
' until that save.
Partial Public Class Paddata
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Each check below stops at the first failure, so only one message shows per click, and their
    ''' order decides which problem is reported first.
    ''' </summary>
    Private Sub SaveFileToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SaveFileToolStripMenuItem.Click
        ' This check comes first, so while paidBox is unchecked no other field is examined and no
        ' document is built.
        If paidBox.CheckState = CheckState.Unchecked Then
            MsgBox("You must register first to save file!", MsgBoxStyle.Exclamation)
            Exit Sub
        End If
        ' Lets the form handle queued window messages before the remaining checks read its
        ' controls.
        Application.DoEvents()
        ' The four affiliate checks apply only while afillitCheckBox is checked. Each compared
        ' text is one that its message treats as not filled in, so a box holding exactly that text
        ' stops the save. With the box unchecked none of these fields is looked at, and the
        ' affiliate section below gets "N".
        If afillitCheckBox.CheckState = CheckState.Checked And AffilcomboBox.Text = "Affiliate" Then
            MsgBox("No affiliate selected.")
            Exit Sub
        End If
        If afillitCheckBox.CheckState = CheckState.Checked And vendorIDbox.Text = "8790" Then
            MsgBox("Missing - Vendor ID.")
            Exit Sub
        End If
        If afillitCheckBox.CheckState = CheckState.Checked And prodIDbox.Text = "12345" Then
            MsgBox("Missing - Product ID.")
            Exit Sub
        End If
        If afillitCheckBox.CheckState = CheckState.Checked And afillorderBox.Text = "http://www." Then
            MsgBox("Missing - Affiliates order page url link.")
            Exit Sub
        End If
        ' A Yes or No answer is demanded only when aspmemberCheckBox is checked. An unchecked box
        ' lets the save go on with the placeholder still showing.
        If aspmemberComboBox.Text = "Member Select" And aspmemberCheckBox.CheckState = CheckState.Checked Then
            MsgBox("You must answer Yes or No to Pad membership")
            Exit Sub
        End If
        ' The placeholder tests are exact string matches, so they fire only while the box holds
        ' that very text.
        If Catclassbox.Text = "Category Select" Then
            MsgBox("No Category selected under Program Data")
            Exit Sub
        End If
        ' The text-field checks test only for emptiness. A single space passes, and no format of
        ' URL or address is checked.
        If compsite.Text = "" Then
            MsgBox("No Url specified for Company Website under My Company tab.")
            Exit Sub
        End If
        If contactemale.Text = "" Then
            MsgBox("No email address specified for Contact Email under My Company tab.")
            Exit Sub
        End If
        If eightychar.Text = "" Then
            MsgBox("No 80 charachter description entered under 45-2000 Charachter tab")
            Exit Sub
        End If
        ' The compared text ends in two spaces, so only a box holding exactly that text, spaces
        ' included, is refused.
        If InstsupComboBox.Text = "Support Select  " Then
            MsgBox("No Install Support Selected under Program Data")
            Exit Sub
        End If
        If keewords.Text = "" Then
            MsgBox("No keywords entered under 45-2000 Charachter tab")
            Exit Sub
        End If
        If fourfiftydesc.Text = "" Then
            MsgBox("No 450 charachter description entered under 45-2000 Charachter tab")
            Exit Sub
        End If
        If fortyfivechar.Text = "" Then
            MsgBox("No 45 charachter description entered under 45-2000 Charachter tab")
            Exit Sub
        End If
        ' A size that is empty or no number is refused here, before it is converted below.
        If Not IsNumeric(sizeinKbsbox.Text) Then
            MsgBox("No size entered in Kilobytes under the Program Data tab.")
            Exit Sub
        End If
        ' This check and the next one guarantee at least one checked item, which the operating
        ' system join and the language lookup further down depend on.
        If languge.CheckedItems.Count = 0 Then
            MsgBox("At least one language must be selected")
            Exit Sub
        End If
        If opersyschks.CheckedItems.Count = 0 Then
            MsgBox("At least one operating system must be selected")
            Exit Sub
        End If
        If ReleaseTypeBox.Text = "Software Type Select" Then
            MsgBox("No Software Type Selected under Program Data")
            Exit Sub
        End If
        If relstatComboBox.Text = "Release Status" Then
            MsgBox("No Release Status Selected under Program Data")
            Exit Sub
        End If
        If sizeinKbsbox.Text = "" Then
            MsgBox("No size entered in Kilobytes under the Program Data tab.")
            Exit Sub
        End If
        If twofiftydesc.Text = "" Then
            MsgBox("No 250 charachter description entered under 45-2000 Charachter tab")
            Exit Sub
        End If
        If twothoudesc.Text = "" Then
            MsgBox("No 2000 charachter description entered under 45-2000 Charachter tab")
            Exit Sub
        End If
        ' eleexpire ends as "Y" only when yup is checked, otherwise "N". It later decides whether
        ' the three expire fields get any text.
        Dim eleexpire As String = "Y"
        If yup.Checked = True Then eleexpire = "Y"
        If yup.Checked <> True Then eleexpire = "N"


        ' get file size in bytes
        Dim filesizeK As Long
        ' The earlier check makes the text a number. CLng rounds fractions to the nearest even
        ' whole number, so "12.5" becomes 12.
        filesizeK = CLng(sizeinKbsbox.Text)
        ' Long holds sizes of gigabytes and more. For example, 1500 K gives 1536000 bytes.
        Dim filesizebytes As Long = filesizeK * 1024
        ' The Long becomes plain digits with no separators, for example 1536000 for 1500 K.
        Dim strbytes As String = filesizebytes
        ' 0.0009765625 is 1/1024, so 1500 K gives 1.46484375 MB. Invariant culture keeps the
        ' separator a ".", which the truncation below searches for.
        Dim filesizemb As Double = filesizeK * 0.0009765625
        Dim strmb As String = filesizemb.ToString(Globalization.CultureInfo.InvariantCulture)
        ' Truncates the megabyte text to two decimals rather than rounding. For 1500 K, strmb is
        ' "1.46484375", the point is at position 2, so Left keeps 4 characters and gives "1.46".
        ' A whole number such as 102400 K ("100") is searched with a point added, so it is kept
        ' whole.
        Dim mblength As Integer = InStr(strmb & ".", ".")
        mblength = mblength + 2
        strmb = Strings.Left(strmb, mblength)

        ' The whole document is built in memory. The order of the AppendChild calls below is the
        ' order the elements appear in the saved file.
        Dim XMLDOC As New System.Xml.XmlDocument()

        ' first line
        Dim newDec As System.Xml.XmlDeclaration = XMLDOC.CreateXmlDeclaration("1.0", "UTF-8", "")
        XMLDOC.AppendChild(newDec)

        ' main container
        Dim main As System.Xml.XmlElement = XMLDOC.CreateElement("XML_DIZ_INFO")
        XMLDOC.AppendChild(main)

        'Pad_version line
        Dim padversion As System.Xml.XmlElement = XMLDOC.CreateElement("MAIN_Pad_VERSION_INFO")
        main.AppendChild(padversion)

        ' AsPVersion line
        Dim pVersione As System.Xml.XmlElement = XMLDOC.CreateElement("MAIN_Pad_VERSION")
        padversion.AppendChild(pVersione)
        ' The version and editor texts are constants, written the same into every file.
        pVersione.InnerText = "3.1"

        ' Pad editor
        Dim pVersioneditor As System.Xml.XmlElement = XMLDOC.CreateElement("MAIN_Pad_EDITOR")
        pVersioneditor.InnerText = "Ixravo XML Pad File Creator" & " " & "Version 2.0" & " " & "http://www.ixravosoftware.example/xmlpadcreator.html"
        padversion.AppendChild(pVersioneditor)

        ' Pad Info
        Dim pVersinfo As System.Xml.XmlElement = XMLDOC.CreateElement("MAIN_Pad_INFO")
        pVersinfo.InnerText = "Program Information File, or Pad for short, is a data set that is used by shareware authors to disperse information."
        padversion.AppendChild(pVersinfo)

        ' add header for company info
        Dim company As System.Xml.XmlElement = XMLDOC.CreateElement("Company_Info")
        main.AppendChild(company)

        ' add company name
        Dim companyName As System.Xml.XmlElement = XMLDOC.CreateElement("Company_Name")
        company.AppendChild(companyName)
        ' InnerText stores the field as a text node, so characters such as & or < typed into the
        ' form are escaped when saved.
        companyName.InnerText = companee.Text.ToString

        ' add company address
        Dim addro As System.Xml.XmlElement = XMLDOC.CreateElement("Address_1")
        company.AppendChild(addro)
        addro.InnerText = addrone.Text.ToString

        Dim addr2 As System.Xml.XmlElement = XMLDOC.CreateElement("Address_2")
        company.AppendChild(addr2)
        addr2.InnerText = address2.Text.ToString

        ' add city town
        Dim citto As System.Xml.XmlElement = XMLDOC.CreateElement("City_Town")
        company.AppendChild(citto)
        citto.InnerText = citytown.Text.ToString

        ' add state province
        Dim stpro As System.Xml.XmlElement = XMLDOC.CreateElement("State_Province")
        company.AppendChild(stpro)
        stpro.InnerText = stateprovince.Text.ToString

        ' add zip/postal code
        Dim zipcodes As System.Xml.XmlElement = XMLDOC.CreateElement("Zip_Postal_Code")
        company.AppendChild(zipcodes)
        zipcodes.InnerText = zipcode.Text.ToString

        ' add Country
        Dim cntr As System.Xml.XmlElement = XMLDOC.CreateElement("Country")
        company.AppendChild(cntr)
        cntr.InnerText = country.Text.ToString

        ' add company Url
        Dim compuUrl As System.Xml.XmlElement = XMLDOC.CreateElement("Company_WebSite_URL")
        company.AppendChild(compuUrl)
        compuUrl.InnerText = compsite.Text.ToString

        'add contact info head
        Dim contactinfo As System.Xml.XmlElement = XMLDOC.CreateElement("Contact_Info")
        ' Contact_Info and Support_Info nest inside Company_Info, not directly under the root.
        company.AppendChild(contactinfo)

        ' add author first name
        Dim authorfirstn As System.Xml.XmlElement = XMLDOC.CreateElement("Author_First_Name")
        contactinfo.AppendChild(authorfirstn)
        authorfirstn.InnerText = authorfirst.Text.ToString

        ' add author last name
        Dim authorlasttn As System.Xml.XmlElement = XMLDOC.CreateElement("Author_Last_Name")
        contactinfo.AppendChild(authorlasttn)
        authorlasttn.InnerText = authorlast.Text.ToString

        ' add author email
        Dim authoremalf As System.Xml.XmlElement = XMLDOC.CreateElement("Author_Email")
        contactinfo.AppendChild(authoremalf)
        authoremalf.InnerText = authoremail.Text.ToString

        ' add Contact first name
        Dim contamefir As System.Xml.XmlElement = XMLDOC.CreateElement("Contact_First_Name")
        contactinfo.AppendChild(contamefir)
        contamefir.InnerText = contactfirst.Text.ToString

        ' add Contact last name
        Dim contamelas As System.Xml.XmlElement = XMLDOC.CreateElement("Contact_Last_Name")
        contactinfo.AppendChild(contamelas)
        contamelas.InnerText = contactlast.Text.ToString

        ' add Contact email
        Dim contamaile As System.Xml.XmlElement = XMLDOC.CreateElement("Contact_Email")
        contactinfo.AppendChild(contamaile)
        contamaile.InnerText = contactemale.Text.ToString

        ' add Support intro
        Dim supportinfo As System.Xml.XmlElement = XMLDOC.CreateElement("Support_Info")
        company.AppendChild(supportinfo)

        ' add Sales Email
        Dim salemale As System.Xml.XmlElement = XMLDOC.CreateElement("Sales_Email")
        supportinfo.AppendChild(salemale)
        salemale.InnerText = salesemail.Text.ToString

        ' add Support Email
        Dim saportemale As System.Xml.XmlElement = XMLDOC.CreateElement("Support_Email")
        supportinfo.AppendChild(saportemale)
        saportemale.InnerText = saportemail.Text.ToString

        ' add General Email
        Dim generamale As System.Xml.XmlElement = XMLDOC.CreateElement("General_Email")
        supportinfo.AppendChild(generamale)
        generamale.InnerText = generalemail.Text.ToString

        ' add Sales phone number
        Dim salesphnumbo As System.Xml.XmlElement = XMLDOC.CreateElement("Sales_Phone")
        supportinfo.AppendChild(salesphnumbo)
        salesphnumbo.InnerText = salesphone.Text.ToString

        ' add Support phone number
        Dim supphnumbo As System.Xml.XmlElement = XMLDOC.CreateElement("Support_Phone")
        supportinfo.AppendChild(supphnumbo)
        supphnumbo.InnerText = saportphone.Text.ToString

        ' add General phone number
        Dim genephnumbo As System.Xml.XmlElement = XMLDOC.CreateElement("General_Phone")
        supportinfo.AppendChild(genephnumbo)
        genephnumbo.InnerText = manephone.Text.ToString

        ' add Program intro
        Dim program As System.Xml.XmlElement = XMLDOC.CreateElement("Program_Info")
        main.AppendChild(program)

        ' add Program name
        Dim programnamo As System.Xml.XmlElement = XMLDOC.CreateElement("Program_Name")
        program.AppendChild(programnamo)
        programnamo.InnerText = programnam.Text.ToString

        ' add Program version
        Dim programvers As System.Xml.XmlElement = XMLDOC.CreateElement("Program_Version")
        program.AppendChild(programvers)
        programvers.InnerText = versionnumber.Text.ToString

        ' add Release Month/Day/Year
        Dim prolemont As String = DateTimePicker1.Value.Month.ToString
        Dim prodato As String = DateTimePicker1.Value.Day.ToString
        Dim stryear As String = DateTimePicker1.Value.Year.ToString
        Dim prolemounts As Integer = Len(prolemont)
        Dim lendato As Integer = Len(prodato)
        If prolemounts = 1 Then prolemont = "0" & prolemont
        If lendato = 1 Then prodato = "0" & prodato
        Dim prolemonth As System.Xml.XmlElement = XMLDOC.CreateElement("Program_Release_Month")
        program.AppendChild(prolemonth)
        prolemonth.InnerText = prolemont.ToString
        Dim prodays As System.Xml.XmlElement = XMLDOC.CreateElement("Program_Release_Day")
        program.AppendChild(prodays)
        prodays.InnerText = prodato.ToString
        Dim proyear As System.Xml.XmlElement = XMLDOC.CreateElement("Program_Release_Year")
        program.AppendChild(proyear)
        proyear.InnerText = stryear.ToString

        ' add Cost USD
        Dim costdolla As System.Xml.XmlElement = XMLDOC.CreateElement("Program_Cost_Dollars")
        program.AppendChild(costdolla)
        ' Both cost fields are written as typed; neither is checked for being a number.
        costdolla.InnerText = costus.Text.ToString

        ' add curency type
        Dim othercurr As System.Xml.XmlElement = XMLDOC.CreateElement("Program_Cost_Other_Code")
        program.AppendChild(othercurr)
        ' Keeps at most the first three characters, so a currency entry such as "EUR - Euro" gives
        ' "EUR". Shorter text is kept whole.
        othercurr.InnerText = Strings.Left(currencyother.Text.ToString, 3)
        ' add other cost
        Dim costoth As System.Xml.XmlElement = XMLDOC.CreateElement("Program_Cost_Other")
        program.AppendChild(costoth)
        costoth.InnerText = costother.Text.ToString

        ' add program type
        Dim typeo As System.Xml.XmlElement = XMLDOC.CreateElement("Program_Type")
        program.AppendChild(typeo)
        typeo.InnerText = ReleaseTypeBox.Text.ToString

        ' add release status
        Dim releasestatuso As System.Xml.XmlElement = XMLDOC.CreateElement("Program_Release_Status")
        program.AppendChild(releasestatuso)
        releasestatuso.InnerText = relstatComboBox.Text.ToString

        ' add install support
        Dim inst As System.Xml.XmlElement = XMLDOC.CreateElement("Program_Install_Support")
        program.AppendChild(inst)
        inst.InnerText = InstsupComboBox.Text.ToString

        ' add operating system
        Dim os As String = opersyschks.CheckedItems.ToString
        Dim OsOut As String
        For Each os In opersyschks.CheckedItems
            OsOut = os.ToString + "," + OsOut
        Next
        Dim lenofos As Integer = Len(OsOut)
        lenofos = lenofos - 1

        Dim osOUT1 As String = Strings.Left(OsOut, lenofos)
        Dim os1 As System.Xml.XmlElement = XMLDOC.CreateElement("Program_OS_Support")
        program.AppendChild(os1)
        os1.InnerText = osOUT1.ToString

        ' add language
        Dim lang As String
        ' The If holds for the first string item, so the loop leaves at index 0 and lang is the
        ' first checked language. With English and German checked, lang is "English", and only
        ' that one is written.
        For lang1 = 0 To languge.CheckedItems.Count
            If languge.CheckedItems(lang1) = languge.CheckedItems(lang1) Then
                lang = languge.CheckedItems(lang1).ToString
                Exit For
            End If
        Next
        Dim proglanguage As System.Xml.XmlElement = XMLDOC.CreateElement("Program_Language")
        program.AppendChild(proglanguage)
        proglanguage.InnerText = lang

        ' add recent changes
        Dim changeinfo As System.Xml.XmlElement = XMLDOC.CreateElement("Program_Change_Info")
        program.AppendChild(changeinfo)
        changeinfo.InnerText = recentchanges.Text

        ' add category
        Dim categoryclass As System.Xml.XmlElement = XMLDOC.CreateElement("Program_Category_Class")
        program.AppendChild(categoryclass)
        categoryclass.InnerText = Catclassbox.Text

        ' add system requirements
        Dim sysreqs As System.Xml.XmlElement = XMLDOC.CreateElement("Program_System_Requirements")
        program.AppendChild(sysreqs)
        sysreqs.InnerText = sysrequirements.Text

        ' add file info head
        Dim feile As System.Xml.XmlElement = XMLDOC.CreateElement("File_Info")
        program.AppendChild(feile)

        ' add filesize in bytes
        Dim bytesize As System.Xml.XmlElement = XMLDOC.CreateElement("File_Size_Bytes")
        feile.AppendChild(bytesize)
        bytesize.InnerText = strbytes.ToString

        ' add filesize in KB
        Dim kbsize As System.Xml.XmlElement = XMLDOC.CreateElement("File_Size_K")
        feile.AppendChild(kbsize)
        ' File_Size_K is the text as typed, not the converted number. For "12.5" this writes
        ' "12.5", while File_Size_Bytes holds 12288 from the rounded 12.
        kbsize.InnerText = sizeinKbsbox.Text.ToString

        ' add filesize in MB
        Dim mbsize As System.Xml.XmlElement = XMLDOC.CreateElement("File_Size_MB")
        feile.AppendChild(mbsize)
        mbsize.InnerText = strmb.ToString

        ' add expire intro
        Dim expire As System.Xml.XmlElement = XMLDOC.CreateElement("Expire_Info")
        ' Expire_Info and its three children are always written. With eleexpire "N" the children
        ' stay empty elements.
        program.AppendChild(expire)

        ' add Has expire true false
        Dim hasexpire As System.Xml.XmlElement = XMLDOC.CreateElement("Has_Expire_Info")
        expire.AppendChild(hasexpire)
        hasexpire.InnerText = eleexpire.ToString

        ' add expire count
        Dim expirecount As System.Xml.XmlElement = XMLDOC.CreateElement("Expire_Count")
        expire.AppendChild(expirecount)
        If eleexpire.ToString = "Y" Then expirecount.InnerText = expirecownt.Text.ToString

        ' add expire Based on
        Dim expiresbased As System.Xml.XmlElement = XMLDOC.CreateElement("Expire_Based_On")
        expire.AppendChild(expiresbased)
        If eleexpire.ToString = "Y" Then expiresbased.InnerText = expireswth.Text.ToString

        ' add expire other info
        Dim expiresother As System.Xml.XmlElement = XMLDOC.CreateElement("Expire_Other_Info")
        expire.AppendChild(expiresother)
        If eleexpire.ToString = "Y" Then expiresother.InnerText = otherexpire.Text.ToString

        ' add program description head
        Dim progdesc As System.Xml.XmlElement = XMLDOC.CreateElement("Program_Descriptions")
        ' Program_Descriptions is a root-level section following Program_Info, because of the
        ' order of the AppendChild calls.
        main.AppendChild(progdesc)

        ' add language iso code
        Dim language As System.Xml.XmlElement = XMLDOC.CreateElement(lang.ToString)
        progdesc.AppendChild(language)

        ' add keyword line
        Dim keywords As System.Xml.XmlElement = XMLDOC.CreateElement("Keywords")
        language.AppendChild(keywords)
        keywords.InnerText = keewords.Text.ToString

        ' add char desc 45
        Dim char45 As System.Xml.XmlElement = XMLDOC.CreateElement("Char_Desc_45")
        language.AppendChild(char45)
        char45.InnerText = fortyfivechar.Text.ToString

        ' add char Desc 80
        Dim char80 As System.Xml.XmlElement = XMLDOC.CreateElement("Char_Desc_80")
        language.AppendChild(char80)
        char80.InnerText = eightychar.Text.ToString

        ' add char Desc 250
        Dim char250 As System.Xml.XmlElement = XMLDOC.CreateElement("Char_Desc_250")
        language.AppendChild(char250)
        char250.InnerText = twofiftydesc.Text.ToString

        ' add char Desc 450
        Dim char450 As System.Xml.XmlElement = XMLDOC.CreateElement("Char_Desc_450")
        language.AppendChild(char450)
        char450.InnerText = fourfiftydesc.Text.ToString

        ' add char Desc 2000
        Dim char2000 As System.Xml.XmlElement = XMLDOC.CreateElement("Char_Desc_2000")
        language.AppendChild(char2000)
        char2000.InnerText = twothoudesc.Text.ToString

        ' add web info head
        Dim weber As System.Xml.XmlElement = XMLDOC.CreateElement("Web_Info")
        main.AppendChild(weber)

        ' add application Url intro
        Dim applicationIntro As System.Xml.XmlElement = XMLDOC.CreateElement("Application_URLs")
        weber.AppendChild(applicationIntro)

        ' add application info Url
        Dim appinfourl As System.Xml.XmlElement = XMLDOC.CreateElement("Application_Info_URL")
        applicationIntro.AppendChild(appinfourl)
        appinfourl.InnerText = appinfo.Text.ToString

        ' add application order Url
        Dim apporderulr As System.Xml.XmlElement = XMLDOC.CreateElement("Application_Order_URL")
        applicationIntro.AppendChild(apporderulr)
        apporderulr.InnerText = apporder.Text.ToString

        ' add application screenshot Url
        Dim appscreeenul As System.Xml.XmlElement = XMLDOC.CreateElement("Application_Screenshot_URL")
        applicationIntro.AppendChild(appscreeenul)
        appscreeenul.InnerText = screeenshot.Text.ToString

        ' add application icon Url
        Dim appelricons As System.Xml.XmlElement = XMLDOC.CreateElement("Application_Icon_URL")
        applicationIntro.AppendChild(appelricons)
        appelricons.InnerText = programicon.Text.ToString

        ' add application Pad Url
        Dim padxmlfile3 As System.Xml.XmlElement = XMLDOC.CreateElement("Application_XML_File_URL")
        applicationIntro.AppendChild(padxmlfile3)
        padxmlfile3.InnerText = padxmlfile.Text.ToString

        ' add download intro
        Dim downloader As System.Xml.XmlElement = XMLDOC.CreateElement("Download_URLs")
        weber.AppendChild(downloader)

        ' add Primary download url
        Dim primarydwonld As System.Xml.XmlElement = XMLDOC.CreateElement("Primary_Download_URL")
        downloader.AppendChild(primarydwonld)
        primarydwonld.InnerText = primarydown.Text.ToString

        ' add secondary download url
        Dim secondarydownlo As System.Xml.XmlElement = XMLDOC.CreateElement("Secondary_Download_URL")
        downloader.AppendChild(secondarydownlo)
        secondarydownlo.InnerText = secondarydown.Text.ToString

        ' add additional download url1
        Dim additionaldown As System.Xml.XmlElement = XMLDOC.CreateElement("Additional_Download_URL_1")
        downloader.AppendChild(additionaldown)
        additionaldown.InnerText = additionalone.Text.ToString

        ' add additional download url2
        Dim additionadown As System.Xml.XmlElement = XMLDOC.CreateElement("Additional_Download_URL_2")
        downloader.AppendChild(additionadown)
        additionadown.InnerText = additionaltwo.Text.ToString

        ' add permission intro
        Dim peremissions As System.Xml.XmlElement = XMLDOC.CreateElement("Permissions")
        main.AppendChild(peremissions)

        ' add distribution permission
        Dim distributionpermissions As System.Xml.XmlElement = XMLDOC.CreateElement("Distribution_Permissions")
        peremissions.AppendChild(distributionpermissions)
        distributionpermissions.InnerText = distperm.Text.ToString

        ' add end user Licentce agrrement
        Dim eula As System.Xml.XmlElement = XMLDOC.CreateElement("EULA")
        peremissions.AppendChild(eula)
        ' EULA text is taken as entered, line breaks included, and escaped like the other fields
        ' on save.
        eula.InnerText = eulaagree.Text


        ' add affiliates
        Dim affi As System.Xml.XmlElement = XMLDOC.CreateElement("Affiliates")
        main.AppendChild(affi)

        ' affiliate choise
        Dim affichoise As System.Xml.XmlElement = XMLDOC.CreateElement("Affiliates_FORM")
        affi.AppendChild(affichoise)
        ' Only Checked and Unchecked set a value. An indeterminate state leaves Affiliates_FORM
        ' empty.
        If afillitCheckBox.CheckState = CheckState.Checked Then
            affichoise.InnerText = "Y"
        End If
        If afillitCheckBox.CheckState = CheckState.Unchecked Then
            affichoise.InnerText = "N"
        End If

        ' Affiliate version
        Dim affiversion As System.Xml.XmlElement = XMLDOC.CreateElement("Affiliates_VERSION")
        affi.AppendChild(affiversion)
        affiversion.InnerText = "1.4"

        ' Affiliate Url
        Dim affiurl As System.Xml.XmlElement = XMLDOC.CreateElement("Affiliates_URL")
        affi.AppendChild(affiurl)
        affiurl.InnerText = "http://www.ixravosoftware.example"

        Dim affilorder As System.Xml.XmlElement
        affilorder = Nothing
        Dim affiliatename As String = AffilcomboBox.Text
        ' The four affiliate elements are named from the combo text, for example "Acme" gives
        ' Affiliates_Acme_Order_Page. They are created and appended whenever a name is chosen,
        ' even with afillitCheckBox unchecked, but they get text only when that box is checked and
        ' the matching field is not empty. When the name is "Affiliate" the element stays Nothing,
        ' and every line touching it is skipped because its whole condition is false.
        If affiliatename <> "Affiliate" Then affilorder = XMLDOC.CreateElement("Affiliates_" & affiliatename & "_Order_Page")
        If affiliatename <> "Affiliate" Then affi.AppendChild(affilorder)
        If affiliatename <> "Affiliate" And afillitCheckBox.CheckState = CheckState.Checked And afillorderBox.Text <> "" Then affilorder.InnerText = afillorderBox.Text

        Dim affilvendorid As System.Xml.XmlElement
        affilvendorid = Nothing
        If affiliatename <> "Affiliate" Then affilvendorid = XMLDOC.CreateElement("Affiliates_" & affiliatename & "_Vendor_ID")
        If affiliatename <> "Affiliate" Then affi.AppendChild(affilvendorid)
        If affiliatename <> "Affiliate" And afillitCheckBox.CheckState = CheckState.Checked And vendorIDbox.Text <> "" Then affilvendorid.InnerText = vendorIDbox.Text

        Dim affilproid As System.Xml.XmlElement
        affilproid = Nothing
        If affiliatename <> "Affiliate" Then affilproid = XMLDOC.CreateElement("Affiliates_" & affiliatename & "_Product_ID")
        If affiliatename <> "Affiliate" Then affi.AppendChild(affilproid)
        If affiliatename <> "Affiliate" And afillitCheckBox.CheckState = CheckState.Checked And prodIDbox.Text <> "" Then affilproid.InnerText = prodIDbox.Text

        Dim affilcom As System.Xml.XmlElement
        affilcom = Nothing
        If affiliatename <> "Affiliate" Then affilcom = XMLDOC.CreateElement("Affiliates_" & affiliatename & "_Maximum_Commission_Rate")
        If affiliatename <> "Affiliate" Then affi.AppendChild(affilcom)
        If affiliatename <> "Affiliate" And afillitCheckBox.CheckState = CheckState.Checked And comisnRateBox.Text <> "" Then affilcom.InnerText = comisnRateBox.Text

        ' add Pad Intro
        Dim aspinf As System.Xml.XmlElement = XMLDOC.CreateElement("Pad")
        main.AppendChild(aspinf)

        ' The membership answer is read once and compared exactly with "Yes" below.
        Dim aspstrip As String = aspmemberComboBox.Text.ToString
        'Asp membership choise
        Dim aspmemchoise As System.Xml.XmlElement = XMLDOC.CreateElement("Pad_FORM")
        aspinf.AppendChild(aspmemchoise)
        ' As with affiliates, an indeterminate checkbox leaves Pad_FORM empty.
        If aspmemberCheckBox.CheckState = CheckState.Checked Then
            aspmemchoise.InnerText = "Y"
        End If
        If aspmemberCheckBox.CheckState = CheckState.Unchecked Then
            aspmemchoise.InnerText = "N"
        End If

        ' are you a member
        Dim aspismember As System.Xml.XmlElement = XMLDOC.CreateElement("Pad_Group_Member")
        aspinf.AppendChild(aspismember)
        ' With the box checked, exactly "Yes" gives "Y" and any other text, "No" included, gives
        ' "N". With it unchecked, Pad_Group_Member is written empty.
        If aspstrip = "Yes" And aspmemberCheckBox.CheckState = CheckState.Checked Then aspismember.InnerText = "Y"
        If aspstrip <> "Yes" And aspmemberCheckBox.CheckState = CheckState.Checked Then aspismember.InnerText = "N"

        ' Asp member number
        Dim aspnumb As System.Xml.XmlElement = XMLDOC.CreateElement("Pad_Group_Member_Number")
        aspinf.AppendChild(aspnumb)
        ' The member number is written only when the box is checked and the number field has text.
        If aspnum.Text <> "" And aspmemberCheckBox.CheckState = CheckState.Checked Then aspnumb.InnerText = aspnum.Text.ToString

        ' get XMl file from xmlstring
        Dim padxml As String = StrReverse(padxmlfile.Text)

        ' The file name is the text after the last "/", or the whole text when it has none.
        Dim locatexml As Integer = InStr(padxml & "/", "/") - 1
        ' For "files/pad/app.xml" the reversed text is "lmx.ppa/dap/selif", the first "/" is at
        ' position 8, locatexml is 7, and Right gives "app.xml" as the suggested file name.
        FilesaveDialog.FileName = Strings.Right(padxmlfile.Text.ToString, locatexml)


        ' export file to disk
        FilesaveDialog.RestoreDirectory = True
        ' The dialog starts in the folder from lstfoldrTextBox only when that box has text.
        ' Otherwise the dialog picks its own start folder.
        If lstfoldrTextBox.Text <> "" Then FilesaveDialog.InitialDirectory = lstfoldrTextBox.Text.ToString
        If FilesaveDialog.ShowDialog() = Windows.Forms.DialogResult.OK Then
            ' The chosen path is shown in thexmlbox before the file is written.
            thexmlbox.Text = FilesaveDialog.FileName
            FilesaveDialog.Dispose()
            ' Blocks the form's thread for one second before the write, so the window does not
            ' respond during that time.
            Threading.Thread.Sleep(1000)
            ' Save writes UTF-8 as the declaration names and replaces any file already at that
            ' path. An error such as a denied write is not caught here and leaves the handler.
            XMLDOC.Save(FilesaveDialog.FileName.ToString)
        End If
        XMLDOC = Nothing

    End Sub


End Class
