Imports Microsoft.VisualBasic
Imports System
Imports System.Windows.Forms
Imports System.Drawing
Imports Microsoft.Win32
Partial Public Class RT_Registry_Tweaker
    Inherits System.Windows.Forms.Form

#Region "MediaCenter"

    ''' <summary>
    ''' Only direct children of GroupBox12 are scanned, and only ticked boxes write. An unticked
    ''' box leaves any existing value in place rather than resetting it.
    ''' </summary>
    Private Sub Add_reg_Mediacenter()
        ' Every option writes through the shared registrykey1 field, and boxes are handled in the
        ' order of GroupBox12.Controls. That order decides the order of the writes and of any
        ' error boxes.
        For Each ctrl As Control In GroupBox12.Controls
            If TypeOf ctrl Is CheckBox Then
                ' DirectCast cannot fail after the TypeOf test. cbox and ctrl are the same
                ' control, so cbox.Text and ctrl.Text give the same caption.
                Dim cbox As CheckBox = DirectCast(ctrl, CheckBox)
                If cbox.Checked Then
                    ' Each ticked box gets its own Try, so a failed write is shown and the loop
                    ' moves on to the next box.
                    Try

                        ' Options are matched on the exact trimmed caption, so changing a
                        ' checkbox's text stops its value from being written, with no error.
                        If ctrl.Text.Trim() = "Disable Startup Animation" Then

                            ' CreateSubKey opens the key writable, creating it if absent.
                            ' Under CurrentUser this needs no elevation.
                            registrykey1 = Registry.CurrentUser.CreateSubKey("Software\Microsoft\Windows\CurrentVersion\Media Center\Settings\MCE.PerUserSettings")
                            ' The "Disable" options write 0 to an enable flag, while the
                            ' others write 1.
                            registrykey1.SetValue("enableStartupAnimation", 0, RegistryValueKind.DWord)
                            ' Each branch closes its own key at once, so the same field can be
                            ' reopened on a different key for the next matching caption or the
                            ' next box.
                            registrykey1.Close()

                        End If
                        ' The tests are separate Ifs, not ElseIf, so every caption test runs for
                        ' each ticked box. Since all the compared strings differ, at most one
                        ' branch matches a given box.
                        If ctrl.Text.Trim() = "Disable Startup Sound" Then

                            registrykey1 = Registry.CurrentUser.CreateSubKey("Software\Microsoft\Windows\CurrentVersion\Media Center\Settings\MCE.PerUserSettings")
                            registrykey1.SetValue("enableStartupSound", 0, RegistryValueKind.DWord)
                            registrykey1.Close()

                        End If

                        If ctrl.Text.Trim() = "Disable Background Animation" Then

                            registrykey1 = Registry.CurrentUser.CreateSubKey("Software\Microsoft\Windows\CurrentVersion\Media Center\Settings\MCE.PerUserSettings")
                            registrykey1.SetValue("enableBgAnimations", 0, RegistryValueKind.DWord)
                            registrykey1.Close()

                        End If
                        If ctrl.Text.Trim() = "Disable Animations" Then

                            registrykey1 = Registry.CurrentUser.CreateSubKey("Software\Microsoft\Windows\CurrentVersion\Media Center\Settings\MCE.PerUserSettings")
                            registrykey1.SetValue("enableAnimations", 0, RegistryValueKind.DWord)
                            registrykey1.Close()

                        End If

                        ' Unlike the "Disable" options above, this one and the next turn a feature
                        ' on by writing 1.
                        If ctrl.Text.Trim() = "NTSC Video Mode" Then

                            registrykey1 = Registry.CurrentUser.CreateSubKey("Software\Microsoft\Windows\CurrentVersion\Media Center\Settings\MCE.PerUserSettings")
                            registrykey1.SetValue("enableNTSC", 1, RegistryValueKind.DWord)
                            registrykey1.Close()

                        End If
                        If ctrl.Text.Trim() = "Explorer Always Ontop" Then

                            registrykey1 = Registry.CurrentUser.CreateSubKey("Software\Microsoft\Windows\CurrentVersion\Media Center\Settings\MCE.PerUserSettings")
                            registrykey1.SetValue("enableAlwaysOnTop", 1, RegistryValueKind.DWord)
                            registrykey1.Close()

                        End If


                        If ctrl.Text.Trim() = "Disable Sound Effects" Then

                            registrykey1 = Registry.CurrentUser.CreateSubKey("Software\Microsoft\Windows\CurrentVersion\Media Center\Settings\MCE.PerUserSettings")
                            registrykey1.SetValue("soundEffectsEnabled", 0, RegistryValueKind.DWord)
                            registrykey1.Close()

                        End If
                        ' The caption must match as written, including the lowercase "high". The
                        ' test ticks the box by this exact text.
                        If ctrl.Text.Trim() = "high Contrastmode" Then

                            registrykey1 = Registry.CurrentUser.CreateSubKey("Software\Microsoft\Windows\CurrentVersion\Media Center\Settings\MCE.PerUserSettings")
                            ' This option is stored as the string "on", not as a DWord like
                            ' the others.
                            registrykey1.SetValue("highContrastMode", "on", RegistryValueKind.String)
                            registrykey1.Close()

                        End If
                        ' The caption is matched with its spelling as it stands. Writing 0 to
                        ' autoSlideshowOption is how this option is applied.
                        If ctrl.Text.Trim() = "Disable Auto SlidShow" Then

                            registrykey1 = Registry.CurrentUser.CreateSubKey("Software\Microsoft\Windows\CurrentVersion\Media Center\Settings\MCE.PerUserSettings")
                            registrykey1.SetValue("autoSlideshowOption", 0, RegistryValueKind.DWord)
                            registrykey1.Close()

                        End If
                        If ctrl.Text.Trim() = "Auto Start Live TV" Then

                            registrykey1 = Registry.CurrentUser.CreateSubKey("Software\Microsoft\Windows\CurrentVersion\Media Center\Settings\MCE.PerUserSettings")
                            registrykey1.SetValue("AutoStartLiveTV", 1, RegistryValueKind.DWord)
                            registrykey1.Close()

                        End If

                        ' The zoom options each write 1 to their own value, so ticking all three
                        ' sets ZoomMode_Video, ZoomMode_TV and ZoomMode_DVD in one pass.
                        If ctrl.Text.Trim() = "Zoom Mode Video" Then

                            ' The three zoom modes go under VideoSettings, not
                            ' MCE.PerUserSettings.
                            registrykey1 = Registry.CurrentUser.CreateSubKey("Software\Microsoft\Windows\CurrentVersion\Media Center\Settings\VideoSettings")
                            registrykey1.SetValue("ZoomMode_Video", 1, RegistryValueKind.DWord)
                            registrykey1.Close()

                        End If
                        If ctrl.Text.Trim() = "Zoom Mode Tv" Then

                            registrykey1 = Registry.CurrentUser.CreateSubKey("Software\Microsoft\Windows\CurrentVersion\Media Center\Settings\VideoSettings")
                            registrykey1.SetValue("ZoomMode_TV", 1, RegistryValueKind.DWord)
                            registrykey1.Close()

                        End If
                        If ctrl.Text.Trim() = "Zoom Mode DVD" Then

                            registrykey1 = Registry.CurrentUser.CreateSubKey("Software\Microsoft\Windows\CurrentVersion\Media Center\Settings\VideoSettings")
                            registrykey1.SetValue("ZoomMode_DVD", 1, RegistryValueKind.DWord)
                            registrykey1.Close()

                        End If

                        ' This option and the next write 1 to MCE.PerUserSettings, like the enable
                        ' options above.
                        If ctrl.Text.Trim() = "Skip Default Shell Check" Then

                            registrykey1 = Registry.CurrentUser.CreateSubKey("Software\Microsoft\Windows\CurrentVersion\Media Center\Settings\MCE.PerUserSettings")
                            registrykey1.SetValue("skipDefaultShellCheck", 1, RegistryValueKind.DWord)
                            registrykey1.Close()

                        End If

                        If ctrl.Text.Trim() = "Show On Screen Keyboard" Then

                            registrykey1 = Registry.CurrentUser.CreateSubKey("Software\Microsoft\Windows\CurrentVersion\Media Center\Settings\MCE.PerUserSettings")
                            registrykey1.SetValue("showOskOnKeyboardEnter", 1, RegistryValueKind.DWord)
                            registrykey1.Close()

                        End If

                    Catch ex As System.Exception
                        ' The box title is the failing option's caption, so the user can tell
                        ' which tweak was not applied. Values written for earlier boxes stay
                        ' written.
                        MessageBox.Show(ex.Message, cbox.Text.Trim(), MessageBoxButtons.OK, MessageBoxIcon.Error)
                    Finally
                        ' The Finally also runs on success, and also when the caption matched
                        ' nothing. In that case the field may still hold a key from an earlier
                        ' box, which is closed again with no further effect.
                        If registrykey1 IsNot Nothing Then
                            registrykey1.Close()

                        End If
                    End Try

                End If
            End If
        Next

        ' The display choice is written every time, even when no box is ticked. With nothing
        ' selected, SelectedItem is Nothing and ToString throws. The catch below absorbs that,
        ' and optimizeFor is left unchanged.
        Try
            ' CreateSubKey runs before SelectedItem is read. So with no display chosen, the
            ' MCE.PerUserSettings key is still created even though the value write then fails.
            registrykey1 = Registry.CurrentUser.CreateSubKey("Software\Microsoft\Windows\CurrentVersion\Media Center\Settings\MCE.PerUserSettings")
            ' The combo item's text is stored as is, as a String value.
            registrykey1.SetValue("optimizeFor", cbo_display.SelectedItem.ToString(), RegistryValueKind.String)
            ' On success the key is closed here, and again in the Finally below.
            registrykey1.Close()
        Catch ex As System.Exception

        Finally
            ' When CreateSubKey itself throws, the field still holds the last key opened earlier
            ' in this method, so this Close acts on that key.
            If registrykey1 IsNot Nothing Then
                registrykey1.Close()
            End If
        End Try
    End Sub

