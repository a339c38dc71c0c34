''' <summary>
''' Tests that drive the main window's five sections as a user would, each test on its own STA
''' thread through OnSta, which disposes every open form when the test ends. StartMain deletes the
''' five data files first unless fresh is False. Sections and DataFiles list the sections in the
''' same order, so index i pairs a section with its file. SaveButton takes the last item on a
''' navigator's toolbar. The restart test must save, dispose the window and then call
''' StartMain(fresh:=False), so that a new default instance loads the kept files.
''' </summary>
Public Class RecordTests

    <Fact>
    Public Sub EachTabShowsItsPanelAndNavigatorAndHighlightsItself()
        OnSta(Sub()
                  Dim main As frmSeaMain = StartMain()
                  Dim all = Sections(main)
                  For Each shown In all
                      ' Raise calls the protected OnClick through reflection and then runs
                      ' DoEvents, so the click handler's changes are in place before the asserts.
                      Raise(shown.Tab, "OnClick")
                      ' The first start opens on Settings, as StartTests checks, so every tab
                      ' click must hide that panel.
                      Assert.False(main.pnlSettings.Visible)
                      For Each other In all
                          ' Exactly one section may be visible and highlighted at a time;
                          ' Highlighted compares the tab image's first pixel with the highlighted
                          ' image's.
                          Dim isShown As Boolean = other.Tab Is shown.Tab
                          Assert.Equal(isShown, other.Panel.Visible)
                          Assert.Equal(isShown, other.Navigator.Visible)
                          Assert.Equal(isShown, Highlighted(other.Tab))
                      Next
                  Next

                  ' The References tab is selected now: hovering it changes nothing, hovering Self lights it.
                  Raise(main.pbRefTab, "OnMouseLeave")
                  ' The loop ends on index 4, so References is the selected tab, and leaving it
                  ' must keep its highlight.
                  Assert.True(Highlighted(main.pbRefTab))
                  Raise(main.pbSelfTab, "OnMouseEnter")
                  Assert.True(Highlighted(main.pbSelfTab))
                  Raise(main.pbSelfTab, "OnMouseLeave")
                  Assert.False(Highlighted(main.pbSelfTab))
              End Sub)
    End Sub

    <Fact>
    Public Sub EachSectionAddsMovesAndDeletesRecords()
        OnSta(Sub()
                  Dim main As frmSeaMain = StartMain()
                  Dim all = Sections(main)
                  Dim files As String() = DataFiles(main)
                  ' Index 0 to 4 covers the five sections, and the same index picks each section's
                  ' data file.
                  For index As Integer = 0 To 4
                      Dim section = all(index)
                      Raise(section.Tab, "OnClick")
                      Dim nav As BindingNavigator = section.Navigator

                      ' As a user does: type, Add new, type, move; the focused field's text goes with
                      ' the record it was typed for. The first start has already added a Self record.
                      If nav.BindingSource.Count = 0 Then nav.AddNewItem.PerformClick()
                      TypeInto(section.Field, "first")
                      ' A real mouse click moves the focus away from the field, so "first" is
                      ' stored in its record before the new, empty record is shown.
                      ClickOn(nav.AddNewItem)
                      Assert.Equal("", section.Field.Text)
                      TypeInto(section.Field, "second")
                      ClickOn(nav.MoveFirstItem)
                      Assert.Equal("first", section.Field.Text)
                      ' Searching for ">first<" matches only an element whose whole text is
                      ' "first".
                      SaveButton(nav).PerformClick()
                      Dim saved As String = File.ReadAllText(files(index))
                      Assert.Contains(">first<", saved)
                      Assert.Contains(">second<", saved)

                      nav.MoveLastItem.PerformClick()
                      ' The position box counts from 1, so with two records the last one shows
                      ' "2".
                      Assert.Equal("2", nav.PositionItem.Text)
                      nav.MovePreviousItem.PerformClick()
                      Assert.Equal("first", section.Field.Text)
                      nav.MoveNextItem.PerformClick()
                      Assert.Equal("second", section.Field.Text)

                      ' Deleting removes the current record, "second", and leaves "first" as the
                      ' only record, at the current position.
                      nav.DeleteItem.PerformClick()
                      SaveButton(nav).PerformClick()
                      Assert.Equal(1, nav.BindingSource.Count)
                      Assert.Equal("first", section.Field.Text)
                  Next

                  ' Each later section's save also writes the earlier files, and each file must
                  ' still hold only its "first" record.
                  For Each path As String In files
                      Dim saved As String = File.ReadAllText(path)
                      Assert.Contains(">first<", saved)
                      Assert.DoesNotContain("second", saved)
                  Next
              End Sub)
    End Sub

    <Fact>
    Public Sub SaveFromAnySectionWritesAllFiveWithTheFocusedFieldsText()
        OnSta(Sub()
                  Dim main As frmSeaMain = StartMain()
                  Dim all = Sections(main)
                  For Each section In all
                      Raise(section.Tab, "OnClick")
                      If section.Navigator.BindingSource.Count = 0 Then section.Navigator.AddNewItem.PerformClick()
                      ' Adding the field's name gives each file its own expected text.
                      TypeInto(section.Field, "saved " & section.Field.Name)
                  Next

                  ' The References field still has the focus, so only Validate can bring its text in.
                  SaveButton(all(4).Navigator).PerformClick()

                  Dim files As String() = DataFiles(main)
                  For index As Integer = 0 To 4
                      Assert.Contains("saved " & all(index).Field.Name, File.ReadAllText(files(index)))
                  Next
              End Sub)
    End Sub

    <Fact>
    Public Sub StartOverSavedFilesShowsTheirRecordsInEverySection()
        OnSta(Sub()
                  Dim main As frmSeaMain = StartMain()
                  For Each section In Sections(main)
                      Raise(section.Tab, "OnClick")
                      If section.Navigator.BindingSource.Count = 0 Then section.Navigator.AddNewItem.PerformClick()
                      TypeInto(section.Field, "kept " & section.Field.Name)
                      ' Every section is saved before the window is disposed, so all five files
                      ' hold their records.
                      SaveButton(section.Navigator).PerformClick()
                  Next
                  main.Dispose()

                  main = StartMain(fresh:=False)
                  For Each section In Sections(main)
                      Raise(section.Tab, "OnClick")
                      ' One record means the first start's Self record was filled in and no second
                      ' record was added.
                      Assert.Equal(1, section.Navigator.BindingSource.Count)
                      Assert.Equal("kept " & section.Field.Name, section.Field.Text)
                  Next
              End Sub)
    End Sub

End Class
