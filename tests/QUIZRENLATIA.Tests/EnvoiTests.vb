Imports System.Net
Imports System.Net.Sockets
Imports System.Text
Imports System.Text.RegularExpressions

''' <summary>
''' Lance le serveur SMTP de remplacement (stubs/serveur-smtp.sh) sur un port libre de 127.0.0.1
''' pour les tests d'envoi, avec un dossier Maildir neuf et le mot de passe QUIZ_SMTP_PASSWORD que
''' le programme lit aussi, et l'arrête à la fin.
''' </summary>
Public Class ServeurSmtp
    Implements IDisposable

    ''' <summary>
    ''' Chosen by PortLibre and passed to the script; tests copy it into QUIZ_SMTP_PORT.
    ''' </summary>
    Friend ReadOnly Port As Integer
    ''' <summary>
    ''' Maildir root; delivered messages appear as files in its new subfolder.
    ''' </summary>
    Friend ReadOnly Courrier As String = Dossier()
    Private ReadOnly serveur As Process

    ''' <summary>
    ''' Sets the password before any test runs, because the program and the script read the same
    ''' variable.
    ''' </summary>
    Public Sub New()
        Port = PortLibre()
        Environment.SetEnvironmentVariable("QUIZ_SMTP_PASSWORD", "mot de passe des tests")
        Dim racine = AppDomain.CurrentDomain.BaseDirectory
        ' Climbs parent folder by parent folder from the test binaries until one holds stubs; the
        ' trailing slash is trimmed so GetDirectoryName moves up a level.
        While Not Directory.Exists(Path.Combine(racine, "stubs")) : racine = Path.GetDirectoryName(racine.TrimEnd("/"c)) : End While
        serveur = Process.Start("bash", String.Join(" ", Path.Combine(racine, "stubs", "serveur-smtp.sh"), Port, Courrier))
        ' Polls up to 100 times, 200 ms apart (about 20 s), until a TCP connection succeeds; after
        ' the last attempt the constructor returns without error.
        For essai = 1 To 100
            Try
                Using c As New TcpClient("127.0.0.1", Port) : Return : End Using
            Catch ex As SocketException
                Threading.Thread.Sleep(200)
            End Try
        Next
    End Sub

    ''' <summary>Un port de 127.0.0.1 où rien n'écoute.</summary>
    Friend Shared Function PortLibre() As Integer
        ' Port 0 lets the system pick a free port; stopping the listener leaves nothing listening
        ' on it.
        Dim libre As New TcpListener(IPAddress.Loopback, 0)
        libre.Start()
        PortLibre = DirectCast(libre.LocalEndpoint, IPEndPoint).Port
        libre.Stop()
    End Function

    Friend Function Recus() As String()
        Dim nouveaux = Path.Combine(Courrier, "new")
        ' Returns an empty array before the first delivery, so Except and Equal comparisons still
        ' work.
        Return If(Directory.Exists(nouveaux), Directory.GetFiles(nouveaux), New String() {})
    End Function

    Public Sub Dispose() Implements IDisposable.Dispose
        serveur.Kill()
    End Sub
End Class

