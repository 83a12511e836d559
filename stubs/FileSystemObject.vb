'- Stand-in for Windows Script Host's Scripting.FileSystemObject, which this machine lacks: only the members Form1 calls.
<System.Runtime.InteropServices.ProgId("Scripting.FileSystemObject")> _
Public Class FileSystemObject

    '- Creates the file, or replaces it when overwrite is True; fails when it exists and overwrite is False
    Public Function CreateTextFile(ByVal fileName As String, ByVal overwrite As Boolean) As TextStream
        Return New TextStream(New IO.FileStream(fileName, If(overwrite, IO.FileMode.Create, IO.FileMode.CreateNew)))
    End Function
End Class

'- The text stream CreateTextFile returns: lines end in CR LF
Public Class TextStream

    Private ReadOnly writer As IO.StreamWriter

    Friend Sub New(ByVal stream As IO.Stream)
        writer = New IO.StreamWriter(stream)
        writer.NewLine = vbCrLf
    End Sub

    Public Sub WriteLine(ByVal text As String)
        writer.WriteLine(text)
    End Sub

    Public Sub Close()
        writer.Close()
    End Sub
End Class
