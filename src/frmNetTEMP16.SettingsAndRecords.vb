' Holds the form's settings and recording logic: two eight-row sensor lists (A and B) with
' nickname editing, per-channel upper and lower limits, alarm options, and file and folder
' pickers, each written to My.Settings as soon as it changes. A single timer tick drives two
' counters: one writes a CSV row of all sixteen current readings every RecordInterval ticks, the
' other sends an email every SendMailInterval×60 ticks, either with all readings or only with
' channels outside their limits. The limit arrays filled here are the ones the mail check compares
' against. Handlers guarded by isFormLoadOver stay silent until the form has finished loading.
Imports System.IO.Ports

Imports System

Imports Microsoft
Imports Microsoft.Win32

Partial Public Class frmNetTEMP16
    Inherits System.Windows.Forms.Form

#Region "类型转换"
    ''' <summary>
    ''' 二进制字符串转换为十进制数
    ''' </summary>
    ''' <param name="strBin">二进制字符串</param>
    ''' <returns>十进制数</returns>
    Public Function Bin2Dec(ByVal strBin As String) As Double
        ' Any failure, such as a character other than a digit, makes the function return -1 rather
        ' than throw.
        On Error GoTo ErrorHandler
        Dim intCount As Double, intLens As Double
        Dim intResult As Double = 0
        ' An empty string is treated as "0", so the result is 0 instead of an error.
        If strBin = "" Then
            strBin = "0"
        End If
        intLens = Len(strBin)
        ' Each pass takes the leftmost digit, weights it by 2 raised to the remaining length minus
        ' one, then drops it. For example, "101" gives 1×4, then "01" gives 0×2, then "1" gives
        ' 1×1, for a total of 5.
        For intCount = 1 To intLens
            intResult += CInt(Strings.Left(strBin, 1)) * 2 ^ (Len(strBin) - 1)
            strBin = Strings.Right(strBin, Len(strBin) - 1)
        Next
        Bin2Dec = intResult
        Exit Function
ErrorHandler:
        Bin2Dec = -1
    End Function
    ''' <summary>
    ''' 十进制转换为二进制
    ''' </summary>
    ''' <param name="bDec">十进制数</param>
    ''' <returns>二进制字符串</returns>
    Public Function Dec2Bin(ByVal bDec As Double) As String
        ' Any runtime failure yields "0".
        On Error GoTo ErrorHandler
        ' Only 0–255 is accepted, so every result fits in one byte; larger inputs return the text
        ' "-1" instead of digits.
        If bDec > 255 Then
            Return "-1"
        End If
        Dec2Bin = ""
        ' Repeated division by 2 prepends each remainder. For example, 6 yields "0", then "10",
        ' then "110". An input of 0 (or a negative one) skips the loop and leaves an empty string.
        Do While bDec > 0
            Dec2Bin = CStr(bDec Mod 2) & Dec2Bin
            bDec = Fix(bDec / 2)
        Loop
        ' Left-pads to eight digits, so 6 becomes "00000110" and 0 becomes "00000000".
        If Len(Dec2Bin) < 9 Then
            Do While Len(Dec2Bin) < 8
                Dec2Bin = "0" & Dec2Bin
            Loop
        End If
        Exit Function
ErrorHandler:
        Dec2Bin = "0"
    End Function
