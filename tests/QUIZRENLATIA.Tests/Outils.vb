Imports System.Reflection

' Les formulaires de WinForms ne supportent pas d'être pilotés par plusieurs tests à la fois.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Répond aux fenêtres modales du quiz comme un utilisateur : chaque boîte de fichier reçoit le
''' nom suivant de la liste puis Open ou Save (Cancel pour Nothing), chaque message est lu puis
''' fermé par OK. Le minuteur tourne dans la boucle de la fenêtre modale, il doit donc être lancé
''' avant le clic.
''' </summary>
Friend Class Repondeur
    Implements IDisposable

    Friend ReadOnly Messages As New List(Of String)
    Private ReadOnly noms As Queue(Of String)
    Private ReadOnly vues As New List(Of Form)
    Private WithEvents minuteur As New Timer With {.Interval = 50}

    Friend Sub New(ParamArray fichiers As String())
        noms = New Queue(Of String)(fichiers)
        minuteur.Start()
    End Sub

    Private Sub minuteur_Tick(sender As Object, e As EventArgs) Handles minuteur.Tick
        vues.RemoveAll(Function(v) Not v.Visible)
        Dim d = Application.OpenForms.Cast(Of Form).LastOrDefault(Function(f) f.Visible AndAlso Not TypeOf f Is Quiz)
        If d Is Nothing OrElse vues.Contains(d) Then Return
        vues.Add(d)
        Dim controles As New List(Of Control)
        Dim pile As New Stack(Of Control)(New Control() {d})
        While pile.Count > 0
            Dim c = pile.Pop()
            controles.Add(c)
            For Each enfant As Control In c.Controls : pile.Push(enfant) : Next
        End While
        Dim texte = d.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance)
        If texte IsNot Nothing Then
            Messages.Add(CStr(texte.GetValue(d)))
            controles.OfType(Of Button).First(Function(b) b.Text = "OK").PerformClick()
        Else
            Dim nom = noms.Dequeue()
            If nom Is Nothing Then controles.OfType(Of Button).First(Function(b) b.Text = "Cancel").PerformClick() : Return
            controles.OfType(Of ComboBox).First(Function(c) c.GetType() Is GetType(ComboBox) AndAlso c.DropDownStyle = ComboBoxStyle.DropDown).Text = nom
            ' Après le tic, car Mono ne relance pas un minuteur occupé et Save peut ouvrir la question
            ' « already exists ».
            d.BeginInvoke(New Action(AddressOf controles.OfType(Of Button).First(Function(b) b.Text = "Open" OrElse b.Text = "Save").PerformClick))
        End If
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        minuteur.Dispose()
    End Sub
End Class

