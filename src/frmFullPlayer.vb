' Runs a media player window around an embedded media player ActiveX control, with two list boxes
' forming one playlist: ListBox1 holds full file paths and ListBox2 the matching titles at the
' same index. The playlist is loaded from FileList.xml when the form loads and written back when
' it closes, so both lists must always be changed together to keep their indexes aligned. Most
' local playback goes through ListBox2_DoubleClick, which copies ListBox2's selection to ListBox1
' and plays that path; menu items and the navigation buttons move the selection first and then
' call it. Timer1 copies the playback position into TrackBar1, dragging the bar seeks, and
' reaching its maximum advances to the next entry. Every handler starts with On Error Resume Next,
' so a failing statement is skipped and the rest still runs.
#Region "Imports"

Imports System.Xml
Imports Microsoft.Win32


#End Region


Public Class frmFullPlayer

    Dim key As RegistryKey = Registry.CurrentUser.CreateSubKey("software \ EgyPlayer \ EgyPlayer")
    Dim Startup As String = "Software\Microsoft\Windows\CurrentVersion\Run"
    ''' <summary>
    ''' Keeps the seek bar in step with playback. The position is in seconds as a Double and is
    ''' narrowed to the bar's Integer range by rounding, so 12.6 s shows as 13. With nothing loaded,
    ''' currentMedia is Nothing, and the failing line is skipped.
    ''' </summary>
    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        On Error Resume Next
        TrackBar1.Value = AxWindowsMediaPlayer1.Ctlcontrols.currentPosition
        TrackBar1.Maximum = AxWindowsMediaPlayer1.currentMedia.duration
    End Sub

    ''' <summary>
    ''' Saves the playlist before the application shuts down, so the next Load can restore it from
    ''' FileList.xml.
    ''' </summary>
    Private Sub frmEgyPlayer_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        On Error Resume Next
        Write_FileList()
        ' Application.Exit raises FormClosing again with ApplicationExitCall; under Mono that would
        ' call Application.Exit over and over.
        If e.CloseReason <> CloseReason.ApplicationExitCall Then Application.Exit()
    End Sub

    ''' <summary>
    ''' Both lists are emptied before Read_FileList fills them, so they start at the same length and
    ''' stay index-aligned. Volume 100 is the control's top setting.
    ''' </summary>
    Private Sub frmEgyPlayer_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        On Error Resume Next
        ListBox1.Items.Clear()
        ListBox2.Items.Clear()
        AxWindowsMediaPlayer1.stretchToFit = True
        AxWindowsMediaPlayer1.settings.volume = 100
        AxWindowsMediaPlayer1.Ctlenabled = True
        AxWindowsMediaPlayer1.playlistCollection.getAll()
        'النازل class metod لقراءة اسماء الملفات
        Read_FileList()
    End Sub

    ''' <summary>
    ''' Minimizing hides the form entirely; MNUOPEN_Click is what restores and shows it again.
    ''' </summary>
    Private Sub frmEgyPlayer_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles Me.Paint
        On Error Resume Next
        If Me.WindowState = FormWindowState.Minimized Then
            Me.Hide()
        End If
    End Sub

    ''' <summary>
    ''' Fills the two lists from FileList.xml in the current working directory. Every attribute on
    ''' every element is inspected: File_FullPath values go to ListBox1 and Title values to
    ''' ListBox2, in document order. A missing file leaves both lists empty.
    ''' </summary>
    Private Sub Read_FileList()
        On Error Resume Next
        Dim reader As XmlReader
        If (System.IO.File.Exists("FileList.xml")) Then
            ' With XmlResolver set to Nothing, the reader does not fetch external DTDs or entities
            ' named in the file.
            reader = New XmlTextReader("FileList.xml") With {.XmlResolver = Nothing}
            While reader.Read()
                Select Case reader.NodeType
                    Case XmlNodeType.Element
                        If reader.AttributeCount > 0 Then
                            ' Walks the element's attributes in order. An element written by
                            ' Write_FileList yields one path and one title, so each pair lands at
                            ' the same index in both lists.
                            While reader.MoveToNextAttribute
                                If reader.Name = "File_FullPath" Then
                                    ListBox1.Items.Add(reader.Value)
                                ElseIf reader.Name = "Title" Then
                                    ListBox2.Items.Add(reader.Value)
                                Else
                                End If
                            End While
                        End If
                End Select
            End While
        Else
            Return
        End If
        reader.Close()
    End Sub

    ''' <summary>
    ''' Overwrites FileList.xml with one All_AudioAndVideo_File element per ListBox1 entry. Its
    ''' File_FullPath and Title attributes come from the same index in ListBox1 and ListBox2. An
    ''' empty playlist produces just an empty List root.
    ''' </summary>
    Private Sub Write_FileList()
        On Error Resume Next
        ' Encoding.Unicode writes UTF-16 little-endian with a byte-order mark; XmlTextReader
        ' detects this when reading the file back.
        Dim writer As New XmlTextWriter("FileList.xml", System.Text.Encoding.Unicode)
        writer.Formatting = Formatting.Indented
        writer.Indentation = 3
        writer.WriteStartDocument()
        writer.WriteStartElement("List")
        Dim i As Integer
        For i = 0 To ListBox1.Items.Count - 1
            writer.WriteStartElement("All_AudioAndVideo_File")
            Dim File_FullPath As String = ""
            Dim Title As String = ""
            ' Items are read by selecting index i and taking SelectedItem, so both lists end up
            ' selected on their last entry after the loop.
            ListBox1.SetSelected(i, True)
            ListBox2.SetSelected(i, True)
            File_FullPath = ListBox1.SelectedItem
            Title = ListBox2.SelectedItem
            writer.WriteAttributeString("File_FullPath", File_FullPath)
            writer.WriteAttributeString("Title", Title)
            writer.WriteEndElement()
        Next
        writer.WriteEndElement()
        writer.Close()
    End Sub

    ''' <summary>
    ''' Brings back a form that the Paint handler hid after it was minimized.
    ''' </summary>
    Private Sub MNUOPEN_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MNUOPEN.Click
        On Error Resume Next
        Me.WindowState = FormWindowState.Normal
        Me.Show()
    End Sub

#Region "File"

    ''' <summary>
    ''' My.Computer.Network.IsAvailable only tells whether any network connection is up, not whether
    ''' a given stream server can be reached. When it is False, a right-to-left message box is shown
    ''' before returning False.
    ''' </summary>
    Private Function InternetStatus() As Boolean
        On Error Resume Next
        If My.Computer.Network.IsAvailable = True Then
            Return True
        End If
        MessageBox.Show("الانترنت لاتعمل ", "الانترنت", MessageBoxButtons.OK, MessageBoxIcon.Information, MessageBoxDefaultButton.Button2, MessageBoxOptions.RtlReading)
        Return False
    End Function


    ''' <summary>
    ''' Opens local media. A single chosen file plays at once without entering the playlist.
    ''' Choosing several replaces both lists, fills them with paths and derived titles, and starts
    ''' playback at the first entry.
    ''' </summary>
    Private Sub MNU1001_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MNU1001.Click
        On Error Resume Next
        OpenFileDialog1.Filter = "Media Files (*.wav;*.mp3;*.mp4;*.mpeg;*.dat;*.wma;*.wmv;*.rm;*.ram;*.avi;*.asf;*.3gp;*.mov;*.divx;*.swf;*.flv;*.bmp;*.png;*.jpg;*.jepg;*.gif)|*.wav;*.mp3;*.mp4;*.mpeg;*.dat;*.wma;*.wmv;*.rm;*.ram;*.avi;*.asf;*.3gp;*.mov;*.divx;*.swf;*.flv;*.bmp;*.png;*.jpg;*.jepg;*.gif|All Files(*.*)|*.*"
        OpenFileDialog1.RestoreDirectory = True
        OpenFileDialog1.ShowDialog()
        ' A cancelled dialog leaves FileName empty, because it is reset to "" at the end of each
        ' run.
        If OpenFileDialog1.FileName = "" Then
            Exit Sub
        End If
        If Len(OpenFileDialog1.FileName) > 0 Then
            If OpenFileDialog1.FileNames.Length > 1 Then
                ListBox1.Items.Clear()
                ListBox2.Items.Clear()
                ' FileNames is zero-based, so the loop counts from 1 to Length and indexes with i
                ' - 1.
                For i As Integer = 1 To OpenFileDialog1.FileNames.Length
                    ListBox1.Items.Add(OpenFileDialog1.FileNames(i - 1))

                    Dim FullPath As String = OpenFileDialog1.FileNames(i - 1)

                    ' Takes the text after the last directory separator ("\" on Windows, "/" under
                    ' Mono on Linux), then cuts it at the first dot. For "C:\Music\song.mp3"
                    ' (length 17) the reversed string has "\" at 8, Substring(17 - 8 = 9) gives
                    ' "song.mp3", and the text before its first dot gives "song". "my.song.mp3"
                    ' yields "my", and a name with no dot is kept whole.
                    Dim backward As String = StrReverse(FullPath)
                    ' If the path held no separator, IndexOf would return -1 and Substring would
                    ' start past the end and fail; On Error Resume Next then skips the line and
                    ' the next ones run with whatever after holds.
                    Dim after As String = FullPath.Substring(Len(FullPath) - (backward.IndexOf(System.IO.Path.DirectorySeparatorChar)))
                    Dim FileName As String = Split(after, ".")(0)
                    ListBox2.Items.Add(FileName)
                Next
                ListBox1.SelectedIndex = 0
                ListBox2.SelectedIndex = 0
                ' Plays the first new entry by reusing the double-click routine.
                ListBox2_DoubleClick(sender, e)
            Else
                AxWindowsMediaPlayer1.URL = OpenFileDialog1.FileName
            End If
        End If
        OpenFileDialog1.FileName = ""
    End Sub

    ''' <summary>
    ''' InputBox returns "" when cancelled or left blank, and that case exits without touching the
    ''' player.
    ''' </summary>
    Private Sub MNU1002_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MNU1002.Click
        On Error Resume Next
        Dim url As String
        url = InputBox("ادخل عنوان الرابط", "Open Url")
        If Len(url) > 0 Then
            AxWindowsMediaPlayer1.URL = url
        Else
            Exit Sub
        End If
    End Sub

    ''' <summary>
    ''' Restarts the playlist from its first entry. On an empty list, setting SelectedIndex to 0
    ''' fails and is skipped.
    ''' </summary>
    Private Sub MNU1003_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MNU1003.Click
        On Error Resume Next
        ListBox1.SelectedIndex = 0
        ListBox2.SelectedIndex = 0
        ListBox2_DoubleClick(sender, e)
    End Sub
#End Region

#Region "Fadaiyat"
    ''' <summary>
    ''' Each streaming menu item checks network availability, then assigns a fixed stream address to
    ''' URL, and the control loads that stream.
    ''' </summary>
    Private Sub MNU2001_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MNU2001.Click
        On Error Resume Next
        If InternetStatus() = True Then
            AxWindowsMediaPlayer1.URL = "http://live1.interoutemediaservices.com/?id=466e564a-1dd1-4296-8f7b-80beaa31eb33"
        End If
    End Sub

    Private Sub MNU2002_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MNU2002.Click
        On Error Resume Next
        If InternetStatus() = True Then
            AxWindowsMediaPlayer1.URL = "http://easylink.playstream.com/winlive/Tv-ch2b.wvx"
        End If
    End Sub

    Private Sub MNU2003_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MNU2003.Click
        On Error Resume Next
        If InternetStatus() = True Then
            AxWindowsMediaPlayer1.URL = "http://www.manartv.com.lb/NewsSite/live.asx"
        End If
    End Sub

    Private Sub MNU2004_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MNU2004.Click
        On Error Resume Next
        If InternetStatus() = True Then
            AxWindowsMediaPlayer1.URL = "http://live.irib.ir/alalam.asx"
        End If
    End Sub

    Private Sub MNU2005_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MNU2005.Click
        On Error Resume Next
        If InternetStatus() = True Then
            AxWindowsMediaPlayer1.URL = "http://www.alkawthartv.ir/live.asx"
        End If
    End Sub

    Private Sub MNU2006_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MNU2006.Click
        On Error Resume Next
        If InternetStatus() = True Then
            AxWindowsMediaPlayer1.URL = "http://live.sis.gov.eg/ch1"
        End If
    End Sub
#End Region

#Region "Radio"
    Private Sub MNU3001_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MNU3001.Click
        On Error Resume Next
        If InternetStatus() = True Then
            AxWindowsMediaPlayer1.URL = "http://www.bbc.co.uk/arabic/meta/tx/nb/arabic_live_au_nb.asx"
        End If
    End Sub

    Private Sub MNU3002_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MNU3002.Click
        On Error Resume Next
        If InternetStatus() = True Then
            AxWindowsMediaPlayer1.URL = "http://www.tv-radio.com/station/rmc_moyen_orient/rmc_moyen_orient-20k.asx"
        End If
    End Sub

    Private Sub MNU3003_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MNU3003.Click
        On Error Resume Next
        If InternetStatus() = True Then
            AxWindowsMediaPlayer1.URL = "http://www.alaqsavoice.ps/cgi-bin/plist.asx?user=alaqsa&ext=file.asx"
        End If
    End Sub

    Private Sub MNU3004_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MNU3004.Click
        On Error Resume Next
        If InternetStatus() = True Then
            AxWindowsMediaPlayer1.URL = "http://openquran.de:8000/"
        End If
    End Sub

    Private Sub MNU3005_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MNU3005.Click
        On Error Resume Next
        If InternetStatus() = True Then
            AxWindowsMediaPlayer1.URL = "mms://www.barakastreaming.com:8088/QuranRadio"
        End If
    End Sub

    Private Sub MNU3006_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MNU3006.Click
        On Error Resume Next
        If InternetStatus() = True Then
            AxWindowsMediaPlayer1.URL = "http://easylink.playstream.com/winlive/Quran_Karimb.wvx"
        End If
    End Sub

    Private Sub MNU3007_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MNU3007.Click
        On Error Resume Next
        If InternetStatus() = True Then
            AxWindowsMediaPlayer1.URL = "http://www.egyptradiotv.com/vbrick/vbs1http.asx"
        End If
    End Sub

    Private Sub MNU3008_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MNU3008.Click
        On Error Resume Next
        If InternetStatus() = True Then
            AxWindowsMediaPlayer1.URL = "http://213.42.235.12:85/broadwave.m3u?src=1&kbps=56"
        End If
    End Sub

    Private Sub MNU3009_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MNU3009.Click
        On Error Resume Next
        If InternetStatus() = True Then
            AxWindowsMediaPlayer1.URL = "http://live.sis.gov.eg/live"
        End If
    End Sub
#End Region

    ''' <summary>
    ''' Central play routine. Because ListBox2 holds the visible titles, its index is copied to
    ''' ListBox1 to pick the matching path, and that path is then loaded and played.
    ''' </summary>
    Private Sub ListBox2_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles ListBox2.DoubleClick
        On Error Resume Next
        ListBox1.SelectedIndex = ListBox2.SelectedIndex
        AxWindowsMediaPlayer1.URL = ListBox1.SelectedItem
        AxWindowsMediaPlayer1.Ctlcontrols.play()
    End Sub

    ''' <summary>
    ''' Removes the selected title and its path at the same index, which keeps the lists aligned.
    ''' With nothing selected, both RemoveAt calls fail and are skipped.
    ''' </summary>
    Private Sub MNUCLEAR_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MNUCLEAR.Click
        On Error Resume Next
        ListBox1.SelectedIndex = ListBox2.SelectedIndex
        ListBox1.Items.RemoveAt(ListBox1.SelectedIndex)
        ListBox2.Items.RemoveAt(ListBox2.SelectedIndex)
    End Sub

    ''' <summary>
    ''' Both lists are cleared together; the next FormClosing then writes an empty List to
    ''' FileList.xml.
    ''' </summary>
    Private Sub MNUCLEARALL_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MNUCLEARALL.Click
        On Error Resume Next
        ListBox1.Items.Clear()
        ListBox2.Items.Clear()
    End Sub

    ''' <summary>
    ''' Only user scrolling seeks, because Timer1's programmatic changes to Value do not raise
    ''' Scroll.
    ''' </summary>
    Private Sub TrackBar1_Scroll(ByVal sender As Object, ByVal e As System.EventArgs) Handles TrackBar1.Scroll
        On Error Resume Next
        AxWindowsMediaPlayer1.Ctlcontrols.currentPosition = TrackBar1.Value
    End Sub

    ''' <summary>
    ''' Auto-advance: when the bar reaches its maximum, whether from Timer1 or from a drag to the
    ''' end, the next entry is loaded. With 3 entries and index 2 selected, the selection wraps back
    ''' to 0.
    ''' </summary>
    Private Sub TrackBar1_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TrackBar1.ValueChanged
        On Error Resume Next
        If TrackBar1.Value = TrackBar1.Maximum Then
            If ListBox1.SelectedIndex < ListBox1.Items.Count - 1 Then
                ListBox1.SelectedIndex = ListBox1.SelectedIndex + 1
                ListBox2.SelectedIndex = ListBox2.SelectedIndex + 1
            Else
                ListBox1.SelectedIndex = 0
                ListBox2.SelectedIndex = 0
            End If
            AxWindowsMediaPlayer1.URL = ListBox1.SelectedItem
            AxWindowsMediaPlayer1.Ctlcontrols.play()
        End If
    End Sub

    ''' <summary>
    ''' Plays whatever title is currently selected.
    ''' </summary>
    Private Sub MNUPLAY_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MNUPLAY.Click
        On Error Resume Next
        ListBox2_DoubleClick(sender, e)
    End Sub

    Private Sub MNUSTOP_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MNUSTOP.Click
        On Error Resume Next
        AxWindowsMediaPlayer1.Ctlcontrols.stop()
    End Sub

    ''' <summary>
    ''' Process.Start opens the help file from the program folder with the shell's associated
    ''' viewer.
    ''' </summary>
    Private Sub MNU5001_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MNU5001.Click
        On Error Resume Next
        System.Diagnostics.Process.Start(Application.StartupPath & "\Help.mht")
    End Sub

    ''' <summary>
    ''' Launches an executable from the program folder and hides this form. If the launch fails, the
    ''' error is skipped and the form is still hidden.
    ''' </summary>
    Private Sub MNU5002_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MNU5002.Click
        On Error Resume Next
        System.Diagnostics.Process.Start(Application.StartupPath & "\MPClassic.exe")
        Me.Hide()
    End Sub

    ''' <summary>
    ''' Moves the selection one entry toward the start, so index 3 becomes 2, and stays at 0 once
    ''' there, then plays it.
    ''' </summary>
    Private Sub NextButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NextButton.Click
        On Error Resume Next
        If ListBox1.SelectedIndex > 0 Then
            ListBox1.SelectedIndex = ListBox1.SelectedIndex - 1
            ListBox2.SelectedIndex = ListBox2.SelectedIndex - 1
        Else
            ListBox1.SelectedIndex = 0
            ListBox2.SelectedIndex = 0
        End If
        ListBox2_DoubleClick(sender, e)
    End Sub

    ''' <summary>
    ''' Moves the selection one entry toward the end, so index 2 of 5 becomes 3. From the last entry
    ''' it wraps to 0, then plays it.
    ''' </summary>
    Private Sub PreviousButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PreviousButton.Click
        On Error Resume Next
        If ListBox1.SelectedIndex < ListBox1.Items.Count - 1 Then
            ListBox1.SelectedIndex = ListBox1.SelectedIndex + 1
            ListBox2.SelectedIndex = ListBox2.SelectedIndex + 1
        Else
            ListBox1.SelectedIndex = 0
            ListBox2.SelectedIndex = 0
        End If
        ListBox2_DoubleClick(sender, e)
    End Sub


    ''' <summary>
    ''' Streams in this group are handed to an external player at a fixed install path, with the
    ''' stream address as its argument, and this form is then hidden. If that executable is missing,
    ''' Process.Start fails, the error is skipped, and the form is still hidden.
    ''' </summary>
    Private Sub MNU4001_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MNU4001.Click
        On Error Resume Next
        If InternetStatus() = True Then
            System.Diagnostics.Process.Start("C:\Program Files\Real\RealPlayer\realplay.exe", "http://www.alnas.tv/live.php")
            Me.Hide()
        End If
    End Sub

    Private Sub MNU4002_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MNU4002.Click
        On Error Resume Next
        If InternetStatus() = True Then
            System.Diagnostics.Process.Start("C:\Program Files\Real\RealPlayer\realplay.exe", "rtsp://us.nbn.nilehelpdesk.com/broadcast/iqraa/iqraa.smil")
            Me.Hide()
        End If
    End Sub

    Private Sub MNU4003_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MNU4003.Click
        On Error Resume Next
        If InternetStatus() = True Then
            System.Diagnostics.Process.Start("C:\Program Files\Real\RealPlayer\realplay.exe", "pnm://194.170.242.137/encoder/quran")
            Me.Hide()
        End If
    End Sub

    Private Sub MNU4004_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MNU4004.Click
        On Error Resume Next
        If InternetStatus() = True Then
            System.Diagnostics.Process.Start("C:\Program Files\Real\RealPlayer\realplay.exe", "pnm://194.170.242.137/encoder/quran")
            Me.Hide()
        End If
    End Sub
    Private Sub MNU4005_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MNU4005.Click
        On Error Resume Next
        If InternetStatus() = True Then
            System.Diagnostics.Process.Start("C:\Program Files\Real\RealPlayer\realplay.exe", "rtsp://www.alkarbalaeia.net/broadcast/live-2.rm")
            Me.Hide()
        End If
    End Sub
    ''' <summary>
    ''' Follows the same external-player pattern as the entries above it.
    ''' </summary>
    Private Sub MNU4006_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MNU4006.Click
        On Error Resume Next
        If InternetStatus() = True Then
            System.Diagnostics.Process.Start("C:\Program Files\Real\RealPlayer\realplay.exe", "http://alforattv.net/alforattv.asx")
            Me.Hide()
        End If
    End Sub


End Class
