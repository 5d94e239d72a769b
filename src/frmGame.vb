' Runs a typing drill over the letters in GS. Start must run before the form is shown: it sets the
' fonts, loads an optional picture and opens two sound aliases, "ok" and "clear". On first
' activation the form centres the picture, starts the timer in time-attack mode and shows the
' first letter. Each correct key plays "ok" and calls NextLetter. When no letters are left, the
' form shows the picture, plays "clear", waits and closes. FormClosing stops and closes both
' aliases.
Imports System.Runtime.InteropServices

Public Class frmGame
    Public GS As GameSelection

    ''' <summary>
    ''' Shared index into GS.Letters, GS.Types and GS.HintLetters; it starts at -1 so the first
    ''' sequential increment gives 0.
    ''' </summary>
    Private _idx As Integer = -1
    ''' <summary>
    ''' Counts letters shown so far, starting at -1 so the first NextLetter call makes it 0.
    ''' </summary>
    Private _count As Integer = -1
    Private _type As String
    ''' <summary>
    ''' Letters already shown; random mode redraws while the drawn letter is found here.
    ''' </summary>
    Private _alreadyOutput As String = String.Empty

    ''' <summary>
    ''' Sends a text command to the Windows MCI layer; every call here discards the returned status.
    ''' </summary>
    < DllImport("winmm.dll", CharSet:=CharSet.Auto) > _
Private Shared Function mciSendString _
    (ByVal command As String, _
     ByVal buffer As System.Text.StringBuilder, _
     ByVal bufferSize As Integer, _
     ByVal hwndCallback As IntPtr) As Integer
    End Function

    ''' <summary>
    ''' Activated fires each time the form regains focus, so this flag limits the layout and first
    ''' letter to one run.
    ''' </summary>
    Private _bFirst As Boolean = True
    Private _startCounter As Integer = 0
    Private Sub frmGame_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Activated
        If _bFirst Then
            _bFirst = False
            ' A picture wider than the form clamps to 0 and sits at the left edge; for a form 800
            ' wide and a picture 300 wide, the picture's Left is 500 \ 2 = 250.
            Dim maxWidth As Integer = Me.Width - Me.PictureBox1.Width
            If maxWidth < 0 Then maxWidth = 0
            Dim maxHeight As Integer = Me.Height - Me.PictureBox1.Height
            If maxHeight < 0 Then maxHeight = 0
            Me.PictureBox1.Left = maxWidth \ 2
            Me.PictureBox1.Top = maxHeight \ 2
            If GS.TimeAttack Then
                lblErapsedTime.Text = ""
                lblErapsedTime.Visible = True
                Timer1.Enabled = True
            End If
            NextLetter()
        End If
    End Sub

    Private Sub frmGame_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Me.KeyPress
        ' _type is also uppercased, so the comparison ignores case.
        Dim key As String = e.KeyChar.ToString().ToUpper()
        If key = _type Then
            ' Seeking to 0 first lets the sound replay from its start on every hit.
            mciSendString("seek ok to 0", Nothing, 0, IntPtr.Zero)
            mciSendString("play ok", Nothing, 0, IntPtr.Zero)
            If Me.NextLetter() = False Then
                lblMainLetter.Visible = False
                lblHintLetter.Visible = False
                Me.PictureBox1.Visible = True
                ' Sleep blocks the UI thread, so pending paints run here to make the picture
                ' appear during the wait.
                Application.DoEvents()
                mciSendString("seek clear to 0", Nothing, 0, IntPtr.Zero)
                mciSendString("play clear", Nothing, 0, IntPtr.Zero)
                System.Threading.Thread.Sleep(Util.GetConfigValue_WaitAfterClear(True, False) * 1000)
                Me.DialogResult = Windows.Forms.DialogResult.Cancel
                Me.Dispose()
            End If
        End If
    End Sub

    Private Sub frmGame_FormClosing(sender As Object, e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        mciSendString("stop ok", Nothing, 0, IntPtr.Zero)
        mciSendString("stop clear", Nothing, 0, IntPtr.Zero)
        mciSendString("close ok", Nothing, 0, IntPtr.Zero)
        mciSendString("close clear", Nothing, 0, IntPtr.Zero)
    End Sub

    Private Sub frmGame_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        If e.Control AndAlso e.Shift Then
            Select Case e.KeyCode
                Case Keys.F
                    ' Start pins the dialog's min and max size to the current size, so only family
                    ' and style change, and the hint keeps its own size.
                    If FontDialog1.ShowDialog() = DialogResult.OK Then
                        Dim newfont As Font = CType(FontDialog1.Font.Clone(), Font)
                        Dim hintFont As New Font(newfont.FontFamily, lblHintLetter.Font.Size)
                        Me.lblMainLetter.Font = newfont
                        Me.lblHintLetter.Font = hintFont

                        ' Saved so that Start applies this font to later games.
                        My.Settings.Config_Font = newfont
                        My.Settings.Save()
                    End If
                Case Keys.X
                    Me.DialogResult = Windows.Forms.DialogResult.Cancel
                    Me.Dispose()
                    Exit Sub
            End Select
        End If
    End Sub

    Private Function NextLetter() As Boolean
        _count += 1
        ' With three letters, this returns True three times and False on the fourth call.
        If _count > GS.Letters.Length - 1 Then return False
        Select Case GS.GameMode
            Case GameSelection.GameModeEnum.Seq
                _idx += 1
            Case GameSelection.GameModeEnum.Game
                Dim specifiedLetter As String
                Do
                    ' Rnd is in [0,1), so with 5 letters a draw of 0.93 gives Int(4.65) = 4.
                    _idx = Microsoft.VisualBasic.Int(Rnd() * GS.Letters.Length)
                    specifiedLetter = GS.Letters.Substring(_idx, 1)
                Loop While _alreadyOutput.IndexOf(specifiedLetter) >= 0
        End Select
        ' Types and HintLetters are read at the same index as Letters.
        _type = GS.Types.Substring(_idx, 1).ToUpper
        lblMainLetter.Text = GS.Letters.Substring(_idx, 1)
        _alreadyOutput &= lblMainLetter.Text
        If GS.HintSpecified Then
            ' A "*" in the hint string gives an empty hint for that letter.
            lblHintLetter.Text = GS.HintLetters.Substring(_idx, 1).Replace("*", "")
        End If
        TunePos()
        Return true
    End Function

    Private Sub TunePos()
        Dim w As Integer = lblMainLetter.Width
        Dim h As Integer = lblMainLetter.Height
        lblMainLetter.Left = (Me.Width - w) \ 2
        lblMainLetter.Top = (Me.Height - h) \ 2
        ' The hint sits just right of the main letter, with its bottom edge aligned to the main
        ' letter's bottom edge.
        lblHintLetter.Left = lblMainLetter.Left + w
        lblHintLetter.Top = lblMainLetter.Top + lblMainLetter.Height - lblHintLetter.Height
    End Sub

    Public Sub Start()
        lblHintLetter.Visible = GS.HintSpecified
        lblMainLetter.Font = My.Settings.Config_Font
        lblHintLetter.Font = New Font(My.Settings.Config_Font.FontFamily, lblHintLetter.Font.Size)
        FontDialog1.MinSize = lblMainLetter.Font.Size
        FontDialog1.MaxSize = lblMainLetter.Font.Size

        If Not GS.ImageFiles Is Nothing AndAlso GS.ImageFiles.Length > 0 Then
            ' Wraps the shared index so pictures rotate across games; it advances only after a
            ' successful load.
            If GS.ImageFiles.Length <= Util.ImageIndex Then Util.ImageIndex = 0
            Try
                PictureBox1.Load(GS.ImageFiles(Util.ImageIndex))
                Util.ImageIndex += 1
            Catch ex As Exception

            End Try
        End If

        ' The aliases given here are the names that KeyPress and FormClosing use.
        Dim seOK As String = Util.GetConfigValue_SEOKFilename(True, True)
        Dim seClear As String = Util.GetConfigValue_SEClearFilename(True, True)
        mciSendString(Util.EditSEOpenText(seOK, "ok"), Nothing, 0, IntPtr.Zero)
        mciSendString(Util.EditSEOpenText(seClear, "clear"), Nothing, 0, IntPtr.Zero)
    End Sub

    Private Sub Timer1_Tick(sender As System.Object, e As System.EventArgs) Handles Timer1.Tick
        _startCounter += 1
        Dim min As Integer = _startCounter \ 600
        Dim sec As Integer = (_startCounter Mod 600) \ 10
        Dim ten As Integer = _startCounter Mod 10
        lblErapsedTime.Text = String.Format("{0:00}:{1:00}.{2:0}", min, sec, ten)
        ' Timer1 keeps the default 100 ms interval, so one tick is a tenth of a second: 754 ticks
        ' show as "01:15.4".
        If lblErapsedTime.Text = "99:59.9" Then
            Timer1.Enabled = False
        End If
    End Sub
End Class
