' Applies desktop, Start menu and taskbar settings by writing fixed values into the Windows
' registry for the options the user has checked on the form. Add_Reg_Desktop walks the checkboxes
' in GroupBox3 and Taskbar_Desktop walks those in GroupBox5. Each one matches a box by its trimmed
' caption and writes that option's values. Taskbar_Desktop then also writes two values chosen by
' the selected index of two combo boxes. Both methods share the form-level field registrykey1:
' each opens a key into it with CreateSubKey, sets values and closes it before the next option.
' Nothing is read back or deleted, so unchecking an option leaves any value written earlier in
' place.
Imports Microsoft.Win32

Partial Public Class RT_Registry_Tweaker
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Writes the registry values for each checked box in GroupBox3, with one independent Try per
    ''' box.
    ''' </summary>
    Private Sub Add_Reg_Desktop()
        ' Only direct children of GroupBox3 are visited, so a checkbox placed inside a panel
        ' within the group is never seen.
        For Each ctl As Control In Me.GroupBox3.Controls
            If TypeOf (ctl) Is CheckBox Then
                If CType(ctl, CheckBox).Checked Then
                    ' The Catch shows any failure for this checkbox, and the loop moves on to
                    ' the next one. Values set before the failing call stay written.
                    Try
                        ' Matching is an exact, case-sensitive comparison of the trimmed caption.
                        ' If a caption is edited in the designer, even by one letter, that box
                        ' matches no block and is skipped with no message. The Ifs are separate,
                        ' so every comparison runs, but the captions all differ, so at most one
                        ' block writes for a given box.
                        If ctl.Text.Trim() = "Personalization" Then
                            ' Writing under LocalMachine needs administrator rights. Without them,
                            ' CreateSubKey throws and the Catch reports the option as not applied.
                            registrykey1 = Registry.LocalMachine.CreateSubKey("Software\Microsoft\Windows\CurrentVersion\Personalization")
                            registrykey1.SetValue("AllowPersonalization", 1, RegistryValueKind.DWord)
                            registrykey1.Close()
                        End If
                        If ctl.Text.Trim() = "Allow change desktop background" Then
                            ' This uses the same LocalMachine key as Personalization, so ticking
                            ' both boxes opens that key twice, once per box, and each box writes
                            ' its own value.
                            registrykey1 = Registry.LocalMachine.CreateSubKey("Software\Microsoft\Windows\CurrentVersion\Personalization")
                            registrykey1.SetValue("AllowChangeDesktopBackground", 1, RegistryValueKind.DWord)
                            registrykey1.Close()
                        End If
                        ' The kind passed to SetValue decides the stored registry type.
                        ' FontSmoothing is saved as the text "2", while the other three values are
                        ' DWORDs. Keep each kind as it is when changing a value.
                        If ctl.Text.Trim() = "Font Smoothing" Then
                            registrykey1 = Registry.CurrentUser.CreateSubKey("Control Panel\Desktop")
                            registrykey1.SetValue("FontSmoothing", "2", RegistryValueKind.String)
                            registrykey1.SetValue("FontSmoothingType", 2, RegistryValueKind.DWord)
                            ' The gamma is stored as the DWORD number 1000, not as text.
                            registrykey1.SetValue("FontSmoothingGamma", 1000, RegistryValueKind.DWord)
                            registrykey1.SetValue("FontSmoothingOrientation", 1, RegistryValueKind.DWord)
                            registrykey1.Close()
                        End If
                        If ctl.Text.Trim() = "Tool tips" Then
                            registrykey1 = Registry.CurrentUser.CreateSubKey("Software\Microsoft\Windows\CurrentVersion\Explorer\Advanced")
                            ' Checking this box always writes 0 to ShowInfoTip, and no path here
                            ' writes 1.
                            registrykey1.SetValue("ShowInfoTip", 0, RegistryValueKind.DWord)
                            registrykey1.Close()
                        End If
                        If ctl.Text.Trim() = "Menu Show Delay" Then
                            registrykey1 = Registry.CurrentUser.CreateSubKey("Control Panel\Desktop")
                            ' Stored as the text "4", a String value.
                            registrykey1.SetValue("MenuShowDelay", "4", RegistryValueKind.String)
                            registrykey1.Close()
                        End If
                        If ctl.Text.Trim() = "Auto EndTask" Then
                            registrykey1 = Registry.CurrentUser.CreateSubKey("Control Panel\Desktop")
                            ' Like MenuShowDelay, AutoEndTasks is stored as text, here "1", rather
                            ' than as a DWORD.
                            registrykey1.SetValue("AutoEndTasks", "1", RegistryValueKind.String)
                            registrykey1.Close()
                        End If
                        ' The three timeout options each write the text "2000" as a String value
                        ' under Control Panel\Desktop, each under its own value name. To change a
                        ' timeout, edit the quoted text rather than passing an integer.
                        If ctl.Text.Trim() = "Application TimeOut" Then
                            registrykey1 = Registry.CurrentUser.CreateSubKey("Control Panel\Desktop")
                            registrykey1.SetValue("HungAppTimeout", "2000", RegistryValueKind.String)
                            registrykey1.Close()
                        End If
                        If ctl.Text.Trim() = "Wait to Kill Application TimeOut" Then
                            registrykey1 = Registry.CurrentUser.CreateSubKey("Control Panel\Desktop")
                            registrykey1.SetValue("WaitToKillAppTimeout", "2000", RegistryValueKind.String)
                            registrykey1.Close()
                        End If
                        If ctl.Text.Trim() = "Lowlevel Hooks TimeOut" Then
                            registrykey1 = Registry.CurrentUser.CreateSubKey("Control Panel\Desktop")
                            registrykey1.SetValue("LowLevelHooksTimeout", "2000", RegistryValueKind.String)
                            registrykey1.Close()
                        End If
                        If ctl.Text.Trim() = "Show Hidden Wallpapers and Themes" Then
                            ' The value names here are literal paths containing %windir%. Value
                            ' names are never expanded, and each value's data is the empty string.
                            ' The five names differ only in the MCT-xx folder part.
                            registrykey1 = Registry.CurrentUser.CreateSubKey("Software\Microsoft\Windows\CurrentVersion\Explorer\Wallpapers\KnownFolders\0\Windows Wallpapers\MergeFolders")
                            registrykey1.SetValue("%windir%\Globalization\MCT\MCT-AU\Wallpaper", "", RegistryValueKind.String)
                            registrykey1.SetValue("%windir%\Globalization\MCT\MCT-CA\Wallpaper", "", RegistryValueKind.String)
                            registrykey1.SetValue("%windir%\Globalization\MCT\MCT-GB\Wallpaper", "", RegistryValueKind.String)
                            registrykey1.SetValue("%windir%\Globalization\MCT\MCT-US\Wallpaper", "", RegistryValueKind.String)
                            registrykey1.SetValue("%windir%\Globalization\MCT\MCT-ZA\Wallpaper", "", RegistryValueKind.String)
                            registrykey1.Close()
                        End If
                        If ctl.Text.Trim() = "Paint Desktop Version" Then
                            registrykey1 = Registry.CurrentUser.CreateSubKey("Control Panel\Desktop")
                            registrykey1.SetValue("PaintDesktopVersion", 1, RegistryValueKind.DWord)
                            registrykey1.Close()
                        End If
                        If ctl.Text.Trim() = "Show Desktop Icons" Then
                            registrykey1 = Registry.CurrentUser.CreateSubKey("Software\Microsoft\Windows\CurrentVersion\Explorer\HideDesktopIcons\NewStartPanel")
                            ' Six values named by braced GUIDs are all set to 0. Registry value
                            ' names compare without regard to case, so the mixed casing doesn't
                            ' matter, but the braces are part of each name.
                            registrykey1.SetValue("{871C5380-42A0-1069-A2EA-08002B30309D}", 0, RegistryValueKind.DWord)
                            registrykey1.SetValue("{59031a47-3f72-44a7-89c5-5595fe6b30ee}", 0, RegistryValueKind.DWord)
                            registrykey1.SetValue("{20D04FE0-3AEA-1069-A2D8-08002B30309D}", 0, RegistryValueKind.DWord)
                            registrykey1.SetValue("{F02C1A0D-BE21-4350-88B0-7367FC96EF3C}", 0, RegistryValueKind.DWord)
                            registrykey1.SetValue("{5399E694-6CE5-4D6C-8FCE-1D8870FDCBA0}", 0, RegistryValueKind.DWord)
                            registrykey1.SetValue("{645FF040-5081-101B-9F08-00AA002F954E}", 0, RegistryValueKind.DWord)
                            registrykey1.Close()
                        End If
                        If ctl.Text.Trim() = "Welcome Center" Then
                            ' A value under the LocalMachine Run key holds a command started at
                            ' logon. The value is stored as ExpandString, but the command contains
                            ' no %…% variables, so expansion leaves it unchanged.
                            registrykey1 = Registry.LocalMachine.CreateSubKey("Software\Microsoft\Windows\CurrentVersion\Run")
                            registrykey1.SetValue("Welcome Center", "C:\Windows\system32\rundll32.exe C:\Windows\system32\OobeFldr.dll,ShowWelcomeCenter LaunchedBy_StartMenuShortcut", RegistryValueKind.ExpandString)
                            registrykey1.Close()
                        End If
                    Catch ex As Exception
                        ' The error box is titled with the option's caption, so the user can see
                        ' which option failed.
                        MessageBox.Show(ex.Message, ctl.Text.Trim(), MessageBoxButtons.OK, MessageBoxIcon.Error)
                    Finally
                        ' If SetValue throws after CreateSubKey has succeeded, the Close inside
                        ' the block is skipped, and this Close releases that key. On success the
                        ' key was already closed in the block, and Close is called again on the
                        ' same object.
                        If registrykey1 IsNot Nothing Then
                            registrykey1.Close()
                        End If
                    End Try
                End If
            End If
        Next
    End Sub
    ''' <summary>
    ''' Writes the values for the checked boxes in GroupBox5, then always writes the taskbar
    ''' grouping and power-button values chosen in the two combo boxes.
    ''' </summary>
    Private Sub Taskbar_Desktop()
        For Each ctl As Control In Me.GroupBox5.Controls
            If TypeOf (ctl) Is CheckBox Then
                If CType(ctl, CheckBox).Checked Then
                    Try
                        ' Both "recently opened" options write 0 under Explorer\Advanced, one to
                        ' Start_TrackProgs and one to Start_TrackDocs, so each can be ticked on
                        ' its own.
                        If ctl.Text.Trim() = "Disable recently opened programs in the start menu" Then
                            registrykey1 = Registry.CurrentUser.CreateSubKey("Software\Microsoft\Windows\CurrentVersion\Explorer\Advanced")
                            registrykey1.SetValue("Start_TrackProgs", 0, RegistryValueKind.DWord)
                            registrykey1.Close()
                        End If
                        If ctl.Text.Trim() = "Disable recently opened items in the start menu and taskbar" Then
                            registrykey1 = Registry.CurrentUser.CreateSubKey("Software\Microsoft\Windows\CurrentVersion\Explorer\Advanced")
                            registrykey1.SetValue("Start_TrackDocs", 0, RegistryValueKind.DWord)
                            registrykey1.Close()
                        End If
                        ' TaskbarSizeMove is set to 1 when this box is checked, and no path here
                        ' writes 0.
                        If ctl.Text.Trim() = "Unlock the taskbar" Then
                            registrykey1 = Registry.CurrentUser.CreateSubKey("Software\Microsoft\Windows\CurrentVersion\Explorer\Advanced")
                            registrykey1.SetValue("TaskbarSizeMove", 1, RegistryValueKind.DWord)
                            registrykey1.Close()
                        End If
                        If ctl.Text.Trim() = "Disable Taskbar animations" Then
                            registrykey1 = Registry.CurrentUser.CreateSubKey("Software\Microsoft\Windows\CurrentVersion\Explorer\Advanced")
                            registrykey1.SetValue("TaskbarAnimations", 0, RegistryValueKind.DWord)
                            registrykey1.Close()
                        End If
                        If ctl.Text.Trim() = "Use small icons" Then
                            registrykey1 = Registry.CurrentUser.CreateSubKey("Software\Microsoft\Windows\CurrentVersion\Explorer\Advanced")
                            registrykey1.SetValue("TaskbarSmallIcons", 1, RegistryValueKind.DWord)
                            registrykey1.Close()
                        End If
                        If ctl.Text.Trim() = "Show run on start menu" Then
                            registrykey1 = Registry.CurrentUser.CreateSubKey("Software\Microsoft\Windows\CurrentVersion\Explorer\Advanced")
                            registrykey1.SetValue("Start_ShowRun", 1, RegistryValueKind.DWord)
                            registrykey1.Close()
                        End If
                        ' This block writes two values. If the second SetValue fails,
                        ' Start_AdminToolsRoot = 2 stays written and the error box reports the
                        ' option.
                        If ctl.Text.Trim() = "Show start menu Administrative tools" Then
                            registrykey1 = Registry.CurrentUser.CreateSubKey("Software\Microsoft\Windows\CurrentVersion\Explorer\Advanced")
                            registrykey1.SetValue("Start_AdminToolsRoot", 2, RegistryValueKind.DWord)
                            registrykey1.SetValue("StartMenuAdminTools", 1, RegistryValueKind.DWord)
                            registrykey1.Close()
                        End If
                        If ctl.Text.Trim() = "Disable Aero peek" Then
                            ' This targets a different key, DWM. CreateSubKey creates that key if
                            ' it is missing and opens it otherwise.
                            registrykey1 = Registry.CurrentUser.CreateSubKey("Software\Microsoft\Windows\DWM")
                            registrykey1.SetValue("EnableAeroPeek", 0, RegistryValueKind.DWord)
                            registrykey1.Close()
                        End If
                    Catch ex As Exception
                        MessageBox.Show(ex.Message, ctl.Text.Trim(), MessageBoxButtons.OK, MessageBoxIcon.Error)
                    Finally
                        If registrykey1 IsNot Nothing Then
                            registrykey1.Close()
                        End If
                    End Try
                End If
            End If
        Next
        ' This runs once after the loop and outside any Try, so an exception here goes to the
        ' caller instead of to a message box. It runs whatever the checkboxes hold, so every call
        ' writes TaskbarGlomLevel. Index 1 writes 1 and index 2 writes 2. Any other index,
        ' including 0 and -1 when nothing is selected, writes 0.
        If cbo_taskbarbutton.SelectedIndex = 1 Then
            registrykey1 = Registry.CurrentUser.CreateSubKey("Software\Microsoft\Windows\CurrentVersion\Explorer\Advanced")
            registrykey1.SetValue("TaskbarGlomLevel", 1, RegistryValueKind.DWord)
            registrykey1.Close()
        ElseIf cbo_taskbarbutton.SelectedIndex = 2 Then
            registrykey1 = Registry.CurrentUser.CreateSubKey("Software\Microsoft\Windows\CurrentVersion\Explorer\Advanced")
            registrykey1.SetValue("TaskbarGlomLevel", 2, RegistryValueKind.DWord)
            registrykey1.Close()
        Else
            registrykey1 = Registry.CurrentUser.CreateSubKey("Software\Microsoft\Windows\CurrentVersion\Explorer\Advanced")
            registrykey1.SetValue("TaskbarGlomLevel", 0, RegistryValueKind.DWord)
            registrykey1.Close()
        End If
        ' SelectedIndex maps to Start_PowerButtonAction as 1→256, 2→1, 3→512, 4→4 and 5→2097168.
        ' For example, with nothing selected the index is -1, no ElseIf matches, and the Else
        ' writes 2. The values follow no arithmetic pattern, so reordering the combo's items
        ' requires editing this table to match.
        If cbo_Startmenuaction.SelectedIndex = 1 Then
            registrykey1 = Registry.CurrentUser.CreateSubKey("Software\Microsoft\Windows\CurrentVersion\Explorer\Advanced")
            registrykey1.SetValue("Start_PowerButtonAction", 256, RegistryValueKind.DWord)
            registrykey1.Close()
        ElseIf cbo_Startmenuaction.SelectedIndex = 2 Then
            registrykey1 = Registry.CurrentUser.CreateSubKey("Software\Microsoft\Windows\CurrentVersion\Explorer\Advanced")
            registrykey1.SetValue("Start_PowerButtonAction", 1, RegistryValueKind.DWord)
            registrykey1.Close()
        ElseIf cbo_Startmenuaction.SelectedIndex = 3 Then
            registrykey1 = Registry.CurrentUser.CreateSubKey("Software\Microsoft\Windows\CurrentVersion\Explorer\Advanced")
            registrykey1.SetValue("Start_PowerButtonAction", 512, RegistryValueKind.DWord)
            registrykey1.Close()
        ElseIf cbo_Startmenuaction.SelectedIndex = 4 Then
            registrykey1 = Registry.CurrentUser.CreateSubKey("Software\Microsoft\Windows\CurrentVersion\Explorer\Advanced")
            registrykey1.SetValue("Start_PowerButtonAction", 4, RegistryValueKind.DWord)
            registrykey1.Close()
        ElseIf cbo_Startmenuaction.SelectedIndex = 5 Then
            registrykey1 = Registry.CurrentUser.CreateSubKey("Software\Microsoft\Windows\CurrentVersion\Explorer\Advanced")
            registrykey1.SetValue("Start_PowerButtonAction", 2097168, RegistryValueKind.DWord)
            registrykey1.Close()
        Else
            registrykey1 = Registry.CurrentUser.CreateSubKey("Software\Microsoft\Windows\CurrentVersion\Explorer\Advanced")
            ' Index 0 also lands here, so the first item and "no selection" both write 2.
            registrykey1.SetValue("Start_PowerButtonAction", 2, RegistryValueKind.DWord)
            registrykey1.Close()
        End If
    End Sub
End Class
