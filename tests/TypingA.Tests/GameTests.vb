''' <summary>Starting, playing and stopping a game from the start screen.</summary>
Public Class GameTests
    ''' <summary>
    ''' All five groups are checked with their first row, in Game mode with the hint and the timer
    ''' on. Letters joins the rows in group order, and Types holds the key for each letter, so あいうえお
    ''' and アイウエオ both type as 3e456. HintLetters gives seven stars for upper case, ＡＢＣＤＥＦＧ for
    ''' lower case, ten stars for the digits and hiragana, and あいうえお for katakana.
    ''' </summary>
    <Fact>
    Public Sub StartingAGameHandsTheCheckedRowsToTheGame()
        ResetSettings()
        Dim gs As GameSelection = Nothing
        Dim startVisible As Boolean = True
        Using start As frmStart = OpenStart()
            start.chkAlphaU.Checked = True
            start.chkAlphaU_1.Checked = True
            start.chkAlphaL.Checked = True
            start.chkAlphaL_1.Checked = True
            start.chk123.Checked = True
            start.chk123_1.Checked = True
            start.chkHira.Checked = True
            start.chkHira_1.Checked = True
            start.chkKata.Checked = True
            start.chkKata_1.Checked = True
            start.rdoDisplay_Game.Checked = True
            start.chkShowHint.Checked = True
            start.chkTimeAttack.Checked = True
            StartGame(start, Sub(g)
                                 gs = g.GS
                                 ' This is read while the game is open: the start screen must be
                                 ' hidden then and shown again once the game closes.
                                 startVisible = start.Visible
                             End Sub)
            Assert.False(startVisible)
            Assert.True(start.Visible)
        End Using
        Assert.Equal("ＡＢＣＤＥＦＧａｂｃｄｅｆｇ１２３４５あいうえおアイウエオ", gs.Letters)
        Assert.Equal("ABCDEFGabcdefg123453e4563e456", gs.Types)
        Assert.Equal("*******ＡＢＣＤＥＦＧ**********あいうえお", gs.HintLetters)
        Assert.Equal(GameSelection.GameModeEnum.Game, gs.GameMode)
        Assert.True(gs.HintSpecified)
        Assert.True(gs.TimeAttack)
        ' ResetSettings points the picture folder at a folder holding one picture.
        Assert.Equal(1, gs.ImageFiles.Length)
        ' Starting a game saves the choices, with Game mode stored as 1.
        Assert.Equal("1", Settings.AlphaL_1)
        Assert.Equal("1", Settings.GameMode)
    End Sub

    ''' <summary>
    ''' A group box with none of its rows checked gives no letters: the one window that opens is not
    ''' the game, the start screen stays shown and nothing is saved, so GameMode stays 0 even though
    ''' Game was picked.
    ''' </summary>
    <Fact>
    Public Sub NothingCheckedOpensNoGameAndSavesNothing()
        ResetSettings()
        Using start As frmStart = OpenStart()
            start.rdoDisplay_Game.Checked = True
            start.chkAlphaU.Checked = True
            Dim opened As List(Of Form) = StartGame(start, Sub(g)
                                                           End Sub)
            Assert.Equal(1, opened.Count)
            Assert.IsNotType(Of frmGame)(opened(0))
            Assert.True(start.Visible)
        End Using
        Assert.Equal("0", Settings.GameMode)
        Assert.Equal("0", Settings.AlphaU)
    End Sub

    ''' <summary>
    ''' In order, the lower-case row starts at full-width ａ with hint Ａ. A wrong key x leaves the
    ''' letter in place, while A in upper case is taken for ａ and moves on to ｂ with hint Ｂ.
    ''' </summary>
    <Fact>
    Public Sub InOrderTheRightKeyInAnyCaseShowsTheNextLetterWithItsHint()
        ResetSettings()
        Settings.AlphaL = "1"
        Settings.AlphaL_1 = "1"
        Settings.ShowHintLetter = "1"
        Using start As frmStart = OpenStart()
            StartGame(start, Sub(g)
                                 Assert.Equal("ａ", g.lblMainLetter.Text)
                                 Assert.Equal("Ａ", g.lblHintLetter.Text)
                                 Assert.True(g.lblHintLetter.Visible)
                                 Assert.NotNull(g.PictureBox1.Image)
                                 Press(g, "x"c)
                                 Assert.Equal("ａ", g.lblMainLetter.Text)
                                 Press(g, "A"c)
                                 Assert.Equal("ｂ", g.lblMainLetter.Text)
                                 Assert.Equal("Ｂ", g.lblHintLetter.Text)
                                 Press(g, "b"c)
                                 Assert.Equal("ｃ", g.lblMainLetter.Text)
                             End Sub)
        End Using
    End Sub

    ''' <summary>
    ''' With GameMode 1 the five digits come in some order; each shown letter is answered with its
    ''' key, and after the fifth key the game has closed itself. Sorting the shown letters gives
    ''' １２３４５ once each, and ImageIndex has moved from 0 to 1.
    ''' </summary>
    <Fact>
    Public Sub ShuffledShowsEveryLetterOnceAndTheLastKeyEndsTheGame()
        ResetSettings()
        Settings.GameMode = "1"
        Settings.Numeric = "1"
        Settings.Numeric_1 = "1"
        Util.ImageIndex = 0
        Dim shown As New List(Of String)
        Dim ended As Boolean
        Using start As frmStart = OpenStart()
            StartGame(start, Sub(g)
                                 For i As Integer = 1 To 5
                                     shown.Add(g.lblMainLetter.Text)
                                     ' StrConv to narrow turns a full-width digit such as １ into
                                     ' 1, the key the player types.
                                     Press(g, StrConv(g.lblMainLetter.Text, VbStrConv.Narrow)(0))
                                 Next
                                 ended = g.IsDisposed
                             End Sub)
            Assert.True(start.Visible)
        End Using
        shown.Sort()
        Assert.Equal("１２３４５", String.Join("", shown))
        Assert.True(ended)
        Assert.Equal(1, Util.ImageIndex)
    End Sub

    ''' <summary>
    ''' The timer is stopped so only the raised ticks count: 754 ticks give 01:15.4, so each tick
    ''' adds a tenth of a second, and 75.4 seconds is one minute and 15.4 seconds.
    ''' </summary>
    <Fact>
    Public Sub TimerShowsTenthsOfASecond()
        ResetSettings()
        Settings.TimeAttack = "1"
        Settings.Numeric = "1"
        Settings.Numeric_1 = "1"
        Dim text As String = Nothing
        Using start As frmStart = OpenStart()
            StartGame(start, Sub(g)
                                 Assert.True(g.lblErapsedTime.Visible)
                                 g.Timer1.Enabled = False
                                 For i As Integer = 1 To 754
                                     Raise(g.Timer1, "OnTick", EventArgs.Empty)
                                 Next
                                 text = g.lblErapsedTime.Text
                             End Sub)
        End Using
        Assert.Equal("01:15.4", text)
    End Sub

    ''' <summary>
    ''' Ctrl+Shift+X pressed during play closes the game, and the start screen is shown again.
    ''' </summary>
    <Fact>
    Public Sub CtrlShiftXStopsTheGame()
        ResetSettings()
        Settings.Numeric = "1"
        Settings.Numeric_1 = "1"
        Dim stopped As Boolean
        Using start As frmStart = OpenStart()
            StartGame(start, Sub(g)
                                 Raise(g, "OnKeyDown", New KeyEventArgs(Keys.X Or Keys.Control Or Keys.Shift))
                                 stopped = g.IsDisposed
                             End Sub)
            Assert.True(stopped)
            Assert.True(start.Visible)
        End Using
    End Sub

    ''' <summary>
    ''' The saved font sets the main letter at 300 points; the hint letter takes the same family at
    ''' 50.25 points.
    ''' </summary>
    <Fact>
    Public Sub TheSavedFontIsUsedInTheNextGame()
        ResetSettings()
        Settings.Numeric = "1"
        Settings.Numeric_1 = "1"
        Settings.ShowHintLetter = "1"
        Settings.Config_Font = New Font(FontFamily.GenericSerif, 300)
        Using start As frmStart = OpenStart()
            StartGame(start, Sub(g)
                                 Assert.Equal(FontFamily.GenericSerif.Name, g.lblMainLetter.Font.Name)
                                 Assert.Equal(300.0F, g.lblMainLetter.Font.Size)
                                 Assert.Equal(FontFamily.GenericSerif.Name, g.lblHintLetter.Font.Name)
                                 Assert.Equal(50.25F, g.lblHintLetter.Font.Size)
                             End Sub)
        End Using
    End Sub
End Class
