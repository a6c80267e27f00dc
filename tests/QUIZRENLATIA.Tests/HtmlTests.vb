''' <summary>
''' Checks the HTML export, whose button appears only after the logo picture is double-clicked; Page
''' raises that through the protected OnMouseDoubleClick, then answers the save dialog with
''' Repondeur. With the geo quiz loaded, the page carries a heading with subject, lesson, title and
''' class (4 with a superscript ème), then ten forms, each starting with its question, pointing at
''' images\NN-geo.png, listing four answers and hiding the checked one. Accents become numeric
''' entities without semicolons. An empty title, an empty answer or missing pictures stop the export
''' with one message, paint the empty box OrangeRed, clear earlier flagged boxes and write no file.
''' </summary>
Public Class HtmlTests

    Private ReadOnly Vide As String() = {"Un ou plusieurs champs sont restés vides, il faut également charger une image par question"}

    ''' <summary>Double-clique le logo, clique HTML et choisit le fichier de la page ; rend les messages.</summary>
    Private Function Page(f As Quiz, chemin As String) As List(Of String)
        Declencher(f.PictureBox2, "OnMouseDoubleClick", New MouseEventArgs(MouseButtons.Left, 2, 0, 0, 0))
        Assert.True(f.btn_html.Visible)
        Using r As New Repondeur(chemin)
            f.btn_html.PerformClick()
            Return r.Messages
        End Using
    End Function

    <Fact>
    Sub La_page_reprend_le_titre_les_questions_et_les_bonnes_reponses()
        Dim d = Dossier()
        Using f = Ouvert()
            Ouvrir(f, EcrireQuiz(d, "geo", "Géographie"))
            Assert.Equal({"Le fichier html a été créé"}, Page(f, Path.Combine(d, "page.html")))
        End Using
        Dim html = File.ReadAllText(Path.Combine(d, "page.html"))
        Assert.Contains("<a>G&#233ographie - le&#231on 4 - La R&#233volution fran&#231aise : l&#39&#233t&#233 1789 &#224 Paris (4<sup>&#232me</sup>)</a>", html)
        Dim formes = html.Split({"<form><p class=""lequiz"">"}, StringSplitOptions.None).Skip(1).ToArray()
        Assert.Equal(10, formes.Length)
        For n = 1 To 10
            Dim forme = formes(n - 1)
            Assert.StartsWith(n & ". Qu&#39a-t-on vu en " & n & " ?<br><br>", forme)
            Assert.Contains("src=""images\" & n.ToString("00") & "-geo.png""", forme)
            For a = 1 To 4 : Assert.Contains("<OPTION>R&#233ponse " & n & "." & a & Environment.NewLine, forme) : Next
            Assert.Contains("<input type=""hidden"" name=""answer"" value=""R&#233ponse " & n & "." & Bonne(n) & """>", forme)
        Next
    End Sub

    <Fact>
    Sub Un_champ_vide_ou_une_image_manquante_arrete_la_page()
        Dim d = Dossier()
        Dim chemin = Path.Combine(d, "page.html")
        Using f = Ouvert()
            Ouvrir(f, EcrireQuiz(d, "geo", "Géographie"))
            f.TB_Titre.Text = ""
            Assert.Equal(Vide, Page(f, chemin))
            Assert.Equal(Color.OrangeRed, f.TB_Titre.BackColor)

            f.TB_Titre.Text = Titre
            f.TB_Q3R2.Text = ""
            Assert.Equal(Vide, Page(f, chemin))
            Assert.Equal(Color.OrangeRed, f.TB_Q3R2.BackColor)
            Assert.NotEqual(Color.OrangeRed, f.TB_Titre.BackColor)
        End Using
        Using f = Ouvert()
            Remplir(f)
            Assert.Equal(Vide, Page(f, chemin))
        End Using
        Assert.False(File.Exists(chemin))
    End Sub
End Class
