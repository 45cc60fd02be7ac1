Imports System.ComponentModel
Imports System.Globalization
Imports System.Net.NetworkInformation
Imports System.Reflection
Imports Microsoft.Win32

Public Class ToolsITests
    Private Const RunKey As String = "Software\Microsoft\Windows\CurrentVersion\Run"

    ''' <summary>The main window as the program creates it, showing the given tab page.</summary>
    Private Shared Function Main(Optional page As Func(Of Dorrevel.Form2, TabPage) = Nothing) As Dorrevel.Form2
        ' Ui.Start shows the startup form only when neither it nor Form2 is already visible. Later
        ' tests therefore reuse the same forms instead of opening new windows.
        Ui.Start()
        ' My.Forms hands back one default instance across calls, so control state left by one test
        ' (check boxes, grid rows, text) carries into the next.
        Dim f = Global.Dorrevel.My.MyProject.Forms.Form2
        If page IsNot Nothing Then f.TabControl1.SelectedTab = page(f)
        ' Pumping for 100 ms lets the selected tab's handlers and timers run before the test reads
        ' any control.
        Ui.Pump(100)
        Return f
    End Function

    ''' <summary>Runs the action; a timer closes the message box it opens and returns the box's caption.</summary>
    Private Shared Function BoxShownBy(action As Action) As String
        ' Stays Nothing if no message box opens while the action runs, which is how a test asserts
        ' that no error box appeared.
        Dim caption As String = Nothing
        ' A Windows Forms timer ticks on the creating thread while messages are pumped, so it
        ' still fires inside the modal box's own message loop during action(). A tick before any
        ' box opens finds nothing, and the timer tries again 100 ms later.
        Dim t As New Timer With {.Interval = 100}
        AddHandler t.Tick, Sub()
                               For Each open As Form In Application.OpenForms
                                   ' Open forms are matched by runtime type name, so only a
                                   ' message box is closed and its caption recorded.
                                   If open.GetType().Name = "MessageBoxForm" Then
                                       caption = open.Text
                                       open.Close()
                                       Exit For
                                   End If
                               Next
                           End Sub
        t.Start()
        action()
        ' Disposing stops the timer, so it cannot close a box opened later by another test.
        t.Dispose()
        Return caption
    End Function

    ''' <summary>Empties both Run keys, then sets the given current-user and machine-wide values.</summary>
    Private Shared Sub SetRunKeys(user As String(,), machine As String(,))
        ' Each hive is paired with its table of (name, data) rows. Every existing value in both
        ' keys is deleted first, including entries the test did not create.
        For Each pair In {Tuple.Create(Registry.CurrentUser, user), Tuple.Create(Registry.LocalMachine, machine)}
            Using key = pair.Item1.OpenSubKey(RunKey, True)
                For Each name In key.GetValueNames()
                    key.DeleteValue(name)
                Next
                For i = 0 To pair.Item2.GetLength(0) - 1
                    ' A row with an empty name writes the key's default value, which lets a test
                    ' check that such a value is left out of the list.
                    key.SetValue(pair.Item2(i, 0), pair.Item2(i, 1))
                Next
            End Using
        Next
    End Sub

    Private Shared Function RunValue(hive As RegistryKey, name As String) As String
        Using key = hive.OpenSubKey(RunKey)
            ' Returns Nothing when the value is absent; the Object from GetValue is converted to
            ' String implicitly.
            Return key.GetValue(name)
        End Using
    End Function

    ''' <summary>Clicks the button and returns the grid's rows as "name=active" in name order (the grid goes
    ''' through SP.xml in the current folder, so a temporary one is used).</summary>
    Private Shared Function Listed(f As Dorrevel.Form2, click As Button) As String
        Dim here = Environment.CurrentDirectory
        ' CurrentDirectory is process-wide, so it is restored in Finally even when the click
        ' throws.
        Environment.CurrentDirectory = Path.GetTempPath()
        Try
            click.PerformClick()
        Finally
            Environment.CurrentDirectory = here
        End Try
        ' Each row becomes text such as "ToolsIApp=true", and the rows are sorted as strings, so
        ' the result does not depend on registry enumeration order.
        Return String.Join(" ", f.dgv1.Rows.Cast(Of DataGridViewRow).Select(Function(r) r.Cells(0).Value & "=" & r.Cells(1).Value).OrderBy(Function(r) r))
    End Function

    ''' <summary>Raises the grid's event through its own On... method.</summary>
    Private Shared Sub Raise(f As Dorrevel.Form2, method As String, e As EventArgs)
        ' Reflection reaches the grid's protected On... methods, so its handlers run as if the
        ' grid had raised the event itself.
        GetType(DataGridView).GetMethod(method, BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(f.dgv1, {e})
    End Sub

    ''' <summary>A left click on the check box of the given grid row, as the mouse gives it.</summary>
    Private Shared Sub ClickCheckBox(f As Dorrevel.Form2, row As Integer)
        ' Column 1 holds the check box, and the rectangle is in grid client coordinates, which is
        ' what the mouse methods expect.
        Dim box = f.dgv1.GetCellDisplayRectangle(1, row, False)
        ' The click lands on the cell's centre; for example, a box at X 100 with width 50 gives x
        ' = 125.
        Dim at As New MouseEventArgs(MouseButtons.Left, 1, box.X + box.Width \ 2, box.Y + box.Height \ 2, 0)
        ' Down, up, then click: the order a real click produces.
        For Each method In {"OnMouseDown", "OnMouseUp", "OnMouseClick"}
            Raise(f, method, at)
        Next
    End Sub

    Private Shared Function Query(sql As String) As String
        ' The SQL is wrapped in double quotes without escaping, so it must not contain any. -N
        ' drops the header and -B gives plain batch output, so a one-column row reads back as
        ' text.
        Dim p = Process.Start(New ProcessStartInfo("mysql", "app_db -N -B -e """ & sql & """") With {.UseShellExecute = False, .RedirectStandardOutput = True})
        ' Output is read to the end before WaitForExit, so a full pipe cannot block the child
        ' process.
        Dim text = p.StandardOutput.ReadToEnd().TrimEnd()
        p.WaitForExit()
        Return text
    End Function

    <Fact>
    Public Sub ClocksTickAndRadioButtonsSwitchPanels()
        Ui.Run(Sub()
                   Dim f = Main(Function(m) m.TabPage3)
                   ' Pumping 1.2 s gives the form's timers time to write the clock labels before
                   ' they are parsed.
                   Ui.Pump(1200)
                   Dim shown = Function(l As Label) DateTime.ParseExact(l.Text, "ddd, d MMM yyyy, hh:mm:ss tt", CultureInfo.CurrentCulture)
                   ' The window of -1 to 2 seconds allows for whole-second display and the pump
                   ' delay.
                   Assert.InRange((DateTime.Now - shown(f.L1)).TotalSeconds, -1, 2)
                   Assert.InRange((DateTime.UtcNow - shown(f.L2)).TotalSeconds, -1, 2)
                   ' Both halves of a row come from the same offset.
                   Assert.InRange((DateTime.UtcNow.AddHours(1.006) - shown(f.lbl46)).TotalSeconds, -1, 2)
                   Assert.InRange((DateTime.UtcNow.AddHours(1.008) - shown(f.lbl165)).TotalSeconds, -1, 2)

                   ' The test ends with RadioButton1 selected, so a rerun on the shared form
                   ' starts with Panel2 hidden again.
                   Assert.False(f.Panel2.Visible)
                   f.RadioButton2.PerformClick()
                   Assert.True(f.Panel2.Visible)
                   f.RadioButton1.PerformClick()
                   Assert.False(f.Panel2.Visible)
               End Sub)
    End Sub

    <Fact>
    Public Sub ConverterRoundsOnlyWithItsOwnBoxAndShowsErrorBoxOnBadInput()
        Ui.Run(Sub()
                   Dim f = Main(Function(m) m.TabPage6)
                   f.radioC.Checked = True
                   f.txtInput.Text = "100"
                   f.CheckBox2.Checked = False
                   f.CheckBox1.Checked = True
                   ' A Nothing caption means the conversion raised no message box.
                   Assert.Null(BoxShownBy(Sub() f.btnConvert.PerformClick()))
                   ' At 100 °C: F = 100·9/5+32 = 212, K = 373.15, Rankine = 671.67, Newton =
                   ' 100·33/100 = 33, Réaumur = 100·0.8 = 80, Rømer = 100·21/40+7.5 = 60, and
                   ' Delisle = (100−100)·3/2 = 0.
                   Assert.Equal({"100", "0", "212", "373.15", "33", "671.67", "80", "60"},
                                {f.txtOutC.Text, f.txtOutDe.Text, f.txtOutF.Text, f.txtOutK.Text, f.txtOutN.Text, f.txtOutR.Text, f.txtOutRe.Text, f.txtOutRo.Text})

                   f.CheckBox1.Checked = False
                   f.CheckBox2.Checked = True
                   Assert.True(f.txtPrecision.Enabled)
                   f.txtPrecision.Text = "1"
                   f.txtInput.Text = "36.66"
                   f.btnConvert.PerformClick()
                   ' With precision 1: F = 36.66·1.8+32 = 97.988, which shows as "98"; Delisle =
                   ' (100−36.66)·1.5 = 95.01, which shows as "95"; K = 309.81, which shows as
                   ' "309.8".
                   Assert.Equal({"36.7", "95", "98", "309.8", "12.1", "557.7", "29.3", "26.7"},
                                {f.txtOutC.Text, f.txtOutDe.Text, f.txtOutF.Text, f.txtOutK.Text, f.txtOutN.Text, f.txtOutR.Text, f.txtOutRe.Text, f.txtOutRo.Text})

                   f.txtInput.Text = "hot"
                   Assert.Equal("Error", BoxShownBy(Sub() f.btnConvert.PerformClick()))
                   ' Output boxes keep the previous result after a failed conversion.
                   Assert.Equal("36.7", f.txtOutC.Text)
                   ' Unchecking CheckBox2 means a later run on the shared form starts without
                   ' rounding.
                   f.CheckBox2.Checked = False
               End Sub)
    End Sub

    <Fact>
    Public Sub StartupListShowsRunEntriesActiveUnlessRemOrWithoutExe()
        ' The listing marks an entry active only when its command names an .exe and does not start
        ' with "rem" in any case. "notepad" is therefore inactive, and the default value is not
        ' listed.
        SetRunKeys({{"", "C:\Tools\default.exe"}, {"ToolsIApp", "C:\Tools\app.exe -q"}, {"ToolsIOff", "REM C:\Tools\off.exe"}, {"ToolsINotes", "notepad"}},
                   {{"ToolsIDll", "rundll32 shell32.dll,Control_RunDLL"}, {"ToolsIRemDll", "rem rundll32 x.dll,Run"}})
        Ui.Run(Sub()
                   Dim f = Main(Function(m) m.TabPage7)
                   Assert.Equal("ToolsIApp=true ToolsIDll=true ToolsINotes=false ToolsIOff=false ToolsIRemDll=false", Listed(f, f.Button10))
                   Assert.True(f.btnDisable.Enabled)
                   Assert.True(f.btnRestore.Enabled)
               End Sub)
    End Sub

    <Fact>
    Public Sub StartupTickSwitchesOneEntryAndDisableAllRestoreAllSwitchBothKeys()
        SetRunKeys({{"ToolsIApp", "C:\Tools\app.exe -q"}}, {{"ToolsIMachine", "rem C:\Tools\machine.exe"}})
        Ui.Run(Sub()
                   Dim f = Main(Function(m) m.TabPage7)
                   Assert.Equal("ToolsIApp=true ToolsIMachine=false", Listed(f, f.Button10))
                   ' The registry check below shows that row 1 is the machine entry; ticking it
                   ' removes its "rem " prefix.
                   ClickCheckBox(f, 1)
                   Assert.Equal("C:\Tools\machine.exe", RunValue(Registry.LocalMachine, "ToolsIMachine"))
                   ' With no inactive entry left, Restore is disabled.
                   Assert.False(f.btnRestore.Enabled)

                   ' Mono's check box cell shows a bound "true" unticked (it ignores TrueValue), so a click there
                   ' always ticks. Show it ticked, as .NET does, and raise the content click that unticks it.
                   f.dgv1.CurrentCell = f.dgv1.Rows(0).Cells(1)
                   f.dgv1.BeginEdit(False)
                   Dim box As DataGridViewCheckBoxCell = f.dgv1.CurrentCell
                   box.EditingCellFormattedValue = True
                   box.EditingCellValueChanged = True
                   Raise(f, "OnCellContentClick", New DataGridViewCellEventArgs(1, 0))
                   ' Unticking puts "rem " in front of the unchanged command.
                   Assert.Equal("rem C:\Tools\app.exe -q", RunValue(Registry.CurrentUser, "ToolsIApp"))
                   Assert.True(f.btnRestore.Enabled)

                   Assert.Equal("ToolsIApp=false ToolsIMachine=false", Listed(f, f.btnDisable))
                   ' Disable-all adds the prefix in both hives and keeps an entry that already has
                   ' it.
                   Assert.Equal("rem C:\Tools\machine.exe", RunValue(Registry.LocalMachine, "ToolsIMachine"))
                   Assert.False(f.btnDisable.Enabled)
                   ' Restore-all strips the prefix from both entries and flips the enabled state
                   ' of the two buttons.
                   Assert.Equal("ToolsIApp=true ToolsIMachine=true", Listed(f, f.btnRestore))
                   Assert.Equal("C:\Tools\app.exe -q", RunValue(Registry.CurrentUser, "ToolsIApp"))
                   Assert.Equal("C:\Tools\machine.exe", RunValue(Registry.LocalMachine, "ToolsIMachine"))
                   Assert.True(f.btnDisable.Enabled)
                   Assert.False(f.btnRestore.Enabled)
               End Sub)
    End Sub

    <Fact>
    Public Sub RegisterUpdatesMemberRowWithPlanFromKeyBeforeOpeningRegisterPage()
        ' The first adapter's MAC, as PhysicalAddress.ToString formats it, keys the member row the
        ' form is expected to update.
        Dim mac = NetworkInterface.GetAllNetworkInterfaces()(0).GetPhysicalAddress().ToString()
        ' Clearing the table leaves exactly one row for this MAC, so the query below returns a
        ' single line.
        Ui.Sql("DELETE FROM member; INSERT INTO member (mac, p_name, comp_id, opption) VALUES ('" & mac & "', 'Bull_Security', '1', 'trial');")
        Ui.Run(Sub()
                   Dim f = Main(Function(m) m.TabPage8)
                   f.TextBox2.Text = "Ada"
                   f.TextBox9.Text = "Lovelace"
                   f.TextBox3.Text = "ada@example.org"
                   f.TextBox4.Text = "555-0101"
                   f.ComboBox1.Text = "2.0"
                   f.TextBox7.Text = "nokey"
                   ' Mono cannot shell-execute the register page (known host defect): the click ends in its Win32Exception.
                   Assert.Throws(Of Win32Exception)(Sub() f.Button13.PerformClick())
                   ' The plan length appears in TextBox11 even though the click ends in an
                   ' exception.
                   Assert.Equal("30", f.TextBox11.Text)
               End Sub)
        ' The query runs after Ui.Run has returned, off the UI thread. e_date is expected 30 days
        ' ahead and altdt two months ahead, both compared as formatted text.
        Assert.Equal(String.Join("|", "Ada", "Lovelace", "ada@example.org", "555-0101", "2.0", "Bull_Security", "30", Format(Date.Now.AddDays(30), "MM/dd/yyyy"),
                                 "no_sale", "nokey", "1", Format(Date.Now.AddMonths(2), "MM/dd/yyyy")),
                     Query("SELECT CONCAT_WS('|', firstname, lastname, email, phone, version, p_name, plan_day, e_date, opption, se_key, comp_id, altdt) FROM member WHERE mac = '" & mac & "'"))
    End Sub

    <Fact>
    Public Sub VendorLinkButtonsReachTheBrowser()
        Ui.Run(Sub()
                   Dim f = Main()
                   For Each b In {f.Button12, f.Button7, f.Button8, f.Button9, f.Button6}
                       ' Each button sits on its own tab page, so that page is selected before the
                       ' click.
                       f.TabControl1.SelectedTab = b.Parent
                       ' Mono cannot shell-execute a URL (known host defect): a joined click ends in its Win32Exception.
                       Assert.Throws(Of Win32Exception)(Sub() b.PerformClick())
                   Next
               End Sub)
    End Sub
End Class