#End Region
    ''' <summary>
    ''' Copies the last selected row's six columns (number, current, max, min, average, nickname)
    ''' into the A detail text boxes. Column order must match how rows are built elsewhere.
    ''' </summary>
    Private Sub lvwA_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lvwA.SelectedIndexChanged
        Dim lvis As ListView.SelectedListViewItemCollection = lvwA.SelectedItems
        ' Selection changes also fire while deselecting, when the collection is empty; returning
        ' here avoids indexing item -1.
        If lvis.Count = 0 Then Exit Sub
        txtANO.Text = lvis.Item(lvis.Count - 1).SubItems(0).Text
        txtATemp.Text = lvis.Item(lvis.Count - 1).SubItems(1).Text
        txtAMax.Text = lvis.Item(lvis.Count - 1).SubItems(2).Text
        txtAMin.Text = lvis.Item(lvis.Count - 1).SubItems(3).Text
        txtAAvg.Text = lvis.Item(lvis.Count - 1).SubItems(4).Text
        txtANickname.Text = lvis.Item(lvis.Count - 1).SubItems(5).Text
    End Sub

    ''' <summary>
    ''' On Enter, writes the typed nickname back into the selected row's sixth column and persists
    ''' it.
    ''' </summary>
    Private Sub txtANickname_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtANickname.KeyPress
        Dim lvis As ListView.SelectedListViewItemCollection = lvwA.SelectedItems
        If lvis.Count = 0 Then Exit Sub
        If e.KeyChar = Convert.ToChar(Keys.Enter) Then
            lvis.Item(lvis.Count - 1).SubItems(5).Text = txtANickname.Text
            ' The zero-based row index plus one picks the matching A01–A08 setting. Rows beyond
            ' the eighth update the list but are not persisted.
            Select Case lvis.Item(lvis.Count - 1).Index + 1
                Case 1
                    My.Settings.A01Nickname = txtANickname.Text
                Case 2
                    My.Settings.A02Nickname = txtANickname.Text
                Case 3
                    My.Settings.A03Nickname = txtANickname.Text
                Case 4
                    My.Settings.A04Nickname = txtANickname.Text
                Case 5
                    My.Settings.A05Nickname = txtANickname.Text
                Case 6
                    My.Settings.A06Nickname = txtANickname.Text
                Case 7
                    My.Settings.A07Nickname = txtANickname.Text
                Case 8
                    My.Settings.A08Nickname = txtANickname.Text
            End Select
            My.Settings.Save()
        End If
    End Sub

    ''' <summary>
    ''' Mirrors the A-list handler for the B list and its text boxes.
    ''' </summary>
    Private Sub lvwB_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lvwB.SelectedIndexChanged
        Dim lvis As ListView.SelectedListViewItemCollection = lvwB.SelectedItems
        If lvis.Count = 0 Then Exit Sub
        txtBNO.Text = lvis.Item(lvis.Count - 1).SubItems(0).Text
        txtBTemp.Text = lvis.Item(lvis.Count - 1).SubItems(1).Text
        txtBMax.Text = lvis.Item(lvis.Count - 1).SubItems(2).Text
        txtBMin.Text = lvis.Item(lvis.Count - 1).SubItems(3).Text
        txtBAvg.Text = lvis.Item(lvis.Count - 1).SubItems(4).Text
        txtBNickname.Text = lvis.Item(lvis.Count - 1).SubItems(5).Text
    End Sub

    ''' <summary>
    ''' Same Enter-to-save flow as the A nickname box, using the B01–B08 settings.
    ''' </summary>
    Private Sub txtBNickname_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtBNickname.KeyPress
        Dim lvis As ListView.SelectedListViewItemCollection = lvwB.SelectedItems
        If lvis.Count = 0 Then Exit Sub
        If e.KeyChar = Convert.ToChar(Keys.Enter) Then
            lvis.Item(lvis.Count - 1).SubItems(5).Text = txtBNickname.Text
            Select Case lvis.Item(lvis.Count - 1).Index + 1
                Case 1
                    My.Settings.B01Nickname = txtBNickname.Text
                Case 2
                    My.Settings.B02Nickname = txtBNickname.Text
                Case 3
                    My.Settings.B03Nickname = txtBNickname.Text
                Case 4
                    My.Settings.B04Nickname = txtBNickname.Text
                Case 5
                    My.Settings.B05Nickname = txtBNickname.Text
                Case 6
                    My.Settings.B06Nickname = txtBNickname.Text
                Case 7
                    My.Settings.B07Nickname = txtBNickname.Text
                Case 8
                    My.Settings.B08Nickname = txtBNickname.Text
            End Select
            My.Settings.Save()
        End If
    End Sub

    ''' <summary>
    ''' On leaving the box, only the list cell is updated; the setting is written only by the Enter
    ''' path.
    ''' </summary>
    Private Sub txtANickname_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtANickname.Leave
        ' With nothing selected, Count-1 is -1 and the item lookup fails; Resume Next lets the
        ' handler end silently.
        On Error Resume Next
        Dim lvis As ListView.SelectedListViewItemCollection = lvwA.SelectedItems
        lvis.Item(lvis.Count - 1).SubItems(5).Text = txtANickname.Text
    End Sub

    ''' <summary>
    ''' Same as the A version: updates the visible cell only, and errors from an empty selection are
    ''' ignored.
    ''' </summary>
    Private Sub txtBNickname_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtBNickname.Leave
        On Error Resume Next
        Dim lvis As ListView.SelectedListViewItemCollection = lvwB.SelectedItems
        lvis.Item(lvis.Count - 1).SubItems(5).Text = txtBNickname.Text
    End Sub

    ''' <summary>
    ''' Each alarm checkbox enables its group of options and saves the flag immediately, so the
    ''' group's enabled state always follows the saved value.
    ''' </summary>
    Private Sub chbAlarmSound_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chbAlarmSound.CheckedChanged
        gboxAlarmSound.Enabled = chbAlarmSound.Checked
        My.Settings.AlarmSound = chbAlarmSound.Checked
        My.Settings.Save()
    End Sub

    Private Sub chbAlarmExecuteApp_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chbAlarmExecuteApp.CheckedChanged
        gboxAlamExeFile.Enabled = chbAlarmExecuteApp.Checked
        My.Settings.AlarmExecureFile = chbAlarmExecuteApp.Checked
        My.Settings.Save()
    End Sub

    Private Sub chbAlarmSendEmail_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chbAlarmSendEmail.CheckedChanged
        gboxEmailConfig.Enabled = chbAlarmSendEmail.Checked
        My.Settings.AlarmSendMail = chbAlarmSendEmail.Checked
        My.Settings.Save()
    End Sub

    ''' <summary>
    ''' Shared by all eight A upper-limit controls; any change re-reads all eight values, so the
    ''' array and settings stay in step regardless of which control fired.
    ''' </summary>
    Private Sub numUperA01_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles numUperA01.ValueChanged, numUperA02.ValueChanged, numUperA03.ValueChanged, numUperA04.ValueChanged, numUperA05.ValueChanged, numUperA06.ValueChanged, numUperA07.ValueChanged, numUperA08.ValueChanged
        ' While the form is loading and filling controls from settings, ValueChanged would
        ' otherwise write partial values back; the flag skips that.
        If Not isFormLoadOver Then Exit Sub
        AUperLimit(0) = numUperA01.Value
        AUperLimit(1) = numUperA02.Value
        AUperLimit(2) = numUperA03.Value
        AUperLimit(3) = numUperA04.Value
        AUperLimit(4) = numUperA05.Value
        AUperLimit(5) = numUperA06.Value
        AUperLimit(6) = numUperA07.Value
        AUperLimit(7) = numUperA08.Value

        ' AUperLimit is also read by the over-limit email check, so the new limit applies from the
        ' next mail tick.
        My.Settings.AUperA01 = AUperLimit(0)
        My.Settings.AUperA02 = AUperLimit(1)
        My.Settings.AUperA03 = AUperLimit(2)
        My.Settings.AUperA04 = AUperLimit(3)
        My.Settings.AUperA05 = AUperLimit(4)
        My.Settings.AUperA06 = AUperLimit(5)
        My.Settings.AUperA07 = AUperLimit(6)
        My.Settings.AUperA08 = AUperLimit(7)
        My.Settings.Save()
    End Sub

    ''' <summary>
    ''' Same pattern as the upper limits, filling ALowerLimit and the ALower settings from all eight
    ''' controls.
    ''' </summary>
    Private Sub numALowerA01_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles numALowerA01.ValueChanged, numALowerA02.ValueChanged, numALowerA03.ValueChanged, numALowerA04.ValueChanged, numALowerA05.ValueChanged, numALowerA06.ValueChanged, numALowerA07.ValueChanged, numALowerA08.ValueChanged
        If Not isFormLoadOver Then Exit Sub
        ALowerLimit(0) = numALowerA01.Value
        ALowerLimit(1) = numALowerA02.Value
        ALowerLimit(2) = numALowerA03.Value
        ALowerLimit(3) = numALowerA04.Value
        ALowerLimit(4) = numALowerA05.Value
        ALowerLimit(5) = numALowerA06.Value
        ALowerLimit(6) = numALowerA07.Value
        ALowerLimit(7) = numALowerA08.Value

        My.Settings.ALowerA01 = ALowerLimit(0)
        My.Settings.ALowerA02 = ALowerLimit(1)
        My.Settings.ALowerA03 = ALowerLimit(2)
        My.Settings.ALowerA04 = ALowerLimit(3)
        My.Settings.ALowerA05 = ALowerLimit(4)
        My.Settings.ALowerA06 = ALowerLimit(5)
        My.Settings.ALowerA07 = ALowerLimit(6)
        My.Settings.ALowerA08 = ALowerLimit(7)
        My.Settings.Save()
    End Sub

    ''' <summary>
    ''' B-list counterpart of the A upper-limit handler, filling BUperLimit.
    ''' </summary>
    Private Sub numBUperB01_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles numBUperB01.ValueChanged, numBUperB02.ValueChanged, numBUperB03.ValueChanged, numBUperB04.ValueChanged, numBUperB05.ValueChanged, numBUperB06.ValueChanged, numBUperB07.ValueChanged, numBUperB08.ValueChanged
        If Not isFormLoadOver Then Exit Sub
        BUperLimit(0) = numBUperB01.Value
        BUperLimit(1) = numBUperB02.Value
        BUperLimit(2) = numBUperB03.Value
        BUperLimit(3) = numBUperB04.Value
        BUperLimit(4) = numBUperB05.Value
        BUperLimit(5) = numBUperB06.Value
        BUperLimit(6) = numBUperB07.Value
        BUperLimit(7) = numBUperB08.Value

        My.Settings.BUperB01 = BUperLimit(0)
        My.Settings.BUperB02 = BUperLimit(1)
        My.Settings.BUperB03 = BUperLimit(2)
        My.Settings.BUperB04 = BUperLimit(3)
        My.Settings.BUperB05 = BUperLimit(4)
        My.Settings.BUperB06 = BUperLimit(5)
        My.Settings.BUperB07 = BUperLimit(6)
        My.Settings.BUperB08 = BUperLimit(7)
        My.Settings.Save()
    End Sub

    ''' <summary>
    ''' B-list counterpart of the lower-limit handler, filling BLowerLimit.
    ''' </summary>
    Private Sub numBLowerB01_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles numBLowerB01.ValueChanged, numBLowerB02.ValueChanged, numBLowerB03.ValueChanged, numBLowerB04.ValueChanged, numBLowerB05.ValueChanged, numBLowerB06.ValueChanged, numBLowerB07.ValueChanged, numBLowerB08.ValueChanged
        If Not isFormLoadOver Then Exit Sub
        BLowerLimit(0) = numBLowerB01.Value
        BLowerLimit(1) = numBLowerB02.Value
        BLowerLimit(2) = numBLowerB03.Value
        BLowerLimit(3) = numBLowerB04.Value
        BLowerLimit(4) = numBLowerB05.Value
        BLowerLimit(5) = numBLowerB06.Value
        BLowerLimit(6) = numBLowerB07.Value
        BLowerLimit(7) = numBLowerB08.Value


        My.Settings.BLowerB01 = BLowerLimit(0)
        My.Settings.BLowerB02 = BLowerLimit(1)
        My.Settings.BLowerB03 = BLowerLimit(2)
        My.Settings.BLowerB04 = BLowerLimit(3)
        My.Settings.BLowerB05 = BLowerLimit(4)
        My.Settings.BLowerB06 = BLowerLimit(5)
        My.Settings.BLowerB07 = BLowerLimit(6)
        My.Settings.BLowerB08 = BLowerLimit(7)
        My.Settings.Save()
    End Sub
    ''' <summary>
    ''' Choosing the read option starts the temperature-reading timer; selecting another option
    ''' clears Checked and stops it.
    ''' </summary>
    Private Sub rabRead_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rabRead.CheckedChanged

        TimerReadTemperatrue.Enabled = rabRead.Checked
    End Sub

    ''' <summary>
    ''' Runs two independent tick counters off one timer: one for file records and one for email.
    ''' </summary>
    Private Sub timSaveFileAndAlarm_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles timSaveFileAndAlarm.Tick

        ' The counter is checked before it is incremented, so after a reset the save runs again
        ' once it reaches the interval. With an interval of 5, a row is written every fifth tick.
        If saveFileTimeCount >= numRecordInterval.Value Then
            saveFileTimeCount = 0
            saveData2File()
        End If
        saveFileTimeCount += 1

        ' The mail interval value is multiplied by 60 ticks. The counter resets even when mail is
        ' disabled, so the checkboxes only decide what happens when it fires.
        If sendMailCount >= (numSendMailInterval.Value * 60) Then
            sendMailCount = 0
            Dim emialBody As String = ""
            ' Continuous mode: lists all sixteen readings, labelled A00–A07 and B00–B07 to match
            ' the CSV header.
            If rabSeriateSending.Checked And chbAlarmSendEmail.Checked Then
                For i = 0 To 7
                    emialBody += "A0" & i & ":" & ARealTemp(i) & "  "
                Next
                For i = 0 To 7
                    emialBody += "B0" & i & ":" & BRealTemp(i) & "  "
                Next
                If SendEmail.sendEmial(txtMailSMTP.Text, txtMailEmail.Text, txtMailUsername.Text, txtMailPassword.Text, "NetTEMP 16 " & txtMailPerfix.Text, emialBody, txtMailReciveMail.Text) Then
                    MailSueecss += 1
                    labSendEmailCount.Text = indexHtValue(htShowText, "sendCount") & MailSueecss
                Else
                    MsgBox(indexHtValue(htShowText, "sendFaild"))
                End If
            ElseIf rabOverLimiteSending.Checked And chbAlarmSendEmail.Checked Then
                For i = 0 To 7
                    ' "--" marks a channel with no reading; skipping it keeps Val from turning the
                    ' text into 0 and flagging it as below the limit.
                    If ARealTemp(i) <> "--" Then
                        ' A reading exactly equal to a limit is not reported, because both
                        ' comparisons are strict.
                        If Val(ARealTemp(i)) > AUperLimit(i) Or Val(ARealTemp(i)) < ALowerLimit(i) Then
                            emialBody += "  A0" & i & ":" & ARealTemp(i) & "  "
                        End If
                    End If
                    If BRealTemp(i) <> "--" Then
                        If Val(BRealTemp(i)) > BUperLimit(i) Or Val(BRealTemp(i)) < BLowerLimit(i) Then
                            emialBody += "  B0" & i & ":" & BRealTemp(i) & "  "
                        End If
                    End If
                Next

                ' Each flagged entry adds more than two characters, so a length above 2 means at
                ' least one channel was out of range; otherwise no mail is sent.
                If emialBody.Length > 2 Then
                    If SendEmail.sendEmial(txtMailSMTP.Text, txtMailEmail.Text, txtMailUsername.Text, txtMailPassword.Text, "NetTEMP 16 " & txtMailPerfix.Text, emialBody, txtMailReciveMail.Text) Then
                        ' The success counter and its label only count sends made by this timer;
                        ' failures show a message box instead.
                        MailSueecss += 1
                        labSendEmailCount.Text = indexHtValue(htShowText, "sendCount") & MailSueecss
                    Else
                        MsgBox(indexHtValue(htShowText, "sendFaild"))
                    End If
                End If
            End If
        End If
        sendMailCount += 1
    End Sub

    ''' <summary>
    ''' Appends one CSV row of the sixteen current readings to an hourly file in saveFileDirectroy,
    ''' creating the folder and file if needed.
    ''' </summary>
    Sub saveData2File()
        Dim FPath As String = saveFileDirectroy
        ' The name is built from the port text and the current year, month, day and hour, without
        ' zero padding. For example, port COM3 at hour 14 gives "NetTEMP
        ' 16_COM3_<y>Y<m>M<d>D14h.csv", so each hour starts a new file.
        Dim FName As String = FPath & "\NetTEMP 16_" & cboCOMPort.Text & "_" & _
                                DateTime.Now.Year & "Y" & _
                                DateTime.Now.Month & "M" & _
                                DateTime.Now.Day & "D" & _
                                DateTime.Now.Hour & "h"
        FName = FName & ".csv"
        If Not My.Computer.FileSystem.DirectoryExists(FPath) Then
            My.Computer.FileSystem.CreateDirectory(FPath)
        End If
        ' A new file resets the row counter to 1 and writes the header first; this relies on
        ' ListNo persisting between calls in the same file.
        If Not IO.File.Exists(FName) Then
            ListNo = 1
            My.Computer.FileSystem.WriteAllText(FName, "NO ,Time ,A00,A01,A02,A03,A04,A05,A06,A07,B00,B01,B02,B03,B04,B05,B06,B07" & vbNewLine, True)
        End If
        ' Reads the current-temperature column of rows 0–7 of both lists, so both lists must hold
        ' at least eight rows. The timestamp uses the current culture's default DateTime text.
        Dim content As String = ListNo & "," & DateTime.Now & "," & _
                                lvwA.Items.Item(0).SubItems(1).Text & "," & _
                                lvwA.Items.Item(1).SubItems(1).Text & "," & _
                                lvwA.Items.Item(2).SubItems(1).Text & "," & _
                                lvwA.Items.Item(3).SubItems(1).Text & "," & _
                                lvwA.Items.Item(4).SubItems(1).Text & "," & _
                                lvwA.Items.Item(5).SubItems(1).Text & "," & _
                                lvwA.Items.Item(6).SubItems(1).Text & "," & _
                                lvwA.Items.Item(7).SubItems(1).Text & "," & _
                                lvwB.Items.Item(0).SubItems(1).Text & "," & _
                                lvwB.Items.Item(1).SubItems(1).Text & "," & _
                                lvwB.Items.Item(2).SubItems(1).Text & "," & _
                                lvwB.Items.Item(3).SubItems(1).Text & "," & _
                                lvwB.Items.Item(4).SubItems(1).Text & "," & _
                                lvwB.Items.Item(5).SubItems(1).Text & "," & _
                                lvwB.Items.Item(6).SubItems(1).Text & "," & _
                                lvwB.Items.Item(7).SubItems(1).Text & vbNewLine

        ' Append mode adds the row after the header or after earlier rows.
        My.Computer.FileSystem.WriteAllText(FName, content, True)
        ' Rows are numbered consecutively within one hourly file.
        ListNo += 1
    End Sub

    ''' <summary>
    ''' Lets the user pick the record folder, starting from the one in the text box. The chosen path
    ''' updates both the text box and the field saveData2File reads.
    ''' </summary>
    Private Sub btnRecorBrowse_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRecorBrowse.Click
        Dim sFolder As String = txtSaveDirectory.Text
        Dim fbdSelectFolder As New FolderBrowserDialog
        With fbdSelectFolder
            .Description = indexHtValue(htShowText, "selectDir")
            .SelectedPath = sFolder
            ' The dialog result is not checked; on cancel, SelectedPath keeps the starting folder,
            ' so the text box value is written back unchanged.
            .ShowDialog()
            sFolder = .SelectedPath
            .Dispose()
        End With
        fbdSelectFolder = Nothing
        txtSaveDirectory.Text = sFolder
        saveFileDirectroy = sFolder
    End Sub

    ''' <summary>
    ''' Opens the picker at the stored wave file, resolved against the application folder.
    ''' </summary>
    Private Sub btnAWaveFileBrowse_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAWaveFileBrowse.Click
        Dim sFile As String = txtAWaveFile.Text
        Dim ofdSelectFile As New OpenFileDialog
        With ofdSelectFile
            .FileName = Application.StartupPath & IO.Path.DirectorySeparatorChar & sFile
            .Filter = "wave files|*.wav"
        End With
        ofdSelectFile.ShowDialog()
        ' After selection, the application-folder prefix is removed, so files inside it are stored
        ' as relative names while files elsewhere keep their full path.
        If ofdSelectFile.FileName <> "" Then
            txtAWaveFile.Text = ofdSelectFile.FileName.Replace(Application.StartupPath & IO.Path.DirectorySeparatorChar, "")
            My.Settings.AWaveFile = txtAWaveFile.Text
            My.Settings.Save()
        End If
    End Sub

    ''' <summary>
    ''' Same as the A wave picker, saving to BWaveFile.
    ''' </summary>
    Private Sub btnBWaveFileBrowse_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBWaveFileBrowse.Click
        Dim sFile As String = txtBWaveFile.Text
        Dim ofdSelectFile As New OpenFileDialog
        With ofdSelectFile
            .FileName = Application.StartupPath & IO.Path.DirectorySeparatorChar & sFile
            .Filter = "wave files|*.wav"
        End With
        ofdSelectFile.ShowDialog()
        If ofdSelectFile.FileName <> "" Then
            txtBWaveFile.Text = ofdSelectFile.FileName.Replace(Application.StartupPath & IO.Path.DirectorySeparatorChar, "")
            My.Settings.BWaveFile = txtBWaveFile.Text
            My.Settings.Save()
        End If
    End Sub

    ''' <summary>
    ''' A single flag stores the unit: True when the Celsius option is checked.
    ''' </summary>
    Private Sub rabUnitC_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rabUnitC.CheckedChanged
        My.Settings.UnitCOrF = rabUnitC.Checked
        My.Settings.Save()
    End Sub

    ''' <summary>
    ''' Stores the chosen executable's full path, unlike the wave files, which are made relative.
    ''' </summary>
    Private Sub btnAExeFileBrowse_Click(sender As Object, e As System.EventArgs) Handles btnAExeFileBrowse.Click

        Dim ofdSelectFile As New OpenFileDialog
        With ofdSelectFile
            .FileName = txtAExeFile.Text
            .Filter = "Exe files|*.exe"
        End With
        ofdSelectFile.ShowDialog()
        If ofdSelectFile.FileName <> "" Then
            txtAExeFile.Text = ofdSelectFile.FileName
            My.Settings.AExeFile = ofdSelectFile.FileName
            My.Settings.Save()
        End If
    End Sub

    ''' <summary>
    ''' Same as the A executable picker, saving to BExeFile.
    ''' </summary>
    Private Sub btnBExeFileBrowse_Click(sender As Object, e As System.EventArgs) Handles btnBExeFileBrowse.Click
        Dim ofdSelectFile As New OpenFileDialog
        With ofdSelectFile
            .FileName = txtBExeFile.Text
            .Filter = "Exe files|*.exe"
        End With
        ofdSelectFile.ShowDialog()
        If ofdSelectFile.FileName <> "" Then
            txtBExeFile.Text = ofdSelectFile.FileName
            My.Settings.BExeFile = ofdSelectFile.FileName
            My.Settings.Save()
        End If
    End Sub

    ''' <summary>
    ''' Persists all mail fields at once, together with the sending mode. The timer reads the text
    ''' boxes directly, so the current values are used even before this button is pressed.
    ''' </summary>
    Private Sub btnSaveMailConfig_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSaveMailConfig.Click
        My.Settings.MailSMTP = txtMailSMTP.Text
        My.Settings.MailEmail = txtMailEmail.Text
        My.Settings.MailUserName = txtMailUsername.Text
        My.Settings.MailPassword = txtMailPassword.Text
        My.Settings.MailReciveEmail = txtMailReciveMail.Text
        My.Settings.MailSubjecPerfix = txtMailPerfix.Text
        ' True means continuous sending; False means sending only for readings over a limit.
        My.Settings.MailSendTypeSericeORLimite = rabSeriateSending.Checked
        My.Settings.Save()
    End Sub

    ''' <summary>
    ''' Sends a fixed test subject and body using the current field values, without touching the
    ''' success counter.
    ''' </summary>
    Private Sub btnEmailTest_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnEmailTest.Click
        If SendEmail.sendEmial(txtMailSMTP.Text, txtMailEmail.Text, txtMailUsername.Text, txtMailPassword.Text, "NetTEMP 16 test", "NetTEMP 16 test send mail!", txtMailReciveMail.Text) Then
            MsgBox(indexHtValue(htShowText, "sendSueecss"))
        Else
            MsgBox(indexHtValue(htShowText, "sendFaild"))
        End If
    End Sub

    ''' <summary>
    ''' The saved interval is in the same units the timer multiplies by 60.
    ''' </summary>
    Private Sub numSendMailInterval_ValueChanged(sender As Object, e As System.EventArgs) Handles numSendMailInterval.ValueChanged
        My.Settings.MailSendInterval = numSendMailInterval.Value
        My.Settings.Save()
    End Sub

    ''' <summary>
    ''' Skipped during load so that filling the control from settings does not write the value back.
    ''' </summary>
    Private Sub numRecordInterval_ValueChanged(sender As Object, e As System.EventArgs) Handles numRecordInterval.ValueChanged
        If Not isFormLoadOver Then Exit Sub
        My.Settings.RecordInterval = numRecordInterval.Value
        My.Settings.Save()
    End Sub

    ''' <summary>
    ''' Only the continuous option's state is saved; the over-limit option is implied when it is
    ''' False.
    ''' </summary>
    Private Sub rabSeriateSending_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles rabSeriateSending.CheckedChanged
        My.Settings.MailSendTypeSericeORLimite = rabSeriateSending.Checked
        My.Settings.Save()
    End Sub

    ''' <summary>
    ''' Stores the reading interval once loading is done. The shown code only saves it; the reading
    ''' timer is not touched here.
    ''' </summary>
    Private Sub numReadInterval_ValueChanged(sender As Object, e As System.EventArgs) Handles numReadInterval.ValueChanged
        If Not isFormLoadOver Then Exit Sub
        My.Settings.readingInterval = numReadInterval.Value
        My.Settings.Save()
    End Sub

    ''' <summary>
    ''' Clears the first eight series of the A chart, one per channel; the chart must have at least
    ''' eight series.
    ''' </summary>
    Private Sub btnAclear_Click(sender As Object, e As System.EventArgs) Handles btnAclear.Click
        For i As Integer = 0 To 7
            AxTChartA.Series(i).Clear()
        Next
    End Sub

    ''' <summary>
    ''' Same as the A clear, for the B chart.
    ''' </summary>
    Private Sub btnBClear_Click(sender As Object, e As System.EventArgs) Handles btnBClear.Click
        For i As Integer = 0 To 7
            AxTChartB.Series(i).Clear()
        Next
    End Sub
End Class
