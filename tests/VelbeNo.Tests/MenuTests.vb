''' <summary>
''' Each test starts the main form with StartMain inside OnSta and checks that a picture click or a
''' menu item opens the matching form. Help and customize forms are read back through the project's
''' default form instances (My.MyProject.Forms), so each test sees the same instance the main form
''' showed. The customize test also checks that clearing one self box hides its field without
''' touching the others.
''' </summary>
Public Class MenuTests

    <Fact>
    Public Sub AboutPictureOpensTheHelpText()
        OnSta(Sub()
                  Dim main As frmSeaMain = StartMain()
                  Raise(main.pbAbout, "OnClick")
                  ' The help text must contain "App mode", which shows that the help content was
                  ' loaded into RichTextBox1.
                  Dim help As frmHelp = VelbeNo.My.MyProject.Forms.frmHelp
                  Assert.True(help.Visible)
                  Assert.Contains("App mode", help.RichTextBox1.Text)
              End Sub)
    End Sub

    <Fact>
    Public Sub RightClickOpensTheMenuWhoseAboutAndHelpOpenTheHelpText()
        OnSta(Sub()
                  Dim main As frmSeaMain = StartMain()
                  ' Button 3 is the right mouse button, pressed at a point inside the settings
                  ' panel. The menu is closed again so that later item clicks do not find it still
                  ' open.
                  ClickAt(main.pnlSettings.PointToScreen(New Point(60, 220)), button:=3)
                  Assert.True(main.ContextMenuStrip1.Visible)
                  main.ContextMenuStrip1.Close()

                  For Each item As ToolStripMenuItem In {main.AboutToolStripMenuItem, main.HelpToolStripMenuItem}
                      item.PerformClick()
                      Dim help As frmHelp = VelbeNo.My.MyProject.Forms.frmHelp
                      Assert.True(help.Visible, item.Text)
                      ' Disposing the help form means that the next menu item has to open a new
                      ' default instance, so its Visible check is not passed by the previous
                      ' item's window.
                      help.Dispose()
                  Next
              End Sub)
    End Sub

    <Fact>
    Public Sub CustomizeInterfaceHidesAndShowsTheSelfFields()
        OnSta(Sub()
                  Dim main As frmSeaMain = StartMain()
                  Raise(main.pbSelfTab, "OnClick")
                  main.CustomizeInterfaceToolStripMenuItem.PerformClick()
                  Dim customize As frmCustomizeGUI = VelbeNo.My.MyProject.Forms.frmCustomizeGUI
                  Assert.True(customize.Visible)

                  Dim pairs As (Box As CheckBox, Field As RichTextBox)() = {
                      (customize.chkSelfName, main.txtSelfName), (customize.chkSelfStreetAddress, main.txtSelfStreetAddress),
                      (customize.chkSelfCity, main.txtSelfCity), (customize.chkSelfState, main.txtSelfState),
                      (customize.chkSelfZip, main.txtSelfZip), (customize.chkSelfEmail, main.txtSelfEmail),
                      (customize.chkSelfCustomField, main.txtSelfCustomField)}
                  For Each pair In pairs
                      ' The box is set True first so that setting it False is a real change and
                      ' raises CheckedChanged even if the box already started cleared.
                      pair.Box.Checked = True
                      pair.Box.Checked = False
                      Assert.False(pair.Field.Visible, pair.Box.Text)
                      ' The phone field has no box in the list, so it must stay visible while
                      ' another field is hidden.
                      Assert.True(main.txtSelfPhone.Visible)
                      pair.Box.Checked = True
                      Assert.True(pair.Field.Visible, pair.Box.Text)
                  Next
              End Sub)
    End Sub

End Class
