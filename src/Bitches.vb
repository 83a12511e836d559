Imports HundredMilesSoftware.UltraID3Lib

Namespace MotherFucker
    Public Module Bitches

        '\---Reads a file's ID3 tags for ListID3TagsFile: Duration (s), Quality (kbps), Artist, Title, Album, Genre
        Public Function UltraID3_Reader(ByVal fileString As String) As Object()
            Dim UltraID3 As New UltraID3
            UltraID3.Read(fileString)
            Return New Object() {CInt(Math.Floor(UltraID3.Duration.TotalSeconds)), UltraID3.Bitrate, UltraID3.Artist, UltraID3.Title, UltraID3.Album, UltraID3.Genre}
        End Function
    End Module
End Namespace
