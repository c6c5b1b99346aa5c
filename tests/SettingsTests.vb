Imports NetTEMP16

''' <summary>The form's Load: saved settings, the language and the adapter.</summary>
Public Class SettingsTests
    Inherits FormTests

    Public Sub New()
        ' Only A00 (25.0) and B01 (20.0) answer, and B01 is read on the second tick.
        MyBase.New("25.0", "--", "--", "--", "--", "--", "--", "--", "--", "20.0")
    End Sub

    ''' <summary>
    ''' The language choice outlives the form, so English is written back after each test for the
    ''' next one.
    ''' </summary>
    Public Overrides Sub Dispose()
        MyBase.Dispose()
        LanguageSwitch.WriteDefaultLanguage("English")
    End Sub

    <Fact>
    Public Sub SavedValuesAreBackInTheirControlsAfterANewLoad()
        form.numUperA03.Value = 42
        form.lvwB.Items(1).Selected = True
        form.txtBNickname.Text = "Freezer"
        ' Enter in the nickname box stores the name for the selected row, B01.
        Raise(form.txtBNickname, "OnKeyPress", New KeyPressEventArgs(ChrW(Keys.Enter)))
        form.txtBErroCA02.Text = "-0.5"
        Raise(form.btnBErrorSave, "OnClick", EventArgs.Empty)
        form.rabUnitF.Checked = True
        ' Disposing the form and reloading the settings means the new form can only show what was
        ' saved.
        form.Dispose()
        Settings.Reload()

        form = LoadedForm()
        Assert.Equal(42D, form.numUperA03.Value)
        Assert.Equal("Freezer", form.lvwB.Items(1).SubItems(5).Text)
        Assert.Equal("-0.5", form.txtBErroCA02.Text)
        Assert.True(form.rabUnitF.Checked)
        Assert.Equal("\wav\notify.wav", form.txtAWaveFile.Text)
        TickRead(form, 2)
        ' B01 reads 20 °C, or 68 °F, and the −0.5 offset is added after conversion, giving 67.50
        ' and not 67.10.
        Assert.Equal("67.50", Current(form.lvwB, 1))
    End Sub

    <Fact>
    Public Sub ChoosingTheOtherLanguageRelabelsTheFormAndIsTheOneANewFormLoadsIn()
        ' Setting SelectedValue relabels the form at once, with no other event raised.
        form.cboLanguage.SelectedValue = "Chinese"
        Assert.Equal("实时数据", form.tabRealData.Text)
        Assert.Equal("温度", form.lvwA.Columns(1).Text)
        form.Dispose()

        form = LoadedForm()
        Assert.Equal("Chinese", form.cboLanguage.SelectedValue)
        Assert.Equal("报警", form.tabAlarm.Text)
        ' A listed language with no file of its own is shown in English.
        CType(form.cboLanguage.DataSource, Data.DataTable).Rows.Add("Français", "French")
        ' French has a row in the list but no file of its own, so the English labels come back.
        form.cboLanguage.SelectedValue = "French"
        Assert.Equal("Real data", form.tabRealData.Text)
        Assert.Equal("Temperature", form.lvwA.Columns(1).Text)
    End Sub

    <Fact>
    Public Sub WithNoAdapterTheFormLoadsWithNoPortAndSaysWhy()
        Assert.Equal("COM3", form.cboCOMPort.Text)
        Assert.Equal("", form.labInfo.Text)
        form.Dispose()
        ' Passing Nothing clears NETTEMP16_PORT, which the form takes as no adapter.
        form = LoadedForm(port:=Nothing)
        Assert.Equal(0, form.cboCOMPort.Items.Count)
        Assert.Contains("no adapter", form.labInfo.Text)
    End Sub

    <Fact>
    Public Sub SelectingARowShowsItsValuesAndEnterKeepsItsNickname()
        ' One read makes 25 the current, maximum, minimum and average of A00.
        TickRead(form)
        form.lvwA.Items(0).Selected = True
        Assert.Equal({"A00", "25.00", "25.00", "25.00", "25.00"}, {form.txtANO.Text, form.txtATemp.Text, form.txtAMax.Text, form.txtAMin.Text, form.txtAAvg.Text})
        form.txtANickname.Text = "Oven"
        Raise(form.txtANickname, "OnKeyPress", New KeyPressEventArgs(ChrW(Keys.Enter)))
        Assert.Equal("Oven", form.lvwA.Items(0).SubItems(5).Text)
        ' The nickname of row 0 is kept in the A01Nickname setting.
        Assert.Equal("Oven", Settings.A01Nickname)
    End Sub

    <Fact>
    Public Sub EnterOrLeavingANicknameBoxWithNoRowSelectedChangesNoRow()
        form.txtANickname.Text = "Oven"
        form.txtBNickname.Text = "Freezer"
        ' With nothing selected, neither Enter nor leaving either box may write a nickname to a
        ' row or to the settings.
        For Each box As TextBox In {form.txtANickname, form.txtBNickname}
            Raise(box, "OnKeyPress", New KeyPressEventArgs(ChrW(Keys.Enter)))
            Raise(box, "OnLeave", EventArgs.Empty)
        Next
        Assert.All(form.lvwA.Items.Cast(Of ListViewItem).Concat(form.lvwB.Items.Cast(Of ListViewItem)), Sub(row) Assert.Equal("", row.SubItems(5).Text))
        Assert.Equal({"", ""}, {Settings.A01Nickname, Settings.B01Nickname})
    End Sub
End Class
