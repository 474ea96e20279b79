''' <summary>
''' Takes Form1's background colour when loaded, and refuses to close while the shared dl flag
''' equals 1, showing a wait-for-uninstall warning instead.
''' </summary>
Public Class Form4
    Private Sub Form4_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.BackColor = Form1.BackColor
    End Sub

    Private Sub Form4_Closing(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles Me.Closing
        If dl = 1 Then
            e.Cancel = True
            MsgBox("Merci d'attendre la fin de la désinstallation", vbCritical)
        End If
    End Sub
End Class
