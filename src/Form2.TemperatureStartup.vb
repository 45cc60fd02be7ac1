' Converts one temperature between eight scales, and lists and toggles the programs in the Windows
' Run registry keys. btnConvert_Click parses the input in the scale picked by the radio buttons,
' fills every output box, and can round them. For startup entries, an entry is marked off by
' writing "rem " before its stored command. readSP, checkRegistry and disableSP each walk the Run
' key opened from regKeyCU and then the one opened from regKeyLM, sharing the regShell handle. The
' buttons and grid clicks run disableSP or a single-entry toggle, then readSP, loadGrid and
' checkRegistry in that order, so the grid and buttons match what was written.
Imports System.Management
Imports System.IO
Imports System.Xml
Imports System.Xml.Serialization
Imports MySql.Data.MySqlClient
Partial Public Class Form2
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Each scale has its own block that computes the seven other scales straight from the parsed
    ''' input. No block goes through a common base scale. Each block fills all eight output boxes,
    ''' including the input scale's own box.
    ''' </summary>
    Private Sub btnConvert_Click(sender As System.Object, e As System.EventArgs) Handles btnConvert.Click
        ' Any parse or rounding failure lands in the single Catch. Boxes already written by then
        ' keep their text. For example, a precision of 16 passes the parse but makes Math.Round
        ' throw, which leaves the unrounded values on screen.
        Try
            Dim celsius As Double
            Dim delisle As Double
            Dim farenheit As Double

            ' The text is read once and parsed only inside whichever scale block runs. If no radio
            ' button is checked, nothing is parsed and the output boxes keep their old text.
            Dim input As String = txtInput.Text

            Dim kelvin As Double
            Dim newton As Double

            Dim precisionstr As String = txtPrecision.Text
            ' Parsed only with rounding on. An empty or non-numeric precision field then stops the
            ' whole conversion with the error box before any output is written.
            Dim precision As Integer = If(CheckBox2.Checked, Convert.ToInt32(precisionstr), 0)

            Dim rankine As Double
            Dim reaumur As Double
            Dim romer As Double

            ' The blocks are separate Ifs rather than ElseIf, so every checked radio runs its
            ' block and the last one wins. Example with 100 C: Delisle 0, F 212, K 373.15, Newton
            ' 33, Rankine 671.67, Reaumur 80, Romer 60.
            If radioC.Checked = True Then
                celsius = Convert.ToDouble(input)
                delisle = (100 - celsius) * 3 / 2
                farenheit = celsius * 1.8 + 32
                kelvin = celsius + 273.15
                newton = celsius * 33 / 100
                rankine = (celsius + 273.15) * 1.8
                reaumur = celsius * 4 / 5
                romer = celsius * 21 / 40 + 7.5

                ' The unrounded values are written first and are overwritten only when CheckBox2
                ' is ticked.
                txtOutC.Text = Convert.ToString(celsius)
                txtOutDe.Text = Convert.ToString(delisle)
                txtOutF.Text = Convert.ToString(farenheit)
                txtOutK.Text = Convert.ToString(kelvin)
                txtOutN.Text = Convert.ToString(newton)
                txtOutR.Text = Convert.ToString(rankine)
                txtOutRe.Text = Convert.ToString(reaumur)
                txtOutRo.Text = Convert.ToString(romer)

                ' Math.Round with no midpoint argument rounds halves to the even neighbour. For
                ' example, 0 C gives Romer 7.5, which shows as 8 at precision 0, while 6.5 would
                ' show as 6.
                If CheckBox2.Checked = True Then
                    txtOutC.Text = Math.Round(celsius, precision).ToString
                    txtOutDe.Text = Math.Round(delisle, precision).ToString
                    txtOutF.Text = Math.Round(farenheit, precision).ToString
                    txtOutK.Text = Math.Round(kelvin, precision).ToString
                    txtOutN.Text = Math.Round(newton, precision).ToString
                    txtOutR.Text = Math.Round(rankine, precision).ToString
                    txtOutRe.Text = Math.Round(reaumur, precision).ToString
                    txtOutRo.Text = Math.Round(romer, precision).ToString
                End If

            End If

            ' The Delisle scale runs downward from boiling. Example with 0 De: C 100, F 212, K
            ' 373.15, N 33, R 671.67, Re 80, Ro 60. With 150 De every result is the freezing
            ' point: C 0, F 32, K 273.15.
            If radioDe.Checked = True Then
                delisle = Convert.ToDouble(input)
                celsius = 100 - delisle * 2 / 3
                farenheit = 212 - delisle * 6 / 5
                kelvin = 373.15 - delisle * 2 / 3
                newton = 33 - delisle * 11 / 50
                rankine = 671.67 - delisle * 6 / 5
                reaumur = 80 - delisle * 8 / 15
                romer = 60 - delisle * 7 / 20

                txtOutC.Text = Convert.ToString(celsius)
                txtOutDe.Text = Convert.ToString(delisle)
                txtOutF.Text = Convert.ToString(farenheit)
                txtOutK.Text = Convert.ToString(kelvin)
                txtOutN.Text = Convert.ToString(newton)
                txtOutR.Text = Convert.ToString(rankine)
                txtOutRe.Text = Convert.ToString(reaumur)
                txtOutRo.Text = Convert.ToString(romer)

                If CheckBox2.Checked = True Then
                    txtOutC.Text = Math.Round(celsius, precision).ToString
                    txtOutDe.Text = Math.Round(delisle, precision).ToString
                    txtOutF.Text = Math.Round(farenheit, precision).ToString
                    txtOutK.Text = Math.Round(kelvin, precision).ToString
                    txtOutN.Text = Math.Round(newton, precision).ToString
                    txtOutR.Text = Math.Round(rankine, precision).ToString
                    txtOutRe.Text = Math.Round(reaumur, precision).ToString
                    txtOutRo.Text = Math.Round(romer, precision).ToString
                End If
            End If

            ' Example with 32 F: C 0, De (212 - 32) * 5 / 6 = 150, K 491.67 / 1.8 = 273.15, N 0, R
            ' 491.67, Re 0, Ro 7.5.
            If radioF.Checked = True Then
                farenheit = Convert.ToDouble(input)
                celsius = (farenheit - 32) / 1.8
                delisle = (212 - farenheit) * 5 / 6
                kelvin = (farenheit + 459.67) / 1.8
                newton = (farenheit - 32) * 11 / 60
                rankine = farenheit + 459.67
                reaumur = (farenheit - 32) * 4 / 9
                romer = (farenheit - 32) * 7 / 24 + 7.5

                txtOutC.Text = Convert.ToString(celsius)
                txtOutDe.Text = Convert.ToString(delisle)
                txtOutF.Text = Convert.ToString(farenheit)
                txtOutK.Text = Convert.ToString(kelvin)
                txtOutN.Text = Convert.ToString(newton)
                txtOutR.Text = Convert.ToString(rankine)
                txtOutRe.Text = Convert.ToString(reaumur)
                txtOutRo.Text = Convert.ToString(romer)

                If CheckBox2.Checked = True Then
                    txtOutC.Text = Math.Round(celsius, precision).ToString
                    txtOutDe.Text = Math.Round(delisle, precision).ToString
                    txtOutF.Text = Math.Round(farenheit, precision).ToString
                    txtOutK.Text = Math.Round(kelvin, precision).ToString
                    txtOutN.Text = Math.Round(newton, precision).ToString
                    txtOutR.Text = Math.Round(rankine, precision).ToString
                    txtOutRe.Text = Math.Round(reaumur, precision).ToString
                    txtOutRo.Text = Math.Round(romer, precision).ToString
                End If
            End If

            ' Example with 273.15 K: C 0, De 100 * 3 / 2 = 150, F 491.67 - 459.67 = 32, R 491.67.
            ' The unrounded boxes show the double as computed, so decimal constants such as 273.15
            ' can leave long fractional tails. The rounding option trims these.
            If radioK.Checked = True Then
                kelvin = Convert.ToDouble(input)
                celsius = kelvin - 273.15
                delisle = (373.15 - kelvin) * 3 / 2
                farenheit = kelvin * 1.8 - 459.67
                newton = (kelvin - 273.15) * 33 / 100
                rankine = kelvin * 1.8
                reaumur = (kelvin - 273.15) * 4 / 5
                romer = (kelvin - 273.15) * 21 / 40 + 7.5

                txtOutC.Text = Convert.ToString(celsius)
                txtOutDe.Text = Convert.ToString(delisle)
                txtOutF.Text = Convert.ToString(farenheit)
                txtOutK.Text = Convert.ToString(kelvin)
                txtOutN.Text = Convert.ToString(newton)
                txtOutR.Text = Convert.ToString(rankine)
                txtOutRe.Text = Convert.ToString(reaumur)
                txtOutRo.Text = Convert.ToString(romer)

                If CheckBox2.Checked = True Then
                    txtOutC.Text = Math.Round(celsius, precision).ToString
                    txtOutDe.Text = Math.Round(delisle, precision).ToString
                    txtOutF.Text = Math.Round(farenheit, precision).ToString
                    txtOutK.Text = Math.Round(kelvin, precision).ToString
                    txtOutN.Text = Math.Round(newton, precision).ToString
                    txtOutR.Text = Math.Round(rankine, precision).ToString
                    txtOutRe.Text = Math.Round(reaumur, precision).ToString
                    txtOutRo.Text = Math.Round(romer, precision).ToString
                End If
            End If

            ' Example with 33 N: C 100, De 0, F 180 + 32 = 212, K 373.15, R 671.67, Re 80, Ro 52.5
            ' + 7.5 = 60.
            If radioN.Checked = True Then
                newton = Convert.ToDouble(input)
                celsius = newton * 100 / 33
                delisle = (33 - newton) * 50 / 11
                farenheit = newton * 60 / 11 + 32
                kelvin = newton * 100 / 33 + 273.15
                rankine = newton * 60 / 11 + 491.67
                reaumur = newton * 80 / 33
                romer = newton * 35 / 22 + 7.5


                txtOutC.Text = Convert.ToString(celsius)
                txtOutDe.Text = Convert.ToString(delisle)
                txtOutF.Text = Convert.ToString(farenheit)
                txtOutK.Text = Convert.ToString(kelvin)
                txtOutN.Text = Convert.ToString(newton)
                txtOutR.Text = Convert.ToString(rankine)
                txtOutRe.Text = Convert.ToString(reaumur)
                txtOutRo.Text = Convert.ToString(romer)

                If CheckBox2.Checked = True Then
                    txtOutC.Text = Math.Round(celsius, precision).ToString
                    txtOutDe.Text = Math.Round(delisle, precision).ToString
                    txtOutF.Text = Math.Round(farenheit, precision).ToString
                    txtOutK.Text = Math.Round(kelvin, precision).ToString
                    txtOutN.Text = Math.Round(newton, precision).ToString
                    txtOutR.Text = Math.Round(rankine, precision).ToString
                    txtOutRe.Text = Math.Round(reaumur, precision).ToString
                    txtOutRo.Text = Math.Round(romer, precision).ToString
                End If
            End If

            ' Example with 491.67 R: C 273.15 - 273.15 = 0, De 180 * 5 / 6 = 150, F 32, K 273.15,
            ' N 0, Re 0, Ro 7.5.
            If radioR.Checked = True Then
                rankine = Convert.ToDouble(input)
                celsius = rankine / 1.8 - 273.15
                delisle = (671.67 - rankine) * 5 / 6
                farenheit = rankine - 459.67
                kelvin = rankine / 1.8
                newton = (rankine - 491.67) * 11 / 60
                reaumur = (rankine * 5 / 9 - 273.15) * 4 / 5
                romer = (rankine - 491.67) * 7 / 24 + 7.5

                txtOutC.Text = Convert.ToString(celsius)
                txtOutDe.Text = Convert.ToString(delisle)
                txtOutF.Text = Convert.ToString(farenheit)
                txtOutK.Text = Convert.ToString(kelvin)
                txtOutN.Text = Convert.ToString(newton)
                txtOutR.Text = Convert.ToString(rankine)
                txtOutRe.Text = Convert.ToString(reaumur)
                txtOutRo.Text = Convert.ToString(romer)

                If CheckBox2.Checked = True Then
                    txtOutC.Text = Math.Round(celsius, precision).ToString
                    txtOutDe.Text = Math.Round(delisle, precision).ToString
                    txtOutF.Text = Math.Round(farenheit, precision).ToString
                    txtOutK.Text = Math.Round(kelvin, precision).ToString
                    txtOutN.Text = Math.Round(newton, precision).ToString
                    txtOutR.Text = Math.Round(rankine, precision).ToString
                    txtOutRe.Text = Math.Round(reaumur, precision).ToString
                    txtOutRo.Text = Math.Round(romer, precision).ToString
                End If
            End If

            ' Example with 80 Re: C 100, De 0, F 180 + 32 = 212, K 373.15, N 33, R 671.67, Ro 52.5
            ' + 7.5 = 60.
            If radioRe.Checked = True Then
                reaumur = Convert.ToDouble(input)
                celsius = reaumur * 5 / 4
                delisle = (80 - reaumur) * 15 / 8
                farenheit = reaumur * 9 / 4 + 32
                kelvin = reaumur * 5 / 4 + 273.15
                newton = reaumur * 33 / 80
                rankine = reaumur * 9 / 4 + 491.67
                romer = reaumur * 21 / 32 + 7.5

                txtOutC.Text = Convert.ToString(celsius)
                txtOutDe.Text = Convert.ToString(delisle)
                txtOutF.Text = Convert.ToString(farenheit)
                txtOutK.Text = Convert.ToString(kelvin)
                txtOutN.Text = Convert.ToString(newton)
                txtOutR.Text = Convert.ToString(rankine)
                txtOutRe.Text = Convert.ToString(reaumur)
                txtOutRo.Text = Convert.ToString(romer)

                If CheckBox2.Checked = True Then
                    txtOutC.Text = Math.Round(celsius, precision).ToString
                    txtOutDe.Text = Math.Round(delisle, precision).ToString
                    txtOutF.Text = Math.Round(farenheit, precision).ToString
                    txtOutK.Text = Math.Round(kelvin, precision).ToString
                    txtOutN.Text = Math.Round(newton, precision).ToString
                    txtOutR.Text = Math.Round(rankine, precision).ToString
                    txtOutRe.Text = Math.Round(reaumur, precision).ToString
                    txtOutRo.Text = Math.Round(romer, precision).ToString
                End If
            End If

            ' Every formula here first removes Romer's 7.5 offset. Example with 60 Ro: 52.5 * 40 /
            ' 21 = 100 C, De 0, F 212, N 33, Re 80.
            If radioRo.Checked = True Then
                romer = Convert.ToDouble(input)
                celsius = (romer - 7.5) * 40 / 21
                delisle = (60 - romer) * 20 / 7
                farenheit = (romer - 7.5) * 24 / 7 + 32
                kelvin = (romer - 7.5) * 40 / 21 + 273.15
                newton = (romer - 7.5) * 22 / 35
                rankine = (romer - 7.5) * 24 / 7 + 491.67
                reaumur = (romer - 7.5) * 32 / 21

                txtOutC.Text = Convert.ToString(celsius)
                txtOutDe.Text = Convert.ToString(delisle)
                txtOutF.Text = Convert.ToString(farenheit)
                txtOutK.Text = Convert.ToString(kelvin)
                txtOutN.Text = Convert.ToString(newton)
                txtOutR.Text = Convert.ToString(rankine)
                txtOutRe.Text = Convert.ToString(reaumur)
                txtOutRo.Text = Convert.ToString(romer)

                If CheckBox2.Checked = True Then
                    txtOutC.Text = Math.Round(celsius, precision).ToString
                    txtOutDe.Text = Math.Round(delisle, precision).ToString
                    txtOutF.Text = Math.Round(farenheit, precision).ToString
                    txtOutK.Text = Math.Round(kelvin, precision).ToString
                    txtOutN.Text = Math.Round(newton, precision).ToString
                    txtOutR.Text = Math.Round(rankine, precision).ToString
                    txtOutRe.Text = Math.Round(reaumur, precision).ToString
                    txtOutRo.Text = Math.Round(romer, precision).ToString
                End If
            End If
        Catch ex As Exception
            ' Inside a Visual Basic Catch, Err holds the caught exception, so the box shows its
            ' message text.
            MsgBox(Err.Description, MsgBoxStyle.Information, "Error")
        End Try



    End Sub
    Private Sub CheckBox2_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles CheckBox2.CheckedChanged
        ' This only enables the precision box. Whether rounding happens is decided by CheckBox2 in
        ' btnConvert_Click.
        txtPrecision.Enabled = CheckBox2.Checked
    End Sub

    ''' <summary>
    ''' Rebuilds the list from scratch, adding one StartupPrograms object for every named value in
    ''' both Run keys. The path field holds the value name, and active is set from the stored
    ''' command. The grid shows this list after loadGrid.
    ''' </summary>
    Private Sub readSP()
        ' Clearing first keeps repeated calls, one after each toggle, from stacking duplicate
        ' rows.
        SP.Clear()
        ' Opened read-only, because this pass only classifies entries and writes nothing.
        regShell = regKeyCU.OpenSubKey("Software\Microsoft\Windows\CurrentVersion\Run", False)
        Dim key As String
        Dim value As String
        Dim values() As String = regShell.GetValueNames
        Dim i As Integer = 0
        Do While i < values.Length
            key = values(i)
            ' The empty name is the key's default value, and it is never listed.
            If key <> "" Then
                Dim startupProgram As New StartupPrograms
                startupProgram.path = key
                ' Lowercasing makes the "rem", ".exe" and "rundll32" tests ignore case.
                value = CStr(regShell.GetValue(key)).ToLower
                ' And binds tighter than Or, so the test reads (has ".exe" and no "rem" prefix) or
                ' starts with "rundll32". For example, "c:\app.exe" is active, "rem c:\app.exe" is
                ' inactive, and "c:\tool.bat" is inactive without any prefix.
                If value.Contains(".exe") And Microsoft.VisualBasic.Left(value, 3) <> "rem" Or Microsoft.VisualBasic.Left(value, 8) = "rundll32" Then
                    startupProgram.active = True
                Else
                    If Microsoft.VisualBasic.Left(value, 3) = "rem" Then
                        ' This pass only ever turns Restore on. Turning it off happens in
                        ' checkRegistry.
                        btnRestore.Enabled = True
                        startupProgram.active = False
                    Else
                        startupProgram.active = False
                    End If
                End If
                SP.Add(startupProgram)
            End If
            i += 1
        Loop
        regShell.Close()
        ' The same rules apply to the regKeyLM Run key. A name present in both keys yields two
        ' rows with the same path.
        regShell = regKeyLM.OpenSubKey("SOFTWARE\Microsoft\Windows\CurrentVersion\Run", False)
        Dim values2() As String = regShell.GetValueNames
        Dim i2 As Integer = 0
        Dim key2 As String
        Dim value2 As String
        Do While i2 < values2.Length
            key2 = values2(i2)
            If key2 <> "" Then
                Dim startupProgram As New StartupPrograms
                startupProgram.path = key2
                value2 = CStr(regShell.GetValue(key2)).ToLower
                If value2.Contains(".exe") And Microsoft.VisualBasic.Left(value2, 3) <> "rem" Or Microsoft.VisualBasic.Left(value2, 8) = "rundll32" Then
                    startupProgram.active = True
                Else
                    If Microsoft.VisualBasic.Left(value2, 3) = "rem" Then
                        btnRestore.Enabled = True
                        startupProgram.active = False
                    Else
                        startupProgram.active = False
                    End If
                End If
                SP.Add(startupProgram)
            End If
            i2 += 1
        Loop
        regShell.Close()
    End Sub

    ''' <summary>
    ''' Returns True as soon as any entry in either key is in the asked state. With restore True
    ''' that state is a "rem" prefix; with restore False it is no prefix. It also sets
    ''' btnRestore.Enabled to False on every call, so callers assign its result to Restore after
    ''' calling it.
    ''' </summary>
    Private Function checkRegistry(ByVal restore As Boolean) As Boolean
        btnRestore.Enabled = False
        regShell = regKeyCU.OpenSubKey("Software\Microsoft\Windows\CurrentVersion\Run", False)
        Dim key As String
        Dim value As String
        Dim values() As String = regShell.GetValueNames
        Dim i As Integer = 0
        Do While i < values.Length
            key = values(i)
            If key <> "" Then
                value = CStr(regShell.GetValue(key)).ToLower
                ' This reads as (restore and prefixed) or (not restore and not prefixed). The
                ' value is already lowercased, so "REM" counts as a prefix.
                If restore And Microsoft.VisualBasic.Left(value, 3) = "rem" _
                 Or (Not restore) And Microsoft.VisualBasic.Left(value, 3) <> "rem" Then
                    ' The handle is closed before the early return, so no key stays open whichever
                    ' branch exits.
                    regShell.Close()
                    Return True
                End If
            End If
            i += 1
        Loop
        regShell.Close()
        regShell = regKeyLM.OpenSubKey("SOFTWARE\Microsoft\Windows\CurrentVersion\Run", False)
        Dim values2() As String = regShell.GetValueNames
        Dim i2 As Integer = 0
        Dim key2 As String
        Dim value2 As String
        Do While i2 < values2.Length
            key2 = values2(i2)
            If key2 <> "" Then
                value2 = CStr(regShell.GetValue(key2)).ToLower
                If restore And Microsoft.VisualBasic.Left(value2, 3) = "rem" _
                 Or (Not restore) And Microsoft.VisualBasic.Left(value2, 3) <> "rem" Then
                    regShell.Close()
                    Return True
                End If
            End If
            i2 += 1
        Loop
        regShell.Close()
        Return False
    End Function
    ''' <summary>
    ''' Opens each Run key writable and either prefixes every unprefixed command with "rem " or
    ''' strips the prefix from every prefixed one. Entries already in the target state are left
    ''' untouched, so calling it twice never yields "rem rem".
    ''' </summary>
    Private Sub disableSP(ByVal disable As Boolean)
        regShell = regKeyCU.OpenSubKey("Software\Microsoft\Windows\CurrentVersion\Run", True)

        Dim key As String
        Dim value As String
        Dim values() As String = regShell.GetValueNames
        Dim i As Integer = 0
        Do While i < values.Length
            key = values(i)
            If key <> "" Then
                ' The command is kept in its stored case, so rewritten values keep their original
                ' casing.
                value = regShell.GetValue(key)
                ' The prefix is compared in lowercase, as readSP and checkRegistry compare it.
                If disable And Microsoft.VisualBasic.Left(value, 3).ToLower <> "rem" Then
                    ' Example: "C:\a.exe" becomes "rem C:\a.exe".
                    regShell.SetValue(key, "rem " + value)
                Else
                    If (Not disable) And Microsoft.VisualBasic.Left(value, 3).ToLower = "rem" Then
                        ' Right drops the three prefix letters and Trim removes the separating
                        ' space. For example, "rem C:\a.exe" becomes "C:\a.exe". Spaces at either
                        ' end of the command are trimmed too.
                        regShell.SetValue(key, Microsoft.VisualBasic.Right(value, value.Length - 3).Trim)
                    End If
                End If

            End If
            i += 1
        Loop
        regShell.Close()
        regShell = regKeyLM.OpenSubKey("SOFTWARE\Microsoft\Windows\CurrentVersion\Run", True)
        Dim values2() As String = regShell.GetValueNames
        Dim i2 As Integer = 0
        Dim key2 As String
        Dim value2 As String
        Do While i2 < values2.Length
            key2 = values2(i2)
            If key2 <> "" Then
                value2 = regShell.GetValue(key2)
                If disable And Microsoft.VisualBasic.Left(value2, 3).ToLower <> "rem" Then
                    regShell.SetValue(key2, "rem " + value2)
                Else
                    If (Not disable) And Microsoft.VisualBasic.Left(value2, 3).ToLower = "rem" Then
                        regShell.SetValue(key2, Microsoft.VisualBasic.Right(value2, value2.Length - 3).Trim)
                    End If
                End If

            End If
            i2 += 1
        Loop
        regShell.Close()
    End Sub

    ''' <summary>
    ''' Round-trips the list through an XML file so that a DataSet can turn it into a table the grid
    ''' binds to. Because AutoGenerateColumns is False, only the grid's existing columns show data.
    ''' </summary>
    Private Sub loadGrid()
        Dim serializer As New XmlSerializer(GetType(List(Of StartupPrograms)))
        Dim fileName1 As String = "SP.xml"
        ' The relative name resolves against the current working directory, and FileMode.Create
        ' overwrites the previous file.
        Dim fs As New FileStream(fileName1, FileMode.Create)
        serializer.Serialize(fs, SP)
        fs.Close()

        Dim ds As New DataSet
        ds.ReadXml(fileName1)
        ' The old binding is dropped before rebinding so the grid takes up the new table.
        dgv1.DataSource = Nothing
        dgv1.Update()
        dgv1.AutoGenerateColumns = False
        ' An empty list is read back with no table, and the grid then stays empty.
        If ds.Tables.Count > 0 Then dgv1.DataSource = ds.Tables(0)
        dgv1.Update()
    End Sub

    ''' <summary>
    ''' Toggles one entry in both Run keys when its check cell in column 1 is clicked, using the
    ''' value name shown in column 0. A ticked cell strips the prefix, and an unticked cell adds it.
    ''' </summary>
    Private Sub dgv1_CellContentClick(sender As System.Object, e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgv1.CellContentClick
        If e.ColumnIndex = 1 Then
            Dim path As String = dgv1.Rows(e.RowIndex).Cells(0).Value.ToString
            ' EditedFormattedValue gives the state the click has just produced, before the edit is
            ' committed to the bound table.
            If dgv1.Rows(e.RowIndex).Cells(1).EditedFormattedValue = True Then
                regShell = regKeyCU.OpenSubKey("Software\Microsoft\Windows\CurrentVersion\Run", True)
                ' A name missing from this key reads as Nothing. Left then returns an empty
                ' string, so no write happens.
                Dim value As String = regShell.GetValue(path)
                If Microsoft.VisualBasic.Left(value, 3).ToLower = "rem" Then
                    regShell.SetValue(path, Microsoft.VisualBasic.Right(value, value.Length - 3).Trim)
                End If
                regShell.Close()
                regShell = regKeyLM.OpenSubKey("SOFTWARE\Microsoft\Windows\CurrentVersion\Run", True)
                Dim value2 As String = regShell.GetValue(path)
                If Microsoft.VisualBasic.Left(value2, 3).ToLower = "rem" Then
                    regShell.SetValue(path, Microsoft.VisualBasic.Right(value2, value2.Length - 3).Trim)
                End If
                regShell.Close()
                ' Restore stays enabled only while some entry in either key still carries the
                ' prefix.
                btnRestore.Enabled = checkRegistry(True)
            Else
                regShell = regKeyCU.OpenSubKey("Software\Microsoft\Windows\CurrentVersion\Run", True)
                Dim value As String = regShell.GetValue(path)
                ' The empty-string test also matches Nothing in Visual Basic, so a name absent
                ' from this key is skipped rather than written as "rem ".
                If value <> "" And Microsoft.VisualBasic.Left(value, 3) <> "rem" Then
                    regShell.SetValue(path, "rem " + value)
                End If
                regShell.Close()
                regShell = regKeyLM.OpenSubKey("SOFTWARE\Microsoft\Windows\CurrentVersion\Run", True)
                Dim value2 As String = regShell.GetValue(path)
                If value2 <> "" And Microsoft.VisualBasic.Left(value2, 3) <> "rem" Then
                    regShell.SetValue(path, "rem " + value2)
                End If
                regShell.Close()
                btnRestore.Enabled = checkRegistry(True)
            End If
            dgv1.CurrentCell = dgv1.Rows(e.RowIndex).Cells(1)
        End If
    End Sub

    ''' <summary>
    ''' Writes first, then rereads and rebinds, then sets both buttons from the new registry state.
    ''' Disable ends up enabled only while some entry still lacks the prefix.
    ''' </summary>
    Private Sub btnDisable_Click(sender As System.Object, e As System.EventArgs) Handles btnDisable.Click
        disableSP(True)
        readSP()
        loadGrid()
        btnDisable.Enabled = checkRegistry(False)
        btnRestore.Enabled = checkRegistry(True)
    End Sub

    Private Sub btnRestore_Click(sender As System.Object, e As System.EventArgs) Handles btnRestore.Click
        disableSP(False)
        readSP()
        loadGrid()
        ' checkRegistry clears btnRestore.Enabled on every call, so Restore is assigned last.
        btnDisable.Enabled = checkRegistry(False)
        btnRestore.Enabled = checkRegistry(True)
    End Sub

    ''' <summary>
    ''' Keeps the button background transparent whenever its colour changes.
    ''' </summary>
    Private Sub btnRestore_BackColorChanged(sender As System.Object, e As System.EventArgs) Handles btnRestore.BackColorChanged
        btnRestore.BackColor = Color.Transparent
    End Sub

    ''' <summary>
    ''' Resets the background to transparent each time the button moves.
    ''' </summary>
    Private Sub btnRestore_Move(sender As System.Object, e As System.EventArgs) Handles btnRestore.Move
        btnRestore.BackColor = Color.Transparent
    End Sub

    ''' <summary>
    ''' Resets the background to transparent each time this button moves, and again on hover in the
    ''' next handler.
    ''' </summary>
    Private Sub button1checkrecent_Move(sender As System.Object, e As System.EventArgs) Handles button1checkrecent.Move
        button1checkrecent.BackColor = Color.Transparent
    End Sub

    Private Sub button1checkrecent_MouseHover(ByVal sender As Object, ByVal e As EventArgs) Handles button1checkrecent.MouseHover
        button1checkrecent.BackColor = Color.Transparent
    End Sub

    ''' <summary>
    ''' The Button5 handlers have no Handles clause, so they run only if attached with AddHandler.
    ''' Each one sets Button5's background to transparent.
    ''' </summary>
    Private Sub Button5_Move(sender As System.Object, e As System.EventArgs)
        Button5.BackColor = Color.Transparent
    End Sub
    Private Sub Button5_MouseHover(ByVal sender As Object, ByVal e As EventArgs)
        Button5.BackColor = Color.Transparent
    End Sub


    Private Sub Button5_BackColorChanged(sender As System.Object, e As System.EventArgs)
        Button5.BackColor = Color.Transparent
    End Sub


    Private Sub Button5_MouseMove(sender As Object, e As System.Windows.Forms.MouseEventArgs)

    End Sub


    Private Sub Button5_MouseUp(sender As Object, e As System.Windows.Forms.MouseEventArgs)

    End Sub


    Private Sub Button5_SystemColorsChanged(sender As System.Object, e As System.EventArgs)
        Button5.BackColor = Color.Transparent
    End Sub

    Private Sub Button5_VisibleChanged(sender As System.Object, e As System.EventArgs)
        Button5.BackColor = Color.Transparent
    End Sub

    Private Sub Button5_Layout(sender As System.Object, e As System.Windows.Forms.LayoutEventArgs)
        Button5.BackColor = Color.Transparent
    End Sub

    Private Sub Button5_BackgroundImageLayoutChanged(sender As System.Object, e As System.EventArgs)
        Button5.BackColor = Color.Transparent
    End Sub

    Private Sub Button5_StyleChanged(sender As System.Object, e As System.EventArgs)
        Button5.BackColor = Color.Transparent
    End Sub
End Class
