Imports System.Reflection
Imports Microsoft.Win32

''' <summary>
''' These tests drive the real form and write to HKEY_CURRENT_USER for the user running them. Each
''' write test deletes its values first, so a pass shows a write made in that run.
''' </summary>
Public Class RT_Registry_TweakerTests

    Private Const DesktopKey As String = "Control Panel\Desktop"
    Private Const AdvancedKey As String = "Software\Microsoft\Windows\CurrentVersion\Explorer\Advanced"
    Private Const MediaCenterKey As String = "Software\Microsoft\Windows\CurrentVersion\Media Center\Settings\"
    Private Const MergeFoldersKey As String = "Software\Microsoft\Windows\CurrentVersion\Explorer\Wallpapers\KnownFolders\0\Windows Wallpapers\MergeFolders"

    Private Shared Function Find(ByVal form As Form, ByVal name As String) As Control
        ' The search covers all nested controls, and the first match is taken. An unknown name
        ' throws IndexOutOfRangeException because the result array is empty.
        Return form.Controls.Find(name, True)(0)
    End Function

    Private Shared Function Shown() As RT_Registry_Tweaker
        ' The form must be shown first. PerformClick only raises Click on a button that can be
        ' selected, and the Visible checks need a displayed form.
        Dim form As New RT_Registry_Tweaker()
        form.Show()
        Return form
    End Function

    Private Shared Sub Tick(ByVal form As Form, ByVal caption As String)
        ' Only checkboxes one level below the form's top-level controls are searched, which is
        ' where the three group boxes hold them. The caption must match exactly, with no Trim.
        For Each group As Control In form.Controls
            For Each box As CheckBox In group.Controls.OfType(Of CheckBox)()
                If box.Text = caption Then box.Checked = True : Return
            Next
        Next
        ' A caption that matches no box fails the test here. Without this, a misspelt caption
        ' would tick nothing and a later check could still pass.
        Throw New ArgumentException("no box captioned " & caption)
    End Sub

    Private Shared Sub Click(ByVal form As Form, ByVal button As String)
        CType(Find(form, button), Button).PerformClick()
    End Sub

    ''' <summary>Deletes the values under HKCU\key, so that a pass cannot come from an earlier run.</summary>
    Private Shared Sub Forget(ByVal key As String, ByVal ParamArray names As String())
        ' CreateSubKey makes sure the key exists. DeleteValue with False ignores names that are
        ' already absent, so a fresh profile still works.
        Using k As RegistryKey = Registry.CurrentUser.CreateSubKey(key)
            For Each name As String In names
                k.DeleteValue(name, False)
            Next
        End Using
    End Sub

    Private Shared Sub AssertValue(ByVal key As String, ByVal name As String, ByVal expected As Object, ByVal kind As RegistryValueKind)
        ' If the key is missing, OpenSubKey returns Nothing and the test fails with
        ' NullReferenceException. GetValue returns an Integer for a DWord and a String for a
        ' String value, so the expected value must match, for example 2 and not "2".
        Using k As RegistryKey = Registry.CurrentUser.OpenSubKey(key)
            Assert.Equal(expected, k.GetValue(name))
            Assert.Equal(kind, k.GetValueKind(name))
        End Using
    End Sub

    <Fact>
    Public Sub Start_OpensMainWindowWithGroupsAndButtons()
        ' The application model's own step: My.MyApplication.OnCreateMainForm names the main window.
        Dim appType As Type = GetType(RT_Registry_Tweaker).Assembly.GetType("Tweaks.My.MyApplication")
        Dim app As Object = Activator.CreateInstance(appType, True)
        ' MyApplication is not public, so it is created and its OnCreateMainForm is called through
        ' reflection with the NonPublic flags.
        appType.GetMethod("OnCreateMainForm", BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(app, Nothing)
        Dim form As Form = CType(appType.GetProperty("MainForm", BindingFlags.Instance Or BindingFlags.NonPublic).GetValue(app, Nothing), Form)
        Assert.IsType(Of RT_Registry_Tweaker)(form)
        form.Show()
        Try
            Assert.True(form.Visible)
            Assert.Equal("Desktop", Find(form, "GroupBox3").Text)
            Assert.Equal("Taskbar and Start Menu", Find(form, "GroupBox5").Text)
            Assert.Equal("Media Center", Find(form, "GroupBox12").Text)
            ' These counts equal the number of captions each apply method tests, 13, 8 and 15.
            ' Adding a box without a matching branch, or the reverse, should change both.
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

    <Fact>
    Public Sub Apply_WritesTickedDesktopTweaksOnly()
        ' AutoEndTasks is cleared but its box is not ticked, so the last assertion shows that an
        ' unticked box writes nothing.
        Forget(DesktopKey, "MenuShowDelay", "FontSmoothing", "FontSmoothingType", "FontSmoothingGamma", "FontSmoothingOrientation", "AutoEndTasks")
        Forget(MergeFoldersKey, "%windir%\Globalization\MCT\MCT-US\Wallpaper")
        Dim form = Shown()
        Tick(form, "Menu Show Delay")
        Tick(form, "Font Smoothing")
        Tick(form, "Show Hidden Wallpapers and Themes")
        Click(form, "btn_Apply")
        form.Close()
        AssertValue(DesktopKey, "MenuShowDelay", "4", RegistryValueKind.String)
        AssertValue(DesktopKey, "FontSmoothing", "2", RegistryValueKind.String)
        AssertValue(DesktopKey, "FontSmoothingType", 2, RegistryValueKind.DWord)
        AssertValue(DesktopKey, "FontSmoothingGamma", 1000, RegistryValueKind.DWord)
        AssertValue(DesktopKey, "FontSmoothingOrientation", 1, RegistryValueKind.DWord)
        AssertValue(MergeFoldersKey, "%windir%\Globalization\MCT\MCT-US\Wallpaper", "", RegistryValueKind.String)
        Assert.Null(Registry.CurrentUser.OpenSubKey(DesktopKey).GetValue("AutoEndTasks"))
    End Sub

    <Fact>
    Public Sub Apply_WritesTaskbarTweakAndDropDownChoices()
        Forget(AdvancedKey, "TaskbarSmallIcons", "TaskbarGlomLevel", "Start_PowerButtonAction")
        Dim form = Shown()
        Tick(form, "Use small icons")
        ' The item text must sit at index 1 for TaskbarGlomLevel to become 1. "Lock" must sit at
        ' index 3, which maps to 512.
        CType(Find(form, "cbo_taskbarbutton"), ComboBox).SelectedItem = "Combine when taskbar is full"
        CType(Find(form, "cbo_Startmenuaction"), ComboBox).SelectedItem = "Lock"
        Click(form, "btn_Apply")
        form.Close()
        AssertValue(AdvancedKey, "TaskbarSmallIcons", 1, RegistryValueKind.DWord)
        AssertValue(AdvancedKey, "TaskbarGlomLevel", 1, RegistryValueKind.DWord)
        AssertValue(AdvancedKey, "Start_PowerButtonAction", 512, RegistryValueKind.DWord)
    End Sub

    <Fact>
    Public Sub Apply_WritesMediaCenterTweaksAndDisplay_AndKeepsDisplayWhenNoneIsChosen()
        Forget(MediaCenterKey & "VideoSettings", "ZoomMode_TV")
        Forget(MediaCenterKey & "MCE.PerUserSettings", "highContrastMode", "optimizeFor")
        Dim form = Shown()
        Tick(form, "Zoom Mode Tv")
        Tick(form, "high Contrastmode")
        CType(Find(form, "cbo_display"), ComboBox).SelectedItem = "Television"
        Click(form, "btn_Apply")
        form.Close()
        AssertValue(MediaCenterKey & "VideoSettings", "ZoomMode_TV", 1, RegistryValueKind.DWord)
        AssertValue(MediaCenterKey & "MCE.PerUserSettings", "highContrastMode", "on", RegistryValueKind.String)
        AssertValue(MediaCenterKey & "MCE.PerUserSettings", "optimizeFor", "Television", RegistryValueKind.String)

        ' On the second pass no display is chosen, so SelectedItem is Nothing. The write throws
        ' and is caught, and optimizeFor keeps "Television" from the first pass.
        form = Shown()
        Click(form, "btn_Apply")
        form.Close()
        AssertValue(MediaCenterKey & "MCE.PerUserSettings", "optimizeFor", "Television", RegistryValueKind.String)
    End Sub

    <Fact>
    Public Sub Reset_ClearsTicksAndDropDowns()
        Dim form = Shown()
        Try
            ' One caption from each group makes the reset cover all three groups.
            For Each caption As String In {"Tool tips", "Disable Aero peek", "Zoom Mode DVD"}
                Tick(form, caption)
            Next
            For Each name As String In {"cbo_taskbarbutton", "cbo_Startmenuaction", "cbo_display"}
                CType(Find(form, name), ComboBox).SelectedIndex = 1
            Next
            Click(form, "btn_Reset")
            For Each group As Control In form.Controls
                Assert.All(group.Controls.OfType(Of CheckBox)(), Sub(box) Assert.False(box.Checked, box.Text))
            Next
            For Each name As String In {"cbo_taskbarbutton", "cbo_Startmenuaction", "cbo_display"}
                Assert.Equal(-1, CType(Find(form, name), ComboBox).SelectedIndex)
            Next
        Finally
            form.Close()
        End Try
    End Sub

    <Fact>
    Public Sub Exit_ClosesTheWindow()
        Dim form = Shown()
        Click(form, "btn_Exit")
        Assert.True(form.IsDisposed)
    End Sub

    <Fact>
    Public Sub About_OpensDialogThatOKCloses()
        Dim form = Shown()
        Dim opened As About = Nothing
        Dim closedByOK As Boolean = True
        ' Tick is raised through the message loop. ShowDialog runs its own loop, so the handler
        ' fires while Click below is still blocked.
        Dim timer As New Timer With {.Interval = 100}
        AddHandler timer.Tick, Sub()
                                   Dim dialog As About = Application.OpenForms.OfType(Of About)().FirstOrDefault(Function(f) f.Visible)
                                   If dialog Is Nothing Then Return
                                   ' The first tick that sees the dialog presses OK. If a later
                                   ' tick still finds it visible, OK did not close it. The handler
                                   ' then records the failure and closes the dialog itself, so the
                                   ' test cannot hang.
                                   If opened Is Nothing Then
                                       opened = dialog
                                       dialog.AcceptButton.PerformClick()
                                   Else
                                       closedByOK = False
                                       dialog.Close()
                                   End If
                               End Sub
        timer.Start()
        Try
            Click(form, "btn_About")
        Finally
            timer.Stop()
            form.Close()
        End Try
        Assert.NotNull(opened)
        Assert.True(closedByOK)
        ' A dialog closed from ShowDialog is hidden, not disposed, so Visible can still be read
        ' here.
        Assert.False(opened.Visible)
    End Sub
End Class