#End Region

    ''' <summary>
    ''' The three groups are applied in a fixed order. Taskbar_Desktop writes its drop-down values
    ''' outside any Try, so a failure there leaves this handler early and Add_reg_Mediacenter does
    ''' not run for that click.
    ''' </summary>
    Private Sub btn_Apply_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_Apply.Click
        Add_Reg_Desktop()
        Taskbar_Desktop()
        Add_reg_Mediacenter()
    End Sub

    ''' <summary>
    ''' Clears the window back to the state it opens in. The registry is left as it is.
    ''' </summary>
    Private Sub btn_Reset_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_Reset.Click
        ' Only direct children of the three groups are unticked. These are the same controls the
        ' apply methods scan.
        For Each grp As GroupBox In New GroupBox() {GroupBox3, GroupBox5, GroupBox12}
            For Each ctl As Control In grp.Controls
                If TypeOf ctl Is CheckBox Then
                    CType(ctl, CheckBox).Checked = False
                End If
            Next
        Next
        ' After a reset, the next Apply writes TaskbarGlomLevel 0 and Start_PowerButtonAction 2
        ' through the Else branches. It leaves optimizeFor as it was, because reading SelectedItem
        ' then throws and is caught.
        cbo_taskbarbutton.SelectedIndex = -1
        cbo_Startmenuaction.SelectedIndex = -1
        cbo_display.SelectedIndex = -1
    End Sub

    Private Sub btn_About_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_About.Click
        ' About is the default form instance. ShowDialog blocks this handler until the dialog
        ' closes, and a form closed from ShowDialog is hidden rather than disposed.
        About.ShowDialog()
    End Sub

    Private Sub btn_Exit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_Exit.Click
        ' This form was opened with Show, so Close also disposes it. The Exit test checks that
        ' through IsDisposed.
        Me.Close()
    End Sub
End Class
