Imports NetTEMP16

Public Class ReadingTests
    Inherits FormTests

    ''' <summary>
    ''' Each tick of TimerReadTemperatrue reads one row of both lists, so two ticks reach row 1 and
    ''' eight make a full sweep of SixteenSensors.
    ''' </summary>
    Public Sub New()
        MyBase.New(SixteenSensors)
    End Sub

    <Fact>
    Public Sub FahrenheitConvertsTheReadings()
        ' 25 °C shows as 77.00 and −10.5 °C as 13.10 (−10.5 × 1.8 + 32), and the choice is saved
        ' with UnitCOrF False.
        form.rabUnitF.Checked = True
        TickRead(form, 2)
        Assert.Equal({"77.00", "13.10"}, {Current(form.lvwA, 0), Current(form.lvwA, 1)})
        Assert.False(Settings.UnitCOrF)
    End Sub

    <Fact>
    Public Sub ASweepFillsBothListsMarksTheExtremesAndPlotsTheCurves()
        TickRead(form, 8)
        ' A02 and B03 don't answer and stay "--", and their curves get no point, so series 2 of
        ' chart A stays empty.
        Assert.Equal({"25.00", "-10.50", "--", "85.00"}, {Current(form.lvwA, 0), Current(form.lvwA, 1), Current(form.lvwA, 2), Current(form.lvwA, 7)})
        Assert.Equal({"20.00", "--", "18.00"}, {Current(form.lvwB, 0), Current(form.lvwB, 3), Current(form.lvwB, 7)})
        ' The extremes are coloured: A07 at 85 and B05 at 100 red, A01 at −10.5 and B04 at −40
        ' blue.
        Assert.Equal(Color.Red, form.lvwA.Items(7).ForeColor)
        Assert.Equal(Color.Blue, form.lvwA.Items(1).ForeColor)
        Assert.Equal(Color.Red, form.lvwB.Items(5).ForeColor)
        Assert.Equal(Color.Blue, form.lvwB.Items(4).ForeColor)
        Assert.Equal(Color.LightBlue, form.lvwA.Items(7).BackColor)
        Assert.Equal(1, form.AxTChartA.Series(0).Count)
        Assert.Equal(0, form.AxTChartA.Series(2).Count)
        Assert.Equal(1, form.AxTChartB.Series(7).Count)
    End Sub

    <Fact>
    Public Sub ASweepStartsEveryReadIntervalTicks()
        ' With ten ticks per sweep, ticks 9 and 10 read nothing new, and tick 11 restarts at A00
        ' and moves 25 halfway to 30, giving 27.50.
        form.numReadInterval.Value = 10
        TickRead(form, 8)
        WriteSensors("30.0")
        TickRead(form, 2)
        Assert.Equal("25.00", Current(form.lvwA, 0))
        TickRead(form)
        Assert.Equal("27.50", Current(form.lvwA, 0))
        Assert.Equal(10, Settings.readingInterval)
    End Sub

    <Fact>
    Public Sub MaximumMinimumAndAverageFollowTheReadings()
        ' The ninth tick already rereads A00, and 35 smooths it to 30, so current and maximum are
        ' 30, minimum 25 and average (25 + 30) / 2 = 27.50.
        TickRead(form, 8)
        WriteSensors("35.0")
        TickRead(form)
        Dim row As ListViewItem = form.lvwA.Items(0)
        Assert.Equal({"30.00", "30.00", "25.00", "27.50"}, {row.SubItems(1).Text, row.SubItems(2).Text, row.SubItems(3).Text, row.SubItems(4).Text})
    End Sub

    <Fact>
    Public Sub StopReadsNothingAndReadingIsRestoredAtLoad()
        form.Dispose()
        Settings.rabReadOrStop = False
        form = LoadedForm()
        Assert.True(form.rabStopRead.Checked)
        ' The real timer runs for 2.5 seconds, and with Stop restored at load no row may be read.
        Dim deadline As Date = Now.AddSeconds(2.5)
        While Now < deadline
            Application.DoEvents()
            Threading.Thread.Sleep(20)
        End While
        Assert.Equal("--", Current(form.lvwA, 0))
        form.rabRead.Checked = True
        Assert.True(WaitFor(Function() Current(form.lvwA, 0) = "25.00"))
    End Sub

    <Fact>
    Public Sub ASavedOffsetIsAddedToTheValueShown()
        ' The txtAErroCA01 box holds the offset of row 0, so A00 shows 25 + 1.5.
        form.txtAErroCA01.Text = "1.5"
        Raise(form.btnAErrorCSave, "OnClick", EventArgs.Empty)
        TickRead(form)
        Assert.Equal("26.50", Current(form.lvwA, 0))
        Assert.Equal(1.5, Settings.ErrorA01)
    End Sub

    <Fact>
    Public Sub ClearEmptiesTheCurvesAndAnUncheckedBoxStopsItsCurve()
        TickRead(form, 8)
        Raise(form.btnAclear, "OnClick", EventArgs.Empty)
        Assert.Equal(0, form.AxTChartA.Series(0).Count)
        Assert.Equal(1, form.AxTChartB.Series(0).Count)
        ' Once chbA01 is unchecked, series 0 gets no points while series 1 still does.
        Raise(form.chbA01, "OnClick", EventArgs.Empty)
        Assert.False(form.chbA01.Checked)
        TickRead(form, 8)
        Assert.Equal(0, form.AxTChartA.Series(0).Count)
        Assert.Equal(1, form.AxTChartA.Series(1).Count)
    End Sub
End Class
