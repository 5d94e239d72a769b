''' <summary>
''' Start-up form that turns the player's checkbox choices into a GameSelection, runs frmGame
''' modally with it, and keeps every option in My.Settings. Parent checkboxes (chkAlphaU, chkAlphaL,
''' chk123, chkHira, chkKata) gate groups of child checkboxes held in private lists, and
''' MaskChildBox enables or disables a group whenever its parent changes. frmStart_Load must fill
''' those lists and the kana dictionaries before LoadSettings runs, because restoring parent states
''' can trigger MaskChildBox and Button1_Click later indexes the dictionaries. Settings are written
''' both when a game starts and when the form closes, and the image file list is reloaded after the
''' config dialog returns OK.
''' </summary>
Public Class frmStart

    Private _f As frmGame
    ''' <summary>
    ''' Child checkbox groups, filled once in frmStart_Load; the order in each list is the order in
    ''' which its entries are appended in Button1_Click.
    ''' </summary>
    Private _alphaUs As New List(Of CheckBox)
    Private _alphaLs As New List(Of CheckBox)
    Private _numeric As New List(Of CheckBox)
    Private _hiragana As New List(Of CheckBox)
    Private _katakana As New List(Of CheckBox)

    ''' <summary>
    ''' Map each kana child checkbox to the string passed as the third argument of
    ''' GameSelection.Append in place of the checkbox label; both dictionaries hold the same nine
    ''' strings in the same order, so hiragana box n and katakana box n share a value.
    ''' </summary>
    Private _dicHira As New Dictionary(Of CheckBox, String)
    Private _dicKata As New Dictionary(Of CheckBox, String)
    ''' <summary>
    ''' Image file list handed to each new game; set in frmStart_Load and replaced only when the
    ''' config dialog closes with OK.
    ''' </summary>
    Private _imageFiles As String()

    Private Sub Button1_Click(ByVal sender As System.Object, _
     ByVal e As System.EventArgs) Handles Button1.Click

        'ゲームせってー
        Dim gs As New GameSelection
        ' Only the Seq radio button is tested, so any state where it is unchecked yields Game
        ' mode.
        If rdoDisplay_Seq.Checked Then
            gs.GameMode = GameSelection.GameModeEnum.Seq
        Else
            gs.GameMode = GameSelection.GameModeEnum.Game
        End If

        '文字設定
        If chkAlphaU.Checked Then
            ' Child boxes are read only when their parent is checked, so a checked child under an
            ' unchecked parent adds nothing.
            For Each chk As CheckBox In _alphaUs
                If chk.Checked Then
                    ' The first argument is the full-width form of the label, for example "ABC"
                    ' becomes "ＡＢＣ". The label itself is kept unchanged as the third argument.
                    gs.Append(StrConv(chk.Text, VbStrConv.Wide), "", chk.Text)
                End If

            Next
        End If

        If chkAlphaL.Checked Then
            For Each chk As CheckBox In _alphaLs
                If chk.Checked Then
                    ' Lowercase entries also pass a full-width uppercase form as the second
                    ' argument. For a label of "abc" the call receives "ａｂｃ", "ＡＢＣ" and "abc".
                    gs.Append(StrConv(chk.Text, VbStrConv.Wide), StrConv(chk.Text, VbStrConv.Wide Or VbStrConv.Uppercase), chk.Text)
                End If

            Next
        End If

        If chk123.Checked Then
            For Each chk As CheckBox In _numeric
                If chk.Checked Then
                    gs.Append(StrConv(chk.Text, VbStrConv.Wide), "", chk.Text)
                End If

            Next
        End If

        If chkHira.Checked Then
            For Each chk As CheckBox In _hiragana
                If chk.Checked Then
                    ' Kana labels are passed unchanged, and the third argument comes from _dicHira
                    ' rather than the label; a box missing from the dictionary would throw
                    ' KeyNotFoundException.
                    gs.Append(chk.Text, "", _dicHira(chk))
                End If

            Next
        End If

        If chkKata.Checked Then
            For Each chk As CheckBox In _katakana
                If chk.Checked Then
                    ' The second argument is the label converted to hiragana by StrConv, for
                    ' example "アイウ" gives "あいう".
                    gs.Append(chk.Text, StrConv(chk.Text, VbStrConv.Hiragana), _dicKata(chk))
                End If

            Next
        End If

        ' With nothing selected, an information message is shown and the method returns before
        ' settings are saved or the form is hidden, so the player can change the choices.
        If gs.IsSelected = False Then
            MsgBox("もんだいの　はんいを　えらんでね。", MsgBoxStyle.Information)
            Return
        End If

        gs.HintSpecified = chkShowHint.Checked
        gs.TimeAttack = chkTimeAttack.Checked
        gs.ImageFiles = _imageFiles

        '設定を保存
        SaveSettings()

        ' Settings are already saved at this point, so they persist even if the game ends the
        ' program. The start form stays hidden while the game runs and reappears once ShowDialog
        ' returns.
        Me.Hide()

        ' Using disposes the game form after its modal dialog closes; GS must be assigned before
        ' Start, and Start runs before the dialog is shown.
        Using frmG As New frmGame
            frmG.GS = gs
            frmG.Start()
            frmG.ShowDialog()
        End Using

        Me.Show()

    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, _
     ByVal e As System.EventArgs) Handles Button2.Click
        ' Application.Exit raises FormClosing on open forms, so frmStart_FormClosing still saves
        ' the settings.
        Application.Exit()
    End Sub

    ''' <summary>
    ''' Stores each option as the string "1" or "0"; for GameMode, "0" means Seq and "1" means Game.
    ''' IIf returns Object, hence the ToString. Child boxes are stored even when their parent is
    ''' unchecked, so their ticks are kept.
    ''' </summary>
    Private Sub SaveSettings()
        My.Settings.GameMode = IIf(rdoDisplay_Seq.Checked = True, "0", "1").ToString
        My.Settings.ShowHintLetter = IIf(chkShowHint.Checked = True, "1", "0").ToString
        My.Settings.TimeAttack = IIf(chkTimeAttack.Checked = True, "1", "0").ToString
        My.Settings.AlphaU = IIf(chkAlphaU.Checked = True, "1", "0").ToString
        My.Settings.AlphaU_1 = IIf(chkAlphaU_1.Checked = True, "1", "0").ToString
        My.Settings.AlphaU_2 = IIf(chkAlphaU_2.Checked = True, "1", "0").ToString
        My.Settings.AlphaU_3 = IIf(chkAlphaU_3.Checked = True, "1", "0").ToString
        My.Settings.AlphaU_4 = IIf(chkAlphaU_4.Checked = True, "1", "0").ToString
        My.Settings.AlphaL = IIf(chkAlphaL.Checked = True, "1", "0").ToString
        My.Settings.AlphaL_1 = IIf(chkAlphaL_1.Checked = True, "1", "0").ToString
        My.Settings.AlphaL_2 = IIf(chkAlphaL_2.Checked = True, "1", "0").ToString
        My.Settings.AlphaL_3 = IIf(chkAlphaL_3.Checked = True, "1", "0").ToString
        My.Settings.AlphaL_4 = IIf(chkAlphaL_4.Checked = True, "1", "0").ToString
        My.Settings.Numeric = IIf(chk123.Checked = True, "1", "0").ToString
        My.Settings.Numeric_1 = IIf(chk123_1.Checked = True, "1", "0").ToString
        My.Settings.Numeric_2 = IIf(chk123_2.Checked = True, "1", "0").ToString
        My.Settings.Hira = IIf(chkHira.Checked = True, "1", "0").ToString
        My.Settings.Hira_1 = IIf(chkHira_1.Checked = True, "1", "0").ToString
        My.Settings.Hira_2 = IIf(chkHira_2.Checked = True, "1", "0").ToString
        My.Settings.Hira_3 = IIf(chkHira_3.Checked = True, "1", "0").ToString
        My.Settings.Hira_4 = IIf(chkHira_4.Checked = True, "1", "0").ToString
        My.Settings.Hira_5 = IIf(chkHira_5.Checked = True, "1", "0").ToString
        My.Settings.Hira_6 = IIf(chkHira_6.Checked = True, "1", "0").ToString
        My.Settings.Hira_7 = IIf(chkHira_7.Checked = True, "1", "0").ToString
        My.Settings.Hira_8 = IIf(chkHira_8.Checked = True, "1", "0").ToString
        My.Settings.Hira_9 = IIf(chkHira_9.Checked = True, "1", "0").ToString
        My.Settings.Kata = IIf(chkKata.Checked = True, "1", "0").ToString
        My.Settings.Kata_1 = IIf(chkKata_1.Checked = True, "1", "0").ToString
        My.Settings.Kata_2 = IIf(chkKata_2.Checked = True, "1", "0").ToString
        My.Settings.Kata_3 = IIf(chkKata_3.Checked = True, "1", "0").ToString
        My.Settings.Kata_4 = IIf(chkKata_4.Checked = True, "1", "0").ToString
        My.Settings.Kata_5 = IIf(chkKata_5.Checked = True, "1", "0").ToString
        My.Settings.Kata_6 = IIf(chkKata_6.Checked = True, "1", "0").ToString
        My.Settings.Kata_7 = IIf(chkKata_7.Checked = True, "1", "0").ToString
        My.Settings.Kata_8 = IIf(chkKata_8.Checked = True, "1", "0").ToString
        My.Settings.Kata_9 = IIf(chkKata_9.Checked = True, "1", "0").ToString
        My.Settings.Save()

    End Sub

    ''' <summary>
    ''' Reverses SaveSettings: any GameMode other than "0" selects Game, and any value other than
    ''' "1" leaves a box unchecked.
    ''' </summary>
    Private Sub LoadSettings()
        If My.Settings.GameMode = "0" Then
            rdoDisplay_Seq.Checked = True
        Else
            rdoDisplay_Game.Checked = True
        End If
        chkShowHint.Checked = My.Settings.ShowHintLetter = "1"
        chkTimeAttack.Checked = My.Settings.TimeAttack = "1"
        ' Setting a parent box raises CheckedChanged, and so calls MaskChildBox, only when the
        ' value actually changes; otherwise its children keep their current enabled state.
        chkAlphaU.Checked = My.Settings.AlphaU = "1"
        chkAlphaU_1.Checked = My.Settings.AlphaU_1 = "1"
        chkAlphaU_2.Checked = My.Settings.AlphaU_2 = "1"
        chkAlphaU_3.Checked = My.Settings.AlphaU_3 = "1"
        chkAlphaU_4.Checked = My.Settings.AlphaU_4 = "1"
        chkAlphaL.Checked = My.Settings.AlphaL = "1"
        chkAlphaL_1.Checked = My.Settings.AlphaL_1 = "1"
        chkAlphaL_2.Checked = My.Settings.AlphaL_2 = "1"
        chkAlphaL_3.Checked = My.Settings.AlphaL_3 = "1"
        chkAlphaL_4.Checked = My.Settings.AlphaL_4 = "1"
        chk123.Checked = My.Settings.Numeric = "1"
        chk123_1.Checked = My.Settings.Numeric_1 = "1"
        chk123_2.Checked = My.Settings.Numeric_2 = "1"
        chkHira.Checked = My.Settings.Hira = "1"
        chkHira_1.Checked = My.Settings.Hira_1 = "1"
        chkHira_2.Checked = My.Settings.Hira_2 = "1"
        chkHira_3.Checked = My.Settings.Hira_3 = "1"
        chkHira_4.Checked = My.Settings.Hira_4 = "1"
        chkHira_5.Checked = My.Settings.Hira_5 = "1"
        chkHira_6.Checked = My.Settings.Hira_6 = "1"
        chkHira_7.Checked = My.Settings.Hira_7 = "1"
        chkHira_8.Checked = My.Settings.Hira_8 = "1"
        chkHira_9.Checked = My.Settings.Hira_9 = "1"
        chkKata.Checked = My.Settings.Kata = "1"
        chkKata_1.Checked = My.Settings.Kata_1 = "1"
        chkKata_2.Checked = My.Settings.Kata_2 = "1"
        chkKata_3.Checked = My.Settings.Kata_3 = "1"
        chkKata_4.Checked = My.Settings.Kata_4 = "1"
        chkKata_5.Checked = My.Settings.Kata_5 = "1"
        chkKata_6.Checked = My.Settings.Kata_6 = "1"
        chkKata_7.Checked = My.Settings.Kata_7 = "1"
        chkKata_8.Checked = My.Settings.Kata_8 = "1"
        chkKata_9.Checked = My.Settings.Kata_9 = "1"

    End Sub

    Private Sub frmStart_FormClosing(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' Saves on every close path, including the exit button and menu item, not only when a game
        ' is started.
        SaveSettings()
    End Sub


    Private Sub frmStart_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The lists must be filled before LoadSettings, because the parent CheckedChanged handlers
        ' fired there iterate over them.
        _alphaUs.AddRange(New CheckBox() {chkAlphaU_1, chkAlphaU_2, chkAlphaU_3, chkAlphaU_4})
        _alphaLs.AddRange(New CheckBox() {chkAlphaL_1, chkAlphaL_2, chkAlphaL_3, chkAlphaL_4})
        _numeric.AddRange(New CheckBox() {chk123_1, chk123_2})

        _hiragana.AddRange(New CheckBox() {chkHira_1, chkHira_2, chkHira_3, chkHira_4, chkHira_5, chkHira_6, chkHira_7, chkHira_8, chkHira_9})
        _katakana.AddRange(New CheckBox() {chkKata_1, chkKata_2, chkKata_3, chkKata_4, chkKata_5, chkKata_6, chkKata_7, chkKata_8, chkKata_9})

        ' Nine entries per dictionary, one per kana child box. Dictionary.Add throws on a
        ' duplicate key, so this block can run only once per form instance.
        _dicHira.Add(chkHira_1, "3e456")
        _dicHira.Add(chkHira_2, "tgh:b")
        _dicHira.Add(chkHira_3, "xdrpc")
        _dicHira.Add(chkHira_4, "qazws")
        _dicHira.Add(chkHira_5, "ui1,k")
        _dicHira.Add(chkHira_6, "fv2^-")
        _dicHira.Add(chkHira_7, "jn]/m")
        _dicHira.Add(chkHira_8, "78900y")
        _dicHira.Add(chkHira_9, "ol.;\")

        _dicKata.Add(chkKata_1, "3e456")
        _dicKata.Add(chkKata_2, "tgh:b")
        _dicKata.Add(chkKata_3, "xdrpc")
        _dicKata.Add(chkKata_4, "qazws")
        _dicKata.Add(chkKata_5, "ui1,k")
        _dicKata.Add(chkKata_6, "fv2^-")
        _dicKata.Add(chkKata_7, "jn]/m")
        _dicKata.Add(chkKata_8, "78900y")
        _dicKata.Add(chkKata_9, "ol.;\")

        LoadSettings()
        ' The image list is loaded after the settings, from Util.MountImageFolderPath.
        _imageFiles = Util.MountImageFolderPath

    End Sub

    ''' <summary>
    ''' Enables or disables every child in the named group to match its parent's Checked state; an
    ''' unknown mode string changes nothing.
    ''' </summary>
    Private Sub MaskChildBox(ByVal mode As String)
        Select Case mode
            Case "alphaU"
                For Each chk As CheckBox In _alphaUs
                    chk.Enabled = chkAlphaU.Checked
                Next
            Case "alphaL"
                For Each chk As CheckBox In _alphaLs
                    chk.Enabled = chkAlphaL.Checked
                Next
            Case "numeric"
                For Each chk As CheckBox In _numeric
                    chk.Enabled = chk123.Checked
                Next
            Case "hiragana"
                For Each chk As CheckBox In _hiragana
                    chk.Enabled = chkHira.Checked
                Next
            Case "katakana"
                For Each chk As CheckBox In _katakana
                    chk.Enabled = chkKata.Checked
                Next
        End Select
        
    End Sub

    ''' <summary>
    ''' Each parent handler passes its group key to MaskChildBox, and the key must match a Case
    ''' label exactly or the group is not updated.
    ''' </summary>
    Private Sub chkAlphaU_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkAlphaU.CheckedChanged
        MaskChildBox("alphaU")
    End Sub

    Private Sub chkAlphaL_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkAlphaL.CheckedChanged
        MaskChildBox("alphaL")
    End Sub

    Private Sub chk123_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chk123.CheckedChanged
        MaskChildBox("numeric")
    End Sub

    Private Sub chkHira_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkHira.CheckedChanged
        MaskChildBox("hiragana")
    End Sub

    Private Sub chkKata_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkKata.CheckedChanged
        MaskChildBox("katakana")
    End Sub

    Private Sub 設定ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 設定ToolStripMenuItem.Click
        ' The image list is re-read only on OK; any other result keeps the previous list.
        Using f As New frmConfig()
            Dim result = f.ShowDialog()
            If result = Windows.Forms.DialogResult.OK Then
                _imageFiles = Util.MountImageFolderPath()
            End If
        End Using
    End Sub

    Private Sub 終了ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 終了ToolStripMenuItem.Click
        ' As with the exit button, FormClosing still runs and saves the settings.
        Application.Exit()
    End Sub

    Private Sub バージョン情報AToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles バージョン情報AToolStripMenuItem.Click
        ' The version dialog is modal and is disposed when it closes.
        Using f As New frmVersion()
            f.ShowDialog()
        End Using
    End Sub

End Class
