''' <summary>The start screen: saved choices, row groups and quitting.</summary>
Public Class StartTests
    ''' <summary>
    ''' Saved strings of 1 and 0 set the checks; a row of an unchecked group keeps its check but is
    ''' disabled, while a row of a checked group is enabled.
    ''' </summary>
    <Fact>
    Public Sub StartShowsTheSavedChoices()
        ResetSettings()
        Settings.GameMode = "1"
        Settings.ShowHintLetter = "0"
        Settings.TimeAttack = "1"
        Settings.AlphaU_2 = "1"
        Settings.Hira = "1"
        Settings.Hira_3 = "1"
        Using start As frmStart = OpenStart()
            Assert.True(start.rdoDisplay_Game.Checked)
            Assert.False(start.chkShowHint.Checked)
            Assert.True(start.chkTimeAttack.Checked)
            Assert.False(start.chkAlphaU.Checked)
            Assert.True(start.chkAlphaU_2.Checked)
            Assert.False(start.chkAlphaU_2.Enabled)
            Assert.True(start.chkHira_3.Checked)
            Assert.True(start.chkHira_3.Enabled)
        End Using
    End Sub

    ''' <summary>
    ''' Unchecking a group disables all its rows, and checking it again enables them, leaving row 2
    ''' checked and row 1 unchecked as saved.
    ''' </summary>
    <Fact>
    Public Sub UncheckingAGroupDisablesItsRowsAndKeepsTheirChecks()
        ResetSettings()
        Settings.Kata = "1"
        Settings.Kata_2 = "1"
        Using start As frmStart = OpenStart()
            start.chkKata.Checked = False
            Assert.False(start.chkKata_1.Enabled)
            Assert.False(start.chkKata_9.Enabled)
            start.chkKata.Checked = True
            Assert.True(start.chkKata_9.Enabled)
            Assert.True(start.chkKata_2.Checked)
            Assert.False(start.chkKata_1.Checked)
        End Using
    End Sub

    ''' <summary>
    ''' Closing the start screen saves its choices, and Reload reads them back from storage.
    ''' </summary>
    <Fact>
    Public Sub QuittingSavesTheChoices()
        ResetSettings()
        Dim start As frmStart = OpenStart()
        start.rdoDisplay_Game.Checked = True
        start.chkShowHint.Checked = False
        start.chkTimeAttack.Checked = True
        start.chk123.Checked = True
        start.chk123_2.Checked = True
        start.Close()
        Settings.Reload()
        Assert.Equal("1", Settings.GameMode)
        Assert.Equal("0", Settings.ShowHintLetter)
        Assert.Equal("1", Settings.TimeAttack)
        Assert.Equal("1", Settings.Numeric)
        Assert.Equal("1", Settings.Numeric_2)
        ' Only row 2 was checked, so row 1 is saved as 0.
        Assert.Equal("0", Settings.Numeric_1)
    End Sub
End Class
