' Polls an eight-channel, two-group temperature bus by driving I2C in software, decodes and
' filters each reading, and shows the results in two list views and two charts, with alarms when a
' value leaves its limits. readTempreature(turnNO) addresses one channel on both groups at once,
' because SDin samples two data lines per clock. It leaves the decoded values in the shared
' readTemp array and the acknowledge results in hasReadingA and hasReadingB. GUIControl must then
' run once for the same turnNO to apply calibration, update the list columns, colours, alarms and
' chart series, and finally clear threadFlag. Per-channel arrays indexed by turnNO - 1 (old
' values, first-read flags, exception counts, first-data flags) keep state between calls, and the
' chart x position advances only after channel 8.
Option Strict Off
Option Explicit On
Imports System.IO
Imports AxTeeChart.AxTChart
Imports System.xml
Partial Public Class frmNetTEMP16
    Inherits System.Windows.Forms.Form
    ''' <summary>
    ''' Updates both lists and both charts for channel turnNO (1 to 8), using readTemp,
    ''' hasReadingA and hasReadingB as left by readTempreature.
    ''' </summary>
    Public Sub GUIControl()
        ' Turns off the WinForms check that throws when a control is touched from a thread other
        ' than the one that created it, so these list, checkbox and chart updates do not raise
        ' that exception when called off the UI thread.
        Control.CheckForIllegalCrossThreadCalls = False
        Dim x As Integer
        Dim max, min As Double
        '判断是否有校准文件，如果有则需"+增加"
        readTemp(0) += AError(turnNO - 1)
        readTemp(1) += Berror(turnNO - 1)
        If hasReadingA Then
            ' The first valid reading on a row seeds max (column 2), min (column 3) and average
            ' (column 4); later readings only widen max and min.
            If AFirstData(turnNO - 1) = False Then
                AFirstData(turnNO - 1) = True
                lvwA.Items(turnNO - 1).SubItems(2).Text = Format(readTemp(0), "0.00")
                lvwA.Items(turnNO - 1).SubItems(3).Text = Format(readTemp(0), "0.00")
                lvwA.Items(turnNO - 1).SubItems(4).Text = Format(readTemp(0), "0.00")
            Else
                If readTemp(0) > Val(lvwA.Items(turnNO - 1).SubItems(2).Text) Then
                    lvwA.Items(turnNO - 1).SubItems(2).Text = Format(readTemp(0), "0.00")
                End If
                If readTemp(0) < Val(lvwA.Items(turnNO - 1).SubItems(3).Text) Then
                    lvwA.Items(turnNO - 1).SubItems(3).Text = Format(readTemp(0), "0.00")
                End If
                ' Column 4 is a running half-and-half blend, not the mean of all readings:
                ' previous 20.00 and new 24.00 give 22.00, and the next reading of 24.00 gives
                ' 23.00.
                lvwA.Items(turnNO - 1).SubItems(4).Text = Format((readTemp(0) + Val(lvwA.Items(turnNO - 1).SubItems(4).Text)) / 2, "0.00")
            End If
            lvwA.Items(turnNO - 1).SubItems(1).Text = Format(readTemp(0), "0.00")
            ' Snapshots the shown current value of all eight rows, so the red and blue marks
            ' compare this reading against the other channels' last displayed values, with "--"
            ' rows left out.
            ARealTemp(0) = lvwA.Items(0).SubItems(1).Text
            ARealTemp(1) = lvwA.Items(1).SubItems(1).Text
            ARealTemp(2) = lvwA.Items(2).SubItems(1).Text
            ARealTemp(3) = lvwA.Items(3).SubItems(1).Text
            ARealTemp(4) = lvwA.Items(4).SubItems(1).Text
            ARealTemp(5) = lvwA.Items(5).SubItems(1).Text
            ARealTemp(6) = lvwA.Items(6).SubItems(1).Text
            ARealTemp(7) = lvwA.Items(7).SubItems(1).Text

            ' Start values lie outside any decodable reading, so the first non-"--" row always
            ' becomes both max and min. Strict comparisons keep the lowest-index row on ties.
            max = -500
            min = 500
            ' Mpoint starts at 0,0. Because this branch only runs with a valid current row, at
            ' least one row sets both indexes.
            Dim Mpoint(1) As Byte
            For x = 0 To 7
                lvwA.Items(x).ForeColor = Color.Black
                If ARealTemp(x) <> "--" Then
                    If Val(ARealTemp(x)) > max Then
                        max = Val(ARealTemp(x))
                        Mpoint(0) = x
                    End If
                    If Val(ARealTemp(x)) < min Then
                        min = Val(ARealTemp(x))
                        Mpoint(1) = x
                    End If
                End If
            Next x
            lvwA.Items(Mpoint(1)).ForeColor = Color.Blue
            lvwA.Items(Mpoint(0)).ForeColor = Color.Red
            ' The alarm check uses the calibrated value in the current display unit.
            AlarmA(turnNO, readTemp(0))
        Else
            ' A missing acknowledge only blanks the current value; the max, min and average
            ' columns keep their old text.
            lvwA.Items(turnNO - 1).SubItems(1).Text = "--"
        End If
        ' Marks the row just read and clears the row read before it; channel 1 wraps back to clear
        ' row 8 (index 7).
        Try
            lvwA.Items(turnNO - 1).BackColor = Color.LightBlue
            If turnNO - 2 < 0 Then
                lvwA.Items(7).BackColor = Color.White
            Else
                lvwA.Items(turnNO - 2).BackColor = Color.White
            End If
        Catch
        End Try

        ' Group B repeats the group A logic with its own offsets, flags, list and alarm.
        If hasReadingB Then
            If Not BFirstData(turnNO - 1) Then
                BFirstData(turnNO - 1) = True
                lvwB.Items(turnNO - 1).SubItems(2).Text = Format(readTemp(1), "0.00")
                lvwB.Items(turnNO - 1).SubItems(3).Text = Format(readTemp(1), "0.00")
                lvwB.Items(turnNO - 1).SubItems(4).Text = Format(readTemp(1), "0.00")
            Else
                If readTemp(1) > Val(lvwB.Items(turnNO - 1).SubItems(2).Text) Then
                    lvwB.Items(turnNO - 1).SubItems(2).Text = Format(readTemp(1), "0.00")
                End If
                If readTemp(1) < Val(lvwB.Items(turnNO - 1).SubItems(3).Text) Then
                    lvwB.Items(turnNO - 1).SubItems(3).Text = Format(readTemp(1), "0.00")
                End If
                lvwB.Items(turnNO - 1).SubItems(4).Text = Format((readTemp(1) + Val(lvwB.Items(turnNO - 1).SubItems(4).Text)) / 2, "0.00")
            End If
            lvwB.Items(turnNO - 1).SubItems(1).Text = Format(readTemp(1), "0.00")

            BRealTemp(0) = lvwB.Items(0).SubItems(1).Text
            BRealTemp(1) = lvwB.Items(1).SubItems(1).Text
            BRealTemp(2) = lvwB.Items(2).SubItems(1).Text
            BRealTemp(3) = lvwB.Items(3).SubItems(1).Text
            BRealTemp(4) = lvwB.Items(4).SubItems(1).Text
            BRealTemp(5) = lvwB.Items(5).SubItems(1).Text
            BRealTemp(6) = lvwB.Items(6).SubItems(1).Text
            BRealTemp(7) = lvwB.Items(7).SubItems(1).Text

            max = -500
            min = 500
            Dim Mpoint(1) As Byte
            For x = 0 To 7
                lvwB.Items(x).ForeColor = Color.Black
                If BRealTemp(x) <> "--" Then
                    If Val(BRealTemp(x)) > max Then
                        max = Val(BRealTemp(x))
                        Mpoint(0) = x
                    End If
                    If Val(BRealTemp(x)) < min Then
                        min = Val(BRealTemp(x))
                        Mpoint(1) = x
                    End If
                End If
            Next x
            lvwB.Items(Mpoint(1)).ForeColor = Color.Blue
            lvwB.Items(Mpoint(0)).ForeColor = Color.Red
            AlarmB(turnNO, readTemp(1))
        Else
            lvwB.Items(turnNO - 1).SubItems(1).Text = "--"
        End If

        ' Unlike group A, this highlight step has no Try around it.
        lvwB.Items(turnNO - 1).BackColor = Color.LightBlue
        If turnNO - 2 < 0 Then
            lvwB.Items(7).BackColor = Color.White
        Else
            lvwB.Items(turnNO - 2).BackColor = Color.White
        End If
        ' Each case feeds series turnNO - 1 of both charts. Within a case, group A and group B are
        ' handled the same way.
        Select Case turnNO
            Case 1
                If hasReadingA Then
                    If chbA01.Checked = True Then
                        ' The x value is the shared ChartxA& counter, and the point label is the
                        ' current date and time.
                        AxTChartA.Series(0).AddXY(ChartxA&, readTemp(0), FormatDateTime(Now, DateFormat.GeneralDate), 5)
                    Else
                        ' With the box off, the channel is still plotted and its box turned back
                        ' on when isUserCheckedA is set for it. The Else branch below clears the box
                        ' whenever the channel gives no reading.
                        If isUserCheckedA(0) = True Then
                            chbA01.Checked = True
                            AxTChartA.Series(0).AddXY(ChartxA&, readTemp(0), FormatDateTime(Now, DateFormat.GeneralDate), 5)
                        End If
                    End If
                Else
                    ' A channel with no reading has its box cleared here, and it is only plotted
                    ' again once isUserCheckedA allows it to be checked back on.
                    chbA01.Checked = False
                End If

                If hasReadingB Then
                    If chbB01.Checked = True Then
                        AxTChartB.Series(0).AddXY(ChartxA&, readTemp(1), FormatDateTime(Now, DateFormat.GeneralDate), 5)
                    Else
                        If isUserCheckedB(0) = True Then
                            chbB01.Checked = True
                            AxTChartB.Series(0).AddXY(ChartxA&, readTemp(1), FormatDateTime(Now, DateFormat.GeneralDate), 5)
                        End If
                    End If
                Else
                    chbB01.Checked = False
                End If
            Case 2
                If hasReadingA Then
                    If chbA02.Checked = True Then
                        AxTChartA.Series(1).AddXY(ChartxA&, readTemp(0), FormatDateTime(Now, DateFormat.GeneralDate), 5)
                    Else
                        If isUserCheckedA(1) = True Then
                            chbA02.Checked = True
                            AxTChartA.Series(1).AddXY(ChartxA&, readTemp(0), FormatDateTime(Now, DateFormat.GeneralDate), 5)
                        End If
                    End If
                Else
                    chbA02.Checked = False
                End If

                If hasReadingB Then
                    If chbB02.Checked = True Then
                        AxTChartB.Series(1).AddXY(ChartxA&, readTemp(1), FormatDateTime(Now, DateFormat.GeneralDate), 5)
                    Else
                        If isUserCheckedB(1) = True Then
                            chbB02.Checked = True
                            AxTChartB.Series(1).AddXY(ChartxA&, readTemp(1), FormatDateTime(Now, DateFormat.GeneralDate), 5)
                        End If
                    End If
                Else
                    chbB02.Checked = False
                End If
            Case 3
                If hasReadingA Then
                    If chbA03.Checked = True Then
                        AxTChartA.Series(2).AddXY(ChartxA&, readTemp(0), FormatDateTime(Now, DateFormat.GeneralDate), 5)
                    Else
                        If isUserCheckedA(2) = True Then
                            chbA03.Checked = True
                            AxTChartA.Series(2).AddXY(ChartxA&, readTemp(0), FormatDateTime(Now, DateFormat.GeneralDate), 5)
                        End If
                    End If
                Else
                    chbA03.Checked = False
                End If

                If hasReadingB Then
                    If chbB03.Checked = True Then
                        AxTChartB.Series(2).AddXY(ChartxA&, readTemp(1), FormatDateTime(Now, DateFormat.GeneralDate), 5)
                    Else
                        If isUserCheckedB(2) = True Then
                            chbB03.Checked = True
                            AxTChartB.Series(2).AddXY(ChartxA&, readTemp(1), FormatDateTime(Now, DateFormat.GeneralDate), 5)
                        End If
                    End If
                Else
                    chbB03.Checked = False
                End If
            Case 4
                If hasReadingA Then
                    If chbA04.Checked = True Then
                        AxTChartA.Series(3).AddXY(ChartxA&, readTemp(0), FormatDateTime(Now, DateFormat.GeneralDate), 5)
                    Else
                        If isUserCheckedA(3) = True Then
                            chbA04.Checked = True
                            AxTChartA.Series(3).AddXY(ChartxA&, readTemp(0), FormatDateTime(Now, DateFormat.GeneralDate), 5)
                        End If
                    End If
                Else
                    chbA04.Checked = False
                End If

                If hasReadingB Then
                    If chbB04.Checked = True Then
                        AxTChartB.Series(3).AddXY(ChartxA&, readTemp(1), FormatDateTime(Now, DateFormat.GeneralDate), 5)
                    Else
                        If isUserCheckedB(3) = True Then
                            chbB04.Checked = True
                            AxTChartB.Series(3).AddXY(ChartxA&, readTemp(1), FormatDateTime(Now, DateFormat.GeneralDate), 5)
                        End If
                    End If
                Else
                    chbB04.Checked = False
                End If
            Case 5
                If hasReadingA Then
                    If chbA05.Checked = True Then
                        AxTChartA.Series(4).AddXY(ChartxA&, readTemp(0), FormatDateTime(Now, DateFormat.GeneralDate), 5)
                    Else
                        If isUserCheckedA(4) = True Then
                            chbA05.Checked = True
                            AxTChartA.Series(4).AddXY(ChartxA&, readTemp(0), FormatDateTime(Now, DateFormat.GeneralDate), 5)
                        End If
                    End If
                Else
                    chbA05.Checked = False
                End If

                If hasReadingB Then
                    If chbB05.Checked = True Then
                        AxTChartB.Series(4).AddXY(ChartxA&, readTemp(1), FormatDateTime(Now, DateFormat.GeneralDate), 5)
                    Else
                        If isUserCheckedB(4) = True Then
                            chbB05.Checked = True
                            AxTChartB.Series(4).AddXY(ChartxA&, readTemp(1), FormatDateTime(Now, DateFormat.GeneralDate), 5)
                        End If
                    End If
                Else
                    chbB05.Checked = False
                End If

            Case 6
                If hasReadingA Then
                    If chbA06.Checked = True Then
                        AxTChartA.Series(5).AddXY(ChartxA&, readTemp(0), FormatDateTime(Now, DateFormat.GeneralDate), 5)
                    Else
                        If isUserCheckedA(5) = True Then
                            chbA06.Checked = True
                            AxTChartA.Series(5).AddXY(ChartxA&, readTemp(0), FormatDateTime(Now, DateFormat.GeneralDate), 5)
                        End If
                    End If
                Else
                    chbA06.Checked = False
                End If

                If hasReadingB Then
                    If chbB06.Checked = True Then
                        AxTChartB.Series(5).AddXY(ChartxA&, readTemp(1), FormatDateTime(Now, DateFormat.GeneralDate), 5)
                    Else
                        If isUserCheckedB(5) = True Then
                            chbB06.Checked = True
                            AxTChartB.Series(5).AddXY(ChartxA&, readTemp(1), FormatDateTime(Now, DateFormat.GeneralDate), 5)
                        End If
                    End If
                Else
                    chbB06.Checked = False
                End If
            Case 7
                If hasReadingA Then
                    If chbA07.Checked = True Then
                        AxTChartA.Series(6).AddXY(ChartxA&, readTemp(0), FormatDateTime(Now, DateFormat.GeneralDate), 5)
                    Else
                        If isUserCheckedA(6) = True Then
                            chbA07.Checked = True
                            AxTChartA.Series(6).AddXY(ChartxA&, readTemp(0), FormatDateTime(Now, DateFormat.GeneralDate), 5)
                        End If
                    End If
                Else
                    chbA07.Checked = False
                End If

                If hasReadingB Then
                    If chbB07.Checked = True Then
                        AxTChartB.Series(6).AddXY(ChartxA&, readTemp(1), FormatDateTime(Now, DateFormat.GeneralDate), 5)
                    Else
                        If isUserCheckedB(6) = True Then
                            chbB07.Checked = True
                            AxTChartB.Series(6).AddXY(ChartxA&, readTemp(1), FormatDateTime(Now, DateFormat.GeneralDate), 5)
                        End If
                    End If
                Else
                    chbB07.Checked = False
                End If
            Case 8
                If hasReadingA Then
                    If chbA08.Checked = True Then
                        AxTChartA.Series(7).AddXY(ChartxA&, readTemp(0), FormatDateTime(Now, DateFormat.GeneralDate), 5)
                    Else
                        If isUserCheckedA(7) = True Then
                            chbA08.Checked = True
                            AxTChartA.Series(7).AddXY(ChartxA&, readTemp(0), FormatDateTime(Now, DateFormat.GeneralDate), 5)
                        End If
                    End If
                Else
                    chbA08.Checked = False
                End If

                If hasReadingB Then
                    If chbB08.Checked = True Then
                        AxTChartB.Series(7).AddXY(ChartxA&, readTemp(1), FormatDateTime(Now, DateFormat.GeneralDate), 5)
                    Else
                        If isUserCheckedB(7) = True Then
                            chbB08.Checked = True
                            AxTChartB.Series(7).AddXY(ChartxA&, readTemp(1), FormatDateTime(Now, DateFormat.GeneralDate), 5)
                        End If
                    End If
                Else
                    chbB08.Checked = False
                End If

                ' The x counter advances only after channel 8, so all eight channels of one sweep
                ' share one x value on both charts.
                ChartxA& += 1
        End Select
        ' Cleared last, only after every list, alarm and chart update for this channel has
        ' finished.
        threadFlag = False
    End Sub

    Public Sub AlarmA(ByVal NO As Integer, ByVal temp As Double)
        ' NO is 1-based, and a value outside the closed range from lower to upper limit triggers
        ' the alarm, so a value equal to a limit does not.
        If (temp > AUperLimit(NO - 1)) Or (temp < ALowerLimit(NO - 1)) Then
            If chbAlarmSound.Checked Then
                ' The wave file name is taken relative to the application's startup folder, while
                ' the program path is used as typed.
                PlaySound(Application.StartupPath & "\" & txtAWaveFile.Text)
            End If
            If chbAlarmExecuteApp.Checked Then
                executeFile(txtAExeFile.Text)
            End If
        End If
    End Sub
    Public Sub AlarmB(ByVal NO As Integer, ByVal temp As Double)
        If (temp > BUperLimit(NO - 1)) Or (temp < BLowerLimit(NO - 1)) Then
            If chbAlarmSound.Checked Then
                PlaySound(Application.StartupPath & "\" & txtBWaveFile.Text)
            End If
            If chbAlarmExecuteApp.Checked Then
                executeFile(txtBExeFile.Text)
            End If
        End If
    End Sub
    Public Sub PlaySound(ByVal soundFile As String)
        ' A missing file is skipped silently, so an empty or wrong path just produces no sound.
        If System.IO.File.Exists(soundFile) Then
            Dim m_PlaySound As New PlaySound
            m_PlaySound.PlayWAV(soundFile)
        End If
    End Sub
    Public Sub executeFile(ByVal filePath As String)
        If System.IO.File.Exists(filePath) Then
            ' Wait is False, so the program starts minimized with focus and this call returns
            ' without waiting for it to finish.
            Shell(filePath, AppWinStyle.MinimizedFocus, False)
        End If
    End Sub

    ''' <summary>
    ''' Reads channel turnNO from both sensor groups in one bus transaction. It sets hasReadingA and
    ''' hasReadingB and returns index 0 for group A and 1 for group B.
    ''' </summary>
    Public Function readTempreature(ByVal turnNO As Integer) As Double()
        ' Disables the cross-thread check here too, since this reads form controls such as
        ' rabUnitF.
        Control.CheckForIllegalCrossThreadCalls = False
        Dim ArrBits(1) As Byte
        Dim str As String
        Dim strA As String

        ' The three bits are turnNO - 1 in binary, most significant first: channel 6 gives 1,0,1.
        ' Any turnNO outside 1 to 8 keeps all ones, the same address as channel 8.
        Dim NConfA As Byte = 1
        Dim NConfB As Byte = 1
        Dim NConfC As Byte = 1
        Select Case turnNO
            Case 1
                NConfA = 0
                NConfB = 0
                NConfC = 0
            Case 2
                NConfA = 0
                NConfB = 0
                NConfC = 1
            Case 3
                NConfA = 0
                NConfB = 1
                NConfC = 0
            Case 4
                NConfA = 0
                NConfB = 1
                NConfC = 1
            Case 5
                NConfA = 1
                NConfB = 0
                NConfC = 0
            Case 6
                NConfA = 1
                NConfB = 0
                NConfC = 1
            Case 7
                NConfA = 1
                NConfB = 1
                NConfC = 0
            Case 8
                NConfA = 1
                NConfB = 1
                NConfC = 1
        End Select

        ' After the start condition, the eight bits sent are 1,0,0,1, the three channel bits, and
        ' a final 1, which in I2C is the read direction bit. Channel 6 sends 1,0,0,1,1,0,1,1.
        Call Start_IIC()
        Call SDout(1) ' Send Start
        Call HiLowSCLK()
        Call SDout(0)
        Call HiLowSCLK()
        Call SDout(0) '10010000 指定地址为小区一的温度检测，即地址为9
        Call HiLowSCLK()
        Call SDout(1)
        Call HiLowSCLK()
        Call SDout(NConfA)
        Call HiLowSCLK()
        Call SDout(NConfB)
        Call HiLowSCLK()
        Call SDout(NConfC)
        Call HiLowSCLK()
        Call SDout(1)
        Call HiLowSCLK()
        ' The ninth clock is the acknowledge slot. SCL is raised before sampling so both devices'
        ' answers are read on the high clock.
        Call Sclk(1)
        ArrBits = SDin()
        Call HiLowSCLK()
        ' A low line means that group's device acknowledged its address. A high line marks no
        ' reading, though the bits below are still clocked and decoded.
        If ArrBits(0) = 1 Then
            hasReadingA = False
        Else
            hasReadingA = True
        End If
        If ArrBits(1) = 1 Then
            hasReadingB = False
        Else
            hasReadingB = True
        End If
        If ArrBits(0) = 1 Then
            Console.Write("er")
        End If

        ' Builds two bit strings, str for group A and strA for group B, most significant bit
        ' first, from eight clocked reads.
        Dim tByte() As Byte
        ReDim tByte(1)
        tByte = SDin()
        Call HiLowSCLK()
        str = tByte(0)
        strA = tByte(1)
        tByte = SDin()
        Call HiLowSCLK()
        str = str & tByte(0)
        strA = strA & tByte(1)
        tByte = SDin()
        Call HiLowSCLK()
        str = str & tByte(0)
        strA = strA & tByte(1)
        tByte = SDin()
        Call HiLowSCLK()
        str = str & tByte(0)
        strA = strA & tByte(1)
        tByte = SDin()
        Call HiLowSCLK()
        str = str & tByte(0)
        strA = strA & tByte(1)
        tByte = SDin()
        Call HiLowSCLK()
        str = str & tByte(0)
        strA = strA & tByte(1)
        tByte = SDin()
        Call HiLowSCLK()
        str = str & tByte(0)
        strA = strA & tByte(1)
        tByte = SDin()
        Call HiLowSCLK()
        str = str & tByte(0)
        strA = strA & tByte(1)
        ' The ninth clock after the first data byte is sampled into ArrBits and nothing is
        ' appended, so the strings skip it.
        ArrBits = SDin()
        Call HiLowSCLK()
        ' The second byte samples before each clock pulse. It gives seven bits, so each string
        ' ends up 15 characters long.
        tByte = SDin()
        str = str & tByte(0)
        strA = strA & tByte(1)
        Call HiLowSCLK()
        tByte = SDin()
        str = str & tByte(0)
        strA = strA & tByte(1)
        Call HiLowSCLK()
        tByte = SDin()
        str = str & tByte(0)
        strA = strA & tByte(1)
        Call HiLowSCLK()
        tByte = SDin()
        str = str & tByte(0)
        strA = strA & tByte(1)
        Call HiLowSCLK()
        tByte = SDin()
        str = str & tByte(0)
        strA = strA & tByte(1)
        Call HiLowSCLK()
        tByte = SDin()
        str = str & tByte(0)
        strA = strA & tByte(1)
        Call HiLowSCLK()
        tByte = SDin()
        str = str & tByte(0)
        strA = strA & tByte(1)
        ' Drops SCL after the last sampled bit, then drives SDA low for one more clock before the
        ' stop condition.
        Call Sclk(0)
        Call Delay(1)
        Call SDout(0)
        Call HiLowSCLK()
        Call Stop_IIC()

        ' Decoding uses only the first 12 characters of each 15-bit string.
        readTemp(0) = getResualtTemp(str)
        readTemp(1) = getResualtTemp(strA)
        'Remove the abnornal data
        Dim removeData As String
        removeData = ""

        ' -0.0625 is what an all-ones 12-bit pattern decodes to. That value skips all filtering,
        ' does not touch AOldTemp, and is returned as is.
        If readTemp(0) <> -0.0625 Then
            ' Only values from -40 to 125 inclusive are filtered and smoothed. Anything else falls
            ' to the Else branch.
            If readTemp(0) <= 125 And readTemp(0) >= -40 Then
                ' The first in-range reading seeds the old value, so the first average equals the
                ' reading itself.
                If AIsFirstRead(turnNO - 1) = True Then
                    AOldTemp(turnNO - 1) = readTemp(0)
                    AIsFirstRead(turnNO - 1) = False
                End If
                ' Keeps the last two formatted digits. 25.9375 formats as "25.94" and yields "94".
                removeData = Format(readTemp(0), "0.00")
                removeData = removeData.Substring(removeData.Length - 2, 2)
                ' A jump of 20 or more that also ends in "94" is replaced by the old value, up to
                ' six times in a row. The seventh such reading is accepted, and any accepted
                ' reading resets the count.
                If Math.Abs(readTemp(0) - AOldTemp(turnNO - 1)) >= 20 And removeData = "94" And AExceptionCount(turnNO - 1) < 6 Then
                    readTemp(0) = AOldTemp(turnNO - 1)
                    AExceptionCount(turnNO - 1) += 1
                Else
                    AExceptionCount(turnNO - 1) = 0
                End If
                ' Every kept reading is averaged with the previous smoothed value: old 20.0 and
                ' new 22.0 give 21.0, which becomes the new old value. A rejected reading
                ' therefore returns the old value unchanged.
                readTemp(0) = (AOldTemp(turnNO - 1) + readTemp(0)) / 2
                AOldTemp(turnNO - 1) = readTemp(0)
            Else
                ' An out-of-range value is replaced by the last smoothed value. The old value and
                ' exception count stay as they were.
                readTemp(0) = AOldTemp(turnNO - 1)
            End If
        End If
        ' Group B gets the same sentinel, range, spike and smoothing rules with its own state
        ' arrays.
        If readTemp(1) <> -0.0625 Then
            If readTemp(1) <= 125 And readTemp(1) >= -40 Then
                If BIsFirstRead(turnNO - 1) = True Then
                    BOldTemp(turnNO - 1) = readTemp(1)
                    BIsFirstRead(turnNO - 1) = False
                End If
                removeData = Format(readTemp(1), "0.00")
                removeData = removeData.Substring(removeData.Length - 2, 2)
                If Math.Abs(readTemp(1) - BOldTemp(turnNO - 1)) >= 20 And removeData = "94" And BExceptionCount(turnNO - 1) < 6 Then
                    readTemp(1) = BOldTemp(turnNO - 1)
                    BExceptionCount(turnNO - 1) += 1
                Else
                    BExceptionCount(turnNO - 1) = 0
                End If
                readTemp(1) = (BOldTemp(turnNO - 1) + readTemp(1)) / 2
                BOldTemp(turnNO - 1) = readTemp(1)
            Else
                readTemp(1) = BOldTemp(turnNO - 1)
            End If
        End If

        ' Conversion happens after filtering, so AOldTemp and BOldTemp stay in Celsius. 25 becomes
        ' 25 * 1.8 + 32 = 77.
        If rabUnitF.Checked Then
            readTemp(0) = readTemp(0) * 1.8 + 32
            readTemp(1) = readTemp(1) * 1.8 + 32
        End If

        ' Returns the shared readTemp array itself, since assigning an array copies only the
        ' reference, so GUIControl's later offset changes what the caller holds.
        readTempreature = readTemp


    End Function

    Public Function getResualtTemp(ByVal strData As String) As Double
        Dim nunsign As String
        Dim Itemp As Double
        Dim Ftemp As Double
        Dim nuStr As String
        Dim fuStr As String
        ' The first bit is the sign of a 12-bit two's-complement value.
        nunsign = Microsoft.VisualBasic.Strings.Left(strData, 1)
        ' Splits the first 12 bits into a 4-bit high part and an 8-bit low part.
        nuStr = Microsoft.VisualBasic.Strings.Left(strData, 12)
        fuStr = Microsoft.VisualBasic.Strings.Left(nuStr, 4)
        nuStr = Microsoft.VisualBasic.Strings.Right(nuStr, 8)
        Itemp = Bin2Dec(fuStr)
        Ftemp = Bin2Dec(nuStr)
        Dim ftempature As Double
        ' Combines the parts as high * 256 + low. If Bin2Dec gives 1 and 144, the result is 400,
        ' and 400 * 0.0625 = 25.0.
        ftempature = Itemp * 256 + Ftemp
        ' A first character other than "0" or "1", such as an empty string, matches neither
        ' branch, and the function returns 0.
        If nunsign = "0" Then
            getResualtTemp = ftempature * 0.0625
        End If
        If nunsign = "1" Then
            ' Negative values are 4096 minus the combined number. 3696 becomes 400, giving -25.0,
            ' and 4095 becomes 1, giving -0.0625.
            ftempature = 4096 - ftempature
            getResualtTemp = ftempature * -1 * 0.0625
        End If
    End Function

    ''' <summary>
    ''' I2C start condition: SDA falls while SCL is high. SCL is left low for the first address bit.
    ''' </summary>
    Private Sub Start_IIC()
        ' Raising SDA before SCL makes sure SDA is high while the clock is high, so the following
        ' fall of SDA is read as a start, not a data change.
        Call SDout(1)
        Call Sclk(1)
        Call Delay(1)
        Call SDout(0)
        Call Delay(1)
        Call Sclk(0)
    End Sub

    ''' <summary>
    ''' I2C stop condition: SDA rises while SCL is high.
    ''' </summary>
    Private Sub Stop_IIC()
        ' SDA is pulled low before SCL rises, so its rise while SCL is high forms the stop. Both
        ' lines are left high afterwards.
        Call SDout(0)
        Call Sclk(1)
        Call Delay(1)
        Call SDout(1)
        Call Delay(1)
    End Sub

    ''' <summary>
    ''' One clock pulse: SCL high, then low.
    ''' </summary>
    Private Sub HiLowSCLK()
        ' Each half of the pulse lasts at least one millisecond.
        Call Sclk(1)
        Call Delay(1)
        Call Sclk(0)
        Call Delay(1)
    End Sub

    Private Sub Delay(ByVal ms As Integer)
        ' Blocks the calling thread. One channel read makes 55 one-millisecond sleeps, so it takes
        ' at least about 55 ms.
        System.Threading.Thread.Sleep(ms)
    End Sub

    ''' <summary>
    ''' Reads both data lines: index 0 is group A (CTS), 1 is group B (DSR), 1 for a high line.
    ''' </summary>
    Private Function SDin() As Byte()
        Dim cts, dsr As Boolean
        CtsDsrSDin(cts, dsr)
        ' Turns each line state into 1 or 0, so the callers can append the values straight onto
        ' their bit strings.
        Return New Byte() {If(cts, 1, 0), If(dsr, 1, 0)}
    End Function

End Class
