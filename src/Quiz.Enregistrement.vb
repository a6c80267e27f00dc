' Sets up the quiz form when it loads and writes a quiz to disk. On load, four buttons get a
' half-transparent grey, the checked-changed handler of one radio button in each of the ten
' question groups is run, the first subject is selected and the imquiz flags are cleared. savequiz
' first copies each picture into a folder named after the quiz file, scaling it to 300 pixels
' wide, and then writes the quiz as plain text lines in a fixed order. The lines are: six header
' lines, ten questions, four blocks of ten answers, one chosen-answer line per question, and three
' blocks of ten picture entries. Anything that reads the file must take the lines in this same
' order.
Imports System.Drawing.Drawing2D
Imports System.Drawing.Imaging

Imports System.IO

Partial Public Class Quiz
    Inherits System.Windows.Forms.Form

    Private Sub Quiz_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Initialisation Design des boutons 
        btn_load.BackColor = Color.FromArgb(128, 78, 78, 78)
        Btn_Envoyer.BackColor = Color.FromArgb(128, 78, 78, 78)
        btn_html.BackColor = Color.FromArgb(128, 78, 78, 78)
        Sauvegarder.BackColor = Color.FromArgb(128, 78, 78, 78)

        ' Initialisation Checked des RadioButtons
        RBQ1_1_CheckedChanged(sender, e)
        ' The handlers are called directly rather than by a click, so whatever they set up is in
        ' place before the user touches a question.
        RadioButton4_CheckedChanged(sender, e)
        RadioButton8_CheckedChanged(sender, e)
        RadioButton12_CheckedChanged(sender, e)
        RadioButton16_CheckedChanged(sender, e)
        RadioButton20_CheckedChanged(sender, e)
        RadioButton24_CheckedChanged(sender, e)
        RadioButton28_CheckedChanged(sender, e)
        RadioButton32_CheckedChanged(sender, e)
        RadioButton36_CheckedChanged(sender, e)

        ' This throws if CB_mat has no items. It also keeps a subject selected, which savequiz
        ' needs because it calls SelectedItem.ToString.
        CB_mat.SelectedItem = CB_mat.Items.Item(0)

        ' This clears eleven entries, 0 to 10, while the save loops only use slots 1 to 10.
        For i As Integer = 0 To 10
            imquiz(i) = False
        Next i

    End Sub

    ' IMAGES 
    Private Sub loadimage(ByRef PB As PictureBox)
        ' Image.FromFile keeps the source file locked for as long as the image is alive. PB is
        ' ByRef, but only its property is set.
        PB.BackgroundImage = Bitmap.FromFile(pDataFileFull)
    End Sub


    '   CommandButton du poste 3, éponyme de Sauvegarde 
    Private Sub savequiz()
        ' transfert des images 
        Dim dirnim As String = DirNamequiz & Path.DirectorySeparatorChar & FileSansExtquiz & "_images"
        ' With DirNamequiz "D:\q" and FileSansExtquiz "test", the folder is "D:\q\test_images".
        If Not Directory.Exists(dirnim) Then MkDir(dirnim)
        Dim pNameim As String
        For i As Integer = 1 To 10 Step 1
            ' A slot is skipped unless its source path, its extension and the quiz name are all
            ' non-empty. A skipped slot keeps its old imname.
            If imfull(i) <> "" And imnameext(i) <> "" And FileSansExtquiz <> "" Then
                ' Slot 3 with extension "png" gives "03-test.png", and slot 10 gives
                ' "10-test.png". The leading zero makes the names sort in slot order.
                If i < 10 Then pNameim = dirnim & Path.DirectorySeparatorChar & "0" & i.ToString & "-" & FileSansExtquiz & "." & imnameext(i) Else pNameim = dirnim & Path.DirectorySeparatorChar & i.ToString & "-" & FileSansExtquiz & "." & imnameext(i)
                ' This is set before the copy, so imname holds the destination even when the copy
                ' fails.
                imname(i) = pNameim
                ' A picture already in place, as when an opened quiz is saved under its own name, is
                ' not copied onto itself, which would empty it. One that cannot be copied is skipped.
                Try
                    If imfull(i) <> pNameim Then FileCopy(imfull(i), pNameim)
                Catch ex As Exception
                    ' A failed copy also skips the resize and save for this slot.
                    Continue For
                End Try
                Dim bm As New Bitmap(pNameim)
                ' A 1200x800 picture gives a factor of 0.25 and becomes 300x200, keeping its
                ' proportions. Pictures narrower than 300 are enlarged: a width of 150 gives a
                ' factor of 2.
                Dim facteur As Single = CSng(300 / bm.Width)
                Dim kwidth As Integer = CInt(bm.Width * facteur), kheight As Integer = CInt(bm.Height * facteur)
                Dim RetFi As New Bitmap(kwidth, kheight)
                Dim Gm As Graphics = Graphics.FromImage(RetFi)
                Gm.InterpolationMode = InterpolationMode.HighQualityBicubic
                Gm.DrawImage(bm, New Rectangle(0, 0, kwidth, kheight), New Rectangle(0, 0, bm.Width, bm.Height), GraphicsUnit.Pixel)
                Gm.Dispose()
                ' The source bitmap must be released before saving, because a Bitmap built from a
                ' file locks that file and saving over the same path would fail.
                bm.Dispose()
                ' Save as wished 
                Dim format As System.Drawing.Imaging.ImageFormat
                ' JPEG is used for any extension that none of the checks below match.
                format = ImageFormat.Jpeg

                ' Both spellings are tested because "JPEG" does not end in "JPG" and "TIFF" does
                ' not end in "TIF".
                If pNameim.ToUpper.EndsWith("JPG") Or pNameim.ToUpper.EndsWith("JPEG") Then format = ImageFormat.Jpeg
                If pNameim.ToUpper.EndsWith("BMP") Then format = ImageFormat.Bmp
                If pNameim.ToUpper.EndsWith("PNG") Then format = ImageFormat.Png
                If pNameim.ToUpper.EndsWith("GIF") Then format = ImageFormat.Gif
                If pNameim.ToUpper.EndsWith("TIF") Or pNameim.ToUpper.EndsWith("TIFF") Then format = ImageFormat.Tiff

                Try
                    ' A failed save is ignored, which leaves the copied, unscaled picture in
                    ' place.
                    RetFi.Save(pNameim, format)
                Catch ex As Exception
                End Try
                RetFi.Dispose()
            End If
        Next
        ' unique access to file
        Dim sw As StreamWriter = New StreamWriter(DataFileFullquiz)
        ' The StreamWriter replaces any existing file. The six header lines come from TB_NOM,
        ' TB_ETAB, TB_VILLE, CB_mat, NUD_classe and TB_Titre, in that order.
        sw.WriteLine(TB_NOM.Text)
        sw.WriteLine(TB_ETAB.Text)
        sw.WriteLine(TB_VILLE.Text)
        sw.WriteLine(CB_mat.SelectedItem.ToString)
        sw.WriteLine(NUD_classe.Value.ToString)
        sw.WriteLine(TB_Titre.Text)

        sw.WriteLine(TB_Q1.Text)
        sw.WriteLine(TB_Q2.Text)
        sw.WriteLine(TB_Q3.Text)
        sw.WriteLine(TB_Q4.Text)
        sw.WriteLine(TB_Q5.Text)
        sw.WriteLine(TB_Q6.Text)
        sw.WriteLine(TB_Q7.Text)
        sw.WriteLine(TB_Q8.Text)
        sw.WriteLine(TB_Q9.Text)
        sw.WriteLine(TB_Q10.Text)

        sw.WriteLine(TB_Q1R1.Text)
        sw.WriteLine(TB_Q2R1.Text)
        sw.WriteLine(TB_Q3R1.Text)
        sw.WriteLine(TB_Q4R1.Text)
        sw.WriteLine(TB_Q5R1.Text)
        sw.WriteLine(TB_Q6R1.Text)
        sw.WriteLine(TB_Q7R1.Text)
        sw.WriteLine(TB_Q8R1.Text)
        sw.WriteLine(TB_Q9R1.Text)
        sw.WriteLine(TB_Q10R1.Text)

        sw.WriteLine(TB_Q1R2.Text)
        sw.WriteLine(TB_Q2R2.Text)
        sw.WriteLine(TB_Q3R2.Text)
        sw.WriteLine(TB_Q4R2.Text)
        sw.WriteLine(TB_Q5R2.Text)
        sw.WriteLine(TB_Q6R2.Text)
        sw.WriteLine(TB_Q7R2.Text)
        sw.WriteLine(TB_Q8R2.Text)
        sw.WriteLine(TB_Q9R2.Text)
        sw.WriteLine(TB_Q10R2.Text)

        sw.WriteLine(TB_Q1R3.Text)
        sw.WriteLine(TB_Q2R3.Text)
        sw.WriteLine(TB_Q3R3.Text)
        sw.WriteLine(TB_Q4R3.Text)
        sw.WriteLine(TB_Q5R3.Text)
        sw.WriteLine(TB_Q6R3.Text)
        sw.WriteLine(TB_Q7R3.Text)
        sw.WriteLine(TB_Q8R3.Text)
        sw.WriteLine(TB_Q9R3.Text)
        sw.WriteLine(TB_Q10R3.Text)

        sw.WriteLine(TB_Q1R4.Text)
        sw.WriteLine(TB_Q2R4.Text)
        sw.WriteLine(TB_Q3R4.Text)
        sw.WriteLine(TB_Q4R4.Text)
        sw.WriteLine(TB_Q5R4.Text)
        sw.WriteLine(TB_Q6R4.Text)
        sw.WriteLine(TB_Q7R4.Text)
        sw.WriteLine(TB_Q8R4.Text)
        sw.WriteLine(TB_Q9R4.Text)
        sw.WriteLine(TB_Q10R4.Text)

        ' RadioButtons
        If RBQ1_1.Checked Then sw.WriteLine("1")
        ' Each question writes the number, 1 to 4, of its checked button. From question 2 on, the
        ' button names count down, so RadioButton4 is answer 1 and RadioButton1 is answer 4. A
        ' group with no checked button writes nothing, and that shifts every later line.
        If RBQ1_2.Checked Then sw.WriteLine("2")
        If RBQ1_3.Checked Then sw.WriteLine("3")
        If RBQ1_4.Checked Then sw.WriteLine("4")
        If RadioButton4.Checked Then sw.WriteLine("1")
        If RadioButton3.Checked Then sw.WriteLine("2")
        If RadioButton2.Checked Then sw.WriteLine("3")
        If RadioButton1.Checked Then sw.WriteLine("4")
        If RadioButton8.Checked Then sw.WriteLine("1")
        If RadioButton7.Checked Then sw.WriteLine("2")
        If RadioButton6.Checked Then sw.WriteLine("3")
        If RadioButton5.Checked Then sw.WriteLine("4")
        If RadioButton12.Checked Then sw.WriteLine("1")
        If RadioButton11.Checked Then sw.WriteLine("2")
        If RadioButton10.Checked Then sw.WriteLine("3")
        If RadioButton9.Checked Then sw.WriteLine("4")
        If RadioButton16.Checked Then sw.WriteLine("1")
        If RadioButton15.Checked Then sw.WriteLine("2")
        If RadioButton14.Checked Then sw.WriteLine("3")
        If RadioButton13.Checked Then sw.WriteLine("4")
        If RadioButton20.Checked Then sw.WriteLine("1")
        If RadioButton19.Checked Then sw.WriteLine("2")
        If RadioButton18.Checked Then sw.WriteLine("3")
        If RadioButton17.Checked Then sw.WriteLine("4")

        If RadioButton24.Checked Then sw.WriteLine("1")
        If RadioButton23.Checked Then sw.WriteLine("2")
        If RadioButton22.Checked Then sw.WriteLine("3")
        If RadioButton21.Checked Then sw.WriteLine("4")
        If RadioButton28.Checked Then sw.WriteLine("1")
        If RadioButton27.Checked Then sw.WriteLine("2")
        If RadioButton26.Checked Then sw.WriteLine("3")
        If RadioButton25.Checked Then sw.WriteLine("4")
        If RadioButton32.Checked Then sw.WriteLine("1")
        If RadioButton31.Checked Then sw.WriteLine("2")
        If RadioButton30.Checked Then sw.WriteLine("3")
        If RadioButton29.Checked Then sw.WriteLine("4")
        If RadioButton36.Checked Then sw.WriteLine("1")
        If RadioButton35.Checked Then sw.WriteLine("2")
        If RadioButton34.Checked Then sw.WriteLine("3")
        If RadioButton33.Checked Then sw.WriteLine("4")

        ' Images 
        For i As Integer = 1 To 10 Step 1

            ' A line is written for all ten slots, even empty ones. Slot 5 with no extension gives
            ' "D:\q\test_images\05-test." with a trailing dot.
            If i < 10 Then sw.WriteLine(DirNamequiz & Path.DirectorySeparatorChar & FileSansExtquiz & "_images" & Path.DirectorySeparatorChar & "0" & i.ToString & "-" & FileSansExtquiz & "." & imnameext(i)) Else sw.WriteLine(DirNamequiz & Path.DirectorySeparatorChar & FileSansExtquiz & "_images" & Path.DirectorySeparatorChar & i.ToString & "-" & FileSansExtquiz & "." & imnameext(i)) ' stocke le path de tous les jpg 

        Next i
        ' Pour link avec les images pour anciennes versions
        For i As Integer = 1 To 10
            ' These are the same names as above but without the folder.
            If i < 10 Then sw.WriteLine("0" & i.ToString & "-" & FileSansExtquiz & "." & imnameext(i)) Else sw.WriteLine(i.ToString & "-" & FileSansExtquiz & "." & imnameext(i))
        Next
        For i As Integer = 1 To 10
            ' Each slot's bare extension is written last, and it may be an empty line.
            sw.WriteLine(imnameext(i))
        Next i
        ' Closing flushes the text and releases the file. An exception raised earlier leaves the
        ' writer open.
        sw.Close()
    End Sub

End Class
