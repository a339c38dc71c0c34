''' <summary>
''' Checks the first start with no data files: the window opens on Settings, holds one Self record
''' and writes all five files.
''' </summary>
Public Class StartTests

    <Fact>
    Public Sub FirstRunShowsSettingsWithOneSelfRecordAndWritesTheFiles()
        OnSta(Sub()
                  Dim main As frmSeaMain = StartMain()

                  Assert.True(main.pnlSettings.Visible)
                  Assert.False(main.fpanelSelf.Visible)
                  Assert.Equal(1, main.SelfInfoBindingSource.Count)
                  Assert.All(DataFiles(main), Sub(path) Assert.True(File.Exists(path), path))
              End Sub)
    End Sub

End Class
