''' <summary>The settings dialog, and the Util rules that it and the game rest on.</summary>
Public Class ConfigTests
    ''' <summary>
    ''' A stored sound path that points at an existing file is shown unchanged, while one naming a
    ''' file that was never created is replaced by the default name; the wait of 45 lies outside one
    ''' to thirty, so the box shows 10.
    ''' </summary>
    <Fact>
    Public Sub DialogShowsTheStoredValuesAndTheDefaultsForInvalidOnes()
        ResetSettings()
        ' PictureFolder writes real files, so a.png exists on disk and the OK sound path built
        ' from it counts as present.
        Dim folder As String = PictureFolder("a.png")
        Settings.Config_SEOKFilename = IO.Path.Combine(folder, "a.png")
        Settings.Config_SEClearFilename = IO.Path.Combine(folder, "missing.mp3")
        Settings.Config_ImageFolderPath = folder
        Settings.Config_WaitAfterClear = "45"
        Using f As New frmConfig()
            f.Show()
            Assert.Equal(IO.Path.Combine(folder, "a.png"), f.txtSEOk.Text)
            Assert.Equal(Util.DEFAULT_SE_CLEAR_FILENAME, f.txtSEClear.Text)
            Assert.Equal(folder, f.txtImagePath.Text)
            Assert.Equal(10D, f.numClearWait.Value)
            Assert.EndsWith("user.config", f.txtConfigPath.Text)
        End Using
    End Sub

    ''' <summary>
    ''' The OK box names an existing file and the clear box names one that was never created; after
    ''' two clicks on the OK listen button its loaded flag must still be true, and the clear flag
    ''' must stay false.
    ''' </summary>
    <Fact>
    Public Sub ListeningOpensTheSoundOnlyWhereTheFileExists()
        ResetSettings()
        Dim folder As String = PictureFolder("a.png")
        Using f As New frmConfig()
            f.Show()
            f.txtSEOk.Text = IO.Path.Combine(folder, "a.png")
            f.txtSEClear.Text = IO.Path.Combine(folder, "missing.mp3")
            f.btnSEOkListening.PerformClick()
            f.btnSEOkListening.PerformClick()
            f.btnSEClearListening.PerformClick()
            Assert.True(CBool(Field(f, "_seOKLoaded")))
            Assert.False(CBool(Field(f, "_seClearLoaded")))
        End Using
    End Sub

    ''' <summary>
    ''' Each pair is a text box and its browse button, tried in turn; WhileOpen's handler closes
    ''' whatever opens at once, so nothing is chosen and the box must stay empty.
    ''' </summary>
    <Fact>
    Public Sub BrowsingFromAnEmptyBoxOpensTheSeFolder()
        ResetSettings()
        Using f As New frmConfig()
            f.Show()
            For Each pair In {Tuple.Create(f.txtSEOk, f.btnSEOkSelect), Tuple.Create(f.txtSEClear, f.btnSEClearSelect)}
                pair.Item1.Text = ""
                Assert.Single(WhileOpen(Sub() pair.Item2.PerformClick(), Sub(d) d.Close()))
                Assert.EndsWith("\se", f.OpenFileDialog1.InitialDirectory)
                Assert.Equal("", pair.Item1.Text)
            Next
        End Using
    End Sub

    ''' <summary>
    ''' The settings dialog is opened from the start screen's menu and confirmed with OK, then a
    ''' game is started so that its picture list shows whether the new folder was taken up.
    ''' </summary>
    <Fact>
    Public Sub OkSavesTheBoxesAndTheNextGameUsesTheNewPictures()
        ResetSettings()
        Dim folder As String = PictureFolder("b1.png", "b2.png")
        Dim files As String() = Nothing
        Using start As frmStart = OpenStart()
            Dim opened As List(Of Form) = WhileOpen(Sub() start.設定ToolStripMenuItem.PerformClick(),
                                                    Sub(f)
                                                        Dim config As frmConfig = CType(f, frmConfig)
                                                        config.txtImagePath.Text = folder
                                                        config.numClearWait.Value = 3
                                                        config.btnOK.PerformClick()
                                                    End Sub)
            Assert.Single(opened)
            start.chk123.Checked = True
            start.chk123_1.Checked = True
            StartGame(start, Sub(g) files = g.GS.ImageFiles)
        End Using
        ' Reload rereads the persisted settings, so the asserts below check what was saved rather
        ' than values held in memory.
        Settings.Reload()
        Assert.Equal(folder, Settings.Config_ImageFolderPath)
        Assert.Equal("3", Settings.Config_WaitAfterClear)
        Assert.Equal({"b1.png", "b2.png"}, files.Select(Function(p) IO.Path.GetFileName(p)).OrderBy(Function(n) n))
    End Sub

    ''' <summary>
    ''' Cancel must leave the stored folder as ResetSettings set it, so the next game still shows
    ''' only one.png.
    ''' </summary>
    <Fact>
    Public Sub CancelKeepsTheOldValues()
        ResetSettings()
        Dim before As String = Settings.Config_ImageFolderPath
        Dim files As String() = Nothing
        Using start As frmStart = OpenStart()
            WhileOpen(Sub() start.設定ToolStripMenuItem.PerformClick(),
                      Sub(f)
                          Dim config As frmConfig = CType(f, frmConfig)
                          config.txtImagePath.Text = PictureFolder("c1.png", "c2.png")
                          config.btnCancel.PerformClick()
                      End Sub)
            start.chk123.Checked = True
            start.chk123_1.Checked = True
            StartGame(start, Sub(g) files = g.GS.ImageFiles)
        End Using
        Assert.Equal(before, Settings.Config_ImageFolderPath)
        Assert.Equal(IO.Path.Combine(before, "one.png"), files.Single())
    End Sub

    ''' <summary>
    ''' Files whose extension is bmp, jpg, jpeg, gif or png in any case are kept and f.txt is
    ''' dropped; mounting also puts ImageIndex back from 3 to 0. A folder with no picture opens one
    ''' window, which the handler closes, and the call yields Nothing.
    ''' </summary>
    <Fact>
    Public Sub PictureListKeepsPicturesInAnyCaseAndStartsTheTurnAgain()
        ResetSettings()
        Settings.Config_ImageFolderPath = PictureFolder("a.BMP", "b.jpg", "c.JPEG", "d.gif", "e.Png", "f.txt")
        Util.ImageIndex = 3
        Dim files As String() = Util.MountImageFolderPath()
        Assert.Equal({"a.BMP", "b.jpg", "c.JPEG", "d.gif", "e.Png"}, files.Select(Function(p) IO.Path.GetFileName(p)).OrderBy(Function(n) n))
        Assert.Equal(0, Util.ImageIndex)

        Settings.Config_ImageFolderPath = PictureFolder("f.txt")
        Dim opened As List(Of Form) = WhileOpen(Sub() files = Util.MountImageFolderPath(), Sub(f) f.Close())
        Assert.Null(files)
        Assert.Single(opened)
    End Sub

    ''' <summary>
    ''' An empty value falls back to 10. Passing False returns the stored 45 unchecked; True checks
    ''' the range and gives 10, and the second argument decides whether that 10 is written back. 2.5
    ''' becomes 2 and 3.5 becomes 4, so halves round to the even neighbour.
    ''' </summary>
    <Fact>
    Public Sub WaitFallsBackOutsideOneToThirtyAndRoundsHalfToEven()
        Settings.Config_WaitAfterClear = ""
        Assert.Equal(10, Util.GetConfigValue_WaitAfterClear(True))
        Settings.Config_WaitAfterClear = "45"
        Assert.Equal(45, Util.GetConfigValue_WaitAfterClear(False))
        Assert.Equal(10, Util.GetConfigValue_WaitAfterClear(True, False))
        Assert.Equal("45", Settings.Config_WaitAfterClear)
        Assert.Equal(10, Util.GetConfigValue_WaitAfterClear(True, True))
        Assert.Equal("10", Settings.Config_WaitAfterClear)
        Settings.Config_WaitAfterClear = "2.5"
        Assert.Equal(2, Util.GetConfigValue_WaitAfterClear(True))
        Settings.Config_WaitAfterClear = "3.5"
        Assert.Equal(4, Util.GetConfigValue_WaitAfterClear(True))
    End Sub

    ''' <summary>
    ''' With False the stored sound path comes back unchecked; True, True replaces the missing file
    ''' with the default and stores it. A missing folder gives the default folder. The MCI open text
    ''' adds type mpegvideo for an mp3 in any case and no type for a wav.
    ''' </summary>
    <Fact>
    Public Sub SoundAndFolderFallBackToTheDefaults()
        Settings.Config_SEOKFilename = "/no/such/ok.wav"
        Assert.Equal("/no/such/ok.wav", Util.GetConfigValue_SEOKFilename(False))
        Assert.Equal(Util.DEFAULT_SE_OK_FILENAME, Util.GetConfigValue_SEOKFilename(True, True))
        Assert.Equal(Util.DEFAULT_SE_OK_FILENAME, Settings.Config_SEOKFilename)
        Settings.Config_ImageFolderPath = "/no/such/folder"
        Assert.Equal(Util.DEFAULT_IMAGEFOLDERPATH, Util.GetConfigValue_ImageFolderPath(True))
        Assert.Equal("open ""a.MP3"" type mpegvideo alias ok", Util.EditSEOpenText("a.MP3", "ok"))
        Assert.Equal("open ""b.wav"" alias clear", Util.EditSEOpenText("b.wav", "clear"))
    End Sub
End Class
