' Die Formulare und die Zwischenablage sind geteilter Zustand: die Tests laufen nacheinander.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

Module TestHilfen

    ''' <summary>
    ''' Erzeugt das Formular wie My.Forms und zeigt es, damit Visible die Sichtbarkeit meldet.
    ''' </summary>
    Function Anzeigen() As Passwort_Generator.Form1
        Dim Formular As New Passwort_Generator.Form1
        Formular.Show()
        Return Formular
    End Function

    ''' <summary>
    ''' Löst geschützte Ereignismethoden eines Steuerelements aus (OnClick, OnTick), damit die
    ''' Handles-Verknüpfungen des Formulars laufen wie bei einem Klick des Benutzers.
    ''' </summary>
    Sub Ausloesen(ByVal Ziel As Object, ByVal Methode As String)
        Ziel.GetType().GetMethod(Methode, BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(Ziel, New Object() {EventArgs.Empty})
    End Sub
End Module
