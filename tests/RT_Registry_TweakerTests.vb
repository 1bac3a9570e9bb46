Imports System.Reflection
Imports Tweaks

Public Class RT_Registry_TweakerTests

    Private Shared Function Find(ByVal form As Form, ByVal name As String) As Control
        Return form.Controls.Find(name, True)(0)
    End Function

    <Fact>
    Public Sub Start_OpensMainWindowWithGroupsAndButtons()
        ' The application model's own step: My.MyApplication.OnCreateMainForm names the main window.
        Dim appType As Type = GetType(RT_Registry_Tweaker).Assembly.GetType("Tweaks.My.MyApplication")
        Dim app As Object = Activator.CreateInstance(appType, True)
        appType.GetMethod("OnCreateMainForm", BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(app, Nothing)
        Dim form As Form = CType(appType.GetProperty("MainForm", BindingFlags.Instance Or BindingFlags.NonPublic).GetValue(app, Nothing), Form)
        Assert.IsType(Of RT_Registry_Tweaker)(form)
        form.Show()
        Try
            Assert.True(form.Visible)
            Assert.Equal("Desktop", Find(form, "GroupBox3").Text)
            Assert.Equal("Taskbar and Start Menu", Find(form, "GroupBox5").Text)
            Assert.Equal("Media Center", Find(form, "GroupBox12").Text)
            Assert.Equal(13, Find(form, "GroupBox3").Controls.OfType(Of CheckBox)().Count())
            Assert.Equal(8, Find(form, "GroupBox5").Controls.OfType(Of CheckBox)().Count())
            Assert.Equal(15, Find(form, "GroupBox12").Controls.OfType(Of CheckBox)().Count())
            For Each button As String In {"btn_Apply", "btn_Reset", "btn_About", "btn_Exit"}
                Assert.True(Find(form, button).Visible, button)
            Next
        Finally
            form.Close()
        End Try
    End Sub
End Class
