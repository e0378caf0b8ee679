' Drives the program's forms through their default instances (My.Forms), as the program opens them.
Public Class FormsTests
    Implements IDisposable

    ''' <summary>
    ''' The My.Forms default instance. Disposing it in Dispose lets the next access build a new
    ''' form, so each test should start from a fresh form.
    ''' </summary>
    Private ReadOnly main As FrmMain = Global.OblivionSkillDiary.My.Forms.FrmMain

    Public Sub New()
        ' Showing the form makes the buttons visible, which PerformClick needs before it raises a
        ' click.
        main.Show()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        main.Dispose()
    End Sub

    Private Function SkillUps() As Button()
        ' The three arrays line up by index: the button at position i updates the count and bonus
        ' labels at the same position.
        Return {main.Button1, main.Button2, main.Button3, main.Button4, main.Button5, main.Button6, main.Button7}
    End Function

    Private Function Counts() As Label()
        Return {main.lblstrcout, main.lblendcout, main.lblintcout, main.lblagicout, main.lblpercout, main.lblspdcout, main.lblwilcout}
    End Function

    Private Function Bonuses() As Label()
        Return {main.lblbonstr, main.lblbonend, main.lblbonint, main.lblbonagi, main.lblbonper, main.lblbonspd, main.lblbonwil}
    End Function

    ' Runs the action and returns "caption|text" of each message box that it shows, closing each
    ' one. The text is read from the field of Mono's message box form.
    Private Shared Function BoxesShownBy(action As Action) As List(Of String)
        Dim shown As New List(Of String)
        ' The UI timer ticks while the message box's modal loop is pumping messages, so it can
        ' read and close each box that the action opens.
        Dim timer As New Timer With {.Interval = 50}
        AddHandler timer.Tick,
            Sub()
                ' The ToList copy is taken before closing, because each Close removes the box from
                ' OpenForms while the loop runs.
                For Each box In Application.OpenForms.OfType(Of Form)().Where(Function(f) f.GetType().Name = "MessageBoxForm").ToList()
                    shown.Add(box.Text & "|" & box.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(box))
                    box.Close()
                Next
            End Sub
        timer.Start()
        action()
        ' Disposing stops the timer, so boxes shown after the action returns are not collected.
        timer.Dispose()
        Return shown
    End Function

    <Fact>
    Public Sub StartShowsNoIncreases()
        Assert.All(Counts(), Sub(l) Assert.Equal("0", l.Text))
        Assert.All(Bonuses(), Sub(l) Assert.Equal("+1", l.Text))
        Assert.Equal(0, main.barlvlprog.Value)
        Assert.Equal("0%", main.lbllvlprogress.Text)
    End Sub

    <Fact>
    Public Sub EachSkillUpReachesItsOwnAttribute()
        For i = 0 To 6
            ' Clicks add up across iterations, so only the attributes after i are checked for "0".
            SkillUps()(i).PerformClick()
            Assert.Equal("I", Counts()(i).Text)
            Assert.Equal("+2", Bonuses()(i).Text)
            Assert.All(Counts().Skip(i + 1), Sub(l) Assert.Equal("0", l.Text))
        Next
    End Sub

    <Fact>
    Public Sub SkillUpCountsInNumeralsStepsTheBonusAndWrapsAfterTen()
        Dim numerals = {"I", "II", "III", "IV", "V", "VI", "VII", "VIII", "IX", "X", "I"}
        Dim steps = {"+2", "+2", "+2", "+2", "+3", "+3", "+3", "+4", "+4", "+5", "+2"}
        For i = 0 To 10
            main.Button1.PerformClick()
            Assert.Equal(numerals(i) & " " & steps(i), main.lblstrcout.Text & " " & main.lblbonstr.Text)
        Next
    End Sub

    <Fact>
    Public Sub MajorSkillUpFillsTheBarAndTheEleventhStartsANewLevel()
        ' A skill up is made first, so the reset after the eleventh major skill up is seen
        ' clearing it to "0 +1".
        main.Button1.PerformClick()
        For i = 1 To 10
            main.cmdmajbtn.PerformClick()
            Assert.Equal(i * 10, main.barlvlprog.Value)
            Assert.Equal(i * 10 & "%", main.lbllvlprogress.Text)
        Next
        ' The eleventh major skill up empties the bar and starts a new level.
        main.cmdmajbtn.PerformClick()
        Assert.Equal(0, main.barlvlprog.Value)
        Assert.Equal("0%", main.lbllvlprogress.Text)
        Assert.Equal("0 +1", main.lblstrcout.Text & " " & main.lblbonstr.Text)
        main.Button1.PerformClick()
        main.cmdmajbtn.PerformClick()
        Assert.Equal("I 10%", main.lblstrcout.Text & " " & main.lbllvlprogress.Text)
    End Sub

    <Fact>
    Public Sub ResetClearsAttributesButKeepsTheLevelBar()
        main.Button1.PerformClick()
        main.Button7.PerformClick()
        ' With one major skill up, the bar sits at 10% before the reset.
        main.cmdmajbtn.PerformClick()
        main.ResetToolStripMenuItem.PerformClick()
        Assert.All(Counts(), Sub(l) Assert.Equal("0", l.Text))
        Assert.All(Bonuses(), Sub(l) Assert.Equal("+1", l.Text))
        Assert.Equal(10, main.barlvlprog.Value)
        Assert.Equal("10%", main.lbllvlprogress.Text)
        main.Button1.PerformClick()
        Assert.Equal("I", main.lblstrcout.Text)
    End Sub

    <Theory>
    <InlineData("9", "Look Out|Next SoR is Today")>
    <InlineData("5", "Informations|Next SoR is in 4 Days")>
    <InlineData("0", "Informations|Next SoR is in 1 Days")>
    Public Sub CalculateTellsWhenTheNextShadeComes(days As String, expected As String)
        ' Days 9 gives "Today" under "Look Out", 5 gives "in 4 Days", and 0 gives "in 1 Days".
        main.mnuSORCalc.PerformClick()
        Dim dialog = Global.OblivionSkillDiary.My.Forms.dlgSOR
        Assert.True(dialog.Visible)
        dialog.txtdays.Text = days
        ' The click runs inside BoxesShownBy so the message box it raises is captured and closed.
        Assert.Equal({expected}, BoxesShownBy(AddressOf dialog.cmdnumcalc.PerformClick))
        dialog.OK_Button.PerformClick()
        Assert.False(dialog.Visible)
    End Sub

    <Theory>
    <InlineData("abc", "warning|Input is not numeric. Please input numbers only")>
    <InlineData("70000", "warning|Input is out of range. Please input a number from 0 to 65535")>
    Public Sub UnusableDaysWarnAndSetTheBoxBackToZero(days As String, expected As String)
        main.mnuSORCalc.PerformClick()
        Dim dialog = Global.OblivionSkillDiary.My.Forms.dlgSOR
        ' The warning appears as soon as the text changes, not on calculate, and the box is set
        ' back to "0".
        Assert.Equal({expected}, BoxesShownBy(Sub() dialog.txtdays.Text = days))
        Assert.Equal("0", dialog.txtdays.Text)
        ' The reset "0" then calculates like an entered zero.
        Assert.Equal({"Informations|Next SoR is in 1 Days"}, BoxesShownBy(AddressOf dialog.cmdnumcalc.PerformClick))
        dialog.Close()
    End Sub

    <Fact>
    Public Sub AboutOpensABoxNamingTheProgramThatItsButtonCloses()
        main.AboutToolStripMenuItem.PerformClick()
        Dim about = Global.OblivionSkillDiary.My.Forms.AboutBox
        Assert.True(about.Visible)
        Assert.Contains("OblivionSkillDiary", about.lblproduct.Text)
        about.OK_Button.PerformClick()
        Assert.False(about.Visible)
    End Sub
End Class
