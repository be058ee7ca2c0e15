' Drives the main menu of a pizza recipe app built on SlideUI pages. At load it sorts the screen
' into a low ("bassa") or high ("alta") layout, finds the program folder and reads the saved
' language code from set.txt there. The fields riso, dir and lin carry that state to later
' handlers. Resize uses riso to rescale control positions, the language buttons rewrite lin, save
' it through salva and redraw the texts through lingua, and the dough item loads its photo from
' dir. Every navigation handler sets UiPages1.Transition before it sets SelectedPage.
Imports System.IO
Imports System.Reflection


Partial Public Class Form1
    Inherits SlideUI.UIForm

    ''' <summary>
    ''' Sets riso only for the four listed screen sizes, in either orientation. Any other size
    ''' leaves riso as it was, and Form1_Resize then matches no case and moves nothing.
    ''' </summary>
    Private Sub Form1_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        'Risoluzioni BASSA
        If Screen.PrimaryScreen.Bounds.Height = 320 And Screen.PrimaryScreen.Bounds.Width = 240 Or Screen.PrimaryScreen.Bounds.Height = 240 And Screen.PrimaryScreen.Bounds.Width = 320 Then
            ' And binds tighter than Or in Visual Basic, so this reads (320 high And 240 wide) Or
            ' (240 high And 320 wide): the same size in portrait or landscape.
            riso = "bassa"
        End If
        ' 480x640 is exactly twice 240x320, so it shares the low layout and its scale factors come
        ' out as 2.
        If Screen.PrimaryScreen.Bounds.Height = 640 And Screen.PrimaryScreen.Bounds.Width = 480 Or Screen.PrimaryScreen.Bounds.Height = 480 And Screen.PrimaryScreen.Bounds.Width = 640 Then
            riso = "bassa"
        End If
        'Risoluzioni ALTA
        If Screen.PrimaryScreen.Bounds.Height = 400 And Screen.PrimaryScreen.Bounds.Width = 240 Or Screen.PrimaryScreen.Bounds.Height = 240 And Screen.PrimaryScreen.Bounds.Width = 400 Then
            ' The high layout is designed on a 240x400 base, so its vertical ratios are taken
            ' against 400 in Form1_Resize.
            riso = "alta"
        End If
        ' 480x800 is twice 240x400, so it gets the high layout with both scale factors equal to 2.
        If Screen.PrimaryScreen.Bounds.Height = 800 And Screen.PrimaryScreen.Bounds.Width = 480 Or Screen.PrimaryScreen.Bounds.Height = 480 And Screen.PrimaryScreen.Bounds.Width = 800 Then
            riso = "alta"
        End If

        ' CodeBase is a file URI, not a plain path. Uri.LocalPath turns it into a local path, and
        ' GetDirectoryName drops the executable's name, so set.txt and the images are looked up
        ' beside the program whatever the working directory is.
        dir = Path.GetDirectoryName(New Uri(System.Reflection.Assembly.GetExecutingAssembly().GetName().CodeBase).LocalPath)

        ' set.txt must already exist here, or StreamReader throws and the form does not finish
        ' loading. Only the first line is read. If the file is empty, lin is Nothing, lingua
        ' matches no case and the radio buttons stay as designed.
        Dim sr As New System.IO.StreamReader(dir + "/set.txt")
        ' ReadLine stops at the first line break, so a value written by salva without a newline
        ' reads back unchanged.
        lin = sr.ReadLine()
        sr.Close()
        ' Must run after lin is set, because lingua picks the texts and the checked radio button
        ' from lin alone.
        lingua()
        ' Docking both panels to Fill makes them cover the form at any resolution, so their own
        ' size never needs scaling in Form1_Resize.
        Panel1.Dock = DockStyle.Fill
        UiPanel1.Dock = DockStyle.Fill
    End Sub
    ''' <summary>
    ''' Positions are stored as coordinates on a 240-pixel-wide design. Each one is multiplied by
    ''' the ratio of the current form size to that design, so the layout stretches with the form.
    ''' </summary>
    Private Sub Form1_Resize(sender As Object, e As EventArgs) Handles Me.Resize
        Select Case riso
            Case "bassa"
                ' Worked example: a 240x320 form gives altezzaform = 1 and altezzapic = 1, so the
                ' designed coordinates are used as they are. A 480x640 form gives 2 and 2, and
                ' UiPictureBox3 lands at (14, 544).
                Dim altezzaform As Double = Me.Width / 240
                Dim altezzapic As Double = Me.Height / 320
                ' Orientation is judged from the screen bounds, not from the form's own size:
                ' taller than wide counts as portrait.
                If Screen.PrimaryScreen.Bounds.Height > Screen.PrimaryScreen.Bounds.Width Then
                    ' In portrait UiPanel1 is hidden and the controls below are placed by hand. In
                    ' landscape only UiPanel1 is shown again and no positions are touched.
                    UiPanel1.Visible = False
                    ' Point takes Integers, so each Double product is converted by rounding to the
                    ' nearest whole number. For example, 7 * 1.5 = 10.5 becomes 10, because ties
                    ' round to even.
                    UiPictureBox3.Location = New Point(7 * altezzaform, 272 * altezzapic)
                    UiPictureBox2.Location = New Point(113 * altezzaform, 285 * altezzapic)
                    ' UiPictureBox3, 4 and 6 are given the same position, so they share one spot
                    ' on screen.
                    UiPictureBox4.Location = New Point(7 * altezzaform, 272 * altezzapic)
                    UiPictureBox6.Location = New Point(7 * altezzaform, 272 * altezzapic)
                    UiLabel2.Location = New Point(75 * altezzaform, 238 * altezzapic)
                    UiButton1.Location = New Point(91 * altezzaform, 284 * altezzapic)
                    TextBox1.Height = 278 * altezzaform
                Else
                    UiPanel1.Visible = True
                End If
            Case "alta"
                Dim altezzaform As Double = Me.Width / 240
                ' The vertical ratio here divides by 400 to match the high layout's base. On a
                ' 480x800 form both ratios are 2, so UiPictureBox3 goes to (14, 702) and UiButton1
                ' to (182, 726).
                Dim altezzapic As Double = Me.Height / 400
                If Screen.PrimaryScreen.Bounds.Height > Screen.PrimaryScreen.Bounds.Width Then
                    UiPanel1.Visible = False
                    UiPictureBox3.Location = New Point(7 * altezzaform, 351 * altezzapic)
                    ' The horizontal position of this picture box differs between the two layouts
                    ' (113 low, 60 high), so changing one layout does not carry over to the other.
                    UiPictureBox2.Location = New Point(60 * altezzaform, 278 * altezzapic)
                    UiPictureBox4.Location = New Point(7 * altezzaform, 351 * altezzapic)
                    UiPictureBox6.Location = New Point(7 * altezzaform, 351 * altezzapic)
                    UiLabel2.Location = New Point(75 * altezzaform, 319 * altezzapic)
                    UiButton1.Location = New Point(91 * altezzaform, 363 * altezzapic)
                    TextBox1.Height = 357 * altezzaform
                Else
                    UiPanel1.Visible = True
                End If
        End Select
    End Sub
    ''' <summary>
    ''' Replaces the contents of set.txt with lin and writes no newline. Only the language buttons
    ''' call it, and each sets lin first.
    ''' </summary>
    Private Sub salva()
        ' The StreamWriter constructor that takes only a path overwrites the file rather than
        ' appending, so set.txt always holds just the latest code.
        Dim sw As New System.IO.StreamWriter(dir + "/set.txt")
        sw.Write(lin)
        sw.Close()
    End Sub
    ''' <summary>
    ''' Applies the language in lin to the menu texts and checks the matching radio button. The five
    ''' codes are "it", "in", "fr", "sp" and "te". A code that matches none, including Nothing from
    ''' an empty set.txt, changes nothing.
    ''' </summary>
    Private Sub lingua()
        Select Case lin
            Case "it"
                ' Marks the radio button of the loaded language, so the language page shows the
                ' current choice when opened.
                UiRadioButton1.Checked = True
                UiListItem1.Text = "ESCI"
                UiListItem1.SecondaryText = "Chiudi l'applicazione"
                UiListItem2.Text = "INFO"
                UiListItem2.SecondaryText = "Informazioni"
                UiListItem3.Text = "LINGUA"
                UiListItem3.SecondaryText = "Imposta la lingua"
                UiListItem4.Text = "IMPASTO"
                UiListItem4.SecondaryText = "Come fare la base per la pizza"
                ' For items 5 to 23 only SecondaryText is set. Their Text is never touched here,
                ' so it stays the same in every language.
                UiListItem5.SecondaryText = "Pizza Margherita"
                UiListItem6.SecondaryText = "Pizza Marinara"
                UiListItem7.SecondaryText = "Pizza ai Frutti di Mare"
                UiListItem8.SecondaryText = "Pizza ai carciofi"
                UiListItem9.SecondaryText = "Pizza al prosciutto"
                UiListItem10.SecondaryText = "Pizza ai peperoni"
                UiListItem11.SecondaryText = "Pizza pomodorini e rucola"
                UiListItem12.SecondaryText = "Pizza capricciosa"
                UiListItem14.SecondaryText = "Pizza vegetariana"
                UiListItem13.SecondaryText = "Pizza Romana"
                UiListItem15.SecondaryText = "Pizza 4 formaggi"
                UiListItem16.SecondaryText = "Pizza con patate"
                UiListItem17.SecondaryText = "Pizza con wurstel"
                UiListItem18.SecondaryText = "Pizza 4 stgioni"
                UiListItem19.SecondaryText = "Pizza Pugliese"
                UiListItem20.SecondaryText = "Pizza alla diavola"
                UiListItem21.SecondaryText = "Pizza prosciutto e funghi"
                UiListItem22.SecondaryText = "Pizza con Speck"
                UiListItem23.SecondaryText = "Pizza Parma"
                ' UiListItem24's Text and SecondaryText are both changed, like items 1 to 4.
                UiListItem24.Text = "STORIA"
                UiListItem24.SecondaryText = "Storia della pizza"
            Case "in"
                UiRadioButton2.Checked = True
                UiListItem1.Text = "EXIT"
                UiListItem1.SecondaryText = "Close the application"
                UiListItem2.Text = "INFO"
                UiListItem2.SecondaryText = "Information"
                UiListItem3.Text = "LANGUAGE"
                UiListItem3.SecondaryText = "Set language"
                UiListItem4.Text = "MIXING"
                UiListItem4.SecondaryText = "How to make the base for pizza"
                UiListItem5.SecondaryText = "Pizza Margherita"
                UiListItem6.SecondaryText = "Pizza Marinara"
                UiListItem7.SecondaryText = "Pizza Seafood"
                UiListItem8.SecondaryText = "Pizza with artichokes"
                UiListItem9.SecondaryText = "Pizza with ham"
                UiListItem10.SecondaryText = "Pizza with peppers"
                UiListItem11.SecondaryText = "Pizza cherry tomatoes and arugula"
                UiListItem12.SecondaryText = "Pizza capricious"
                UiListItem14.SecondaryText = "Pizza vegetarian"
                UiListItem13.SecondaryText = "Pizza Roman"
                UiListItem15.SecondaryText = "Pizza 4 cheese"
                UiListItem16.SecondaryText = "Pizza with potatoes"
                UiListItem17.SecondaryText = "Pizza with sausage"
                UiListItem18.SecondaryText = "Pizza 4 Seasons"
                UiListItem19.SecondaryText = "Pizza with tuna and onions"
                UiListItem20.SecondaryText = "Pizza devil"
                UiListItem21.SecondaryText = "Pizza ham and mushrooms"
                UiListItem22.SecondaryText = "Pizza with Speck"
                UiListItem23.SecondaryText = "Pizza with Parma ham"
                UiListItem24.Text = "HISTORY"
                UiListItem24.SecondaryText = "History of pizza"
            Case "fr"
                UiRadioButton3.Checked = True
                UiListItem1.Text = "EXIT"
                UiListItem1.SecondaryText = "Fermez l'application"
                UiListItem2.Text = "INFO"
                UiListItem2.SecondaryText = "Information"
                UiListItem3.Text = "LANGUE"
                UiListItem3.SecondaryText = "Réglage de la langue"
                UiListItem4.Text = "MÉLANGE"
                UiListItem4.SecondaryText = "Comment faire la base pour pizza"
                UiListItem5.SecondaryText = "Pizza Margherita"
                UiListItem6.SecondaryText = "Pizza Marinara"
                UiListItem7.SecondaryText = "Pizza fruits de mer"
                UiListItem8.SecondaryText = "Pizza aux artichauts"
                UiListItem9.SecondaryText = "Pizza au jambon"
                UiListItem10.SecondaryText = "Pizza aux poivrons"
                UiListItem11.SecondaryText = "Pizza tomates cerise et roquette"
                UiListItem12.SecondaryText = "Pizza capricieux"
                UiListItem14.SecondaryText = "Pizza végétariens"
                UiListItem13.SecondaryText = "Pizza Roman"
                UiListItem15.SecondaryText = "Pizza au 4 fromage"
                UiListItem16.SecondaryText = "Pizza aux pommes de terre"
                UiListItem17.SecondaryText = "Pizza à la saucisse"
                UiListItem18.SecondaryText = "Pizza 4 Saisons"
                UiListItem19.SecondaryText = "Pizza thon et oignons"
                UiListItem20.SecondaryText = "Pizza diable"
                UiListItem21.SecondaryText = "Pizza jambon et champignons"
                UiListItem22.SecondaryText = "Pizza avec Speck"
                UiListItem23.SecondaryText = "Pizza au jambon de Parme"
                UiListItem24.Text = "HISTOIRE"
                UiListItem24.SecondaryText = "Histoire de la pizza"
            Case "sp"
                UiRadioButton4.Checked = True
                UiListItem1.Text = "SALIDA"
                UiListItem1.SecondaryText = "Cierre la aplicación"
                UiListItem2.Text = "INFO"
                UiListItem2.SecondaryText = "Información"
                UiListItem3.Text = "IDIOMA"
                UiListItem3.SecondaryText = "Programe el idioma"
                UiListItem4.Text = "MEZCLA"
                UiListItem4.SecondaryText = "Cómo hacer que la base de la pizza"
                UiListItem5.SecondaryText = "Pizza Margherita"
                UiListItem6.SecondaryText = "Pizza Marinara"
                UiListItem7.SecondaryText = "Pizza de mariscos"
                UiListItem8.SecondaryText = "Pizza con alcachofas"
                UiListItem9.SecondaryText = "Pizza con jamón"
                UiListItem10.SecondaryText = "Pizza con pimientos"
                UiListItem11.SecondaryText = "Pizza tomates cherry y rúcula"
                UiListItem12.SecondaryText = "Pizza caprichoso"
                UiListItem14.SecondaryText = "Pizza vegetariana"
                UiListItem13.SecondaryText = "Pizza Romano"
                UiListItem15.SecondaryText = "Pizza de 4 queso"
                UiListItem16.SecondaryText = "Pizza con patatas"
                UiListItem17.SecondaryText = "Pizza con chorizo"
                UiListItem18.SecondaryText = "Pizza 4 Estaciones"
                UiListItem19.SecondaryText = "Pizza con atún y cebolla"
                UiListItem20.SecondaryText = "Pizza Diablo"
                UiListItem21.SecondaryText = "Pizza jamón y champiñones"
                UiListItem22.SecondaryText = "Pizza con Speck"
                UiListItem23.SecondaryText = "Pizza con jamón de Parma"
                UiListItem24.Text = "HISTORIA"
                UiListItem24.SecondaryText = "Historia de la pizza"
            Case "te"
                UiRadioButton5.Checked = True
                UiListItem1.Text = "EXIT"
                UiListItem1.SecondaryText = "Schließen die Anwendung"
                UiListItem2.Text = "INFO"
                UiListItem2.SecondaryText = "Information"
                UiListItem3.Text = "SPRACHE"
                UiListItem3.SecondaryText = "Sprache einstellen"
                UiListItem4.Text = "MISCHEN"
                UiListItem4.SecondaryText = "Wie man die Basis für die Pizza"
                UiListItem5.SecondaryText = "Pizza Margherita"
                UiListItem6.SecondaryText = "Pizza Marinara"
                UiListItem7.SecondaryText = "Pizza Meeresfrüchte"
                UiListItem8.SecondaryText = "Pizza mit Artischocken"
                UiListItem9.SecondaryText = "Pizza mit Schinken"
                UiListItem10.SecondaryText = "Pizza mit Pfeffer"
                UiListItem11.SecondaryText = "Pizza Kirschtomaten und Rakete"
                UiListItem12.SecondaryText = "Pizza Launenhaft"
                UiListItem14.SecondaryText = "Pizza Vegetarisch"
                UiListItem13.SecondaryText = "Pizza Roman"
                UiListItem15.SecondaryText = "Pizza 4 Käse"
                UiListItem16.SecondaryText = "Pizza mit Kartoffeln"
                UiListItem17.SecondaryText = "Pizza mit Wurst"
                UiListItem18.SecondaryText = "Pizza 4 Jahreszeiten"
                UiListItem19.SecondaryText = "Pizza mit Thunfisch und Zwiebeln"
                UiListItem20.SecondaryText = "Pizza Teufel"
                UiListItem21.SecondaryText = "Pizza Schinken und Champignons"
                UiListItem22.SecondaryText = "Pizza mit Speck"
                UiListItem23.SecondaryText = "Pizza mit Parmaschinken"
                UiListItem24.Text = "GESCHICHTE"
                UiListItem24.SecondaryText = "Geschichte der Pizza"
        End Select
    End Sub

    ''' <summary>
    ''' Ends the whole application, not just this form.
    ''' </summary>
    Private Sub UiListItem1_Click(sender As System.Object, e As System.EventArgs) Handles UiListItem1.Click
        Application.Exit()
    End Sub
    Private Sub UiListItem2_Click(sender As System.Object, e As System.EventArgs) Handles UiListItem2.Click
        ' Page 0 is reached from the INFO item with a slide. Pages 0 to 3 are the only indices
        ' used in this form.
        UiPages1.Transition = SlideUI.UITransitions.SlideToRight
        UiPages1.SelectedPage = 0
    End Sub
    Private Sub UiListItem3_Click(sender As System.Object, e As System.EventArgs) Handles UiListItem3.Click
        ' Opens page 2 from the language item. After a language is picked, the radio button
        ' handlers fade back to page 1.
        UiPages1.Transition = SlideUI.UITransitions.SlideToRight
        UiPages1.SelectedPage = 2
    End Sub
    Private Sub UiButton1_Click_1(sender As System.Object, e As System.EventArgs) Handles UiButton1.Click
        ' Hides the recipe panel that Form1_Load docked over the whole form; tapping the photo
        ' shows it again.
        Panel1.Visible = False
    End Sub
    ''' <summary>
    ''' Order matters: lin is set first so salva saves the new code and lingua redraws with it. If
    ''' salva throws, lingua and the page change do not run and set.txt may be left unchanged.
    ''' </summary>
    Private Sub UiRadioButton1_Click(sender As System.Object, e As System.EventArgs) Handles UiRadioButton1.Click
        lin = "it"
        salva()
        lingua()
        ' The transition is set before the page so that this change uses the fade effect and not
        ' the slide set by earlier handlers.
        UiPages1.Transition = SlideUI.UITransitions.FadeIn
        UiPages1.SelectedPage = 1
    End Sub
    Private Sub UiRadioButton2_Click_1(sender As System.Object, e As System.EventArgs) Handles UiRadioButton2.Click
        ' "in" is the code lingua maps to the English texts.
        lin = "in"
        salva()
        lingua()
        UiPages1.Transition = SlideUI.UITransitions.FadeIn
        UiPages1.SelectedPage = 1
    End Sub
    Private Sub UiRadioButton3_Click_1(sender As System.Object, e As System.EventArgs) Handles UiRadioButton3.Click
        lin = "fr"
        salva()
        lingua()
        UiPages1.Transition = SlideUI.UITransitions.FadeIn
        UiPages1.SelectedPage = 1
    End Sub
    ''' <summary>
    ''' "sp" selects the Spanish texts in lingua and in UiListItem4_Click.
    ''' </summary>
    Private Sub UiRadioButton4_Click_1(sender As System.Object, e As System.EventArgs) Handles UiRadioButton4.Click
        lin = "sp"
        salva()
        lingua()
        UiPages1.Transition = SlideUI.UITransitions.FadeIn
        UiPages1.SelectedPage = 1
    End Sub
    Private Sub UiRadioButton5_Click_1(sender As System.Object, e As System.EventArgs) Handles UiRadioButton5.Click
        ' "te" selects the German texts in lingua and in UiListItem4_Click.
        lin = "te"
        salva()
        lingua()
        UiPages1.Transition = SlideUI.UITransitions.FadeIn
        UiPages1.SelectedPage = 1
    End Sub
    ''' <summary>
    ''' UiPictureBox3, 4, 6 and 1 all do the same thing: fade back to page 1.
    ''' </summary>
    Private Sub UiPictureBox3_click(sender As System.Object, e As System.EventArgs) Handles UiPictureBox3.Click
        UiPages1.Transition = SlideUI.UITransitions.FadeIn
        UiPages1.SelectedPage = 1
    End Sub
    Private Sub UiPictureBox4_click(sender As System.Object, e As System.EventArgs) Handles UiPictureBox4.Click
        UiPages1.Transition = SlideUI.UITransitions.FadeIn
        UiPages1.SelectedPage = 1
    End Sub
    Private Sub UiListItem4_Click(sender As System.Object, e As System.EventArgs) Handles UiListItem4.Click
        ' new Bitmap throws if imp.jpg is missing from dir, and then the title and page change
        ' below do not happen.
        UiPictureBox5.BackgroundImage = New Bitmap(dir & "/imp.jpg")
        ' ric is set to "imp" to record which recipe page 3 is showing; this handler only writes
        ' it.
        ric = "imp"

        ' These are separate If blocks with the same codes as lingua. If lin matches none of them,
        ' UiLabel3 keeps whatever text it had before.
        If lin = "it" Then
            UiLabel3.Text = "Impasto"
        End If
        If lin = "in" Then
            UiLabel3.Text = "Mixing"
        End If
        If lin = "fr" Then
            UiLabel3.Text = "Mélange"
        End If
        If lin = "sp" Then
            UiLabel3.Text = "Mezcla"
        End If
        If lin = "te" Then
            UiLabel3.Text = "Mischen"
        End If
        ' Page 3 shows the photo and the title set above, so both must be filled in before the
        ' page is selected.
        UiPages1.Transition = SlideUI.UITransitions.SlideToRight
        UiPages1.SelectedPage = 3
    End Sub
    Private Sub UiPictureBox6_click(sender As System.Object, e As System.EventArgs) Handles UiPictureBox6.Click
        ' Same return to page 1 as the other picture boxes, with a fade effect.
        UiPages1.Transition = SlideUI.UITransitions.FadeIn
        UiPages1.SelectedPage = 1
    End Sub
    Private Sub UiPictureBox1_click(sender As System.Object, e As System.EventArgs) Handles UiPictureBox1.Click
        UiPages1.Transition = SlideUI.UITransitions.FadeIn
        UiPages1.SelectedPage = 1
    End Sub
End Class
