' Loads captions from colon-separated lines in ./data/Settings.ini through GetParams when the form
' opens. Load also copies Gpasswd into My.Settings, where the Play handler reads it to build the
' game.exe arguments.
Imports System.IO
Public Class Launcher
    Public Function GetParams(ByVal Cle As String) As String
        Dim lignes = File.ReadAllLines("./data/Settings.ini")
        For i = 0 To lignes.Length - 1
            Dim ligne = lignes(i)
            ' The key must equal the text before the first colon. The first matching line wins,
            ' and only the text up to the next colon comes back, so "Title:A:B" yields "A". A
            ' missing key returns "".
            If ligne.Split(":")(0) = Cle Then
                Return ligne.Split(":")(1)
            End If
        Next
        Return ""
    End Function
    Private Sub Launcher_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        settings.Hide()
        iLogo.Image = Image.FromFile("./data/logo.png")
        bSettings.Image = Image.FromFile("./data/gear.png")
        bPlay.Text = GetParams("Play")
        bAbout.Text = GetParams("About")
        bQuit.Text = GetParams("Quit")
        Me.Text = GetParams("Title")
        My.Settings.Gpasswd = GetParams("Gpasswd")
        about.Text = GetParams("About")
    End Sub

    Private Sub bSettings_Click(sender As System.Object, e As System.EventArgs) Handles bSettings.Click
        settings.Show()
    End Sub

    Private Sub bQuit_Click(sender As System.Object, e As System.EventArgs) Handles bQuit.Click
        settings.Dispose()
        about.Dispose()
        Me.Dispose()
        Me.Close()
    End Sub

    Private Sub bAbout_Click(sender As System.Object, e As System.EventArgs) Handles bAbout.Click
        about.Show()
    End Sub

    Private Sub bPlay_Click(sender As System.Object, e As System.EventArgs) Handles bPlay.Click
        Dim args = ""
        If My.Settings.Godmode Then
            ' The space keeps the password apart from the mode flag added next. For example,
            ' Godmode plus FS gives the password, a space, then "fullscreen".
            args = My.Settings.Gpasswd & " "
        End If
        If My.Settings.FS Then
            args &= "fullscreen"
        End If
        If My.Settings.FSB Then
            args &= "fullscreenborder"
        End If
        If My.Settings.FW Then
            args &= "windowed"
        End If
        ' Wait is False, so Shell returns at once and the launcher closes without waiting for the
        ' game.
        Shell("game.exe " & args, AppWinStyle.MinimizedFocus, False, -1)
        Me.Close()
    End Sub
End Class
