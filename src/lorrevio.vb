' Writes a form's text box to a file and returns one numbered field from a delimited string.
Partial Module lorrevio

    Function ecritureTXT(ByRef fichier As String)
        ' Output mode overwrites any existing file.
        FileOpen(1, fichier, OpenMode.Output)
        PrintLine(1, Form1.Text1.Text)
        FileClose(1)
    End Function
    Public Function Split2(ByRef Texte, ByRef Delimiteur, ByRef Num)
        On Error Resume Next
        ' Because Num is ByRef, rounding it down also changes the caller's variable.
        Num = Int(Num)
        Dim Tableau
        Dim i, valeur
        Tableau = Split(Texte, Delimiteur)
        For i = 0 To UBound(Tableau)
            ' Fields count from 1, so Num 2 of "a;b;c" with ";" gives "b"; an out-of-range Num
            ' raises an error that is skipped, leaving the result Empty.
            valeur = Tableau(Num - 1)
        Next i
        Split2 = valeur
    End Function

End Module
