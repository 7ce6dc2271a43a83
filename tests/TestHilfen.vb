''' <summary>
''' Löst geschützte Ereignismethoden eines Steuerelements aus (OnClick, OnTick), damit die
''' Handles-Verknüpfungen des Formulars laufen wie bei einem Klick des Benutzers.
''' </summary>
Module TestHilfen

    Sub Ausloesen(ByVal Ziel As Object, ByVal Methode As String)
        Ziel.GetType().GetMethod(Methode, BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(Ziel, New Object() {EventArgs.Empty})
    End Sub
End Module
