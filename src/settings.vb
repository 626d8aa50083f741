''' <summary>
''' Settings form that labels its caption and controls from "key:value" lines in
''' ./data/Settings.ini, checks its boxes from saved user settings, and on save writes the check
''' states back and hides itself.
''' </summary>
Public Class settings
    Public Function GetParams(ByVal Cle As String) As String
        Dim SettingsLines() As String = IO.File.ReadAllLines("./data/Settings.ini")
        For i = 0 To SettingsLines.Length - 1
            Dim SettingsLine As String = SettingsLines(i)
            ' The first line whose text before the first colon equals the key wins; text after a
            ' second colon is dropped.
            If SettingsLine.Split(":")(0) = Cle Then
                Return SettingsLine.Split(":")(1)
            End If
        Next
        ' An absent key yields an empty caption.
        Return ""
    End Function

    Private Sub settings_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.Text = GetParams("Settings")
        sFS.Text = GetParams("Fullscreen")
        sFSB.Text = GetParams("Fullscreenborder")
        sFW.Text = GetParams("Windowed")
        sGodmode.Text = GetParams("Godmode")
        bSettSave.Text = GetParams("Save")
        sFS.Checked = My.Settings.FS
        sFSB.Checked = My.Settings.FSB
        sFW.Checked = My.Settings.FW
        sGodmode.Checked = My.Settings.Godmode
    End Sub

    Private Sub bSettSave_Click(sender As Object, e As EventArgs) Handles bSettSave.Click
        My.Settings.FS = sFS.Checked
        My.Settings.FSB = sFSB.Checked
        My.Settings.FW = sFW.Checked
        My.Settings.Godmode = sGodmode.Checked

        Me.Hide()
    End Sub
End Class
