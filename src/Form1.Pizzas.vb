Option Explicit On
Option Strict On
Imports SlideUI, System

Partial Public Class Form1
Inherits SlideUI.UIForm

''' <summary>
''' Every list item handler follows the same order: load the photo, record the key, set the name for
''' the current code, then fade to page 3. A new entry needs an image file under dir, a matching key
''' and one text per code.
''' </summary>
Private Sub UiListItem5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UiListItem5.Click
' The Bitmap is built first, so a missing or unreadable file throws here before ric, the label or
' the page change. A failed click therefore leaves the previous selection in place. While this
' Bitmap lives, the file stays open and cannot be replaced on disk.
UiPictureBox5.BackgroundImage = New Bitmap(dir & "/mar.jpg")
' Kept equal to the file base name on the line above; changing one without the other breaks that
' pairing.
ric = "mar"
' Here the same name is used for all five codes.
If lin = "it" Then UiLabel3.Text = "Pizza Margherita"
' These are separate If statements, not a Select Case. Since lin holds one value, at most one of
' them assigns. When lin is Nothing or an unknown code, none does, so UiLabel3 keeps the previous
' title even though the photo and ric have already changed.
If lin = "in" Then UiLabel3.Text = "Pizza Margherita"
If lin = "fr" Then UiLabel3.Text = "Pizza Margherita"
If lin = "sp" Then UiLabel3.Text = "Pizza Margherita"
If lin = "te" Then UiLabel3.Text = "Pizza Margherita"
' Transition must be set before SelectedPage, because the page change is what plays it.
UiPages1.Transition = SlideUI.UITransitions.FadeOut
' Page index 3 is the page every item in this list opens.
UiPages1.SelectedPage = 3
End Sub

''' <summary>
''' Built the same way as the first entry. Its title is also the same for all five codes, so only
''' the image file and ric differ from the Margherita handler.
''' </summary>
Private Sub UiListItem6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UiListItem6.Click
' Loads marin.jpg from dir, the folder Form1_Load derived from the assembly location. "marin" and
' "mar" are separate base names, so this entry and the first never share an image or a key.
UiPictureBox5.BackgroundImage = New Bitmap(dir & "/marin.jpg")
ric = "marin"
' Because the title is the same for every code, the only case where this entry leaves the label
' unchanged is a click while lin holds no known code.
If lin = "it" Then UiLabel3.Text = "Pizza Marinara"
If lin = "in" Then UiLabel3.Text = "Pizza Marinara"
If lin = "fr" Then UiLabel3.Text = "Pizza Marinara"
If lin = "sp" Then UiLabel3.Text = "Pizza Marinara"
If lin = "te" Then UiLabel3.Text = "Pizza Marinara"
' The pizza entries fade out into page 3. The dough entry in the menu file opens the same page
' with SlideToRight, and the picture and language handlers return to page 1 with FadeIn.
UiPages1.Transition = SlideUI.UITransitions.FadeOut
' The picture-box handlers that leave this page only change the transition and page, so ric keeps
' naming the last entry opened until another item is clicked.
UiPages1.SelectedPage = 3
End Sub

''' <summary>
''' From this entry on, each code gets its own title. It is mostly the same text that lingua gives
''' this item's SecondaryText, so a wording change there usually needs the same change here.
''' </summary>
Private Sub UiListItem7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UiListItem7.Click
UiPictureBox5.BackgroundImage = New Bitmap(dir & "/fdmar.jpg")
ric = "fdmar"
If lin = "it" Then UiLabel3.Text = "Pizza ai frutti di mare"
If lin = "in" Then UiLabel3.Text = "Pizza Seafood"
If lin = "fr" Then UiLabel3.Text = "Pizza fruits de mer"
If lin = "sp" Then UiLabel3.Text = "Pizza de mariscos"
If lin = "te" Then UiLabel3.Text = "Pizza Meeresfrüchte"
UiPages1.Transition = SlideUI.UITransitions.FadeOut
UiPages1.SelectedPage = 3
End Sub

''' <summary>
''' Clicking the same entry twice reloads the file and builds a new Bitmap each time, which replaces
''' the earlier one as the background.
''' </summary>
Private Sub UiListItem8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UiListItem8.Click
UiPictureBox5.BackgroundImage = New Bitmap(dir & "/carcio.jpg")
ric = "carcio"
If lin = "it" Then UiLabel3.Text = "Pizza ai carciofi"
If lin = "in" Then UiLabel3.Text = "Pizza with artichokes"
If lin = "fr" Then UiLabel3.Text = "Pizza aux artichauts"
If lin = "sp" Then UiLabel3.Text = "Pizza con alcachofas"
If lin = "te" Then UiLabel3.Text = "Pizza mit Artischocken"
UiPages1.Transition = SlideUI.UITransitions.FadeOut
UiPages1.SelectedPage = 3
End Sub

Private Sub UiListItem9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UiListItem9.Click
UiPictureBox5.BackgroundImage = New Bitmap(dir & "/prosc.jpg")
ric = "prosc"
If lin = "it" Then UiLabel3.Text = "Pizza al prosciutto"
If lin = "in" Then UiLabel3.Text = "Pizza with ham"
If lin = "fr" Then UiLabel3.Text = "Pizza au jambon"
If lin = "sp" Then UiLabel3.Text = "Pizza con jamón"
If lin = "te" Then UiLabel3.Text = "Pizza mit Schinken"
UiPages1.Transition = SlideUI.UITransitions.FadeOut
UiPages1.SelectedPage = 3
End Sub

Private Sub UiListItem10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UiListItem10.Click
UiPictureBox5.BackgroundImage = New Bitmap(dir & "/peper.jpg")
ric = "peper"
If lin = "it" Then UiLabel3.Text = "Pizza ai peperoni"
If lin = "in" Then UiLabel3.Text = "Pizza with peppers"
If lin = "fr" Then UiLabel3.Text = "Pizza au poivrons"
If lin = "sp" Then UiLabel3.Text = "Pizza con pimientos"
If lin = "te" Then UiLabel3.Text = "Pizza mit Pfeffer"
UiPages1.Transition = SlideUI.UITransitions.FadeOut
UiPages1.SelectedPage = 3
End Sub

''' <summary>
''' Titles are plain assignments with no length check, so a long translation like this one is shown
''' exactly as written.
''' </summary>
Private Sub UiListItem11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UiListItem11.Click
UiPictureBox5.BackgroundImage = New Bitmap(dir & "/pomruc.jpg")
ric = "pomruc"
If lin = "it" Then UiLabel3.Text = "Pizza pomodorini e rucola"
If lin = "in" Then UiLabel3.Text = "Pizza cherry tomatoes and arugula"
If lin = "fr" Then UiLabel3.Text = "Pizza tomates cerise et roquette"
If lin = "sp" Then UiLabel3.Text = "Pizza tomates cherry y rúcula"
If lin = "te" Then UiLabel3.Text = "Pizza Kirschtomaten und Rakete"
UiPages1.Transition = SlideUI.UITransitions.FadeOut
UiPages1.SelectedPage = 3
End Sub

Private Sub UiListItem12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UiListItem12.Click
UiPictureBox5.BackgroundImage = New Bitmap(dir & "/capric.jpg")
ric = "capric"
If lin = "it" Then UiLabel3.Text = "Pizza capricciosa"
If lin = "in" Then UiLabel3.Text = "Pizza capricious"
If lin = "fr" Then UiLabel3.Text = "Pizza capricieux"
If lin = "sp" Then UiLabel3.Text = "Pizza caprichoso"
If lin = "te" Then UiLabel3.Text = "Pizza launenhaft"
UiPages1.Transition = SlideUI.UITransitions.FadeOut
UiPages1.SelectedPage = 3
End Sub

''' <summary>
''' The "in", "fr" and "te" codes all set the same "Pizza Roman" title, which is also the text each
''' of those cases gives UiListItem13 in lingua.
''' </summary>
Private Sub UiListItem13_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UiListItem13.Click
UiPictureBox5.BackgroundImage = New Bitmap(dir & "/roman.jpg")
ric = "roman"
If lin = "it" Then UiLabel3.Text = "Pizza Romana"
If lin = "in" Then UiLabel3.Text = "Pizza Roman"
If lin = "fr" Then UiLabel3.Text = "Pizza Roman"
If lin = "sp" Then UiLabel3.Text = "Pizza Romano"
If lin = "te" Then UiLabel3.Text = "Pizza Roman"
UiPages1.Transition = SlideUI.UITransitions.FadeOut
UiPages1.SelectedPage = 3
End Sub

''' <summary>
''' lingua sets UiListItem14 before UiListItem13, while these handlers run in item order. Each
''' statement touches a different control, so neither order matters.
''' </summary>
Private Sub UiListItem14_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UiListItem14.Click
UiPictureBox5.BackgroundImage = New Bitmap(dir & "/vegetar.jpg")
ric = "vegetar"
If lin = "it" Then UiLabel3.Text = "Pizza vegetariana"
If lin = "in" Then UiLabel3.Text = "Pizza vegetarian"
If lin = "fr" Then UiLabel3.Text = "Pizza végétariens"
If lin = "sp" Then UiLabel3.Text = "Pizza vegetariana"
If lin = "te" Then UiLabel3.Text = "Pizza vegetarisch"
UiPages1.Transition = SlideUI.UITransitions.FadeOut
UiPages1.SelectedPage = 3
End Sub

''' <summary>
''' The file name and key begin with a digit. Both are used only as strings, so "4form" needs no
''' special handling in the path or in ric.
''' </summary>
Private Sub UiListItem15_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UiListItem15.Click
UiPictureBox5.BackgroundImage = New Bitmap(dir & "/4form.jpg")
ric = "4form"
If lin = "it" Then UiLabel3.Text = "Pizza 4 formaggi"
If lin = "in" Then UiLabel3.Text = "Pizza 4 cheese"
If lin = "fr" Then UiLabel3.Text = "Pizza au 4 fromage"
If lin = "sp" Then UiLabel3.Text = "Pizza de 4 queso"
If lin = "te" Then UiLabel3.Text = "Pizza 4 Käse"
UiPages1.Transition = SlideUI.UITransitions.FadeOut
UiPages1.SelectedPage = 3
End Sub

''' <summary>
''' BackgroundImage is assigned rather than Image, so the photo is drawn as the picture box's
''' background.
''' </summary>
Private Sub UiListItem16_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UiListItem16.Click
UiPictureBox5.BackgroundImage = New Bitmap(dir & "/pata.jpg")
ric = "pata"
If lin = "it" Then UiLabel3.Text = "Pizza con patate"
If lin = "in" Then UiLabel3.Text = "Pizza with potatoes"
If lin = "fr" Then UiLabel3.Text = "Pizza aux pommes de terre"
If lin = "sp" Then UiLabel3.Text = "Pizza con patatas"
If lin = "te" Then UiLabel3.Text = "Pizza mit Kartoffeln"
UiPages1.Transition = SlideUI.UITransitions.FadeOut
UiPages1.SelectedPage = 3
End Sub

Private Sub UiListItem17_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UiListItem17.Click
UiPictureBox5.BackgroundImage = New Bitmap(dir & "/wurst.jpg")
ric = "wurst"
If lin = "it" Then UiLabel3.Text = "Pizza con wurstel"
If lin = "in" Then UiLabel3.Text = "Pizza with sausage"
If lin = "fr" Then UiLabel3.Text = "Pizza à la saucisse"
If lin = "sp" Then UiLabel3.Text = "Pizza con chorizo"
If lin = "te" Then UiLabel3.Text = "Pizza mit Wurst"
UiPages1.Transition = SlideUI.UITransitions.FadeOut
UiPages1.SelectedPage = 3
End Sub

''' <summary>
''' "4stag" also begins with a digit, like "4form". The two keys differ after the digit, so they
''' stay distinct.
''' </summary>
Private Sub UiListItem18_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UiListItem18.Click
UiPictureBox5.BackgroundImage = New Bitmap(dir & "/4stag.jpg")
ric = "4stag"
If lin = "it" Then UiLabel3.Text = "Pizza 4 stagioni"
If lin = "in" Then UiLabel3.Text = "Pizza 4 Seasons"
If lin = "fr" Then UiLabel3.Text = "Pizza 4 Saisons"
If lin = "sp" Then UiLabel3.Text = "Pizza 4 Estaciones"
If lin = "te" Then UiLabel3.Text = "Pizza 4 Jahreszeiten"
UiPages1.Transition = SlideUI.UITransitions.FadeOut
UiPages1.SelectedPage = 3
End Sub

''' <summary>
''' The Italian title names a regional style, while the other four codes name the toppings instead,
''' so this entry's wording differs in meaning by code.
''' </summary>
Private Sub UiListItem19_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UiListItem19.Click
UiPictureBox5.BackgroundImage = New Bitmap(dir & "/pugl.jpg")
ric = "pugl"
If lin = "it" Then UiLabel3.Text = "Pizza Pugliese"
If lin = "in" Then UiLabel3.Text = "with tuna and onions"
If lin = "fr" Then UiLabel3.Text = "Pizza au thon et oignons"
If lin = "sp" Then UiLabel3.Text = "Pizza con atún y cebolla"
If lin = "te" Then UiLabel3.Text = "Pizza mit Thunfisch und Zwiebeln"
UiPages1.Transition = SlideUI.UITransitions.FadeOut
UiPages1.SelectedPage = 3
End Sub

''' <summary>
''' Each title here is the name translated for its code. These five strings appear again in lingua's
''' cases for UiListItem20, where they must be kept in step.
''' </summary>
Private Sub UiListItem20_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UiListItem20.Click
UiPictureBox5.BackgroundImage = New Bitmap(dir & "/diav.jpg")
ric = "diav"
If lin = "it" Then UiLabel3.Text = "Pizza alla diavola"
If lin = "in" Then UiLabel3.Text = "Pizza devil"
If lin = "fr" Then UiLabel3.Text = "Pizza diable"
If lin = "sp" Then UiLabel3.Text = "Pizza Diablo"
If lin = "te" Then UiLabel3.Text = "Pizza Teufel"
UiPages1.Transition = SlideUI.UITransitions.FadeOut
UiPages1.SelectedPage = 3
End Sub

''' <summary>
''' The key "profung" is separate from "prosc" on item 9, so replacing one image file never affects
''' the other entry.
''' </summary>
Private Sub UiListItem21_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UiListItem21.Click
UiPictureBox5.BackgroundImage = New Bitmap(dir & "/profung.jpg")
ric = "profung"
If lin = "it" Then UiLabel3.Text = "Pizza prsciutto e funghi"
If lin = "in" Then UiLabel3.Text = "Pizza ham and mushrooms"
If lin = "fr" Then UiLabel3.Text = "Pizza jambon et champignons"
If lin = "sp" Then UiLabel3.Text = "Pizza jamón y champiñones"
If lin = "te" Then UiLabel3.Text = "Pizza Schinken und Champignons"
UiPages1.Transition = SlideUI.UITransitions.FadeOut
UiPages1.SelectedPage = 3
End Sub

''' <summary>
''' The "it" and "sp" codes share the title "Pizza con Speck", just as the two share the list text
''' that lingua sets for UiListItem22.
''' </summary>
Private Sub UiListItem22_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UiListItem22.Click
UiPictureBox5.BackgroundImage = New Bitmap(dir & "/speck.jpg")
ric = "speck"
If lin = "it" Then UiLabel3.Text = "Pizza con Speck"
If lin = "in" Then UiLabel3.Text = "Pizza with Speck"
If lin = "fr" Then UiLabel3.Text = "Pizza avec Speck"
If lin = "sp" Then UiLabel3.Text = "Pizza con Speck"
If lin = "te" Then UiLabel3.Text = "Pizza mit Speck"
UiPages1.Transition = SlideUI.UITransitions.FadeOut
UiPages1.SelectedPage = 3
End Sub

Private Sub UiListItem23_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UiListItem23.Click
UiPictureBox5.BackgroundImage = New Bitmap(dir & "/parma.jpg")
ric = "parma"
If lin = "it" Then UiLabel3.Text = "Pizza Parma"
If lin = "in" Then UiLabel3.Text = "Pizza with Parma ham"
If lin = "fr" Then UiLabel3.Text = "Pizza au jambon de Parme"
If lin = "sp" Then UiLabel3.Text = "Pizza con jamón de Parma"
If lin = "te" Then UiLabel3.Text = "Pizza mit Parmaschinken"
UiPages1.Transition = SlideUI.UITransitions.FadeOut
UiPages1.SelectedPage = 3
End Sub

''' <summary>
''' Same pattern as the handlers above, but this entry shows a history title rather than a pizza
''' name, while still setting ric to "napo" like the other items.
''' </summary>
Private Sub UiListItem24_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UiListItem24.Click
' napo.jpg is looked up in dir like the pizza images, so the history page needs this file present
' there, just as each pizza entry needs its own.
UiPictureBox5.BackgroundImage = New Bitmap(dir & "/napo.jpg")
ric = "napo"
If lin = "it" Then UiLabel3.Text = "Storia della pizza"
If lin = "in" Then UiLabel3.Text = "History of pizza"
If lin = "fr" Then UiLabel3.Text = "Histoire de la pizza"
If lin = "sp" Then UiLabel3.Text = "Historia de la pizza"
If lin = "te" Then UiLabel3.Text = "Geschichte der Pizza"
' This uses the same FadeOut into page 3 as the pizza entries, so this handler differs from them
' only in the file, key and titles it sets.
UiPages1.Transition = SlideUI.UITransitions.FadeOut
UiPages1.SelectedPage = 3
End Sub
End Class
