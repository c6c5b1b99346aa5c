Partial Public Class frmNetTEMP16
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Restores every saved setting into its control and the arrays that reading and alarms use,
    ''' applies the saved language and opens the adapter's port. The change handlers act only once
    ''' it is over.
    ''' </summary>
    Private Sub frmNetTEMP16_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        If My.Settings.rabReadOrStop Then
            rabRead.Checked = True
        Else
            rabStopRead.Checked = True
        End If
        ' Neither option is checked before, so choosing Stop here raises no change for rabRead.
        rabRead_CheckedChanged(rabRead, EventArgs.Empty)
        If My.Settings.UnitCOrF Then
            rabUnitC.Checked = True
        Else
            rabUnitF.Checked = True
        End If
        txtSaveDirectory.Text = My.Settings.RecordDirectroy
        saveFileDirectroy = My.Settings.RecordDirectroy

        ' The settings and controls of channel n are named with "0" & n, from 01 to 08.
        For i As Integer = 0 To 7
            Dim n As String = "0" & (i + 1)
            lvwA.Items(i).SubItems(5).Text = My.Settings("A" & n & "Nickname")
            lvwB.Items(i).SubItems(5).Text = My.Settings("B" & n & "Nickname")
            AUperLimit(i) = My.Settings("AUperA" & n)
            ALowerLimit(i) = My.Settings("ALowerA" & n)
            BUperLimit(i) = My.Settings("BUperB" & n)
            BLowerLimit(i) = My.Settings("BLowerB" & n)
            CType(Controls.Find("numUperA" & n, True)(0), NumericUpDown).Value = AUperLimit(i)
            CType(Controls.Find("numALowerA" & n, True)(0), NumericUpDown).Value = ALowerLimit(i)
            CType(Controls.Find("numBUperB" & n, True)(0), NumericUpDown).Value = BUperLimit(i)
            CType(Controls.Find("numBLowerB" & n, True)(0), NumericUpDown).Value = BLowerLimit(i)
            AError(i) = My.Settings("ErrorA" & n)
            Berror(i) = My.Settings("ErrorB" & n)
            Controls.Find("txtAErroCA" & n, True)(0).Text = AError(i)
            Controls.Find("txtBErroCA" & n, True)(0).Text = Berror(i)
        Next

        txtAWaveFile.Text = My.Settings.AWaveFile
        txtBWaveFile.Text = My.Settings.BWaveFile
        txtAExeFile.Text = My.Settings.AExeFile
        txtBExeFile.Text = My.Settings.BExeFile
        chbAlarmSound.Checked = My.Settings.AlarmSound
        chbAlarmExecuteApp.Checked = My.Settings.AlarmExecureFile
        chbAlarmSendEmail.Checked = My.Settings.AlarmSendMail

        txtMailSMTP.Text = My.Settings.MailSMTP
        txtMailEmail.Text = My.Settings.MailEmail
        txtMailUsername.Text = My.Settings.MailUserName
        txtMailPassword.Text = My.Settings.MailPassword
        txtMailReciveMail.Text = My.Settings.MailReciveEmail
        txtMailPerfix.Text = My.Settings.MailSubjecPerfix
        ' The default interval 0 lies below the box's minimum of one minute.
        numSendMailInterval.Value = Math.Max(My.Settings.MailSendInterval, numSendMailInterval.Minimum)
        If My.Settings.MailSendTypeSericeORLimite Then
            rabSeriateSending.Checked = True
        Else
            rabOverLimiteSending.Checked = True
        End If
        numRecordInterval.Value = My.Settings.RecordInterval
        numReadInterval.Value = My.Settings.readingInterval

        cboLanguage.DataSource = LanguageSwitch.GetLanguageList()
        cboLanguage.DisplayMember = "languageName"
        cboLanguage.ValueMember = "languageValue"
        cboLanguage.SelectedValue = LanguageSwitch.ReadDefaultLanguage()
        ShowLanguage()

        ' COMname leaves a NUL after the port's name; the name alone goes into the list, whose
        ' text names the record files. With no adapter found, port 0 is opened and says why not.
        Dim port As String = USB.COMname().Replace(vbNullChar, "")
        If port <> "" Then
            cboCOMPort.Items.Add(port)
            cboCOMPort.SelectedIndex = 0
        End If
        labInfo.Text = InitOpenCOMPort(Val(Mid(port, 4)), "I"c)
        labInfo.Visible = True

        isFormLoadOver = True
    End Sub

    ''' <summary>
    ''' A sweep reads channel 1 to 8 of both groups, one a tick, and starts every numReadInterval
    ''' ticks. Each read runs off the UI thread; no read starts while the last one is running.
    ''' </summary>
    Private Sub TimerReadTemperatrue_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TimerReadTemperatrue.Tick
        If readTimeCount <= 8 And Not threadFlag Then
            turnNO = readTimeCount
            threadFlag = True
            Dim readThread As New System.Threading.Thread(Sub()
                                                              readTempreature(turnNO)
                                                              GUIControl()
                                                          End Sub)
            readThread.IsBackground = True
            readThread.Start()
        End If
        If readTimeCount >= numReadInterval.Value Then
            readTimeCount = 0
        End If
        readTimeCount += 1
    End Sub
End Class
