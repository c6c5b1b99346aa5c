Imports System.IO
Imports NetTEMP16

''' <summary>What timSaveFileAndAlarm and the alarms do with the readings.</summary>
Public Class RecordAlarmAndMailTests
    Inherits FormTests

    Public Sub New()
        MyBase.New(SixteenSensors)
    End Sub

    <Fact>
    Public Sub RecordingWritesTheHeaderAndARowToTheHoursFileInTheChosenFolder()
        ' Two reads fill only A00, A01, B00 and B01, so the written row has "--" for A03 and the
        ' others even though their sensors answer.
        TickRead(form, 2)
        ' Seven ticks of the save timer write nothing, not even the folder, and the eighth creates
        ' both the folder and the file.
        Tick(form.timSaveFileAndAlarm, 7)
        Assert.False(Directory.Exists(records))
        Tick(form.timSaveFileAndAlarm)
        Dim file As String = Directory.GetFiles(records).Single()
        ' The name joins the port and the date parts of the hour as plain numbers with no leading
        ' zeros.
        Assert.Equal("NetTEMP 16_COM3_" & Now.Year & "Y" & Now.Month & "M" & Now.Day & "D" & Now.Hour & "h.csv", Path.GetFileName(file))
        Dim lines() As String = IO.File.ReadAllLines(file)
        Assert.Equal("NO ,Time ,A00,A01,A02,A03,A04,A05,A06,A07,B00,B01,B02,B03,B04,B05,B06,B07", lines(0))
        Assert.StartsWith("1,", lines(1))
        Assert.EndsWith(",25.00,-10.50,--,--,--,--,--,--,20.00,21.00,--,--,--,--,--,--", lines(1))
    End Sub

    <Fact>
    Public Sub AReadingAboveItsUpperLimitPlaysTheWaveFileAndStartsTheProgram()
        form.Dispose()
        Dim marker As String = Path.Combine(Path.GetTempPath(), "nettemp16-alarm")
        Dim program As String = marker & ".sh"
        IO.File.Delete(marker)
        ' The program is a shell script whose only effect is to create the marker file, so its
        ' start can be seen from outside.
        IO.File.WriteAllText(program, "#!/bin/sh" & vbLf & "touch '" & marker & "'" & vbLf)
        Process.Start("chmod", "+x " & program).WaitForExit()
        Settings.AlarmSound = True
        Settings.AlarmExecureFile = True
        Settings.AExeFile = program
        ' A00 reads 25, so a limit of 20 puts it over on the first read.
        Settings.AUperA01 = 20
        form = LoadedForm()
        ' Browsing for a wave file and cancelling keeps the file there was.
        ClosingMessageBoxes(form, Sub()
                                      Raise(form.btnAWaveFileBrowse, "OnClick", EventArgs.Empty)
                                      Raise(form.btnBWaveFileBrowse, "OnClick", EventArgs.Empty)
                                  End Sub)
        Assert.Equal({"\wav\notify.wav", "\wav\ok.wav"}, {Settings.AWaveFile, Settings.BWaveFile})

        ' One read over the limit must play notify.wav, whose name is expected on standard error
        ' while the read runs.
        Dim played As String = StandardErrorOf(Sub() TickRead(form))
        Assert.Contains("notify.wav", played)
        ' The program runs on its own, so the marker is waited for rather than checked at once.
        Assert.True(WaitFor(Function() IO.File.Exists(marker)))
    End Sub

    <Fact>
    Public Sub TestMailAndOverLimitMailReachTheServerAndAreCounted()
        form.txtMailSMTP.Text = "127.0.0.1"
        form.txtMailEmail.Text = "nettemp16@localhost"
        form.txtMailReciveMail.Text = "operator@localhost"
        form.txtMailPerfix.Text = "Lab"
        ' The mail goes to port 25 on loopback because txtMailSMTP names 127.0.0.1.
        Using server As New SmtpListener()
            ClosingMessageBoxes(form, Sub() Raise(form.btnEmailTest, "OnClick", EventArgs.Empty))
            Dim sent As String = Nothing
            Assert.True(server.Messages.TryDequeue(sent))
            Assert.Contains("Subject: NetTEMP 16 test", sent)

            form.numUperA01.Value = 20
            form.chbAlarmSendEmail.Checked = True
            form.rabOverLimiteSending.Checked = True
            TickRead(form, 8)
            ' After a full sweep A00 at 25 is over the lowered limit of 20, and 61 ticks of the
            ' save timer must bring one over-limit mail whose subject carries the Lab prefix.
            Tick(form.timSaveFileAndAlarm, 61)
            Assert.True(server.Messages.TryDequeue(sent))
            Assert.Contains("Subject: NetTEMP 16 Lab", sent)
            ' The body follows the first blank line and is Base64, so its line breaks are removed
            ' before decoding.
            Dim body As String = Text.Encoding.UTF8.GetString(Convert.FromBase64String(sent.Split({vbLf & vbLf}, 2, StringSplitOptions.None)(1).Replace(vbLf, "")))
            Assert.Contains("A00:25.00", body)
            ' A03 reads 30 but its own limit was not lowered, so it must be left out.
            Assert.DoesNotContain("A03:", body)
            Assert.Equal("send count:1", form.labSendEmailCount.Text)
        End Using
        ' Once the listener is stopped nothing answers on port 25, so sendEmial is expected to
        ' return False.
        Assert.False(SendEmail.sendEmial("127.0.0.1", "nettemp16@localhost", "", "", "NetTEMP 16 test", "body", "operator@localhost"))
    End Sub
End Class
