''' <summary>
''' Recursively deletes the repertoire, repertoirebacup and repertoireSYNC folders off the UI thread
''' while Form4 shows with dl at 1, then confirms and closes.
''' </summary>
Public Class Form1
    Private Async Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        dl = 1
        Form4.Show()
        ' théme, dostheme et themeselect sont dans repertoire
        Await Task.Run(Sub()
                           For Each dossier In {repertoire, repertoirebacup, repertoireSYNC}
                               If IO.Directory.Exists(dossier) Then IO.Directory.Delete(dossier, True)
                           Next
                       End Sub)
        ' Reset first, because Form4 refuses to close while dl is 1.
        dl = 0
        Form4.Close()
        MsgBox("Désinstallation terminée", vbInformation)
        Me.Close()
    End Sub
End Class
