''' <summary>
''' Drives Form1 as a user does: the form is shown, text is typed into a box and Enter is
''' pressed, which raises the KeyPress event that Form1 handles. A message box is kept in
''' dialog and closed by a timer, which ticks only in the message box's own loop.
''' </summary>
Public Class Form1Tests
    Implements IDisposable

    ''' <summary>
    ''' xUnit builds a new instance of this class for each test, so every test gets a freshly shown
    ''' form in its starting state.
    ''' </summary>
    Private ReadOnly form As New Form1()
    ''' <summary>
    ''' The timer ticks only while a message loop runs, so it fires during a message box's modal
    ''' loop.
    ''' </summary>
    Private ReadOnly closer As New Timer() With {.Interval = 200}
    Private dialog As Form

    Public Sub New()
        form.Show()
        AddHandler closer.Tick, Sub()
                                    ' While a message box is up, it is the newest entry in
                                    ' OpenForms; closing it ends its loop so the key handler can
                                    ' return.
                                    dialog = Application.OpenForms(Application.OpenForms.Count - 1)
                                    dialog.Close()
                                End Sub
        ' Started here so it is already running when a handler opens a message box.
        closer.Start()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        closer.Dispose()
        form.Dispose()
    End Sub

    Private Function Find(ByVal name As String) As Control
        ' Searches nested controls too, since the boxes sit inside tab pages; a wrong name finds
        ' nothing and indexing (0) throws.
        Return form.Controls.Find(name, True)(0)
    End Function

    Private Sub TypeAndEnter(ByVal box As String, ByVal text As String)
        Dim target As Control = Find(box)
        ' The text is set directly, so only the Enter key event is raised, not one per typed
        ' character.
        target.Text = text
        ' OnKeyPress is protected, so it is reached through reflection; ChrW(Keys.Enter) is
        ' character 13.
        GetType(Control).GetMethod("OnKeyPress", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance) _
            .Invoke(target, New Object() {New KeyPressEventArgs(ChrW(Keys.Enter))})
    End Sub

    <Fact>
    Public Sub StartShowsTitleTwoTabsAndShowaChecked()
        Assert.Equal("Nengo 和暦西暦相互変換", form.Text)
        Assert.Equal(2, CType(Find("tabControl"), TabControl).TabCount)
        Assert.True(CType(Find("showaRadioButton"), RadioButton).Checked)
    End Sub

    <Fact>
    Public Sub WarekiToSeirekiGivesYearAndYearsAgo()
        TypeAndEnter("wyyTextBox", "50")
        Assert.Equal("1975年", Find("zSeirekiTextBox").Text)
        ' Expected years-ago depends on today's year, e.g. run in 2025 it is 50.
        Assert.Equal((Today.Year - 1975).ToString(), Find("wsNenMae").Text)

        ' With Showa checked from the start, 元 means its first year, 1926.
        TypeAndEnter("wyyTextBox", "元")
        Assert.Equal("1926年", Find("zSeirekiTextBox").Text)
        Assert.Equal((Today.Year - 1926).ToString(), Find("wsNenMae").Text)
    End Sub

    <Fact>
    Public Sub SeirekiToWarekiGivesEraYearAndYearsAgo()
        TypeAndEnter("syyTextBox", "1975")
        Assert.Equal("昭和50年", Find("zWarekiTextBox").Text)
        Assert.Equal((Today.Year - 1975).ToString(), Find("swNenMae").Text)

        TypeAndEnter("syyTextBox", "1926")
        Assert.Equal("大正15年（昭和元年）", Find("zWarekiTextBox").Text)
        Assert.Equal((Today.Year - 1926).ToString(), Find("swNenMae").Text)
    End Sub

    <Theory>
    <InlineData("meijiRadioButton", "1868年")>
    <InlineData("taishoRadioButton", "1912年")>
    <InlineData("heiseiRadioButton", "1989年")>
    Public Sub EachEraCountsFromItsFirstYear(ByVal era As String, ByVal expected As String)
        CType(Find(era), RadioButton).Checked = True
        TypeAndEnter("wyyTextBox", "元")
        Assert.Equal(expected, Find("zSeirekiTextBox").Text)
    End Sub

    <Theory>
    <InlineData("1868", "明治元年")>
    <InlineData("1900", "明治33年")>
    <InlineData("1912", "明治45年（大正元年）")>
    <InlineData("1920", "大正9年")>
    <InlineData("1989", "昭和64年（平成元年）")>
    <InlineData("2019", "平成31年")>
    Public Sub EachWesternYearFallsInItsEra(ByVal year As String, ByVal expected As String)
        TypeAndEnter("syyTextBox", year)
        Assert.Equal(expected, Find("zWarekiTextBox").Text)
    End Sub

    <Fact>
    Public Sub YearBefore1868ShowsMessageAndClearsField()
        TypeAndEnter("syyTextBox", "1867")
        ' Only a timer tick sets dialog, so non-null proves a window opened while Enter was
        ' handled.
        Assert.NotNull(dialog)
        Assert.NotSame(form, dialog)
        Assert.Equal("", Find("syyTextBox").Text)
        Assert.Equal("", Find("zWarekiTextBox").Text)
    End Sub
End Class
