''' <summary>
''' Each test drives frmSeaMain the way a user would: it raises clicks on the edit-mode toggle, the
''' radio buttons and the always-on-top box, or it moves the real mouse with xdotool. Then it reads
''' back field state, the clipboard or a drop target. The first click on chkSelfEdit after StartMain
''' switches to app mode, with read-only, dark gray fields and a hand cursor. A second click
''' switches back to editable white fields. The clipboard and drag tests therefore click the toggle
''' once before they test app-mode behavior.
''' </summary>
Public Class ModeTests

    <Fact>
    Public Sub EditModeButtonSwitchesEveryFieldBetweenEditableAndReadOnly()
        OnSta(Sub()
                  Dim main As frmSeaMain = StartMain()
                  Raise(main.chkSelfEdit, "OnClick")
                  Assert.Equal("Switch to Edit Mode", main.chkSelfEdit.Text)
                  For Each section In Sections(main)
                      Assert.True(section.Field.ReadOnly)
                      Assert.Equal(Color.DarkGray, section.Field.BackColor)
                      Assert.Equal(Cursors.Hand, section.Field.Cursor)
                  Next

                  Raise(main.chkSelfEdit, "OnClick")
                  Assert.Equal("Switch to App Mode", main.chkSelfEdit.Text)
                  For Each section In Sections(main)
                      Assert.False(section.Field.ReadOnly)
                      Assert.Equal(Color.White, section.Field.BackColor)
                      Assert.Equal(Cursors.IBeam, section.Field.Cursor)
                  Next
              End Sub)
    End Sub

    <Fact>
    Public Sub AppModePressOnAFieldDragsItsWholeTextAsACopy()
        OnSta(Sub()
                  Dim main As frmSeaMain = StartMain()
                  Raise(main.pbSelfTab, "OnClick")
                  main.txtSelfName.Text = "Dragged Name"
                  Raise(main.chkSelfEdit, "OnClick")

                  ' Another program's field, where the text is dropped.
                  Dim dropped As String = Nothing
                  Dim offered As DragDropEffects
                  ' A separate form accepts drops at a fixed screen spot, away from the main
                  ' window. Its DragEnter handler accepts Copy, so a drag offered only as Move
                  ' would be refused.
                  Dim target As New Form With {.AllowDrop = True, .StartPosition = FormStartPosition.Manual, .Location = New Point(600, 100)}
                  AddHandler target.DragEnter, Sub(sender, e) e.Effect = DragDropEffects.Copy
                  AddHandler target.DragDrop, Sub(sender, e)
                                                  dropped = CStr(e.Data.GetData(DataFormats.Text))
                                                  offered = e.AllowedEffect
                                              End Sub
                  target.Show()

                  Dim from As Point = main.txtSelfName.PointToScreen(New Point(20, main.txtSelfName.Height \ 2))
                  Dim onto As Point = target.PointToScreen(New Point(50, 40))
                  ' The press is followed by a 10-pixel move to start the drag. Then the pointer
                  ' moves onto the target and makes one more small move before release, so the
                  ' target gets drag events before the drop.
                  Xdotool($"mousemove {from.X} {from.Y} sleep 0.3 mousedown 1 sleep 0.3 mousemove {from.X + 10} {from.Y + 10} sleep 0.3 " &
                          $"mousemove {onto.X} {onto.Y} sleep 0.3 mousemove {onto.X + 5} {onto.Y} sleep 0.3 mouseup 1 sleep 0.5")

                  Assert.Equal("Dragged Name", dropped)
                  Assert.Equal(DragDropEffects.Copy, offered)
                  ' The source field must still hold its text after the drop, which shows that the
                  ' text was copied and not moved.
                  Assert.Equal("Dragged Name", main.txtSelfName.Text)
              End Sub)
    End Sub

    <Fact>
    Public Sub LeftClickCopiesTheFieldOnlyInAppModeWhileTheBoxIsChecked()
        OnSta(Sub()
                  Dim main As frmSeaMain = StartMain()
                  Raise(main.pbEmpTab, "OnClick")
                  main.AddButtonEmp.PerformClick()
                  Dim field As RichTextBox = main.txtEmpCompanyName
                  field.Text = "Copied Company"
                  ' "before" is a sentinel value: the clipboard keeps it unless a click really
                  ' copied something.
                  Clipboard.SetText("before")

                  ' This click comes before the first edit-mode toggle, so the field is still
                  ' editable and must not copy.
                  ClickOn(field)
                  Assert.Equal("before", Clipboard.GetText())

                  Raise(main.chkSelfEdit, "OnClick")
                  main.chkCopyField.Checked = False
                  ' In app mode with the copy box cleared, neither a left click nor a right click
                  ' (button 3) may change the clipboard.
                  ClickOn(field)
                  ClickOn(field, button:=3)
                  Assert.Equal("before", Clipboard.GetText())

                  main.chkCopyField.Checked = True
                  ClickOn(field)
                  Assert.Equal("Copied Company", Clipboard.GetText())
              End Sub)
    End Sub

    <Fact>
    Public Sub TextHeightButtonsSetTheFieldHeights()
        OnSta(Sub()
                  Dim main As frmSeaMain = StartMain()
                  ' These three fields are the ones that normal mode makes 40 tall. Large mode
                  ' gives them 25, like every other field.
                  Dim freeText As RichTextBox() = {main.txtSelfCustomField, main.txtEmpDuties, main.Honors___AwardsTextBox}

                  Raise(main.radioTextLarge, "OnClick")
                  For Each field In Sections(main).Select(Function(section) section.Field).Concat(freeText)
                      Assert.Equal(25, field.Height)
                  Next

                  Raise(main.radioTextNormal, "OnClick")
                  For Each section In Sections(main)
                      Assert.Equal(20, section.Field.Height)
                  Next
                  Assert.All(freeText, Sub(field) Assert.Equal(40, field.Height))
              End Sub)
    End Sub

    <Fact>
    Public Sub AlwaysOnTopBoxSetsTopMostBothWays()
        OnSta(Sub()
                  Dim main As frmSeaMain = StartMain()
                  ' The first click must clear TopMost, so the box starts checked and the window
                  ' starts on top.
                  Raise(main.chkTopMost, "OnClick")
                  Assert.False(main.TopMost)
                  Raise(main.chkTopMost, "OnClick")
                  Assert.True(main.TopMost)
              End Sub)
    End Sub

End Class
