''' <summary>
''' Edits and saves the two sound-effect files, the image folder and the wait after a clear. On load
''' the controls are filled from Util's config getters, and the browse buttons fill the text boxes
''' from file and folder dialogs. The OK button writes the boxes into My.Settings and saves them.
''' The preview buttons play sounds through MCI under the aliases ok and clear. Two flags record
''' which alias is open, so that a new preview and the form's closing stop and close only an open
''' alias.
''' </summary>
Public Class frmConfig
    'SE
    Private _seOKLoaded As Boolean = False
    Private _seClearLoaded As Boolean = False

    ''' <summary>
    ''' MCI returns 0 on success, which the preview handlers test before marking an alias as loaded.
    ''' </summary>
    Private Declare Auto Function mciSendString Lib "winmm.dll" _
                            (ByVal command As String, _
                             ByVal buffer As System.Text.StringBuilder, _
                             ByVal bufferSize As Integer, _
                             ByVal hwndCallback As IntPtr) As Integer


    '----
    'フォームを閉じる
    '----
    Private Sub frmConfig_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        'SEをストップして閉じる
        If _seOKLoaded = True Then
            ' Stops and releases the device so a preview does not keep playing or stay open after
            ' the form is gone.
            mciSendString("stop ok", Nothing, 0, Nothing)
            mciSendString("close ok", Nothing, 0, Nothing)
        End If
        If _seClearLoaded = True Then
            mciSendString("stop clear", Nothing, 0, Nothing)
            mciSendString("close clear", Nothing, 0, Nothing)
        End If
    End Sub


    '----
    'フォームのロード時
    '----
    Private Sub frmConfig_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        txtSEOk.Text = Util.GetConfigValue_SEOKFilename(True, False)
        txtSEClear.Text = Util.GetConfigValue_SEClearFilename(True, False)
        txtImagePath.Text = Util.GetConfigValue_ImageFolderPath(True, False)

        ' Minimum and Maximum must be set before Value, because NumericUpDown throws when Value
        ' falls outside its range; the saved wait must lie in this range too.
        numClearWait.Minimum = Util.WAIT_MIN
        numClearWait.Maximum = Util.WAIT_MAX
        numClearWait.Value = Util.WAIT_DEFAULT

        numClearWait.Value = Util.GetConfigValue_WaitAfterClear(True, False)

        ' Shows the per-user file that My.Settings.Save writes to.
        txtConfigPath.Text = System.Configuration.ConfigurationManager.OpenExeConfiguration(System.Configuration.ConfigurationUserLevel.PerUserRoamingAndLocal).FilePath

    End Sub


    '----
    '正解時SEの参照ボタンを押した時
    '----
    Private Sub btnSEOkSelect_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSEOkSelect.Click
        ' Preselects the current file name so the dialog opens on it.
        OpenFileDialog1.FileName = System.IO.Path.GetFileName(txtSEOk.Text)

        ' Paths starting with "." are relative to the application, and an empty box names no
        ' folder, so the dialog opens the se folder under the executable rather than the current
        ' directory.
        If txtSEOk.Text.StartsWith(".") = True OrElse txtSEOk.Text.Trim() = String.Empty Then
            OpenFileDialog1.InitialDirectory = My.Application.Info.DirectoryPath & "\se"
        Else
            OpenFileDialog1.InitialDirectory = System.IO.Path.GetDirectoryName(txtSEOk.Text)
        End If
        Dim result = OpenFileDialog1.ShowDialog
        If result = Windows.Forms.DialogResult.OK Then
            txtSEOk.Text = OpenFileDialog1.FileName
        End If
    End Sub


    '----
    '全問正解時SEの参照ボタンを押した時
    '----
    Private Sub btnSEClearSelect_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSEClearSelect.Click
        OpenFileDialog1.FileName = System.IO.Path.GetFileName(txtSEClear.Text)

        ' Same rule as the ok button: a relative or empty path opens the se folder.
        If txtSEClear.Text.StartsWith(".") = True OrElse txtSEClear.Text.Trim() = String.Empty Then
            OpenFileDialog1.InitialDirectory = My.Application.Info.DirectoryPath & "\se"
        Else
            OpenFileDialog1.InitialDirectory = System.IO.Path.GetDirectoryName(txtSEClear.Text)
        End If

        Dim result = OpenFileDialog1.ShowDialog
        If result = Windows.Forms.DialogResult.OK Then
            txtSEClear.Text = OpenFileDialog1.FileName
        End If
    End Sub


    '----
    '正解時SEの試聴をする
    '----
    Private Sub btnSEOkListening_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnSEOkListening.Click
        'SEをストップして閉じる
        If _seOKLoaded = True Then
            ' The alias must be closed before it can be opened again, and reopening on every click
            ' picks up an edited path.
            mciSendString("stop ok", Nothing, 0, Nothing)
            mciSendString("close ok", Nothing, 0, Nothing)
            _seOKLoaded = False
        End If

        ' The open command is built from the path and the alias; if it fails, the flag stays False
        ' and nothing plays.
        Dim result = mciSendString(Util.EditSEOpenText(txtSEOk.Text, "ok"), Nothing, 0, Nothing)
        If result = 0 Then
            _seOKLoaded = True
            ' Rewinds before playing, so each click starts from the beginning.
            mciSendString("seek ok to 0", Nothing, 0, Nothing)
            mciSendString("play ok", Nothing, 0, Nothing)
        End If

    End Sub


    '----
    '全問正解時SEの試聴をする
    '----
    Private Sub btnSEClearListening_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSEClearListening.Click
        'SEをストップして閉じる
        If _seClearLoaded = True Then
            mciSendString("stop clear", Nothing, 0, Nothing)
            mciSendString("close clear", Nothing, 0, Nothing)
            _seClearLoaded = False
        End If

        ' Same flow as the ok preview, using the clear alias and its flag.
        Dim result = mciSendString(Util.EditSEOpenText(txtSEClear.Text, "clear"), Nothing, 0, Nothing)
        If result = 0 Then
            _seClearLoaded = True
            mciSendString("seek clear to 0", Nothing, 0, Nothing)
            mciSendString("play clear", Nothing, 0, Nothing)
        End If

    End Sub


    '----
    '全問正解後の画像の参照ボタンを押した時
    '----
    Private Sub btnImagePathSelect_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnImagePathSelect.Click
        ' Starts the folder dialog at the current folder.
        FolderBrowserDialog1.SelectedPath = txtImagePath.Text
        FolderBrowserDialog1.Description = "画像が含まれるフォルダを選択してください。"
        Dim result = FolderBrowserDialog1.ShowDialog
        If result = Windows.Forms.DialogResult.OK Then
            txtImagePath.Text = FolderBrowserDialog1.SelectedPath
        End If

    End Sub


    '----
    'OKボタンを押したとき
    '----
    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        'フォームを閉じる前に保存する
        My.Settings.Config_SEOKFilename = txtSEOk.Text
        My.Settings.Config_SEClearFilename = txtSEClear.Text
        My.Settings.Config_ImageFolderPath = txtImagePath.Text
        ' The Decimal value is stored as text.
        My.Settings.Config_WaitAfterClear = numClearWait.Value.ToString()
        My.Settings.Save()

        'この後フォームは勝手に閉じる
    End Sub

    ''' <summary>
    ''' Selecting the whole path on click or focus lets it be copied in one step.
    ''' </summary>
    Private Sub txtConfigPath_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtConfigPath.Click
        txtConfigPath.SelectAll()
    End Sub

    Private Sub txtConfigPath_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtConfigPath.GotFocus
        txtConfigPath.SelectAll()
    End Sub
End Class
