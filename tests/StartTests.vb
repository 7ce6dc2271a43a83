''' <summary>
''' A newly constructed form, without calling Show, must already have its title, both images and its
''' icon loaded, with a default length of 20 characters and special characters switched on.
''' </summary>
Public Class StartTests

    <Fact>
    Public Sub Form1_LaedtRessourcenUndStandardEinstellungen()
        Using Formular As New Passwort_Generator.Form1
            Assert.Equal("Passwort-Generator von softwarehaus.example", Formular.Text)
            Assert.NotNull(Formular.pb_Logo.Image)
            Assert.NotNull(Formular.pb_Clipboard.Image)
            Assert.NotNull(Formular.Icon)
            Assert.Equal("20", Formular.tb_AnzahlZeichen.Text)
            Assert.True(Formular.cb_Sonderzeichen.Checked)
        End Using
    End Sub
End Class
