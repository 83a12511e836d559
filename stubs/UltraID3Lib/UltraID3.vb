'- Stand-in for the outside UltraID3Lib library: only the members Playlist Maker calls.
'- TagLibSharp does the real work of reading the tags and the audio's length and bitrate.
Public Class UltraID3

    Public Property Artist As String
    Public Property Title As String
    Public Property Album As String
    Public Property Genre As String
    Public Property Duration As TimeSpan
    ''' <summary>Audio bitrate in kbps.</summary>
    Public Property Bitrate As Integer

    Public Sub Read(ByVal fileName As String)
        Using tagFile As TagLib.File = TagLib.File.Create(fileName)
            Artist = tagFile.Tag.JoinedPerformers
            Title = tagFile.Tag.Title
            Album = tagFile.Tag.Album
            Genre = tagFile.Tag.JoinedGenres
            Duration = tagFile.Properties.Duration
            Bitrate = tagFile.Properties.AudioBitrate
        End Using
    End Sub
End Class
