' Handles frmNetTEMP16's buttons for saving two sets of eight numbers, its language picker and its
' sixteen A and B checkboxes. Each save button parses eight text boxes into the AError or Berror
' array and copies each element into a matching My.Settings entry before saving. A language change
' first persists the choice through LanguageSwitch.WriteDefaultLanguage, then ShowLanguage
' relabels the controls and rebuilds the lvwA and lvwB headers. The Click handlers store each
' box's state in isUserCheckedA or isUserCheckedB at index 0 to 7.
Imports System.Data.OleDb
Imports System

Imports System.Collections
Imports System.Drawing.Printing

Partial Public Class frmNetTEMP16
    Inherits System.Windows.Forms.Form

    Private Sub btnAErrorCSave_Click(ByVal sender As System.Object, _
        ByVal e As System.EventArgs) Handles btnAErrorCSave.Click
        ' Val reads the leading number and ignores the rest, always with a period as decimal
        ' separator. For example, "1.5" gives 1.5, "-0.3 mm" gives -0.3 and "1,5" gives 1, while
        ' empty or non-numeric text gives 0 with no error.
        AError(0) = Val(txtAErroCA01.Text)
        AError(1) = Val(txtAErroCA02.Text)
        AError(2) = Val(txtAErroCA03.Text)
        AError(3) = Val(txtAErroCA04.Text)
        AError(4) = Val(txtAErroCA05.Text)
        AError(5) = Val(txtAErroCA06.Text)
        AError(6) = Val(txtAErroCA07.Text)
        AError(7) = Val(txtAErroCA08.Text)
        ' Index 0 maps to ErrorA01 through index 7 to ErrorA08. The array is filled first, so the
        ' in-memory values have already changed if Save throws.
        My.Settings.ErrorA01 = AError(0)
        My.Settings.ErrorA02 = AError(1)
        My.Settings.ErrorA03 = AError(2)
        My.Settings.ErrorA04 = AError(3)
        My.Settings.ErrorA05 = AError(4)
        My.Settings.ErrorA06 = AError(5)
        My.Settings.ErrorA07 = AError(6)
        My.Settings.ErrorA08 = AError(7)
        ' My.Settings entries that can be assigned are user-scoped; Save writes them so they are
        ' loaded again on the next run.
        My.Settings.Save()

    End Sub

    Private Sub btnBErrorSave_Click(ByVal sender As System.Object, _
        ByVal e As System.EventArgs) Handles btnBErrorSave.Click

        ' Same parsing as the A set: txtBErroCA01 to txtBErroCA08 go into Berror(0) to Berror(7)
        ' and then into ErrorB01 to ErrorB08.
        Berror(0) = Val(txtBErroCA01.Text)
        Berror(1) = Val(txtBErroCA02.Text)
        Berror(2) = Val(txtBErroCA03.Text)
        Berror(3) = Val(txtBErroCA04.Text)
        Berror(4) = Val(txtBErroCA05.Text)
        Berror(5) = Val(txtBErroCA06.Text)
        Berror(6) = Val(txtBErroCA07.Text)
        Berror(7) = Val(txtBErroCA08.Text)
        My.Settings.ErrorB01 = Berror(0)
        My.Settings.ErrorB02 = Berror(1)
        My.Settings.ErrorB03 = Berror(2)
        My.Settings.ErrorB04 = Berror(3)
        My.Settings.ErrorB05 = Berror(4)
        My.Settings.ErrorB06 = Berror(5)
        My.Settings.ErrorB07 = Berror(6)
        My.Settings.ErrorB08 = Berror(7)
        My.Settings.Save()

    End Sub

    Private Sub cboLanguage_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboLanguage.SelectedIndexChanged

        ' Until isFormLoadOver is True this does nothing, so selection changes raised before then
        ' neither rewrite LanguageDefine.xml nor relabel the form.
        If isFormLoadOver = False Then Exit Sub
        ' The choice is written before relabelling, so later calls to ReadDefaultLanguage return
        ' it even if ShowLanguage then throws.
        Call LanguageSwitch.WriteDefaultLanguage(cboLanguage.SelectedValue)
        ShowLanguage()
    End Sub

    ''' <summary>
    ''' Relabels the form's controls and list headers in the language chosen in cboLanguage.
    ''' </summary>
    Private Sub ShowLanguage()
        ' getNames sets control texts from the Form section for this form's Name, and
        ' ReadShowTextResource loads its ShowText section; both use the English file when no file
        ' exists for the chosen language.
        Call LanguageSwitch.getNames(Me, cboLanguage.SelectedValue)
        htShowText = LanguageSwitch.ReadShowTextResource(Me.Name, cboLanguage.SelectedValue)

        With lvwA
            ' Clearing first stops repeated switches from adding a second set of headers. Both
            ' lists get the same six keys, widths and centring, so a change to one block must be
            ' repeated in the other to keep them alike.
            Call .Columns.Clear()
            .Columns.Add(indexHtValue(htShowText, "NO"), 60, System.Windows.Forms.HorizontalAlignment.Center)
            .Columns.Add(indexHtValue(htShowText, "Temperature"), 101, System.Windows.Forms.HorizontalAlignment.Center)
            .Columns.Add(indexHtValue(htShowText, "Max"), 79, System.Windows.Forms.HorizontalAlignment.Center)
            .Columns.Add(indexHtValue(htShowText, "Min"), 76, System.Windows.Forms.HorizontalAlignment.Center)
            .Columns.Add(indexHtValue(htShowText, "Avg"), 73, System.Windows.Forms.HorizontalAlignment.Center)
            .Columns.Add(indexHtValue(htShowText, "Nickname"), 112, System.Windows.Forms.HorizontalAlignment.Center)
        End With

        With lvwB
            Call .Columns.Clear()
            .Columns.Add(indexHtValue(htShowText, "NO"), 60, System.Windows.Forms.HorizontalAlignment.Center)
            .Columns.Add(indexHtValue(htShowText, "Temperature"), 101, System.Windows.Forms.HorizontalAlignment.Center)
            .Columns.Add(indexHtValue(htShowText, "Max"), 79, System.Windows.Forms.HorizontalAlignment.Center)
            .Columns.Add(indexHtValue(htShowText, "Min"), 76, System.Windows.Forms.HorizontalAlignment.Center)
            .Columns.Add(indexHtValue(htShowText, "Avg"), 73, System.Windows.Forms.HorizontalAlignment.Center)
            .Columns.Add(indexHtValue(htShowText, "Nickname"), 112, System.Windows.Forms.HorizontalAlignment.Center)
        End With
    End Sub

    ''' <summary>
    ''' Click fires only on user action, after AutoCheck has already toggled the box, so Checked
    ''' holds the new state. Setting Checked in code does not raise Click and leaves isUserCheckedA
    ''' unchanged.
    ''' </summary>
    Private Sub chbA01_Click(ByVal sender As System.Object, _
        ByVal e As System.EventArgs) Handles chbA01.Click
        isUserCheckedA(0) = chbA01.Checked
    End Sub

    Private Sub chbA02_Click(ByVal sender As System.Object, _
        ByVal e As System.EventArgs) Handles chbA02.Click
        isUserCheckedA(1) = chbA02.Checked
    End Sub

    Private Sub chbA03_Click(ByVal sender As System.Object, _
     ByVal e As System.EventArgs) Handles chbA03.Click
        isUserCheckedA(2) = chbA03.Checked
    End Sub

    Private Sub chbA04_Click(ByVal sender As System.Object, _
     ByVal e As System.EventArgs) Handles chbA04.Click
        isUserCheckedA(3) = chbA04.Checked
    End Sub

    Private Sub chbA05_Click(ByVal sender As System.Object, _
     ByVal e As System.EventArgs) Handles chbA05.Click
        isUserCheckedA(4) = chbA05.Checked
    End Sub

    Private Sub chbA06_Click(ByVal sender As System.Object, _
     ByVal e As System.EventArgs) Handles chbA06.Click
        isUserCheckedA(5) = chbA06.Checked
    End Sub

    Private Sub chbA07_Click(ByVal sender As System.Object, _
     ByVal e As System.EventArgs) Handles chbA07.Click
        isUserCheckedA(6) = chbA07.Checked
    End Sub

    Private Sub chbA08_Click(ByVal sender As System.Object, _
     ByVal e As System.EventArgs) Handles chbA08.Click
        isUserCheckedA(7) = chbA08.Checked
    End Sub

    Private Sub chbB01_Click(ByVal sender As System.Object, _
     ByVal e As System.EventArgs) Handles chbB01.Click
        ' The B boxes follow the same rule: chbB01 through chbB08 write isUserCheckedB(0) through
        ' isUserCheckedB(7).
        isUserCheckedB(0) = chbB01.Checked
    End Sub

    Private Sub chbB02_Click(ByVal sender As System.Object, _
       ByVal e As System.EventArgs) Handles chbB02.Click
        isUserCheckedB(1) = chbB02.Checked
    End Sub

    Private Sub chbB03_Click(ByVal sender As System.Object, _
     ByVal e As System.EventArgs) Handles chbB03.Click
        isUserCheckedB(2) = chbB03.Checked
    End Sub

    Private Sub chbB04_Click(ByVal sender As System.Object, _
     ByVal e As System.EventArgs) Handles chbB04.Click
        isUserCheckedB(3) = chbB04.Checked
    End Sub

    Private Sub chbB05_Click(ByVal sender As System.Object, _
     ByVal e As System.EventArgs) Handles chbB05.Click
        isUserCheckedB(4) = chbB05.Checked
    End Sub

    Private Sub chbB06_Click(ByVal sender As System.Object, _
     ByVal e As System.EventArgs) Handles chbB06.Click
        isUserCheckedB(5) = chbB06.Checked

    End Sub

    Private Sub chbB07_Click(ByVal sender As System.Object, _
     ByVal e As System.EventArgs) Handles chbB07.Click
        isUserCheckedB(6) = chbB07.Checked
    End Sub

    Private Sub chbB08_Click(ByVal sender As System.Object, _
     ByVal e As System.EventArgs) Handles chbB08.Click
        isUserCheckedB(7) = chbB08.Checked
    End Sub
End Class
