''' <summary>
''' xUnit tests that drive Form1 only through its controls, clicking Button1 with PerformClick to
''' walk the quiz cycle Commencer/Suivant → Valider → Suivant. A draw shows columns 0–2 of one
''' verbes row in Label1–Label3, and validation reveals column 3 in Label4. The score appears in
''' TextBox6 as "correct / attempts". Rang recovers the drawn row so each test can build a right or
''' wrong answer.
''' </summary>
Public Class Form1Tests

    Private Function Ouvrir() As WindowsApplication1.Form1
        Dim f As New WindowsApplication1.Form1()
        f.Show()
        Return f
    End Function

    ' Rang du verbe affiché dans Label1, -1 s'il n'est pas dans la liste.
    Private Function Rang(ByVal f As WindowsApplication1.Form1) As Integer
        ' Matches on column 0 only, so if two rows shared that text the first index would win.
        For i As Integer = 0 To f.verbes.GetLength(0) - 1
            If f.verbes(i, 0) = f.Label1.Text Then Return i
        Next
        Return -1
    End Function

    <Fact>
    Public Sub La_fenetre_s_ouvre_avec_son_image()
        Dim f = Ouvrir()
        Assert.True(f.Visible)
        Assert.NotNull(f.PictureBox1.Image)
        Assert.Equal(151, f.PictureBox1.Image.Width)
        Assert.Equal("Commencer", f.Button1.Text)
        f.Close()
    End Sub

    <Fact>
    Public Sub La_liste_tient_100_verbes_complets()
        ' Never shown, so this test relies on verbes being filled at construction.
        Dim f As New WindowsApplication1.Form1()
        Assert.Equal(100, f.verbes.GetLength(0))
        For i As Integer = 0 To 99
            For j As Integer = 0 To 3
                Assert.False(String.IsNullOrEmpty(f.verbes(i, j)))
            Next
        Next
        f.Dispose()
    End Sub

    <Fact>
    Public Sub Un_tirage_montre_un_verbe_de_la_liste()
        Dim f = Ouvrir()
        ' Pre-filled so the assertions below prove that a draw clears both.
        f.Label4.Text = "x"
        f.TextBox5.Text = "x"
        f.Button1.PerformClick()
        Dim i = Rang(f)
        Assert.True(i >= 0)
        Assert.Equal(f.verbes(i, 1), f.Label2.Text)
        Assert.Equal(f.verbes(i, 2), f.Label3.Text)
        Assert.Equal("", f.Label4.Text)
        Assert.Equal("", f.TextBox5.Text)
        Assert.Equal("Valider", f.Button1.Text)
        f.Close()
    End Sub

    <Fact>
    Public Sub Une_bonne_reponse_compte_puis_le_clic_suivant_tire()
        Dim f = Ouvrir()
        f.Button1.PerformClick()
        Dim i = Rang(f)
        ' Padded and uppercased, so "1 / 1" requires validation to trim and ignore case.
        f.TextBox5.Text = "  " & UCase(f.verbes(i, 3)) & " "
        f.Button1.PerformClick()
        Assert.Equal("1 / 1", f.TextBox6.Text)
        Assert.Equal(f.verbes(i, 3), f.Label4.Text)
        Assert.Equal("Suivant", f.Button1.Text)
        f.Button1.PerformClick()
        Assert.Equal("Valider", f.Button1.Text)
        Assert.Equal("", f.Label4.Text)
        f.Close()
    End Sub

    <Fact>
    Public Sub Une_reponse_fausse_ou_vide_ne_compte_pas()
        Dim f = Ouvrir()
        f.Button1.PerformClick()
        f.TextBox5.Text = "zzz"
        f.Button1.PerformClick()
        Assert.Equal("0 / 1", f.TextBox6.Text)
        ' Suivant draws and empties TextBox5, then Valider submits that empty answer, which counts
        ' as an attempt but not a success.
        f.Button1.PerformClick()
        f.Button1.PerformClick()
        Assert.Equal("0 / 2", f.TextBox6.Text)
        f.Close()
    End Sub

    <Fact>
    Public Sub Stop_ferme_la_fenetre()
        Dim f = Ouvrir()
        f.Button2.PerformClick()
        ' Button2 disposes the form itself, so no Close follows.
        Assert.True(f.IsDisposed)
    End Sub
End Class
