' Runs the image-button sidebar of the main form. Each tab click stores the chosen section in the
' string TabSelected, shows that section's binding navigator and flow panel, hides the others and
' the settings panel, gives the clicked button its "1" image and the others their "0" image, and
' scrolls the main layout back to the top. The hover handlers read TabSelected and leave the
' matching button alone, so the selected button keeps its highlight. The Settings click also
' starts a background download. Exit commits pending edits, writes each dataset back to its
' existing XML file, saves settings and stops the program.
Partial Public Class frmSeaMain
    Inherits System.Windows.Forms.Form

    '====================================== Main Menu Buttons ======================================

    Private Sub pbEduTab_Click(sender As Object, e As EventArgs) Handles pbEduTab.Click
        ' The hover handlers compare TabSelected with this exact text, so it must match the "Edu"
        ' checks in pbEduTab_MouseEnter and pbEduTab_MouseLeave.
        TabSelected = "Edu"
        ' The navigator is set to a fixed width of 298 each time it is shown; only one of the five
        ' navigators stays visible.
        EduBindingNavigator.Width = 298
        SelfInfoBindingNavigator.Visible = False
        EmpBindingNavigator.Visible = False
        EduBindingNavigator.Visible = True
        MilBindingNavigator.Visible = False
        RefBindingNavigator.Visible = False
        ' Only the clicked button gets its "1" image. Because TabSelected is now "Edu", the Edu
        ' hover handlers will not swap it back.
        pbSelfTab.Image = My.Resources.btn_self0
        pbEmpTab.Image = My.Resources.btn_emp0
        pbEduTab.Image = My.Resources.btn_edu1
        pbMilTab.Image = My.Resources.btn_mil0
        pbRefTab.Image = My.Resources.btn_ref0
        pbSettings.Image = My.Resources.btn_settings0
        pbExit.Image = My.Resources.btn_exit0

        ' Undocking pnlSettings removes the Fill dock it took in pbSettings_Click, so it does not
        ' compete with the section panel that docks Fill below.
        pnlSettings.Dock = DockStyle.None
        pnlSettings.Hide()
        pnlSettings.Visible = False
        pnlSettings.Hide()

        fpanelSelf.Hide()
        fpanelEdu.Show()
        fpanelMil.Hide()
        fpanelRef.Hide()
        fpanelEmp.Hide()

        ' The width is set before docking. For example, a form Width of 900 gives 801 here. Once
        ' the panel is docked to Fill, the layout sizes it to its container.
        fpanelEdu.Width = Width - 99
        fpanelEdu.Dock = DockStyle.Fill

        ' Without this, the new section would open at the previous section's scroll offset instead
        ' of at its top.
        MainTableLayoutPanel.AutoScrollPosition = New Point(0, 0)
    End Sub

    Private Sub pbMilTab_Click(sender As Object, e As EventArgs) Handles pbMilTab.Click
        ' This follows the same steps as the Edu handler. It also resets the help button image,
        ' and it sets the panel width to Width - 82.
        TabSelected = "Mil"
        MilBindingNavigator.Width = 298
        SelfInfoBindingNavigator.Visible = False
        EmpBindingNavigator.Visible = False
        EduBindingNavigator.Visible = False
        MilBindingNavigator.Visible = True
        RefBindingNavigator.Visible = False
        pbSelfTab.Image = My.Resources.btn_self0
        pbEmpTab.Image = My.Resources.btn_emp0
        pbEduTab.Image = My.Resources.btn_edu0
        pbMilTab.Image = My.Resources.btn_mil1
        pbRefTab.Image = My.Resources.btn_ref0
        pbSettings.Image = My.Resources.btn_settings0
        pbAbout.Image = My.Resources.btn_help0
        pbExit.Image = My.Resources.btn_exit0

        pnlSettings.Dock = DockStyle.None
        pnlSettings.Hide()
        pnlSettings.Visible = False
        pnlSettings.Hide()

        fpanelSelf.Hide()
        fpanelEdu.Hide()
        fpanelMil.Show()
        fpanelRef.Hide()
        fpanelEmp.Hide()

        ' For example, a form Width of 900 gives 818 before Fill docking takes over.
        fpanelMil.Width = Width - 82
        fpanelMil.Dock = DockStyle.Fill

        MainTableLayoutPanel.AutoScrollPosition = New Point(0, 0)
    End Sub

    Private Sub pbRefTab_Click(sender As Object, e As EventArgs) Handles pbRefTab.Click
        ' Same steps as the Mil handler. "Ref" must match the checks in the Ref hover handlers.
        TabSelected = "Ref"
        RefBindingNavigator.Width = 298
        SelfInfoBindingNavigator.Visible = False
        EmpBindingNavigator.Visible = False
        EduBindingNavigator.Visible = False
        MilBindingNavigator.Visible = False
        RefBindingNavigator.Visible = True
        pbSelfTab.Image = My.Resources.btn_self0
        pbEmpTab.Image = My.Resources.btn_emp0
        pbEduTab.Image = My.Resources.btn_edu0
        pbMilTab.Image = My.Resources.btn_mil0
        pbRefTab.Image = My.Resources.btn_ref1
        pbSettings.Image = My.Resources.btn_settings0
        pbExit.Image = My.Resources.btn_exit0

        pnlSettings.Dock = DockStyle.None
        pnlSettings.Hide()
        pnlSettings.Visible = False
        pnlSettings.Hide()

        fpanelSelf.Hide()
        fpanelEdu.Hide()
        fpanelMil.Hide()
        fpanelRef.Show()
        fpanelEmp.Hide()


        fpanelRef.Width = Width - 82
        fpanelRef.Dock = DockStyle.Fill

        MainTableLayoutPanel.AutoScrollPosition = New Point(0, 0)
    End Sub


    Private Sub pbSettings_Click(sender As Object, e As EventArgs) Handles pbSettings.Click
        ' None of the navigators change visibility here, so whichever one was last shown stays
        ' visible.
        TabSelected = "Settings"
        ' The download runs on a worker thread, so the settings page shows at once, with no
        ' progress dialog, a timeout of 100000 ms (100 s) and an overwrite of any existing file.
        ' A failed download writes no file, and Check for Updates says so.
        Threading.Tasks.Task.Run(Sub()
                                     Try
                                         ' The two empty strings are the user name and password.
                                         ' The task is not awaited, so the code below runs at once
                                         ' and the file may not exist yet when the settings page
                                         ' appears. The empty Catch swallows every exception, so
                                         ' the UI thread sees no error.
                                         My.Computer.Network.DownloadFile("http://www.updates.example/bin/version.txt", "C:\\Temp\version.txt", "", "", False, 100000, True)
                                     Catch _Exception As Exception
                                     End Try
                                 End Sub)
        pbSelfTab.Image = My.Resources.btn_self0
        pbEmpTab.Image = My.Resources.btn_emp0
        pbEduTab.Image = My.Resources.btn_edu0
        pbMilTab.Image = My.Resources.btn_mil0
        pbRefTab.Image = My.Resources.btn_ref0
        pbSettings.Image = My.Resources.btn_settings1
        pbExit.Image = My.Resources.btn_exit0

        ' The settings panel is docked Fill and brought to the front, and all five section panels
        ' are hidden after it.
        pnlSettings.Dock = DockStyle.Fill
        pnlSettings.Visible = True
        pnlSettings.BringToFront()
        pnlSettings.Show()

        fpanelSelf.Hide()
        fpanelEdu.Hide()
        fpanelMil.Hide()
        fpanelRef.Hide()
        fpanelEmp.Hide()

        ' The Width - 82 value only applies until Fill docking sizes the panel to its container.
        pnlSettings.Width = Width - 82
        pnlSettings.Dock = DockStyle.Fill

        MainTableLayoutPanel.AutoScrollPosition = New Point(0, 0)
    End Sub
    ''' <summary>
    ''' Three triggers share this handler: the picture box and two menu items.
    ''' </summary>
    Private Sub pbAbout_Click(sender As Object, e As EventArgs) Handles pbAbout.Click, AboutToolStripMenuItem.Click, HelpToolStripMenuItem.Click
        ' Shows the default frmHelp instance without blocking this form. TabSelected is not
        ' changed.
        frmHelp.Show()
    End Sub

    Private Sub CustomizeInterfaceToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles CustomizeInterfaceToolStripMenuItem.Click
        frmCustomizeGUI.Show()
    End Sub
    Private Sub pbExit_Click(sender As Object, e As EventArgs) Handles pbExit.Click

        ' End skips normal shutdown, so My.Settings.Save below is what actually persists the
        ' settings.
        My.Application.SaveMySettingsOnExit = True

        ' EndEdit commits any row still being edited in the bound controls into the datasets.
        ' Without it, WriteXml would leave out the last pending change. Mono's EndEdit does not
        ' pull the focused box's text into its row, so Validate brings it in first.
        Validate()
        ReferencesBindingSource.EndEdit()
        EmployersBindingSource.EndEdit()
        SelfInfoBindingSource.EndEdit()
        MilitaryBindingSource.EndEdit()
        EducationBindingSource.EndEdit()

        ' A dataset is written only when its XML file already exists, and WriteXml then overwrites
        ' that file. If the file is missing, that dataset's changes are dropped and no new file is
        ' created.
        If My.Computer.FileSystem.FileExists(xSelfDataBaseData) Then
            dsSelf.WriteXml(xSelfDataBaseData)
        End If

        If My.Computer.FileSystem.FileExists(xEmpDataBaseData) Then
            dsEmp.WriteXml(xEmpDataBaseData)
        End If

        If My.Computer.FileSystem.FileExists(xEduDataBaseData) Then
            dsEdu.WriteXml(xEduDataBaseData)
        End If

        If My.Computer.FileSystem.FileExists(xMilDataBaseData) Then
            dsMil.WriteXml(xMilDataBaseData)
        End If

        If My.Computer.FileSystem.FileExists(xRefDataBaseData) Then
            dsRef.WriteXml(xRefDataBaseData)
        End If

        ' End stops the program at once without raising form closing events, so every save must
        ' come before it.
        My.Settings.Save()

        End
    End Sub

    Private Sub pbSelfTab_MouseEnter(sender As Object, e As EventArgs) Handles pbSelfTab.MouseEnter
        ' If TabSelected is "Edu", hovering over Self shows btn_self1 and leaving restores
        ' btn_self0. Once Self is the selected tab, both handlers exit early.
        If TabSelected = "Self" Then
            Exit Sub
        End If
        pbSelfTab.Image = My.Resources.btn_self1
    End Sub

    Private Sub pbSelfTab_MouseLeave(sender As Object, e As EventArgs) Handles pbSelfTab.MouseLeave
        ' This pairs with the MouseEnter guard, so the selected Self button never falls back to
        ' its "0" image.
        If TabSelected = "Self" Then
            Exit Sub
        End If
        pbSelfTab.Image = My.Resources.btn_self0
    End Sub

    Private Sub pbEmpTab_MouseEnter(sender As Object, e As EventArgs) Handles pbEmpTab.MouseEnter
        ' Same guard pattern, keyed on "Emp".
        If TabSelected = "Emp" Then
            Exit Sub
        End If
        pbEmpTab.Image = My.Resources.btn_emp1
    End Sub

    Private Sub pbEmpTab_MouseLeave(sender As Object, e As EventArgs) Handles pbEmpTab.MouseLeave
        If TabSelected = "Emp" Then
            Exit Sub
        End If
        pbEmpTab.Image = My.Resources.btn_emp0
    End Sub

    Private Sub pbEduTab_MouseEnter(sender As Object, e As EventArgs) Handles pbEduTab.MouseEnter
        ' Keyed on "Edu", the value pbEduTab_Click stores.
        If TabSelected = "Edu" Then
            Exit Sub
        End If
        pbEduTab.Image = My.Resources.btn_edu1
    End Sub

    Private Sub pbEduTab_MouseLeave(sender As Object, e As EventArgs) Handles pbEduTab.MouseLeave
        If TabSelected = "Edu" Then
            Exit Sub
        End If
        pbEduTab.Image = My.Resources.btn_edu0
    End Sub
    Private Sub pbMilTab_MouseEnter(sender As Object, e As EventArgs) Handles pbMilTab.MouseEnter
        ' Keyed on "Mil", the value pbMilTab_Click stores.
        If TabSelected = "Mil" Then
            Exit Sub
        End If
        pbMilTab.Image = My.Resources.btn_mil1
    End Sub

    Private Sub pbMilTab_MouseLeave(sender As Object, e As EventArgs) Handles pbMilTab.MouseLeave
        If TabSelected = "Mil" Then
            Exit Sub
        End If
        pbMilTab.Image = My.Resources.btn_mil0
    End Sub

    Private Sub pbRefTab_MouseEnter(sender As Object, e As EventArgs) Handles pbRefTab.MouseEnter
        ' Keyed on "Ref", the value pbRefTab_Click stores.
        If TabSelected = "Ref" Then
            Exit Sub
        End If
        pbRefTab.Image = My.Resources.btn_ref1
    End Sub

    Private Sub pbRefTab_MouseLeave(sender As Object, e As EventArgs) Handles pbRefTab.MouseLeave
        If TabSelected = "Ref" Then
            Exit Sub
        End If
        pbRefTab.Image = My.Resources.btn_ref0
    End Sub

    Private Sub pbSettings_MouseEnter(sender As Object, e As EventArgs) Handles pbSettings.MouseEnter
        ' Keyed on "Settings", the value pbSettings_Click stores.
        If TabSelected = "Settings" Then
            Exit Sub
        End If
        pbSettings.Image = My.Resources.btn_settings1
    End Sub

    Private Sub pbAbout_MouseLeave(sender As Object, e As EventArgs) Handles pbAbout.MouseLeave
        ' pbAbout_Click opens a separate form and does not touch TabSelected. In this file the
        ' guard passes and leaving the button restores btn_help0.
        If TabSelected = "Help" Then
            Exit Sub
        End If
        pbAbout.Image = My.Resources.btn_help0
    End Sub

    Private Sub pbAbout_MouseEnter(sender As Object, e As EventArgs) Handles pbAbout.MouseEnter
        ' No handler in this file sets TabSelected to "Exit", so here the guard passes and
        ' entering the button shows btn_help1.
        If TabSelected = "Exit" Then
            Exit Sub
        End If
        pbAbout.Image = My.Resources.btn_help1
    End Sub
    Private Sub pbExit_MouseLeave(sender As Object, e As EventArgs) Handles pbExit.MouseLeave
        ' pbExit_Click ends the program without changing TabSelected, so leaving the button
        ' restores btn_exit0.
        If TabSelected = "Exit" Then
            Exit Sub
        End If
        pbExit.Image = My.Resources.btn_exit0
    End Sub

    Private Sub pbExit_MouseEnter(sender As Object, e As EventArgs) Handles pbExit.MouseEnter
        ' Same "Exit" guard as the leave handler, so entering the button shows btn_exit1.
        If TabSelected = "Exit" Then
            Exit Sub
        End If

        pbExit.Image = My.Resources.btn_exit1
    End Sub

    Private Sub pbSettings_MouseLeave(sender As Object, e As EventArgs) Handles pbSettings.MouseLeave
        ' Keyed on "Settings", the partner of pbSettings_MouseEnter. While the settings page is
        ' selected, the button keeps btn_settings1.
        If TabSelected = "Settings" Then
            Exit Sub
        End If
        pbSettings.Image = My.Resources.btn_settings0
    End Sub

End Class
