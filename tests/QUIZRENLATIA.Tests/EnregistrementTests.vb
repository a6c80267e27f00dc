''' <summary>
''' Drives picture choice, saving and opening on a shown form, with Repondeur answering each file
''' dialog, and checks private fields and files on disk. A clicked picture is shown and recorded at
''' its question's index in imquiz, imnameext and imfull. Saving writes the .quiz lines in the order
''' Lignes builds, with blank extensions for questions without pictures, and copies pictures into
''' name_images as NN-name.ext, 300 px wide with the ratio kept: 600×400 becomes 300×200 and 150×300
''' becomes 300×600. Resaving a reopened quiz under its own name keeps them. Opening restores
''' everything, and an unknown subject leaves the combo unchanged.
''' </summary>
Public Class EnregistrementTests

    <Fact>
    Sub Cliquer_une_image_la_montre_et_la_retient()
        Dim chemin = Image(Path.Combine(Dossier(), "carte.png"), 40, 30)
        Using f = Ouvert()
            ChoisirImage(f.PB_Q4, chemin)
            Assert.Equal(New Size(40, 30), f.PB_Q4.BackgroundImage.Size)
            Assert.True(Prive(f, "imquiz")(4))
            Assert.Equal("png", Prive(f, "imnameext")(4))
            Assert.Equal(chemin, Prive(f, "imfull")(4))
        End Using
    End Sub

    <Fact>
    Sub Enregistrer_ecrit_le_quiz_et_ses_images_a_300_px()
        Dim d = Dossier()
        Using f = Ouvert()
            Remplir(f)
            ChoisirImage(f.PB_Q1, Image(Path.Combine(d, "large.png"), 600, 400))
            ChoisirImage(f.PB_Q2, Image(Path.Combine(d, "haute.png"), 150, 300))
            Using r As New Repondeur(Path.Combine(d, "quiz.quiz"))
                f.Sauvegarder.PerformClick()
                Assert.Equal({"Le quiz a été sauvegardé"}, r.Messages)
            End Using
        End Using
        Dim extensions = {"png", "png", "", "", "", "", "", "", "", ""}
        Assert.Equal(Lignes(d, "quiz", "Arts", extensions), File.ReadAllLines(Path.Combine(d, "quiz.quiz")))
        Using a As New Bitmap(Path.Combine(d, "quiz_images", "01-quiz.png")), b As New Bitmap(Path.Combine(d, "quiz_images", "02-quiz.png"))
            Assert.Equal(New Size(300, 200), a.Size)
            Assert.Equal(New Size(300, 600), b.Size)
        End Using

        ' Rouvert puis enregistré sous son propre nom, le quiz garde ses images.
        Using f = Ouvert()
            Ouvrir(f, Path.Combine(d, "quiz.quiz"))
            Using r As New Repondeur(Path.Combine(d, "quiz.quiz"))
                f.Sauvegarder.PerformClick()
                Assert.Equal("Le quiz a été sauvegardé", r.Messages.Last())
            End Using
        End Using
        Using a As New Bitmap(Path.Combine(d, "quiz_images", "01-quiz.png"))
            Assert.Equal(New Size(300, 200), a.Size)
        End Using
    End Sub

    <Fact>
    Sub Ouvrir_remet_les_champs_les_reponses_et_les_images()
        Dim d = Dossier()
        Dim chemin = EcrireQuiz(d, "geo", "Géographie")
        Using f = Ouvert()
            Ouvrir(f, chemin)
            Assert.Equal({"Mme Dupré", "Collège Jean Moulin", "Lyon, France", "Géographie", Titre},
                         {f.TB_NOM.Text, f.TB_ETAB.Text, f.TB_VILLE.Text, f.CB_mat.SelectedItem, f.TB_Titre.Text})
            Assert.Equal(4D, f.NUD_classe.Value)
            For n = 1 To 10
                For a = 0 To 4 : Assert.Equal(Texte(n, a), Zone(f, n, a).Text) : Next
                Assert.True(Bouton(f, n, Bonne(n)).Checked)
                Assert.Equal(Vert, Zone(f, n, Bonne(n)).ForeColor)
                Assert.Equal(100 + n, DirectCast(Champ(f, "PB_Q" & n), PictureBox).BackgroundImage.Width)
            Next
        End Using

        Dim lignes = File.ReadAllLines(chemin)
        lignes(3) = "Musique"
        File.WriteAllLines(Path.Combine(d, "musique.quiz"), lignes)
        Using f = Ouvert()
            f.CB_mat.SelectedItem = "Arts"
            Ouvrir(f, Path.Combine(d, "musique.quiz"))
            Assert.Equal("Arts", f.CB_mat.SelectedItem)
        End Using
    End Sub
End Class
