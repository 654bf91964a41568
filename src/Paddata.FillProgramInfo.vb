' Fills the form's program-information controls from the XML file whose location is in padtitle,
' one element per method. Each method opens its own reader over that file, skips whitespace and
' steps past the first two nodes. It then keeps searching forward for its element, so if the
' element appears more than once, the last usable value read is kept. Most values go straight into
' a text box, while the release date parts, currency code and program type also set a date picker
' and two list selections. filltheyear reads the month and day boxes, so fillthemonth and
' filltheday must run before it.
Imports System.Xml
Partial Public Class Paddata
	Inherits System.Windows.Forms.Form

	Public Sub fillprgrmname()
		Using reader As New XmlTextReader(padtitle.Text)
		reader.WhitespaceHandling = WhitespaceHandling.None
		reader.Read()
		reader.Read()
		While reader.EOF = False
			reader.Read()
			' Reaching a node that is not a start element ends the search; because the Using block
			' wraps the loop, Exit Sub still closes the reader.
			If reader.IsStartElement = False Then Exit Sub
			reader.Read()
			' When the element is not found, ReadToFollowing leaves the reader at end of file, so
			' ReadInnerXml yields an empty string, the check below skips it, and the loop ends.
			reader.ReadToFollowing("Program_Name")
			' An empty tag such as <Program_Name/> stops the search and leaves the box unchanged.
			If reader.IsEmptyElement Then Exit Sub
			Dim value = Net.WebUtility.HtmlDecode(reader.ReadInnerXml)
			If Not value = "" And Not value = "True" Then
				programnam.Text = value
			End If
		End While
		End Using
	End Sub
	Public Sub fillprgramvrsn()
		Using reader As New XmlTextReader(padtitle.Text)
		reader.WhitespaceHandling = WhitespaceHandling.None
		reader.Read()
		reader.Read()
		While reader.EOF = False
			reader.Read()
			If reader.IsStartElement = False Then Exit Sub
			reader.Read()
			reader.ReadToFollowing("Program_Version")
			If reader.IsEmptyElement Then Exit Sub
			Dim value = Net.WebUtility.HtmlDecode(reader.ReadInnerXml)
			'Also reading the term "True" and blank nodes as a start element
			If Not value = "" And Not value = "True" Then
				versionnumber.Text = value
			End If
		End While
		End Using
	End Sub

	Public Sub fillthemonth()
		Using reader As New XmlTextReader(padtitle.Text)
		reader.WhitespaceHandling = WhitespaceHandling.None
		reader.Read()
		reader.Read()
		While reader.EOF = False
			reader.Read()
			If reader.IsStartElement = False Then Exit Sub
			reader.Read()
			reader.ReadToFollowing("Program_Release_Month")
			' The EOF test is needed here because ReadElementString, unlike ReadInnerXml, throws
			' when no element is under the reader.
			If reader.IsEmptyElement Or reader.EOF Then Exit Sub
			Dim value = reader.ReadElementString("Program_Release_Month")
			' A leading zero is dropped by keeping only the last character, so "07" becomes "7" in
			' the date string filltheyear builds.
			If Strings.Left(value, 1) = "0" Then value = Strings.Right(value, 1)
			releasemonth.Text = value
		End While
		End Using
	End Sub
	Public Sub filltheday()
		Using reader As New XmlTextReader(padtitle.Text)
		reader.WhitespaceHandling = WhitespaceHandling.None
		reader.Read()
		reader.Read()
		While reader.EOF = False
			reader.Read()
			If reader.IsStartElement = False Then Exit Sub
			reader.Read()
			reader.ReadToFollowing("Program_Release_Day")
			If reader.IsEmptyElement Or reader.EOF Then Exit Sub
			Dim value = reader.ReadElementString("Program_Release_Day")
			If Strings.Left(value, 1) = "0" Then value = Strings.Right(value, 1)
			releaseday.Text = value
		End While
		End Using
	End Sub
	Public Sub filltheyear()
		Using reader As New XmlTextReader(padtitle.Text)
		reader.WhitespaceHandling = WhitespaceHandling.None
		reader.Read()
		reader.Read()
		While reader.EOF = False
			reader.Read()
			' Exit While here and at end of file still lets the date be built; only an empty year
			' tag skips it.
			If reader.IsStartElement = False Then Exit While
			reader.Read()
			reader.ReadToFollowing("Program_Release_Year")
			If reader.IsEmptyElement Then Exit Sub
			If reader.EOF Then Exit While
			Dim value = reader.ReadElementString("Program_Release_Year")
			releaseyear.Text = value
		End While
		' The date is built in month/day/year order from the boxes, so fillthemonth and filltheday
		' must run before this. It is read in that order whatever the culture, and text that is no
		' date, such as an empty box, leaves the picker unchanged.
		Dim dtmdy As String = releasemonth.Text.ToString & "/" & releaseday.Text.ToString & "/" & releaseyear.Text.ToString
		Dim released As Date
		'relocate the datepicker to the datetime in Program_Release_Year and Program_Release_Month and Program_Release_Day
		If Date.TryParse(dtmdy, Globalization.CultureInfo.InvariantCulture, Globalization.DateTimeStyles.None, released) Then DateTimePicker1.Value = released
		End Using
	End Sub
	Public Sub fillusdollrs()
		Using reader As New XmlTextReader(padtitle.Text)
		reader.WhitespaceHandling = WhitespaceHandling.None
		reader.Read()
		reader.Read()
		While reader.EOF = False
			reader.Read()
			If reader.IsStartElement = False Then Exit Sub
			reader.Read()
			reader.ReadToFollowing("Program_Cost_Dollars")
			If reader.IsEmptyElement Then Exit Sub
			Dim value = Net.WebUtility.HtmlDecode(reader.ReadInnerXml)
			'Also reading the term "True" and blank nodes as a start element
			If Not value = "" And Not value = "True" Then
				costus.Text = value
			End If
		End While
		End Using
	End Sub
	Public Sub fillothrcrrncy()
		Using reader As New XmlTextReader(padtitle.Text)
		reader.WhitespaceHandling = WhitespaceHandling.None
		reader.Read()
		reader.Read()
		While reader.EOF = False
			reader.Read()
			' Exit While lets the list matching below run, while an empty code tag exits the
			' method and skips it.
			If reader.IsStartElement = False Then Exit While
			reader.Read()
			reader.ReadToFollowing("Program_Cost_Other_Code")
			If reader.IsEmptyElement Then Exit Sub
			Dim value = Net.WebUtility.HtmlDecode(reader.ReadInnerXml)
			countrycodeBox.Text = value
		End While
		' x follows the position of the current item, starting at -1 so the first pass reads item
		' 0. The first item whose first three characters equal the code box text is selected, so
		' code EUR selects an item beginning EUR. With no match, the selection stays as it was.
		Dim x As Integer = -1
		For Each value As String In currencyother.Items
			Dim code As String = countrycodeBox.Text
			x += 1
			Dim itemcode = Strings.Left(currencyother.Items(x).ToString, 3)
			If itemcode = code Then
				currencyother.SelectedItem = currencyother.Items(x).ToString
				Exit Sub
			End If
		Next value
		End Using
	End Sub
	Public Sub fillprogtype()
		Using reader As New XmlTextReader(padtitle.Text)
		reader.WhitespaceHandling = WhitespaceHandling.None
		reader.Read()
		reader.Read()
		' Demo is the value used when no usable Program_Type is read, which gives index 2.
		Dim progtype As String = "Demo"
		While reader.EOF = False
			reader.Read()
			If reader.IsStartElement = False Then Exit While
			reader.Read()
			reader.ReadToFollowing("Program_Type")
			' An empty Program_Type tag exits before any selection is made.
			If reader.IsEmptyElement Then Exit Sub
			Dim value = Net.WebUtility.HtmlDecode(reader.ReadInnerXml)
			'Also reading the term "True" and blank nodes as a start element
			If Not value = "" And Not value = "True" Then
				progtype = value
			End If
		End While
		' The indices assume the box lists the six types in this order. Any other text keeps the
		' starting value 1, the Data position, while Freeware, for example, selects index 3.
		Dim typeindex As Integer = 1
		If progtype = "Commercial" Then typeindex = 0
		If progtype = "Data" Then typeindex = 1
		If progtype = "Demo" Then typeindex = 2
		If progtype = "Freeware" Then typeindex = 3
		If progtype = "Shareware" Then typeindex = 4
		If progtype = "Trialware" Then typeindex = 5
		ReleaseTypeBox.SelectedIndex = typeindex
		End Using
	End Sub
End Class
