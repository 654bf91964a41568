Imports System.Xml
Partial Public Class Paddata
	Inherits System.Windows.Forms.Form

	Public Sub fillprgrmname()
		' The text of padtitle is used as the path of the description file.
		Using reader As New XmlTextReader(padtitle.Text.ToString)
		reader.WhitespaceHandling = WhitespaceHandling.None
		reader.Read()
		reader.Read()
		' The loop keeps searching after a match, so a later non-blank element overwrites an
		' earlier one.
		While reader.EOF = False
			reader.Read()
			If reader.IsStartElement = False Then Exit Sub
			reader.Read()
			reader.ReadToFollowing("Program_Name").ToString()
			' An empty element such as <Program_Name/> ends the search and leaves the box as it
			' was.
			If reader.IsEmptyElement Then Exit Sub
			Dim boxage = Net.WebUtility.HtmlDecode(reader.ReadInnerXml)
			If Not boxage.ToString = "" And Not boxage.ToString = "True".ToString Then
				programnam.Text = boxage.ToString
			End If
		End While
		End Using
	End Sub
	Public Sub fillprgramvrsn()
		Using reader As New XmlTextReader(padtitle.Text.ToString)
		reader.WhitespaceHandling = WhitespaceHandling.None
		reader.Read()
		reader.Read()
		While reader.EOF = False
			reader.Read()
			If reader.IsStartElement = False Then Exit Sub
			reader.Read()
			reader.ReadToFollowing("Program_Version").ToString()
			If reader.IsEmptyElement Then Exit Sub
			Dim boxage = Net.WebUtility.HtmlDecode(reader.ReadInnerXml)
			'Also reading the term "True" and blank nodes as a start element
			If Not boxage.ToString = "" And Not boxage.ToString = "True".ToString Then
				versionnumber.Text = boxage.ToString
			End If
		End While
		End Using
	End Sub

	Public Sub fillthemonth()
		Using reader As New XmlTextReader(padtitle.Text.ToString)
		reader.WhitespaceHandling = WhitespaceHandling.None
		reader.Read()
		reader.Read()
		While reader.EOF = False
			reader.Read()
			If reader.IsStartElement = False Then Exit Sub
			reader.Read()
			reader.ReadToFollowing("Program_Release_Month").ToString()
			If reader.IsEmptyElement Or reader.EOF Then Exit Sub
			Dim boxage = reader.ReadElementString("Program_Release_Month").ToString()
			' A leading zero is dropped by keeping only the last character, so "07" becomes "7".
			If Strings.Left(boxage, 1) = "0".ToString Then boxage = Strings.Right(boxage, 1)
			releasemonth.Text = boxage.ToString
		End While
		End Using
	End Sub
	Public Sub filltheday()
		Using reader As New XmlTextReader(padtitle.Text.ToString)
		reader.WhitespaceHandling = WhitespaceHandling.None
		reader.Read()
		reader.Read()
		While reader.EOF = False
			reader.Read()
			If reader.IsStartElement = False Then Exit Sub
			reader.Read()
			reader.ReadToFollowing("Program_Release_Day").ToString()
			If reader.IsEmptyElement Or reader.EOF Then Exit Sub
			Dim boxage = reader.ReadElementString("Program_Release_Day").ToString()
			If Strings.Left(boxage, 1) = "0".ToString Then boxage = Strings.Right(boxage, 1)
			releaseday.Text = boxage.ToString
		End While
		End Using
	End Sub
	Public Sub filltheyear()
		Using reader As New XmlTextReader(padtitle.Text.ToString)
		reader.WhitespaceHandling = WhitespaceHandling.None
		reader.Read()
		reader.Read()
		While reader.EOF = False
			reader.Read()
			' This uses Exit While instead of Exit Sub so that the date picker is still set after
			' the loop. An empty Program_Release_Year element exits the Sub instead and leaves the
			' picker unchanged.
			If reader.IsStartElement = False Then Exit While
			reader.Read()
			reader.ReadToFollowing("Program_Release_Year").ToString()
			If reader.IsEmptyElement Then Exit Sub
			If reader.EOF Then Exit While
			Dim boxage = reader.ReadElementString("Program_Release_Year").ToString()
			releaseyear.Text = boxage.ToString
		End While
		' The date is built in month/day/year order from the boxes, so fillthemonth and filltheday
		' must run before this. It is read in that order whatever the culture, and text that is no
		' date, such as an empty box, leaves the picker unchanged.
		Dim dtmdy As String = releasemonth.Text.ToString & "/" & releaseday.Text.ToString & "/" & releaseyear.Text.ToString
		Dim released As Date
		'relocate the datepicker to the datetime in Program_Release_Year and Program_Release_Month and Program_Release_Day
		If Date.TryParse(dtmdy.ToString, Globalization.CultureInfo.InvariantCulture, Globalization.DateTimeStyles.None, released) Then DateTimePicker1.Value = released
		End Using
	End Sub
	Public Sub fillusdollrs()
		Using reader As New XmlTextReader(padtitle.Text.ToString)
		reader.WhitespaceHandling = WhitespaceHandling.None
		reader.Read()
		reader.Read()
		While reader.EOF = False
			reader.Read()
			If reader.IsStartElement = False Then Exit Sub
			reader.Read()
			reader.ReadToFollowing("Program_Cost_Dollars").ToString()
			If reader.IsEmptyElement Then Exit Sub
			Dim boxage = Net.WebUtility.HtmlDecode(reader.ReadInnerXml)
			'Also reading the term "True" and blank nodes as a start element
			If Not boxage.ToString = "" And Not boxage.ToString = "True".ToString Then
				costus.Text = boxage.ToString
			End If
		End While
		End Using
	End Sub
	Public Sub fillothrcrrncy()
		Using reader As New XmlTextReader(padtitle.Text.ToString)
		reader.WhitespaceHandling = WhitespaceHandling.None
		reader.Read()
		reader.Read()
		While reader.EOF = False
			reader.Read()
			If reader.IsStartElement = False Then Exit While
			reader.Read()
			reader.ReadToFollowing("Program_Cost_Other_Code").ToString()
			If reader.IsEmptyElement Then Exit Sub
			Dim boxage = Net.WebUtility.HtmlDecode(reader.ReadInnerXml)
			countrycodeBox.Text = boxage.ToString
		End While
		' x starts at -1 so that it tracks the index of the current item in the For Each loop.
		Dim x As Integer = -1
		For Each value As String In currencyother.Items
			Dim cnt As String = countrycodeBox.Text.ToString
			x += 1
			' Only the first three characters of each currency entry are compared with the code,
			' and the comparison is case-sensitive. The first match is selected. If nothing
			' matches, the current selection stays.
			Dim tvaulea = Strings.Left(currencyother.Items(x).ToString, 3)
			If tvaulea.ToString = cnt.ToString Then
				currencyother.SelectedItem = currencyother.Items(x).ToString
				Exit Sub
			End If
		Next value
		End Using
	End Sub
	Public Sub fillprogtype()
		Using reader As New XmlTextReader(padtitle.Text.ToString)
		reader.WhitespaceHandling = WhitespaceHandling.None
		reader.Read()
		reader.Read()
		' If no usable Program_Type is found, the release type falls back to "Demo".
		Dim year As String = "Demo"
		While reader.EOF = False
			reader.Read()
			If reader.IsStartElement = False Then Exit While
			reader.Read()
			reader.ReadToFollowing("Program_Type").ToString()
			If reader.IsEmptyElement Then Exit Sub
			Dim boxage = Net.WebUtility.HtmlDecode(reader.ReadInnerXml)
			'Also reading the term "True" and blank nodes as a start element
			If Not boxage.ToString = "" And Not boxage.ToString = "True".ToString Then
				year = boxage.ToString
			End If
		End While
		' These indexes must follow the item order of ReleaseTypeBox. For example, "Freeware"
		' selects index 3. Any unlisted type selects index 1.
		Dim xYear As Integer = 1
		If year.ToString = "Commercial" Then xYear = 0
		If year.ToString = "Data" Then xYear = 1
		If year.ToString = "Demo" Then xYear = 2
		If year.ToString = "Freeware" Then xYear = 3
		If year.ToString = "Shareware" Then xYear = 4
		If year.ToString = "Trialware" Then xYear = 5
		ReleaseTypeBox.SelectedIndex = xYear
		End Using
	End Sub
End Class
