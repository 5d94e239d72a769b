''' <summary>
''' Shared helpers read the app's settings for the two sound-effect files, the image folder and the
''' wait after clearing. When asked to check, each getter swaps an empty or invalid value for the
''' matching constant and can write that default back into My.Settings. Text parsing falls back to a
''' caller-supplied default instead of throwing. The image-folder getter feeds MountImageFolderPath,
''' which lists the folder's image files and resets the shared ImageIndex on every call.
''' </summary>
Public Class Util
    Public Const DEFAULT_SE_OK_FILENAME As String = ".\se\ok1b.mp3"
    Public Const DEFAULT_SE_CLEAR_FILENAME As String = ".\se\win2.mp3"
    Public Const DEFAULT_IMAGEFOLDERPATH As String = ".\pic\"

    Public Const WAIT_MIN As Decimal = 1
    Public Const WAIT_MAX As Decimal = 30
    Public Const WAIT_DEFAULT As Decimal = 10

    ''' <summary>
    ''' Nothing, empty or unparsable text all yield defaultValue, so "12a" gives 0 unless another
    ''' default is passed.
    ''' </summary>
    Public Shared Function ToInt(ByVal text As String, Optional defaultValue As Integer = 0) As Integer
        If text Is Nothing OrElse text = String.Empty Then Return defaultValue

        Dim tmp As Integer = 0
        If Integer.TryParse(text, tmp) Then
            Return tmp
        Else
            Return defaultValue
        End If
    End Function

    Public Shared Function ToDec(ByVal text As String, Optional defaultValue As Integer = 0) As Decimal
        If text Is Nothing OrElse text = String.Empty Then Return defaultValue

        Dim tmp As Decimal = 0
        If Decimal.TryParse(text, tmp) Then
            Return tmp
        Else
            Return defaultValue
        End If
    End Function

    ''' <summary>
    ''' With withCheck False the stored value comes back unvalidated, even if empty; with it True,
    ''' an empty value or a missing file gives the default, persisted only when initializeIfInvalid
    ''' is set.
    ''' </summary>
    Public Shared Function GetConfigValue_SEOKFilename(ByVal withCheck As Boolean, Optional initializeIfInvalid As Boolean = False) As String
        Dim str As String = My.Settings.Config_SEOKFilename
        If withCheck Then
            If str = String.Empty OrElse Not System.IO.File.Exists(str) Then
                str = Util.DEFAULT_SE_OK_FILENAME
                If initializeIfInvalid Then
                    My.Settings.Config_SEOKFilename = str
                End If
            End If
        End If
        Return str
    End Function

    Public Shared Function GetConfigValue_SEClearFilename(ByVal withCheck As Boolean, Optional initializeIfInvalid As Boolean = False) As String
        Dim str As String = My.Settings.Config_SEClearFilename
        If withCheck Then
            If str = String.Empty OrElse Not System.IO.File.Exists(str) Then
                str = Util.DEFAULT_SE_CLEAR_FILENAME
                If initializeIfInvalid Then
                    My.Settings.Config_SEClearFilename = str
                End If
            End If
        End If
        Return str
    End Function

    ''' <summary>
    ''' Same pattern as the file getters, but validity means the directory exists.
    ''' </summary>
    Public Shared Function GetConfigValue_ImageFolderPath(ByVal withCheck As Boolean, Optional initializeIfInvalid As Boolean = False) As String
        Dim str As String = My.Settings.Config_ImageFolderPath
        If withCheck Then
            If str = String.Empty OrElse Not System.IO.Directory.Exists(str) Then
                str = Util.DEFAULT_IMAGEFOLDERPATH
                If initializeIfInvalid Then
                    My.Settings.Config_ImageFolderPath = str
                End If
            End If
        End If
        Return str
    End Function

    ''' <summary>
    ''' Unparsable text parses to 0 and is replaced like any out-of-range value, so "abc" or "45"
    ''' both give 10 when checked.
    ''' </summary>
    Public Shared Function GetConfigValue_WaitAfterClear(ByVal withCheck As Boolean, Optional initializeIfInvalid As Boolean = False) As Integer
        Dim num As Decimal = ToDec(My.Settings.Config_WaitAfterClear)
        If withCheck Then
            If num = 0 OrElse num < Util.WAIT_MIN OrElse num > Util.WAIT_MAX Then
                num = Util.WAIT_DEFAULT
                If initializeIfInvalid Then
                    My.Settings.Config_WaitAfterClear = num.ToString()
                End If
            End If
        End If
        ' Convert.ToInt32 rounds a fractional setting to the nearest even integer, so "12.5"
        ' returns 12.
        Return System.Convert.ToInt32(num)
    End Function

    Public Shared Function EditSEOpenText(ByVal filename As String, ByVal [alias] As String) As String
        ' The extension test is case-insensitive, and only MP3 files get the explicit mpegvideo
        ' type in the MCI open command.
        If filename.ToUpper().EndsWith(".MP3") Then
            Return "open """ & filename & """ type mpegvideo alias " & [alias]
        End If
        Return "open """ & filename & """ alias " & [alias]
    End Function

#Region "Image"
    Public Shared ImageIndex As Integer = 0

    Public Shared Function MountImageFolderPath() As String()
        ' Reset happens before the lookup, so ImageIndex is 0 even when no images are found.
        ImageIndex = 0
        Dim list As New List(Of String)()
        Try
            Dim filenames As String() = System.IO.Directory.GetFiles(GetConfigValue_ImageFolderPath(True))
            ' Throwing sends an empty folder into the same catch as a GetFiles failure, such as a
            ' default folder that does not exist.
            If filenames Is Nothing OrElse filenames.Length = 0 Then Throw New Exception()

            For Each f As String In filenames
                Select Case System.IO.Path.GetExtension(f).ToLower()
                    ' Matching uses the lowercased extension, so ".PNG" and ".Jpg" count too.
                    Case ".bmp", ".jpg", ".jpeg", ".gif", ".png"
                        list.Add(f)
                End Select
            Next
            If list.Count = 0 Then Throw New Exception()
            Return list.ToArray()
        Catch ex As Exception
            MsgBox("画像ファイルがみつかりませんでした。設定画面で画像ファイルが存在するフォルダを指定してください。", MsgBoxStyle.Exclamation)
            Return Nothing
        End Try
    End Function
#End Region
End Class
