Imports System.Text
Imports System.Security.Cryptography
Public Class Form1

    Dim Sekunden As Integer
 
    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        
    End Sub

    Private Sub b_Start_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles b_Start.Click

        pb_Clipboard.Visible = True

        'Deklaration
        Dim StrBuil As New StringBuilder("")
        Dim AnzahlZeichen As Integer
        Dim Sonderzeichen() As Char = tb_Sonderzeichen.Text.ToCharArray()
        Dim Zeichen() As Char
        Dim VerwendeteZeichen() As Char
        Dim Zufallsgenerator As New RNGCryptoServiceProvider
        ' Four bytes, because BitConverter.ToUInt32 reads exactly four from offset 0.
        Dim Zufallsbytes(3) As Byte

        'Die Anzahl der zu generierenden Zeichen übernehmen
        Try
            AnzahlZeichen = tb_AnzahlZeichen.Text
        Catch ex As Exception
            'Keine gültige Zahl: es wird kein Zeichen generiert
            AnzahlZeichen = 0
        End Try

        'Wird Kleinschreibung verwendet?
        If cb_NurKleinschreibung.Checked = True Then
            'Alle Listen werden in Kleinschreibung angelegt
            Zeichen = "abcdefghijklmnopqrstuvwxyz0123456789".ToCharArray
        Else
            'Alle Listen sind mit Big- und Smallcase
            Zeichen = "ABCDEFGHIJKLMNOPQRSTUVWXYZabcdefghijklmnopqrstuvwxyz0123456789".ToCharArray
        End If

        'Welche Zeichen sollen verwendet werden?
        If cb_NurZahlen.Checked = True Then
            'Nur Zahlen verwenden
            VerwendeteZeichen = "0123456789"
        End If
        ' This check comes after the digits-only one, so special characters take precedence if
        ' both boxes are ticked.
        If cb_Sonderzeichen.Checked = True Then
            'Sonderzeichen und das was gerade dran war einchl. aller Zahlen und Buchstaben verwenden
            VerwendeteZeichen = New String(Zeichen) & New String(Sonderzeichen)
        Else
            'Nichts von beidem gewählt, so wird nur trivial zufällig ermittelt
            If Not cb_Sonderzeichen.Checked And Not cb_NurZahlen.Checked Then
                VerwendeteZeichen = Zeichen
            End If
        End If

        'Das eigentliche Passwort zusammen bauen
        For i As Integer = 1 To AnzahlZeichen
            Zufallsgenerator.GetBytes(Zufallsbytes)
            ' The 4 random bytes form a 32-bit value whose remainder picks the index. For example,
            ' with the 62 letters and digits, 1000 Mod 62 = 8 selects "I".
            StrBuil.Append(VerwendeteZeichen(CInt(BitConverter.ToUInt32(Zufallsbytes, 0) Mod CUInt(VerwendeteZeichen.Count))))
        Next
        Zufallsgenerator.Dispose()

        'Das generierte Passwort ist im Textfeld angekommen;)
        tb_Ausgabe.Text = StrBuil.ToString()


    End Sub


    Private Sub cb_Sonderzeichen_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cb_Sonderzeichen.CheckedChanged
        If cb_Sonderzeichen.Checked = True Then
            tb_Sonderzeichen.Enabled = True
            cb_NurZahlen.Checked = False
            ' Ticking the box restores the default special characters and discards the user's own
            ' list.
            tb_Sonderzeichen.Text = "!'§$%&/()=?{[/]}\|<>-#*"
        Else
            tb_Sonderzeichen.Enabled = False
        End If
    End Sub

    Private Sub pb_Clipboard_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pb_Clipboard.Click
        Try
            ' With no password, nothing is copied and no countdown starts.
            If tb_Ausgabe.Text <> "" Then
                Clipboard.SetText(tb_Ausgabe.Text)
                ' Copying again while counting resets the countdown to 20.
                Sekunden = 20
                tb_Hinweis.Visible = True
                Timer1.Start()
            End If
        Catch ex As Exception
            MessageBox.Show("Das Passwort konnte nicht in die Zwischenablage kopiert werden.")
        End Try
    End Sub

    ''' <summary>
    ''' Timer1 ticks every 1000 ms, so 20 ticks clear the clipboard after about twenty seconds. The
    ''' first message shows 19.
    ''' </summary>
    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        Sekunden -= 1
        tb_Hinweis.Text = "In " & Sekunden.ToString & " Sekunden wird die Zwischenablage geleert..."
        If Sekunden = 0 Then
            Timer1.Stop()
            tb_Hinweis.Visible = False
            Clipboard.Clear()
        End If
    End Sub

    Private Sub cb_NurKleinschreibung_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cb_NurKleinschreibung.CheckedChanged
        If cb_NurKleinschreibung.Checked = True Then
            cb_NurZahlen.Checked = False
        End If
    End Sub

    ''' <summary>
    ''' Unchecking the other boxes here also raises their CheckedChanged handlers.
    ''' </summary>
    Private Sub cb_NurZahlen_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cb_NurZahlen.CheckedChanged
        If cb_NurZahlen.Checked = True Then
            cb_NurKleinschreibung.Checked = False
            cb_Sonderzeichen.Checked = False
        End If
    End Sub

    Private Sub pb_Logo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pb_Logo.Click
        Process.Start("http://www.softwarehaus.example")
    End Sub
End Class
