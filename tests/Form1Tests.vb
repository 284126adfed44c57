Imports System.Globalization
Imports System.Reflection
Imports System.Threading
Imports System.Windows.Forms
Imports WindowsApplication1
Imports Xunit

''' <summary>
''' Drives the real Form1 through its controls, found by name, as the program's start shows it.
''' </summary>
Public Class Form1Tests

    ''' <summary>
    ''' Result lines are checked as this prefix followed by the recommended size, so any change to
    ''' the form's caption text breaks every result assertion.
    ''' </summary>
    Private Const CzechLine As String = "Doporučená velikost tlumivky řady GARSAZO : "
    Private Const EnglishLine As String = "Recommended GARSAZO choke series size : "

    ' Worked by hand from vypocetUP: dmax = 0.75, dmin = 0.5, Lmax = 500, DIvystmin = 1.5,
    ' ILmaxUvstmin = 4.75, so WL = 0.5 * 500 * 4.75^2 = 5640.625 at 10 kHz.
    Private Shared ReadOnly UpInputs As String() = {"C3u=16", "C4u=11", "C5u=21", "C6u=39", "C7u=1", "C8u=2",
        "C9u=1", "C10u=1", "C11u=10", "H14u=100", "H15u=100", "H16u=50", "H17u=0,5"}

    ' Worked by hand from vypocetDOWN: dmax = 0.5, dmin = 0.25, Lmax = 375, DIvystmin = 2/3,
    ' ILmaxUvstmax = 2.5, so WL = 0.5 * 375 * 2.5^2 = 1171.875 at 10 kHz.
    Private Shared ReadOnly DownInputs As String() = {"C3d=16", "C4d=11", "C5d=21", "C6d=4", "C7d=2", "C8d=1",
        "C9d=1", "C10d=1", "C11d=10", "H14d=100", "H15d=100", "H16d=50", "H17d=0,5"}

    ''' <summary>
    ''' The culture is set before the form is built because Form1_Load reads it to pick the
    ''' language; Show raises Load, so captions and results are in place once this returns.
    ''' </summary>
    Private Shared Function Open(culture As String) As Form1
        Thread.CurrentThread.CurrentCulture = New CultureInfo(culture)
        Dim form As New Form1()
        form.Show()
        Return form
    End Function

    ''' <summary>
    ''' The search descends into nested controls such as tab pages, and Single throws when a name is
    ''' missing or occurs twice, so a renamed control fails loudly.
    ''' </summary>
    Private Shared Function Find(form As Form, name As String) As Control
        Return form.Controls.Find(name, True).Single()
    End Function

    ' Each pair is "name=text": the text goes into the named control, which recalculates its tab.
    Private Shared Sub Enter(form As Form, ParamArray pairs As String())
        For Each pair In pairs
            ' Splitting at the first "=" only keeps any later "=" in the text, and "C8u=" yields
            ' an empty text, which the empty-input test relies on.
            Dim parts = pair.Split({"="c}, 2)
            Find(form, parts(0)).Text = parts(1)
        Next
    End Sub

    Private Shared Sub Expect(form As Form, ParamArray pairs As String())
        For Each pair In pairs
            Dim name = pair.Split({"="c}, 2)(0)
            ' Comparing the whole "name=text" string makes a failure show which control differed,
            ' not just two bare values.
            Assert.Equal(pair, name & "=" & Find(form, name).Text)
        Next
    End Sub

    <Fact>
    Public Sub StartShowsResultsOnBothTabsInTheCulturesLanguage()
        ' Open resets the culture before each form, since the first form's Load leaves the thread
        ' at cs-CZ.
        Using form = Open("cs-CZ")
            Assert.Equal("Návrh tlumivky Up / Down akumulačního měniče", form.Text)
            Expect(form, "TabPage1=Vzestupný", "TabPage2=Sestupný", "C16u=334,9", "C16d=69,7",
                   "vyslU=" & CzechLine & "3-4", "vyslD=" & CzechLine & ">=4")
        End Using
        Using form = Open("en-US")
            Assert.Equal("Up / Down converter choke design", form.Text)
            ' The defaults' decimal commas read the same as under cs-CZ.
            Expect(form, "TabPage1=Up", "TabPage2=Down", "C16u=334,9", "C16d=69,7",
                   "vyslU=" & EnglishLine & "3-4", "vyslD=" & EnglishLine & ">=4")
        End Using
    End Sub

    <Fact>
    Public Sub UpTabDesignsTheChokeFromNewInputs()
        Using form = Open("cs-CZ")
            Enter(form, UpInputs)
            ' C23u is WL 5640.625 rounded to a whole number, and an energy above 1640 maps to the
            ' ">4" size.
            Expect(form, "C14u=0,75", "C15u=0,50", "C16u=500,0", "C17u=375,0", "C18u=1,500", "C19u=4,750",
                   "C20u=3,250", "C21u=3,000", "C22u=1,000", "C23u=5641", "C24u=4,023", "H22u=2000",
                   "H23u=9500", "H24u=251", "H25u=1194", "H26u=942", "L22u=8,09", "vyslU=" & CzechLine & ">4")
        End Using
    End Sub

    <Fact>
    Public Sub DownTabDesignsTheChokeFromNewInputs()
        Using form = Open("cs-CZ")
            Enter(form, DownInputs)
            ' WL 1171.875 shows as 1172, which lies between 750 and 1640, hence ">=4".
            Expect(form, "C14d=0,50", "C15d=0,25", "C16d=375,0", "C17d=250,0", "C18d=0,667", "C19d=2,333",
                   "C20d=1,667", "C21d=2,500", "C22d=1,500", "C23d=1172", "C24d=2,021", "H22d=3000",
                   "H23d=5000", "H24d=377", "H25d=628", "H26d=251", "L22d=2,04", "vyslD=" & CzechLine & ">=4")
        End Using
    End Sub

    <Fact>
    Public Sub UpInputsTakeDigitsCommaAndBackspaceOnly()
        Using form = Open("cs-CZ")
            ' OnKeyPress is protected, so it is reached by reflection; invoking it raises the
            ' control's KeyPress event and so runs the form's key filter.
            Dim onKeyPress = GetType(Control).GetMethod("OnKeyPress", BindingFlags.NonPublic Or BindingFlags.Instance)
            For Each key In {"7"c, ","c, ControlChars.Back, "a"c}
                Dim press As New KeyPressEventArgs(key)
                onKeyPress.Invoke(Find(form, "C3u"), {press})
                ' Only the letter must come back Handled, that is rejected; digit, comma and
                ' backspace pass through.
                Assert.Equal(key = "a"c, press.Handled)
            Next
        End Using
    End Sub

    <Fact>
    Public Sub LanguageMenuSwitchesCaptionsTooltipsAndChecks()
        Using form = Open("cs-CZ")
            Dim menu = form.ContextMenuStrip.Items
            ' ToolTip1 is not public, so it is read through reflection as a non-public instance
            ' property.
            Dim tips = CType(GetType(Form1).GetProperty("ToolTip1", BindingFlags.NonPublic Or BindingFlags.Instance) _
                .GetValue(form), ToolTip)
            menu("English").PerformClick()
            Assert.Equal("Up / Down converter choke design", form.Text)
            Expect(form, "TabPage1=Up", "TabPage2=Down", "Button1=Exit")
            Assert.Equal("Rated input voltage", tips.GetToolTip(Find(form, "C3u")))
            Assert.StartsWith(EnglishLine, Find(form, "vyslU").Text)
            Assert.True(CType(menu("English"), ToolStripMenuItem).Checked)
            Assert.False(CType(menu("Cesky"), ToolStripMenuItem).Checked)
            menu("Cesky").PerformClick()
            Assert.Equal("Návrh tlumivky Up / Down akumulačního měniče", form.Text)
            Expect(form, "TabPage1=Vzestupný", "TabPage2=Sestupný", "Button1=Konec")
            Assert.Equal("Jmenovité vstupní napětí", tips.GetToolTip(Find(form, "C3u")))
            Assert.StartsWith(CzechLine, Find(form, "vyslD").Text)
            Assert.True(CType(menu("Cesky"), ToolStripMenuItem).Checked)
            Assert.False(CType(menu("English"), ToolStripMenuItem).Checked)
            ' Clicking the already checked item again must leave it checked, so the items do not
            ' toggle.
            menu("Cesky").PerformClick()
            Assert.True(CType(menu("Cesky"), ToolStripMenuItem).Checked)
        End Using
    End Sub

    <Fact>
    Public Sub ExitButtonEndsTheProgram()
        ' form is assigned on the program thread and read here only after Join has returned.
        Dim form As Form1 = Nothing
        ' A separate thread running its own message loop mirrors the program's start; clicking
        ' Exit on Shown must end that loop.
        Dim program As New Thread(Sub()
                                      form = New Form1()
                                      AddHandler form.Shown, Sub() CType(Find(form, "Button1"), Button).PerformClick()
                                      Application.Run(form)
                                  End Sub) With {.IsBackground = True}
        program.Start()
        ' The time limit turns a loop that never ends into a failure instead of a hung run, and
        ' IsBackground keeps such a thread from holding the process open.
        Assert.True(program.Join(TimeSpan.FromSeconds(30)), "the message loop still runs")
        Assert.True(form.IsDisposed)
    End Sub

    ' On both tabs the ripple term cancels the frequency, so WL falls as 1/f and the frequency
    ' alone walks the energy to just below and just above each threshold.
    <Fact>
    Public Sub RecommendedSizeFollowsEachEnergyThresholdOnBothTabs()
        ' Band edges in ascending order; sizes has one more entry, so sizes(i) lies just below
        ' thresholds(i) and sizes(i + 1) just above it.
        Dim thresholds = {120, 175, 200, 380, 450, 600, 750, 1640}
        Dim sizes = {"1", "1-2", "2", "2-3", "3", "3-4", "4", ">=4", ">4"}
        Using form = Open("cs-CZ")
            Enter(form, UpInputs)
            Enter(form, DownInputs)
            ' Each constant is the worked WL times the frequency input of 10, so a frequency of
            ' constant / energy gives that energy; for Up and 119, C11u is 56406.25 / 119, about
            ' 474.0021, and the size must be "1".
            For Each page In {Tuple.Create("u", 56406.25), Tuple.Create("d", 11718.75)}
                For i = 0 To thresholds.Length - 1
                    For Each side In {-1, 1}
                        Dim energy = thresholds(i) + side
                        ' Four decimals keep the frequency's rounding error far below the one-unit
                        ' gap to the threshold, and the current cs-CZ culture writes the decimal
                        ' comma the inputs accept.
                        Enter(form, "C11" & page.Item1 & "=" & (page.Item2 / energy).ToString("0.0000"))
                        Expect(form, "vysl" & page.Item1.ToUpper() & "=" & CzechLine & sizes(i + If(side < 0, 0, 1)))
                    Next
                Next
            Next
        End Using
    End Sub

    <Fact>
    Public Sub EmptyOrUnparsableInputRaisesNothingAndKeepsTheOtherResults()
        Using form = Open("cs-CZ")
            Enter(form, UpInputs)
            Enter(form, DownInputs)
            ' One text is empty and one has a double comma; no exception may escape, both tabs'
            ' duty cycles must stay, and C16d must read 0,0.
            Enter(form, "C8u=", "C8d=1,,5")
            Expect(form, "C14u=0,75", "C15u=0,50", "C14d=0,50", "C15d=0,25", "C16d=0,0")
            Assert.StartsWith(CzechLine, Find(form, "vyslU").Text)
            Assert.StartsWith(CzechLine, Find(form, "vyslD").Text)
        End Using
    End Sub

    <Fact>
    Public Sub DownEnergyBoxStaysEmptyWhenTheEnergyRoundsToZero()
        Using form = Open("cs-CZ")
            Enter(form, DownInputs)
            ' Ten thousand times the worked frequency cuts WL to 11718.75 / 100000, about 0.117,
            ' which rounds to 0 so the box stays empty, and anything below 120 gives size "1".
            Enter(form, "C11d=100000")
            Expect(form, "C23d=", "vyslD=" & CzechLine & "1")
        End Using
    End Sub

End Class
