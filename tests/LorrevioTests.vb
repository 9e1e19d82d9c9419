''' <summary>
''' Checks that ecritureTXT writes the form's text plus a line break, and that Split2 returns a
''' one-based field or Nothing.
''' </summary>
Public Class LorrevioTests
    <Fact>
    Sub StartThenEcritureTXT()
        Dim fichier = IO.Path.GetTempFileName()
        Dim onIdle As EventHandler
        ' Runs once the loop is idle and the form is open, unhooking itself first so it runs only
        ' once.
        onIdle = Sub()
            RemoveHandler Application.Idle, onIdle
            Dim f As Form1 = Application.OpenForms(0)
            f.Text1.Text = "texte"
            ecritureTXT(fichier)
            f.Close()
        End Sub
        AddHandler Application.Idle, onIdle
        Form1.Main()
        Assert.Equal("texte" & vbCrLf, IO.File.ReadAllText(fichier))
    End Sub

    <Fact>
    Sub Split2Field()
        Dim num = 2.7
        Assert.Equal("b", Split2("a;b;c", ";", num))
        ' Split2 writes num back truncated: 2.7 gives field 2, "b".
        Assert.Equal(2.0, num)
        Assert.Null(Split2("a;b;c", ";", 4))
    End Sub
End Class
