Imports System.IO
Imports HundredMilesSoftware.UltraID3Lib

Public Class Form1

    '- Registering .DLL so that we can use it. and shorten a Few Variables for easier Reading and creating 
    Dim WshShell = CreateObject("WScript.Shell")
    Dim fs = CreateObject("Scripting.FileSystemObject")
    ''' <summary>
    ''' /s suppresses regsvr32 dialogs, and True waits for it to finish while the form is being
    ''' created.
    ''' </summary>
    Dim Register1 As String = WshShell.Run(WshShell.ExpandEnvironmentStrings("%windir%\system32\regsvr32.exe /s UltraID3Lib.dll"), 1, True)
    '- -Dimentining variables
    Dim projectName As String = "MusicPlayer " & My.Application.Info.ProductName
    Dim projectAuthor As String = "Example Author (author@example.com)"
    Dim UltraID3 As New UltraID3
    ''' <summary>
    ''' The music folder is fixed from the current directory when the form is created. Later
    ''' CurDir() comparisons assume the current directory stays the same.
    ''' </summary>
    Dim Dir As New DirectoryInfo(CurDir() & "\Music\")
    '- Bitch Fuckin Variables
    Dim inc, File, NumOfFiles, CRLF, Register2, Playlist, escquote, Artist, Album, Title, Genre As Object

    '\---Form1.vb Loaded
    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        '- Var Declerations AND FUCKIN STUFF!
        escquote = "\" & Chr(34)
        CRLF = vbCrLf
        Text = "Playlist Maker for MusicPlayer"
        ToolStripStatusLabel1.Text = "Initializing..."
        '- Check To see if the Music folder Exist's for the Object
        If Directory.Exists(Dir.FullName) Then
            ToolStripStatusLabel1.Text = "Loaded " & Dir.Name
            ToolStripStatusLabel1.ToolTipText = Dir.Name
            ToolStripStatusLabel1.AutoToolTip = True
            ToolTip1.ToolTipTitle = Text
            ToolTip1.SetToolTip(StatusStrip1, ToolStripStatusLabel1.ToolTipText)
        Else
            MsgBox("Unable to find music directory: " & Dir.Name & CRLF & CRLF & "OMG WE'RE GONNA CRASH!!!")
        End If
        ListBox1.Text = ""
        ToolStripProgressBar1.Minimum = 0
        ToolStripProgressBar1.Maximum = 100
        ToolStripProgressBar1.Value = 0
        StartingCall_EnumDIRList(Dir)
    End Sub

    '\---Fucking codes
    Public Sub ListID3TagsFS(ByVal Fldr As DirectoryInfo)
        Dim Filefolderstring As String = vbNullChar
        '- Check if Fldr.FullName/CurDir\Music Is What Is being Parsed if Not under clause sets FldersFileString to the current Fuckin Folder 
        If (Fldr.FullName <> CurDir() & "\Music\") Then
            Filefolderstring = Fldr.FullName & "\"
        End If

        '- \- Loops the Current folder Searching for .mp3 files
        For Each File As FileInfo In Fldr.GetFiles("*.mp3")
            '\ If FilesFileString Is NOT NULL then sets filesfileString with Added file name
            If Filefolderstring <> vbNullChar Then
                Dim filesfileString As New FileInfo(Filefolderstring & File.Name)
                ListID3TagsFile(filesfileString)
            Else
                '\ Sets skips file string and locates files Based on Fldr.FullName locaation
                ListID3TagsFile(File)
            End If
            Invoke(New MethodInvoker(Sub() ToolStripProgressBar1.Value = Math.Min(ToolStripProgressBar1.Value + 1, ToolStripProgressBar1.Maximum)))
        Next
        '- \- Loops the current folder Searching for ANy Folder types
        For Each Directory As DirectoryInfo In Fldr.GetDirectories()
            ListID3TagsFS(Directory)
        Next
    End Sub

    '- Initial Call to the Recursive Routine
    Public Sub StartingCall_EnumDIRList(ByVal Directory As DirectoryInfo)
        If Not IO.Directory.Exists(Directory.FullName) Then Exit Sub : ' A missing music folder lists nothing
        NumOfFiles = 0 : ' Initialize our Counter
        ListBox1.Items.Clear() : ' Empty the listbox
        EnumDIRList(Directory) : ' Perform the actual Recursive routine
        ListBox1.Sorted = True
    End Sub

    '- Recursive Routine:  This is called once for every Directory 
    '- Including SubDirectories.
    Public Sub EnumDIRList(ByVal Fldr As DirectoryInfo)
        For Each FI As FileInfo In Fldr.GetFiles("*.mp3")
            ListBox1.Items.Add(FI.Name)
            NumOfFiles = NumOfFiles + 1
        Next
        For Each DI As DirectoryInfo In Fldr.GetDirectories()
            EnumDIRList(DI) : ' Recursive. 
        Next
        ' Maximum ends as the total file count. ListID3TagsFS adds 1 to Value per file and stops
        ' at Maximum when the folder holds more files than the last listing counted.
        ToolStripProgressBar1.Maximum = NumOfFiles
    End Sub

    '\---Function to add ID3 tag data to Playlist File
    Public Sub ListID3TagsFile(ByVal File As FileInfo)
        Invoke(New MethodInvoker(Sub() ToolStripStatusLabel1.Text = "Adding " & File.Name & "..."))
        Dim tagArray As Array = MotherFucker.Bitches.UltraID3_Reader(File.FullName)
        ' inc is reset to 1 in DoWork and raised once per file, so entries get consecutive Lua
        ' indexes starting at 1.
        Playlist.WriteLine(vbTab + "[" & inc & "]" & " = {")

        ' The relative folder is the tail of the file's folder after the music root. For example,
        ' with the current directory C:\Tool, "C:\Tool\Music\Rock" (18 chars) minus
        ' "C:\Tool\Music" (13) leaves "\Rock", written as "\\Rock". Files directly in Music give
        ' "" and take the Else branch.
        Dim ReplaceString As String = Strings.Right(File.DirectoryName, Len(File.DirectoryName) - Len(CurDir() & "\Music"))
        If ReplaceString <> "" Then
            ReplaceString = Replace(ReplaceString, Path.DirectorySeparatorChar, "\\")
            Playlist.WriteLine(vbTab + vbTab + "[" + Chr(34) + "Filename" + Chr(34) + "]" + " = " + Chr(34) + "Interface\\AddOns\\MusicPlayer\\Music" + ReplaceString + "\\" + File.Name + Chr(34) + ",")
        Else
            Playlist.WriteLine(vbTab + vbTab + "[" + Chr(34) + "Filename" + Chr(34) + "]" + " = " + Chr(34) + "Interface\\AddOns\\MusicPlayer\\Music\\" + File.Name + Chr(34) + ",")
        End If
        ' Duration and Quality are written without quotes, so tagArray(0) and tagArray(1) go into
        ' the script as raw Lua values. Only indexes 2 to 5 are escaped and quoted.
        Playlist.WriteLine(vbTab + vbTab + "[" + Chr(34) + "Duration" + Chr(34) + "]" + " = " & tagArray(0) & ",")
        Playlist.WriteLine(vbTab + vbTab + "[" + Chr(34) + "Quality" + Chr(34) + "]" + " = " & tagArray(1) & ",")
        Playlist.WriteLine(vbTab + vbTab + "[" + Chr(34) + "Artist" + Chr(34) + "]" + " = " + Chr(34) & EscapeLuaString(tagArray(2)) & Chr(34) & ",")
        Playlist.WriteLine(vbTab + vbTab + "[" + Chr(34) + "Title" + Chr(34) + "]" + " = " + Chr(34) & EscapeLuaString(tagArray(3)) & Chr(34) & ",")
        Playlist.WriteLine(vbTab + vbTab + "[" + Chr(34) + "Album" + Chr(34) + "]" + " = " + Chr(34) & EscapeLuaString(tagArray(4)) & Chr(34) & ",")
        Playlist.WriteLine(vbTab + vbTab + "[" + Chr(34) + "Genre" + Chr(34) + "]" + " = " + Chr(34) & EscapeLuaString(tagArray(5)) & Chr(34) & ",")
        Playlist.WriteLine(vbTab + "},")
        inc = inc + 1

    End Sub

    Private Function EscapeLuaString(ByVal value As String) As String
        If value Is Nothing Then Return ""
        ' Backslashes must be doubled first; otherwise the backslash added before each quote would
        ' be doubled too. For example, a"b becomes a\"b. This relies on escquote, which Form1_Load
        ' sets.
        Return value.Replace("\", "\\").Replace(Chr(34).ToString(), CStr(escquote)).Replace(vbCr, "\r").Replace(vbLf, "\n")
    End Function

    '\Run BackgroundWorker1 when Button2 is clicked
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        ' A click while the playlist is still being generated is ignored.
        If Not BackgroundWorker1.IsBusy Then BackgroundWorker1.RunWorkerAsync()
    End Sub

    '\Refreshes ListBox when Button1 is Clicked
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        StartingCall_EnumDIRList(Dir)
    End Sub

    '\Runs the Generate function on a seperate thread to unityze app
    Private Sub BackgroundWorker1_DoWork(ByVal sender As System.Object, ByVal e As System.ComponentModel.DoWorkEventArgs) Handles BackgroundWorker1.DoWork
        Invoke(New MethodInvoker(Sub() ToolStripStatusLabel1.Text = "Creating Playlist file..."))
        ' True overwrites any earlier playlist. The relative name puts it in the current
        ' directory.
        Playlist = fs.CreateTextFile("MusicPlayer_GeneratedPlaylist.lua", True)
        Try
            inc = 1
            Invoke(New MethodInvoker(Sub() ToolStripProgressBar1.Value = 0))
            Playlist.WriteLine("-- Playlist generated by " & projectName & String.Format(" v{0}", My.Application.Info.Version.ToString()))
            Playlist.WriteLine("--     Created by " & projectAuthor)
            Playlist.WriteLine("")
            Playlist.WriteLine("MusicPlayer_Playlist = {")
            ListID3TagsFS(Dir)
            Playlist.WriteLine("};")
        Finally
            Playlist.Close()
        End Try
        Invoke(New MethodInvoker(Sub() ToolStripStatusLabel1.Text = "Playlist Generated!"))
    End Sub

    '\Creates An About Box when clicked
    Private Sub MenuItem4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem4.Click
        My.Forms.AboutBox1.Show()
    End Sub

    '\Exits Fucking Program when Clicked
    Private Sub MenuItem5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem5.Click
        Me.Close()
    End Sub
End Class
