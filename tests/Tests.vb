''' <summary>
''' xUnit tests drive the real forms through Programme.Forms: startup appearance, the full uninstall
''' flow, and Form4 refusing to close while dl is 1. A 100 ms timer closes and counts every modal
''' form, so MsgBox calls neither block a test nor go unnoticed, and each test instance starts its
''' count at zero.
''' </summary>
Public Class Tests
    Implements IDisposable

    ' Les MsgBox sont modales : ce Timer ferme celles qu'il trouve et les compte.
    Private WithEvents fermeMessages As New Timer With {.Interval = 100, .Enabled = True}
    Private messages As Integer

    Private Sub FermeMessages_Tick() Handles fermeMessages.Tick
        ' ToArray copies the list first, since closing a form changes Application.OpenForms during
        ' the loop.
        For Each f In Application.OpenForms.OfType(Of Form).Where(Function(x) x.Modal).ToArray()
            messages += 1
            f.Close()
        Next
    End Sub

    Sub Dispose() Implements IDisposable.Dispose
        fermeMessages.Dispose()
    End Sub

    <Fact>
    Sub Demarrage()
        Programme.Forms.Form1.BackColor = Color.Teal
        Programme.Forms.Form1.Show()
        Programme.Forms.Form4.Show()
        Assert.Equal(Color.Teal, Programme.Forms.Form4.BackColor)
        Assert.NotNull(Programme.Forms.Form4.Icon)
        Programme.Forms.Form4.Close()
        Programme.Forms.Form1.Close()
    End Sub

    <Fact>
    Sub Desinstallation()
        IO.Directory.CreateDirectory(dostheme)
        IO.Directory.CreateDirectory(repertoireSYNC)
        IO.File.WriteAllText(théme, "")
        IO.File.WriteAllText(themeselect, "")
        Dim f1 = Programme.Forms.Form1
        f1.Show()
        f1.Button1.PerformClick()
        Dim f4 = Programme.Forms.Form4
        ' PerformClick returns at the first Await, so dl is already 1 and Form4 is open here.
        Assert.Equal(1, dl)
        Dim fin = Now.AddSeconds(30)
        ' DoEvents lets the awaited continuation and the timer run; after 30 seconds the asserts
        ' below fail instead of hanging.
        While Not f1.IsDisposed AndAlso Now < fin
            Application.DoEvents()
        End While
        Assert.True(f4.IsDisposed)
        Assert.Equal(0, dl)
        Assert.Equal(1, messages)
        For Each dossier In {repertoire, repertoirebacup, repertoireSYNC}
            Assert.False(IO.Directory.Exists(dossier), dossier)
        Next
    End Sub

    <Fact>
    Sub FermetureBloquee()
        Dim f4 = Programme.Forms.Form4
        f4.Show()
        dl = 1
        f4.Close()
        Assert.False(f4.IsDisposed)
        Assert.Equal(1, messages)
        dl = 0
        f4.Close()
        Assert.True(f4.IsDisposed)
    End Sub
End Class
