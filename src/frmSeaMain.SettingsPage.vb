' Handles mouse, window and update events for frmSeaMain's rich text fields. A press on a field
' does nothing special while chkSelfEdit is ticked. Otherwise it selects the field's whole text
' and starts a copy drag, and when ClickCopy is set a left press also puts that text on the
' clipboard. Other handlers keep the window on top, size two panels to the form, switch field
' heights between two sets, open a web page and show the installed version beside the text of a
' downloaded version file. ClickCopy and chkSelfEdit are the state that every field press reads.
Partial Public Class frmSeaMain
    Inherits System.Windows.Forms.Form

    Private Sub Graduation_DateTextBox_MouseDown(sender As Object, e As MouseEventArgs) Handles txtEduGraduationDate.MouseDown
        ' While chkSelfEdit is ticked the press is left to the control, so clicking places the
        ' caret and a drag selects text as usual instead of being taken over by the
        ' select-and-drag below.
        If chkSelfEdit.Checked = True Then Exit Sub
        ' Selecting everything first makes SelectedText the full field, so a drop target always
        ' receives the whole value rather than whatever part the user had highlighted.
        txtEduGraduationDate.SelectAll()
        ' DirectCast throws InvalidCastException if sender is not a RichTextBox, so any control
        ' added to a Handles clause here must be one.
        Dim senderRTB As RichTextBox = DirectCast(sender, RichTextBox)
        ' DoDragDrop does not return until the user drops or cancels, and because only Copy is
        ' offered the text stays in the source field.
        senderRTB.DoDragDrop(senderRTB.SelectedText, DragDropEffects.Copy)
    End Sub

    Private Sub Major___Area_of_StudyTextBox_MouseDown(sender As Object, e As MouseEventArgs) Handles txtEduMajor.MouseDown
        ' Same select-all-and-drag pattern as the graduation date handler, applied to txtEduMajor;
        ' each handler below repeats it for its own field.
        If chkSelfEdit.Checked = True Then Exit Sub
        txtEduMajor.SelectAll()
        Dim senderRTB As RichTextBox = DirectCast(sender, RichTextBox)
        senderRTB.DoDragDrop(senderRTB.SelectedText, DragDropEffects.Copy)
    End Sub

    Private Sub Degree_AttainedTextBox_MouseDown(sender As Object, e As MouseEventArgs) Handles txtEduDegree.MouseDown
        If chkSelfEdit.Checked = True Then Exit Sub
        txtEduDegree.SelectAll()
        Dim senderRTB As RichTextBox = DirectCast(sender, RichTextBox)
        senderRTB.DoDragDrop(senderRTB.SelectedText, DragDropEffects.Copy)
    End Sub

    Private Sub GPATextBox_MouseDown(sender As Object, e As MouseEventArgs) Handles txtEduGPA.MouseDown
        If chkSelfEdit.Checked = True Then Exit Sub
        txtEduGPA.SelectAll()
        Dim senderRTB As RichTextBox = DirectCast(sender, RichTextBox)
        senderRTB.DoDragDrop(senderRTB.SelectedText, DragDropEffects.Copy)
    End Sub

    Private Sub Honors___AwardsTextBox1_MouseDown(sender As Object, e As MouseEventArgs) Handles txtEduHonors.MouseDown
        If chkSelfEdit.Checked = True Then Exit Sub
        txtEduHonors.SelectAll()
        Dim senderRTB As RichTextBox = DirectCast(sender, RichTextBox)
        senderRTB.DoDragDrop(senderRTB.SelectedText, DragDropEffects.Copy)
    End Sub

    Private Sub BranchTextBox_MouseDown(sender As Object, e As MouseEventArgs) Handles BranchTextBox.MouseDown
        ' The same pattern covers BranchTextBox and the other fields that follow; a change to the
        ' pattern has to be made in every handler, since none of them shares code.
        If chkSelfEdit.Checked = True Then Exit Sub
        BranchTextBox.SelectAll()
        Dim senderRTB As RichTextBox = DirectCast(sender, RichTextBox)
        senderRTB.DoDragDrop(senderRTB.SelectedText, DragDropEffects.Copy)
    End Sub

    Private Sub Dates_ServedTextBox_MouseDown(sender As Object, e As MouseEventArgs) Handles Dates_ServedTextBox.MouseDown
        If chkSelfEdit.Checked = True Then Exit Sub
        Dates_ServedTextBox.SelectAll()
        Dim senderRTB As RichTextBox = DirectCast(sender, RichTextBox)
        senderRTB.DoDragDrop(senderRTB.SelectedText, DragDropEffects.Copy)
    End Sub

    Private Sub Type_of_DischargeTextBox_MouseDown(sender As Object, e As MouseEventArgs) Handles Type_of_DischargeTextBox.MouseDown
        If chkSelfEdit.Checked = True Then Exit Sub
        Type_of_DischargeTextBox.SelectAll()
        Dim senderRTB As RichTextBox = DirectCast(sender, RichTextBox)
        senderRTB.DoDragDrop(senderRTB.SelectedText, DragDropEffects.Copy)
    End Sub

    Private Sub Honors___AwardsTextBox_MouseDown(sender As Object, e As MouseEventArgs) Handles Honors___AwardsTextBox.MouseDown
        If chkSelfEdit.Checked = True Then Exit Sub
        Honors___AwardsTextBox.SelectAll()
        Dim senderRTB As RichTextBox = DirectCast(sender, RichTextBox)
        senderRTB.DoDragDrop(senderRTB.SelectedText, DragDropEffects.Copy)
    End Sub

    Private Sub NameTextBox1_MouseDown(sender As Object, e As MouseEventArgs) Handles NameTextBox1.MouseDown
        If chkSelfEdit.Checked = True Then Exit Sub
        NameTextBox1.SelectAll()
        Dim senderRTB As RichTextBox = DirectCast(sender, RichTextBox)
        senderRTB.DoDragDrop(senderRTB.SelectedText, DragDropEffects.Copy)
    End Sub

    Private Sub PhoneTextBox1_MouseDown(sender As Object, e As MouseEventArgs) Handles PhoneTextBox1.MouseDown
        If chkSelfEdit.Checked = True Then Exit Sub
        PhoneTextBox1.SelectAll()
        Dim senderRTB As RichTextBox = DirectCast(sender, RichTextBox)
        senderRTB.DoDragDrop(senderRTB.SelectedText, DragDropEffects.Copy)
    End Sub

    Private Sub AddressTextBox_MouseDown(sender As Object, e As MouseEventArgs) Handles AddressTextBox.MouseDown
        If chkSelfEdit.Checked = True Then Exit Sub
        AddressTextBox.SelectAll()
        Dim senderRTB As RichTextBox = DirectCast(sender, RichTextBox)
        senderRTB.DoDragDrop(senderRTB.SelectedText, DragDropEffects.Copy)
    End Sub

    Private Sub EmailTextBox1_MouseDown(sender As Object, e As MouseEventArgs) Handles EmailTextBox1.MouseDown
        If chkSelfEdit.Checked = True Then Exit Sub
        EmailTextBox1.SelectAll()
        Dim senderRTB As RichTextBox = DirectCast(sender, RichTextBox)
        senderRTB.DoDragDrop(senderRTB.SelectedText, DragDropEffects.Copy)
    End Sub

    Private Sub CompanyTextBox_MouseDown(sender As Object, e As MouseEventArgs) Handles CompanyTextBox.MouseDown
        If chkSelfEdit.Checked = True Then Exit Sub
        CompanyTextBox.SelectAll()
        Dim senderRTB As RichTextBox = DirectCast(sender, RichTextBox)
        senderRTB.DoDragDrop(senderRTB.SelectedText, DragDropEffects.Copy)
    End Sub

    Private Sub RelationshipTextBox_MouseDown(sender As Object, e As MouseEventArgs) Handles RelationshipTextBox.MouseDown
        If chkSelfEdit.Checked = True Then Exit Sub
        RelationshipTextBox.SelectAll()
        Dim senderRTB As RichTextBox = DirectCast(sender, RichTextBox)
        senderRTB.DoDragDrop(senderRTB.SelectedText, DragDropEffects.Copy)
    End Sub

    Private Sub chkTopMost_CheckedChanged(sender As Object, e As EventArgs) Handles chkTopMost.CheckedChanged
        ' Mirrors the box into TopMost on every change, so a ticked box keeps the form above
        ' windows that are not topmost, and clearing it lets them cover the form again.
        If chkTopMost.Checked = True Then
            Me.TopMost = True
        End If
        If chkTopMost.Checked = False Then
            Me.TopMost = False
        End If
    End Sub

    ''' <summary>
    ''' ClickCopy always follows the "Left-click copies text to clipboard" box.
    ''' </summary>
    Private Sub chkCopyField_CheckedChanged(sender As Object, e As EventArgs) Handles chkCopyField.CheckedChanged
        ' Field_MouseDown reads this flag on each press, so a change takes effect from the very
        ' next click without any other update.
        ClickCopy = chkCopyField.Checked
    End Sub

    ''' <summary>
    ''' Runs beside each field's own MouseDown handler. While ClickCopy is set, a left-button press in
    ''' app mode also puts the whole text of the field on the clipboard.
    ''' </summary>
    Private Sub Field_MouseDown(sender As Object, e As MouseEventArgs) Handles txtSelfName.MouseDown,
            txtSelfStreetAddress.MouseDown, txtSelfCity.MouseDown, txtSelfState.MouseDown,
            txtSelfZip.MouseDown, txtSelfPhone.MouseDown, txtSelfEmail.MouseDown, txtSelfCustomField.MouseDown,
            txtEmpCompanyName.MouseDown, txtEmpStreetAddress.MouseDown, txtEmpCity.MouseDown, txtEmpState.MouseDown,
            txtEmpZip.MouseDown, txtEmpPhone.MouseDown, txtEmpSupervisorName.MouseDown, txtEmpSupervisorTitle.MouseDown,
            txtEmpYourTitle.MouseDown, txtEmpDatesEmployed.MouseDown, txtEmpReasonForLeaving.MouseDown,
            txtEmpStartingEndingPay.MouseDown, txtEmpDuties.MouseDown, txtEduSchoolName.MouseDown,
            txtEduLocation.MouseDown, txtEduDatesAttended.MouseDown, txtEduGraduationDate.MouseDown,
            txtEduMajor.MouseDown, txtEduDegree.MouseDown, txtEduGPA.MouseDown, txtEduHonors.MouseDown,
            BranchTextBox.MouseDown, Dates_ServedTextBox.MouseDown, Type_of_DischargeTextBox.MouseDown,
            Honors___AwardsTextBox.MouseDown, NameTextBox1.MouseDown, PhoneTextBox1.MouseDown,
            AddressTextBox.MouseDown, EmailTextBox1.MouseDown, CompanyTextBox.MouseDown, RelationshipTextBox.MouseDown
        ' Edit mode turns off clipboard copying as well as dragging, so a click while chkSelfEdit
        ' is ticked leaves the clipboard as it was.
        If chkSelfEdit.Checked = True Then Exit Sub
        ' Right and middle presses never copy; the full Text goes to the clipboard whatever part
        ' of it is selected.
        If ClickCopy = True AndAlso e.Button = MouseButtons.Left Then
            ' The sender is cast rather than a named field being used, so this one handler serves
            ' every field in the Handles list above.
            Clipboard.SetDataObject(DirectCast(sender, RichTextBox).Text)
        End If
    End Sub

    Private Sub NameTextBox_TextChanged(sender As Object, e As EventArgs) Handles txtSelfName.TextChanged

    End Sub

    Private Sub NameTextBox_Click(sender As Object, e As EventArgs) Handles txtSelfName.Click

    End Sub

    Private Sub frmSeaMain_Resize(sender As Object, e As EventArgs) Handles Me.Resize

        ' Sizes follow the form's outer size on each resize, so a 600 by 400 form gives the table
        ' panel a height of 412, and fpanelEmp a height of 388 and a width of 591.
        MainTableLayoutPanel.Height = Me.Height + 12
        fpanelEmp.Height = Me.Height - 12
        fpanelEmp.Width = Me.Width - 9

    End Sub

    Private Sub radioTextLarge_CheckedChanged(sender As Object, e As EventArgs) Handles radioTextLarge.CheckedChanged

        ' Heights are written as strings and turned into Integer by Visual Basic's implicit
        ' conversion, so "25" sets 25 pixels; large mode gives every listed box, including
        ' IDTextBox4 and IDTextBox1, the same height.
        txtSelfName.Height = "25"
        txtSelfStreetAddress.Height = "25"
        txtSelfCity.Height = "25"
        txtSelfState.Height = "25"
        txtSelfZip.Height = "25"
        txtSelfPhone.Height = "25"
        txtSelfEmail.Height = "25"
        txtSelfCustomField.Height = "25"

        txtEmpCompanyName.Height = "25"
        txtEmpStreetAddress.Height = "25"
        txtEmpCity.Height = "25"
        txtEmpState.Height = "25"
        txtEmpZip.Height = "25"
        txtEmpPhone.Height = "25"
        txtEmpSupervisorName.Height = "25"
        txtEmpSupervisorTitle.Height = "25"
        txtEmpYourTitle.Height = "25"
        txtEmpDatesEmployed.Height = "25"
        txtEmpReasonForLeaving.Height = "25"
        txtEmpStartingEndingPay.Height = "25"
        txtEmpDuties.Height = "25"

        IDTextBox4.Height = "25"
        txtEduSchoolName.Height = "25"
        txtEduLocation.Height = "25"
        txtEduDatesAttended.Height = "25"
        txtEduGraduationDate.Height = "25"
        txtEduMajor.Height = "25"
        txtEduDegree.Height = "25"
        txtEduGPA.Height = "25"
        txtEduHonors.Height = "25"

        BranchTextBox.Height = "25"
        Dates_ServedTextBox.Height = "25"
        Type_of_DischargeTextBox.Height = "25"
        Honors___AwardsTextBox.Height = "25"

        IDTextBox1.Height = "25"
        NameTextBox1.Height = "25"
        PhoneTextBox1.Height = "25"
        AddressTextBox.Height = "25"
        EmailTextBox1.Height = "25"
        CompanyTextBox.Height = "25"
        RelationshipTextBox.Height = "25"

    End Sub

    Private Sub radioTextNormal_CheckedChanged(sender As Object, e As EventArgs) Handles radioTextNormal.CheckedChanged

        ' Normal mode goes back to 20 pixels for single-line boxes.
        txtSelfName.Height = "20"
        txtSelfStreetAddress.Height = "20"
        txtSelfCity.Height = "20"
        txtSelfState.Height = "20"
        txtSelfZip.Height = "20"
        txtSelfPhone.Height = "20"
        txtSelfEmail.Height = "20"
        ' txtSelfCustomField, txtEmpDuties and Honors___AwardsTextBox get 40 pixels in normal
        ' mode, twice the others. Large mode sets them to 25, so those three boxes are shorter in
        ' large mode than in normal mode.
        txtSelfCustomField.Height = "40"

        txtEmpCompanyName.Height = "20"
        txtEmpStreetAddress.Height = "20"
        txtEmpCity.Height = "20"
        txtEmpState.Height = "20"
        txtEmpZip.Height = "20"
        txtEmpPhone.Height = "20"
        txtEmpSupervisorName.Height = "20"
        txtEmpSupervisorTitle.Height = "20"
        txtEmpYourTitle.Height = "20"
        txtEmpDatesEmployed.Height = "20"
        txtEmpReasonForLeaving.Height = "20"
        txtEmpStartingEndingPay.Height = "20"
        txtEmpDuties.Height = "40"

        IDTextBox4.Height = "20"
        txtEduSchoolName.Height = "20"
        txtEduLocation.Height = "20"
        txtEduDatesAttended.Height = "20"
        txtEduGraduationDate.Height = "20"
        txtEduMajor.Height = "20"
        txtEduDegree.Height = "20"
        txtEduGPA.Height = "20"
        txtEduHonors.Height = "20"

        BranchTextBox.Height = "20"
        Dates_ServedTextBox.Height = "20"
        Type_of_DischargeTextBox.Height = "20"
        Honors___AwardsTextBox.Height = "40"

        IDTextBox1.Height = "20"
        NameTextBox1.Height = "20"
        PhoneTextBox1.Height = "20"
        AddressTextBox.Height = "20"
        EmailTextBox1.Height = "20"
        CompanyTextBox.Height = "20"
        RelationshipTextBox.Height = "20"

    End Sub


    Private Sub linkLabelPayPal_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles linkLabelPayPal.LinkClicked
        ' Process.Start with a web address hands it to the shell, which opens it in the default
        ' browser.
        Process.Start("https://www.paypal.com/cgi-bin/webscr?cmd=_s-xclick&hosted_button_id=YOUR_BUTTON_ID")
    End Sub

    Private Sub linkLabelPayPal_Click(sender As Object, e As EventArgs)
        ' Same call as the LinkClicked handler; this method has no Handles clause, so it runs only
        ' if it is attached to an event elsewhere.
        Process.Start("https://www.paypal.com/cgi-bin/webscr?cmd=_s-xclick&hosted_button_id=YOUR_BUTTON_ID")
    End Sub

    Private Sub frmSeaMain_Paint(sender As Object, e As PaintEventArgs) Handles Me.Paint
        ' Runs on every repaint of the form, so the main panel scrolls back to its top-left corner
        ' each time, and any scroll position set elsewhere lasts only until the next paint.
        MainTableLayoutPanel.AutoScrollPosition = New Point(0, 0)

    End Sub


    ''-----------------------------BRIVOFEN APPLICATION UPDATE SCRIPT----------------------------

    Public Sub DownloadFile(ByVal _URL As String,
             ByVal _SaveAs As String)
        ' A download failure is rethrown, so the caller knows that no file was written.
        Try
            ' The Using block disposes the client whether the download completes or throws.
            Using _WebClient As New System.Net.WebClient()
                'Downloads the resource with the specified URI to a local file.
                _WebClient.DownloadFile(_URL, _SaveAs)
            End Using
        Catch _Exception As Exception
            ' A bare Throw rethrows the same exception object with its original stack trace,
            ' unlike Throw _Exception, which would reset the trace.
            Throw
        End Try
    End Sub

    Private Sub btnUpdate_Click(sender As Object, e As EventArgs) Handles btnUpdate.Click

        Dim V1 As String = My.Application.Info.Version.ToString

        ' The Settings tab's download writes this file. It is missing, empty or still open until a
        ' download has finished, and then there is no version to show.
        Dim FileString As String = ""
        Try
            ' TrimEnd removes a trailing line break or spaces, so a file holding 2.1.0 and a
            ' newline reads as 2.1.0. Only IOException is caught, which covers a missing file or
            ' folder and a file held open by another process; other exceptions still propagate.
            FileString = My.Computer.FileSystem.ReadAllText("C:\\Temp\version.txt").TrimEnd()
        Catch _Exception As IO.IOException
        End Try
        ' A file that holds only whitespace also ends here, because TrimEnd leaves it empty.
        If FileString = "" Then
            MessageBox.Show("Version " & V1.Substring(0, 5) & " is currently installed. The latest version has not been downloaded.")
            Return
        End If
        ' At most the first five characters are shown; text after the fifth is ignored.
        Dim V2 As String = FileString.Substring(0, Math.Min(5, FileString.Length))
        ' The two versions are only shown side by side; the code neither compares them nor
        ' installs anything.
        MessageBox.Show("Version " & V1.Substring(0, 5) & " is currently installed. The latest version available is " & V2 & ".")

    End Sub

    Private Sub MainTableLayoutPanel_Paint(sender As Object, e As PaintEventArgs) Handles MainTableLayoutPanel.Paint

    End Sub
End Class
