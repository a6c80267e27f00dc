' Loads, validates, saves, exports and emails a quiz of ten questions with four answers each, held
' on a Windows form. Each file dialog's FileOk handler splits the chosen path into directory, full
' path, last three characters and base name. The button handlers rely on those fields being set
' before they call reiquiz, savequiz or writehtml. reiquiz fills the form from a text file with
' one field per line, and reloads each question's picture from a folder named after the quiz file.
' checktout gates the HTML export and the email by requiring a title, every question and an image
' entry per question. Sending first saves through the save handler, with a shared flag silencing
' its confirmation, then mails the saved file and the ten image paths.
Imports System.IO
Imports System.Net.Mail

Partial Public Class Quiz
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' Reads the file at DataFileFull strictly in order, 96 lines in all, so the order of reads
    ''' fixes the layout: name, establishment, city, subject, class level, title and the ten
    ''' questions. Then come the answers grouped by answer number, the ten correct-answer indexes
    ''' and three blocks of ten image lines. A short file makes ReadLine return Nothing, which a
    ''' text box shows as empty.
    ''' </summary>
    Private Sub reiquiz()
        Dim reader As System.IO.StreamReader = New System.IO.StreamReader(DataFileFull)
        TB_NOM.Text = reader.ReadLine
        TB_ETAB.Text = reader.ReadLine
        TB_VILLE.Text = reader.ReadLine
        Dim lamatiere As String
        lamatiere = reader.ReadLine
        ' The subject is matched exactly, case included, and items 0 to 3 are chosen by position.
        ' A line that matches none of the four names leaves the combo box's earlier selection as
        ' it was.
        Select Case lamatiere
            Case "Histoire"
                CB_mat.SelectedItem = CB_mat.Items(0)
            Case "Géographie"
                CB_mat.SelectedItem = CB_mat.Items(1)
            Case "Education civique"
                CB_mat.SelectedItem = CB_mat.Items(2)
            Case "Arts"
                CB_mat.SelectedItem = CB_mat.Items(3)

        End Select
        ' Val gives 0 for a non-numeric line. A value outside the control's Minimum..Maximum range
        ' makes NumericUpDown throw, and the file is closed before the error goes on.
        Try
            NUD_classe.Value = Val(reader.ReadLine)
        Catch ex As ArgumentOutOfRangeException
            reader.Close()
            Throw
        End Try
        TB_Titre.Text = reader.ReadLine()
        TB_Q1.Text = reader.ReadLine()
        TB_Q2.Text = reader.ReadLine()
        TB_Q3.Text = reader.ReadLine()
        TB_Q4.Text = reader.ReadLine()
        TB_Q5.Text = reader.ReadLine()
        TB_Q6.Text = reader.ReadLine()
        TB_Q7.Text = reader.ReadLine()
        TB_Q8.Text = reader.ReadLine()
        TB_Q9.Text = reader.ReadLine()
        TB_Q10.Text = reader.ReadLine()

        ' Answers are stored by answer number rather than by question: the 17th to 26th lines are
        ' answer 1 of questions 1 to 10, then answer 2, and so on. For example, question 3's
        ' second answer is the 29th line of the file.
        TB_Q1R1.Text = reader.ReadLine()
        TB_Q2R1.Text = reader.ReadLine()
        TB_Q3R1.Text = reader.ReadLine()
        TB_Q4R1.Text = reader.ReadLine()
        TB_Q5R1.Text = reader.ReadLine()
        TB_Q6R1.Text = reader.ReadLine()
        TB_Q7R1.Text = reader.ReadLine()
        TB_Q8R1.Text = reader.ReadLine()
        TB_Q9R1.Text = reader.ReadLine()
        TB_Q10R1.Text = reader.ReadLine()

        TB_Q1R2.Text = reader.ReadLine()
        TB_Q2R2.Text = reader.ReadLine()
        TB_Q3R2.Text = reader.ReadLine()
        TB_Q4R2.Text = reader.ReadLine()
        TB_Q5R2.Text = reader.ReadLine()
        TB_Q6R2.Text = reader.ReadLine()
        TB_Q7R2.Text = reader.ReadLine()
        TB_Q8R2.Text = reader.ReadLine()
        TB_Q9R2.Text = reader.ReadLine()
        TB_Q10R2.Text = reader.ReadLine()

        TB_Q1R3.Text = reader.ReadLine()
        TB_Q2R3.Text = reader.ReadLine()
        TB_Q3R3.Text = reader.ReadLine()
        TB_Q4R3.Text = reader.ReadLine()
        TB_Q5R3.Text = reader.ReadLine()
        TB_Q6R3.Text = reader.ReadLine()
        TB_Q7R3.Text = reader.ReadLine()
        TB_Q8R3.Text = reader.ReadLine()
        TB_Q9R3.Text = reader.ReadLine()
        TB_Q10R3.Text = reader.ReadLine()

        TB_Q1R4.Text = reader.ReadLine()
        TB_Q2R4.Text = reader.ReadLine()
        TB_Q3R4.Text = reader.ReadLine()
        TB_Q4R4.Text = reader.ReadLine()
        TB_Q5R4.Text = reader.ReadLine()
        TB_Q6R4.Text = reader.ReadLine()
        TB_Q7R4.Text = reader.ReadLine()
        TB_Q8R4.Text = reader.ReadLine()
        TB_Q9R4.Text = reader.ReadLine()
        TB_Q10R4.Text = reader.ReadLine()


        ' Each of the next ten lines gives one question's correct answer as 1 to 4 and checks the
        ' matching radio button. Any other value checks nothing and leaves whatever button was
        ' checked before.
        Dim qr1 As Integer
        qr1 = Val(reader.ReadLine)
        If qr1 = 1 Then
            RBQ1_1.Checked = True
        End If
        If qr1 = 2 Then
            RBQ1_2.Checked = True
        End If
        If qr1 = 3 Then
            RBQ1_3.Checked = True
        End If
        If qr1 = 4 Then
            RBQ1_4.Checked = True
        End If
        ' From question 2 on, the buttons are numbered in reverse within each group of four: for
        ' question k, value v checks RadioButton(4·(k−1)−v+1). So question 3 with v = 1 checks
        ' RadioButton8, and with v = 4 checks RadioButton5.
        qr1 = Val(reader.ReadLine)
        If qr1 = 1 Then
            RadioButton4.Checked = True
        End If
        If qr1 = 2 Then
            RadioButton3.Checked = True
        End If
        If qr1 = 3 Then
            RadioButton2.Checked = True
        End If
        If qr1 = 4 Then
            RadioButton1.Checked = True
        End If
        qr1 = Val(reader.ReadLine)
        If qr1 = 1 Then
            RadioButton8.Checked = True
        End If
        If qr1 = 2 Then
            RadioButton7.Checked = True
        End If
        If qr1 = 3 Then
            RadioButton6.Checked = True
        End If
        If qr1 = 4 Then
            RadioButton5.Checked = True
        End If
        qr1 = Val(reader.ReadLine)

        If qr1 = 1 Then
            RadioButton12.Checked = True
        End If
        If qr1 = 2 Then
            RadioButton11.Checked = True
        End If
        If qr1 = 3 Then
            RadioButton10.Checked = True
        End If
        If qr1 = 4 Then
            RadioButton9.Checked = True
        End If
        qr1 = Val(reader.ReadLine)
        If qr1 = 1 Then
            RadioButton16.Checked = True
        End If
        If qr1 = 2 Then
            RadioButton15.Checked = True
        End If
        If qr1 = 3 Then
            RadioButton14.Checked = True
        End If
        If qr1 = 4 Then
            RadioButton13.Checked = True
        End If
        qr1 = Val(reader.ReadLine)
        If qr1 = 1 Then
            RadioButton20.Checked = True
        End If
        If qr1 = 2 Then
            RadioButton19.Checked = True
        End If
        If qr1 = 3 Then
            RadioButton18.Checked = True
        End If
        If qr1 = 4 Then
            RadioButton17.Checked = True
        End If
        qr1 = Val(reader.ReadLine)
        If qr1 = 1 Then
            RadioButton24.Checked = True
        End If
        If qr1 = 2 Then
            RadioButton23.Checked = True
        End If
        If qr1 = 3 Then
            RadioButton22.Checked = True
        End If
        If qr1 = 4 Then
            RadioButton21.Checked = True
        End If
        qr1 = Val(reader.ReadLine)
        If qr1 = 1 Then
            RadioButton28.Checked = True
        End If
        If qr1 = 2 Then
            RadioButton27.Checked = True
        End If
        If qr1 = 3 Then
            RadioButton26.Checked = True
        End If
        If qr1 = 4 Then
            RadioButton25.Checked = True
        End If
        qr1 = Val(reader.ReadLine)
        If qr1 = 1 Then
            RadioButton32.Checked = True
        End If
        If qr1 = 2 Then
            RadioButton31.Checked = True
        End If
        If qr1 = 3 Then
            RadioButton30.Checked = True
        End If
        If qr1 = 4 Then
            RadioButton29.Checked = True
        End If
        qr1 = Val(reader.ReadLine)
        If qr1 = 1 Then
            RadioButton36.Checked = True
        End If
        If qr1 = 2 Then
            RadioButton35.Checked = True
        End If
        If qr1 = 3 Then
            RadioButton34.Checked = True
        End If
        If qr1 = 4 Then
            RadioButton33.Checked = True
        End If

        ' The first image block holds stored paths, and reading it moves the reader past them.
        ' imname and imfull are rebuilt from the bare file names below, and a True already in
        ' imquiz is never reset here.
        Dim o As Integer
        For o = 1 To 10 Step 1

            imname(o) = reader.ReadLine
            imfull(o) = imname(o)
            If imfull(o) <> "" Then
                imquiz(o) = True
            End If
        Next

        For o = 1 To 10 Step 1

            imnameseul(o) = reader.ReadLine
        Next
        ' The third block fills imnameext, which checktout requires to be non-empty for all ten
        ' questions.
        For o = 1 To 10 Step 1
            imnameext(o) = reader.ReadLine
        Next
        ' Images are looked up in a folder beside the quiz file, named after it plus "_images".
        ' For example, D:\q\histoire.quiz with name a.png gives D:\q\histoire_images\a.png, so the
        ' quiz and that folder can move together. An empty name yields the folder path itself,
        ' which fails to load below and clears that slot.
        For o = 1 To 10 Step 1
            imname(o) = DirName + Path.DirectorySeparatorChar + FileSansExt + "_images" + Path.DirectorySeparatorChar + imnameseul(o)
            imfull(o) = imname(o)
            ' The rebuilt path is never empty, so every slot is marked as having an image until its
            ' picture fails to load below.
            If imfull(o) <> "" Then
                imquiz(o) = True
            End If
        Next
        ' All 96 lines have been read at this point, so the quiz file is released before any image
        ' is opened.
        reader.Close()
        ' Image.FromFile keeps the file locked until the image is disposed, so the previous quiz's
        ' pictures are released first. A missing or unreadable image leaves the logo, as at start,
        ' and its slot is marked as having no image.
        For Each PB As PictureBox In {PB_Q1, PB_Q2, PB_Q3, PB_Q4, PB_Q5, PB_Q6, PB_Q7, PB_Q8, PB_Q9, PB_Q10}
            PB.BackgroundImage.Dispose()
            PB.BackgroundImage = My.Resources.Resources.logorenlatia
        Next
        ' Each slot is tried on its own, so one bad image does not stop the others. On failure the
        ' picture box keeps the logo set above and that slot's imquiz becomes False.
        Try
            If (imname(1)) = "" Then
            Else
                PB_Q1.BackgroundImage = Image.FromFile(imname(1))
            End If
        Catch ex As Exception
            imquiz(1) = False
        End Try


        Try
            If (imname(2)) = "" Then
            Else
                PB_Q2.BackgroundImage = Image.FromFile(imname(2))
            End If
        Catch ex As Exception
            imquiz(2) = False
        End Try


        Try
            If (imname(3)) = "" Then
            Else
                PB_Q3.BackgroundImage = Image.FromFile(imname(3))
            End If
        Catch ex As Exception
            imquiz(3) = False
        End Try

        Try
            If (imname(4)) = "" Then
            Else
                PB_Q4.BackgroundImage = Image.FromFile(imname(4))
            End If
        Catch ex As Exception
            imquiz(4) = False
        End Try

        Try
            If (imname(5)) = "" Then
            Else
                PB_Q5.BackgroundImage = Image.FromFile(imname(5))
            End If
        Catch ex As Exception
            imquiz(5) = False
        End Try

        Try
            If (imname(6)) = "" Then
            Else
                PB_Q6.BackgroundImage = Image.FromFile(imname(6))
            End If
        Catch ex As Exception
            imquiz(6) = False
        End Try

        Try
            If (imname(7)) = "" Then
            Else
                PB_Q7.BackgroundImage = Image.FromFile(imname(7))
            End If
        Catch ex As Exception
            imquiz(7) = False
        End Try

        Try
            If (imname(8)) = "" Then
            Else
                PB_Q8.BackgroundImage = Image.FromFile(imname(8))
            End If
        Catch ex As Exception
            imquiz(8) = False
        End Try

        Try
            If (imname(9)) = "" Then
            Else
                PB_Q9.BackgroundImage = Image.FromFile(imname(9))
            End If
        Catch ex As Exception
            imquiz(9) = False
        End Try

        Try
            If (imname(10)) = "" Then
            Else
                PB_Q10.BackgroundImage = Image.FromFile(imname(10))
            End If
        Catch ex As Exception
            imquiz(10) = False
        End Try


    End Sub

    ''' <summary>
    ''' Validation comes first; sending then runs in a fixed order: save through the normal save
    ''' handler, stop if no file was chosen, build the message, and send it.
    ''' </summary>
    Private Sub Btn_Envoyer_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn_Envoyer.Click

        If checktout() Then
            ' The flag makes Sauvegarder_Click skip its own confirmation while it runs for
            ' sending. The flag is cleared right after, whether or not the save took place.
            boutonenvoyerclicker = True
            MsgBox("Veuillez enregistrer le fichier .quiz svp", MsgBoxStyle.Information, "Le Faiseur de Quiz - 20/20 en Histoire-Géo")
            ' A cancelled save dialog leaves the path empty, and then nothing is sent.
            DataFileFullquiz = ""
            ' SaveFileDialog1_FileOk sets DataFileFullquiz while the dialog is still open. On OK
            ' the path is therefore filled before savequiz writes and before the empty-path check
            ' below.
            Sauvegarder_Click(sender, e)
            boutonenvoyerclicker = False
            If DataFileFullquiz = "" Then Return
            MsgBox("Cliquez sur OK pour envoyer le quiz, ceci peut prendre quelques secondes, veuillez patienter svp !", MsgBoxStyle.Information, "Le Faiseur de Quiz - 20/20 en Histoire-Géo")
            ' Create new list
            Dim ToAddresses As New List(Of String)()
            ' Add items to list
            ToAddresses.Add("destinataire@courrier.example")

            Dim fromAddress As String = "expediteur@courrier.example"
            Dim Subject As String = "Test From VB."
            Dim Body As String = "email body text, if you are reading this from your gmail account, the program worked."

            Dim _UserName As String = "expediteur"
            ' The password, port and host come from environment variables when they are set;
            ' otherwise the password is empty, the port is 587 and the host is smtp.gmail.com. The
            ' port text is converted to Integer on assignment, so a non-numeric QUIZ_SMTP_PORT
            ' raises an error at that point.
            Dim _Password As String = If(Environment.GetEnvironmentVariable("QUIZ_SMTP_PASSWORD"), "")
            Dim _Port As Integer = If(Environment.GetEnvironmentVariable("QUIZ_SMTP_PORT"), "587")
            Dim _Host As String = If(Environment.GetEnvironmentVariable("QUIZ_SMTP_HOST"), "smtp.gmail.com")
            Dim Attachments = New List(Of String)()
            ' Index 0 is the saved quiz file and indexes 1–10 match images 1–10, for 11
            ' attachments in all.
            Attachments.Add(DataFileFullquiz)
            Dim i As Integer
            ' imname(1) to imname(10) are attached as they stand, one per question, in question
            ' order.
            For i = 1 To 10 Step 1
                Attachments.Add(imname(i))
            Next
            ' The subject and body replace the defaults above. The body lists the title, name,
            ' establishment and city, one per line, each passed through transstring so its accents
            ' become character references.
            Subject = TB_NOM.Text + " - Quiz 20/20 en Histoire-Géo"
            Body = transstring(TB_Titre.Text) _
                + vbNewLine + transstring(TB_NOM.Text) _
                + vbNewLine + transstring(TB_ETAB.Text) _
                + vbNewLine + transstring(TB_VILLE.Text)
            ' Whatever SendEmail returns is shown as the message text.
            MsgBox(SendEmail(ToAddresses, fromAddress, Subject, Body, _UserName, _Password, _Host, _Port, Attachments), MsgBoxStyle.Information, "Le Faiseur de Quiz - 20/20 en Histoire-Géo")

        Else
            MsgBox("Un ou plusieurs champs sont restés vides, il faut également charger une image par question", MsgBoxStyle.Information, "Le Faiseur de Quiz - 20/20 en Histoire-Géo")
        End If

    End Sub


    ''' <summary>
    ''' Offers the loaded quiz's base name as the default file name. Cancelling returns before
    ''' savequiz, so nothing is written and DataFileFullquiz keeps its previous value.
    ''' </summary>
    Private Sub Sauvegarder_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Sauvegarder.Click

        SaveFileDialog1.FileName = FileSansExt
        Dim result As DialogResult = SaveFileDialog1.ShowDialog()
        If result <> Windows.Forms.DialogResult.OK Then Return
        savequiz()
        If boutonenvoyerclicker = False Then
            MsgBox("Le quiz a été sauvegardé", MsgBoxStyle.Information, "Le Faiseur de Quiz - 20/20 en Histoire-Géo")
        End If


    End Sub

    ''' <summary>
    ''' HTML export needs the same complete quiz as sending. SaveFileDialog2_FileOk stores the
    ''' target path fields before writehtml runs, and a cancelled dialog writes nothing.
    ''' </summary>
    Private Sub btn_html_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_html.Click
        If checktout() Then
            SaveFileDialog2.FileName = FileSansExt
            Dim result As DialogResult = SaveFileDialog2.ShowDialog()
            If result <> Windows.Forms.DialogResult.OK Then Return
            writehtml()
            MsgBox("Le fichier html a été créé", MsgBoxStyle.Information, "Le Faiseur de Quiz - 20/20 en Histoire-Géo")
        Else
            MsgBox("Un ou plusieurs champs sont restés vides, il faut également charger une image par question", MsgBoxStyle.OkOnly)
        End If
    End Sub

    ''' <summary>
    ''' Clearing the file name opens the dialog with nothing preselected. OpenFileDialog1_FileOk
    ''' stores DirName, DataFileFull and FileSansExt before reiquiz reads them, and cancelling
    ''' leaves the form untouched.
    ''' </summary>
    Private Sub btn_load_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_load.Click
        OpenFileDialog1.FileName = ""
        Dim result As DialogResult = OpenFileDialog1.ShowDialog()
        If result <> Windows.Forms.DialogResult.OK Then Return
        reiquiz()
    End Sub


    ''' <summary>
    ''' FileExtension is the last three characters of the full path taken with Mid: D:\q\a.quiz has
    ''' length 11, and Mid from position 9 for 3 characters gives "uiz". DirName and FileSansExt
    ''' later locate the _images folder and supply the default save names.
    ''' </summary>
    Private Sub OpenFileDialog1_FileOk(ByVal sender As System.Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles OpenFileDialog1.FileOk
        DirName = Path.GetDirectoryName(OpenFileDialog1.FileName)
        DataFileFull = Path.GetFullPath(OpenFileDialog1.FileName)
        FileExtension = Mid(DataFileFull, Len(DataFileFull) - 2, 3)
        FileSansExt = Path.GetFileNameWithoutExtension(OpenFileDialog1.FileName)


    End Sub

    ''' <summary>
    ''' Splits the file picked in OpenFileDialog2 the same way, into the p-prefixed fields.
    ''' </summary>
    Private Sub OpenFileDialog2_FileOk(ByVal sender As System.Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles OpenFileDialog2.FileOk


        pDirName = Path.GetDirectoryName(OpenFileDialog2.FileName)
        pDataFileFull = Path.GetFullPath(OpenFileDialog2.FileName)
        pFileExtension = Mid(pDataFileFull, Len(pDataFileFull) - 2, 3)
        pFileSansExt = Path.GetFileNameWithoutExtension(OpenFileDialog2.FileName)

    End Sub
    ''' <summary>
    ''' Runs during SaveFileDialog1.ShowDialog when OK is chosen, so these fields, DataFileFullquiz
    ''' above all, are set before Sauvegarder_Click goes on to savequiz.
    ''' </summary>
    Private Sub SaveFileDialog1_FileOk(ByVal sender As System.Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles SaveFileDialog1.FileOk
        DirNamequiz = Path.GetDirectoryName(SaveFileDialog1.FileName)
        DataFileFullquiz = Path.GetFullPath(SaveFileDialog1.FileName)
        FileExtensionquiz = Mid(DataFileFullquiz, Len(DataFileFullquiz) - 2, 3)
        FileSansExtquiz = Path.GetFileNameWithoutExtension(SaveFileDialog1.FileName)
    End Sub

    ''' <summary>
    ''' Runs during SaveFileDialog2.ShowDialog and fills the html fields before writehtml. For
    ''' example, page.html gives FileExtensionhtml "tml".
    ''' </summary>
    Private Sub SaveFileDialog2_FileOk(ByVal sender As System.Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles SaveFileDialog2.FileOk

        DirNamehtml = Path.GetDirectoryName(SaveFileDialog2.FileName)
        DataFileFullhtml = Path.GetFullPath(SaveFileDialog2.FileName)
        FileExtensionhtml = Mid(DataFileFullhtml, Len(DataFileFullhtml) - 2, 3)
        FileSansExthtml = Path.GetFileNameWithoutExtension(SaveFileDialog2.FileName)

    End Sub


    ''' <summary>
    ''' Builds a copy of the text in which the listed lowercase accented letters and the apostrophe
    ''' become decimal character references, and copies every other character as it is. Mid returns
    ''' a string starting at position s, and assigning it to a Char keeps only its first character,
    ''' so each pass handles just the character at s. For example, "Géo d'été" becomes "G&amp;#233o
    ''' d&amp;#39&amp;#233t&amp;#233". Capitals such as É pass through unchanged, and an empty
    ''' string returns empty.
    ''' </summary>
    Private Function transstring(ByRef lastring As String) As String
        Dim lecaractere As Char
        Dim new_string As String = ""
        Dim s As Integer
        For s = 1 To lastring.Length
            lecaractere = Mid(lastring, s, s + 1)
            If lecaractere = "é" Then
                new_string = new_string & "&#233"
            ElseIf lecaractere = "è" Then
                new_string = new_string & "&#232"
            ElseIf lecaractere = "ê" Then
                new_string = new_string & "&#234"
            ElseIf lecaractere = "ë" Then
                new_string = new_string & "&#235"
            ElseIf lecaractere = "à" Then
                new_string = new_string & "&#224"
            ElseIf lecaractere = "â" Then
                new_string = new_string & "&#226"
            ElseIf lecaractere = "ç" Then
                new_string = new_string & "&#231"
            ElseIf lecaractere = "ù" Then
                new_string = new_string & "&#249"
            ElseIf lecaractere = "î" Then
                new_string = new_string & "&#238"
            ElseIf lecaractere = "ï" Then
                new_string = new_string & "&#239"
            ElseIf lecaractere = "'" Then
                new_string = new_string & "&#39"
            ElseIf lecaractere = "ö" Then
                new_string = new_string & "&#246"
            Else
                new_string = new_string & lecaractere

            End If

        Next
        Return new_string
    End Function


    ''' <summary>
    ''' Checks in a fixed order and stops at the first failure: the title, then questions 1 to 10
    ''' through checkquestion, then the ten image entries. Only the title is coloured here,
    ''' OrangeRed when empty and coleurfondTB otherwise.
    ''' </summary>
    Private Function checktout() As Boolean
        Dim r As Boolean
        r = True
        If TB_Titre.Text = "" Then
            TB_Titre.BackColor = Drawing.Color.OrangeRed
            r = False
        Else
            TB_Titre.BackColor = coleurfondTB
        End If
        If r = False Then Return (r)


        ' Returning at the first incomplete question means later questions are not examined on
        ' this pass.
        r = checkquestion(TB_Q1, TB_Q1R1, TB_Q1R2, TB_Q1R3, TB_Q1R4, 1)

        If r = False Then Return (r)

        r = checkquestion(TB_Q2, TB_Q2R1, TB_Q2R2, TB_Q2R3, TB_Q2R4, 2)
        If r = False Then Return (r)

        r = checkquestion(TB_Q3, TB_Q3R1, TB_Q3R2, TB_Q3R3, TB_Q3R4, 3)
        If r = False Then Return (r)


        r = checkquestion(TB_Q4, TB_Q4R1, TB_Q4R2, TB_Q4R3, TB_Q4R4, 4)
        If r = False Then Return (r)


        r = checkquestion(TB_Q5, TB_Q5R1, TB_Q5R2, TB_Q5R3, TB_Q5R4, 5)
        If r = False Then Return (r)


        r = checkquestion(TB_Q6, TB_Q6R1, TB_Q6R2, TB_Q6R3, TB_Q6R4, 6)
        If r = False Then Return (r)


        r = checkquestion(TB_Q7, TB_Q7R1, TB_Q7R2, TB_Q7R3, TB_Q7R4, 7)
        If r = False Then Return (r)


        r = checkquestion(TB_Q8, TB_Q8R1, TB_Q8R2, TB_Q8R3, TB_Q8R4, 8)
        If r = False Then Return (r)


        r = checkquestion(TB_Q9, TB_Q9R1, TB_Q9R2, TB_Q9R3, TB_Q9R4, 9)
        If r = False Then Return (r)


        r = checkquestion(TB_Q10, TB_Q10R1, TB_Q10R2, TB_Q10R3, TB_Q10R4, 10)
        If r = False Then Return (r)

        ' Every question needs a non-empty imnameext. A missing one fails the whole check without
        ' marking any field, and the callers' message also asks for one image per question.
        Dim py As Integer
        For py = 1 To 10 Step 1
            If imnameext(py) = "" Or imnameext(py) Is Nothing Then
                r = False
                Exit For
            End If
        Next


        Return (r)

    End Function

End Class
