' Fills the about window on load: tbAbout gets ./data/About.txt read with Encoding.Default, and
' tbCopyright gets fixed French notice lines joined by vbCrLf.
Imports System.IO
Public Class about

    Private Sub about_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        Dim SR As New StreamReader("./data/About.txt", System.Text.Encoding.Default)
        tbAbout.Text = SR.ReadToEnd
        SR.Close()
        tbCopyright.Text = "Logiciel gratuit créé par Paul Martin." & vbCrLf & _
                           "Réutilisation autorisée pour tous les projets gratuits à condition de laisser ce bloc de texte visible."
        tbCopyright.Text += vbCrLf & "Raycasting Game Maker appartient à son créateur." & vbCrLf & _
                            "Ce logiciel n'est pas affilié avec Raycasting Game Maker."
    End Sub
End Class
