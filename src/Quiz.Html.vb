' Builds a complete static quiz web page from the form's controls and writes it to the path held
' in DataFileFullhtml. The work happens in one pass, in page order: a fixed header, scripts and
' sidebar; a heading built from the subject combo box, the title box and the grade spinner; ten
' question blocks read from the TB_Q* text boxes and their radio-button groups; then the closing
' tags. Question text, options, correct answer and title all go through transstring before being
' written. In the browser, each question's drop-down calls the checkme script written in the head.
' That script adds points to one page-wide counter shown in the form named "status", for a maximum
' of 20.
Partial Public Class Quiz
    Inherits System.Windows.Forms.Form

#Region "Creerfichierhtml"
    ''' <summary>
    ''' Writes the page in the order it appears in the file, so any markup inserted here must keep
    ''' its place between the tags it nests in. The controls must already hold the quiz when this
    ''' runs, because it reads them directly and checks nothing. StreamWriter(String) opens the file
    ''' without append, so each call replaces the previous page and writes it as UTF-8.
    ''' </summary>
    Private Sub writehtml()

        ' Set only by the subject Select Case further down and used only in the heading.
        Dim cours As String
        ' This method owns the writer from creation until Close at the end, and every line of the
        ' page goes through it.
        Dim mystream1 As New IO.StreamWriter(DataFileFullhtml)

        ' Each string is written exactly as given, including its leading tabs and trailing padding
        ' spaces. HTML ignores that whitespace, so the padding only affects the file's layout.
        mystream1.WriteLine("        <!DOCTYPE html PUBLIC ""-//W3C//DTD XHTML 1.0 Transitional//EN"" ""http://www.w3.org/TR/xhtml1/DTD/xhtml1-transitional.dtd"">")
        mystream1.WriteLine("<html xmlns=""http://www.w3.org/1999/xhtml"">")
        mystream1.WriteLine("")
        mystream1.WriteLine("<!-- Website template by freewebsitetemplates.com -->")
        mystream1.WriteLine("")
        mystream1.WriteLine("<head>")
        mystream1.WriteLine("	<meta http-equiv=""Content-Type"" content=""text/html; charset=windows-1252"" />          ")
        ' Every "../" path assumes the generated page sits one folder below the site root, where
        ' css, images and the other section pages live.
        mystream1.WriteLine("	<link rel=""stylesheet"" href=""../css/style.css"" type=""text/css"" media=""screen"">        ")
        mystream1.WriteLine("	<meta http-equiv=""content-type"" content=""text/html; charset=utf-8"" />                 ")
        mystream1.WriteLine("	<title>Histoire G&#233o Quiz</title>                                                      ")
        mystream1.WriteLine("	<meta name=""description"" content=""Site d histoire geographie et d education civique; quiz, cours, presentations, videos, fiches de revision, documents, dates, lexique"" />          ")
        mystream1.WriteLine("	<meta name=""keywords"" content=""histoire geo, education civique, cours, presentations, fiches de revision, videos, quiz, College, Révisions, Brevet, 6eme, 5eme, 4eme, 3eme"" />      ")
        mystream1.WriteLine("	<meta name=""author"" lang=""fr"" content=""Claire Martin"">                                                                                                                             ")
        mystream1.WriteLine("	<meta name=""reply-to"" content=""contact@site-quiz.example"">                                                                                                                       ")
        mystream1.WriteLine("	<link rel=""icon"" type=""../image/png"" href=icon_48x48.png sizes=""48x48""/>                                                                                                            ")
        ' The quiz script goes in the head so that checkme exists before any question block can
        ' call it.
        mystream1.WriteLine("<script language=""JavaScript"">                                            ")
        mystream1.WriteLine("<!--hide from old browsers                                                ")
        mystream1.WriteLine("                                                                          ")
        ' A global shared by all ten question blocks, so it holds the running score for the whole
        ' page. It resets to 0 only when the page reloads.
        mystream1.WriteLine("        var firsttryright = 0                                            ")
        mystream1.WriteLine("        resultats                                                       ")
        ' notries receives the block's tries field as text, sanswer the visible text of the chosen
        ' option, and canswer the block's hidden answer. A right answer scores only when notries
        ' is 1.
        mystream1.WriteLine("function checkme(notries, sanswer, canswer)  {                            ")
        mystream1.WriteLine("  	if (sanswer==canswer) {                                               ")
        mystream1.WriteLine("  					if (notries==1)  {                                    ")
        ' Each first-try hit adds 2, so ten questions give at most 10 x 2 = 20, which matches the
        ' "/ 20" label written next to the score field.
        mystream1.WriteLine("  						firsttryright+=2;                                 ")
        ' Reaches the score box through the form name "status" and the field name "firsttry". Both
        ' names must stay as written in the status form below, or the update fails.
        mystream1.WriteLine("  						document.status.firsttry.value=(firsttryright)};  ")
        ' The returned letter goes into the block's feedback field. That field's style sets the
        ' Wingdings font, so the letter is displayed in that font.
        mystream1.WriteLine("  					return ""J""}                                           ")
        mystream1.WriteLine(" 				else {                                                    ")
        mystream1.WriteLine(" 					return ""D""}                                           ")
        mystream1.WriteLine("					}                                                     ")
        mystream1.WriteLine("                                                                          ")
        mystream1.WriteLine("//  -->                                                                   ")
        mystream1.WriteLine("</script>	                                                              ")
        mystream1.WriteLine("                                                                          ")
        mystream1.WriteLine("</head>                                                                   ")
        mystream1.WriteLine("<body>                                                                    ")
        mystream1.WriteLine("                                                                          ")
        mystream1.WriteLine("	<div class=""background"">                                              ")
        mystream1.WriteLine("		<div class=""page"">                                                ")
        mystream1.WriteLine("                                                                          ")
        ' Three zero-size, relatively positioned boxes at the same left offset, 30px apart
        ' vertically (770, 800, 830), hold the share buttons. Their content overflows the zero
        ' size and is still displayed.
        mystream1.WriteLine("		<div style=""position: relative; left: 907px; top: 770px;  width: 0px; height: 0px"">   ")
        mystream1.WriteLine("<div class=""fb-like"" data-href=""http://site-quiz.example/"" data-send=""false""       ")
        mystream1.WriteLine("data-layout=""button_count"" data-width=""450"" data-show-faces=""true""></div>		              ")
        mystream1.WriteLine("<div id=""fb-root""></div>                                                                      ")
        ' The loader returns early if an element with the id "facebook-jssdk" already exists, so
        ' the SDK script is inserted at most once.
        mystream1.WriteLine("<script>(function(d, s, id) {                                                                 ")
        mystream1.WriteLine("  var js, fjs = d.getElementsByTagName(s)[0];                                                 ")
        mystream1.WriteLine("  if (d.getElementById(id)) return;                                                           ")
        mystream1.WriteLine("  js = d.createElement(s); js.id = id;                                                        ")
        mystream1.WriteLine("  js.src = ""//connect.facebook.net/fr_FR/all.js#xfbml=1"";                                     ")
        mystream1.WriteLine("  fjs.parentNode.insertBefore(js, fjs);                                                       ")
        mystream1.WriteLine("}(document, ""script"", ""facebook-jssdk""));</script>                                            ")
        mystream1.WriteLine("</div>                                                                                        ")
        mystream1.WriteLine("                                                                                              ")
        mystream1.WriteLine("<div style=""position: relative; left: 907px; top: 800px;  width: 0px; height: 0px"">           ")
        mystream1.WriteLine("<!-- Place this tag where you want the +1 button to render. -->                               ")
        mystream1.WriteLine("<div class=""g-plusone"" data-size=""medium""></div>                                              ")
        mystream1.WriteLine("<!-- Place this tag after the last +1 button tag. -->                                         ")
        mystream1.WriteLine("<script type=""text/javascript"">                                                               ")
        mystream1.WriteLine("  window.___gcfg = {lang: ""fr""};                                                              ")
        mystream1.WriteLine("  (function() {                                                                               ")
        ' Loads the +1 script asynchronously by inserting a script element before the first script
        ' on the page, so page rendering does not wait for it.
        mystream1.WriteLine("    var po = document.createElement(""script""); po.type = ""text/javascript""; po.async = true;  ")
        mystream1.WriteLine("    po.src = ""https://apis.google.com/js/plusone.js"";                                         ")
        mystream1.WriteLine("    var s = document.getElementsByTagName(""script"")[0]; s.parentNode.insertBefore(po, s);     ")
        mystream1.WriteLine("  })();                                                                                       ")
        mystream1.WriteLine("</script>                                                                                     ")
        mystream1.WriteLine("</div>                                                                                        ")
        mystream1.WriteLine("                                                                                              ")
        mystream1.WriteLine("<div style=""position: relative; left: 907px; top: 830px;  width: 0px; height: 0px"">           ")
        mystream1.WriteLine("<a href=""https://twitter.com/share"" class=""twitter-share-button""                              ")
        mystream1.WriteLine("                    data-url = ""http://site-quiz.example/"")                       ")
        mystream1.WriteLine("data-text=""Super site d""histoire g&#233o"" data-lang=""fr"">                                         ")
        mystream1.WriteLine("Tweeter</a>                                                                                   ")
        mystream1.WriteLine("<script>!function(d,s,id)                                                                     ")
        mystream1.WriteLine("{var js,fjs=d.getElementsByTagName(s)[0];                                                     ")
        mystream1.WriteLine("                    If (!d.getElementById(id)) Then                                           ")
        mystream1.WriteLine("{js=d.createElement(s);                                                                       ")
        mystream1.WriteLine("js.id=id;js.src=""//platform.twitter.com/widgets.js"";                                          ")
        mystream1.WriteLine("fjs.parentNode.insertBefore(js,fjs);}}(document,""script"",                                     ")
        mystream1.WriteLine("""twitter-wjs"");</script>                                                                      ")
        mystream1.WriteLine("</div>                                                                                        ")
        ' The border colour #3AC59E is the quiz section's colour. It reappears on the selected
        ' sidebar entry, the body frame, the heading and nowhere else in the page.
        mystream1.WriteLine("			<div class=""logo"" style=""border-color:#3AC59E"">                                   ")
        mystream1.WriteLine("				<span> <a href=""../index.html""><img src=""../images/logoQ.png"" alt=""""></a> </span>                    ")
        mystream1.WriteLine("			</div>                                                                                                   ")
        mystream1.WriteLine("			<div class=""sidebar"">                                                                                    ")
        mystream1.WriteLine("				<ul>                                                                                                 ")
        mystream1.WriteLine("					<li><a href=""../index.html""><font color=""#FDBE36""><b>Accueil</b></font></a></li>                 ")
        mystream1.WriteLine("					<li><a href=""../6eme.html""><font color=""#B23812""><b>6<sup>&#232me</sup></b></font></a></li>          ")
        mystream1.WriteLine("					<li><a href=""../5eme.html""><font color=""#1F6196""><b>5<sup>&#232me</sup></b></font></a></li>          ")
        mystream1.WriteLine("					<li><a href=""../4eme.html""><font color=""#E7D65F""><b>4<sup>&#232me</sup></b></font></a></li>          ")
        mystream1.WriteLine("					<li><a href=""../3eme.html""><font color=""#63B429""><b>3<sup>&#232me</sup></b></font></a></li>          ")
        mystream1.WriteLine("					<li><a href=""../lexique.html""><font color=""#CB347E""><b>Lexique</b></font></a></li>               ")
        mystream1.WriteLine("					<li><a href=""../dates.html""><font color=""#7E00BD""><b>Dates</b></font></a></li>                   ")
        ' The "selected" class marks Quiz as the current section in the shared sidebar.
        mystream1.WriteLine("					<li class=""selected""><a href=""../quiz.html""><font color=""#3AC59E""><b>Quiz</b></font></a></li>    ")
        mystream1.WriteLine("					<li><a href=""../presentation.html""><font color=""#FF8040""><b>Diaporamas</b></font></a></li>       ")
        mystream1.WriteLine("					<li><a href=""../videos.html""><font color=""#CCFFCC""><b>Vid&#233os</b></font></a></li>                 ")
        mystream1.WriteLine("					<li><a href=""../arts.html""><font color=""#A9B2E2""><b>Arts</b></font></a></li>                     ")
        mystream1.WriteLine("					<li><a href=""../brevet.html""><font color=""#B3BF80""><b>Brevet</b></font></a></li>                 ")
        mystream1.WriteLine("					<li><a href=""../formulaire.html""><font color=""#808080""><b>Contact</b></font></a></li>            ")
        mystream1.WriteLine("				</ul>                                                                                                ")
        ' Wrapped in an HTML comment, so browsers ignore the connect block completely.
        mystream1.WriteLine("				<!--                                                                                                 ")
        mystream1.WriteLine("				<div class=""connect"">                                                                                ")
        mystream1.WriteLine("					<a href=""http://freewebsitetemplates.com/go/facebook/"" id=""facebook"">facebook</a> <a href=""http://freewebsitetemplates.com/go/twitter/"" id=""twitter"">twitter</a> <a href=""http://freewebsitetemplates.com/go/googleplus/"" id=""googleplus"">googleplus</a>")
        mystream1.WriteLine("				</div>                                                   ")
        mystream1.WriteLine("				-->                                                      ")
        mystream1.WriteLine("				<p class=""footnote"">                                     ")
        mystream1.WriteLine("					&#169; Copyright 2011<br>                            ")
        mystream1.WriteLine("					Site Quiz<br>                               ")
        mystream1.WriteLine("					Tous droits r&#233serv&#233s                                 ")
        mystream1.WriteLine("				</p>                                                     ")
        mystream1.WriteLine("                                                                         ")
        mystream1.WriteLine("                                                                         ")
        mystream1.WriteLine("			</div>                                                       ")
        ' Opens the content frame that holds the heading, the score form and every question. It is
        ' closed only after the question loop.
        mystream1.WriteLine("			<div class=""body"" style=""border-color:#3AC59E"">              ")
        mystream1.WriteLine("                                                                         ")
        mystream1.WriteLine("				<ul>                                                     ")
        mystream1.WriteLine("					<br><br>                                             ")
        mystream1.WriteLine("					<h1><img border=""0"" src=""../images/ENT_Q.jpg"" Width=""620"" ></h1>                                         ")
        mystream1.WriteLine("")
        ' This list item stays open while the heading, the score form and all ten question forms
        ' are written. It is closed after the loop, so every question shares one list item.
        mystream1.WriteLine("					<li class=""first"">                                                                                                                     ")


        ' SelectedItem is compared with these literal strings, so the combo items must match them,
        ' accent included. If no item is selected or it matches none of them, cours stays Nothing,
        ' which concatenates as an empty string, and the heading then starts with " - le&#231on".
        ' The é of Géographie is written as a numeric entity.
        Select Case CB_mat.SelectedItem
            Case "Histoire"
                cours = "Histoire"
            Case "Géographie"
                cours = "G&#233ographie"
            Case "Education civique"
                cours = "Education civique"
            Case "Arts"
                cours = "Arts"
        End Select
        ' The title goes through the same transstring as the questions, so the heading and the
        ' quiz text are converted the same way.
        Dim titremain As String = TB_Titre.Text
        titremain = transstring(titremain)

        ' NUD_classe.Value fills both the number after "le&#231on" and the grade shown in
        ' parentheses.
        mystream1.WriteLine("						<h3 style=""color:#3AC59E""><a>" & cours & " - le&#231on " & NUD_classe.Value.ToString & " - " & titremain & " (" & NUD_classe.Value.ToString & "<sup>&#232me</sup>)</a></h3>")
        mystream1.WriteLine("                                                                                                                                                           ")
        ' The form name "status" is what checkme uses through document.status. It holds the single
        ' score field, separate from the per-question forms.
        mystream1.WriteLine("								<form name=""status"">                                                                                                       ")
        mystream1.WriteLine("					<p style=""text-align: right"">                                                                                                          ")
        ' The ad block is written inside the status form's paragraph, just before the score field,
        ' and is right-aligned with it.
        mystream1.WriteLine("					<script type=""text/javascript""><!--                                                                                                    ")
        mystream1.WriteLine("					google_ad_client = ""ca-pub-XXXXXXXXXXXXXXXX"";                                                                                          ")
        mystream1.WriteLine("					/* tester2 */                                                                                                                          ")
        mystream1.WriteLine("					google_ad_slot = ""XXXXXXXXXX"";                                                                                                         ")
        mystream1.WriteLine("					google_ad_width = 468;                                                                                                                 ")
        mystream1.WriteLine("					google_ad_height = 60;                                                                                                                 ")
        mystream1.WriteLine("					//-->                                                                                                                                  ")
        mystream1.WriteLine("					</script>                                                                                                                              ")
        mystream1.WriteLine("					<script type=""text/javascript""                                                                                                         ")
        mystream1.WriteLine("					src=""http://pagead2.googlesyndication.com/pagead/show_ads.js"">                                                                         ")
        mystream1.WriteLine("					</script>	                                                                                                                           ")
        ' Starts at "0" on every page load. maxlength 2 fits the highest score checkme can write,
        ' 20.
        mystream1.WriteLine("					<input type=""text"" name=""firsttry"" value=""0"" size=""2"" maxlength=""2"" style=""color: #FF0000; border: 1px solid #393939; padding-left: 0px; padding-right: 0px; padding-top: 1px; padding-bottom: 1px; background-color: #393939; font-family:Comic Sans MS; font-size:24pt; font-style:italic; text-align:center; word-spacing:0""> ")
        mystream1.WriteLine("					<i><font face=""Comic Sans MS"" size=""6"" color=""#FF0000"">/ 20</font></i></p>    ")
        mystream1.WriteLine("					</form>    ")
        mystream1.WriteLine("")
        mystream1.WriteLine("")

        ' Declared once, outside the loop, so each variable keeps its value from one question to
        ' the next unless the Select Case assigns it again.
        Dim question, q1, q2, q3, q4 As String
        Dim reponse As String

        ' The quiz always has exactly ten questions. The loop index selects the control set in the
        ' Select Case and becomes the number printed before each question.
        For nbquestions = 1 To 10

            Select Case (nbquestions)
                Case 1
                    question = TB_Q1.Text
                    q1 = TB_Q1R1.Text
                    q2 = TB_Q1R2.Text
                    q3 = TB_Q1R3.Text
                    q4 = TB_Q1R4.Text
                    ' Question 1 uses the RBQ1_1 to RBQ1_4 buttons, in the same order as its four
                    ' answer boxes.
                    If RBQ1_1.Checked Then
                        reponse = q1
                    End If
                    If RBQ1_2.Checked Then
                        reponse = q2
                    End If
                    If RBQ1_3.Checked Then
                        reponse = q3
                    End If
                    ' Each If can overwrite the one before it, so if several buttons were checked
                    ' the last one tested wins. If none is checked, reponse keeps the value left
                    ' by the previous question.
                    If RBQ1_4.Checked Then
                        reponse = q4
                    End If
                Case 2
                    question = TB_Q2.Text
                    q1 = TB_Q2R1.Text
                    q2 = TB_Q2R2.Text
                    q3 = TB_Q2R3.Text
                    q4 = TB_Q2R4.Text
                    ' From question 2 on, the buttons are numbered downward. Question n uses
                    ' RadioButton(4n-4) for answer 1 down to RadioButton(4n-7) for answer 4, so
                    ' question 2 maps RadioButton4 to answer 1 and RadioButton1 to answer 4.
                    If RadioButton4.Checked Then
                        reponse = q1
                    End If
                    If RadioButton3.Checked Then
                        reponse = q2
                    End If
                    If RadioButton2.Checked Then
                        reponse = q3
                    End If
                    If RadioButton1.Checked Then
                        reponse = q4
                    End If
                Case 3
                    question = TB_Q3.Text
                    q1 = TB_Q3R1.Text
                    q2 = TB_Q3R2.Text
                    q3 = TB_Q3R3.Text
                    q4 = TB_Q3R4.Text
                    ' Same rule for n = 3: 4 x 3 - 4 = 8 marks answer 1, and 4 x 3 - 7 = 5 marks
                    ' answer 4.
                    If RadioButton8.Checked Then
                        reponse = q1
                    End If
                    If RadioButton7.Checked Then
                        reponse = q2
                    End If
                    If RadioButton6.Checked Then
                        reponse = q3
                    End If
                    If RadioButton5.Checked Then
                        reponse = q4
                    End If
                Case 4
                    question = TB_Q4.Text
                    q1 = TB_Q4R1.Text
                    q2 = TB_Q4R2.Text
                    q3 = TB_Q4R3.Text
                    q4 = TB_Q4R4.Text
                    If RadioButton12.Checked Then
                        reponse = q1
                    End If
                    If RadioButton11.Checked Then
                        reponse = q2
                    End If
                    If RadioButton10.Checked Then
                        reponse = q3
                    End If
                    If RadioButton9.Checked Then
                        reponse = q4
                    End If
                Case 5
                    question = TB_Q5.Text
                    q1 = TB_Q5R1.Text
                    q2 = TB_Q5R2.Text
                    q3 = TB_Q5R3.Text
                    q4 = TB_Q5R4.Text
                    ' Question 5 follows the pattern, so RadioButton16 marks answer 1 and
                    ' RadioButton13 marks answer 4.
                    If RadioButton16.Checked Then
                        reponse = q1
                    End If
                    If RadioButton15.Checked Then
                        reponse = q2
                    End If
                    If RadioButton14.Checked Then
                        reponse = q3
                    End If
                    If RadioButton13.Checked Then
                        reponse = q4
                    End If
                Case 6
                    question = TB_Q6.Text
                    q1 = TB_Q6R1.Text
                    q2 = TB_Q6R2.Text
                    q3 = TB_Q6R3.Text
                    q4 = TB_Q6R4.Text
                    If RadioButton20.Checked Then
                        reponse = q1
                    End If
                    If RadioButton19.Checked Then
                        reponse = q2
                    End If
                    If RadioButton18.Checked Then
                        reponse = q3
                    End If
                    If RadioButton17.Checked Then
                        reponse = q4
                    End If
                Case 7
                    question = TB_Q7.Text
                    q1 = TB_Q7R1.Text
                    q2 = TB_Q7R2.Text
                    q3 = TB_Q7R3.Text
                    q4 = TB_Q7R4.Text
                    If RadioButton24.Checked Then
                        reponse = q1
                    End If
                    If RadioButton23.Checked Then
                        reponse = q2
                    End If
                    If RadioButton22.Checked Then
                        reponse = q3
                    End If
                    If RadioButton21.Checked Then
                        reponse = q4
                    End If
                Case 8
                    question = TB_Q8.Text
                    q1 = TB_Q8R1.Text
                    q2 = TB_Q8R2.Text
                    q3 = TB_Q8R3.Text
                    q4 = TB_Q8R4.Text
                    If RadioButton28.Checked Then
                        reponse = q1
                    End If
                    If RadioButton27.Checked Then
                        reponse = q2
                    End If
                    If RadioButton26.Checked Then
                        reponse = q3
                    End If
                    If RadioButton25.Checked Then
                        reponse = q4
                    End If
                Case 9
                    question = TB_Q9.Text
                    q1 = TB_Q9R1.Text
                    q2 = TB_Q9R2.Text
                    q3 = TB_Q9R3.Text
                    q4 = TB_Q9R4.Text
                    If RadioButton32.Checked Then
                        reponse = q1
                    End If
                    If RadioButton31.Checked Then
                        reponse = q2
                    End If
                    If RadioButton30.Checked Then
                        reponse = q3
                    End If
                    If RadioButton29.Checked Then
                        reponse = q4
                    End If
                Case 10
                    question = TB_Q10.Text
                    q1 = TB_Q10R1.Text
                    q2 = TB_Q10R2.Text
                    q3 = TB_Q10R3.Text
                    q4 = TB_Q10R4.Text
                    ' Question 10 ends the series: RadioButton36 marks answer 1 and RadioButton33
                    ' answer 4, so this series runs from RadioButton1 to RadioButton36.
                    If RadioButton36.Checked Then
                        reponse = q1
                    End If
                    If RadioButton35.Checked Then
                        reponse = q2
                    End If
                    If RadioButton34.Checked Then
                        reponse = q3
                    End If
                    If RadioButton33.Checked Then
                        reponse = q4
                    End If

            End Select
            ' All ten questions are converted here, after the Select Case, so each case only reads
            ' raw control text.
            question = transstring(question)
            q1 = transstring(q1)
            q2 = transstring(q2)
            q3 = transstring(q3)
            q4 = transstring(q4)
            ' checkme compares the chosen option's text with the hidden answer for exact equality.
            ' Passing the answer through the same transstring as the options keeps the correct
            ' option and the hidden value built from the same converted text.
            reponse = transstring(reponse)
            Dim imagename As String
            ' The image path is "images\" plus this name, relative to the page's own folder. That
            ' differs from the "../images" used for the logo, so question pictures sit in an
            ' images folder next to the generated page.
            imagename = imnameseul(nbquestions)


            mystream1.WriteLine("")
            ' Each question gets its own form, so the names question, feedback, answer and tries
            ' repeat once per block without clashing. this.form in the handlers resolves to the
            ' enclosing block only.
            mystream1.WriteLine("<form><p class=""lequiz"">" & nbquestions.ToString & ". " & question & "<br><br>")
            mystream1.WriteLine("<img border=""0"" src=""images\" + imagename + """ width=""200"" align=""center"">")
            ' On each change, tries.value is text, so + 1 appends: "0" becomes "01", which equals
            ' 1 under JavaScript's loose ==, so the first choice can score. The next change gives
            ' "011", which no longer equals 1.
            mystream1.WriteLine("&nbsp;<Select Name=""question"" onChange=""this.form.tries.value=(this.form.tries.value + 1); this.form.feedback.value=checkme(this.form.tries.value, this.options[this.selectedIndex].text, this.form.answer.value)"" size=""1"" style=""border: 1px solid #393939; padding-left: 4px; padding-right: 4px; padding-top: 1px; padding-bottom: 1px; background-color: #393939; font-family:Comic Sans MS; color:#289778; font-size:16pt"">")
            ' The preselected placeholder means picking any real answer is a change and fires
            ' onChange. Picking the placeholder again also counts as a try, and checkme returns
            ' "D" unless the answer is that same text.
            mystream1.WriteLine("<OPTION SELECTED>choisissez")
            mystream1.WriteLine("<OPTION>" & q1)
            mystream1.WriteLine("<OPTION>" & q2)
            mystream1.WriteLine("<OPTION>" & q3)
            mystream1.WriteLine("<OPTION>" & q4)
            mystream1.WriteLine("</SELECT>&nbsp;")
            ' checkme's return value lands in this field. MAXLENGTH limits typing, not values set
            ' by the script.
            mystream1.WriteLine("<INPUT TYPE=""text"" NAME=""feedback"" SIZE=""3"" MAXLENGTH=""9"" style=""border:1px solid #393939; color: #FF0000; padding-left: 4px; padding-right: 4px; padding-top: 1px; padding-bottom: 1px; background-color: #393939; font-family:Wingdings; font-size:22pt; font-weight:bold"">")
            ' Holds the converted correct answer that checkme receives as canswer for this block.
            mystream1.WriteLine("<input type=""hidden"" name=""answer"" value=""" & reponse & """>")
            ' Each block's try count starts at "0" when the page loads, and nothing resets it
            ' afterwards.
            mystream1.WriteLine("<input type=""hidden"" name=""tries"" value=""0""></form></p><br>")
            mystream1.WriteLine("")
        Next
        mystream1.WriteLine("                                    ")
        ' Closes the list item opened before the heading. The tags that follow close the list, the
        ' body frame, the page and the background divs, in reverse order of their openings.
        mystream1.WriteLine("					</li>           ")
        mystream1.WriteLine("                                    ")
        mystream1.WriteLine("				<br><br><br><br>    ")
        mystream1.WriteLine("                                   ")
        mystream1.WriteLine("				</ul>       ")
        mystream1.WriteLine("			</div>          ")
        mystream1.WriteLine("		</div>              ")
        mystream1.WriteLine("	</div>                  ")
        mystream1.WriteLine("</body>                     ")
        mystream1.WriteLine("</html>                     ")

        ' Close flushes the writer's buffer and releases the file. Without it, the end of the page
        ' can be missing from disk and the file can stay locked.
        mystream1.Close()
    End Sub

#End Region

End Class