Friend Module Outils
    Friend ReadOnly Vert As Color = Color.FromArgb(255, 8, 197, 158)

    ''' <summary>Un dossier neuf pour un test.</summary>
    Friend Function Dossier() As String
        Dim d = Path.Combine(Path.GetTempPath(), "quiz-" & Guid.NewGuid().ToString("N"))
        Directory.CreateDirectory(d)
        Return d
    End Function

    Friend Function Ouvert() As Quiz
        Dim f As New Quiz()
        f.Show()
        Application.DoEvents()
        Return f
    End Function

    ''' <summary>Lit un champ privé du formulaire, comme imnameext ou imfull.</summary>
    Friend Function Prive(f As Quiz, nom As String) As Object
        Return GetType(Quiz).GetField(nom, BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(f)
    End Function

    ''' <summary>Déclenche un événement d'un contrôle par sa méthode protégée, comme OnClick.</summary>
    Friend Sub Declencher(c As Control, methode As String, e As EventArgs)
        GetType(Control).GetMethod(methode, BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(c, New Object() {e})
    End Sub

    Friend Function Image(chemin As String, largeur As Integer, hauteur As Integer) As String
        Using b As New Bitmap(largeur, hauteur)
            Using g = Graphics.FromImage(b) : g.Clear(Color.SteelBlue) : End Using
            b.Save(chemin, Imaging.ImageFormat.Png)
        End Using
        Return chemin
    End Function

    ''' <summary>Clique sur l'image d'une question et y choisit le fichier donné.</summary>
    Friend Sub ChoisirImage(image As PictureBox, chemin As String)
        Using r As New Repondeur(chemin)
            Declencher(image, "OnClick", EventArgs.Empty)
        End Using
    End Sub

    Friend Const Titre As String = "La Révolution française : l'été 1789 à Paris"

    ''' <summary>Un contrôle du formulaire par son nom, comme TB_Q3R2 ou PB_Q7.</summary>
    Friend Function Champ(f As Quiz, nom As String) As Control
        Return f.Controls.Find(nom, True)(0)
    End Function

    ''' <summary>Le bouton de la réponse a de la question n : RBQ1_a, puis RadioButton(4n-3-a).</summary>
    Friend Function Bouton(f As Quiz, n As Integer, a As Integer) As RadioButton
        Return Champ(f, If(n = 1, "RBQ1_" & a, "RadioButton" & (4 * n - 3 - a)))
    End Function

    ''' <summary>La zone de texte de la question n (a = 0) ou de sa réponse a.</summary>
    Friend Function Zone(f As Quiz, n As Integer, a As Integer) As TextBox
        Return Champ(f, "TB_Q" & n & If(a = 0, "", "R" & a))
    End Function

    ''' <summary>Le texte de la question n (a = 0) ou de sa réponse a dans le quiz des tests.</summary>
    Friend Function Texte(n As Integer, a As Integer) As String
        Return If(a = 0, "Qu'a-t-on vu en " & n & " ?", "Réponse " & n & "." & a)
    End Function

    ''' <summary>La réponse cochée à la question n dans le quiz des tests.</summary>
    Friend Function Bonne(n As Integer) As Integer
        Return n Mod 4 + 1
    End Function

    ''' <summary>Remplit l'en-tête et les dix questions, et coche une réponse par question.</summary>
    Friend Sub Remplir(f As Quiz)
        f.TB_NOM.Text = "Mme Dupré"
        f.TB_ETAB.Text = "Collège Jean Moulin"
        f.TB_VILLE.Text = "Lyon, France"
        f.CB_mat.SelectedItem = "Arts"
        f.NUD_classe.Value = 4
        f.TB_Titre.Text = Titre
        For n = 1 To 10
            For a = 0 To 4 : Zone(f, n, a).Text = Texte(n, a) : Next
            Bouton(f, n, Bonne(n)).PerformClick()
        Next
    End Sub

    ''' <summary>Les lignes du .quiz de ce contenu, dans l'ordre où savequiz les écrit.</summary>
    Friend Function Lignes(dossier As String, nom As String, matiere As String, extensions As String()) As List(Of String)
        Dim l As New List(Of String) From {"Mme Dupré", "Collège Jean Moulin", "Lyon, France", matiere, "4", Titre}
        For a = 0 To 4
            For n = 1 To 10 : l.Add(Texte(n, a)) : Next
        Next
        For n = 1 To 10 : l.Add(Bonne(n).ToString()) : Next
        Dim noms = Enumerable.Range(1, 10).Select(Function(n) n.ToString("00") & "-" & nom & "." & extensions(n - 1)).ToList()
        l.AddRange(noms.Select(Function(x) Path.Combine(dossier, nom & "_images", x)))
        l.AddRange(noms)
        l.AddRange(extensions)
        Return l
    End Function

    ''' <summary>Écrit un quiz complet, avec pour chaque question n une image de 100 + n px de
    ''' large dans nom_images, et rend le chemin du .quiz.</summary>
    Friend Function EcrireQuiz(dossier As String, nom As String, matiere As String) As String
        Directory.CreateDirectory(Path.Combine(dossier, nom & "_images"))
        For n = 1 To 10
            Image(Path.Combine(dossier, nom & "_images", n.ToString("00") & "-" & nom & ".png"), 100 + n, 50)
        Next
        Dim chemin = Path.Combine(dossier, nom & ".quiz")
        File.WriteAllLines(chemin, Lignes(dossier, nom, matiere, Enumerable.Repeat("png", 10).ToArray()))
        Return chemin
    End Function

    Friend Sub Ouvrir(f As Quiz, chemin As String)
        Using r As New Repondeur(chemin) : f.btn_load.PerformClick() : End Using
    End Sub
End Module
