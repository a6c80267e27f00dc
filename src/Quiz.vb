' A designer-generated Windows Form that declares, for each quiz question, a question text box,
' four answer text boxes, four radio buttons, a picture box and a container, plus shared buttons,
' file dialogs, header inputs and labels. Its private fields hold file path pieces, per-image
' state arrays and a text box colour, and any code in the class can read or change them. The
' constructor must build the controls before they are used, and Dispose frees the component
' container before the base form releases itself.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class Quiz
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Controls follow a fixed numbering per question n: radios run from 4(n-2)+1 to 4(n-2)+4, and
    ''' the container panel is Panel(n+3). Question 6 therefore ends at RadioButton20, and question
    ''' 9 gets RadioButton29 to 32 with Panel12. WithEvents lets Handles clauses bind to these
    ''' fields, and assigning a new control to a field moves those handlers onto it.
    ''' </summary>
    Friend WithEvents RadioButton20 As System.Windows.Forms.RadioButton
    Friend WithEvents TB_Q6R4 As System.Windows.Forms.TextBox
    Friend WithEvents TB_Q6R3 As System.Windows.Forms.TextBox
    Friend WithEvents TB_Q6R2 As System.Windows.Forms.TextBox
    Friend WithEvents TB_Q6R1 As System.Windows.Forms.TextBox
    Friend WithEvents TB_Q6 As System.Windows.Forms.TextBox
    ''' <summary>
    ''' Question 7's group is TabPage7, Panel10, PB_Q7, RadioButton21 to 24, answer boxes TB_Q7R1 to
    ''' R4 and question box TB_Q7. The groups for questions 8 to 10 below repeat this layout with
    ''' the step described above.
    ''' </summary>
    Friend WithEvents TabPage7 As System.Windows.Forms.TabPage
    Friend WithEvents Panel10 As System.Windows.Forms.Panel
    Friend WithEvents PB_Q7 As System.Windows.Forms.PictureBox
    Friend WithEvents RadioButton21 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton22 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton23 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton24 As System.Windows.Forms.RadioButton
    Friend WithEvents TB_Q7R4 As System.Windows.Forms.TextBox
    Friend WithEvents TB_Q7R3 As System.Windows.Forms.TextBox
    Friend WithEvents TB_Q7R2 As System.Windows.Forms.TextBox
    Friend WithEvents TB_Q7R1 As System.Windows.Forms.TextBox
    Friend WithEvents TB_Q7 As System.Windows.Forms.TextBox
    Friend WithEvents TabPage8 As System.Windows.Forms.TabPage
    Friend WithEvents Panel11 As System.Windows.Forms.Panel
    Friend WithEvents PB_Q8 As System.Windows.Forms.PictureBox
    Friend WithEvents RadioButton25 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton26 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton27 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton28 As System.Windows.Forms.RadioButton
    Friend WithEvents TB_Q8R4 As System.Windows.Forms.TextBox
    Friend WithEvents TB_Q8R3 As System.Windows.Forms.TextBox
    Friend WithEvents TB_Q8R2 As System.Windows.Forms.TextBox
    Friend WithEvents TB_Q8R1 As System.Windows.Forms.TextBox
    Friend WithEvents TB_Q8 As System.Windows.Forms.TextBox
    Friend WithEvents TabPage9 As System.Windows.Forms.TabPage
    Friend WithEvents Panel12 As System.Windows.Forms.Panel
    Friend WithEvents PB_Q9 As System.Windows.Forms.PictureBox
    Friend WithEvents RadioButton29 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton30 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton31 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton32 As System.Windows.Forms.RadioButton
    Friend WithEvents TB_Q9R4 As System.Windows.Forms.TextBox
    Friend WithEvents TB_Q9R3 As System.Windows.Forms.TextBox
    Friend WithEvents TB_Q9R2 As System.Windows.Forms.TextBox
    Friend WithEvents TB_Q9R1 As System.Windows.Forms.TextBox
    Friend WithEvents TB_Q9 As System.Windows.Forms.TextBox
    Friend WithEvents TabPage10 As System.Windows.Forms.TabPage
    Friend WithEvents Panel13 As System.Windows.Forms.Panel
    Friend WithEvents PB_Q10 As System.Windows.Forms.PictureBox
    Friend WithEvents RadioButton33 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton34 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton35 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton36 As System.Windows.Forms.RadioButton
    Friend WithEvents TB_Q10R4 As System.Windows.Forms.TextBox
    Friend WithEvents TB_Q10R3 As System.Windows.Forms.TextBox
    Friend WithEvents TB_Q10R2 As System.Windows.Forms.TextBox
    Friend WithEvents TB_Q10R1 As System.Windows.Forms.TextBox
    Friend WithEvents TB_Q10 As System.Windows.Forms.TextBox
    Friend WithEvents btn_html As System.Windows.Forms.Button
    ''' <summary>
    ''' Picture boxes for questions 1 and 2 sit apart from their groups. The PB_Qn name, not the
    ''' position in this list, ties a picture box to its question.
    ''' </summary>
    Friend WithEvents PB_Q1 As System.Windows.Forms.PictureBox
    Friend WithEvents PB_Q2 As System.Windows.Forms.PictureBox
    Friend WithEvents btn_load As System.Windows.Forms.Button
    ''' <summary>
    ''' SaveFileDialog2 and OpenFileDialog2 are separate dialog instances, so each can keep its own
    ''' filter and last folder between uses.
    ''' </summary>
    Friend WithEvents SaveFileDialog2 As System.Windows.Forms.SaveFileDialog
    Friend WithEvents NUD_classe As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents CB_mat As System.Windows.Forms.ComboBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents OpenFileDialog2 As System.Windows.Forms.OpenFileDialog
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents Label30 As System.Windows.Forms.Label
    Friend WithEvents Label31 As System.Windows.Forms.Label
    Friend WithEvents Label32 As System.Windows.Forms.Label
    Friend WithEvents Label33 As System.Windows.Forms.Label
    Friend WithEvents Label34 As System.Windows.Forms.Label
    ''' <summary>
    ''' The three free-text header boxes are declared beside their labels rather than inside any
    ''' question group.
    ''' </summary>
    Friend WithEvents TB_NOM As System.Windows.Forms.TextBox
    Friend WithEvents TB_ETAB As System.Windows.Forms.TextBox
    Friend WithEvents TB_VILLE As System.Windows.Forms.TextBox
    Friend WithEvents Label35 As System.Windows.Forms.Label
    Friend WithEvents Label36 As System.Windows.Forms.Label
    Friend WithEvents Label37 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents LinkLabel1 As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabel2 As System.Windows.Forms.LinkLabel

    ''' <summary>
    ''' This flag starts as an explicit False, which is also a Boolean's default value.
    ''' </summary>
    Private boutonenvoyerclicker As Boolean = False
    ''' <summary>
    ''' These are four sets of four strings: no prefix, a quiz suffix, an html suffix and a p
    ''' prefix. Each set repeats the directory, full path, extension and name-without-extension
    ''' pattern. All of them start as Nothing rather than an empty string, so code that reads one
    ''' before it is assigned must test for Nothing.
    ''' </summary>
    Private DirName As String
    Private DataFileFull As String
    Private FileExtension As String
    Private FileSansExt As String
    Private DirNamequiz As String
    Private DataFileFullquiz As String
    Private FileExtensionquiz As String
    Private FileSansExtquiz As String
    Private DirNamehtml As String
    Private DataFileFullhtml As String
    Private FileExtensionhtml As String
    Private FileSansExthtml As String
    Private pDirName As String
    Private pDataFileFull As String
    Private pFileExtension As String
    Private pFileSansExt As String
    ''' <summary>
    ''' In VB, (10) gives the upper bound, so each parallel array has eleven slots, indexes 0 to 10.
    ''' Using one index across all five arrays keeps an image's flag, names and full path aligned.
    ''' </summary>
    Private imquiz(10) As Boolean
    Private imname(10) As String
    Private imnameseul(10) As String
    Private imnameext(10) As String
    Private imfull(10) As String
    ''' <summary>
    ''' folder and folder2 also start as Nothing until some code assigns them.
    ''' </summary>
    Private folder As String
    Private folder2 As String
    ''' <summary>
    ''' Alpha 255 makes this colour fully opaque, and red, green and blue of 20 each give a
    ''' near-black grey for text box backgrounds.
    ''' </summary>
    Private coleurfondTB As Color = Color.FromArgb(255, 20, 20, 20)

    ''' <summary>
    ''' In the designer pattern, InitializeComponent creates the controls, so any additions that use
    ''' them belong after this call.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The Try/Finally makes MyBase.Dispose run even if disposing the container throws, so the
        ' base form still releases its own resources.
        Try
            ' The container is disposed only on an explicit Dispose call, where disposing is True,
            ' because a finalizer call must not touch other managed objects. The Nothing check
            ' covers a form whose container was never created.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

End Class
