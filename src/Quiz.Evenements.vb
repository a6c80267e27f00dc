' Event handlers and helpers for a quiz-editing form with ten questions of four answers each. The
' ten picture-box handlers store image details per question in the shared arrays imquiz,
' imnameext, imname and imfull, indexed 1 to 10. checkquestion later reads imquiz for the same
' index, together with the question's five text boxes, to decide whether that question is
' complete. Radio-button handlers colour the answer box that is marked correct, and hover handlers
' restyle the action buttons. compresserFichier gzips a file and SendEmail mails a message with
' attachments, and both report the failures they handle through their return values instead of
' raising them.
Imports System.Net
Imports System.Net.Mail


Partial Public Class Quiz
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Validates one question: the question box and its four answer boxes must all be non-empty,
    ''' and an image must have been chosen for slot numero. Each box is coloured as a side effect,
    ''' so the form shows every missing field from a single call.
    ''' </summary>
    Private Function checkquestion(ByRef TBQ As TextBox, ByRef TBR1 As TextBox, ByRef TBR2 As TextBox, ByRef TBR3 As TextBox, ByRef TBR4 As TextBox, ByVal numero As Integer) As Boolean
        ' bo starts True and is only ever set to False, so one failed check decides the result. No
        ' check returns early, which means all five boxes are recoloured on every call.
        Dim bo As Boolean = True
        ' Only a truly empty Text fails here. A box that holds just spaces counts as filled and
        ' gets the normal background.
        If TBQ.Text = "" Then
            TBQ.BackColor = Color.OrangeRed
            bo = False
        Else
            ' Setting coleurfondTB back on a filled box clears the OrangeRed left by an earlier
            ' failed call once the user has typed something.
            TBQ.BackColor = coleurfondTB
        End If
        If TBR1.Text = "" Then
            TBR1.BackColor = Color.OrangeRed
            bo = False
        Else
            TBR1.BackColor = coleurfondTB
        End If
        If TBR2.Text = "" Then
            TBR2.BackColor = Color.OrangeRed
            bo = False
        Else
            TBR2.BackColor = coleurfondTB
        End If
        If TBR3.Text = "" Then
            TBR3.BackColor = Color.OrangeRed
            bo = False
        Else
            TBR3.BackColor = coleurfondTB
        End If
        If TBR4.Text = "" Then
            TBR4.BackColor = Color.OrangeRed
            bo = False
        Else
            TBR4.BackColor = coleurfondTB
        End If
        ' imquiz(numero) becomes True only after a successful image pick in the matching PB_Q
        ' handler. With numero outside the array's bounds, this line throws instead of returning
        ' False.
        If imquiz(numero) = False Then
            bo = False
        End If
        ' Example: the question is filled, answer 3 is empty and an image was picked. TBR3 turns
        ' OrangeRed, the other four get coleurfondTB, and the function returns False.
        Return bo
    End Function
    ''' <summary>
    ''' Builds and sends one mail over SMTP with SSL on, by default on port 587, and returns a
    ''' French status text instead of a success flag. Callers can therefore show the result
    ''' directly, but they cannot branch on it without comparing strings.
    ''' </summary>
    Function SendEmail(ByVal Recipients As List(Of String), ByVal FromAddress As String, ByVal Subject As String, ByVal Body As String, ByVal UserName As String, ByVal Password As String, Optional ByVal Server As String = "smtp.gmail.com", Optional ByVal Port As Integer = 587, Optional ByVal Attachments As List(Of String) = Nothing) As String

        'Create the message instance 
        Dim Message As New MailMessage
        'Create the SMTP client instance 
        Dim SMTP As New SmtpClient

        ' Every step that can fail runs inside this Try: opening attachments, parsing addresses,
        ' setting the port and sending. As the Finally block shows, the message and client are
        ' disposed on every path.
        Try
            'Add our attachments to the message
            If Attachments IsNot Nothing Then
                ' Each entry is a file path that is opened as an attachment right away, so the
                ' file must exist and be readable at this point, not only when Send runs.
                For Each File As String In Attachments
                    Message.Attachments.Add(New Net.Mail.Attachment(File))
                Next
            End If

            'Set the sender address of the mail message 
            Message.From = New MailAddress(FromAddress)

            'Set the recipient address of the mail message 
            For Each address As String In Recipients
                ' Every entry goes to the To list, so each recipient sees the others. If the list
                ' is empty, Send later throws InvalidOperationException, which is caught below and
                ' turned into the failure text.
                Message.To.Add(address)
            Next

            'Set the subject and body of the mail message 
            Message.Subject = Subject
            ' IsBodyHtml is left at its default, so the body is sent as plain text.
            Message.Body = Body

            'Set the SMTP server 
            SMTP.Host = Server
            'Set the SMTP server port
            SMTP.Port = Port

            'Supply the credentials required by the SMTP server 
            SMTP.Credentials = New NetworkCredential(UserName, Password)

            'Send the message. 
            SMTP.EnableSsl = True
            ' Send is synchronous. When this method is called from a form event, the window stays
            ' unresponsive until the server answers or the client's timeout expires.
            SMTP.Send(Message)
            ' This text is returned only after Send completed without throwing.
            Return "Votre quiz a été correctement envoyé, merci, il sera en ligne prochainemant après validation"

            'Handle the exceptions if the "try" block fails 
        Catch ex As Net.Mail.SmtpException
            ' Only three exception types become the failure text. Any other type, such as one
            ' raised while opening an attachment or parsing an address, reaches the caller after
            ' Finally has run.
            Return "Votre quiz n'a pas été correctement envoyé, envoyé le fichier, .quiz ainsi que les images à contact@quiz-site.example manuellement"
        Catch ex As ArgumentOutOfRangeException
            ' The Port setter raises ArgumentOutOfRangeException for a value of zero or below, so
            ' a bad port gives this same text. The three branches return identical wording, so the
            ' caller cannot tell the causes apart.
            Return "Votre quiz n'a pas été correctement envoyé, envoyé le fichier, .quiz ainsi que les images à contact@quiz-site.example manuellement"
        Catch ex As InvalidOperationException
            ' Send raises InvalidOperationException when there are no recipients or no host, so an
            ' empty Recipients list ends up here.
            Return "Votre quiz n'a pas été correctement envoyé, envoyé le fichier, .quiz ainsi que les images à contact@quiz-site.example manuellement"
        Finally
            ' Disposing the message also releases the attachment files it holds open, and disposing
            ' the client closes its connection. This runs on every path, an uncaught exception
            ' included, so the quiz and image files can be moved or rewritten afterwards.
            Message.Dispose()
            SMTP.Dispose()
        End Try
    End Function

    ''' <summary>
    ''' Reads the whole source file into memory, then writes it gzip-compressed to
    ''' cheminDestination. If that file already exists, FileMode.Create replaces it. Returns True on
    ''' completion and False on any exception, without further detail.
    ''' </summary>
    Function compresserFichier(ByVal cheminSource As String, ByVal cheminDestination As String) As Boolean
        ' The entire source is held in one byte array, so memory use grows with the file size. An
        ' empty source gives an upper bound of -1, which makes a zero-length array, and the output
        ' is a valid gzip stream with no content.
        Try
            'Ouverture du fichier à compresser en lecture
            Dim fichierSource As IO.FileStream = New IO.FileStream(cheminSource, IO.FileMode.Open, IO.FileAccess.Read)

            'Création d'un tableau de byte de la même dimension que le fichier source
            Dim tableauByte(fichierSource.Length - 1) As Byte

            'Lecture du fichier et copie des datas dans le tableau de byte
            fichierSource.Read(tableauByte, 0, fichierSource.Length)

            'Fermeture du fichier source
            fichierSource.Close()

            'Ouverture du fichier destination, dans lequel seront copiés les datas compressés
            fichierSource = New IO.FileStream(cheminDestination, IO.FileMode.Create)

            'On créé un objet GZipStream qui se chargera de la compression avec la classe System.IO.Compression.GZipStream.
            Dim fichierCompresse As IO.Compression.GZipStream = New IO.Compression.GZipStream(fichierSource, IO.Compression.CompressionMode.Compress, False)

            'Nous allons donc écrire les datas compréssées dans notre fichier compressé
            fichierCompresse.Write(tableauByte, 0, tableauByte.Length)

            'On ferme le fichier
            fichierCompresse.Close()
            ' Reaching this line means the GZipStream was closed. Closing it writes the final
            ' compressed data and, because leaveOpen was passed as False, also closes the
            ' destination file.
            Return True
        Catch ex As Exception
            ' A missing source, a locked destination or a path error all give the same False, so
            ' the caller cannot tell which step failed.
            Return False
        End Try
    End Function
    ''' <summary>
    ''' Image picker for question 1. The index it writes must be the same numero that checkquestion
    ''' later uses for this question.
    ''' </summary>
    Private Sub PB_Q1_Click(sender As Object, e As System.EventArgs) Handles PB_Q1.Click
        Dim a As DialogResult

        ' All ten picture-box handlers share OpenFileDialog2. Its selection and settings therefore
        ' carry over from one question's pick to the next.
        a = OpenFileDialog2.ShowDialog()

        If a = System.Windows.Forms.DialogResult.OK Then
            ' loadimage runs before any array is written, and the file details stored next are
            ' read from pFileExtension, pFileSansExt and pDataFileFull as they stand once it
            ' returns.
            Call loadimage(PB_Q1)
            ' Setting this flag is what lets checkquestion(…, 1) pass its image check.
            imquiz(1) = True
            imnameext(1) = pFileExtension
            ' The stored name is rebuilt as base name, a dot, then the extension. Example: base
            ' photo and extension png give photo.png.
            imname(1) = pFileSansExt & "." & pFileExtension
            ' imfull(1) keeps the full path, while imname(1) keeps only the file name.
            imfull(1) = pDataFileFull
        Else
            ' On cancel, nothing is written, so the image and flags from any earlier pick for this
            ' question stay in place.
            Exit Sub
        End If
    End Sub

    ''' <summary>
    ''' Same steps as question 1, writing slot 2 of the four arrays.
    ''' </summary>
    Private Sub PB_Q2_Click(sender As Object, e As System.EventArgs) Handles PB_Q2.Click
        Dim a As DialogResult

        a = OpenFileDialog2.ShowDialog()

        If a = System.Windows.Forms.DialogResult.OK Then
            Call loadimage(PB_Q2)
            imquiz(2) = True
            imnameext(2) = pFileExtension
            imname(2) = pFileSansExt & "." & pFileExtension
            imfull(2) = pDataFileFull
        Else
            Exit Sub
        End If
    End Sub

    ''' <summary>
    ''' Same steps as question 1, writing slot 3.
    ''' </summary>
    Private Sub PB_Q3_Click(sender As Object, e As System.EventArgs) Handles PB_Q3.Click
        Dim a As DialogResult

        a = OpenFileDialog2.ShowDialog()

        If a = System.Windows.Forms.DialogResult.OK Then
            Call loadimage(PB_Q3)
            imquiz(3) = True
            imnameext(3) = pFileExtension
            imname(3) = pFileSansExt & "." & pFileExtension
            imfull(3) = pDataFileFull
        Else
            Exit Sub
        End If
    End Sub

    ''' <summary>
    ''' Same steps as question 1, writing slot 4.
    ''' </summary>
    Private Sub PB_Q4_Click(sender As Object, e As System.EventArgs) Handles PB_Q4.Click
        Dim a As DialogResult

        a = OpenFileDialog2.ShowDialog()

        If a = System.Windows.Forms.DialogResult.OK Then
            Call loadimage(PB_Q4)
            imquiz(4) = True
            imnameext(4) = pFileExtension
            imname(4) = pFileSansExt & "." & pFileExtension
            imfull(4) = pDataFileFull
        Else
            Exit Sub
        End If
    End Sub

    ''' <summary>
    ''' Same steps as question 1, writing slot 5.
    ''' </summary>
    Private Sub PB_Q5_Click(sender As Object, e As System.EventArgs) Handles PB_Q5.Click
        Dim a As DialogResult

        a = OpenFileDialog2.ShowDialog()

        If a = System.Windows.Forms.DialogResult.OK Then
            Call loadimage(PB_Q5)
            imquiz(5) = True
            imnameext(5) = pFileExtension
            imname(5) = pFileSansExt & "." & pFileExtension
            imfull(5) = pDataFileFull
        Else
            Exit Sub
        End If
    End Sub

    ''' <summary>
    ''' Same steps as question 1, writing slot 6.
    ''' </summary>
    Private Sub PB_Q6_Click(sender As Object, e As System.EventArgs) Handles PB_Q6.Click
        Dim a As DialogResult

        a = OpenFileDialog2.ShowDialog()

        If a = System.Windows.Forms.DialogResult.OK Then
            Call loadimage(PB_Q6)
            imquiz(6) = True
            imnameext(6) = pFileExtension
            imname(6) = pFileSansExt & "." & pFileExtension
            imfull(6) = pDataFileFull
        Else
            Exit Sub
        End If
    End Sub

    ''' <summary>
    ''' Same steps as question 1, writing slot 7.
    ''' </summary>
    Private Sub PB_Q7_Click(sender As Object, e As System.EventArgs) Handles PB_Q7.Click
        Dim a As DialogResult

        a = OpenFileDialog2.ShowDialog()

        If a = System.Windows.Forms.DialogResult.OK Then
            Call loadimage(PB_Q7)
            imquiz(7) = True
            imnameext(7) = pFileExtension
            imname(7) = pFileSansExt & "." & pFileExtension
            imfull(7) = pDataFileFull
        Else
            Exit Sub
        End If
    End Sub

    ''' <summary>
    ''' Same steps as question 1, writing slot 8.
    ''' </summary>
    Private Sub PB_Q8_Click(sender As Object, e As System.EventArgs) Handles PB_Q8.Click
        Dim a As DialogResult

        a = OpenFileDialog2.ShowDialog()

        If a = System.Windows.Forms.DialogResult.OK Then
            Call loadimage(PB_Q8)
            imquiz(8) = True
            imnameext(8) = pFileExtension
            imname(8) = pFileSansExt & "." & pFileExtension
            imfull(8) = pDataFileFull
        Else
            Exit Sub
        End If
    End Sub

    ''' <summary>
    ''' Same steps as question 1, writing slot 9.
    ''' </summary>
    Private Sub PB_Q9_Click(sender As Object, e As System.EventArgs) Handles PB_Q9.Click
        Dim a As DialogResult

        a = OpenFileDialog2.ShowDialog()

        If a = System.Windows.Forms.DialogResult.OK Then
            Call loadimage(PB_Q9)
            imquiz(9) = True
            imnameext(9) = pFileExtension
            imname(9) = pFileSansExt & "." & pFileExtension
            imfull(9) = pDataFileFull
        Else
            Exit Sub
        End If
    End Sub

    ''' <summary>
    ''' Same steps as question 1, writing slot 10. This is the highest index any handler writes, so
    ''' the image arrays must allow index 10.
    ''' </summary>
    Private Sub PB_Q10_Click(sender As Object, e As System.EventArgs) Handles PB_Q10.Click
        Dim a As DialogResult

        a = OpenFileDialog2.ShowDialog()

        If a = System.Windows.Forms.DialogResult.OK Then
            Call loadimage(PB_Q10)
            imquiz(10) = True
            imnameext(10) = pFileExtension
            imname(10) = pFileSansExt & "." & pFileExtension
            imfull(10) = pDataFileFull
        Else
            Exit Sub
        End If
    End Sub

    ''' <summary>
    ''' MouseHover fires only after the pointer rests on the button, so the opaque highlight appears
    ''' with a short delay rather than on entry.
    ''' </summary>
    Private Sub Btn_Envoyer_MouseHover(sender As Object, e As System.EventArgs) Handles Btn_Envoyer.MouseHover
        Btn_Envoyer.BackColor = Color.FromArgb(255, 58, 197, 158)
    End Sub

    Private Sub Btn_Envoyer_MouseLeave(sender As Object, e As System.EventArgs) Handles Btn_Envoyer.MouseLeave
        ' Alpha 128 makes the grey half transparent. MouseLeave restores this resting style
        ' whether or not the hover colour was ever applied.
        Btn_Envoyer.BackColor = Color.FromArgb(128, 78, 78, 78)
    End Sub

    Private Sub btn_html_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles btn_html.MouseHover
        btn_html.BackColor = Color.FromArgb(255, 58, 197, 158)
    End Sub

    Private Sub btn_html_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles btn_html.MouseLeave
        btn_html.BackColor = Color.FromArgb(128, 78, 78, 78)
    End Sub

    Private Sub Sauvegarder_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles Sauvegarder.MouseHover
        Sauvegarder.BackColor = Color.FromArgb(255, 58, 197, 158)
    End Sub

    Private Sub Sauvegarder_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Sauvegarder.MouseLeave
        Sauvegarder.BackColor = Color.FromArgb(128, 78, 78, 78)
    End Sub

    Private Sub btn_load_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles btn_load.MouseHover
        btn_load.BackColor = Color.FromArgb(255, 58, 197, 158)
    End Sub

    Private Sub btn_load_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles btn_load.MouseLeave
        btn_load.BackColor = Color.FromArgb(128, 78, 78, 78)
    End Sub

    ''' <summary>
    ''' Colours answer 1 of question 1 green while its radio button is checked. When radio buttons
    ''' share a container, checking one unchecks the previous one, which fires that button's handler
    ''' too and turns its answer back to GhostWhite.
    ''' </summary>
    Private Sub RBQ1_1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RBQ1_1.CheckedChanged
        If RBQ1_1.Checked = True Then
            TB_Q1R1.ForeColor = Color.FromArgb(255, 8, 197, 158)
        Else
            ' Unchecking returns the answer to the normal GhostWhite text, so only the current
            ' correct answer stays highlighted.
            TB_Q1R1.ForeColor = Color.GhostWhite

        End If
    End Sub

    Private Sub RBQ1_2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RBQ1_2.CheckedChanged
        If RBQ1_2.Checked = True Then
            TB_Q1R2.ForeColor = Color.FromArgb(255, 8, 197, 158)
        Else
            TB_Q1R2.ForeColor = Color.GhostWhite
        End If
    End Sub

    Private Sub RBQ1_3_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RBQ1_3.CheckedChanged
        If RBQ1_3.Checked = True Then
            TB_Q1R3.ForeColor = Color.FromArgb(255, 8, 197, 158)
        Else
            TB_Q1R3.ForeColor = Color.GhostWhite
        End If
    End Sub

    Private Sub RBQ1_4_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RBQ1_4.CheckedChanged
        If RBQ1_4.Checked = True Then
            TB_Q1R4.ForeColor = Color.FromArgb(255, 8, 197, 158)
        Else
            TB_Q1R4.ForeColor = Color.GhostWhite
        End If
    End Sub

    ''' <summary>
    ''' From question 2 on, each group of four radio buttons is numbered in reverse. Here
    ''' RadioButton4 marks answer 1 and RadioButton1 marks answer 4.
    ''' </summary>
    Private Sub RadioButton4_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton4.CheckedChanged
        If RadioButton4.Checked = True Then
            TB_Q2R1.ForeColor = Color.FromArgb(255, 8, 197, 158)
        Else
            TB_Q2R1.ForeColor = Color.GhostWhite
        End If
    End Sub

    Private Sub RadioButton3_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton3.CheckedChanged
        If RadioButton3.Checked = True Then
            TB_Q2R2.ForeColor = Color.FromArgb(255, 8, 197, 158)
        Else
            TB_Q2R2.ForeColor = Color.GhostWhite
        End If
    End Sub

    ''' <summary>
    ''' RadioButton2 marks answer 3 of question 2, following the reversed order inside the group.
    ''' </summary>
    Private Sub RadioButton2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton2.CheckedChanged
        If RadioButton2.Checked = True Then
            TB_Q2R3.ForeColor = Color.FromArgb(255, 8, 197, 158)
        Else
            TB_Q2R3.ForeColor = Color.GhostWhite
        End If
    End Sub

    Private Sub RadioButton1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton1.CheckedChanged
        If RadioButton1.Checked = True Then
            TB_Q2R4.ForeColor = Color.FromArgb(255, 8, 197, 158)
        Else
            TB_Q2R4.ForeColor = Color.GhostWhite
        End If
    End Sub

    Private Sub RadioButton8_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton8.CheckedChanged
        If RadioButton8.Checked = True Then
            ' Alpha 255, red 8, green 197, blue 158: the green used for the correct answer differs
            ' from the hover colour, which has red 58.
            TB_Q3R1.ForeColor = Color.FromArgb(255, 8, 197, 158)
        Else
            TB_Q3R1.ForeColor = Color.GhostWhite
        End If
    End Sub

    Private Sub RadioButton7_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton7.CheckedChanged
        If RadioButton7.Checked = True Then
            TB_Q3R2.ForeColor = Color.FromArgb(255, 8, 197, 158)
        Else
            TB_Q3R2.ForeColor = Color.GhostWhite
        End If
    End Sub

    Private Sub RadioButton6_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton6.CheckedChanged
        If RadioButton6.Checked = True Then
            TB_Q3R3.ForeColor = Color.FromArgb(255, 8, 197, 158)
        Else
            TB_Q3R3.ForeColor = Color.GhostWhite
        End If
    End Sub

    Private Sub RadioButton5_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton5.CheckedChanged
        If RadioButton5.Checked = True Then
            TB_Q3R4.ForeColor = Color.FromArgb(255, 8, 197, 158)
        Else
            TB_Q3R4.ForeColor = Color.GhostWhite
        End If
    End Sub

    ''' <summary>
    ''' For question 4 the group is RadioButton12 down to RadioButton9. In general, question q,
    ''' answer a uses RadioButton(4q − a + 1); for example, q = 4 and a = 1 give RadioButton12.
    ''' </summary>
    Private Sub RadioButton12_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton12.CheckedChanged
        If RadioButton12.Checked = True Then
            TB_Q4R1.ForeColor = Color.FromArgb(255, 8, 197, 158)
        Else
            TB_Q4R1.ForeColor = Color.GhostWhite
        End If
    End Sub

    Private Sub RadioButton11_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton11.CheckedChanged
        If RadioButton11.Checked = True Then
            TB_Q4R2.ForeColor = Color.FromArgb(255, 8, 197, 158)
        Else
            TB_Q4R2.ForeColor = Color.GhostWhite
        End If
    End Sub

    Private Sub RadioButton10_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton10.CheckedChanged
        If RadioButton10.Checked = True Then
            TB_Q4R3.ForeColor = Color.FromArgb(255, 8, 197, 158)
        Else
            TB_Q4R3.ForeColor = Color.GhostWhite
        End If
    End Sub

    Private Sub RadioButton9_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton9.CheckedChanged
        If RadioButton9.Checked = True Then
            TB_Q4R4.ForeColor = Color.FromArgb(255, 8, 197, 158)
        Else
            TB_Q4R4.ForeColor = Color.GhostWhite
        End If
    End Sub

    ''' <summary>
    ''' Question 5, answer 1: 4×5 − 1 + 1 = 20 would apply if the count started at question 1.
    ''' Because the reversed numbering starts at question 2, the offset shifts down by four, so this
    ''' is RadioButton16.
    ''' </summary>
    Private Sub RadioButton16_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton16.CheckedChanged
        If RadioButton16.Checked = True Then
            TB_Q5R1.ForeColor = Color.FromArgb(255, 8, 197, 158)
        Else
            TB_Q5R1.ForeColor = Color.GhostWhite
        End If
    End Sub

    Private Sub RadioButton15_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton15.CheckedChanged
        If RadioButton15.Checked = True Then
            TB_Q5R2.ForeColor = Color.FromArgb(255, 8, 197, 158)
        Else
            TB_Q5R2.ForeColor = Color.GhostWhite
        End If
    End Sub

    Private Sub RadioButton14_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton14.CheckedChanged
        If RadioButton14.Checked = True Then
            TB_Q5R3.ForeColor = Color.FromArgb(255, 8, 197, 158)
        Else
            TB_Q5R3.ForeColor = Color.GhostWhite
        End If
    End Sub

    Private Sub RadioButton13_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton13.CheckedChanged
        If RadioButton13.Checked = True Then
            TB_Q5R4.ForeColor = Color.FromArgb(255, 8, 197, 158)
        Else
            TB_Q5R4.ForeColor = Color.GhostWhite
        End If
    End Sub

    Private Sub RadioButton20_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton20.CheckedChanged
        If RadioButton20.Checked = True Then
            TB_Q6R1.ForeColor = Color.FromArgb(255, 8, 197, 158)
        Else
            TB_Q6R1.ForeColor = Color.GhostWhite
        End If
    End Sub

    Private Sub RadioButton19_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton19.CheckedChanged
        If RadioButton19.Checked = True Then
            TB_Q6R2.ForeColor = Color.FromArgb(255, 8, 197, 158)
        Else
            TB_Q6R2.ForeColor = Color.GhostWhite
        End If
    End Sub

    Private Sub RadioButton18_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton18.CheckedChanged
        If RadioButton18.Checked = True Then
            TB_Q6R3.ForeColor = Color.FromArgb(255, 8, 197, 158)
        Else
            TB_Q6R3.ForeColor = Color.GhostWhite
        End If
    End Sub

    Private Sub RadioButton17_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton17.CheckedChanged
        If RadioButton17.Checked = True Then
            TB_Q6R4.ForeColor = Color.FromArgb(255, 8, 197, 158)
        Else
            TB_Q6R4.ForeColor = Color.GhostWhite
        End If
    End Sub

    Private Sub RadioButton24_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton24.CheckedChanged
        If RadioButton24.Checked = True Then
            TB_Q7R1.ForeColor = Color.FromArgb(255, 8, 197, 158)
        Else
            TB_Q7R1.ForeColor = Color.GhostWhite
        End If
    End Sub

    Private Sub RadioButton23_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton23.CheckedChanged
        If RadioButton23.Checked = True Then
            TB_Q7R2.ForeColor = Color.FromArgb(255, 8, 197, 158)
        Else
            TB_Q7R2.ForeColor = Color.GhostWhite
        End If
    End Sub

    Private Sub RadioButton22_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton22.CheckedChanged
        If RadioButton22.Checked = True Then
            TB_Q7R3.ForeColor = Color.FromArgb(255, 8, 197, 158)
        Else
            TB_Q7R3.ForeColor = Color.GhostWhite
        End If
    End Sub

    Private Sub RadioButton21_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton21.CheckedChanged
        If RadioButton21.Checked = True Then
            TB_Q7R4.ForeColor = Color.FromArgb(255, 8, 197, 158)
        Else
            TB_Q7R4.ForeColor = Color.GhostWhite
        End If
    End Sub

    Private Sub RadioButton28_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton28.CheckedChanged
        If RadioButton28.Checked = True Then
            TB_Q8R1.ForeColor = Color.FromArgb(255, 8, 197, 158)
        Else
            TB_Q8R1.ForeColor = Color.GhostWhite
        End If
    End Sub

    Private Sub RadioButton27_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton27.CheckedChanged
        If RadioButton27.Checked = True Then
            TB_Q8R2.ForeColor = Color.FromArgb(255, 8, 197, 158)
        Else
            TB_Q8R2.ForeColor = Color.GhostWhite
        End If
    End Sub

    Private Sub RadioButton26_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton26.CheckedChanged
        If RadioButton26.Checked = True Then
            TB_Q8R3.ForeColor = Color.FromArgb(255, 8, 197, 158)
        Else
            TB_Q8R3.ForeColor = Color.GhostWhite
        End If
    End Sub

    Private Sub RadioButton25_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton25.CheckedChanged
        If RadioButton25.Checked = True Then
            TB_Q8R4.ForeColor = Color.FromArgb(255, 8, 197, 158)
        Else
            TB_Q8R4.ForeColor = Color.GhostWhite
        End If
    End Sub

    ''' <summary>
    ''' Question 9 uses RadioButton32 down to RadioButton29 for answers 1 to 4.
    ''' </summary>
    Private Sub RadioButton32_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton32.CheckedChanged
        If RadioButton32.Checked = True Then
            TB_Q9R1.ForeColor = Color.FromArgb(255, 8, 197, 158)
        Else
            TB_Q9R1.ForeColor = Color.GhostWhite
        End If
    End Sub

    Private Sub RadioButton31_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton31.CheckedChanged
        If RadioButton31.Checked = True Then
            TB_Q9R2.ForeColor = Color.FromArgb(255, 8, 197, 158)
        Else
            TB_Q9R2.ForeColor = Color.GhostWhite
        End If
    End Sub

    Private Sub RadioButton30_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton30.CheckedChanged
        If RadioButton30.Checked = True Then
            TB_Q9R3.ForeColor = Color.FromArgb(255, 8, 197, 158)
        Else
            TB_Q9R3.ForeColor = Color.GhostWhite
        End If
    End Sub

    Private Sub RadioButton29_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton29.CheckedChanged
        If RadioButton29.Checked = True Then
            TB_Q9R4.ForeColor = Color.FromArgb(255, 8, 197, 158)
        Else
            TB_Q9R4.ForeColor = Color.GhostWhite
        End If
    End Sub

    ''' <summary>
    ''' The question 10 group runs from RadioButton36 for answer 1 to RadioButton33 for answer 4.
    ''' </summary>
    Private Sub RadioButton36_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton36.CheckedChanged
        If RadioButton36.Checked = True Then
            TB_Q10R1.ForeColor = Color.FromArgb(255, 8, 197, 158)
        Else
            TB_Q10R1.ForeColor = Color.GhostWhite
        End If
    End Sub

    Private Sub RadioButton35_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton35.CheckedChanged
        If RadioButton35.Checked = True Then
            TB_Q10R2.ForeColor = Color.FromArgb(255, 8, 197, 158)
        Else
            TB_Q10R2.ForeColor = Color.GhostWhite
        End If
    End Sub

    Private Sub RadioButton34_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton34.CheckedChanged
        If RadioButton34.Checked = True Then
            TB_Q10R3.ForeColor = Color.FromArgb(255, 8, 197, 158)
        Else
            TB_Q10R3.ForeColor = Color.GhostWhite
        End If
    End Sub



    ''' <summary>
    ''' Last handler of the group: RadioButton33 marks answer 4 of question 10.
    ''' </summary>
    Private Sub RadioButton33_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton33.CheckedChanged
        If RadioButton33.Checked = True Then
            TB_Q10R4.ForeColor = Color.FromArgb(255, 8, 197, 158)
        Else
            TB_Q10R4.ForeColor = Color.GhostWhite
        End If
    End Sub


    ''' <summary>
    ''' Double-clicking this picture box reveals and enables btn_html. No handler here hides it
    ''' again, so it stays available for the rest of the session.
    ''' </summary>
    Private Sub PictureBox2_MouseDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox2.MouseDoubleClick
        btn_html.Enabled = True
        btn_html.Visible = True
    End Sub

    Private Sub LinkLabel1_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked
        ' Process.Start with a web address opens it in the system's default browser and does not
        ' wait for it.
        Process.Start("http://www.quiz-site.example/")
    End Sub


    Private Sub LinkLabel2_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel2.LinkClicked
        ' Opens the quiz page in the default browser in the same way. An exception from
        ' Process.Start is not caught here.
        Process.Start("http://www.quiz-site.example/quiz.html")
    End Sub

End Class
