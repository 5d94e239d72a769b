Imports System.Reflection

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Drives the program's forms as a player would. A modal dialog is handed to a callback while it
''' is open, from a timer that ticks inside the dialog's own message loop.
''' </summary>
Friend Module Ui
    Public ReadOnly Property Settings As Global.TypingA.My.MySettings
        Get
            Return Global.TypingA.My.Settings
        End Get
    End Property

    ''' <summary>Puts every text setting back to its default, with one picture and a one-second wait.</summary>
    Public Sub ResetSettings()
        For Each p As Configuration.SettingsProperty In Settings.Properties
            If p.PropertyType Is GetType(String) Then Settings(p.Name) = CStr(p.DefaultValue)
        Next
        Settings.Config_ImageFolderPath = PictureFolder("one.png")
        Settings.Config_WaitAfterClear = "1"
    End Sub

    ''' <summary>A new folder holding the named files, each a small picture whatever its extension.</summary>
    Public Function PictureFolder(ParamArray names As String()) As String
        Dim folder As String = IO.Path.Combine(IO.Path.GetTempPath(), "typinga-" & Guid.NewGuid().ToString("N"))
        IO.Directory.CreateDirectory(folder)
        For Each name As String In names
            Using b As New Bitmap(4, 4)
                b.Save(IO.Path.Combine(folder, name), Imaging.ImageFormat.Png)
            End Using
        Next
        Return folder
    End Function

    ''' <summary>Runs action; each form that opens while it runs is handed to handle once.</summary>
    Public Function WhileOpen(ByVal action As Action, ByVal handle As Action(Of Form)) As List(Of Form)
        Dim before As List(Of Form) = Application.OpenForms.Cast(Of Form)().ToList()
        Dim opened As New List(Of Form)
        Using t As New Timer With {.Interval = 20}
            AddHandler t.Tick, Sub()
                                   For Each f As Form In Application.OpenForms.Cast(Of Form)().ToList()
                                       If f.Visible AndAlso Not before.Contains(f) AndAlso Not opened.Contains(f) Then
                                           opened.Add(f)
                                           handle(f)
                                       End If
                                   Next
                               End Sub
            t.Start()
            action()
        End Using
        Return opened
    End Function

    ''' <summary>Calls a protected On... method, as the form's window would.</summary>
    Public Sub Raise(ByVal target As Object, ByVal method As String, ByVal e As EventArgs)
        target.GetType().GetMethod(method, BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(target, New Object() {e})
    End Sub

    Public Sub Press(ByVal game As frmGame, ByVal key As Char)
        Raise(game, "OnKeyPress", New KeyPressEventArgs(key))
    End Sub

    Public Function OpenStart() As frmStart
        Dim start As New frmStart()
        start.Show()
        Return start
    End Function

    ''' <summary>
    ''' Clicks はじめる and hands the game form to play once it is shown and activated; a game still
    ''' open afterwards is closed. Returns the forms that opened.
    ''' </summary>
    Public Function StartGame(ByVal start As frmStart, ByVal play As Action(Of frmGame)) As List(Of Form)
        Return WhileOpen(Sub() start.Button1.PerformClick(),
                         Sub(f)
                             Dim game As frmGame = TryCast(f, frmGame)
                             If game Is Nothing Then
                                 f.Close()
                                 Return
                             End If
                             Raise(game, "OnActivated", EventArgs.Empty)
                             play(game)
                             If Not game.IsDisposed Then game.Close()
                         End Sub)
    End Function

    Public Function Field(ByVal target As Object, ByVal name As String) As Object
        Return target.GetType().GetField(name, BindingFlags.Instance Or BindingFlags.NonPublic).GetValue(target)
    End Function
End Module
