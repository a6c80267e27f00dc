Imports System.IO.Compression

''' <summary>
''' Each test opens a fresh shown form through Ouvert and disposes it at the end; the compression
''' test creates its form without showing it.
''' </summary>
Public Class DemarrageTests

    <Fact>
    Sub Le_chargement_choisit_Histoire_et_colore_les_bonnes_reponses()
        Using f = Ouvert()
            Assert.Equal("Histoire", f.CB_mat.SelectedItem)
            ' On load the checked answer's box turns Vert and the other answers turn GhostWhite;
            ' questions 1 and 10 start with answer 1 checked.
            Assert.Equal(Vert, f.TB_Q1R1.ForeColor)
            Assert.Equal(Vert, f.TB_Q10R1.ForeColor)
            Assert.Equal(Color.GhostWhite, f.TB_Q1R2.ForeColor)
            Assert.Equal(Color.GhostWhite, f.TB_Q10R2.ForeColor)
        End Using
    End Sub

    <Fact>
    Sub Cocher_une_reponse_la_met_en_vert_et_rend_les_autres_blanches()
        Using f = Ouvert()
            ' By the Bouton mapping 4n-3-a, RadioButton2 is question 2, answer 3 (4*2-3-3 = 2), so
            ' TB_Q2R3 must turn green.
            f.RadioButton2.PerformClick()
            Assert.Equal(Vert, f.TB_Q2R3.ForeColor)
            Assert.Equal(Color.GhostWhite, f.TB_Q2R1.ForeColor)
        End Using
    End Sub

    <Fact>
    Sub CompresserFichier_ecrit_un_gzip_et_rend_False_sans_source()
        Dim d = Dossier()
        ' 5000 bytes repeating 0 to 6, compared byte for byte after gunzip.
        Dim contenu = Enumerable.Range(0, 5000).Select(Function(i) CByte(i Mod 7)).ToArray()
        File.WriteAllBytes(Path.Combine(d, "a.quiz"), contenu)
        Using f As New Quiz()
            Assert.True(f.compresserFichier(Path.Combine(d, "a.quiz"), Path.Combine(d, "a.gz")))
            Using g As New GZipStream(File.OpenRead(Path.Combine(d, "a.gz")), CompressionMode.Decompress), m As New MemoryStream()
                g.CopyTo(m)
                Assert.Equal(contenu, m.ToArray())
            End Using
            ' A missing source makes compresserFichier return False instead of throwing.
            Assert.False(f.compresserFichier(Path.Combine(d, "absent.quiz"), Path.Combine(d, "b.gz")))
        End Using
    End Sub
End Class
