Imports System.Reflection
Imports System.Runtime.ExceptionServices
Imports Pizza_Collection

''' <summary>
''' Drives the real Form1 as the program builds it: its Load reads set.txt from the folder it runs
''' from (this test folder, a copy of the program's folder), and every step goes through a
''' control's Click. The README's test command gives Xvfb a 480x640 ("bassa") screen.
''' </summary>
Public Class Form1Tests
    Implements IDisposable

    ''' <summary>
    ''' The run folder, which the header says Form1's Load reads set.txt from. BaseDirectory ends
    ''' with a separator, which is why the first test trims it before comparing it with form.dir.
    ''' </summary>
    Private ReadOnly folder As String = AppDomain.CurrentDomain.BaseDirectory
    ''' <summary>
    ''' xUnit builds a fresh instance of this class for each test and calls Dispose after it, so
    ''' this list holds only the forms of one test.
    ''' </summary>
    Private ReadOnly opened As New List(Of Form)
    ''' <summary>
    ''' Only the missing-photo test sets this. Keeping it in a field lets Dispose remove the folder
    ''' and its contents even when an assertion fails first.
    ''' </summary>
    Private emptyFolder As String

    Private Sub SaveCode(code As String)
        ' Overwrites set.txt with the bare code and no line ending, so it has to run before the
        ' Form1 that should read it is shown.
        File.WriteAllText(Path.Combine(folder, "set.txt"), code)
    End Sub

    Private Function Start(code As String) As Form1
        SaveCode(code)
        ' The form is registered before Show so that it is still disposed if Load throws. Show
        ' raises Load, which is where the saved code is read.
        Dim form As New Form1()
        opened.Add(form)
        form.Show()
        Return form
    End Function

    ''' <summary>Raises the control's Click, as a tap on it does.</summary>
    Private Shared Sub Tap(control As Control)
        Try
            ' OnClick is protected, so it is reached through reflection. Reflection wraps anything
            ' the handler throws in TargetInvocationException, and rethrowing the inner exception
            ' through ExceptionDispatchInfo keeps its own type and stack trace for
            ' Assert.ThrowsAny.
            GetType(Control).GetMethod("OnClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(control, {EventArgs.Empty})
        Catch ex As TargetInvocationException
            ExceptionDispatchInfo.Capture(ex.InnerException).Throw()
        End Try
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        For Each form In opened
            form.Dispose()
        Next
        If emptyFolder IsNot Nothing Then Directory.Delete(emptyFolder, True)
    End Sub

    ''' <summary>
    ''' The saved code "sp" must already show the Spanish texts and check its radio button when the
    ''' form opens on the info page, TabPage2.
    ''' </summary>
    <Fact>
    Public Sub StartOpensTheInfoPageInTheSavedLanguage()
        Dim form = Start("sp")

        Assert.Equal(folder.TrimEnd(Path.DirectorySeparatorChar), form.dir)
        Assert.True(form.TabPage2.Visible)
        Assert.False(form.TabPage1.Visible)
        Assert.Equal("SALIDA", form.UiListItem1.Text)
        Assert.Equal("Historia de la pizza", form.UiListItem24.SecondaryText)
        Assert.True(form.UiRadioButton4.Checked)
        Assert.False(form.UiRadioButton1.Checked)
        Assert.Equal(DockStyle.Fill, form.Panel1.Dock)
        Assert.Equal(DockStyle.Fill, form.UiPanel1.Dock)
    End Sub

    <Fact>
    Public Sub PortraitLayoutScalesTheBottomControlsOnABassaScreen()
        Dim form = Start("it")
        Assert.Equal("bassa", form.riso)

        ' The assertions below require the layout to follow this resize, not only the size read at
        ' start.
        form.Size = New Size(480, 640)

        ' The factors come from the form's actual size rather than from 480x640, so a size the
        ' window manager adjusts still matches. At exactly 480x640 both factors are 2, which puts
        ' UiPictureBox3 at (14, 544) and makes TextBox1 556 high, scaled by the width factor and
        ' not the height.
        Dim across = form.Width / 240, down = form.Height / 320
        Assert.Equal(New Point(CInt(7 * across), CInt(272 * down)), form.UiPictureBox3.Location)
        Assert.Equal(New Point(CInt(113 * across), CInt(285 * down)), form.UiPictureBox2.Location)
        Assert.Equal(New Point(CInt(91 * across), CInt(284 * down)), form.UiButton1.Location)
        Assert.Equal(CInt(278 * across), form.TextBox1.Height)
        Assert.False(form.UiPanel1.Visible)
    End Sub

    <Fact>
    Public Sub ExitItemEndsTheProgram()
        SaveCode("it")
        Dim form As New Form1()
        opened.Add(form)
        ' ended stays True only if Application.Run returns before the guard fires. After 10
        ' seconds the tick clears it and closes the form, so a form that does not exit fails the
        ' test instead of hanging it.
        Dim ended = True
        Using guard As New Timer With {.Interval = 10000}
            AddHandler guard.Tick, Sub()
                                       ended = False
                                       form.Close()
                                   End Sub
            ' The tap waits for Shown so that the click lands while Application.Run's message loop
            ' is running.
            AddHandler form.Shown, Sub() Tap(form.UiListItem1)
            guard.Start()
            ' Run shows the form itself, so Start, which would call Show first, is not used here.
            Application.Run(form)
        End Using

        Assert.True(ended)
    End Sub

    <Fact>
    Public Sub InfoItemOpensTheInfoPageAndItsPicturesGoBack()
        Dim form = Start("it")

        ' The form opens on TabPage2, so each back picture must first move to TabPage1.
        ' UiListItem2 must then bring TabPage2 back before the next picture is tried.
        For Each back In {form.UiPictureBox3, form.UiPictureBox1}
            Tap(back)
            Assert.True(form.TabPage1.Visible)
            Assert.False(form.TabPage2.Visible)
            Tap(form.UiListItem2)
            Assert.True(form.TabPage2.Visible)
            Assert.False(form.TabPage1.Visible)
        Next
    End Sub

    <Fact>
    Public Sub LanguageChoiceIsSavedAppliedAndThereAtTheNextStart()
        Dim form = Start("it")
        Tap(form.UiListItem3)
        Assert.True(form.TabPage3.Visible)
        Tap(form.UiPictureBox4)
        Assert.True(form.TabPage1.Visible)
        Assert.Equal("LINGUA", form.UiListItem3.Text)

        ' Reopening the language page and choosing UiRadioButton3 must save exactly "fr", retitle
        ' the menu item and return to TabPage1.
        Tap(form.UiListItem3)
        Tap(form.UiRadioButton3)

        Assert.Equal("fr", File.ReadAllText(Path.Combine(folder, "set.txt")))
        Assert.Equal("LANGUE", form.UiListItem3.Text)
        Assert.True(form.UiRadioButton3.Checked)
        Assert.False(form.UiRadioButton1.Checked)
        Assert.True(form.TabPage1.Visible)
        ' There is no SaveCode here: the second form must read the "fr" that the first one wrote.
        Dim again As New Form1()
        opened.Add(again)
        again.Show()
        Assert.Equal("Fermez l'application", again.UiListItem1.SecondaryText)
        Assert.True(again.UiRadioButton3.Checked)
    End Sub

    <Fact>
    Public Sub DoughItemShowsItsPhotoAndTitle()
        ' "in" is the English code, as the English title here and the pepper test show. ric must
        ' hold the recipe key that the tap chose.
        Dim form = Start("in")

        Tap(form.UiListItem4)

        Assert.True(form.TabPage4.Visible)
        Assert.NotNull(form.UiPictureBox5.BackgroundImage)
        Assert.Equal("Mixing", form.UiLabel3.Text)
        Assert.Equal("imp", form.ric)
    End Sub

    <Fact>
    Public Sub EachPizzaAndHistoryItemShowsItsPhotoAndTitleAndPicture6GoesBack()
        Dim form = Start("te")

        ' Items 5 to 24 are looked up by name. Each tap must swap in a different image and leave a
        ' key in ric whose .jpg exists in the run folder. UiPictureBox6 must then return to the
        ' menu before the next item is tried.
        For number = 5 To 24
            Dim item = form.UiList1.Controls("UiListItem" & number)
            Dim before = form.UiPictureBox5.BackgroundImage
            Tap(item)
            Assert.True(form.TabPage4.Visible, item.Name)
            Assert.NotSame(before, form.UiPictureBox5.BackgroundImage)
            Assert.True(File.Exists(Path.Combine(folder, form.ric & ".jpg")), item.Name)
            Tap(form.UiPictureBox6)
            Assert.True(form.TabPage1.Visible, item.Name)
        Next
        ' After the loop, item 19 is tapped once more to check its German title under the code
        ' "te".
        Tap(form.UiListItem19)
        Assert.Equal("Pizza mit Thunfisch und Zwiebeln", form.UiLabel3.Text)
    End Sub

    <Fact>
    Public Sub TappingThePhotoShowsItsRecipeAndXHidesIt()
        Dim form = Start("it")
        Tap(form.UiListItem5)

        ' Once a pizza is chosen, tapping its photo opens Panel1 with the recipe, and UiButton1
        ' must hide it again.
        Tap(form.UiPictureBox5)
        Assert.True(form.Panel1.Visible)
        Assert.Contains("Pomodoro fresco - 400 g", form.TextBox1.Text)

        Tap(form.UiButton1)
        Assert.False(form.Panel1.Visible)
    End Sub

    <Fact>
    Public Sub EnglishPepperRecipeListsEachPepperOnItsOwnLine()
        Dim form = Start("in")
        Tap(form.UiListItem10)

        Tap(form.UiPictureBox5)

        ' The expected lines are joined by vbCrLf, the break a multiline TextBox shows as separate
        ' lines.
        Assert.Contains("Yellow pepper - 2" & vbCrLf & "Red pepper - 2" & vbCrLf & "Green pepper - 2" & vbCrLf & "Salt", form.TextBox1.Text)
    End Sub

    <Theory>
    <InlineData(1, "it", "LINGUA")>
    <InlineData(2, "in", "LANGUAGE")>
    <InlineData(4, "sp", "IDIOMA")>
    <InlineData(5, "te", "SPRACHE")>
    Public Sub EachLanguageButtonSavesAndAppliesItsOwnCode(number As Integer, code As String, title As String)
        ' Starting from "fr" leaves UiRadioButton3 checked, so each case shows that another button
        ' saves its own code and unchecks that one. Button 3 itself is covered by the language
        ' test above.
        Dim form = Start("fr")
        Tap(form.UiListItem3)

        Tap(form.TabPage3.Controls("UiRadioButton" & number))

        Assert.Equal(code, File.ReadAllText(Path.Combine(folder, "set.txt")))
        Assert.Equal(title, form.UiListItem3.Text)
        Assert.True(DirectCast(form.TabPage3.Controls("UiRadioButton" & number), RadioButton).Checked)
        Assert.False(form.UiRadioButton3.Checked)
        Assert.True(form.TabPage1.Visible)
    End Sub

    <Theory>
    <InlineData("xx")>
    <InlineData("")>
    Public Sub UnknownOrEmptyCodeLeavesTheDesignedTexts(code As String)
        ' Both an unknown code and an empty file must leave the designer's Italian texts in place,
        ' with UiRadioButton1 the only one checked and UiListItem5 without secondary text.
        Dim form = Start(code)

        Assert.Equal("ESCI", form.UiListItem1.Text)
        Assert.Equal("Chiude l'applicazione", form.UiListItem1.SecondaryText)
        Assert.Equal("", form.UiListItem5.SecondaryText)
        Assert.True(form.UiRadioButton1.Checked)
        Assert.False(form.UiRadioButton2.Checked Or form.UiRadioButton3.Checked Or form.UiRadioButton4.Checked Or form.UiRadioButton5.Checked)
    End Sub

    <Fact>
    Public Sub MissingPhotoThrowsAndLeavesThePreviousTitleAndRecipeKey()
        Dim form = Start("it")
        Tap(form.UiListItem5)
        Dim photo = form.UiPictureBox5.BackgroundImage
        ' A new random folder under the temp path holds no photos, so pointing form.dir at it
        ' makes the next item's picture fail to load.
        emptyFolder = Directory.CreateDirectory(Path.Combine(Path.GetTempPath(), Path.GetRandomFileName())).FullName
        form.dir = emptyFolder

        Assert.ThrowsAny(Of Exception)(Sub() Tap(form.UiListItem6))

        ' The test requires that the failed tap leaves the photo, title and ric that UiListItem5
        ' set, with none of them changed.
        Assert.Same(photo, form.UiPictureBox5.BackgroundImage)
        Assert.Equal("Pizza Margherita", form.UiLabel3.Text)
        Assert.Equal("mar", form.ric)
    End Sub

    <Fact>
    Public Sub UnknownCodeKeepsTheOldTitleAndRecipeText()
        Dim form = Start("it")
        Tap(form.UiListItem5)
        Tap(form.UiPictureBox5)
        Dim recipe = form.TextBox1.Text
        ' Closing the panel first makes the later Visible check depend on the second photo tap.
        Tap(form.UiButton1)
        ' lin is changed to an unknown code after start. Item 6 must then still open its page and
        ' recipe panel, but keep the Margherita title and the earlier recipe text.
        form.lin = "xx"

        Tap(form.UiListItem6)
        Tap(form.UiPictureBox5)

        Assert.Equal("Pizza Margherita", form.UiLabel3.Text)
        Assert.True(form.Panel1.Visible)
        Assert.Equal(recipe, form.TextBox1.Text)
    End Sub
End Class
