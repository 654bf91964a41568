Imports System.IO
Imports Microsoft.Win32

Public Class secure

    Private Sub secure_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub

    ''' <summary>
    ''' Each click adds one to the attempt count held as text in counttries, then compares
    ''' codeentrybox with a fixed string; a match calls adduserkey.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Dim c1 As Integer

        c1 = counttries.Text
        c1 = c1 + 1
        counttries.Text = c1

        ' This runs before the code check, so a fifth attempt logs the user off at once even when
        ' its code is correct.
        If c1 = 5 Then
            Process.Start("shutdown", "-l -t 00")
        End If

        If codeentrybox.Text = "k*d8*!92$y*YTQQ23rU" Then
            Call adduserkey()
        End If

    End Sub

    Sub adduserkey()


        Dim fname As String
        Dim flen, slen, ln As Integer

        flen = Len(firstnamebox.Text)
        slen = Len(secndnambox.Text)
        ln = flen + slen
        ' The names are joined with no separator, so "Ann" and "Lee" are stored as "AnnLee".
        fname = firstnamebox.Text.ToString + secndnambox.Text.ToString


        Dim regKey As RegistryKey

        regKey = Registry.CurrentUser.OpenSubKey("SOFTWARE\\Ixravo Pad File Creator\\UserName", True)


        ' OpenSubKey returns Nothing when the key is absent, so the key is created here.
        If regKey Is Nothing Then

            regKey = Registry.CurrentUser.CreateSubKey("SOFTWARE\\Ixravo Pad File Creator\\UserName")

        End If

        regKey.SetValue("kl68du4n22", fname)
        regKey.Close()

        MsgBox("Program unlocked, Please restart program to begin", MsgBoxStyle.OkOnly, Nothing)


    End Sub

   
    ''' <summary>
    ''' The form is hidden rather than closed, and the attempt count is left unchanged.
    ''' </summary>
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        codeentrybox.Text = ""
        Me.Hide()

    End Sub


End Class
