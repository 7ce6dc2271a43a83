''' <summary>
''' This test redirects the test process's standard output, file descriptor 1, into a temporary file
''' using libc dup and dup2. It then clicks the logo and compares the file with the line written by
''' the program that the click launches. That program is looked up through PATH, so the stubs
''' directory is placed first in PATH.
''' </summary>
Public Class LogoTests

    <DllImport("libc")>
    Private Shared Function dup(ByVal fd As Integer) As Integer
    End Function

    <DllImport("libc")>
    Private Shared Function dup2(ByVal alt As Integer, ByVal neu As Integer) As Integer
    End Function

    ''' <summary>
    ''' Der Klick auf das Logo startet den Browser-Ersatz aus stubs/; seine Ausgabe wird über die
    ''' Standardausgabe des Testprozesses in eine Datei umgeleitet.
    ''' </summary>
    <Fact>
    Public Sub LogoKlick_OeffnetWebseiteImBrowserErsatz()
        Dim Stubs As String = Path.GetFullPath(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "../../../../stubs"))
        ' The colon separator is the Unix PATH format, which matches the libc calls below.
        Environment.SetEnvironmentVariable("PATH", Stubs & ":" & Environment.GetEnvironmentVariable("PATH"))
        Dim Ausgabe As String = Path.GetTempFileName()
        ' Keeps a copy of the real standard output so it can be put back afterwards.
        Dim Gesichert As Integer = dup(1)
        Using Datei As New FileStream(Ausgabe, FileMode.Create), Formular As New Passwort_Generator.Form1
            ' A process started from here inherits descriptor 1, so its output lands in the file.
            dup2(CInt(Datei.SafeFileHandle.DangerousGetHandle()), 1)
            Try
                Ausloesen(Formular.pb_Logo, "OnClick")
                ' The launched process writes on its own schedule. The loop polls for up to 50 ×
                ' 100 ms = 5 seconds until the file is non-empty.
                For i As Integer = 1 To 50
                    If New FileInfo(Ausgabe).Length > 0 Then Exit For
                    Threading.Thread.Sleep(100)
                Next
            Finally
                ' Runs in Finally so standard output is restored even if the click throws.
                dup2(Gesichert, 1)
            End Try
        End Using
        Assert.Equal("browser stand-in: opening http://www.softwarehaus.example" & vbLf, File.ReadAllText(Ausgabe))
    End Sub
End Class
