<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

Public Class StartTests
    <Fact>
    Public Sub StartCreatesAndShowsForm1()
        Dim app = Global.Notepad.My.MyProject.Application
        ' OnCreateMainForm is not public, so reflection calls it to build the main form without
        ' running the application; the form is then read from ApplicationContext.
        GetType(Global.Notepad.My.MyApplication).GetMethod("OnCreateMainForm", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(app, Nothing)
        Using form = DirectCast(app.ApplicationContext.MainForm, Global.Notepad.Form1)
            form.Show()
            Assert.Equal("TDT v 1.0", form.Text)
            Assert.True(form.btnPandoraOFF.Visible)
        End Using
    End Sub
End Class
