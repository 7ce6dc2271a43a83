''' <summary>
''' These tests check copying the password to the clipboard and the countdown that clears it again.
''' Ticken calls the timer's protected OnTick directly, so each call counts as exactly one tick and
''' runs synchronously. Nothing waits on real time. The click on the clipboard icon is triggered the
''' same way, through OnClick.
''' </summary>
Public Class KopierenTests

    Private Sub Ticken(ByVal Formular As Passwort_Generator.Form1, ByVal Anzahl As Integer)
        For i As Integer = 1 To Anzahl
            Ausloesen(Formular.Timer1, "OnTick")
        Next
    End Sub

    <Fact>
    Public Sub Kopieren_LegtPasswortInZwischenablageUndStartetCountdown()
        Using Formular As Passwort_Generator.Form1 = Anzeigen()
            ' Generates a password with the default settings, so there is something to copy.
            Formular.b_Start.PerformClick()
            Ausloesen(Formular.pb_Clipboard, "OnClick")
            Assert.Equal(Formular.tb_Ausgabe.Text, Clipboard.GetText())
            Assert.True(Formular.tb_Hinweis.Visible)
            Assert.True(Formular.Timer1.Enabled)
            ' Stops the timer started by the click before the form is disposed.
            Formular.Timer1.Stop()
        End Using
    End Sub

    <Fact>
    Public Sub Countdown_ZaehltHerunterStartetNeuUndLeertNachZwanzigTicks()
        Using Formular As Passwort_Generator.Form1 = Anzeigen()
            Formular.b_Start.PerformClick()
            Ausloesen(Formular.pb_Clipboard, "OnClick")
            ' One tick leaves 19, so the countdown starts at 20 and drops by one per tick.
            Ticken(Formular, 1)
            Assert.Equal("In 19 Sekunden wird die Zwischenablage geleert...", Formular.tb_Hinweis.Text)
            Ticken(Formular, 5)
            ' After 6 ticks 14 seconds remain. Copying again must restart at 20, because otherwise
            ' the 19 ticks below would have emptied the clipboard after 14.
            Ausloesen(Formular.pb_Clipboard, "OnClick")
            Ticken(Formular, 19)
            Assert.Equal("In 1 Sekunden wird die Zwischenablage geleert...", Formular.tb_Hinweis.Text)
            Assert.Equal(Formular.tb_Ausgabe.Text, Clipboard.GetText())
            ' The 20th tick after the restart empties the clipboard, hides the hint and stops the
            ' timer.
            Ticken(Formular, 1)
            Assert.Equal("", Clipboard.GetText())
            Assert.False(Formular.tb_Hinweis.Visible)
            Assert.False(Formular.Timer1.Enabled)
        End Using
    End Sub

    <Fact>
    Public Sub Kopieren_OhnePasswortKopiertNichts()
        Using Formular As Passwort_Generator.Form1 = Anzeigen()
            ' The clipboard is filled beforehand, so an unchanged value proves that clicking with
            ' an empty output copies nothing.
            Clipboard.SetText("vorher")
            Ausloesen(Formular.pb_Clipboard, "OnClick")
            Assert.Equal("vorher", Clipboard.GetText())
            Assert.False(Formular.tb_Hinweis.Visible)
            Assert.False(Formular.Timer1.Enabled)
        End Using
    End Sub
End Class
