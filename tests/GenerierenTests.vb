''' <summary>
''' These tests drive the real button click with different options and check each password's length
''' and character set. The helper writes the length into the text box, clicks Start, reads the
''' output box and checks every character against an allowed set. The allowed set is built from the
''' letters below, the digits and whatever special characters the test entered. The tests that need
''' a particular character class to actually appear add their own Contains check on top.
''' </summary>
Public Class GenerierenTests

    ''' <summary>
    ''' The 26 upper-case letters followed by the 26 lower-case ones; ToLower on this gives the
    ''' lower-case-only alphabet.
    ''' </summary>
    Private Const Buchstaben As String = "ABCDEFGHIJKLMNOPQRSTUVWXYZabcdefghijklmnopqrstuvwxyz"

    ''' <summary>
    ''' Tippt die Länge ein, klickt "Passwort generieren" und prüft Länge und Zeichenvorrat.
    ''' Bei 1000 Zeichen kommt jedes Zeichen eines kleinen Vorrats praktisch sicher vor.
    ''' </summary>
    Private Function Generieren(ByVal Formular As Passwort_Generator.Form1, ByVal Laenge As Integer, ByVal Erlaubt As String) As String
        Formular.tb_AnzahlZeichen.Text = Laenge.ToString()
        Formular.b_Start.PerformClick()
        Dim Passwort As String = Formular.tb_Ausgabe.Text
        Assert.Equal(Laenge, Passwort.Length)
        ' This only proves membership. A password made entirely of digits would still pass, so the
        ' callers check separately for the characters they expect.
        Assert.All(Passwort, Sub(Zeichen) Assert.Contains(Zeichen.ToString(), Erlaubt))
        Return Passwort
    End Function

    <Fact>
    Public Sub Generieren_ErzeugtPasswortMitEingestellterLaengeUndEigenenSonderzeichen()
        Using Formular As Passwort_Generator.Form1 = Anzeigen()
            Formular.tb_Sonderzeichen.Text = "#"
            ' The allowed set here has 52 letters, 10 digits and '#', 63 characters in all. The
            ' test also asserts that '#' really occurs, proving that the user-entered list is used
            ' rather than the default one.
            Assert.Contains("#", Generieren(Formular, 1000, Buchstaben & "0123456789#"))
            Assert.True(Formular.pb_Clipboard.Visible)
            'Keine Zahl als Länge: kein Absturz, kein Passwort
            Formular.tb_AnzahlZeichen.Text = "abc"
            Formular.b_Start.PerformClick()
            Assert.Equal("", Formular.tb_Ausgabe.Text)
        End Using
    End Sub

    <Fact>
    Public Sub Generieren_NurZahlen()
        Using Formular As Passwort_Generator.Form1 = Anzeigen()
            Formular.cb_NurZahlen.Checked = True
            Generieren(Formular, 30, "0123456789")
        End Using
    End Sub

    <Fact>
    Public Sub Generieren_NurKleinschreibungMitUndOhneSonderzeichen()
        Using Formular As Passwort_Generator.Form1 = Anzeigen()
            Formular.cb_NurKleinschreibung.Checked = True
            Formular.tb_Sonderzeichen.Text = "#"
            Assert.Contains("#", Generieren(Formular, 1000, Buchstaben.ToLower() & "0123456789#"))
            ' The same form is reused, so the lower-case option stays on and only '#' drops out of
            ' the allowed set.
            Formular.cb_Sonderzeichen.Checked = False
            Generieren(Formular, 1000, Buchstaben.ToLower() & "0123456789")
        End Using
    End Sub

    <Fact>
    Public Sub Generieren_OhneSonderzeichenNurBuchstabenUndZiffern()
        Using Formular As Passwort_Generator.Form1 = Anzeigen()
            Formular.cb_Sonderzeichen.Checked = False
            Dim Passwort As String = Generieren(Formular, 1000, Buchstaben & "0123456789")
            ' The membership check cannot tell mixed case from lower case only. Requiring at least
            ' one upper-case letter shows that the default mode really uses both.
            Assert.Contains(Passwort, Function(Zeichen) Char.IsUpper(Zeichen))
        End Using
    End Sub
End Class
