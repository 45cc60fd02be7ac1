Imports System.Drawing
Imports System.Drawing.Imaging
Imports System.Reflection

''' <summary>Main window tools II: recent documents, screenshot, text to speech and the alarm clock.</summary>
Public Class ToolsIITests
    ''' <summary>
    ''' A fresh folder, made unique by a GUID, shared by every test in this class for its WAV, JPEG,
    ''' preset and stderr files.
    ''' </summary>
    Private Shared ReadOnly Temp As String = Directory.CreateDirectory(Path.Combine(Path.GetTempPath(), "tools2-" & Guid.NewGuid().ToString("N"))).FullName
    ''' <summary>
    ''' The text of the last message box that Answer closed. It is Nothing until one is caught.
    ''' </summary>
    Private Shared said As String

    ''' <summary>
    ''' dup, dup2 and close from libc let Stderr point file descriptor 2 somewhere else and restore
    ''' it afterwards.
    ''' </summary>
    Private Declare Function dup Lib "libc" (fd As Integer) As Integer
    Private Declare Function dup2 Lib "libc" (fd As Integer, fd2 As Integer) As Integer
    Private Declare Function close Lib "libc" (fd As Integer) As Integer

    Private Shared Function MainWindow() As Dorrevel.Form2
        Ui.Start()
        Return Global.Dorrevel.My.MyProject.Forms.Form2
    End Function

    ''' <summary>A control or menu item the main window keeps private.</summary>
    Private Shared Function Part(name As String) As Object
        ' GetProperty returns Nothing for an unknown name, so a misspelt name ends in a
        ' NullReferenceException rather than a failed assertion.
        Return GetType(Dorrevel.Form2).GetProperty(name, BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(MainWindow())
    End Function

    ''' <summary>From a timer, answers the window titled title once it shows: types fileName into a file dialog and
    ''' accepts it, or keeps a message box's text (Mono's MessageBoxForm holds it) in said and closes the box.</summary>
    Private Shared Sub Answer(title As String, Optional fileName As String = Nothing)
        ' said is cleared so a value left by an earlier box is never taken for this one.
        said = Nothing
        ' A form timer ticks on the UI thread, so it still runs while a modal dialog's loop blocks
        ' the click that opened it. Answer must therefore be called before that click.
        Dim t As New Timer With {.Interval = 100}
        AddHandler t.Tick, Sub()
                               Dim w = Application.OpenForms.Cast(Of Form)().FirstOrDefault(Function(x) x.Text = title)
                               If w Is Nothing Then Return
                               ' Disposing the timer makes it answer only once. Other Answer
                               ' timers can wait at the same time, each for its own title.
                               t.Dispose()
                               If fileName Is Nothing Then
                                   said = w.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(w)
                                   w.Close()
                               Else
                                   ' The dialog's focused control is taken to be its file-name
                                   ' box.
                                   w.ActiveControl.Text = fileName
                                   w.AcceptButton.PerformClick()
                               End If
                           End Sub
        t.Start()
    End Sub

    ''' <summary>What the native stand-ins write to standard error while action runs.</summary>
    Private Shared Function Stderr(action As Action) As String
        ' The log is recreated for each call, so it holds only this action's output.
        Dim log = Path.Combine(Temp, "stderr.txt")
        Using f As New FileStream(log, FileMode.Create)
            ' fd 2 is duplicated so it can be restored afterwards.
            Dim saved = dup(2)
            ' fd 2 now writes into the log file.
            dup2(f.SafeFileHandle.DangerousGetHandle().ToInt32(), 2)
            Try
                action()
            Finally
                ' The restore sits in Finally, so a failing action cannot leave stderr pointed at
                ' the log. The saved duplicate is then closed so it does not leak.
                dup2(saved, 2)
                close(saved)
            End Try
        End Using
        ' The file is read only after the Using block has closed the stream.
        Return File.ReadAllText(log)
    End Function

    Private Shared Function Wav() As String
        Dim file = Path.Combine(Temp, "alarm.wav")
        ' espeak-ng speaks "alarm" into a WAV file. WaitForExit ensures the file is complete
        ' before it is used.
        Process.Start(New ProcessStartInfo("espeak-ng", "-w """ & file & """ alarm") With {.UseShellExecute = False}).WaitForExit()
        Return file
    End Function

    <Fact>
    Public Sub RecentDocumentsAreListedAndDeletedThroughButtonsAndMenu()
        Dim data = Environment.GetFolderPath(Environment.SpecialFolder.LocalApplicationData)
        Dim recent = Path.Combine(data, "Recent")
        ' Trash/files is created if missing. The file placed there later checks that buttonDelete
        ' empties the trash too.
        Dim trashed = Path.Combine(Directory.CreateDirectory(Path.Combine(data, "Trash", "files")).FullName, "old.txt")
        Ui.Run(Sub()
                   Dim f = MainWindow()
                   f.TabControl1.SelectedTab = f.TabPage1
                   Dim list As ListView = Part("listViewrecentfiles")
                   Dim a = Path.Combine(recent, "a.txt"), b = Path.Combine(recent, "b.txt")
                   File.WriteAllText(a, "a")
                   File.WriteAllText(b, "b")
                   CType(Part("button1checkrecent"), Button).PerformClick()
                   ' Items are keyed by their full path.
                   Assert.True(list.Items.ContainsKey(a) AndAlso list.Items.ContainsKey(b))
                   ' Open file from the Open button's menu, with nothing selected, opens nothing.
                   CType(Part("openFileToolStripMenuItem"), ToolStripMenuItem).PerformClick()

                   ' Only a is selected, so deleting the selection must remove a and leave b.
                   list.Items(a).Selected = True
                   CType(Part("deleteSelectedToolStripMenuItem"), ToolStripMenuItem).PerformClick()
                   Assert.False(File.Exists(a))
                   Assert.True(File.Exists(b))
                   Assert.False(list.Items.ContainsKey(a))

                   File.WriteAllText(trashed, "x")
                   ' buttonDelete clears the Recent folder, the trash file and the list together.
                   CType(Part("buttonDelete"), Button).PerformClick()
                   Assert.Empty(Directory.GetFiles(recent))
                   Assert.False(File.Exists(trashed))
                   Assert.Equal(0, list.Items.Count)

                   File.WriteAllText(a, "a")
                   ' The menu counterparts must refill the list and delete everything, just as the
                   ' buttons do.
                   CType(Part("checkRecentDocumentsToolStripMenuItem"), ToolStripMenuItem).PerformClick()
                   Assert.True(list.Items.ContainsKey(a))
                   CType(Part("deleteAllToolStripMenuItem"), ToolStripMenuItem).PerformClick()
                   Assert.Empty(Directory.GetFiles(recent))
               End Sub)
    End Sub

    <Fact>
    Public Sub ScreenshotIsTakenWithAndWithoutCountdownSavedAsJpegAndCleared()
        Dim jpg = Path.Combine(Temp, "shot.jpg")
        Ui.Run(Sub()
                   Dim f = MainWindow()
                   f.TabControl1.SelectedTab = f.TabPage2
                   ' With the countdown off, the shot is taken at once.
                   f.CheckBox1.Checked = False
                   f.Button4.PerformClick()
                   Dim shot As Bitmap = f.PictureBox1.Image
                   Assert.Equal(Screen.PrimaryScreen.Bounds.Size, shot.Size)
                   ' 64 pixels across the middle row are sampled, so on a 1920-wide screen every
                   ' 30th column is read. More than one distinct colour shows the image is not
                   ' blank.
                   Assert.True(Enumerable.Range(0, 64).Select(Function(i) shot.GetPixel(i * shot.Width \ 64, shot.Height \ 2)).Distinct().Count() > 1)

                   f.CheckBox1.Checked = True
                   For Each seconds In {1, 2}
                       f.NumericUpDown1.Value = seconds
                       Dim clock = Stopwatch.StartNew()
                       f.Button4.PerformClick()
                       ' The click blocks until the countdown ends, so at least that many seconds
                       ' must pass.
                       Assert.True(clock.Elapsed.TotalSeconds >= seconds, "countdown took " & clock.Elapsed.ToString())
                   Next
                   ' A later shot replaces the image rather than keeping the first one.
                   Assert.NotSame(shot, f.PictureBox1.Image)

                   ' The save dialog is modal, so it is answered before Button2 opens it.
                   Answer("Save Screenshot", jpg)
                   f.Button2.PerformClick()
                   Using saved = Image.FromFile(jpg)
                       Assert.Equal(ImageFormat.Jpeg, saved.RawFormat)
                   End Using

                   f.Button3.PerformClick()
                   Assert.Null(f.PictureBox1.Image)
                   ' Clearing the picture also disables saving and clearing.
                   Assert.False(f.Button2.Enabled)
                   Assert.False(f.Button3.Enabled)
               End Sub)
    End Sub

    <Fact>
    Public Sub SpeakWritesTheSpokenText()
        Dim speech = Path.Combine(Temp, "speech.wav")
        ' Speak reads SPEECH_WAV on each call, so the speech goes into this class's folder.
        Environment.SetEnvironmentVariable("SPEECH_WAV", speech)
        Ui.Run(Sub()
                   Dim f = MainWindow()
                   f.TabControl1.SelectedTab = f.TabPage4
                   f.TextBox1.Text = "The alarm is set for seven in the morning."
                   f.Button1.PerformClick()
               End Sub)
        ' A WAV file starts with "RIFF".
        Assert.Equal("RIFF", System.Text.Encoding.ASCII.GetString(File.ReadAllBytes(speech), 0, 4))
        ' More than 20000 bytes means speech was written, not just a header.
        Assert.True(New FileInfo(speech).Length > 20000)
    End Sub

    <Fact>
    Public Sub AlarmBrowsesTestsStopsSetsAndResets()
        Dim sound = Wav()
        Ui.Run(Sub()
                   Dim f = MainWindow()
                   f.TabControl1.SelectedTab = f.TabPage5
                   ' Waiting over a second lets the clock label refresh at least once. It shows
                   ' 12-hour time such as 7:05 PM.
                   Ui.Pump(1100)
                   Assert.Matches("^\d{1,2}:\d\d [AP]M$", f.lblClock.Text)
                   Answer("Select sound wav file to open...", sound)
                   f.btnBrowse.PerformClick()
                   Assert.Equal(sound, f.txtSndFile.Text)
                   ' Testing the sound must play the chosen file, and stopping it must report
                   ' "stopped".
                   Assert.Equal("sndPlaySound: playing " & sound & vbLf, Stderr(Sub() f.btnTest.PerformClick()))
                   Assert.Equal("sndPlaySound: stopped" & vbLf, Stderr(Sub() f.btnStop.PerformClick()))

                   f.cmbHour.Text = "7"
                   f.cmbMinute.Text = "05"
                   f.rPM.Checked = True
                   Answer("Alarm Success")
                   ' Hour 7, minute 05 and PM are set as the alarm and confirmed in a message box
                   ' whose text Answer keeps in said.
                   f.btnApply.PerformClick()
                   Assert.Equal("Alarm succesfully set for 7:05 PM", said)
                   Assert.Equal("7:05:00 PM", f.lblAlarmTime.Text)
                   f.btnReset.PerformClick()
                   Assert.Equal("Not Set", f.lblAlarmTime.Text)
               End Sub)
    End Sub

    <Fact>
    Public Sub AlarmIsRefusedWithoutWav()
        Ui.Run(Sub()
                   Dim f = MainWindow()
                   f.TabControl1.SelectedTab = f.TabPage5
                   f.btnReset.PerformClick()
                   ' With no WAV loaded, Apply must be refused and the alarm left unset.
                   f.wavFileLoaded = False
                   Answer("Invalid WAV File")
                   f.btnApply.PerformClick()
                   Assert.Equal("You must enter a valid WAV File", said)
                   Assert.Equal("Not Set", f.lblAlarmTime.Text)
               End Sub)
    End Sub

    <Fact>
    Public Sub AlarmFiresOnlyWhenTheSetTimeComes()
        Dim sound = Wav()
        Dim at = Now.AddMinutes(1)
        ' The alarm time has no seconds, so due is the start of the next minute. For example, at
        ' 14:37:42, at becomes 14:38:42 and due is 14:38:00.
        Dim due = at.Date.AddHours(at.Hour).AddMinutes(at.Minute)
        Ui.Run(Sub()
                   Dim f = MainWindow()
                   f.TabControl1.SelectedTab = f.TabPage5
                   f.txtSndFile.Text = sound
                   f.wavFileLoaded = True
                   ' The 12-hour hour is used, so 14 gives 2, and both 0 and 12 give 12.
                   f.cmbHour.Text = CStr(If(at.Hour Mod 12 = 0, 12, at.Hour Mod 12))
                   f.cmbMinute.Text = at.ToString("mm")
                   f.rAM.Checked = at.Hour < 12
                   f.rPM.Checked = at.Hour >= 12
                   Answer("Alarm Success")
                   f.btnApply.PerformClick()
                   ' A quicker tick, so no second of the clock is skipped while waiting.
                   f.Timer2.Interval = 250
                   Try
                       ' Until 300 ms before due, no sound may play. During the next 1.5 seconds
                       ' it must.
                       Assert.DoesNotContain("sndPlaySound", Stderr(Sub() Ui.Pump(CInt((due - Now).TotalMilliseconds) - 300)))
                       Assert.Contains("sndPlaySound: playing " & sound, Stderr(Sub() Ui.Pump(1500)))
                   Finally
                       ' The Finally block restores the interval and clears the alarm, so later
                       ' tests see no set alarm.
                       f.Timer2.Interval = 1000
                       f.btnReset.PerformClick()
                   End Try
               End Sub)
    End Sub

    <Fact>
    Public Sub SavedPresetLoadsBack()
        Dim preset = Path.Combine(Temp, "morning.pre")
        Ui.Run(Sub()
                   Dim f = MainWindow()
                   f.TabControl1.SelectedTab = f.TabPage5
                   f.cmbHour.Text = "6"
                   f.cmbMinute.Text = "45"
                   f.rAM.Checked = True
                   f.txtSndFile.Text = "/sounds/bell.wav"
                   ' Two answers are queued: the save dialog gets the file name, then the success
                   ' box is closed.
                   Answer("Save Preset...", preset)
                   Answer("Save Success")
                   f.mnuSavePre.PerformClick()

                   ' Every field is changed and wavFileLoaded is cleared, so only loading the
                   ' preset can restore them.
                   f.cmbHour.Text = "11"
                   f.cmbMinute.Text = "10"
                   f.rPM.Checked = True
                   f.txtSndFile.Text = ""
                   f.wavFileLoaded = False
                   Answer("Load Preset...", preset)
                   f.mnuLoadPre.PerformClick()
                   Assert.Equal({"6", "45", "/sounds/bell.wav"}, {f.cmbHour.Text, f.cmbMinute.Text, f.txtSndFile.Text})
                   Assert.True(f.rAM.Checked AndAlso Not f.rPM.Checked)
                   Assert.True(f.wavFileLoaded)
               End Sub)
    End Sub

    <Fact>
    Public Sub FileExitClosesTheMainWindowWhichEndsTheProgram()
        Ui.Run(Sub()
                   Dim f = MainWindow()
                   ' DorreVel is the start form. Exit must dispose it together with the main
                   ' window.
                   Dim start = Global.Dorrevel.My.MyProject.Forms.DorreVel
                   f.mnuExit.PerformClick()
                   Assert.True(f.IsDisposed)
                   Assert.True(start.IsDisposed)
                   ' The program's other windows end with it; it is started again for the other tests.
                   For Each w In Application.OpenForms.Cast(Of Form)().ToList()
                       w.Close()
                   Next
                   ' The program is started again so the other tests find the main window.
                   MainWindow()
               End Sub)
    End Sub
End Class
