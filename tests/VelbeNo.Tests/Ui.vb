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

    ''' <summary>
    ''' The five sections in tab order: each tab picture, its panel, its navigator and a visible field.
    ''' </summary>
    Function Sections(main As frmSeaMain) As (Tab As PictureBox, Panel As Control, Navigator As BindingNavigator, Field As RichTextBox)()
        Return {(main.pbSelfTab, main.fpanelSelf, main.SelfInfoBindingNavigator, main.txtSelfName),
                (main.pbEmpTab, main.fpanelEmp, main.EmpBindingNavigator, main.txtEmpCompanyName),
                (main.pbEduTab, main.fpanelEdu, main.EduBindingNavigator, main.txtEduSchoolName),
                (main.pbMilTab, main.fpanelMil, main.MilBindingNavigator, main.BranchTextBox),
                (main.pbRefTab, main.fpanelRef, main.RefBindingNavigator, main.NameTextBox1)}
    End Function

    Function SaveButton(navigator As BindingNavigator) As ToolStripItem
        Return navigator.Items.Cast(Of ToolStripItem).Last()
    End Function

    ''' <summary>
    ''' Types into a field as a user does: the field takes the focus and its text changes.
    ''' </summary>
    Sub TypeInto(field As RichTextBox, text As String)
        field.Focus()
        field.Text = text
    End Sub

    ''' <summary>
    ''' Raises a control's protected event method (OnClick, OnMouseEnter...), as the mouse does.
    ''' </summary>
    Sub Raise(control As Control, eventMethod As String, Optional args As EventArgs = Nothing)
        GetType(Control).GetMethod(eventMethod, Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(control, {If(args, EventArgs.Empty)})
        Application.DoEvents()
    End Sub

    ''' <summary>
    ''' A tab picture shows its "1" image when its first pixel has the highlighted shade.
    ''' </summary>
    Function Highlighted(tab As PictureBox) As Boolean
        Return CType(tab.Image, Bitmap).GetPixel(0, 0) = VelbeNo.My.Resources.btn_self1.GetPixel(0, 0)
    End Function

    ''' <summary>
    ''' Sends real input with xdotool, while this thread's forms keep answering it.
    ''' </summary>
    Function Xdotool(arguments As String) As String
        Using tool As Process = Process.Start(New ProcessStartInfo("xdotool", arguments) With {.UseShellExecute = False, .RedirectStandardOutput = True})
            Dim output As Threading.Tasks.Task(Of String) = tool.StandardOutput.ReadToEndAsync()
            While Not tool.HasExited
                Application.DoEvents()
                Threading.Thread.Sleep(20)
            End While
            Application.DoEvents()
            Return output.Result
        End Using
    End Function

    ''' <summary>
    ''' Mono misses a press and release sent at once, so the button is held for a moment.
    ''' </summary>
    Sub ClickAt(point As Point, Optional button As Integer = 1)
        Xdotool($"mousemove {point.X} {point.Y} sleep 0.3 mousedown {button} sleep 0.2 mouseup {button} sleep 0.5")
    End Sub

    ''' <summary>
    ''' Clicks a little way into a control, where a field's text begins.
    ''' </summary>
    Sub ClickOn(control As Control, Optional button As Integer = 1)
        ClickAt(control.PointToScreen(New Point(20, control.Height \ 2)), button)
    End Sub

    ''' <summary>
    ''' Clicks a toolbar button with the mouse: Mono raises the toolbar's ItemClicked for that, not for PerformClick.
    ''' </summary>
    Sub ClickOn(item As ToolStripItem)
        ClickAt(item.Owner.PointToScreen(New Point(item.Bounds.X + item.Width \ 2, item.Bounds.Y + item.Height \ 2)))
    End Sub

End Module
