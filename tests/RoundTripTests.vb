''' <summary>
''' Saves a filled window to a file and opens that file in a fresh window, then checks that the
''' values come back, so the writer and the reader of the pad file are tested together. The first
''' test does this once for each install-support choice. It compares every box in SavedBoxes by
''' text, plus the combo boxes, check boxes, date and checked-list items that Fill sets. For Fill's
''' 1500 KB it expects 1536000 bytes and 1.46 MB. The second test saves one file, then writes a copy
''' for each affiliate in the combo box with that affiliate's name and vendor text swapped in. It
''' opens each copy in the same window and expects the affiliate and its four boxes back.
''' </summary>
Public Class RoundTripTests
    Inherits ProgramTest

    <Fact>
    Public Sub SaveThenOpenGivesBackEveryFieldForEachInstallSupportItem()
        For Each support As String In {"Install Only", "Install and Uninstall", "Uninstall Only", "No support"}
            Dim saved = Start()
            Fill(saved)
            saved.InstsupComboBox.SelectedItem = support
            Dim path = IO.Path.Combine(Folder, support & ".xml")
            Save(saved, path)
            Dim opened = Start()
            Open(opened, path)

            For Each name In SavedBoxes
                Assert.Equal(saved.Controls.Find(name, True)(0).Text, opened.Controls.Find(name, True)(0).Text)
            Next
            Assert.Equal(support, opened.InstsupComboBox.Text)
            Assert.Equal("Kagi", opened.AffilcomboBox.Text)
            Assert.True(opened.afillitCheckBox.Checked)
            Assert.Equal(saved.DateTimePicker1.Value.Date, opened.DateTimePicker1.Value.Date)
            Assert.Equal("Freeware", opened.ReleaseTypeBox.Text)
            Assert.Equal("Beta", opened.relstatComboBox.Text)
            Assert.Equal(saved.Catclassbox.Text, opened.Catclassbox.Text)
            Assert.True(opened.yup.Checked)
            Assert.Equal({"Linux", "Linux Gnome", "Win7 x64", "WinXP"}, opened.opersyschks.CheckedItems.Cast(Of String)().OrderBy(Function(os) os))
            Assert.Equal({"Malagasy"}, opened.languge.CheckedItems.Cast(Of String)())
            Assert.Equal("1536000", opened.bytesBox.Text)
            Assert.Equal("1.46", opened.mbsbox.Text)
            saved.Dispose()
            opened.Dispose()
        Next
    End Sub

    <Fact>
    Public Sub EachAffiliateOpensAsItself()
        Dim saved = Start()
        Fill(saved)
        Dim kagi = IO.Path.Combine(Folder, "Kagi.xml")
        Save(saved, kagi)
        Dim window = Start()
        For Each affiliate As String In window.AffilcomboBox.Items
            Dim path = IO.Path.Combine(Folder, affiliate & ".xml")
            IO.File.WriteAllText(path, IO.File.ReadAllText(kagi).Replace("Kagi", affiliate).Replace("vendorIDbox 7", affiliate & " vendor"))
            Open(window, path)

            Assert.Equal(affiliate, window.AffilcomboBox.Text)
            Assert.Equal(affiliate & " vendor", window.vendorIDbox.Text)
            Assert.Equal("afillorderBox 7", window.afillorderBox.Text)
            Assert.Equal("prodIDbox 7", window.prodIDbox.Text)
            Assert.Equal("comisnRateBox 7", window.comisnRateBox.Text)
        Next
    End Sub
End Class
