Imports System.Xml

Public Class SaveTests
    Inherits ProgramTest

    <Fact>
    Public Sub UnpaidSaveIsRefused()
        Dim window = Start()
        Fill(window)
        ' Clearing paidBox alone makes Save refuse with a single message, even though every other
        ' field is filled.
        window.paidBox.Checked = False

        Assert.Equal({"You must register first to save file!"}, Save(window, IO.Path.Combine(Folder, "x.xml")))
    End Sub

    <Fact>
    Public Sub TheFirstFailingCheckIsShownAndNothingIsWritten()
        Dim path = IO.Path.Combine(Folder, "x.xml")
        Dim window = Start()
        Fill(window)
        ' Two fields are broken here, yet only the category message shows. The checks run in a
        ' fixed order and stop at the first failure, and each later step shows the next message
        ' once the earlier field is put right.
        window.Catclassbox.Text = "Category Select"
        window.fortyfivechar.Text = ""
        Assert.Equal({"No Category selected under Program Data"}, Save(window, path))
        window.Catclassbox.SelectedIndex = 0
        Assert.Equal({"No 45 charachter description entered under 45-2000 Charachter tab"}, Save(window, path))
        ' The combo box's own placeholder text counts as no affiliate chosen.
        window.AffilcomboBox.Text = "Affiliate"
        Assert.Equal({"No affiliate selected."}, Save(window, path))
        window.AffilcomboBox.Text = "Kagi"
        window.fortyfivechar.Text = "fortyfivechar 7"
        ' A size with a trailing letter fails the kilobyte check.
        window.sizeinKbsbox.Text = "1500 K"
        Assert.Equal({"No size entered in Kilobytes under the Program Data tab."}, Save(window, path))
        ' None of the four refused saves wrote the chosen path.
        Assert.False(IO.File.Exists(path))
    End Sub

    <Fact>
    Public Sub SaveWritesThePadFileWhereTheDialogSays()
        ' A German culture, whose decimal separator is a comma, checks that the MB figure is still
        ' written as 1.46.
        Threading.Thread.CurrentThread.CurrentCulture = New Globalization.CultureInfo("de-DE")
        Dim path = IO.Path.Combine(Folder, "chosen.xml")
        Dim window = Start()
        Fill(window)
        Dim said = Save(window, path)

        Assert.Single(said)
        ' The save dialog offers the last part of padxmlfile's URL, tool.xml, whatever path is
        ' then chosen.
        Assert.EndsWith(": tool.xml", said(0))
        ' thexmlbox holds the path that was actually chosen, not the offered name.
        Assert.Equal(path, window.thexmlbox.Text)
        Dim pad As New XmlDocument
        pad.Load(path)
        ' 1500 KB times 1024 gives 1536000 bytes. Dividing by 1048576 gives about 1.4648, which is
        ' written to two places as 1.46.
        Assert.Equal("1536000", pad.SelectSingleNode("//File_Size_Bytes").InnerText)
        Assert.Equal("1.46", pad.SelectSingleNode("//File_Size_MB").InnerText)
        ' The operating systems are joined by commas without spaces, with Linux Gnome ahead of
        ' Linux, which is not the order Fill checked them in.
        Assert.Equal("WinXP,Win7 x64,Linux Gnome,Linux", pad.SelectSingleNode("//Program_OS_Support").InnerText)
        Assert.Equal("Games & Entertainment::Puzzle & Word Games", pad.SelectSingleNode("//Program_Category_Class").InnerText)
        ' The 45-character description is nested under the element of the checked language.
        Assert.Equal("fortyfivechar 7", pad.SelectSingleNode("/XML_DIZ_INFO/Program_Descriptions/Malagasy/Char_Desc_45").InnerText)
        Assert.Equal("Y", pad.SelectSingleNode("//Affiliates_FORM").InnerText)
        Assert.Equal("afillorderBox 7", pad.SelectSingleNode("//Affiliates_Kagi_Order_Page").InnerText)
        Assert.Equal("vendorIDbox 7", pad.SelectSingleNode("//Affiliates_Kagi_Vendor_ID").InnerText)
        Assert.Equal("prodIDbox 7", pad.SelectSingleNode("//Affiliates_Kagi_Product_ID").InnerText)
        Assert.Equal("comisnRateBox 7", pad.SelectSingleNode("//Affiliates_Kagi_Maximum_Commission_Rate").InnerText)

        ' A bare file name in padxmlfile still gives tool.xml as the offered name.
        window.padxmlfile.Text = "tool.xml"
        window.Catclassbox.Text = "Tools"
        ' 3072000 KB times 1024 is 3145728000, which is beyond Int32's range of 2147483647, so the
        ' test shows the byte count is not limited to Int32. Divided by 1048576 it is exactly 3000
        ' MB, written with no decimals.
        window.sizeinKbsbox.Text = "3072000"
        Dim second = IO.Path.Combine(Folder, "second.xml")
        Assert.EndsWith(": tool.xml", Save(window, second).Single())
        pad.Load(second)
        Assert.Equal("3145728000", pad.SelectSingleNode("//File_Size_Bytes").InnerText)
        Assert.Equal("3000", pad.SelectSingleNode("//File_Size_MB").InnerText)
        Assert.Equal("Tools", pad.SelectSingleNode("//Program_Category_Class").InnerText)
    End Sub

    <Fact>
    Public Sub SaveOverTheFileJustOpenedReplacesIt()
        Dim path = DataFile("sample.xml")
        Dim window = Start()
        Open(window, path)
        window.paidBox.Checked = True
        window.programnam.Text = "Renamed Tool"
        ' The "OK" reply answers the overwrite question that follows choosing a path that already
        ' exists.
        Assert.Equal("Save PAD File: sample.xml", Save(window, path, "OK")(0))

        Dim pad As New XmlDocument
        pad.Load(path)
        Assert.Equal("Renamed Tool", pad.SelectSingleNode("//Program_Name").InnerText)
    End Sub
End Class
