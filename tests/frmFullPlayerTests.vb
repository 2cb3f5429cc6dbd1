''' <summary>
''' Each test starts the player form in a folder of its own, which is the current directory that
''' FileList.xml is read from and written to, and works it through its menus and buttons.
''' </summary>
Public Class frmFullPlayerTests
    Implements IDisposable

    ''' <summary>
    ''' Each test class instance gets its own folder under the temp path: a random file name serves
    ''' as a unique directory name.
    ''' </summary>
    Private ReadOnly Folder As String = Path.Combine(Path.GetTempPath(), Path.GetRandomFileName())
    Private Player As frmFullPlayer

    Public Sub New()
        Directory.CreateDirectory(Folder)
        ' The process-wide current directory is set here, so the relative "FileList.xml" that
        ' Start writes and the tests read resolves inside this test's folder.
        Environment.CurrentDirectory = Folder
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        ' Every test calls Start, so Player is set by the time Dispose runs; the form is disposed
        ' before its folder is deleted.
        Player.Dispose()
        Directory.Delete(Folder, True)
    End Sub

    ''' <summary>Saves a playlist of these paths, titled by their file names, and starts the player.</summary>
    Private Function Start(ByVal ParamArray paths() As String) As frmFullPlayer
        ' With no paths, no FileList.xml is written, which gives the form nothing to load at
        ' start.
        If paths.Length > 0 Then
            ' Each path becomes one element under List, carrying the full path and a title taken
            ' from the file name without its extension, so "/music/one.mp3" gets the title "one".
            ' The file must be saved before the form is constructed, because the form loads it at
            ' start.
            Call New XElement("List", From p In paths Select <All_AudioAndVideo_File File_FullPath=<%= p %> Title=<%= Path.GetFileNameWithoutExtension(p) %>/>).Save("FileList.xml")
        End If
        ' Kept in the field so Dispose can release it.
        Player = New frmFullPlayer()
        Player.Show()
        Return Player
    End Function

    ''' <summary>Answers the modal dialog with this title once it shows: types text and accepts it, or cancels when text is Nothing.</summary>
    Private Shared Sub Answer(ByVal title As String, ByVal text As String)
        ' Call this before the click that opens the dialog, because ShowDialog blocks; the timer
        ' still ticks inside the dialog's modal loop, polling every 100 ms.
        Dim timer As New Timer With {.Interval = 100, .Enabled = True}
        AddHandler timer.Tick,
            Sub()
                Dim dialog As Form = Application.OpenForms.Cast(Of Form)().FirstOrDefault(Function(f) f.Text = title)
                ' The dialog is not open yet, so the timer keeps polling.
                If dialog Is Nothing Then Return
                ' Disposing stops the timer, so each call answers one dialog only; a test can then
                ' queue another answer for the next dialog with the same title.
                timer.Dispose()
                If text Is Nothing Then
                    dialog.DialogResult = DialogResult.Cancel
                Else
                    ' The text goes into whichever control has focus, which must be the dialog's
                    ' input box; for example, the file name box of the Open dialog.
                    dialog.ActiveControl.Text = text
                    dialog.AcceptButton.PerformClick()
                End If
            End Sub
    End Sub

    ''' <summary>
    ''' These libc calls work on file descriptors, so Printed relies on a Unix-like host.
    ''' </summary>
    Private Declare Function open Lib "libc" (ByVal path As String, ByVal flags As Integer, ByVal mode As Integer) As Integer
    Private Declare Function dup Lib "libc" (ByVal fd As Integer) As Integer
    Private Declare Function dup2 Lib "libc" (ByVal fd As Integer, ByVal fd2 As Integer) As Integer
    Private Declare Function close Lib "libc" (ByVal fd As Integer) As Integer

    ''' <summary>What the programs that the action starts print: they take over this process's
    ''' standard output, which goes to a file while the action runs.</summary>
    Private Function Printed(ByVal action As Action) As String
        Dim file As String = Path.Combine(Folder, "printed.txt")
        ' The file descriptor for the output file replaces descriptor 1 below; programs started
        ' meanwhile inherit it and write their output into the file.
        Dim output As Integer = open(file, &H241, &O644)
        ' The original standard output is duplicated first so that it can be restored after the
        ' action.
        Dim saved As Integer = dup(1)
        dup2(output, 1)
        action()
        dup2(saved, 1)
        close(output)
        close(saved)
        ' Started programs run on their own, so this waits until their line, ended by WriteLine's
        ' newline, has reached the file. After 10 s it reads whatever is there.
        WaitFor(Function() IO.File.ReadAllText(file).EndsWith(vbLf))
        Return IO.File.ReadAllText(file).Trim()
    End Function

    ''' <summary>
    ''' The loop pumps messages with DoEvents, so form timers and Answer's timer still run while
    ''' waiting. It gives up after 10 s and returns the condition's final value.
    ''' </summary>
    Private Shared Function WaitFor(ByVal condition As Func(Of Boolean)) As Boolean
        Dim clock As Stopwatch = Stopwatch.StartNew()
        Do Until condition() OrElse clock.Elapsed.TotalSeconds > 10
            Application.DoEvents()
            Threading.Thread.Sleep(10)
        Loop
        Return condition()
    End Function

    ''' <summary>A silent 8 kHz, 8-bit mono WAV file one second long, in the test's folder.</summary>
    Private Function Wav(ByVal name As String) As String
        Dim file As String = Path.Combine(Folder, name & ".wav")
        Using writer As New BinaryWriter(IO.File.Create(file))
            ' 8036 is the RIFF size: 4 bytes for "WAVE", 24 for the fmt chunk and 8 for the data
            ' header, plus 8000 sample bytes. Chars are written without the length prefix that a
            ' String write would add.
            writer.Write("RIFF".ToCharArray()) : writer.Write(8036) : writer.Write("WAVEfmt ".ToCharArray())
            ' The fmt chunk: size 16, PCM format 1, one channel, 8000 samples per second and 8000
            ' bytes per second.
            writer.Write(16) : writer.Write(CShort(1)) : writer.Write(CShort(1)) : writer.Write(8000) : writer.Write(8000)
            ' Block align is 1 and there are 8 bits per sample. 8000 data bytes at 8000 bytes per
            ' second give the one-second duration that the player reads from the file.
            writer.Write(CShort(1)) : writer.Write(CShort(8)) : writer.Write("data".ToCharArray()) : writer.Write(8000)
            ' For unsigned 8-bit PCM, 128 is the midpoint value, so every sample is silence.
            writer.Write(Enumerable.Repeat(CByte(128), 8000).ToArray())
        End Using
        Return file
    End Function

    <Fact>
    Public Sub Start_LoadsTheSavedPlaylist()
        ' An Arabic file name checks that non-ASCII paths and titles load intact.
        Dim player As frmFullPlayer = Start("/music/one.mp3", "/music/أغنية.mp3")
        Assert.Equal({"/music/one.mp3", "/music/أغنية.mp3"}, player.ListBox1.Items.Cast(Of String)())
        Assert.Equal({"one", "أغنية"}, player.ListBox2.Items.Cast(Of String)())
    End Sub

    <Fact>
    Public Sub Start_WithoutASavedPlaylist_LeavesBothListsEmpty()
        Dim player As frmFullPlayer = Start()
        Assert.Empty(player.ListBox1.Items)
        Assert.Empty(player.ListBox2.Items)
    End Sub

    <Fact>
    Public Sub Closing_SavesThePlaylistAsUtf16()
        Dim player As frmFullPlayer = Start("/music/one.mp3")
        player.ListBox1.Items.Add("/music/أغنية.mp3")
        player.ListBox2.Items.Add("أغنية")
        player.Close()
        ' FF FE is the little-endian UTF-16 byte order mark.
        Assert.Equal(New Byte() {&HFF, &HFE}, IO.File.ReadAllBytes("FileList.xml").Take(2))
        Dim entries As IEnumerable(Of XElement) = XDocument.Load("FileList.xml").Root.Elements()
        Assert.Equal({"/music/one.mp3", "/music/أغنية.mp3"}, entries.Select(Function(entry) entry.@File_FullPath))
        Assert.Equal({"one", "أغنية"}, entries.Select(Function(entry) entry.@Title))
    End Sub

    <Fact>
    Public Sub PlayUrl_PlaysTheTypedUrl_AndCancelChangesNothing()
        Dim player As frmFullPlayer = Start()
        Answer("Open Url", "http://localhost/live")
        player.MNU1002.PerformClick()
        Assert.Equal("http://localhost/live", player.AxWindowsMediaPlayer1.URL)
        Answer("Open Url", Nothing)
        player.MNU1002.PerformClick()
        Assert.Equal("http://localhost/live", player.AxWindowsMediaPlayer1.URL)
    End Sub

    <Fact>
    Public Sub ReplayLastPlaylist_PlaysItsFirstEntry()
        Dim player As frmFullPlayer = Start("/music/one.mp3", "/music/two.mp3")
        ' A non-zero selection first shows that the menu moves back to the first entry.
        player.ListBox2.SelectedIndex = 1
        player.MNU1003.PerformClick()
        Assert.Equal(0, player.ListBox2.SelectedIndex)
        Assert.Equal("/music/one.mp3", player.AxWindowsMediaPlayer1.URL)
    End Sub

    <Fact>
    Public Sub ReplayLastPlaylist_WithAnEmptyList_PlaysNothing()
        Dim player As frmFullPlayer = Start()
        player.MNU1003.PerformClick()
        ' The pause would let a started clock advance, so a position of 0.0 shows that play never
        ' started: play() does nothing while the URL is empty.
        Threading.Thread.Sleep(100)
        Assert.Equal("", player.AxWindowsMediaPlayer1.URL)
        Assert.Equal(0.0, player.AxWindowsMediaPlayer1.Ctlcontrols.currentPosition)
    End Sub

    <Fact>
    Public Sub SatelliteChannel_PlaysItsStream()
        Dim player As frmFullPlayer = Start()
        player.MNU2004.PerformClick()
        Assert.Equal("http://live.irib.ir/alalam.asx", player.AxWindowsMediaPlayer1.URL)
    End Sub

    <Fact>
    Public Sub RadioStation_PlaysItsStream()
        Dim player As frmFullPlayer = Start()
        player.MNU3004.PerformClick()
        Assert.Equal("http://openquran.de:8000/", player.AxWindowsMediaPlayer1.URL)
    End Sub

    <Fact>
    Public Sub ArrowButtons_StepThroughThePlaylist_StopAtTheFirstAndWrapAfterTheLast()
        Dim player As frmFullPlayer = Start("/music/1.mp3", "/music/2.mp3", "/music/3.mp3")
        Dim played As New List(Of String)
        ' By the expected list, PreviousButton steps forward and wraps after the last entry, while
        ' NextButton steps back and stays on the first.
        For Each button As Button In {player.PreviousButton, player.PreviousButton, player.PreviousButton, player.NextButton, player.NextButton, player.NextButton, player.PreviousButton, player.PreviousButton, player.PreviousButton}
            button.PerformClick()
            played.Add(player.ListBox2.SelectedItem & " " & Path.GetFileName(player.AxWindowsMediaPlayer1.URL))
        Next
        Assert.Equal({"1 1.mp3", "2 2.mp3", "3 3.mp3", "2 2.mp3", "1 1.mp3", "1 1.mp3", "2 2.mp3", "3 3.mp3", "1 1.mp3"}, played)
    End Sub

    <Fact>
    Public Sub TrackEnd_PlaysTheNextEntry_AndTheFirstAfterTheLast()
        ' Each file lasts one second, so a track end comes well within WaitFor's 10-second limit.
        Dim first As String = Wav("first")
        Dim second As String = Wav("second")
        Dim player As frmFullPlayer = Start(first, second)
        player.ListBox2.SelectedIndex = 0
        player.MNUPLAY.PerformClick()
        Assert.True(WaitFor(Function() player.AxWindowsMediaPlayer1.URL = second))
        Assert.Equal(1, player.ListBox2.SelectedIndex)
        ' After the last entry ends, play returns to the first.
        Assert.True(WaitFor(Function() player.AxWindowsMediaPlayer1.URL = first))
        Assert.Equal(0, player.ListBox2.SelectedIndex)
    End Sub

    <Fact>
    Public Sub PlaylistMenu_PlaysStopsRemovesTheSelectedEntryAndClears()
        Dim player As frmFullPlayer = Start("/music/1.mp3", "/music/2.mp3", "/music/3.mp3")
        player.ListBox2.SelectedIndex = 1
        player.MNUPLAY.PerformClick()
        Assert.Equal("/music/2.mp3", player.AxWindowsMediaPlayer1.URL)
        ' After 100 ms of play the position is above zero. These paths do not exist, so their
        ' duration is 0 and the position is not capped.
        Threading.Thread.Sleep(100)
        player.MNUSTOP.PerformClick()
        Threading.Thread.Sleep(100)
        ' Stop resets the stopwatch and the start offset, so the position reads exactly 0.0.
        Assert.Equal(0.0, player.AxWindowsMediaPlayer1.Ctlcontrols.currentPosition)
        player.ListBox2.SelectedIndex = 0
        ' Removing the selected entry drops it from both lists together.
        player.MNUCLEAR.PerformClick()
        Assert.Equal({"/music/2.mp3", "/music/3.mp3"}, player.ListBox1.Items.Cast(Of String)())
        Assert.Equal({"2", "3"}, player.ListBox2.Items.Cast(Of String)())
        player.MNUCLEARALL.PerformClick()
        Assert.Empty(player.ListBox1.Items)
        Assert.Empty(player.ListBox2.Items)
    End Sub

    <Fact>
    Public Sub ChoosePlaylist_WithSeveralFiles_ReplacesThePlaylistAndPlaysTheFirst()
        ' The file is named "my.song.wav", yet the expected title is "my", so titles are cut at
        ' the first dot rather than at the extension.
        Dim first As String = Wav("my.song")
        Dim second As String = Wav("second")
        Dim player As frmFullPlayer = Start("/music/old.mp3")
        ' Several files are typed as quoted names separated by a space in the name box.
        Answer("Open", """" & first & """ """ & second & """")
        player.MNU1001.PerformClick()
        Assert.Equal({first, second}, player.ListBox1.Items.Cast(Of String)())
        Assert.Equal({"my", "second"}, player.ListBox2.Items.Cast(Of String)())
        Assert.Equal(first, player.AxWindowsMediaPlayer1.URL)
    End Sub

    <Fact>
    Public Sub ChoosePlaylist_CancelPlaysNothing_AndOneFilePlaysWithoutBeingAdded()
        Dim chosen As String = Wav("chosen")
        Dim player As frmFullPlayer = Start("/music/old.mp3")
        Answer("Open", Nothing)
        player.MNU1001.PerformClick()
        ' Cancelling leaves the URL empty.
        Assert.Equal("", player.AxWindowsMediaPlayer1.URL)
        Answer("Open", chosen)
        player.MNU1001.PerformClick()
        Assert.Equal(chosen, player.AxWindowsMediaPlayer1.URL)
        ' A single chosen file plays, but the saved list keeps only its old entry.
        Assert.Equal({"/music/old.mp3"}, player.ListBox1.Items.Cast(Of String)())
    End Sub

    <Fact>
    Public Sub RealPlayerStream_StartsRealPlayerWithIt_AndHides()
        Dim player As frmFullPlayer = Start()
        ' The launched program prints its own executable name followed by its arguments into the
        ' captured output.
        Assert.Equal("realplay.exe rtsp://us.nbn.nilehelpdesk.com/broadcast/iqraa/iqraa.smil", Printed(AddressOf player.MNU4002.PerformClick))
        Assert.False(player.Visible)
    End Sub

    <Fact>
    Public Sub Help_HasHelpMhtBesideTheProgram()
        Dim player As frmFullPlayer = Start()
        player.MNU5001.PerformClick()
        ' Help.mht must be copied beside the program; this checks that it holds the program's
        ' Arabic name.
        Assert.Contains("المشغل الشامل", IO.File.ReadAllText(Path.Combine(Application.StartupPath, "Help.mht")))
    End Sub

    <Fact>
    Public Sub TrayMenuOpen_ShowsTheHiddenWindowAgain()
        Dim player As frmFullPlayer = Start()
        player.Hide()
        ' The tray menu item is looked up by its name.
        player.NotifyIcon1.ContextMenuStrip.Items("MNUOPEN").PerformClick()
        Assert.True(player.Visible)
        Assert.Equal(FormWindowState.Normal, player.WindowState)
    End Sub

    <Fact>
    Public Sub MediaPlayerClassic_StartsItFromTheProgramFolder_AndHides()
        Dim player As frmFullPlayer = Start()
        ' The output has no arguments after the name, so this program is started with none.
        Assert.Equal("MPClassic.exe", Printed(AddressOf player.MNU5000.DropDownItems("MNU5002").PerformClick))
        Assert.False(player.Visible)
    End Sub
End Class
