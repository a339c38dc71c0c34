Namespace My

    Partial Friend Class MyApplication

        ''' <summary>
        ''' The program starts on the main window's default instance, the same one frmCustomizeGUI reaches.
        ''' </summary>
        Protected Overrides Sub OnCreateMainForm()
            Me.MainForm = Global.VelbeNo.frmSeaMain
        End Sub

    End Class

End Namespace
