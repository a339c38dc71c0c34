' Handles start-up and tab switching for the main form. Load resets the window and the navigator
' look, then reads five DataSets from their XML files if those files exist. It then opens the
' first tab whose saved boolean (Self, Emp, Edu, Mil, Ref) is True. If none is True, it opens the
' settings panel, adds a Self record if there is none, and writes all five DataSets back out. The
' click handlers later switch tabs the same way: they set the shared TabSelected string, show one
' navigator and one panel, hide the rest and swap the tab images.
Partial Public Class frmSeaMain
    Inherits System.Windows.Forms.Form

    Private Sub frmSeaMain_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        ' Any version.txt in C:\Temp is removed at every start; the existence check keeps
        ' the delete from running when there is nothing to delete. IO.File.Delete takes the name as
        ' FileExists does: under Mono, My.Computer.FileSystem.DeleteFile turns its backslashes into
        ' folders and misses the downloaded file.
        Dim File As String = "C:\\Temp\version.txt"

        If My.Computer.FileSystem.FileExists(File) = True Then
            IO.File.Delete(File)
        End If

        ' Reloads the persisted settings first, so the boolSelf…boolRef flags read further down
        ' are the saved values.
        My.Settings.Reload()

        ' The form gets a fixed 410 by 443 size, and every panel width below is derived from it:
        ' 410 - 82 = 328 pixels.
        Me.Width = 410

        Me.Height = 443

        ' Keeps the window above other windows for as long as it is open.
        Me.TopMost = True

        ' ClickCopy starts True, and the checkbox is set to match, so the two agree from the first
        ' display.
        ClickCopy = True

        chkCopyField.Checked = True

        'change btn_images
        MoveFirstButtonEmp.Image = My.Resources.btn_first
        MovePreviousButtonEmp.Image = My.Resources.btn_previous
        MoveNextButtonEmp.Image = My.Resources.btn_next
        MoveLastButtonEmp.Image = My.Resources.btn_last
        AddButtonEmp.Image = My.Resources.btn_add
        DeleteButtonEmp.Image = My.Resources.btn_delete
        SaveButtonEmp.Image = My.Resources.btn_save

        ' The Emp, Edu, Mil and Ref navigators each get the same seven images; the Self
        ' navigator's buttons are not reassigned here.
        MoveFirstButtonEdu.Image = My.Resources.btn_first
        MovePreviousButtonEdu.Image = My.Resources.btn_previous
        MoveNextButtonEdu.Image = My.Resources.btn_next
        MoveLastButtonEdu.Image = My.Resources.btn_last
        AddButtonEdu.Image = My.Resources.btn_add
        DeleteButtonEdu.Image = My.Resources.btn_delete
        SaveButtonEdu.Image = My.Resources.btn_save

        MoveFirstButtonMil.Image = My.Resources.btn_first
        MovePreviousButtonMil.Image = My.Resources.btn_previous
        MoveNextButtonMil.Image = My.Resources.btn_next
        MoveLastButtonMil.Image = My.Resources.btn_last
        AddButtonMil.Image = My.Resources.btn_add
        DeleteButtonMil.Image = My.Resources.btn_delete
        SaveButtonMil.Image = My.Resources.btn_save

        MoveFirstButtonRef.Image = My.Resources.btn_first
        MovePreviousButtonRef.Image = My.Resources.btn_previous
        MoveNextButtonRef.Image = My.Resources.btn_next
        MoveLastButtonRef.Image = My.Resources.btn_last
        AddButtonRef.Image = My.Resources.btn_add
        DeleteButtonRef.Image = My.Resources.btn_delete
        SaveButtonRef.Image = My.Resources.btn_save


        ' Fore and back colours of all five navigators are both set to fpanelEdu's BackColor, so
        ' every navigator blends into the panel background.
        SelfInfoBindingNavigator.BackColor = fpanelEdu.BackColor
        SelfInfoBindingNavigator.ForeColor = fpanelEdu.BackColor

        EmpBindingNavigator.BackColor = fpanelEdu.BackColor
        EmpBindingNavigator.ForeColor = fpanelEdu.BackColor

        EduBindingNavigator.BackColor = fpanelEdu.BackColor
        EduBindingNavigator.ForeColor = fpanelEdu.BackColor

        MilBindingNavigator.BackColor = fpanelEdu.BackColor
        MilBindingNavigator.ForeColor = fpanelEdu.BackColor


        RefBindingNavigator.BackColor = fpanelEdu.BackColor
        RefBindingNavigator.ForeColor = fpanelEdu.BackColor

        'load data
        If My.Computer.FileSystem.FileExists(xSelfDataBaseData) Then
            ' Each DataSet is read only when its file is present. On a first run the sets stay
            ' empty, which is what later leaves PositionSelf showing "0".
            dsSelf.ReadXml(xSelfDataBaseData)
        End If

        If My.Computer.FileSystem.FileExists(xEmpDataBaseData) Then
            dsEmp.ReadXml(xEmpDataBaseData)
        End If

        If My.Computer.FileSystem.FileExists(xEduDataBaseData) Then
            dsEdu.ReadXml(xEduDataBaseData)
        End If

        If My.Computer.FileSystem.FileExists(xMilDataBaseData) Then
            dsMil.ReadXml(xMilDataBaseData)
        End If

        If My.Computer.FileSystem.FileExists(xRefDataBaseData) Then
            dsRef.ReadXml(xRefDataBaseData)
        End If


        ' This sets a default Self view before the flags are consulted. Branches that open another
        ' tab must undo parts of it, such as the Self tab image.
        SelfInfoBindingNavigator.Visible = True
        EmpBindingNavigator.Visible = False
        EduBindingNavigator.Visible = False
        MilBindingNavigator.Visible = False
        RefBindingNavigator.Visible = False

        pbSelfTab.Image = My.Resources.btn_self1

        ' The settings panel is undocked before it is hidden so it stops claiming the Fill area.
        ' The Self panel then takes Fill, with its width set to 410 - 82 = 328.
        pnlSettings.Dock = DockStyle.None
        pnlSettings.Hide()
        pnlSettings.Visible = False
        fpanelSelf.Show()
        fpanelSelf.Visible = True
        fpanelSelf.Dock = DockStyle.Fill
        fpanelSelf.Width = Me.Width - 82

        pnlSettings.Hide()
        fpanelSelf.Show()
        fpanelEdu.Hide()
        fpanelMil.Hide()
        fpanelRef.Hide()
        fpanelEmp.Hide()

        fpanelSelf.Width = Me.Width - 82

        ' The flags are tested in a fixed order: Self, Emp, Edu, Mil, Ref. The first True one
        ' wins, so with boolEmp and boolMil both True the form opens on Emp.
        If My.MySettings.Default.boolSelf = True Then
            TabSelected = "Self"

            SelfInfoBindingNavigator.Visible = True
            EmpBindingNavigator.Visible = False
            EduBindingNavigator.Visible = False
            MilBindingNavigator.Visible = False
            RefBindingNavigator.Visible = False

            pbSelfTab.Image = My.Resources.btn_self1

            pnlSettings.Dock = DockStyle.None
            pnlSettings.Hide()
            pnlSettings.Visible = False
            fpanelSelf.Show()
            fpanelSelf.Visible = True
            fpanelSelf.Dock = DockStyle.Fill
            fpanelSelf.Width = Me.Width - 82

            pnlSettings.Hide()
            fpanelSelf.Show()
            fpanelEdu.Hide()
            fpanelMil.Hide()
            fpanelRef.Hide()
            fpanelEmp.Hide()

            fpanelSelf.Width = Me.Width - 82
        Else

            If My.MySettings.Default.boolEmp = True Then
                TabSelected = "Emp"

                SelfInfoBindingNavigator.Visible = False
                EmpBindingNavigator.Visible = True
                EduBindingNavigator.Visible = False
                MilBindingNavigator.Visible = False
                RefBindingNavigator.Visible = False

                ' The Self image must be switched back to its unselected form here, because the
                ' default step above set btn_self1.
                pbSelfTab.Image = My.Resources.btn_self0
                pbEmpTab.Image = My.Resources.btn_emp1

                ' pnlSettings.Dock is not touched in this branch; it is still None from the
                ' default step.
                pnlSettings.Hide()

                fpanelSelf.Hide()
                fpanelEdu.Hide()
                fpanelMil.Hide()
                fpanelRef.Hide()
                fpanelEmp.Show()


                ' The width is the same 328 pixels as the other tabs, then Fill docking takes over
                ' the layout.
                fpanelEmp.Width = Me.Width - 82
                fpanelEmp.Dock = DockStyle.Fill
            Else

                If My.MySettings.Default.boolEdu = True Then
                    TabSelected = "Edu"

                    SelfInfoBindingNavigator.Visible = False
                    EmpBindingNavigator.Visible = False
                    EduBindingNavigator.Visible = True
                    MilBindingNavigator.Visible = False
                    RefBindingNavigator.Visible = False

                    pbSelfTab.Image = My.Resources.btn_self0
                    ' Only the Self and Edu tab images change here; the other tab images keep
                    ' whatever they were given at design time.
                    pbEduTab.Image = My.Resources.btn_edu1

                    pnlSettings.Dock = DockStyle.None
                    pnlSettings.Hide()
                    pnlSettings.Visible = False

                    pnlSettings.Hide()
                    fpanelSelf.Hide()
                    fpanelEdu.Show()
                    fpanelMil.Hide()
                    fpanelRef.Hide()
                    fpanelEmp.Hide()

                    ' The Edu panel gets the same 328-pixel width and Fill docking used for every
                    ' tab.
                    fpanelEdu.Width = Me.Width - 82

                    fpanelEdu.Dock = DockStyle.Fill
                Else
                    If My.MySettings.Default.boolMil = True Then
                        TabSelected = "Mil"

                        SelfInfoBindingNavigator.Visible = False
                        EmpBindingNavigator.Visible = False
                        EduBindingNavigator.Visible = False
                        MilBindingNavigator.Visible = True
                        RefBindingNavigator.Visible = False

                        pbSelfTab.Image = My.Resources.btn_self0
                        ' The selected image for Mil replaces the Self image that the default step
                        ' highlighted.
                        pbMilTab.Image = My.Resources.btn_mil1

                        pnlSettings.Dock = DockStyle.None
                        pnlSettings.Hide()
                        pnlSettings.Visible = False

                        pnlSettings.Hide()
                        fpanelSelf.Hide()
                        fpanelEdu.Hide()
                        fpanelMil.Show()
                        fpanelRef.Hide()
                        fpanelEmp.Hide()

                        fpanelMil.Width = Me.Width - 82
                        fpanelMil.Dock = DockStyle.Fill

                    Else

                        If My.MySettings.Default.boolRef = True Then
                            TabSelected = "Ref"

                            SelfInfoBindingNavigator.Visible = False
                            EmpBindingNavigator.Visible = False
                            EduBindingNavigator.Visible = False
                            MilBindingNavigator.Visible = False
                            RefBindingNavigator.Visible = True

                            pbSelfTab.Image = My.Resources.btn_self0
                            ' The Ref tab image switches to its selected form while Self goes back
                            ' to unselected.
                            pbRefTab.Image = My.Resources.btn_ref1

                            pnlSettings.Dock = DockStyle.None
                            pnlSettings.Hide()
                            pnlSettings.Visible = False


                            pnlSettings.Hide()
                            fpanelSelf.Hide()
                            fpanelEdu.Hide()
                            fpanelMil.Hide()
                            fpanelRef.Show()
                            fpanelEmp.Hide()

                            fpanelRef.Width = Me.Width - 82
                            fpanelRef.Dock = DockStyle.Fill



                        Else
                            ' This condition holds whenever this branch is reached, since each
                            ' flag was already found False above. Settings therefore becomes the
                            ' start view only when no tab was saved as the start tab.
                            If My.MySettings.Default.boolSelf = False AndAlso My.MySettings.Default.boolEmp = False AndAlso My.MySettings.Default.boolEdu = False AndAlso My.MySettings.Default.boolMil = False AndAlso My.MySettings.Default.boolRef = False Then
                                'start in settings if bools are all false
                                TabSelected = "Settings"
                                pbSelfTab.Image = My.Resources.btn_self0
                                ' The settings image shows as selected; the Settings panel is
                                ' docked, brought in front of the other panels and shown, and all
                                ' five tab panels are hidden.
                                pbSettings.Image = My.Resources.btn_settings1
                                pnlSettings.Dock = DockStyle.Fill
                                pnlSettings.Visible = True

                                pnlSettings.BringToFront()
                                pnlSettings.Show()
                                fpanelSelf.Hide()
                                fpanelEdu.Hide()
                                fpanelMil.Hide()
                                fpanelRef.Hide()
                                fpanelEmp.Hide()
                                pnlSettings.Width = Me.Width - 82
                                pnlSettings.Dock = DockStyle.Fill

                                ' A Self position of "0" means dsSelf has no rows. PerformClick
                                ' runs the add handler exactly as a user click would.
                                If PositionSelf.Text = "0" Then
                                    'create new self entry if none otherwise error appears
                                    AddButtonSelf.PerformClick()
                                End If
                            End If
                            ' These saves run only on this all-flags-False path. Validate checks
                            ' the focused control first; if it fails, nothing is written. Each
                            ' binding source's EndEdit comes before its WriteXml, so a pending
                            ' edit, such as the record just added, is committed into the DataSet
                            ' before the file is written.
                            If Me.Validate Then
                                SelfInfoBindingSource.EndEdit()
                                Me.dsSelf.WriteXml(xSelfDataBaseData)
                                EmployersBindingSource.EndEdit()
                                Me.dsEmp.WriteXml(xEmpDataBaseData)
                                EducationBindingSource.EndEdit()
                                Me.dsEdu.WriteXml(xEduDataBaseData)
                                MilitaryBindingSource.EndEdit()
                                Me.dsMil.WriteXml(xMilDataBaseData)
                                ReferencesBindingSource.EndEdit()
                                Me.dsRef.WriteXml(xRefDataBaseData)
                            Else
                            End If

                            ' Scrolls the layout back to the top so the newly shown panel starts
                            ' at its first field.
                            MainTableLayoutPanel.AutoScrollPosition = New Point(0, 0)

                        End If
                    End If
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' Switches to the Self tab. Unlike Load, it resets every tab image, including settings and
    ''' exit, so only the Self image shows as selected whichever tab was active before.
    ''' </summary>
    Private Sub pbSelfTab_Click(sender As Object, e As EventArgs) Handles pbSelfTab.Click


        TabSelected = "Self"

        'change binding navigator width
        SelfInfoBindingNavigator.Width = 298

        ' Only the navigator for the active tab stays visible, so the record buttons act on the
        ' Self data alone.
        SelfInfoBindingNavigator.Visible = True
        EmpBindingNavigator.Visible = False
        EduBindingNavigator.Visible = False
        MilBindingNavigator.Visible = False
        RefBindingNavigator.Visible = False

        pbSelfTab.Image = My.Resources.btn_self1
        pbEmpTab.Image = My.Resources.btn_emp0
        pbEduTab.Image = My.Resources.btn_edu0
        pbMilTab.Image = My.Resources.btn_mil0
        pbRefTab.Image = My.Resources.btn_ref0
        pbSettings.Image = My.Resources.btn_settings0
        pbExit.Image = My.Resources.btn_exit0

        ' The settings panel must lose its Fill dock before the Self panel takes it. Otherwise,
        ' after a start in Settings, both panels would claim the same area.
        pnlSettings.Dock = DockStyle.None
        pnlSettings.Hide()
        pnlSettings.Visible = False
        fpanelSelf.Show()
        fpanelSelf.Visible = True
        fpanelSelf.Dock = DockStyle.Fill
        fpanelSelf.Width = Me.Width - 82

        pnlSettings.Hide()
        fpanelSelf.Show()
        fpanelEdu.Hide()
        fpanelMil.Hide()
        fpanelRef.Hide()
        fpanelEmp.Hide()

        fpanelSelf.Width = Me.Width - 82

        ' Resets the scroll so the tab opens at its top rather than at the previous tab's scroll
        ' offset.
        MainTableLayoutPanel.AutoScrollPosition = New Point(0, 0)

    End Sub

    ''' <summary>
    ''' Switches to the Emp tab in the same pattern as the Self handler: set TabSelected, size and
    ''' show the Emp navigator, highlight only the Emp image, then show only fpanelEmp.
    ''' </summary>
    Private Sub pbEmpTab_Click(sender As Object, e As EventArgs) Handles pbEmpTab.Click

        TabSelected = "Emp"

        ' The Emp navigator gets the same 298-pixel width that the Self handler gives its
        ' navigator.
        EmpBindingNavigator.Width = 298

        SelfInfoBindingNavigator.Visible = False
        EmpBindingNavigator.Visible = True
        EduBindingNavigator.Visible = False
        MilBindingNavigator.Visible = False
        RefBindingNavigator.Visible = False

        pbSelfTab.Image = My.Resources.btn_self0
        pbEmpTab.Image = My.Resources.btn_emp1
        pbEduTab.Image = My.Resources.btn_edu0
        pbMilTab.Image = My.Resources.btn_mil0
        pbRefTab.Image = My.Resources.btn_ref0
        pbSettings.Image = My.Resources.btn_settings0
        pbExit.Image = My.Resources.btn_exit0

        ' Hiding pnlSettings is enough here, because a hidden control takes no part in the Fill
        ' layout even while still docked.
        pnlSettings.Hide()

        fpanelSelf.Hide()
        fpanelEdu.Hide()
        fpanelMil.Hide()
        fpanelRef.Hide()
        fpanelEmp.Show()

        ' Width 410 - 82 = 328, then Fill docking sizes the panel to the remaining area.
        fpanelEmp.Width = Me.Width - 82
        fpanelEmp.Dock = DockStyle.Fill
        ' The scroll position returns to the top so the Emp panel opens at its first field.
        MainTableLayoutPanel.AutoScrollPosition = New Point(0, 0)

    End Sub

End Class
