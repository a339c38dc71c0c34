''' <summary>
''' Runs the program's forms as its own main thread does: on an STA thread, a new one for each test,
''' so that every test gets fresh default instances of the forms.
''' </summary>
Friend Module Ui

    Sub OnSta(work As Action)
        Dim failure As Exception = Nothing
        Dim thread As New Threading.Thread(
            Sub()
                Try
                    work()
                Catch ex As Exception
                    failure = ex
                Finally
                    For Each openForm As Form In Application.OpenForms.Cast(Of Form).ToArray()
                        openForm.Dispose()
                    Next
                End Try
            End Sub)
        thread.SetApartmentState(Threading.ApartmentState.STA)
        thread.Start()
        thread.Join()
        If failure IsNot Nothing Then Runtime.ExceptionServices.ExceptionDispatchInfo.Capture(failure).Throw()
    End Sub

    ''' <summary>
    ''' Shows the main window's default instance, as the program starts it; fresh removes the five
    ''' data files beside the program first.
    ''' </summary>
    Function StartMain(Optional fresh As Boolean = True) As frmSeaMain
        Dim main As frmSeaMain = VelbeNo.My.MyProject.Forms.frmSeaMain
        If fresh Then
            For Each path As String In DataFiles(main)
                File.Delete(path)
            Next
        End If
        main.Show()
        Application.DoEvents()
        Return main
    End Function

    Function DataFiles(main As frmSeaMain) As String()
        Return {main.xSelfDataBaseData, main.xEmpDataBaseData, main.xEduDataBaseData, main.xMilDataBaseData, main.xRefDataBaseData}
    End Function

End Module
