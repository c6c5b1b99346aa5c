<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

Public Class StartTests
    <Fact>
    Public Sub MainFormHoldsItsSixTabsAndTheHelpPicture()
        Dim app As New NetTEMP16.My.MyApplication()
        ' OnCreateMainForm is protected, so it is called by reflection to build the main form as
        ' the application does, without starting its message loop.
        GetType(NetTEMP16.My.MyApplication).GetMethod("OnCreateMainForm", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(app, Nothing)
        Dim form As NetTEMP16.frmNetTEMP16 = NetTEMP16.My.Forms.frmNetTEMP16
        Dim tabs As New List(Of String)
        For Each page As TabPage In form.TabControl1.TabPages
            tabs.Add(page.Text)
        Next
        Assert.Equal({"Real data", "Curve view", "Setting", "Alarm", "Help", "About"}, tabs)
        Assert.NotNull(form.PictureBox1.Image)
        form.Dispose()
    End Sub
End Class
