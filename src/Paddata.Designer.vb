<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Paddata
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Paddata))
        Me.FilesaveDialog = New System.Windows.Forms.SaveFileDialog
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip
        Me.StartToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.FilopenMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.SaveFileToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.RecentMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.Xmlfile1ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.Xmlfile2ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.Xmlfile3ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.Xmlfile4ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ClearListToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ExitToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.AboutToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.AboutToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.BuyNowToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.BuyOnlineNowToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.UnlockToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.TabPage9 = New System.Windows.Forms.TabPage
        Me.RichTextBox1 = New System.Windows.Forms.RichTextBox
        Me.TabPage7 = New System.Windows.Forms.TabPage
        Me.aspmemberCheckBox = New System.Windows.Forms.CheckBox
        Me.aspmemberComboBox = New System.Windows.Forms.ComboBox
        Me.Label95 = New System.Windows.Forms.Label
        Me.Label93 = New System.Windows.Forms.Label
        Me.aspnum = New System.Windows.Forms.TextBox
        Me.Label91 = New System.Windows.Forms.Label
        Me.TabPage5 = New System.Windows.Forms.TabPage
        Me.eulaagree = New System.Windows.Forms.TextBox
        Me.Label64 = New System.Windows.Forms.Label
        Me.TabPage8 = New System.Windows.Forms.TabPage
        Me.distperm = New System.Windows.Forms.TextBox
        Me.Label49 = New System.Windows.Forms.Label
        Me.TabPage6 = New System.Windows.Forms.TabPage
        Me.theaffbox = New System.Windows.Forms.TextBox
        Me.afillorderBox = New System.Windows.Forms.TextBox
        Me.vendorIDbox = New System.Windows.Forms.TextBox
        Me.prodIDbox = New System.Windows.Forms.TextBox
        Me.comisnRateBox = New System.Windows.Forms.TextBox
        Me.Label47 = New System.Windows.Forms.Label
        Me.afillitCheckBox = New System.Windows.Forms.CheckBox
        Me.Label48 = New System.Windows.Forms.Label
        Me.AffilcomboBox = New System.Windows.Forms.ComboBox
        Me.Label75 = New System.Windows.Forms.Label
        Me.Label73 = New System.Windows.Forms.Label
        Me.Label71 = New System.Windows.Forms.Label
        Me.TabPage1 = New System.Windows.Forms.TabPage
        Me.Label1 = New System.Windows.Forms.Label
        Me.compsite = New System.Windows.Forms.TextBox
        Me.contactemale = New System.Windows.Forms.TextBox
        Me.contactlast = New System.Windows.Forms.TextBox
        Me.contactfirst = New System.Windows.Forms.TextBox
        Me.authoremail = New System.Windows.Forms.TextBox
        Me.authorlast = New System.Windows.Forms.TextBox
        Me.faxfone = New System.Windows.Forms.TextBox
        Me.salesphone = New System.Windows.Forms.TextBox
        Me.saportphone = New System.Windows.Forms.TextBox
        Me.manephone = New System.Windows.Forms.TextBox
        Me.zipcode = New System.Windows.Forms.TextBox
        Me.stateprovince = New System.Windows.Forms.TextBox
        Me.salesemail = New System.Windows.Forms.TextBox
        Me.saportemail = New System.Windows.Forms.TextBox
        Me.generalemail = New System.Windows.Forms.TextBox
        Me.country = New System.Windows.Forms.TextBox
        Me.authorfirst = New System.Windows.Forms.TextBox
        Me.citytown = New System.Windows.Forms.TextBox
        Me.address2 = New System.Windows.Forms.TextBox
        Me.addrone = New System.Windows.Forms.TextBox
        Me.companee = New System.Windows.Forms.TextBox
        Me.Label46 = New System.Windows.Forms.Label
        Me.Label15 = New System.Windows.Forms.Label
        Me.Label14 = New System.Windows.Forms.Label
        Me.Label13 = New System.Windows.Forms.Label
        Me.Label12 = New System.Windows.Forms.Label
        Me.Label11 = New System.Windows.Forms.Label
        Me.Label10 = New System.Windows.Forms.Label
        Me.Label9 = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Gen = New System.Windows.Forms.Label
        Me.Support = New System.Windows.Forms.Label
        Me.nation = New System.Windows.Forms.Label
        Me.labzip = New System.Windows.Forms.Label
        Me.Label100 = New System.Windows.Forms.Label
        Me.ctytown = New System.Windows.Forms.Label
        Me.adr2 = New System.Windows.Forms.Label
        Me.addrs = New System.Windows.Forms.Label
        Me.Label43 = New System.Windows.Forms.Label
        Me.TabPage4 = New System.Windows.Forms.TabPage
        Me.Label63 = New System.Windows.Forms.Label
        Me.Label62 = New System.Windows.Forms.Label
        Me.Label61 = New System.Windows.Forms.Label
        Me.Label60 = New System.Windows.Forms.Label
        Me.additionaltwo = New System.Windows.Forms.TextBox
        Me.additionalone = New System.Windows.Forms.TextBox
        Me.secondarydown = New System.Windows.Forms.TextBox
        Me.primarydown = New System.Windows.Forms.TextBox
        Me.padxmlfile = New System.Windows.Forms.TextBox
        Me.programicon = New System.Windows.Forms.TextBox
        Me.screeenshot = New System.Windows.Forms.TextBox
        Me.apporder = New System.Windows.Forms.TextBox
        Me.appinfo = New System.Windows.Forms.TextBox
        Me.Label59 = New System.Windows.Forms.Label
        Me.Label58 = New System.Windows.Forms.Label
        Me.Label57 = New System.Windows.Forms.Label
        Me.Label56 = New System.Windows.Forms.Label
        Me.Label52 = New System.Windows.Forms.Label
        Me.TabPage3 = New System.Windows.Forms.TabPage
        Me.twothoudesc = New System.Windows.Forms.TextBox
        Me.fourfiftydesc = New System.Windows.Forms.TextBox
        Me.twofiftydesc = New System.Windows.Forms.TextBox
        Me.eightychar = New System.Windows.Forms.TextBox
        Me.fortyfivechar = New System.Windows.Forms.TextBox
        Me.keewords = New System.Windows.Forms.TextBox
        Me.Labellanguage = New System.Windows.Forms.Label
        Me.Label55 = New System.Windows.Forms.Label
        Me.Label54 = New System.Windows.Forms.Label
        Me.Label53 = New System.Windows.Forms.Label
        Me.ei = New System.Windows.Forms.Label
        Me.Label51 = New System.Windows.Forms.Label
        Me.Label50 = New System.Windows.Forms.Label
        Me.TabPage2 = New System.Windows.Forms.TabPage
        Me.thelastfile = New System.Windows.Forms.TextBox
        Me.localregval = New System.Windows.Forms.TextBox
        Me.txtTime = New System.Windows.Forms.TextBox
        Me.curlanguagbox = New System.Windows.Forms.TextBox
        Me.bytesBox = New System.Windows.Forms.TextBox
        Me.mbsbox = New System.Windows.Forms.TextBox
        Me.currntoprsystms = New System.Windows.Forms.TextBox
        Me.countrycodeBox = New System.Windows.Forms.TextBox
        Me.padtitle = New System.Windows.Forms.TextBox
        Me.TextBox1 = New System.Windows.Forms.TextBox
        Me.otherexpire = New System.Windows.Forms.TextBox
        Me.recentchanges = New System.Windows.Forms.TextBox
        Me.expiryyear = New System.Windows.Forms.TextBox
        Me.expiryday = New System.Windows.Forms.TextBox
        Me.expirymonth = New System.Windows.Forms.TextBox
        Me.releaseyear = New System.Windows.Forms.TextBox
        Me.releaseday = New System.Windows.Forms.TextBox
        Me.releasemonth = New System.Windows.Forms.TextBox
        Me.expireswth = New System.Windows.Forms.TextBox
        Me.expirecownt = New System.Windows.Forms.TextBox
        Me.sysrequirements = New System.Windows.Forms.TextBox
        Me.sizeinKbsbox = New System.Windows.Forms.TextBox
        Me.costother = New System.Windows.Forms.TextBox
        Me.costus = New System.Windows.Forms.TextBox
        Me.versionnumber = New System.Windows.Forms.TextBox
        Me.programnam = New System.Windows.Forms.TextBox
        Me.Catclassbox = New System.Windows.Forms.ComboBox
        Me.Label70 = New System.Windows.Forms.Label
        Me.Label69 = New System.Windows.Forms.Label
        Me.Label67 = New System.Windows.Forms.Label
        Me.Label65 = New System.Windows.Forms.Label
        Me.ComboBox1 = New System.Windows.Forms.ComboBox
        Me.Button1 = New System.Windows.Forms.Button
        Me.languge = New System.Windows.Forms.CheckedListBox
        Me.opersyschks = New System.Windows.Forms.CheckedListBox
        Me.currencyother = New System.Windows.Forms.ComboBox
        Me.InstsupComboBox = New System.Windows.Forms.ComboBox
        Me.relstatComboBox = New System.Windows.Forms.ComboBox
        Me.ReleaseTypeBox = New System.Windows.Forms.ComboBox
        Me.DateTimePicker1 = New System.Windows.Forms.DateTimePicker
        Me.Label66 = New System.Windows.Forms.Label
        Me.Label45 = New System.Windows.Forms.Label
        Me.Label44 = New System.Windows.Forms.Label
        Me.nope = New System.Windows.Forms.RadioButton
        Me.yup = New System.Windows.Forms.RadioButton
        Me.Label42 = New System.Windows.Forms.Label
        Me.Label41 = New System.Windows.Forms.Label
        Me.Label40 = New System.Windows.Forms.Label
        Me.Label39 = New System.Windows.Forms.Label
        Me.Label38 = New System.Windows.Forms.Label
        Me.Label26 = New System.Windows.Forms.Label
        Me.Label25 = New System.Windows.Forms.Label
        Me.Label24 = New System.Windows.Forms.Label
        Me.Label23 = New System.Windows.Forms.Label
        Me.Label22 = New System.Windows.Forms.Label
        Me.Label21 = New System.Windows.Forms.Label
        Me.Label20 = New System.Windows.Forms.Label
        Me.Label19 = New System.Windows.Forms.Label
        Me.Label18 = New System.Windows.Forms.Label
        Me.Label17 = New System.Windows.Forms.Label
        Me.Label16 = New System.Windows.Forms.Label
        Me.paidBox = New System.Windows.Forms.CheckBox
        Me.TabControl1 = New System.Windows.Forms.TabControl
        Me.datusedTextBox = New System.Windows.Forms.TextBox
        Me.dattdyTextBox = New System.Windows.Forms.TextBox
        Me.haltCheckBox = New System.Windows.Forms.CheckBox
        Me.thexmlbox = New System.Windows.Forms.TextBox
        Me.lstfoldrTextBox = New System.Windows.Forms.TextBox
        Me.MenuStrip1.SuspendLayout()
        Me.TabPage9.SuspendLayout()
        Me.TabPage7.SuspendLayout()
        Me.TabPage5.SuspendLayout()
        Me.TabPage8.SuspendLayout()
        Me.TabPage6.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.TabPage4.SuspendLayout()
        Me.TabPage3.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        Me.TabControl1.SuspendLayout()
        Me.SuspendLayout()
        '
        'FilesaveDialog
        '
        Me.FilesaveDialog.DefaultExt = "xml"
        Me.FilesaveDialog.DereferenceLinks = False
        Me.FilesaveDialog.Filter = "XML Pad File|*.xml"
        Me.FilesaveDialog.RestoreDirectory = True
        Me.FilesaveDialog.Title = "Save PAD File"
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.StartToolStripMenuItem, Me.AboutToolStripMenuItem, Me.BuyNowToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(1115, 24)
        Me.MenuStrip1.TabIndex = 80
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'StartToolStripMenuItem
        '
        Me.StartToolStripMenuItem.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.StartToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.FilopenMenuItem1, Me.SaveFileToolStripMenuItem, Me.RecentMenuItem1, Me.ExitToolStripMenuItem})
        Me.StartToolStripMenuItem.Name = "StartToolStripMenuItem"
        Me.StartToolStripMenuItem.Size = New System.Drawing.Size(43, 20)
        Me.StartToolStripMenuItem.Text = "Start"
        '
        'FilopenMenuItem1
        '
        Me.FilopenMenuItem1.Name = "FilopenMenuItem1"
        Me.FilopenMenuItem1.Size = New System.Drawing.Size(152, 22)
        Me.FilopenMenuItem1.Text = "Open File"
        '
        'SaveFileToolStripMenuItem
        '
        Me.SaveFileToolStripMenuItem.Name = "SaveFileToolStripMenuItem"
        Me.SaveFileToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.SaveFileToolStripMenuItem.Text = "Save File"
        '
        'RecentMenuItem1
        '
        Me.RecentMenuItem1.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Xmlfile1ToolStripMenuItem, Me.Xmlfile2ToolStripMenuItem, Me.Xmlfile3ToolStripMenuItem, Me.Xmlfile4ToolStripMenuItem, Me.ClearListToolStripMenuItem})
        Me.RecentMenuItem1.Name = "RecentMenuItem1"
        Me.RecentMenuItem1.Size = New System.Drawing.Size(152, 22)
        Me.RecentMenuItem1.Text = "Recent"
        '
        'Xmlfile1ToolStripMenuItem
        '
        Me.Xmlfile1ToolStripMenuItem.Enabled = False
        Me.Xmlfile1ToolStripMenuItem.Name = "Xmlfile1ToolStripMenuItem"
        Me.Xmlfile1ToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.Xmlfile1ToolStripMenuItem.Text = "xmlfile1"
        Me.Xmlfile1ToolStripMenuItem.Visible = False
        '
        'Xmlfile2ToolStripMenuItem
        '
        Me.Xmlfile2ToolStripMenuItem.Enabled = False
        Me.Xmlfile2ToolStripMenuItem.Name = "Xmlfile2ToolStripMenuItem"
        Me.Xmlfile2ToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.Xmlfile2ToolStripMenuItem.Text = "xmlfile2"
        Me.Xmlfile2ToolStripMenuItem.Visible = False
        '
        'Xmlfile3ToolStripMenuItem
        '
        Me.Xmlfile3ToolStripMenuItem.Enabled = False
        Me.Xmlfile3ToolStripMenuItem.Name = "Xmlfile3ToolStripMenuItem"
        Me.Xmlfile3ToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.Xmlfile3ToolStripMenuItem.Text = "xmlfile3"
        Me.Xmlfile3ToolStripMenuItem.Visible = False
        '
        'Xmlfile4ToolStripMenuItem
        '
        Me.Xmlfile4ToolStripMenuItem.Enabled = False
        Me.Xmlfile4ToolStripMenuItem.Name = "Xmlfile4ToolStripMenuItem"
        Me.Xmlfile4ToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.Xmlfile4ToolStripMenuItem.Text = "xmlfile4"
        Me.Xmlfile4ToolStripMenuItem.Visible = False
        '
        'ClearListToolStripMenuItem
        '
        Me.ClearListToolStripMenuItem.Name = "ClearListToolStripMenuItem"
        Me.ClearListToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.ClearListToolStripMenuItem.Text = "Clear List"
        Me.ClearListToolStripMenuItem.Visible = False
        '
        'ExitToolStripMenuItem
        '
        Me.ExitToolStripMenuItem.Name = "ExitToolStripMenuItem"
        Me.ExitToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.ExitToolStripMenuItem.Text = "Exit"
        '
        'AboutToolStripMenuItem
        '
        Me.AboutToolStripMenuItem.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.AboutToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.AboutToolStripMenuItem1})
        Me.AboutToolStripMenuItem.Name = "AboutToolStripMenuItem"
        Me.AboutToolStripMenuItem.Size = New System.Drawing.Size(52, 20)
        Me.AboutToolStripMenuItem.Text = "About"
        '
        'AboutToolStripMenuItem1
        '
        Me.AboutToolStripMenuItem1.Name = "AboutToolStripMenuItem1"
        Me.AboutToolStripMenuItem1.Size = New System.Drawing.Size(110, 22)
        Me.AboutToolStripMenuItem1.Text = "About "
        '
        'BuyNowToolStripMenuItem
        '
        Me.BuyNowToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BuyOnlineNowToolStripMenuItem, Me.UnlockToolStripMenuItem})
        Me.BuyNowToolStripMenuItem.Name = "BuyNowToolStripMenuItem"
        Me.BuyNowToolStripMenuItem.Size = New System.Drawing.Size(67, 20)
        Me.BuyNowToolStripMenuItem.Text = "Buy Now"
        '
        'BuyOnlineNowToolStripMenuItem
        '
        Me.BuyOnlineNowToolStripMenuItem.Name = "BuyOnlineNowToolStripMenuItem"
        Me.BuyOnlineNowToolStripMenuItem.Size = New System.Drawing.Size(160, 22)
        Me.BuyOnlineNowToolStripMenuItem.Text = "Buy Online Now"
        '
        'UnlockToolStripMenuItem
        '
        Me.UnlockToolStripMenuItem.Name = "UnlockToolStripMenuItem"
        Me.UnlockToolStripMenuItem.Size = New System.Drawing.Size(160, 22)
        Me.UnlockToolStripMenuItem.Text = "Unlock"
        '
        'OpenFileDialog1
        '
        Me.OpenFileDialog1.RestoreDirectory = True
        '
        'Timer1
        '
        Me.Timer1.Enabled = True
        Me.Timer1.Interval = 1000
        '
        'TabPage9
        '
        Me.TabPage9.BackColor = System.Drawing.Color.SteelBlue
        Me.TabPage9.Controls.Add(Me.RichTextBox1)
        Me.TabPage9.Location = New System.Drawing.Point(4, 22)
        Me.TabPage9.Name = "TabPage9"
        Me.TabPage9.Size = New System.Drawing.Size(870, 531)
        Me.TabPage9.TabIndex = 8
        Me.TabPage9.Text = "Help"
        '
        'RichTextBox1
        '
        Me.RichTextBox1.BackColor = System.Drawing.Color.LightSkyBlue
        Me.RichTextBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.25!, System.Drawing.FontStyle.Bold)
        Me.RichTextBox1.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.RichTextBox1.Location = New System.Drawing.Point(-4, 3)
        Me.RichTextBox1.Name = "RichTextBox1"
        Me.RichTextBox1.ReadOnly = True
        Me.RichTextBox1.Size = New System.Drawing.Size(878, 429)
        Me.RichTextBox1.TabIndex = 0
        Me.RichTextBox1.Text = resources.GetString("RichTextBox1.Text")
        '
        'TabPage7
        '
        Me.TabPage7.BackColor = System.Drawing.Color.MediumSeaGreen
        Me.TabPage7.Controls.Add(Me.aspmemberCheckBox)
        Me.TabPage7.Controls.Add(Me.aspmemberComboBox)
        Me.TabPage7.Controls.Add(Me.Label95)
        Me.TabPage7.Controls.Add(Me.Label93)
        Me.TabPage7.Controls.Add(Me.aspnum)
        Me.TabPage7.Controls.Add(Me.Label91)
        Me.TabPage7.Location = New System.Drawing.Point(4, 22)
        Me.TabPage7.Name = "TabPage7"
        Me.TabPage7.Size = New System.Drawing.Size(870, 531)
        Me.TabPage7.TabIndex = 6
        Me.TabPage7.Text = "Ixravo Group Member Data"
        '
        'aspmemberCheckBox
        '
        Me.aspmemberCheckBox.AutoSize = True
        Me.aspmemberCheckBox.Enabled = False
        Me.aspmemberCheckBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.aspmemberCheckBox.ForeColor = System.Drawing.SystemColors.ButtonFace
        Me.aspmemberCheckBox.Location = New System.Drawing.Point(295, 63)
        Me.aspmemberCheckBox.Name = "aspmemberCheckBox"
        Me.aspmemberCheckBox.Size = New System.Drawing.Size(269, 17)
        Me.aspmemberCheckBox.TabIndex = 23
        Me.aspmemberCheckBox.Text = "Generate  member information with Pad file"
        Me.aspmemberCheckBox.UseVisualStyleBackColor = True
        '
        'aspmemberComboBox
        '
        Me.aspmemberComboBox.Enabled = False
        Me.aspmemberComboBox.FormattingEnabled = True
        Me.aspmemberComboBox.Items.AddRange(New Object() {"Yes", "No"})
        Me.aspmemberComboBox.Location = New System.Drawing.Point(365, 138)
        Me.aspmemberComboBox.Name = "aspmemberComboBox"
        Me.aspmemberComboBox.Size = New System.Drawing.Size(114, 21)
        Me.aspmemberComboBox.TabIndex = 5
        Me.aspmemberComboBox.Text = "Member Select"
        '
        'Label95
        '
        Me.Label95.AutoSize = True
        Me.Label95.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label95.ForeColor = System.Drawing.SystemColors.ButtonFace
        Me.Label95.Location = New System.Drawing.Point(249, 141)
        Me.Label95.Name = "Label95"
        Me.Label95.Size = New System.Drawing.Size(99, 13)
        Me.Label95.TabIndex = 3
        Me.Label95.Text = "Current member:"
        '
        'Label93
        '
        Me.Label93.AutoSize = True
        Me.Label93.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label93.ForeColor = System.Drawing.SystemColors.ButtonFace
        Me.Label93.Location = New System.Drawing.Point(249, 106)
        Me.Label93.Name = "Label93"
        Me.Label93.Size = New System.Drawing.Size(110, 13)
        Me.Label93.TabIndex = 2
        Me.Label93.Text = "Member Company:"
        '
        'aspnum
        '
        Me.aspnum.Enabled = False
        Me.aspnum.Location = New System.Drawing.Point(365, 99)
        Me.aspnum.MaxLength = 300
        Me.aspnum.Name = "aspnum"
        Me.aspnum.Size = New System.Drawing.Size(177, 20)
        Me.aspnum.TabIndex = 1
        '
        'Label91
        '
        Me.Label91.AutoSize = True
        Me.Label91.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.25!, System.Drawing.FontStyle.Bold)
        Me.Label91.ForeColor = System.Drawing.SystemColors.ButtonFace
        Me.Label91.Location = New System.Drawing.Point(330, 11)
        Me.Label91.Name = "Label91"
        Me.Label91.Size = New System.Drawing.Size(186, 17)
        Me.Label91.TabIndex = 0
        Me.Label91.Text = "Ixravo XML File Group"
        '
        'TabPage5
        '
        Me.TabPage5.BackColor = System.Drawing.Color.DeepSkyBlue
        Me.TabPage5.Controls.Add(Me.eulaagree)
        Me.TabPage5.Controls.Add(Me.Label64)
        Me.TabPage5.Location = New System.Drawing.Point(4, 22)
        Me.TabPage5.Name = "TabPage5"
        Me.TabPage5.Size = New System.Drawing.Size(870, 531)
        Me.TabPage5.TabIndex = 4
        Me.TabPage5.Text = "Eula"
        '
        'eulaagree
        '
        Me.eulaagree.BackColor = System.Drawing.Color.PaleTurquoise
        Me.eulaagree.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.25!, System.Drawing.FontStyle.Bold)
        Me.eulaagree.ForeColor = System.Drawing.Color.DodgerBlue
        Me.eulaagree.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.eulaagree.Location = New System.Drawing.Point(33, 29)
        Me.eulaagree.MaxLength = 500767
        Me.eulaagree.Multiline = True
        Me.eulaagree.Name = "eulaagree"
        Me.eulaagree.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.eulaagree.Size = New System.Drawing.Size(804, 473)
        Me.eulaagree.TabIndex = 6
        '
        'Label64
        '
        Me.Label64.AutoSize = True
        Me.Label64.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.25!, System.Drawing.FontStyle.Bold)
        Me.Label64.ForeColor = System.Drawing.Color.Snow
        Me.Label64.Location = New System.Drawing.Point(326, 11)
        Me.Label64.Name = "Label64"
        Me.Label64.Size = New System.Drawing.Size(261, 16)
        Me.Label64.TabIndex = 2
        Me.Label64.Text = "EULA - End User License Agreement"
        '
        'TabPage8
        '
        Me.TabPage8.BackColor = System.Drawing.Color.Goldenrod
        Me.TabPage8.Controls.Add(Me.distperm)
        Me.TabPage8.Controls.Add(Me.Label49)
        Me.TabPage8.Location = New System.Drawing.Point(4, 22)
        Me.TabPage8.Name = "TabPage8"
        Me.TabPage8.Size = New System.Drawing.Size(870, 531)
        Me.TabPage8.TabIndex = 7
        Me.TabPage8.Text = "Distribution"
        '
        'distperm
        '
        Me.distperm.BackColor = System.Drawing.Color.Khaki
        Me.distperm.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.25!, System.Drawing.FontStyle.Bold)
        Me.distperm.ForeColor = System.Drawing.Color.DarkOrange
        Me.distperm.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.distperm.Location = New System.Drawing.Point(38, 30)
        Me.distperm.MaxLength = 500767
        Me.distperm.Multiline = True
        Me.distperm.Name = "distperm"
        Me.distperm.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.distperm.Size = New System.Drawing.Size(804, 473)
        Me.distperm.TabIndex = 5
        '
        'Label49
        '
        Me.Label49.AutoSize = True
        Me.Label49.BackColor = System.Drawing.Color.Goldenrod
        Me.Label49.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.25!, System.Drawing.FontStyle.Bold)
        Me.Label49.ForeColor = System.Drawing.Color.Snow
        Me.Label49.Location = New System.Drawing.Point(335, 11)
        Me.Label49.Name = "Label49"
        Me.Label49.Size = New System.Drawing.Size(175, 16)
        Me.Label49.TabIndex = 4
        Me.Label49.Text = "Distribution Permissions"
        '
        'TabPage6
        '
        Me.TabPage6.AutoScroll = True
        Me.TabPage6.AutoScrollMargin = New System.Drawing.Size(200, 4000)
        Me.TabPage6.AutoScrollMinSize = New System.Drawing.Size(200, 4000)
        Me.TabPage6.BackColor = System.Drawing.Color.DarkRed
        Me.TabPage6.Controls.Add(Me.theaffbox)
        Me.TabPage6.Controls.Add(Me.afillorderBox)
        Me.TabPage6.Controls.Add(Me.vendorIDbox)
        Me.TabPage6.Controls.Add(Me.prodIDbox)
        Me.TabPage6.Controls.Add(Me.comisnRateBox)
        Me.TabPage6.Controls.Add(Me.Label47)
        Me.TabPage6.Controls.Add(Me.afillitCheckBox)
        Me.TabPage6.Controls.Add(Me.Label48)
        Me.TabPage6.Controls.Add(Me.AffilcomboBox)
        Me.TabPage6.Controls.Add(Me.Label75)
        Me.TabPage6.Controls.Add(Me.Label73)
        Me.TabPage6.Controls.Add(Me.Label71)
        Me.TabPage6.Location = New System.Drawing.Point(4, 22)
        Me.TabPage6.Name = "TabPage6"
        Me.TabPage6.Size = New System.Drawing.Size(870, 531)
        Me.TabPage6.TabIndex = 5
        Me.TabPage6.Text = "Affiliate"
        '
        'theaffbox
        '
        Me.theaffbox.Location = New System.Drawing.Point(47, 31)
        Me.theaffbox.Name = "theaffbox"
        Me.theaffbox.Size = New System.Drawing.Size(140, 20)
        Me.theaffbox.TabIndex = 25
        Me.theaffbox.Visible = False
        '
        'afillorderBox
        '
        Me.afillorderBox.BackColor = System.Drawing.Color.Tomato
        Me.afillorderBox.Enabled = False
        Me.afillorderBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.afillorderBox.ForeColor = System.Drawing.SystemColors.Info
        Me.afillorderBox.Location = New System.Drawing.Point(139, 250)
        Me.afillorderBox.Name = "afillorderBox"
        Me.afillorderBox.Size = New System.Drawing.Size(662, 20)
        Me.afillorderBox.TabIndex = 23
        Me.afillorderBox.Text = "http://www."
        '
        'vendorIDbox
        '
        Me.vendorIDbox.BackColor = System.Drawing.Color.Tomato
        Me.vendorIDbox.Enabled = False
        Me.vendorIDbox.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.vendorIDbox.ForeColor = System.Drawing.SystemColors.Info
        Me.vendorIDbox.Location = New System.Drawing.Point(139, 172)
        Me.vendorIDbox.Name = "vendorIDbox"
        Me.vendorIDbox.Size = New System.Drawing.Size(662, 20)
        Me.vendorIDbox.TabIndex = 8
        Me.vendorIDbox.Text = "8790"
        '
        'prodIDbox
        '
        Me.prodIDbox.BackColor = System.Drawing.Color.Tomato
        Me.prodIDbox.Enabled = False
        Me.prodIDbox.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.prodIDbox.ForeColor = System.Drawing.SystemColors.Info
        Me.prodIDbox.Location = New System.Drawing.Point(139, 211)
        Me.prodIDbox.Name = "prodIDbox"
        Me.prodIDbox.Size = New System.Drawing.Size(662, 20)
        Me.prodIDbox.TabIndex = 6
        Me.prodIDbox.Text = "12345"
        '
        'comisnRateBox
        '
        Me.comisnRateBox.BackColor = System.Drawing.Color.Tomato
        Me.comisnRateBox.Enabled = False
        Me.comisnRateBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.comisnRateBox.ForeColor = System.Drawing.SystemColors.Info
        Me.comisnRateBox.Location = New System.Drawing.Point(139, 289)
        Me.comisnRateBox.Name = "comisnRateBox"
        Me.comisnRateBox.Size = New System.Drawing.Size(48, 20)
        Me.comisnRateBox.TabIndex = 5
        Me.comisnRateBox.Text = "5%"
        '
        'Label47
        '
        Me.Label47.AutoSize = True
        Me.Label47.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Label47.ForeColor = System.Drawing.Color.White
        Me.Label47.Location = New System.Drawing.Point(136, 234)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(122, 13)
        Me.Label47.TabIndex = 24
        Me.Label47.Text = "Affiliate Order Page:"
        '
        'afillitCheckBox
        '
        Me.afillitCheckBox.AutoSize = True
        Me.afillitCheckBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.afillitCheckBox.ForeColor = System.Drawing.SystemColors.ButtonFace
        Me.afillitCheckBox.Location = New System.Drawing.Point(317, 38)
        Me.afillitCheckBox.Name = "afillitCheckBox"
        Me.afillitCheckBox.Size = New System.Drawing.Size(264, 17)
        Me.afillitCheckBox.TabIndex = 22
        Me.afillitCheckBox.Text = "Generate affiliate information with Pad file"
        Me.afillitCheckBox.UseVisualStyleBackColor = True
        '
        'Label48
        '
        Me.Label48.AutoSize = True
        Me.Label48.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label48.ForeColor = System.Drawing.Color.White
        Me.Label48.Location = New System.Drawing.Point(136, 113)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(105, 16)
        Me.Label48.TabIndex = 21
        Me.Label48.Text = "Affiliate Name"
        '
        'AffilcomboBox
        '
        Me.AffilcomboBox.BackColor = System.Drawing.Color.Tomato
        Me.AffilcomboBox.Enabled = False
        Me.AffilcomboBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AffilcomboBox.ForeColor = System.Drawing.SystemColors.Info
        Me.AffilcomboBox.FormattingEnabled = True
        Me.AffilcomboBox.Items.AddRange(New Object() {"Avangate", "BMTMicro", "Cleverbridge", "clixGalore", "CommissionJunction", "DigiBuy", "DigitalCandle", "Emetrix", "eSellerate", "Kagi", "LinkShare", "NorthStarSol", "OneNetworkDirect", "Order1", "Osolis", "Plimus", "Regnet", "Regnow", "Regsoft", "ShareIt", "Shareasale", "SWReg", "V-Share", "VFree", "Yaskifo"})
        Me.AffilcomboBox.Location = New System.Drawing.Point(139, 132)
        Me.AffilcomboBox.Name = "AffilcomboBox"
        Me.AffilcomboBox.Size = New System.Drawing.Size(149, 21)
        Me.AffilcomboBox.TabIndex = 20
        Me.AffilcomboBox.Text = "Affiliate"
        '
        'Label75
        '
        Me.Label75.AutoSize = True
        Me.Label75.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Label75.ForeColor = System.Drawing.Color.White
        Me.Label75.Location = New System.Drawing.Point(136, 273)
        Me.Label75.Name = "Label75"
        Me.Label75.Size = New System.Drawing.Size(93, 13)
        Me.Label75.TabIndex = 19
        Me.Label75.Text = "Max Commision"
        '
        'Label73
        '
        Me.Label73.AutoSize = True
        Me.Label73.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Label73.ForeColor = System.Drawing.Color.White
        Me.Label73.Location = New System.Drawing.Point(136, 195)
        Me.Label73.Name = "Label73"
        Me.Label73.Size = New System.Drawing.Size(72, 13)
        Me.Label73.TabIndex = 17
        Me.Label73.Text = "Product ID:"
        '
        'Label71
        '
        Me.Label71.AutoSize = True
        Me.Label71.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Label71.ForeColor = System.Drawing.Color.White
        Me.Label71.Location = New System.Drawing.Point(136, 156)
        Me.Label71.Name = "Label71"
        Me.Label71.Size = New System.Drawing.Size(68, 13)
        Me.Label71.TabIndex = 15
        Me.Label71.Text = "Vendor ID:"
        '
        'TabPage1
        '
        Me.TabPage1.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.TabPage1.Controls.Add(Me.Label1)
        Me.TabPage1.Controls.Add(Me.compsite)
        Me.TabPage1.Controls.Add(Me.contactemale)
        Me.TabPage1.Controls.Add(Me.contactlast)
        Me.TabPage1.Controls.Add(Me.contactfirst)
        Me.TabPage1.Controls.Add(Me.authoremail)
        Me.TabPage1.Controls.Add(Me.authorlast)
        Me.TabPage1.Controls.Add(Me.faxfone)
        Me.TabPage1.Controls.Add(Me.salesphone)
        Me.TabPage1.Controls.Add(Me.saportphone)
        Me.TabPage1.Controls.Add(Me.manephone)
        Me.TabPage1.Controls.Add(Me.zipcode)
        Me.TabPage1.Controls.Add(Me.stateprovince)
        Me.TabPage1.Controls.Add(Me.salesemail)
        Me.TabPage1.Controls.Add(Me.saportemail)
        Me.TabPage1.Controls.Add(Me.generalemail)
        Me.TabPage1.Controls.Add(Me.country)
        Me.TabPage1.Controls.Add(Me.authorfirst)
        Me.TabPage1.Controls.Add(Me.citytown)
        Me.TabPage1.Controls.Add(Me.address2)
        Me.TabPage1.Controls.Add(Me.addrone)
        Me.TabPage1.Controls.Add(Me.companee)
        Me.TabPage1.Controls.Add(Me.Label46)
        Me.TabPage1.Controls.Add(Me.Label15)
        Me.TabPage1.Controls.Add(Me.Label14)
        Me.TabPage1.Controls.Add(Me.Label13)
        Me.TabPage1.Controls.Add(Me.Label12)
        Me.TabPage1.Controls.Add(Me.Label11)
        Me.TabPage1.Controls.Add(Me.Label10)
        Me.TabPage1.Controls.Add(Me.Label9)
        Me.TabPage1.Controls.Add(Me.Label8)
        Me.TabPage1.Controls.Add(Me.Label7)
        Me.TabPage1.Controls.Add(Me.Label6)
        Me.TabPage1.Controls.Add(Me.Label5)
        Me.TabPage1.Controls.Add(Me.Label4)
        Me.TabPage1.Controls.Add(Me.Label3)
        Me.TabPage1.Controls.Add(Me.Label2)
        Me.TabPage1.Controls.Add(Me.Gen)
        Me.TabPage1.Controls.Add(Me.Support)
        Me.TabPage1.Controls.Add(Me.nation)
        Me.TabPage1.Controls.Add(Me.labzip)
        Me.TabPage1.Controls.Add(Me.Label100)
        Me.TabPage1.Controls.Add(Me.ctytown)
        Me.TabPage1.Controls.Add(Me.adr2)
        Me.TabPage1.Controls.Add(Me.addrs)
        Me.TabPage1.Controls.Add(Me.Label43)
        Me.TabPage1.Location = New System.Drawing.Point(4, 22)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(870, 531)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "My Company "
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Snow
        Me.Label1.Location = New System.Drawing.Point(558, 316)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(53, 13)
        Me.Label1.TabIndex = 48
        Me.Label1.Text = "Phones:"
        '
        'compsite
        '
        Me.compsite.BackColor = System.Drawing.Color.Peru
        Me.compsite.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.compsite.ForeColor = System.Drawing.SystemColors.Info
        Me.compsite.Location = New System.Drawing.Point(111, 348)
        Me.compsite.Name = "compsite"
        Me.compsite.Size = New System.Drawing.Size(240, 20)
        Me.compsite.TabIndex = 47
        '
        'contactemale
        '
        Me.contactemale.BackColor = System.Drawing.Color.Peru
        Me.contactemale.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.contactemale.ForeColor = System.Drawing.SystemColors.Info
        Me.contactemale.Location = New System.Drawing.Point(483, 286)
        Me.contactemale.Name = "contactemale"
        Me.contactemale.Size = New System.Drawing.Size(240, 20)
        Me.contactemale.TabIndex = 41
        '
        'contactlast
        '
        Me.contactlast.BackColor = System.Drawing.Color.Peru
        Me.contactlast.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.contactlast.ForeColor = System.Drawing.SystemColors.Info
        Me.contactlast.Location = New System.Drawing.Point(483, 247)
        Me.contactlast.Name = "contactlast"
        Me.contactlast.Size = New System.Drawing.Size(240, 20)
        Me.contactlast.TabIndex = 40
        '
        'contactfirst
        '
        Me.contactfirst.BackColor = System.Drawing.Color.Peru
        Me.contactfirst.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.contactfirst.ForeColor = System.Drawing.SystemColors.Info
        Me.contactfirst.Location = New System.Drawing.Point(483, 208)
        Me.contactfirst.Name = "contactfirst"
        Me.contactfirst.Size = New System.Drawing.Size(240, 20)
        Me.contactfirst.TabIndex = 39
        '
        'authoremail
        '
        Me.authoremail.BackColor = System.Drawing.Color.Peru
        Me.authoremail.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.authoremail.ForeColor = System.Drawing.SystemColors.Info
        Me.authoremail.Location = New System.Drawing.Point(483, 153)
        Me.authoremail.Name = "authoremail"
        Me.authoremail.Size = New System.Drawing.Size(240, 20)
        Me.authoremail.TabIndex = 31
        '
        'authorlast
        '
        Me.authorlast.BackColor = System.Drawing.Color.Peru
        Me.authorlast.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.authorlast.ForeColor = System.Drawing.SystemColors.Info
        Me.authorlast.Location = New System.Drawing.Point(483, 114)
        Me.authorlast.Name = "authorlast"
        Me.authorlast.Size = New System.Drawing.Size(240, 20)
        Me.authorlast.TabIndex = 30
        '
        'faxfone
        '
        Me.faxfone.BackColor = System.Drawing.Color.Peru
        Me.faxfone.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.faxfone.ForeColor = System.Drawing.SystemColors.Info
        Me.faxfone.Location = New System.Drawing.Point(482, 387)
        Me.faxfone.Name = "faxfone"
        Me.faxfone.Size = New System.Drawing.Size(153, 20)
        Me.faxfone.TabIndex = 25
        '
        'salesphone
        '
        Me.salesphone.BackColor = System.Drawing.Color.Peru
        Me.salesphone.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.salesphone.ForeColor = System.Drawing.SystemColors.Info
        Me.salesphone.Location = New System.Drawing.Point(482, 466)
        Me.salesphone.Name = "salesphone"
        Me.salesphone.Size = New System.Drawing.Size(153, 20)
        Me.salesphone.TabIndex = 24
        '
        'saportphone
        '
        Me.saportphone.BackColor = System.Drawing.Color.Peru
        Me.saportphone.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.saportphone.ForeColor = System.Drawing.SystemColors.Info
        Me.saportphone.Location = New System.Drawing.Point(482, 426)
        Me.saportphone.Name = "saportphone"
        Me.saportphone.Size = New System.Drawing.Size(153, 20)
        Me.saportphone.TabIndex = 23
        '
        'manephone
        '
        Me.manephone.BackColor = System.Drawing.Color.Peru
        Me.manephone.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.manephone.ForeColor = System.Drawing.SystemColors.Info
        Me.manephone.Location = New System.Drawing.Point(482, 348)
        Me.manephone.Name = "manephone"
        Me.manephone.Size = New System.Drawing.Size(153, 20)
        Me.manephone.TabIndex = 22
        '
        'zipcode
        '
        Me.zipcode.BackColor = System.Drawing.Color.Peru
        Me.zipcode.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.zipcode.ForeColor = System.Drawing.SystemColors.Info
        Me.zipcode.Location = New System.Drawing.Point(111, 270)
        Me.zipcode.Name = "zipcode"
        Me.zipcode.Size = New System.Drawing.Size(153, 20)
        Me.zipcode.TabIndex = 14
        '
        'stateprovince
        '
        Me.stateprovince.BackColor = System.Drawing.Color.Peru
        Me.stateprovince.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.stateprovince.ForeColor = System.Drawing.SystemColors.Info
        Me.stateprovince.Location = New System.Drawing.Point(111, 231)
        Me.stateprovince.Name = "stateprovince"
        Me.stateprovince.Size = New System.Drawing.Size(153, 20)
        Me.stateprovince.TabIndex = 13
        '
        'salesemail
        '
        Me.salesemail.BackColor = System.Drawing.Color.Peru
        Me.salesemail.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.salesemail.ForeColor = System.Drawing.SystemColors.Info
        Me.salesemail.Location = New System.Drawing.Point(111, 482)
        Me.salesemail.Name = "salesemail"
        Me.salesemail.Size = New System.Drawing.Size(240, 20)
        Me.salesemail.TabIndex = 9
        '
        'saportemail
        '
        Me.saportemail.BackColor = System.Drawing.Color.Peru
        Me.saportemail.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.saportemail.ForeColor = System.Drawing.SystemColors.Info
        Me.saportemail.Location = New System.Drawing.Point(113, 443)
        Me.saportemail.Name = "saportemail"
        Me.saportemail.Size = New System.Drawing.Size(240, 20)
        Me.saportemail.TabIndex = 8
        '
        'generalemail
        '
        Me.generalemail.BackColor = System.Drawing.Color.Peru
        Me.generalemail.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.generalemail.ForeColor = System.Drawing.SystemColors.Info
        Me.generalemail.Location = New System.Drawing.Point(113, 403)
        Me.generalemail.Name = "generalemail"
        Me.generalemail.Size = New System.Drawing.Size(240, 20)
        Me.generalemail.TabIndex = 7
        '
        'country
        '
        Me.country.BackColor = System.Drawing.Color.Peru
        Me.country.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.country.ForeColor = System.Drawing.SystemColors.Info
        Me.country.Location = New System.Drawing.Point(111, 309)
        Me.country.Name = "country"
        Me.country.Size = New System.Drawing.Size(240, 20)
        Me.country.TabIndex = 6
        '
        'authorfirst
        '
        Me.authorfirst.BackColor = System.Drawing.Color.Peru
        Me.authorfirst.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.authorfirst.ForeColor = System.Drawing.SystemColors.Info
        Me.authorfirst.Location = New System.Drawing.Point(483, 75)
        Me.authorfirst.Name = "authorfirst"
        Me.authorfirst.Size = New System.Drawing.Size(240, 20)
        Me.authorfirst.TabIndex = 5
        '
        'citytown
        '
        Me.citytown.BackColor = System.Drawing.Color.Peru
        Me.citytown.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.citytown.ForeColor = System.Drawing.SystemColors.Info
        Me.citytown.Location = New System.Drawing.Point(111, 192)
        Me.citytown.Name = "citytown"
        Me.citytown.Size = New System.Drawing.Size(240, 20)
        Me.citytown.TabIndex = 4
        '
        'address2
        '
        Me.address2.BackColor = System.Drawing.Color.Peru
        Me.address2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.address2.ForeColor = System.Drawing.SystemColors.Info
        Me.address2.Location = New System.Drawing.Point(113, 153)
        Me.address2.Name = "address2"
        Me.address2.Size = New System.Drawing.Size(240, 20)
        Me.address2.TabIndex = 3
        '
        'addrone
        '
        Me.addrone.BackColor = System.Drawing.Color.Peru
        Me.addrone.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.addrone.ForeColor = System.Drawing.SystemColors.Info
        Me.addrone.Location = New System.Drawing.Point(113, 114)
        Me.addrone.Name = "addrone"
        Me.addrone.Size = New System.Drawing.Size(240, 20)
        Me.addrone.TabIndex = 2
        '
        'companee
        '
        Me.companee.BackColor = System.Drawing.Color.Peru
        Me.companee.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.companee.ForeColor = System.Drawing.SystemColors.Info
        Me.companee.Location = New System.Drawing.Point(113, 75)
        Me.companee.Name = "companee"
        Me.companee.Size = New System.Drawing.Size(240, 20)
        Me.companee.TabIndex = 0
        '
        'Label46
        '
        Me.Label46.AutoSize = True
        Me.Label46.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Label46.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label46.ForeColor = System.Drawing.Color.GhostWhite
        Me.Label46.Location = New System.Drawing.Point(110, 332)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(108, 13)
        Me.Label46.TabIndex = 46
        Me.Label46.Text = "Company Website"
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.ForeColor = System.Drawing.Color.Snow
        Me.Label15.Location = New System.Drawing.Point(480, 270)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(86, 13)
        Me.Label15.TabIndex = 44
        Me.Label15.Text = "Email Address"
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.ForeColor = System.Drawing.Color.Snow
        Me.Label14.Location = New System.Drawing.Point(480, 231)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(67, 13)
        Me.Label14.TabIndex = 43
        Me.Label14.Text = "Last Name"
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.ForeColor = System.Drawing.Color.Snow
        Me.Label13.Location = New System.Drawing.Point(480, 192)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(67, 13)
        Me.Label13.TabIndex = 42
        Me.Label13.Text = "First Name"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.ForeColor = System.Drawing.Color.Snow
        Me.Label12.Location = New System.Drawing.Point(558, 176)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(77, 13)
        Me.Label12.TabIndex = 38
        Me.Label12.Text = "Contact Info"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.ForeColor = System.Drawing.Color.Snow
        Me.Label11.Location = New System.Drawing.Point(480, 137)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(127, 13)
        Me.Label11.TabIndex = 35
        Me.Label11.Text = "Author Email Address"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.ForeColor = System.Drawing.Color.Snow
        Me.Label10.Location = New System.Drawing.Point(480, 98)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(67, 13)
        Me.Label10.TabIndex = 34
        Me.Label10.Text = "Last Name"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.ForeColor = System.Drawing.Color.Snow
        Me.Label9.Location = New System.Drawing.Point(480, 59)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(67, 13)
        Me.Label9.TabIndex = 33
        Me.Label9.Text = "First Name"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.ForeColor = System.Drawing.Color.Snow
        Me.Label8.Location = New System.Drawing.Point(565, 38)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(70, 13)
        Me.Label8.TabIndex = 32
        Me.Label8.Text = "Author Info"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.ForeColor = System.Drawing.Color.Snow
        Me.Label7.Location = New System.Drawing.Point(479, 371)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(67, 13)
        Me.Label7.TabIndex = 29
        Me.Label7.Text = "Fax Phone"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.Snow
        Me.Label6.Location = New System.Drawing.Point(480, 450)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(78, 13)
        Me.Label6.TabIndex = 28
        Me.Label6.Text = "Sales Phone"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.White
        Me.Label5.Location = New System.Drawing.Point(480, 410)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(91, 13)
        Me.Label5.TabIndex = 27
        Me.Label5.Text = "Support Phone"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.Snow
        Me.Label4.Location = New System.Drawing.Point(480, 332)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(74, 13)
        Me.Label4.TabIndex = 26
        Me.Label4.Text = "Main Phone"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.White
        Me.Label3.Location = New System.Drawing.Point(110, 466)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(72, 13)
        Me.Label3.TabIndex = 21
        Me.Label3.Text = "Sales Email"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.Snow
        Me.Label2.Location = New System.Drawing.Point(108, 426)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(85, 13)
        Me.Label2.TabIndex = 20
        Me.Label2.Text = "Support Email"
        '
        'Gen
        '
        Me.Gen.AutoSize = True
        Me.Gen.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Gen.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.Gen.Location = New System.Drawing.Point(108, 387)
        Me.Gen.Name = "Gen"
        Me.Gen.Size = New System.Drawing.Size(85, 13)
        Me.Gen.TabIndex = 19
        Me.Gen.Text = "General Email"
        '
        'Support
        '
        Me.Support.AutoSize = True
        Me.Support.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Support.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.Support.Location = New System.Drawing.Point(175, 371)
        Me.Support.Name = "Support"
        Me.Support.Size = New System.Drawing.Size(89, 13)
        Me.Support.TabIndex = 18
        Me.Support.Text = "Email Support:"
        '
        'nation
        '
        Me.nation.AutoSize = True
        Me.nation.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.nation.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.nation.ForeColor = System.Drawing.Color.GhostWhite
        Me.nation.Location = New System.Drawing.Point(110, 293)
        Me.nation.Name = "nation"
        Me.nation.Size = New System.Drawing.Size(50, 13)
        Me.nation.TabIndex = 17
        Me.nation.Text = "Country"
        '
        'labzip
        '
        Me.labzip.AutoSize = True
        Me.labzip.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.labzip.ForeColor = System.Drawing.Color.Snow
        Me.labzip.Location = New System.Drawing.Point(108, 254)
        Me.labzip.Name = "labzip"
        Me.labzip.Size = New System.Drawing.Size(99, 13)
        Me.labzip.TabIndex = 16
        Me.labzip.Text = "Zip/Postal Code"
        '
        'Label100
        '
        Me.Label100.AutoSize = True
        Me.Label100.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label100.ForeColor = System.Drawing.Color.Snow
        Me.Label100.Location = New System.Drawing.Point(108, 215)
        Me.Label100.Name = "Label100"
        Me.Label100.Size = New System.Drawing.Size(93, 13)
        Me.Label100.TabIndex = 15
        Me.Label100.Text = "State/Province"
        '
        'ctytown
        '
        Me.ctytown.AutoSize = True
        Me.ctytown.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ctytown.ForeColor = System.Drawing.Color.Snow
        Me.ctytown.Location = New System.Drawing.Point(110, 176)
        Me.ctytown.Name = "ctytown"
        Me.ctytown.Size = New System.Drawing.Size(65, 13)
        Me.ctytown.TabIndex = 12
        Me.ctytown.Text = "City\Town"
        '
        'adr2
        '
        Me.adr2.AutoSize = True
        Me.adr2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.adr2.ForeColor = System.Drawing.Color.Snow
        Me.adr2.Location = New System.Drawing.Point(110, 137)
        Me.adr2.Name = "adr2"
        Me.adr2.Size = New System.Drawing.Size(63, 13)
        Me.adr2.TabIndex = 11
        Me.adr2.Text = "Address 2"
        '
        'addrs
        '
        Me.addrs.AutoSize = True
        Me.addrs.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.addrs.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.addrs.Location = New System.Drawing.Point(112, 98)
        Me.addrs.Name = "addrs"
        Me.addrs.Size = New System.Drawing.Size(63, 13)
        Me.addrs.TabIndex = 10
        Me.addrs.Text = "Address 1"
        '
        'Label43
        '
        Me.Label43.AutoSize = True
        Me.Label43.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label43.ForeColor = System.Drawing.Color.Snow
        Me.Label43.Location = New System.Drawing.Point(110, 59)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(94, 13)
        Me.Label43.TabIndex = 1
        Me.Label43.Text = "Company Name"
        '
        'TabPage4
        '
        Me.TabPage4.BackColor = System.Drawing.Color.SaddleBrown
        Me.TabPage4.Controls.Add(Me.Label63)
        Me.TabPage4.Controls.Add(Me.Label62)
        Me.TabPage4.Controls.Add(Me.Label61)
        Me.TabPage4.Controls.Add(Me.Label60)
        Me.TabPage4.Controls.Add(Me.additionaltwo)
        Me.TabPage4.Controls.Add(Me.additionalone)
        Me.TabPage4.Controls.Add(Me.secondarydown)
        Me.TabPage4.Controls.Add(Me.primarydown)
        Me.TabPage4.Controls.Add(Me.padxmlfile)
        Me.TabPage4.Controls.Add(Me.programicon)
        Me.TabPage4.Controls.Add(Me.screeenshot)
        Me.TabPage4.Controls.Add(Me.apporder)
        Me.TabPage4.Controls.Add(Me.appinfo)
        Me.TabPage4.Controls.Add(Me.Label59)
        Me.TabPage4.Controls.Add(Me.Label58)
        Me.TabPage4.Controls.Add(Me.Label57)
        Me.TabPage4.Controls.Add(Me.Label56)
        Me.TabPage4.Controls.Add(Me.Label52)
        Me.TabPage4.ForeColor = System.Drawing.SystemColors.InactiveBorder
        Me.TabPage4.Location = New System.Drawing.Point(4, 22)
        Me.TabPage4.Name = "TabPage4"
        Me.TabPage4.Size = New System.Drawing.Size(870, 531)
        Me.TabPage4.TabIndex = 3
        Me.TabPage4.Text = "Download Urls"
        '
        'Label63
        '
        Me.Label63.AutoSize = True
        Me.Label63.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.25!, System.Drawing.FontStyle.Bold)
        Me.Label63.ForeColor = System.Drawing.Color.Snow
        Me.Label63.Location = New System.Drawing.Point(184, 24)
        Me.Label63.Name = "Label63"
        Me.Label63.Size = New System.Drawing.Size(174, 16)
        Me.Label63.TabIndex = 32
        Me.Label63.Text = "Direct Download link #1:"
        '
        'Label62
        '
        Me.Label62.AutoSize = True
        Me.Label62.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.25!, System.Drawing.FontStyle.Bold)
        Me.Label62.ForeColor = System.Drawing.Color.Snow
        Me.Label62.Location = New System.Drawing.Point(184, 67)
        Me.Label62.Name = "Label62"
        Me.Label62.Size = New System.Drawing.Size(174, 16)
        Me.Label62.TabIndex = 31
        Me.Label62.Text = "Direct Download link #2:"
        '
        'Label61
        '
        Me.Label61.AutoSize = True
        Me.Label61.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.25!, System.Drawing.FontStyle.Bold)
        Me.Label61.ForeColor = System.Drawing.Color.Snow
        Me.Label61.Location = New System.Drawing.Point(184, 110)
        Me.Label61.Name = "Label61"
        Me.Label61.Size = New System.Drawing.Size(246, 16)
        Me.Label61.TabIndex = 30
        Me.Label61.Text = "Direct Download link #3: (Optional)"
        '
        'Label60
        '
        Me.Label60.AutoSize = True
        Me.Label60.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.25!, System.Drawing.FontStyle.Bold)
        Me.Label60.ForeColor = System.Drawing.Color.Snow
        Me.Label60.Location = New System.Drawing.Point(184, 153)
        Me.Label60.Name = "Label60"
        Me.Label60.Size = New System.Drawing.Size(246, 16)
        Me.Label60.TabIndex = 29
        Me.Label60.Text = "Direct Download link #4: (Optional)"
        '
        'additionaltwo
        '
        Me.additionaltwo.BackColor = System.Drawing.Color.SeaShell
        Me.additionaltwo.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.additionaltwo.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.additionaltwo.Location = New System.Drawing.Point(187, 172)
        Me.additionaltwo.Name = "additionaltwo"
        Me.additionaltwo.Size = New System.Drawing.Size(510, 20)
        Me.additionaltwo.TabIndex = 28
        '
        'additionalone
        '
        Me.additionalone.BackColor = System.Drawing.Color.SeaShell
        Me.additionalone.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.additionalone.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.additionalone.Location = New System.Drawing.Point(187, 129)
        Me.additionalone.Name = "additionalone"
        Me.additionalone.Size = New System.Drawing.Size(510, 20)
        Me.additionalone.TabIndex = 27
        '
        'secondarydown
        '
        Me.secondarydown.BackColor = System.Drawing.Color.SeaShell
        Me.secondarydown.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.secondarydown.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.secondarydown.Location = New System.Drawing.Point(187, 86)
        Me.secondarydown.Name = "secondarydown"
        Me.secondarydown.Size = New System.Drawing.Size(510, 20)
        Me.secondarydown.TabIndex = 26
        '
        'primarydown
        '
        Me.primarydown.BackColor = System.Drawing.Color.SeaShell
        Me.primarydown.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.primarydown.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.primarydown.Location = New System.Drawing.Point(187, 43)
        Me.primarydown.Name = "primarydown"
        Me.primarydown.Size = New System.Drawing.Size(510, 20)
        Me.primarydown.TabIndex = 25
        '
        'padxmlfile
        '
        Me.padxmlfile.BackColor = System.Drawing.Color.SeaShell
        Me.padxmlfile.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.padxmlfile.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.padxmlfile.Location = New System.Drawing.Point(187, 385)
        Me.padxmlfile.Name = "padxmlfile"
        Me.padxmlfile.Size = New System.Drawing.Size(510, 20)
        Me.padxmlfile.TabIndex = 5
        '
        'programicon
        '
        Me.programicon.BackColor = System.Drawing.Color.SeaShell
        Me.programicon.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.programicon.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.programicon.Location = New System.Drawing.Point(187, 342)
        Me.programicon.Name = "programicon"
        Me.programicon.Size = New System.Drawing.Size(510, 20)
        Me.programicon.TabIndex = 4
        Me.programicon.Text = " "
        '
        'screeenshot
        '
        Me.screeenshot.BackColor = System.Drawing.Color.SeaShell
        Me.screeenshot.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.screeenshot.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.screeenshot.Location = New System.Drawing.Point(187, 299)
        Me.screeenshot.Name = "screeenshot"
        Me.screeenshot.Size = New System.Drawing.Size(510, 20)
        Me.screeenshot.TabIndex = 3
        '
        'apporder
        '
        Me.apporder.BackColor = System.Drawing.Color.SeaShell
        Me.apporder.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.apporder.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.apporder.Location = New System.Drawing.Point(187, 257)
        Me.apporder.Name = "apporder"
        Me.apporder.Size = New System.Drawing.Size(510, 20)
        Me.apporder.TabIndex = 2
        '
        'appinfo
        '
        Me.appinfo.BackColor = System.Drawing.Color.SeaShell
        Me.appinfo.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.appinfo.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.appinfo.Location = New System.Drawing.Point(187, 215)
        Me.appinfo.Name = "appinfo"
        Me.appinfo.Size = New System.Drawing.Size(510, 20)
        Me.appinfo.TabIndex = 1
        '
        'Label59
        '
        Me.Label59.AutoSize = True
        Me.Label59.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.25!, System.Drawing.FontStyle.Bold)
        Me.Label59.ForeColor = System.Drawing.Color.Snow
        Me.Label59.Location = New System.Drawing.Point(184, 280)
        Me.Label59.Name = "Label59"
        Me.Label59.Size = New System.Drawing.Size(114, 16)
        Me.Label59.TabIndex = 24
        Me.Label59.Text = "Screenshot Url:"
        '
        'Label58
        '
        Me.Label58.AutoSize = True
        Me.Label58.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.25!, System.Drawing.FontStyle.Bold)
        Me.Label58.ForeColor = System.Drawing.Color.Snow
        Me.Label58.Location = New System.Drawing.Point(184, 323)
        Me.Label58.Name = "Label58"
        Me.Label58.Size = New System.Drawing.Size(65, 16)
        Me.Label58.TabIndex = 23
        Me.Label58.Text = "Icon Url:"
        '
        'Label57
        '
        Me.Label57.AutoSize = True
        Me.Label57.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.25!, System.Drawing.FontStyle.Bold)
        Me.Label57.ForeColor = System.Drawing.Color.Snow
        Me.Label57.Location = New System.Drawing.Point(184, 366)
        Me.Label57.Name = "Label57"
        Me.Label57.Size = New System.Drawing.Size(127, 16)
        Me.Label57.TabIndex = 22
        Me.Label57.Text = "Pad XML File Url:"
        '
        'Label56
        '
        Me.Label56.AutoSize = True
        Me.Label56.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.25!, System.Drawing.FontStyle.Bold)
        Me.Label56.ForeColor = System.Drawing.Color.Snow
        Me.Label56.Location = New System.Drawing.Point(184, 238)
        Me.Label56.Name = "Label56"
        Me.Label56.Size = New System.Drawing.Size(155, 16)
        Me.Label56.TabIndex = 21
        Me.Label56.Text = "Program Order Page:"
        '
        'Label52
        '
        Me.Label52.AutoSize = True
        Me.Label52.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.25!, System.Drawing.FontStyle.Bold)
        Me.Label52.ForeColor = System.Drawing.Color.Snow
        Me.Label52.Location = New System.Drawing.Point(184, 196)
        Me.Label52.Name = "Label52"
        Me.Label52.Size = New System.Drawing.Size(192, 16)
        Me.Label52.TabIndex = 20
        Me.Label52.Text = "Program Information Page:"
        '
        'TabPage3
        '
        Me.TabPage3.BackColor = System.Drawing.Color.DarkCyan
        Me.TabPage3.Controls.Add(Me.twothoudesc)
        Me.TabPage3.Controls.Add(Me.fourfiftydesc)
        Me.TabPage3.Controls.Add(Me.twofiftydesc)
        Me.TabPage3.Controls.Add(Me.eightychar)
        Me.TabPage3.Controls.Add(Me.fortyfivechar)
        Me.TabPage3.Controls.Add(Me.keewords)
        Me.TabPage3.Controls.Add(Me.Labellanguage)
        Me.TabPage3.Controls.Add(Me.Label55)
        Me.TabPage3.Controls.Add(Me.Label54)
        Me.TabPage3.Controls.Add(Me.Label53)
        Me.TabPage3.Controls.Add(Me.ei)
        Me.TabPage3.Controls.Add(Me.Label51)
        Me.TabPage3.Controls.Add(Me.Label50)
        Me.TabPage3.Location = New System.Drawing.Point(4, 22)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Size = New System.Drawing.Size(870, 531)
        Me.TabPage3.TabIndex = 2
        Me.TabPage3.Text = "45-2000 Char. Desc."
        '
        'twothoudesc
        '
        Me.twothoudesc.BackColor = System.Drawing.Color.SeaGreen
        Me.twothoudesc.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.twothoudesc.ForeColor = System.Drawing.SystemColors.Info
        Me.twothoudesc.Location = New System.Drawing.Point(52, 287)
        Me.twothoudesc.MaxLength = 2000
        Me.twothoudesc.Multiline = True
        Me.twothoudesc.Name = "twothoudesc"
        Me.twothoudesc.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.twothoudesc.Size = New System.Drawing.Size(788, 227)
        Me.twothoudesc.TabIndex = 15
        Me.twothoudesc.Text = "2000 Chars."
        '
        'fourfiftydesc
        '
        Me.fourfiftydesc.BackColor = System.Drawing.Color.SeaGreen
        Me.fourfiftydesc.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fourfiftydesc.ForeColor = System.Drawing.SystemColors.Info
        Me.fourfiftydesc.Location = New System.Drawing.Point(52, 163)
        Me.fourfiftydesc.MaxLength = 450
        Me.fourfiftydesc.Multiline = True
        Me.fourfiftydesc.Name = "fourfiftydesc"
        Me.fourfiftydesc.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.fourfiftydesc.Size = New System.Drawing.Size(788, 105)
        Me.fourfiftydesc.TabIndex = 14
        Me.fourfiftydesc.Text = "450 Chars."
        '
        'twofiftydesc
        '
        Me.twofiftydesc.BackColor = System.Drawing.Color.SeaGreen
        Me.twofiftydesc.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.twofiftydesc.ForeColor = System.Drawing.SystemColors.Info
        Me.twofiftydesc.Location = New System.Drawing.Point(52, 99)
        Me.twofiftydesc.MaxLength = 250
        Me.twofiftydesc.Multiline = True
        Me.twofiftydesc.Name = "twofiftydesc"
        Me.twofiftydesc.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.twofiftydesc.Size = New System.Drawing.Size(788, 45)
        Me.twofiftydesc.TabIndex = 13
        Me.twofiftydesc.Text = "250 Chars."
        '
        'eightychar
        '
        Me.eightychar.BackColor = System.Drawing.Color.SeaGreen
        Me.eightychar.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.eightychar.ForeColor = System.Drawing.SystemColors.Info
        Me.eightychar.Location = New System.Drawing.Point(329, 60)
        Me.eightychar.MaxLength = 80
        Me.eightychar.Name = "eightychar"
        Me.eightychar.Size = New System.Drawing.Size(414, 20)
        Me.eightychar.TabIndex = 2
        Me.eightychar.Text = "80 Chars"
        '
        'fortyfivechar
        '
        Me.fortyfivechar.BackColor = System.Drawing.Color.SeaGreen
        Me.fortyfivechar.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fortyfivechar.ForeColor = System.Drawing.SystemColors.Info
        Me.fortyfivechar.Location = New System.Drawing.Point(52, 60)
        Me.fortyfivechar.MaxLength = 45
        Me.fortyfivechar.Name = "fortyfivechar"
        Me.fortyfivechar.Size = New System.Drawing.Size(260, 20)
        Me.fortyfivechar.TabIndex = 1
        Me.fortyfivechar.Text = "45 Chars."
        '
        'keewords
        '
        Me.keewords.BackColor = System.Drawing.Color.SeaGreen
        Me.keewords.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.keewords.ForeColor = System.Drawing.SystemColors.Info
        Me.keewords.Location = New System.Drawing.Point(52, 21)
        Me.keewords.Name = "keewords"
        Me.keewords.Size = New System.Drawing.Size(524, 20)
        Me.keewords.TabIndex = 0
        Me.keewords.Text = "keywords"
        '
        'Labellanguage
        '
        Me.Labellanguage.AutoSize = True
        Me.Labellanguage.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Labellanguage.ForeColor = System.Drawing.Color.Snow
        Me.Labellanguage.Location = New System.Drawing.Point(798, 0)
        Me.Labellanguage.Name = "Labellanguage"
        Me.Labellanguage.Size = New System.Drawing.Size(0, 18)
        Me.Labellanguage.TabIndex = 12
        '
        'Label55
        '
        Me.Label55.AutoSize = True
        Me.Label55.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Label55.ForeColor = System.Drawing.Color.Snow
        Me.Label55.Location = New System.Drawing.Point(49, 271)
        Me.Label55.Name = "Label55"
        Me.Label55.Size = New System.Drawing.Size(169, 13)
        Me.Label55.TabIndex = 11
        Me.Label55.Text = "2000 Charachter Description"
        '
        'Label54
        '
        Me.Label54.AutoSize = True
        Me.Label54.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Label54.ForeColor = System.Drawing.Color.Snow
        Me.Label54.Location = New System.Drawing.Point(49, 147)
        Me.Label54.Name = "Label54"
        Me.Label54.Size = New System.Drawing.Size(162, 13)
        Me.Label54.TabIndex = 9
        Me.Label54.Text = "450 Charachter Description"
        '
        'Label53
        '
        Me.Label53.AutoSize = True
        Me.Label53.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Label53.ForeColor = System.Drawing.Color.Snow
        Me.Label53.Location = New System.Drawing.Point(49, 83)
        Me.Label53.Name = "Label53"
        Me.Label53.Size = New System.Drawing.Size(162, 13)
        Me.Label53.TabIndex = 7
        Me.Label53.Text = "250 Charachter Description"
        '
        'ei
        '
        Me.ei.AutoSize = True
        Me.ei.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.ei.ForeColor = System.Drawing.Color.Snow
        Me.ei.Location = New System.Drawing.Point(326, 44)
        Me.ei.Name = "ei"
        Me.ei.Size = New System.Drawing.Size(155, 13)
        Me.ei.TabIndex = 5
        Me.ei.Text = "80 Charachter Description"
        '
        'Label51
        '
        Me.Label51.AutoSize = True
        Me.Label51.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Label51.ForeColor = System.Drawing.Color.Snow
        Me.Label51.Location = New System.Drawing.Point(49, 44)
        Me.Label51.Name = "Label51"
        Me.Label51.Size = New System.Drawing.Size(155, 13)
        Me.Label51.TabIndex = 4
        Me.Label51.Text = "45 Charachter Description"
        '
        'Label50
        '
        Me.Label50.AutoSize = True
        Me.Label50.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Label50.ForeColor = System.Drawing.Color.Snow
        Me.Label50.Location = New System.Drawing.Point(49, 5)
        Me.Label50.Name = "Label50"
        Me.Label50.Size = New System.Drawing.Size(61, 13)
        Me.Label50.TabIndex = 3
        Me.Label50.Text = "Keywords"
        '
        'TabPage2
        '
        Me.TabPage2.BackColor = System.Drawing.SystemColors.Highlight
        Me.TabPage2.Controls.Add(Me.lstfoldrTextBox)
        Me.TabPage2.Controls.Add(Me.thelastfile)
        Me.TabPage2.Controls.Add(Me.localregval)
        Me.TabPage2.Controls.Add(Me.txtTime)
        Me.TabPage2.Controls.Add(Me.curlanguagbox)
        Me.TabPage2.Controls.Add(Me.bytesBox)
        Me.TabPage2.Controls.Add(Me.mbsbox)
        Me.TabPage2.Controls.Add(Me.currntoprsystms)
        Me.TabPage2.Controls.Add(Me.countrycodeBox)
        Me.TabPage2.Controls.Add(Me.padtitle)
        Me.TabPage2.Controls.Add(Me.TextBox1)
        Me.TabPage2.Controls.Add(Me.otherexpire)
        Me.TabPage2.Controls.Add(Me.recentchanges)
        Me.TabPage2.Controls.Add(Me.expiryyear)
        Me.TabPage2.Controls.Add(Me.expiryday)
        Me.TabPage2.Controls.Add(Me.expirymonth)
        Me.TabPage2.Controls.Add(Me.releaseyear)
        Me.TabPage2.Controls.Add(Me.releaseday)
        Me.TabPage2.Controls.Add(Me.releasemonth)
        Me.TabPage2.Controls.Add(Me.expireswth)
        Me.TabPage2.Controls.Add(Me.expirecownt)
        Me.TabPage2.Controls.Add(Me.sysrequirements)
        Me.TabPage2.Controls.Add(Me.sizeinKbsbox)
        Me.TabPage2.Controls.Add(Me.costother)
        Me.TabPage2.Controls.Add(Me.costus)
        Me.TabPage2.Controls.Add(Me.versionnumber)
        Me.TabPage2.Controls.Add(Me.programnam)
        Me.TabPage2.Controls.Add(Me.Catclassbox)
        Me.TabPage2.Controls.Add(Me.Label70)
        Me.TabPage2.Controls.Add(Me.Label69)
        Me.TabPage2.Controls.Add(Me.Label67)
        Me.TabPage2.Controls.Add(Me.Label65)
        Me.TabPage2.Controls.Add(Me.ComboBox1)
        Me.TabPage2.Controls.Add(Me.Button1)
        Me.TabPage2.Controls.Add(Me.languge)
        Me.TabPage2.Controls.Add(Me.opersyschks)
        Me.TabPage2.Controls.Add(Me.currencyother)
        Me.TabPage2.Controls.Add(Me.InstsupComboBox)
        Me.TabPage2.Controls.Add(Me.relstatComboBox)
        Me.TabPage2.Controls.Add(Me.ReleaseTypeBox)
        Me.TabPage2.Controls.Add(Me.DateTimePicker1)
        Me.TabPage2.Controls.Add(Me.Label66)
        Me.TabPage2.Controls.Add(Me.Label45)
        Me.TabPage2.Controls.Add(Me.Label44)
        Me.TabPage2.Controls.Add(Me.nope)
        Me.TabPage2.Controls.Add(Me.yup)
        Me.TabPage2.Controls.Add(Me.Label42)
        Me.TabPage2.Controls.Add(Me.Label41)
        Me.TabPage2.Controls.Add(Me.Label40)
        Me.TabPage2.Controls.Add(Me.Label39)
        Me.TabPage2.Controls.Add(Me.Label38)
        Me.TabPage2.Controls.Add(Me.Label26)
        Me.TabPage2.Controls.Add(Me.Label25)
        Me.TabPage2.Controls.Add(Me.Label24)
        Me.TabPage2.Controls.Add(Me.Label23)
        Me.TabPage2.Controls.Add(Me.Label22)
        Me.TabPage2.Controls.Add(Me.Label21)
        Me.TabPage2.Controls.Add(Me.Label20)
        Me.TabPage2.Controls.Add(Me.Label19)
        Me.TabPage2.Controls.Add(Me.Label18)
        Me.TabPage2.Controls.Add(Me.Label17)
        Me.TabPage2.Controls.Add(Me.Label16)
        Me.TabPage2.Controls.Add(Me.paidBox)
        Me.TabPage2.Location = New System.Drawing.Point(4, 22)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(870, 531)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "Program Data"
        '
        'thelastfile
        '
        Me.thelastfile.Location = New System.Drawing.Point(280, 150)
        Me.thelastfile.Name = "thelastfile"
        Me.thelastfile.Size = New System.Drawing.Size(143, 20)
        Me.thelastfile.TabIndex = 101
        Me.thelastfile.TabStop = False
        Me.thelastfile.Visible = False
        '
        'localregval
        '
        Me.localregval.Location = New System.Drawing.Point(268, 106)
        Me.localregval.Name = "localregval"
        Me.localregval.Size = New System.Drawing.Size(143, 20)
        Me.localregval.TabIndex = 85
        Me.localregval.TabStop = False
        Me.localregval.Visible = False
        '
        'txtTime
        '
        Me.txtTime.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.txtTime.Location = New System.Drawing.Point(386, 46)
        Me.txtTime.Name = "txtTime"
        Me.txtTime.Size = New System.Drawing.Size(25, 20)
        Me.txtTime.TabIndex = 99
        Me.txtTime.Text = "0"
        Me.txtTime.Visible = False
        '
        'curlanguagbox
        '
        Me.curlanguagbox.BackColor = System.Drawing.Color.AliceBlue
        Me.curlanguagbox.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.curlanguagbox.ForeColor = System.Drawing.Color.SteelBlue
        Me.curlanguagbox.Location = New System.Drawing.Point(535, 484)
        Me.curlanguagbox.MaxLength = 300
        Me.curlanguagbox.Name = "curlanguagbox"
        Me.curlanguagbox.ReadOnly = True
        Me.curlanguagbox.Size = New System.Drawing.Size(221, 20)
        Me.curlanguagbox.TabIndex = 96
        '
        'bytesBox
        '
        Me.bytesBox.BackColor = System.Drawing.Color.AliceBlue
        Me.bytesBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.bytesBox.ForeColor = System.Drawing.Color.SteelBlue
        Me.bytesBox.Location = New System.Drawing.Point(268, 308)
        Me.bytesBox.Name = "bytesBox"
        Me.bytesBox.Size = New System.Drawing.Size(98, 20)
        Me.bytesBox.TabIndex = 93
        Me.bytesBox.Text = "MBs"
        '
        'mbsbox
        '
        Me.mbsbox.BackColor = System.Drawing.Color.AliceBlue
        Me.mbsbox.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mbsbox.ForeColor = System.Drawing.Color.SteelBlue
        Me.mbsbox.Location = New System.Drawing.Point(193, 308)
        Me.mbsbox.Name = "mbsbox"
        Me.mbsbox.Size = New System.Drawing.Size(66, 20)
        Me.mbsbox.TabIndex = 92
        Me.mbsbox.Text = "MBs"
        '
        'currntoprsystms
        '
        Me.currntoprsystms.BackColor = System.Drawing.Color.AliceBlue
        Me.currntoprsystms.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.currntoprsystms.ForeColor = System.Drawing.Color.SteelBlue
        Me.currntoprsystms.Location = New System.Drawing.Point(476, 446)
        Me.currntoprsystms.MaxLength = 500
        Me.currntoprsystms.Name = "currntoprsystms"
        Me.currntoprsystms.ReadOnly = True
        Me.currntoprsystms.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.currntoprsystms.Size = New System.Drawing.Size(339, 20)
        Me.currntoprsystms.TabIndex = 90
        '
        'countrycodeBox
        '
        Me.countrycodeBox.Location = New System.Drawing.Point(362, 210)
        Me.countrycodeBox.Name = "countrycodeBox"
        Me.countrycodeBox.Size = New System.Drawing.Size(28, 20)
        Me.countrycodeBox.TabIndex = 88
        Me.countrycodeBox.Visible = False
        '
        'padtitle
        '
        Me.padtitle.Location = New System.Drawing.Point(51, 505)
        Me.padtitle.Name = "padtitle"
        Me.padtitle.Size = New System.Drawing.Size(360, 20)
        Me.padtitle.TabIndex = 86
        Me.padtitle.Visible = False
        '
        'TextBox1
        '
        Me.TextBox1.Location = New System.Drawing.Point(6, 13)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(111, 20)
        Me.TextBox1.TabIndex = 85
        Me.TextBox1.Visible = False
        '
        'otherexpire
        '
        Me.otherexpire.BackColor = System.Drawing.Color.AliceBlue
        Me.otherexpire.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.otherexpire.ForeColor = System.Drawing.Color.SteelBlue
        Me.otherexpire.Location = New System.Drawing.Point(51, 461)
        Me.otherexpire.MaxLength = 500
        Me.otherexpire.Name = "otherexpire"
        Me.otherexpire.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.otherexpire.Size = New System.Drawing.Size(339, 20)
        Me.otherexpire.TabIndex = 70
        '
        'recentchanges
        '
        Me.recentchanges.BackColor = System.Drawing.Color.AliceBlue
        Me.recentchanges.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.recentchanges.ForeColor = System.Drawing.Color.SteelBlue
        Me.recentchanges.Location = New System.Drawing.Point(445, 69)
        Me.recentchanges.MaxLength = 400
        Me.recentchanges.Name = "recentchanges"
        Me.recentchanges.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.recentchanges.Size = New System.Drawing.Size(339, 20)
        Me.recentchanges.TabIndex = 69
        Me.recentchanges.Text = "Recent changes"
        '
        'expiryyear
        '
        Me.expiryyear.Location = New System.Drawing.Point(60, 292)
        Me.expiryyear.Name = "expiryyear"
        Me.expiryyear.Size = New System.Drawing.Size(28, 20)
        Me.expiryyear.TabIndex = 66
        Me.expiryyear.Visible = False
        '
        'expiryday
        '
        Me.expiryday.Location = New System.Drawing.Point(60, 253)
        Me.expiryday.Name = "expiryday"
        Me.expiryday.Size = New System.Drawing.Size(28, 20)
        Me.expiryday.TabIndex = 65
        Me.expiryday.Visible = False
        '
        'expirymonth
        '
        Me.expirymonth.Location = New System.Drawing.Point(6, 269)
        Me.expirymonth.Name = "expirymonth"
        Me.expirymonth.Size = New System.Drawing.Size(28, 20)
        Me.expirymonth.TabIndex = 64
        Me.expirymonth.Visible = False
        '
        'releaseyear
        '
        Me.releaseyear.Location = New System.Drawing.Point(40, 134)
        Me.releaseyear.Name = "releaseyear"
        Me.releaseyear.Size = New System.Drawing.Size(28, 20)
        Me.releaseyear.TabIndex = 55
        Me.releaseyear.Visible = False
        '
        'releaseday
        '
        Me.releaseday.Location = New System.Drawing.Point(40, 171)
        Me.releaseday.Name = "releaseday"
        Me.releaseday.Size = New System.Drawing.Size(28, 20)
        Me.releaseday.TabIndex = 54
        Me.releaseday.Visible = False
        '
        'releasemonth
        '
        Me.releasemonth.Location = New System.Drawing.Point(40, 210)
        Me.releasemonth.Name = "releasemonth"
        Me.releasemonth.Size = New System.Drawing.Size(28, 20)
        Me.releasemonth.TabIndex = 53
        Me.releasemonth.Visible = False
        '
        'expireswth
        '
        Me.expireswth.BackColor = System.Drawing.Color.AliceBlue
        Me.expireswth.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.expireswth.ForeColor = System.Drawing.Color.SteelBlue
        Me.expireswth.Location = New System.Drawing.Point(133, 411)
        Me.expireswth.Name = "expireswth"
        Me.expireswth.Size = New System.Drawing.Size(41, 20)
        Me.expireswth.TabIndex = 48
        Me.expireswth.Text = "Uses"
        '
        'expirecownt
        '
        Me.expirecownt.BackColor = System.Drawing.Color.AliceBlue
        Me.expirecownt.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.expirecownt.ForeColor = System.Drawing.Color.SteelBlue
        Me.expirecownt.Location = New System.Drawing.Point(219, 411)
        Me.expirecownt.Name = "expirecownt"
        Me.expirecownt.Size = New System.Drawing.Size(40, 20)
        Me.expirecownt.TabIndex = 47
        Me.expirecownt.Text = "25"
        '
        'sysrequirements
        '
        Me.sysrequirements.BackColor = System.Drawing.Color.AliceBlue
        Me.sysrequirements.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.sysrequirements.ForeColor = System.Drawing.Color.SteelBlue
        Me.sysrequirements.Location = New System.Drawing.Point(447, 107)
        Me.sysrequirements.MaxLength = 400
        Me.sysrequirements.Name = "sysrequirements"
        Me.sysrequirements.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.sysrequirements.Size = New System.Drawing.Size(337, 20)
        Me.sysrequirements.TabIndex = 41
        Me.sysrequirements.Text = "Required"
        '
        'sizeinKbsbox
        '
        Me.sizeinKbsbox.BackColor = System.Drawing.Color.AliceBlue
        Me.sizeinKbsbox.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.sizeinKbsbox.ForeColor = System.Drawing.Color.SteelBlue
        Me.sizeinKbsbox.Location = New System.Drawing.Point(121, 308)
        Me.sizeinKbsbox.Name = "sizeinKbsbox"
        Me.sizeinKbsbox.Size = New System.Drawing.Size(66, 20)
        Me.sizeinKbsbox.TabIndex = 34
        Me.sizeinKbsbox.Text = "Kbs"
        '
        'costother
        '
        Me.costother.BackColor = System.Drawing.Color.AliceBlue
        Me.costother.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.costother.ForeColor = System.Drawing.Color.SteelBlue
        Me.costother.Location = New System.Drawing.Point(121, 269)
        Me.costother.Name = "costother"
        Me.costother.Size = New System.Drawing.Size(78, 20)
        Me.costother.TabIndex = 33
        '
        'costus
        '
        Me.costus.BackColor = System.Drawing.Color.AliceBlue
        Me.costus.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.costus.ForeColor = System.Drawing.Color.SteelBlue
        Me.costus.Location = New System.Drawing.Point(121, 187)
        Me.costus.Name = "costus"
        Me.costus.Size = New System.Drawing.Size(138, 20)
        Me.costus.TabIndex = 30
        '
        'versionnumber
        '
        Me.versionnumber.BackColor = System.Drawing.Color.AliceBlue
        Me.versionnumber.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.versionnumber.ForeColor = System.Drawing.Color.SteelBlue
        Me.versionnumber.Location = New System.Drawing.Point(123, 66)
        Me.versionnumber.Name = "versionnumber"
        Me.versionnumber.Size = New System.Drawing.Size(93, 20)
        Me.versionnumber.TabIndex = 18
        '
        'programnam
        '
        Me.programnam.BackColor = System.Drawing.Color.AliceBlue
        Me.programnam.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.programnam.ForeColor = System.Drawing.Color.SteelBlue
        Me.programnam.Location = New System.Drawing.Point(121, 30)
        Me.programnam.MaxLength = 300
        Me.programnam.Name = "programnam"
        Me.programnam.Size = New System.Drawing.Size(225, 20)
        Me.programnam.TabIndex = 14
        '
        'Catclassbox
        '
        Me.Catclassbox.BackColor = System.Drawing.Color.AliceBlue
        Me.Catclassbox.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Catclassbox.ForeColor = System.Drawing.Color.SteelBlue
        Me.Catclassbox.FormattingEnabled = True
        Me.Catclassbox.Items.AddRange(New Object() {"Audio & Multimedia::Audio Encoders/Decoders", "Audio & Multimedia::Audio File Players", "Audio & Multimedia::Audio File Recorders", "Audio & Multimedia::CD Burners", "Audio & Multimedia::CD Players", "Audio & Multimedia::Multimedia Creation Tools", "Audio & Multimedia::Music Composers", "Audio & Multimedia::Other", "Audio & Multimedia::Presentation Tools", "Audio & Multimedia::Rippers & Converters", "Audio & Multimedia::Speech", "Audio & Multimedia::Video Tools", "Business::Accounting & Finance", "Business::Calculators & Converters", "Business::Databases & Tools", "Business::Helpdesk & Remote PC", "Business::Inventory & Barcoding", "Business::Investment Tools", "Business::Math & Scientific Tools", "Business::Office Suites & Tools", "Business::Other", "Business::Pims & Calendars", "Business::Project Management", "Business::Vertical Market Apps", "Communications::Chat & Instant Messaging", "Communications::Dial up & Connection Tools", "Communications::E-Mail Clients", "Communications::E-Mail List Management", "Communications::Fax Tools", "Communications::Newsgroup Clients", "Communications::Other Comms Tools", "Communications::Other E-mail Tools", "Communications::Pager Tools", "Communications::Telephony", "Communications::Web/Video Cams", "Desktop::Clocks & Alarms", "Desktop::Cursors & Fonts", "Desktop::Icons", "Desktop::Other", "Desktop::Screen Savers: Art", "Desktop::Screen Savers: Cartoons", "Desktop::Screen Savers: Nature", "Desktop::Screen Savers: Other", "Desktop::Screen Savers: People", "Desktop::Screen Savers: Science", "Desktop::Screen Savers: Seasonal", "Desktop::Screen Savers: Vehicles", "Desktop::Themes & Wallpaper", "Development::ActiveX", "Development::Basic,VB, VB DotNet", "Development::C / C++ / C#", "Development::Compilers & Interpreters", "Development::Components & Libraries", "Development::Debugging", "Development::Delphi", "Development::Help Tools", "Development::Install & Setup", "Development::Management & Distribution", "Development::Other", "Development::Source Editors", "Education::Computer", "Education::Dictionaries", "Education::Geography", "Education::Kids", "Education::Languages", "Education::Mathematics", "Education::Other", "Education::Reference Tools", "Education::Science", "Education::Teaching & Training Tools", "Games & Entertainment::Action", "Games & Entertainment::Adventure & Roleplay", "Games & Entertainment::Arcade", "Games & Entertainment::Board", "Games & Entertainment::Card", "Games & Entertainment::Casino & Gambling", "Games & Entertainment::Kids", "Games & Entertainment::Online Gaming", "Games & Entertainment::Other", "Games & Entertainment::Puzzle & Word Games", "Games & Entertainment::Simulation", "Games & Entertainment::Sports", "Games & Entertainment::Strategy & War Games", "Games & Entertainment::Tools & Editors", "Graphic Apps::Animation Tools", "Graphic Apps::CAD", "Graphic Apps::Converters & Optimizers", "Graphic Apps::Editors", "Graphic Apps::Font Tools", "Graphic Apps::Gallery & Cataloging", "Graphic Apps::Icon Tools", "Graphic Apps::Other", "Graphic Apps::Screen Capture", "Graphic Apps::Viewers", "Home & Hobby::Astrology/Biorythyms/Mystic", "Home & Hobby::Astronomy", "Home & Hobby::Cataloging", "Home & Hobby::Food & Drink", "Home & Hobby::Genealogy", "Home & Hobby::Health & Nutrition", "Home & Hobby::Other", "Home & Hobby::Personal Finance", "Home & Hobby::Personal Interest", "Home & Hobby::Recreation", "Home & Hobby::Religion", "Network & Internet::Ad Blockers", "Network & Internet::Browser Tools", "Network & Internet::Browsers", "Network & Internet::Download Managers", "Network & Internet::File Sharing/Peer to Peer", "Network & Internet::Ftp Clients", "Network & Internet::Network Monitoring", "Network & Internet::Other", "Network & Internet::Remote Computing", "Network & Internet::Search/Lookup Tools", "Network & Internet::Terminal & Telnet Clients", "Network & Internet::Timers & Time Synch", "Network & Internet::Trace & Ping Tools", "Security & Privacy::Access Control", "Security & Privacy::Anti-Spam & Anti-Spy", "Security & Privacy::Anti-Virus Tools", "Security & Privacy::Covert Surveillance", "Security & Privacy::Encryption Tools", "Security & Privacy::Other", "Security & Privacy::Password Tools", "Servers::Firewall & Proxy Servers", "Servers::FTP Servers", "Servers::Mail Servers", "Servers::News Servers", "Servers::Other Server Applications", "Servers::Telnet Servers", "Servers::Web Servers", "System Utilities::Automation Tools", "System Utilities::Backup & Restore", "System Utilities::Benchmarking", "System Utilities::Clipboard Tools", "System Utilities::File & Disk Management", "System Utilities::File Compression", "System Utilities::Launchers & Task Managers", "System Utilities::Other", "System Utilities::Printer", "System Utilities::Registry Tools", "System Utilities::Shell Tools", "System Utilities::System Maintenance", "System Utilities::Text/Document Editors", "Web Development::ASP & PHP", "Web Development::E-Commerce", "Web Development::Flash Tools", "Web Development::HTML Tools", "Web Development::Java & JavaScript", "Web Development::Log Analysers", "Web Development::Other", "Web Development::Site Administration", "Web Development::Wizards & Components", "Web Development::XML/CSS Tools"})
        Me.Catclassbox.Location = New System.Drawing.Point(445, 30)
        Me.Catclassbox.Name = "Catclassbox"
        Me.Catclassbox.Size = New System.Drawing.Size(339, 21)
        Me.Catclassbox.TabIndex = 98
        Me.Catclassbox.Text = "Category Select"
        '
        'Label70
        '
        Me.Label70.AutoSize = True
        Me.Label70.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label70.ForeColor = System.Drawing.Color.Snow
        Me.Label70.Location = New System.Drawing.Point(552, 469)
        Me.Label70.Name = "Label70"
        Me.Label70.Size = New System.Drawing.Size(171, 13)
        Me.Label70.TabIndex = 97
        Me.Label70.Text = "Currently Selected Language"
        '
        'Label69
        '
        Me.Label69.AutoSize = True
        Me.Label69.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label69.ForeColor = System.Drawing.Color.Snow
        Me.Label69.Location = New System.Drawing.Point(265, 292)
        Me.Label69.Name = "Label69"
        Me.Label69.Size = New System.Drawing.Size(80, 13)
        Me.Label69.TabIndex = 95
        Me.Label69.Text = "Size in Bytes"
        '
        'Label67
        '
        Me.Label67.AutoSize = True
        Me.Label67.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label67.ForeColor = System.Drawing.Color.Snow
        Me.Label67.Location = New System.Drawing.Point(190, 295)
        Me.Label67.Name = "Label67"
        Me.Label67.Size = New System.Drawing.Size(72, 13)
        Me.Label67.TabIndex = 94
        Me.Label67.Text = "Size in Mbs"
        '
        'Label65
        '
        Me.Label65.AutoSize = True
        Me.Label65.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label65.ForeColor = System.Drawing.Color.Snow
        Me.Label65.Location = New System.Drawing.Point(513, 430)
        Me.Label65.Name = "Label65"
        Me.Label65.Size = New System.Drawing.Size(220, 13)
        Me.Label65.TabIndex = 91
        Me.Label65.Text = "Currently Selected Operating Systems"
        '
        'ComboBox1
        '
        Me.ComboBox1.FormattingEnabled = True
        Me.ComboBox1.Items.AddRange(New Object() {"Android", "BlackBerry", "Handheld\/Mobile", "iPhone", "iPod", "iTouch", "Java", "Linux", "Linux Console", "Linux", "Gnome", "Linux GPL", "Linux Open Source", "Mac OS X", "Mac", "MS-DOS", "Netware", "OpenVMS", "Palm", "PocketPC", "Symbian", "Unix", "Win2000", "Win7 x32", "Win7x64", "Win98", "WinMobile", "WinServer", "WinVista", "WinVistax64", "WinXP", "Win98,2000", "Win98,2000,WinXP", "Win98,2000,WinXP,WinVista", "Win98,2000,Win7 x32,WinVista,WinXP", "Win98,2000,Win7 x32,WinVistax64,WinVista,WinXP", "WinXP,WinVista", "Win7 x32,WinVistax64", "Win7 x32,WinXP,WinVista", "Win7 x32,WinVistax64", "Win7 x32,WinVistax64,WinXP,WinVista"})
        Me.ComboBox1.Location = New System.Drawing.Point(6, 331)
        Me.ComboBox1.Name = "ComboBox1"
        Me.ComboBox1.Size = New System.Drawing.Size(82, 21)
        Me.ComboBox1.TabIndex = 89
        Me.ComboBox1.Visible = False
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(311, 169)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(1, 1)
        Me.Button1.TabIndex = 87
        Me.Button1.Text = "Button1"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'languge
        '
        Me.languge.BackColor = System.Drawing.Color.AliceBlue
        Me.languge.CheckOnClick = True
        Me.languge.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.languge.ForeColor = System.Drawing.Color.SteelBlue
        Me.languge.FormattingEnabled = True
        Me.languge.Items.AddRange(New Object() {"Abkhazian", "Afar", "Afrikaans", "Albanian", "Amharic", "Arabic", "Armenian", "Assamese", "Aymara", "Azerbaijani", "Bashkir", "Basque", "Bengali", "Bhutani", "Bihari", "Bislama", "Breton", "Bulgarian", "Burmese", "Byelorussian", "Cambodian", "Catalan", "Chinese", "ChineseSimplified", "ChineseTraditional", "Corsican", "Croatian", "Czech", "Danish", "Dutch", "English", "Esperanto", "Estonian", "Faeroese", "Fiji", "Finnish", "French", "Frisian", "Gaelic", "Galician", "Georgian", "German", "Greek", "Greenlandic", "Guarani", "Gujarati", "Hausa", "Hebrew", "Hindi", "Hungarian", "Icelandic", "Indonesian", "Interlingua", "Interlingue", "Inupiak", "Irish", "Italian", "Japanese", "Javanese", "Kannada", "Kashmiri", "Kazakh", "Kinyarwanda", "Kirghiz", "Kirundi", "Korean", "Kurdish", "Laothian", "Latin", "Latvian", "Lingala", "Lithuanian", "Macedonian", "Malagasy", "Malay", "Malayalam", "Maltese", "Maori", "Marathi", "Moldavian", "Mongolian", "Nauru", "Nepali", "Norwegian", "Occitan", "Oriya", "Oromo", "Pashto", "Persian", "Polish", "Portuguese", "Punjabi", "Quechua", "Rhaeto-Romance", "Romanian", "Russian", "Samoan", "Sangro", "Sanskrit", "Serbian", "Serbo-Croatian", "Sesotho", "Setswana", "Shona", "Sindhi", "Singhalese", "Siswati", "Slovak", "Slovenian", "Somali", "Spanish", "Sudanese", "Swahili", "Swedish", "Tagalog", "Tajik", "Tamil", "Tatar", "Telugu", "Thai", "Tibetan", "Tigrinya", "Tonga", "Tsonga", "Turkish", "Turkmen", "Twi", "Ukrainian", "Urdu", "Uzbek", "Vietnamese", "Volapuk", "Welsh", "Wolof", "Xhosa", "Yiddish", "Yoruba", "Zulu", ""})
        Me.languge.Location = New System.Drawing.Point(644, 153)
        Me.languge.Name = "languge"
        Me.languge.Size = New System.Drawing.Size(171, 274)
        Me.languge.TabIndex = 81
        '
        'opersyschks
        '
        Me.opersyschks.BackColor = System.Drawing.Color.AliceBlue
        Me.opersyschks.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.opersyschks.ForeColor = System.Drawing.Color.SteelBlue
        Me.opersyschks.FormattingEnabled = True
        Me.opersyschks.Items.AddRange(New Object() {"Android", "BlackBerry", "Handheld\/Mobile", "iPhone", "iPod", "iTouch", "Java", "Linux", "Linux Console", "Linux Gnome", "Linux GPL", "Linux Open Source", "Mac OS X", "Mac", "MS-DOS", "Netware", "OpenVMS", "Palm", "PocketPC", "Symbian", "Unix", "Win2000", "Win7 x32", "Win7 x64", "Win8 x32", "Win8 x64", "Win98", "WinMobile", "WinServer", "WinVista", "WinVistax64", "WinXP"})
        Me.opersyschks.Location = New System.Drawing.Point(445, 150)
        Me.opersyschks.Name = "opersyschks"
        Me.opersyschks.Size = New System.Drawing.Size(171, 274)
        Me.opersyschks.TabIndex = 80
        '
        'currencyother
        '
        Me.currencyother.AccessibleRole = System.Windows.Forms.AccessibleRole.ComboBox
        Me.currencyother.BackColor = System.Drawing.Color.AliceBlue
        Me.currencyother.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.currencyother.ForeColor = System.Drawing.Color.SteelBlue
        Me.currencyother.FormattingEnabled = True
        Me.currencyother.Items.AddRange(New Object() {"AED " & vbTab & "United Arab Emirates, Dirhams", "AFN " & vbTab & "Afghanistan, Afghanis", "ALL " & vbTab & "Albania, Leke", "AMD " & vbTab & "Armenia, Drams", "ANG " & vbTab & "Netherlands Antilles, Guilders (also called Florins)", "AOA " & vbTab & "Angola, Kwanza", "ARS " & vbTab & "Argentina, Pesos", "AUD " & vbTab & "Australia, Dollars", "AWG " & vbTab & "Aruba, Guilders (also called Florins)", "AZN " & vbTab & "Azerbaijan, New Manats", "BAM " & vbTab & "Bosnia and Herzegovina, Convertible Marka", "BBD " & vbTab & "Barbados, Dollars", "BDT " & vbTab & "Bangladesh, Taka", "BGN " & vbTab & "Bulgaria, Leva", "BHD " & vbTab & "Bahrain, Dinars", "BIF " & vbTab & "Burundi, Francs", "BMD " & vbTab & "Bermuda, Dollars", "BND " & vbTab & "Brunei Darussalam, Dollars", "BOB " & vbTab & "Bolivia, Bolivianos", "BRL " & vbTab & "Brazil, Brazil Real", "BSD " & vbTab & "Bahamas, Dollars", "BTN " & vbTab & "Bhutan, Ngultrum", "BWP " & vbTab & "Botswana, Pulas", "BYR " & vbTab & "Belarus, Rubles", "BZD " & vbTab & "Belize, Dollars", "CAD " & vbTab & "Canada, Dollars", "CDF " & vbTab & "Congo/Kinshasa, Congolese Francs", "CHF " & vbTab & "Switzerland, Francs", "CLP " & vbTab & "Chile, Pesos", "CNY " & vbTab & "China, Yuan Renminbi", "COP " & vbTab & "Colombia, Pesos", "CRC " & vbTab & "Costa Rica, Colones", "CUP " & vbTab & "Cuba, Pesos", "CVE " & vbTab & "Cape Verde, Escudos", "CYP " & vbTab & "Cyprus, Pounds (expires 2008-Jan-31)", "CZK " & vbTab & "Czech Republic, Koruny", "DJF " & vbTab & "Djibouti, Francs", "DKK " & vbTab & "Denmark, Kroner", "DOP " & vbTab & "Dominican Republic, Pesos", "DZD " & vbTab & "Algeria, Algeria Dinars", "EGP " & vbTab & "Egypt, Pounds", "ERN " & vbTab & "Eritrea, Nakfa", "ETB " & vbTab & "Ethiopia, Birr", "EUR " & vbTab & "Euro Member Countries, Euro", "FJD " & vbTab & "Fiji, Dollars", "FKP " & vbTab & "Falkland Islands (Malvinas), Pounds", "GBP " & vbTab & "United Kingdom, Pounds", "GEL " & vbTab & "Georgia, Lari", "GGP " & vbTab & "Guernsey, Pounds", "GHS " & vbTab & "Ghana, Cedis", "GIP " & vbTab & "Gibraltar, Pounds", "GMD " & vbTab & "Gambia, Dalasi", "GNF " & vbTab & "Guinea, Francs", "GTQ " & vbTab & "Guatemala, Quetzales", "GYD " & vbTab & "Guyana, Dollars", "HKD " & vbTab & "Hong Kong, Dollars", "HNL " & vbTab & "Honduras, Lempiras", "HRK " & vbTab & "Croatia, Kuna", "HTG " & vbTab & "Haiti, Gourdes", "HUF " & vbTab & "Hungary, Forint", "IDR " & vbTab & "Indonesia, Rupiahs", "ILS " & vbTab & "Israel, New Shekels", "IMP " & vbTab & "Isle of Man, Pounds", "INR " & vbTab & "India, Rupees", "IQD " & vbTab & "Iraq, Dinars", "IRR " & vbTab & "Iran, Rials", "ISK " & vbTab & "Iceland, Kronur", "JEP " & vbTab & "Jersey, Pounds", "JMD " & vbTab & "Jamaica, Dollars", "JOD " & vbTab & "Jordan, Dinars", "JPY " & vbTab & "Japan, Yen", "KES " & vbTab & "Kenya, Shillings", "KGS " & vbTab & "Kyrgyzstan, Soms", "KHR " & vbTab & "Cambodia, Riels", "KMF " & vbTab & "Comoros, Francs", "KPW " & vbTab & "Korea (North), Won", "KRW " & vbTab & "Korea (South), Won", "KWD " & vbTab & "Kuwait, Dinars", "KYD " & vbTab & "Cayman Islands, Dollars", "KZT " & vbTab & "Kazakhstan, Tenge", "LAK " & vbTab & "Laos, Kips", "LBP " & vbTab & "Lebanon, Pounds", "LKR " & vbTab & "Sri Lanka, Rupees", "LRD " & vbTab & "Liberia, Dollars", "LSL " & vbTab & "Lesotho, Maloti", "LTL " & vbTab & "Lithuania, Litai", "LVL " & vbTab & "Latvia, Lati", "LYD " & vbTab & "Libya, Dinars", "MAD " & vbTab & "Morocco, Dirhams", "MDL " & vbTab & "Moldova, Lei", "MGA " & vbTab & "Madagascar, Ariary", "MKD " & vbTab & "Macedonia, Denars", "MMK " & vbTab & "Myanmar (Burma), Kyats", "MNT " & vbTab & "Mongolia, Tugriks", "MOP " & vbTab & "Macau, Patacas", "MRO " & vbTab & "Mauritania, Ouguiyas", "MTL " & vbTab & "Malta, Liri (expires 2008-Jan-31)", "MUR " & vbTab & "Mauritius, Rupees", "MVR " & vbTab & "Maldives (Maldive Islands), Rufiyaa", "MWK " & vbTab & "Malawi, Kwachas", "MXN " & vbTab & "Mexico, Pesos", "MYR " & vbTab & "Malaysia, Ringgits", "MZN " & vbTab & "Mozambique, Meticais", "NAD " & vbTab & "Namibia, Dollars", "NGN " & vbTab & "Nigeria, Nairas", "NIO " & vbTab & "Nicaragua, Cordobas", "NOK " & vbTab & "Norway, Krone", "NPR " & vbTab & "Nepal, Nepal Rupees", "NZD " & vbTab & "New Zealand, Dollars", "OMR " & vbTab & "Oman, Rials", "PAB " & vbTab & "Panama, Balboa", "PEN " & vbTab & "Peru, Nuevos Soles", "PGK " & vbTab & "Papua New Guinea, Kina", "PHP " & vbTab & "Philippines, Pesos", "PKR " & vbTab & "Pakistan, Rupees", "PLN " & vbTab & "Poland, Zlotych", "PYG " & vbTab & "Paraguay, Guarani", "QAR " & vbTab & "Qatar, Rials", "RON " & vbTab & "Romania, New Lei", "RSD " & vbTab & "Serbia, Dinars", "RUB " & vbTab & "Russia, Rubles", "RWF " & vbTab & "Rwanda, Rwanda Francs", "SAR " & vbTab & "Saudi Arabia, Riyals", "SBD " & vbTab & "Solomon Islands, Dollars", "SCR " & vbTab & "Seychelles, Rupees", "SDG " & vbTab & "Sudan, Pounds", "SEK " & vbTab & "Sweden, Kronor", "SGD " & vbTab & "Singapore, Dollars", "SHP " & vbTab & "Saint Helena, Pounds", "SLL " & vbTab & "Sierra Leone, Leones", "SOS " & vbTab & "Somalia, Shillings", "SPL " & vbTab & "Seborga, Luigini", "SRD " & vbTab & "Suriname, Dollars", "STD " & vbTab & "São Tome and Principe, Dobras", "SVC " & vbTab & "El Salvador, Colones", "SYP " & vbTab & "Syria, Pounds", "SZL " & vbTab & "Swaziland, Emalangeni", "THB " & vbTab & "Thailand, Baht", "TJS " & vbTab & "Tajikistan, Somoni", "TMM " & vbTab & "Turkmenistan, Manats", "TND " & vbTab & "Tunisia, Dinars", "TOP " & vbTab & "Tonga, Pa'anga", "TRY " & vbTab & "Turkey, New Lira", "TTD " & vbTab & "Trinidad and Tobago, Dollars", "TVD " & vbTab & "Tuvalu, Tuvalu Dollars", "TWD " & vbTab & "Taiwan, New Dollars", "TZS " & vbTab & "Tanzania, Shillings", "UAH " & vbTab & "Ukraine, Hryvnia", "UGX " & vbTab & "Uganda, Shillings", "USD " & vbTab & "United States of America, Dollars", "UYU " & vbTab & "Uruguay, Pesos", "UZS " & vbTab & "Uzbekistan, Sums", "VEB " & vbTab & "Venezuela, Bolivares (expires 2008-Jun-30)", "VEF " & vbTab & "Venezuela, Bolivares Fuertes", "VND " & vbTab & "Viet Nam, Dong", "VUV " & vbTab & "Vanuatu, Vatu", "WST " & vbTab & "Samoa, Tala", "XAF " & vbTab & "Communauté Financière Africaine BEAC, Francs", "XAG " & vbTab & "Silver, Ounces", "XAU " & vbTab & "Gold, Ounces", "XCD " & vbTab & "East Caribbean Dollars", "XDR " & vbTab & "International Monetary Fund (IMF) Special Drawing Rights", "XOF " & vbTab & "Communauté Financière Africaine BCEAO, Francs", "XPD " & vbTab & "Palladium Ounces", "XPF " & vbTab & "Comptoirs Français du Pacifique Francs", "XPT " & vbTab & "Platinum, Ounces", "YER " & vbTab & "Yemen, Rials", "ZAR " & vbTab & "South Africa, Rand", "ZMK " & vbTab & "Zambia, Kwacha", "ZWD " & vbTab & "Zimbabwe, Zimbabwe Dollars"})
        Me.currencyother.Location = New System.Drawing.Point(121, 229)
        Me.currencyother.Name = "currencyother"
        Me.currencyother.Size = New System.Drawing.Size(225, 21)
        Me.currencyother.TabIndex = 78
        '
        'InstsupComboBox
        '
        Me.InstsupComboBox.BackColor = System.Drawing.Color.AliceBlue
        Me.InstsupComboBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.InstsupComboBox.ForeColor = System.Drawing.Color.SteelBlue
        Me.InstsupComboBox.FormattingEnabled = True
        Me.InstsupComboBox.Items.AddRange(New Object() {"Install Only", "Install and Uninstall", "Uninstall Only", "No support"})
        Me.InstsupComboBox.Location = New System.Drawing.Point(121, 347)
        Me.InstsupComboBox.Name = "InstsupComboBox"
        Me.InstsupComboBox.Size = New System.Drawing.Size(167, 21)
        Me.InstsupComboBox.TabIndex = 77
        Me.InstsupComboBox.Text = "Support Select  "
        '
        'relstatComboBox
        '
        Me.relstatComboBox.BackColor = System.Drawing.Color.AliceBlue
        Me.relstatComboBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.relstatComboBox.ForeColor = System.Drawing.Color.SteelBlue
        Me.relstatComboBox.FormattingEnabled = True
        Me.relstatComboBox.Items.AddRange(New Object() {"Alpha", "Beta", "Major Update", "Minor Update", "New Release"})
        Me.relstatComboBox.Location = New System.Drawing.Point(121, 146)
        Me.relstatComboBox.Name = "relstatComboBox"
        Me.relstatComboBox.Size = New System.Drawing.Size(138, 21)
        Me.relstatComboBox.TabIndex = 75
        Me.relstatComboBox.Text = "Release Status"
        '
        'ReleaseTypeBox
        '
        Me.ReleaseTypeBox.BackColor = System.Drawing.Color.AliceBlue
        Me.ReleaseTypeBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ReleaseTypeBox.ForeColor = System.Drawing.Color.SteelBlue
        Me.ReleaseTypeBox.FormattingEnabled = True
        Me.ReleaseTypeBox.Items.AddRange(New Object() {"Commercial", "Data", "Demo", "Freeware", "Shareware", "Trialware"})
        Me.ReleaseTypeBox.Location = New System.Drawing.Point(121, 106)
        Me.ReleaseTypeBox.Name = "ReleaseTypeBox"
        Me.ReleaseTypeBox.Size = New System.Drawing.Size(138, 21)
        Me.ReleaseTypeBox.TabIndex = 74
        Me.ReleaseTypeBox.Text = "Software Type Select"
        '
        'DateTimePicker1
        '
        Me.DateTimePicker1.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.DateTimePicker1.Location = New System.Drawing.Point(249, 66)
        Me.DateTimePicker1.Name = "DateTimePicker1"
        Me.DateTimePicker1.Size = New System.Drawing.Size(95, 20)
        Me.DateTimePicker1.TabIndex = 73
        '
        'Label66
        '
        Me.Label66.AutoSize = True
        Me.Label66.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label66.ForeColor = System.Drawing.Color.Snow
        Me.Label66.Location = New System.Drawing.Point(120, 395)
        Me.Label66.Name = "Label66"
        Me.Label66.Size = New System.Drawing.Size(69, 13)
        Me.Label66.TabIndex = 71
        Me.Label66.Text = "Days/Uses"
        '
        'Label45
        '
        Me.Label45.AutoSize = True
        Me.Label45.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label45.ForeColor = System.Drawing.Color.Snow
        Me.Label45.Location = New System.Drawing.Point(76, 445)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(290, 13)
        Me.Label45.TabIndex = 52
        Me.Label45.Text = "Explain other Expiration Information:(If applicable)"
        '
        'Label44
        '
        Me.Label44.AutoSize = True
        Me.Label44.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label44.ForeColor = System.Drawing.Color.Snow
        Me.Label44.Location = New System.Drawing.Point(216, 395)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(58, 13)
        Me.Label44.TabIndex = 50
        Me.Label44.Text = " Number "
        '
        'nope
        '
        Me.nope.AutoSize = True
        Me.nope.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.nope.ForeColor = System.Drawing.Color.Snow
        Me.nope.Location = New System.Drawing.Point(293, 371)
        Me.nope.Name = "nope"
        Me.nope.Size = New System.Drawing.Size(41, 17)
        Me.nope.TabIndex = 46
        Me.nope.TabStop = True
        Me.nope.Text = "No"
        Me.nope.UseVisualStyleBackColor = True
        '
        'yup
        '
        Me.yup.AutoSize = True
        Me.yup.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.yup.ForeColor = System.Drawing.Color.Snow
        Me.yup.Location = New System.Drawing.Point(241, 371)
        Me.yup.Name = "yup"
        Me.yup.Size = New System.Drawing.Size(46, 17)
        Me.yup.TabIndex = 45
        Me.yup.TabStop = True
        Me.yup.Text = "Yes"
        Me.yup.UseVisualStyleBackColor = True
        '
        'Label42
        '
        Me.Label42.AutoSize = True
        Me.Label42.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label42.ForeColor = System.Drawing.Color.Snow
        Me.Label42.Location = New System.Drawing.Point(120, 371)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(115, 13)
        Me.Label42.TabIndex = 44
        Me.Label42.Text = "Has Expiration Info"
        '
        'Label41
        '
        Me.Label41.AutoSize = True
        Me.Label41.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label41.ForeColor = System.Drawing.Color.Snow
        Me.Label41.Location = New System.Drawing.Point(445, 134)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(152, 13)
        Me.Label41.TabIndex = 43
        Me.Label41.Text = "Select Operating Systems"
        '
        'Label40
        '
        Me.Label40.AutoSize = True
        Me.Label40.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label40.ForeColor = System.Drawing.Color.Snow
        Me.Label40.Location = New System.Drawing.Point(444, 92)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(144, 13)
        Me.Label40.TabIndex = 40
        Me.Label40.Text = "Additional Requirements"
        '
        'Label39
        '
        Me.Label39.AutoSize = True
        Me.Label39.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label39.ForeColor = System.Drawing.Color.Snow
        Me.Label39.Location = New System.Drawing.Point(442, 53)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(73, 13)
        Me.Label39.TabIndex = 39
        Me.Label39.Text = "What's new"
        '
        'Label38
        '
        Me.Label38.AutoSize = True
        Me.Label38.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label38.ForeColor = System.Drawing.Color.Snow
        Me.Label38.Location = New System.Drawing.Point(444, 13)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(61, 13)
        Me.Label38.TabIndex = 38
        Me.Label38.Text = "Category "
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label26.ForeColor = System.Drawing.Color.Snow
        Me.Label26.Location = New System.Drawing.Point(120, 331)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(89, 13)
        Me.Label26.TabIndex = 29
        Me.Label26.Text = "Install Support"
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label25.ForeColor = System.Drawing.Color.Snow
        Me.Label25.Location = New System.Drawing.Point(120, 253)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(67, 13)
        Me.Label25.TabIndex = 28
        Me.Label25.Text = "Cost Other"
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label24.ForeColor = System.Drawing.Color.Snow
        Me.Label24.Location = New System.Drawing.Point(117, 295)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(70, 13)
        Me.Label24.TabIndex = 27
        Me.Label24.Text = "Size in Kbs"
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label23.ForeColor = System.Drawing.Color.Snow
        Me.Label23.Location = New System.Drawing.Point(641, 137)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(103, 13)
        Me.Label23.TabIndex = 26
        Me.Label23.Text = "Select Language"
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label22.ForeColor = System.Drawing.Color.Snow
        Me.Label22.Location = New System.Drawing.Point(118, 213)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(96, 13)
        Me.Label22.TabIndex = 25
        Me.Label22.Text = "Currency Other "
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label21.ForeColor = System.Drawing.Color.Snow
        Me.Label21.Location = New System.Drawing.Point(118, 171)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(141, 13)
        Me.Label21.TabIndex = 24
        Me.Label21.Text = "Cost U.S (Decimal only)"
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label20.ForeColor = System.Drawing.Color.Snow
        Me.Label20.Location = New System.Drawing.Point(120, 53)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(96, 13)
        Me.Label20.TabIndex = 23
        Me.Label20.Text = "Version Number"
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label19.ForeColor = System.Drawing.Color.Snow
        Me.Label19.Location = New System.Drawing.Point(246, 53)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(84, 13)
        Me.Label19.TabIndex = 22
        Me.Label19.Text = "Release Date"
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.ForeColor = System.Drawing.Color.Snow
        Me.Label18.Location = New System.Drawing.Point(120, 89)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(89, 13)
        Me.Label18.TabIndex = 21
        Me.Label18.Text = "Software Type"
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.ForeColor = System.Drawing.Color.Snow
        Me.Label17.Location = New System.Drawing.Point(120, 130)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(93, 13)
        Me.Label17.TabIndex = 20
        Me.Label17.Text = "Release Status"
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.ForeColor = System.Drawing.Color.Snow
        Me.Label16.Location = New System.Drawing.Point(118, 13)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(89, 13)
        Me.Label16.TabIndex = 19
        Me.Label16.Text = "Program Name"
        '
        'paidBox
        '
        Me.paidBox.AutoSize = True
        Me.paidBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.paidBox.ForeColor = System.Drawing.SystemColors.ButtonFace
        Me.paidBox.Location = New System.Drawing.Point(17, 85)
        Me.paidBox.Name = "paidBox"
        Me.paidBox.Size = New System.Drawing.Size(71, 17)
        Me.paidBox.TabIndex = 100
        Me.paidBox.Text = "paidBox"
        Me.paidBox.UseVisualStyleBackColor = True
        Me.paidBox.Visible = False
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Controls.Add(Me.TabPage3)
        Me.TabControl1.Controls.Add(Me.TabPage4)
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage6)
        Me.TabControl1.Controls.Add(Me.TabPage8)
        Me.TabControl1.Controls.Add(Me.TabPage5)
        Me.TabControl1.Controls.Add(Me.TabPage7)
        Me.TabControl1.Controls.Add(Me.TabPage9)
        Me.TabControl1.Location = New System.Drawing.Point(137, 51)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(878, 557)
        Me.TabControl1.TabIndex = 3
        '
        'datusedTextBox
        '
        Me.datusedTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.datusedTextBox.Location = New System.Drawing.Point(878, 41)
        Me.datusedTextBox.Name = "datusedTextBox"
        Me.datusedTextBox.Size = New System.Drawing.Size(123, 20)
        Me.datusedTextBox.TabIndex = 166
        Me.datusedTextBox.Visible = False
        '
        'dattdyTextBox
        '
        Me.dattdyTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.dattdyTextBox.Location = New System.Drawing.Point(878, 12)
        Me.dattdyTextBox.Name = "dattdyTextBox"
        Me.dattdyTextBox.Size = New System.Drawing.Size(123, 20)
        Me.dattdyTextBox.TabIndex = 165
        Me.dattdyTextBox.Visible = False
        '
        'haltCheckBox
        '
        Me.haltCheckBox.AutoSize = True
        Me.haltCheckBox.Location = New System.Drawing.Point(31, 139)
        Me.haltCheckBox.Name = "haltCheckBox"
        Me.haltCheckBox.Size = New System.Drawing.Size(92, 17)
        Me.haltCheckBox.TabIndex = 167
        Me.haltCheckBox.Text = "haltCheckBox"
        Me.haltCheckBox.UseVisualStyleBackColor = True
        Me.haltCheckBox.Visible = False
        '
        'thexmlbox
        '
        Me.thexmlbox.Location = New System.Drawing.Point(12, 421)
        Me.thexmlbox.Name = "thexmlbox"
        Me.thexmlbox.Size = New System.Drawing.Size(111, 20)
        Me.thexmlbox.TabIndex = 168
        Me.thexmlbox.Visible = False
        '
        'lstfoldrTextBox
        '
        Me.lstfoldrTextBox.Location = New System.Drawing.Point(312, 4)
        Me.lstfoldrTextBox.Name = "lstfoldrTextBox"
        Me.lstfoldrTextBox.Size = New System.Drawing.Size(111, 20)
        Me.lstfoldrTextBox.TabIndex = 102
        Me.lstfoldrTextBox.Visible = False
        '
        'Paddata
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.HotTrack
        Me.ClientSize = New System.Drawing.Size(1115, 658)
        Me.Controls.Add(Me.thexmlbox)
        Me.Controls.Add(Me.haltCheckBox)
        Me.Controls.Add(Me.datusedTextBox)
        Me.Controls.Add(Me.dattdyTextBox)
        Me.Controls.Add(Me.MenuStrip1)
        Me.Controls.Add(Me.TabControl1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "Paddata"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Ixravo XML Pad File Creator"
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.TabPage9.ResumeLayout(False)
        Me.TabPage7.ResumeLayout(False)
        Me.TabPage7.PerformLayout()
        Me.TabPage5.ResumeLayout(False)
        Me.TabPage5.PerformLayout()
        Me.TabPage8.ResumeLayout(False)
        Me.TabPage8.PerformLayout()
        Me.TabPage6.ResumeLayout(False)
        Me.TabPage6.PerformLayout()
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage1.PerformLayout()
        Me.TabPage4.ResumeLayout(False)
        Me.TabPage4.PerformLayout()
        Me.TabPage3.ResumeLayout(False)
        Me.TabPage3.PerformLayout()
        Me.TabPage2.ResumeLayout(False)
        Me.TabPage2.PerformLayout()
        Me.TabControl1.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
