''' <summary>
''' These tests check that the option checkboxes on the generator form rule each other out. Each
''' test opens a fresh shown form through Anzeigen and sets checkboxes in a fixed order. It then
''' asserts what the form's own change handlers did to the other options.
''' </summary>
Public Class EinstellungenTests

    <Fact>
    Public Sub NurZahlen_SchaltetKleinschreibungUndSonderzeichenAb()
        Using Formular As Passwort_Generator.Form1 = Anzeigen()
            Formular.cb_NurKleinschreibung.Checked = True
            ' Digits-only is checked after lowercase-only on purpose, so that the later option has
            ' to clear the earlier one.
            Formular.cb_NurZahlen.Checked = True
            Assert.False(Formular.cb_NurKleinschreibung.Checked)
            Assert.False(Formular.cb_Sonderzeichen.Checked)
            Assert.False(Formular.tb_Sonderzeichen.Enabled)
        End Using
    End Sub

    <Fact>
    Public Sub Sonderzeichen_SchaltetNurZahlenAbUndStelltListeWiederHer()
        Using Formular As Passwort_Generator.Form1 = Anzeigen()
            Formular.cb_NurZahlen.Checked = True
            Formular.tb_Sonderzeichen.Text = "#+"
            Formular.cb_Sonderzeichen.Checked = True
            Assert.False(Formular.cb_NurZahlen.Checked)
            Assert.True(Formular.tb_Sonderzeichen.Enabled)
            Assert.Equal("!'§$%&/()=?{[/]}\|<>-#*", Formular.tb_Sonderzeichen.Text)
        End Using
    End Sub

    <Fact>
    Public Sub Kleinschreibung_SchaltetNurZahlenAb()
        Using Formular As Passwort_Generator.Form1 = Anzeigen()
            Formular.cb_NurZahlen.Checked = True
            Formular.cb_NurKleinschreibung.Checked = True
            Assert.False(Formular.cb_NurZahlen.Checked)
        End Using
    End Sub
End Class