''' <summary>
''' IClassFixture shares one server across all tests of the class, while this constructor runs
''' before each test.
''' </summary>
Public Class EnvoiTests
    Implements IClassFixture(Of ServeurSmtp)

    Private ReadOnly serveur As ServeurSmtp

    Public Sub New(s As ServeurSmtp)
        serveur = s
        ' Host and port are read by the program from these variables when it sends.
        Environment.SetEnvironmentVariable("QUIZ_SMTP_HOST", "localhost")
        Environment.SetEnvironmentVariable("QUIZ_SMTP_PORT", s.Port.ToString())
    End Sub

    Private Function Envoyer(f As Quiz, chemin As String) As List(Of String)
        Using r As New Repondeur(chemin)
            f.Btn_Envoyer.PerformClick()
            Return r.Messages
        End Using
    End Function

    ''' <summary>Un en-tête du message, ses mots encodés (=?utf-8?Q?...?= ou B) décodés.</summary>
    Private Function Entete(message As String, nom As String) As String
        ' Captures the header value with its folded continuation lines (newline then space or
        ' tab); Multiline makes ^ match each line start, so the message needs LF endings.
        Dim brut = Regex.Match(message, "^" & nom & ": (.*(\n[ \t].*)*)", RegexOptions.Multiline).Groups(1).Value
        ' Whitespace between adjacent encoded words is removed first so they join, then each word
        ' is decoded; IgnoreCase accepts utf-8 or UTF-8 and b or q.
        Return Regex.Replace(Regex.Replace(brut, "\?=\s+=\?", "?==?"), "=\?utf-8\?([BQ])\?(.*?)\?=",
            Function(m)
                If m.Groups(1).Value.ToUpper() = "B" Then Return Encoding.UTF8.GetString(Convert.FromBase64String(m.Groups(2).Value))
                Dim octets As New List(Of Byte)
                ' Q encoding: _ is a space, =XX a hex byte, any other character its own code;
                ' Dupr=C3=A9 gives bytes ending C3 A9, decoded as Dupré.
                Dim q = m.Groups(2).Value.Replace("_", " ")
                Dim i = 0
                While i < q.Length
                    If q(i) = "="c Then octets.Add(Convert.ToByte(q.Substring(i + 1, 2), 16)) : i += 3 Else octets.Add(AscW(q(i))) : i += 1
                End While
                Return Encoding.UTF8.GetString(octets.ToArray())
            End Function, RegexOptions.IgnoreCase)
    End Function

    <Fact>
    Sub Un_quiz_complet_arrive_une_fois_avec_le_fichier_et_les_dix_images()
        Dim d = Dossier()
        ' Mail already in the shared Maildir is set aside so only this test's delivery is counted.
        Dim avant = serveur.Recus()
        Using f = Ouvert()
            Ouvrir(f, EcrireQuiz(d, "geo", "Géographie"))
            Dim messages = Envoyer(f, Path.Combine(d, "envoi.quiz"))
            ' The first message is the prompt shown before the save dialog, which Repondeur
            ' answers with envoi.quiz.
            Assert.Equal("Veuillez enregistrer le fichier .quiz svp", messages.First())
            Assert.StartsWith("Votre quiz a été correctement envoyé", messages.Last())
        End Using
        Dim recus = serveur.Recus().Except(avant).ToArray()
        Assert.Single(recus)
        ' CRLF becomes LF so the ^, $ and \n patterns match.
        Dim courrier = File.ReadAllText(recus(0)).Replace(vbCrLf, vbLf)
        Assert.Equal("Mme Dupré - Quiz 20/20 en Histoire-Géo", Entete(courrier, "Subject"))
        ' The body writes accents as numeric entities without semicolons, one line each for title,
        ' name, school and city.
        Assert.Contains(vbLf & "La R&#233volution fran&#231aise : l&#39&#233t&#233 1789 &#224 Paris" & vbLf & "Mme Dupr&#233" & vbLf & "Coll&#232ge Jean Moulin" & vbLf & "Lyon, France" & vbLf, courrier)
        Dim joints = Regex.Matches(courrier, "^content-disposition: attachment; filename=(\S+)$", RegexOptions.Multiline Or RegexOptions.IgnoreCase).Cast(Of Match).Select(Function(m) m.Groups(1).Value)
        ' The .quiz comes first, then ten pictures renamed after the saved name, 01-envoi.png to
        ' 10-envoi.png.
        Assert.Equal({"envoi.quiz"}.Concat(Enumerable.Range(1, 10).Select(Function(n) n.ToString("00") & "-envoi.png")), joints)
    End Sub

    <Fact>
    Sub Sans_serveur_sans_enregistrer_ou_avec_un_champ_vide_rien_n_arrive()
        Dim avant = serveur.Recus()
        Dim d = Dossier()
        Using f = Ouvert()
            Ouvrir(f, EcrireQuiz(d, "geo", "Géographie"))
            ' A Nothing file name makes Repondeur click Cancel, so only the prompt appears.
            Assert.Equal({"Veuillez enregistrer le fichier .quiz svp"}, Envoyer(f, Nothing))
        End Using

        ' A port with nothing listening makes the send fail.
        Environment.SetEnvironmentVariable("QUIZ_SMTP_PORT", ServeurSmtp.PortLibre().ToString())
        Using f = Ouvert()
            Ouvrir(f, Path.Combine(d, "geo.quiz"))
            Assert.StartsWith("Votre quiz n'a pas été correctement envoyé", Envoyer(f, Path.Combine(d, "envoi.quiz")).Last())
        End Using

        ' Restored so later tests of the class reach the server again.
        Environment.SetEnvironmentVariable("QUIZ_SMTP_PORT", serveur.Port.ToString())
        Using f = Ouvert()
            ' A blank form fails validation before any dialog opens.
            Assert.Equal({"Un ou plusieurs champs sont restés vides, il faut également charger une image par question"}, Envoyer(f, Path.Combine(d, "vide.quiz")))
        End Using
        ' None of the three cases delivered mail.
        Assert.Equal(avant, serveur.Recus())
    End Sub
End Class
