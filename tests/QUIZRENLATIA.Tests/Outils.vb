Imports System.Reflection

' Les formulaires de WinForms ne supportent pas d'être pilotés par plusieurs tests à la fois.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Répond aux fenêtres modales du quiz comme un utilisateur : chaque boîte de fichier reçoit le
''' nom suivant de la liste puis Open ou Save, chaque message est lu puis fermé par OK. Le minuteur
''' tourne dans la boucle de la fenêtre modale, il doit donc être lancé avant le clic.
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
            controles.OfType(Of ComboBox).First(Function(c) c.GetType() Is GetType(ComboBox) AndAlso c.DropDownStyle = ComboBoxStyle.DropDown).Text = noms.Dequeue()
            controles.OfType(Of Button).First(Function(b) b.Text = "Open" OrElse b.Text = "Save").PerformClick()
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
End Module
