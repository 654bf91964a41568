''' <summary>
''' Each test opens the main form with Start() and drives its controls directly, checking enabled
''' states, checked items, opened forms and the texts collected in answers.Said, which is read
''' inside a Using block so the recorded messages cover only the actions within it.
''' </summary>
Public Class ControlsTests
    Inherits ProgramTest

    <Fact>
    Public Sub TheAffiliateBoxEnablesAndDisablesItsFields()
        Dim window = Start()
        Dim fields As Control() = {window.AffilcomboBox, window.vendorIDbox, window.prodIDbox, window.afillorderBox, window.comisnRateBox}
        ' Setting Checked raises CheckedChanged, so afillitCheckBox_CheckedChanged switches all
        ' five fields together in both directions.
        Assert.All(fields, Sub(field) Assert.False(field.Enabled))
        window.afillitCheckBox.Checked = True
        Assert.All(fields, Sub(field) Assert.True(field.Enabled))
        window.afillitCheckBox.Checked = False
        Assert.All(fields, Sub(field) Assert.False(field.Enabled))
    End Sub

    <Fact>
    Public Sub ASecondLanguageUnchecksThemAll()
        Dim window = Start()
        window.languge.SetItemChecked(3, True)
        window.languge.SelectedIndex = 3
        ' Two items are checked before index 30 is selected, so that selection is expected to give
        ' exactly one warning and leave nothing checked.
        window.languge.SetItemChecked(30, True)
        Using answers As New Answers
            window.languge.SelectedIndex = 30
            Assert.Single(answers.Said)
            Assert.StartsWith("2 languages selected!", answers.Said(0))
        End Using
        Assert.Empty(window.languge.CheckedItems)
    End Sub

    <Fact>
    Public Sub AboutShowsTheAssemblysOwnAttributes()
        Start().AboutToolStripMenuItem1.PerformClick()
        ' Single fails when no About box, or more than one, is open.
        Dim about = Application.OpenForms.OfType(Of AboutBox1)().Single()

        Assert.Equal("About Ixravo XML Pad File Creator", about.Text)
        Assert.Equal("Ixravo XML Pad File Creator", about.LabelProductName.Text)
        Assert.Equal("Version 2.0.0.0", about.LabelVersion.Text)
        Assert.Equal("Copyright © Ixravo Software", about.LabelCopyright.Text)
        Assert.Equal("Ixravo Software", about.LabelCompanyName.Text)
        Assert.Equal("Creates and edits PAD 3.1 program description files.", about.TextBoxDescription.Text)
    End Sub

    <Fact>
    Public Sub BuyOnlineNowWithoutInternetExplorerShowsTheAddress()
        Dim window = Start()
        Using answers As New Answers
            window.BuyOnlineNowToolStripMenuItem.PerformClick()
            Assert.StartsWith("Internet Explore not found. Please visit us at ", answers.Said.Single())
        End Using
    End Sub

    <Fact>
    Public Sub NoToExitLeavesTheWindowOpen()
        Dim window = Start()
        ' The exit question is answered "No", so it should be the only message and the window
        ' stays visible.
        Using answers As New Answers("No")
            window.ExitToolStripMenuItem.PerformClick()
            Assert.Equal({"Are you sure you want to exit?"}, answers.Said)
        End Using
        Assert.True(window.Visible)
    End Sub
End Class
