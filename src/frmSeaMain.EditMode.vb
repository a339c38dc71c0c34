Partial Public Class frmSeaMain
    Inherits System.Windows.Forms.Form

    'Options
    '
    'Edit Mode vs App Mode
    '
    Private Sub chkSelfEdit_CheckedChanged(sender As Object, e As EventArgs) Handles chkSelfEdit.CheckedChanged
        ' Each branch sets the same three properties on the same list of boxes. A box added to the
        ' form must go into every list in both branches, or it keeps whatever look and ReadOnly
        ' state it had before.
        If chkSelfEdit.Checked = True Then
            'Controls change colors according to edit mode status
            chkSelfEdit.Text = "Switch to App Mode"
            ' The checkbox text names the mode a click switches to, not the mode that is active
            ' now. LightGray here and Gray in the other branch set the two modes apart.
            chkSelfEdit.BackColor = Color.LightGray

            'Change Background Color
            '(TabSelf)
            txtSelfName.BackColor = Color.White
            txtSelfStreetAddress.BackColor = Color.White
            txtSelfCity.BackColor = Color.White
            txtSelfState.BackColor = Color.White
            txtSelfZip.BackColor = Color.White
            txtSelfPhone.BackColor = Color.White
            txtSelfEmail.BackColor = Color.White
            txtSelfCustomField.BackColor = Color.White

            '(TabEmp)
            txtEmpCompanyName.BackColor = Color.White
            txtEmpStreetAddress.BackColor = Color.White
            txtEmpCity.BackColor = Color.White
            txtEmpState.BackColor = Color.White
            txtEmpZip.BackColor = Color.White
            txtEmpPhone.BackColor = Color.White
            txtEmpSupervisorName.BackColor = Color.White
            txtEmpSupervisorTitle.BackColor = Color.White
            txtEmpYourTitle.BackColor = Color.White
            txtEmpDatesEmployed.BackColor = Color.White
            txtEmpReasonForLeaving.BackColor = Color.White
            txtEmpStartingEndingPay.BackColor = Color.White
            txtEmpDuties.BackColor = Color.White


            '(TabEdu)
            IDTextBox4.BackColor = Color.White
            txtEduSchoolName.BackColor = Color.White
            txtEduLocation.BackColor = Color.White
            txtEduDatesAttended.BackColor = Color.White
            txtEduGraduationDate.BackColor = Color.White
            txtEduMajor.BackColor = Color.White
            txtEduDegree.BackColor = Color.White
            txtEduGPA.BackColor = Color.White
            txtEduHonors.BackColor = Color.White

            '(TabMil)
            BranchTextBox.BackColor = Color.White
            Dates_ServedTextBox.BackColor = Color.White
            Type_of_DischargeTextBox.BackColor = Color.White
            Honors___AwardsTextBox.BackColor = Color.White

            '(tabRef)
            IDTextBox1.BackColor = Color.White
            NameTextBox1.BackColor = Color.White
            PhoneTextBox1.BackColor = Color.White
            AddressTextBox.BackColor = Color.White
            EmailTextBox1.BackColor = Color.White
            CompanyTextBox.BackColor = Color.White
            RelationshipTextBox.BackColor = Color.White

            'Enable edits
            '(tabSelf)
            txtSelfName.ReadOnly = False
            txtSelfStreetAddress.ReadOnly = False
            txtSelfCity.ReadOnly = False
            txtSelfState.ReadOnly = False
            txtSelfZip.ReadOnly = False
            txtSelfPhone.ReadOnly = False
            txtSelfEmail.ReadOnly = False
            txtSelfCustomField.ReadOnly = False

            '(TabEmp)
            txtEmpCompanyName.ReadOnly = False
            txtEmpStreetAddress.ReadOnly = False
            txtEmpCity.ReadOnly = False
            txtEmpState.ReadOnly = False
            txtEmpZip.ReadOnly = False
            txtEmpPhone.ReadOnly = False
            txtEmpSupervisorName.ReadOnly = False
            txtEmpSupervisorTitle.ReadOnly = False
            txtEmpYourTitle.ReadOnly = False
            txtEmpDatesEmployed.ReadOnly = False
            txtEmpReasonForLeaving.ReadOnly = False
            txtEmpStartingEndingPay.ReadOnly = False
            txtEmpDuties.ReadOnly = False


            '(TabEdu)
            IDTextBox4.ReadOnly = False
            txtEduSchoolName.ReadOnly = False
            txtEduLocation.ReadOnly = False
            txtEduDatesAttended.ReadOnly = False
            txtEduGraduationDate.ReadOnly = False
            txtEduMajor.ReadOnly = False
            txtEduDegree.ReadOnly = False
            txtEduGPA.ReadOnly = False
            txtEduHonors.ReadOnly = False

            '(TabMil)
            BranchTextBox.ReadOnly = False
            Dates_ServedTextBox.ReadOnly = False
            Type_of_DischargeTextBox.ReadOnly = False
            Honors___AwardsTextBox.ReadOnly = False

            '(tabRef)
            IDTextBox1.ReadOnly = False
            NameTextBox1.ReadOnly = False
            PhoneTextBox1.ReadOnly = False
            AddressTextBox.ReadOnly = False
            EmailTextBox1.ReadOnly = False
            CompanyTextBox.ReadOnly = False
            RelationshipTextBox.ReadOnly = False

            'Change cursor icon
            '(TabSelf)
            txtSelfName.Cursor = Cursors.IBeam
            txtSelfStreetAddress.Cursor = Cursors.IBeam
            txtSelfCity.Cursor = Cursors.IBeam
            txtSelfState.Cursor = Cursors.IBeam
            txtSelfZip.Cursor = Cursors.IBeam
            txtSelfPhone.Cursor = Cursors.IBeam
            txtSelfEmail.Cursor = Cursors.IBeam
            txtSelfCustomField.Cursor = Cursors.IBeam

            '(TabEmp)
            txtEmpCompanyName.Cursor = Cursors.IBeam
            txtEmpStreetAddress.Cursor = Cursors.IBeam
            txtEmpCity.Cursor = Cursors.IBeam
            txtEmpState.Cursor = Cursors.IBeam
            txtEmpZip.Cursor = Cursors.IBeam
            txtEmpPhone.Cursor = Cursors.IBeam
            txtEmpSupervisorName.Cursor = Cursors.IBeam
            txtEmpSupervisorTitle.Cursor = Cursors.IBeam
            txtEmpYourTitle.Cursor = Cursors.IBeam
            txtEmpDatesEmployed.Cursor = Cursors.IBeam
            txtEmpReasonForLeaving.Cursor = Cursors.IBeam
            txtEmpStartingEndingPay.Cursor = Cursors.IBeam
            txtEmpDuties.Cursor = Cursors.IBeam

            '(TabEdu)
            IDTextBox4.Cursor = Cursors.IBeam
            txtEduSchoolName.Cursor = Cursors.IBeam
            txtEduLocation.Cursor = Cursors.IBeam
            txtEduDatesAttended.Cursor = Cursors.IBeam
            txtEduGraduationDate.Cursor = Cursors.IBeam
            txtEduMajor.Cursor = Cursors.IBeam
            txtEduDegree.Cursor = Cursors.IBeam
            txtEduGPA.Cursor = Cursors.IBeam
            txtEduHonors.Cursor = Cursors.IBeam

            '(TabMil)
            BranchTextBox.Cursor = Cursors.IBeam
            Dates_ServedTextBox.Cursor = Cursors.IBeam
            Type_of_DischargeTextBox.Cursor = Cursors.IBeam
            Honors___AwardsTextBox.Cursor = Cursors.IBeam

            '(TabRef)
            IDTextBox1.Cursor = Cursors.IBeam
            NameTextBox1.Cursor = Cursors.IBeam
            PhoneTextBox1.Cursor = Cursors.IBeam
            AddressTextBox.Cursor = Cursors.IBeam
            EmailTextBox1.Cursor = Cursors.IBeam
            CompanyTextBox.Cursor = Cursors.IBeam
            RelationshipTextBox.Cursor = Cursors.IBeam

        End If
        ' Neither block changes Checked, so exactly one of the two blocks runs on each toggle.
        If chkSelfEdit.Checked = False Then
            'Controls change colors according to edit mode status
            chkSelfEdit.Text = "Switch to Edit Mode"
            chkSelfEdit.BackColor = Color.Gray

            'Change Background Color
            '(TabSelf)
            txtSelfName.BackColor = Color.DarkGray
            txtSelfStreetAddress.BackColor = Color.DarkGray
            txtSelfCity.BackColor = Color.DarkGray
            txtSelfState.BackColor = Color.DarkGray
            txtSelfZip.BackColor = Color.DarkGray
            txtSelfPhone.BackColor = Color.DarkGray
            txtSelfEmail.BackColor = Color.DarkGray
            txtSelfCustomField.BackColor = Color.DarkGray

            '(TabEmp)
            txtEmpCompanyName.BackColor = Color.DarkGray
            txtEmpStreetAddress.BackColor = Color.DarkGray
            txtEmpCity.BackColor = Color.DarkGray
            txtEmpState.BackColor = Color.DarkGray
            txtEmpZip.BackColor = Color.DarkGray
            txtEmpPhone.BackColor = Color.DarkGray
            txtEmpSupervisorName.BackColor = Color.DarkGray
            txtEmpSupervisorTitle.BackColor = Color.DarkGray
            txtEmpYourTitle.BackColor = Color.DarkGray
            txtEmpDatesEmployed.BackColor = Color.DarkGray
            txtEmpReasonForLeaving.BackColor = Color.DarkGray
            txtEmpStartingEndingPay.BackColor = Color.DarkGray
            txtEmpDuties.BackColor = Color.DarkGray


            '(TabEdu)
            IDTextBox4.BackColor = Color.DarkGray
            txtEduSchoolName.BackColor = Color.DarkGray
            txtEduLocation.BackColor = Color.DarkGray
            txtEduDatesAttended.BackColor = Color.DarkGray
            txtEduGraduationDate.BackColor = Color.DarkGray
            txtEduMajor.BackColor = Color.DarkGray
            txtEduDegree.BackColor = Color.DarkGray
            txtEduGPA.BackColor = Color.DarkGray
            txtEduHonors.BackColor = Color.DarkGray

            '(TabMil)
            BranchTextBox.BackColor = Color.DarkGray
            Dates_ServedTextBox.BackColor = Color.DarkGray
            Type_of_DischargeTextBox.BackColor = Color.DarkGray
            Honors___AwardsTextBox.BackColor = Color.DarkGray


            '(tabRef)
            IDTextBox1.BackColor = Color.DarkGray
            NameTextBox1.BackColor = Color.DarkGray
            PhoneTextBox1.BackColor = Color.DarkGray
            AddressTextBox.BackColor = Color.DarkGray
            EmailTextBox1.BackColor = Color.DarkGray
            CompanyTextBox.BackColor = Color.DarkGray
            RelationshipTextBox.BackColor = Color.DarkGray

            'Disable edits
            '(TabSelf)
            txtSelfName.ReadOnly = True
            txtSelfStreetAddress.ReadOnly = True
            txtSelfCity.ReadOnly = True
            txtSelfState.ReadOnly = True
            txtSelfZip.ReadOnly = True
            txtSelfPhone.ReadOnly = True
            txtSelfEmail.ReadOnly = True
            txtSelfCustomField.ReadOnly = True

            '(TabEmp)
            txtEmpCompanyName.ReadOnly = True
            txtEmpStreetAddress.ReadOnly = True
            txtEmpCity.ReadOnly = True
            txtEmpState.ReadOnly = True
            txtEmpZip.ReadOnly = True
            txtEmpPhone.ReadOnly = True
            txtEmpSupervisorName.ReadOnly = True
            txtEmpSupervisorTitle.ReadOnly = True
            txtEmpYourTitle.ReadOnly = True
            txtEmpDatesEmployed.ReadOnly = True
            txtEmpReasonForLeaving.ReadOnly = True
            txtEmpStartingEndingPay.ReadOnly = True
            txtEmpDuties.ReadOnly = True


            '(TabEdu)
            IDTextBox4.ReadOnly = True
            txtEduSchoolName.ReadOnly = True
            txtEduLocation.ReadOnly = True
            txtEduDatesAttended.ReadOnly = True
            txtEduGraduationDate.ReadOnly = True
            txtEduMajor.ReadOnly = True
            txtEduDegree.ReadOnly = True
            txtEduGPA.ReadOnly = True
            txtEduHonors.ReadOnly = True

            '(TabMil)
            BranchTextBox.ReadOnly = True
            Dates_ServedTextBox.ReadOnly = True
            Type_of_DischargeTextBox.ReadOnly = True
            Honors___AwardsTextBox.ReadOnly = True

            '(tabRef)
            IDTextBox1.ReadOnly = True
            NameTextBox1.ReadOnly = True
            PhoneTextBox1.ReadOnly = True
            AddressTextBox.ReadOnly = True
            EmailTextBox1.ReadOnly = True
            CompanyTextBox.ReadOnly = True
            RelationshipTextBox.ReadOnly = True

            'Change cursor icon
            '(TabSelf)
            txtSelfName.Cursor = Cursors.Hand
            txtSelfStreetAddress.Cursor = Cursors.Hand
            txtSelfCity.Cursor = Cursors.Hand
            txtSelfState.Cursor = Cursors.Hand
            txtSelfZip.Cursor = Cursors.Hand
            txtSelfPhone.Cursor = Cursors.Hand
            txtSelfEmail.Cursor = Cursors.Hand
            txtSelfCustomField.Cursor = Cursors.Hand

            '(TabEmp)
            txtEmpCompanyName.Cursor = Cursors.Hand
            txtEmpStreetAddress.Cursor = Cursors.Hand
            txtEmpCity.Cursor = Cursors.Hand
            txtEmpState.Cursor = Cursors.Hand
            txtEmpZip.Cursor = Cursors.Hand
            txtEmpPhone.Cursor = Cursors.Hand
            txtEmpSupervisorName.Cursor = Cursors.Hand
            txtEmpSupervisorTitle.Cursor = Cursors.Hand
            txtEmpYourTitle.Cursor = Cursors.Hand
            txtEmpDatesEmployed.Cursor = Cursors.Hand
            txtEmpReasonForLeaving.Cursor = Cursors.Hand
            txtEmpStartingEndingPay.Cursor = Cursors.Hand
            txtEmpDuties.Cursor = Cursors.Hand

            '(TabEdu)
            IDTextBox4.Cursor = Cursors.Hand
            txtEduSchoolName.Cursor = Cursors.Hand
            txtEduLocation.Cursor = Cursors.Hand
            txtEduDatesAttended.Cursor = Cursors.Hand
            txtEduGraduationDate.Cursor = Cursors.Hand
            txtEduMajor.Cursor = Cursors.Hand
            txtEduDegree.Cursor = Cursors.Hand
            txtEduGPA.Cursor = Cursors.Hand
            txtEduHonors.Cursor = Cursors.Hand

            '(TabMil)
            BranchTextBox.Cursor = Cursors.Hand
            Dates_ServedTextBox.Cursor = Cursors.Hand
            Type_of_DischargeTextBox.Cursor = Cursors.Hand
            Honors___AwardsTextBox.Cursor = Cursors.Hand

            '(TabRef)
            IDTextBox1.Cursor = Cursors.Hand
            NameTextBox1.Cursor = Cursors.Hand
            PhoneTextBox1.Cursor = Cursors.Hand
            AddressTextBox.Cursor = Cursors.Hand
            EmailTextBox1.Cursor = Cursors.Hand
            CompanyTextBox.Cursor = Cursors.Hand
            RelationshipTextBox.Cursor = Cursors.Hand

        End If

    End Sub

    Private Sub Custom_FieldLabel_Click(sender As Object, e As EventArgs)
        If chkSelfEdit.Checked = True Then
        End If

    End Sub


    'Select field
    Private Sub NameTextBox_MouseDown(sender As Object, e As MouseEventArgs) Handles txtSelfName.MouseDown
        'Exit if edit mode is active
        If chkSelfEdit.Checked = True Then
            ' In edit mode the click is left to the box, so it places the caret instead of
            ' selecting everything and starting a drag.
            Return
        End If
        'Select Text
        txtSelfName.SelectAll()

        'First we must tell it which type of object to make
        Dim s As RichTextBox = CType(sender, RichTextBox)
        ' The cast above throws InvalidCastException unless txtSelfName is a RichTextBox, so the
        ' box must stay that type.
        Dim start As Integer
        ' This is a character index, not a pixel position.
        Dim locationclick As Integer

        'Check that the left mouse button was pressed

        If e.Button = Windows.Forms.MouseButtons.Left Then
            'Check to see if there is actually a selection and check that the click lies within it

            If s.SelectionLength > 0 Then
                ' This is reached only when the field has text, because SelectAll has just
                ' selected all of it. An empty field starts no drag here, and neither does a right
                ' or middle click, although SelectAll has already run for those.
                locationclick = s.GetCharIndexFromPosition(e.Location)
                ' After SelectAll this is always 0.
                start = s.SelectionStart

                ' This is a half-open range test on the selection. For example, with "Smith" the
                ' selection starts at 0 with length 5. A click on index 3 passes (3 >= 0 and 3 - 0
                ' < 5), but index 5 would not. DoDragDrop does not return until the drop finishes
                ' or is cancelled, and Copy leaves the field's text in place.
                If locationclick >= start AndAlso locationclick - start < s.SelectionLength Then
                    'Insert data into the drop start of text dragdrop event
                    s.DoDragDrop(s.SelectedText, DragDropEffects.Copy)

                End If

            End If

        End If
    End Sub

    'Save Button
    Private Sub SaveButtonSelf_Click(sender As Object, e As EventArgs) Handles SaveButtonSelf.Click
        'Validate data then Save Records
        If Me.Validate Then

            'Save Data
            'End record editing
            Me.SelfInfoBindingSource.EndEdit()

            ' Save Dataset self info Back to its xml file
            dsSelf.WriteXml(xSelfDataBaseData)

            'End record editing
            EmployersBindingSource.EndEdit()

            ' EndEdit, just above, commits the pending edit of the current row into dsEmp. If the
            ' write ran first, the latest typing would be left out of the file.
            dsEmp.WriteXml(xEmpDataBaseData)

            'End record editing
            EducationBindingSource.EndEdit()

            ' Save Dataset edu Back to its xml file
            dsEdu.WriteXml(xEduDataBaseData)

            'End record editing
            MilitaryBindingSource.EndEdit()

            ' Save Dataset mil Back to its xml file
            dsMil.WriteXml(xMilDataBaseData)

            'End record editing
            ReferencesBindingSource.EndEdit()

            ' Save Dataset ref Back to its xml file
            dsRef.WriteXml(xRefDataBaseData)


        Else
        End If

    End Sub
    ''' <summary>
    ''' The body matches SaveButtonSelf_Click. Every save button writes all five datasets, so saving
    ''' from any tab also stores edits made on the other tabs. A change to what gets saved has to be
    ''' made in all five handlers.
    ''' </summary>
    Private Sub SaveButtonEmp_Click(sender As Object, e As EventArgs) Handles SaveButtonEmp.Click
        'Validate data then Save Records
        If Me.Validate Then

            'Save Data
            'End record editing
            Me.SelfInfoBindingSource.EndEdit()

            ' Save Dataset self info Back to its xml file
            dsSelf.WriteXml(xSelfDataBaseData)

            'End record editing
            EmployersBindingSource.EndEdit()

            ' When Me.Validate returns False, for example because a control's Validating handler
            ' cancelled, none of the five files is written.
            dsEmp.WriteXml(xEmpDataBaseData)

            'End record editing
            EducationBindingSource.EndEdit()

            ' Save Dataset edu Back to its xml file
            dsEdu.WriteXml(xEduDataBaseData)

            'End record editing
            MilitaryBindingSource.EndEdit()

            ' Save Dataset mil Back to its xml file
            dsMil.WriteXml(xMilDataBaseData)

            'End record editing
            ReferencesBindingSource.EndEdit()

            ' Save Dataset ref Back to its xml file
            dsRef.WriteXml(xRefDataBaseData)


        Else
        End If

    End Sub
    ''' <summary>
    ''' The datasets are written one after another. If one WriteXml throws, the files before it are
    ''' already written and the ones after it are not.
    ''' </summary>
    Private Sub SaveButtonEdu_Click(sender As Object, e As EventArgs) Handles SaveButtonEdu.Click
        'Validate data then Save Records
        If Me.Validate Then

            'Save Data
            'End record editing
            Me.SelfInfoBindingSource.EndEdit()

            ' Save Dataset self info Back to its xml file
            dsSelf.WriteXml(xSelfDataBaseData)

            'End record editing
            EmployersBindingSource.EndEdit()

            ' Each EndEdit must come before the WriteXml of its own dataset. EndEdit only commits
            ' that binding source's current item, so ending one source does not commit another.
            dsEmp.WriteXml(xEmpDataBaseData)

            'End record editing
            EducationBindingSource.EndEdit()

            ' Save Dataset edu Back to its xml file
            dsEdu.WriteXml(xEduDataBaseData)

            'End record editing
            MilitaryBindingSource.EndEdit()

            ' Save Dataset mil Back to its xml file
            dsMil.WriteXml(xMilDataBaseData)

            'End record editing
            ReferencesBindingSource.EndEdit()

            ' Save Dataset ref Back to its xml file
            dsRef.WriteXml(xRefDataBaseData)


        Else
        End If

    End Sub
    ''' <summary>
    ''' This is the same five-dataset save as the other tabs, so it writes the personal, employer,
    ''' education and reference files as well.
    ''' </summary>
    Private Sub SaveButtonMil_Click(sender As Object, e As EventArgs) Handles SaveButtonMil.Click
        'Validate data then Save Records
        If Me.Validate Then

            'Save Data
            'End record editing
            Me.SelfInfoBindingSource.EndEdit()

            ' Save Dataset self info Back to its xml file
            dsSelf.WriteXml(xSelfDataBaseData)

            'End record editing
            EmployersBindingSource.EndEdit()

            dsEmp.WriteXml(xEmpDataBaseData)

            'End record editing
            EducationBindingSource.EndEdit()

            ' Save Dataset edu Back to its xml file
            dsEdu.WriteXml(xEduDataBaseData)

            'End record editing
            MilitaryBindingSource.EndEdit()

            ' Save Dataset mil Back to its xml file
            dsMil.WriteXml(xMilDataBaseData)

            'End record editing
            ReferencesBindingSource.EndEdit()

            ' Save Dataset ref Back to its xml file
            dsRef.WriteXml(xRefDataBaseData)


        Else
        End If

    End Sub
    ''' <summary>
    ''' This is the same five-dataset save. Keep its order and contents in step with the other four
    ''' handlers.
    ''' </summary>
    Private Sub SaveButtonRef_Click(sender As Object, e As EventArgs) Handles SaveButtonRef.Click
        'Validate data then Save Records
        If Me.Validate Then

            'Save Data
            'End record editing
            Me.SelfInfoBindingSource.EndEdit()

            ' Save Dataset self info Back to its xml file
            dsSelf.WriteXml(xSelfDataBaseData)

            'End record editing
            EmployersBindingSource.EndEdit()

            dsEmp.WriteXml(xEmpDataBaseData)

            'End record editing
            EducationBindingSource.EndEdit()

            ' Save Dataset edu Back to its xml file
            dsEdu.WriteXml(xEduDataBaseData)

            'End record editing
            MilitaryBindingSource.EndEdit()

            ' Save Dataset mil Back to its xml file
            dsMil.WriteXml(xMilDataBaseData)

            'End record editing
            ReferencesBindingSource.EndEdit()

            ' Save Dataset ref Back to its xml file
            dsRef.WriteXml(xRefDataBaseData)


        Else
        End If

    End Sub

    'TabSelf
    Private Sub txtSelfCustomField_MouseDown(sender As Object, e As MouseEventArgs) Handles txtSelfCustomField.MouseDown
        'Exit if edit mode is active
        If chkSelfEdit.Checked = True Then
            ' Unlike the name and street address handlers, this one starts a drag on any mouse
            ' button and on every click. It does not check the click position or whether the field
            ' has text.
            Return
        End If
        'Select Text
        txtSelfCustomField.SelectAll()

        'First we must tell it which type of object to make
        Dim s As RichTextBox = CType(sender, RichTextBox)

        'Insert data into the drop start of text dragdrop event
        s.DoDragDrop(s.SelectedText, DragDropEffects.Copy)
    End Sub

    ''' <summary>
    ''' This uses the same guarded drag as NameTextBox_MouseDown: left button only, only when there
    ''' is text, and only when the click lands inside the selection.
    ''' </summary>
    Private Sub Street_AddressTextBox_MouseDown(sender As Object, e As MouseEventArgs) Handles txtSelfStreetAddress.MouseDown
        'Exit if edit mode is active
        If chkSelfEdit.Checked = True Then
            ' In edit mode, leaving the click to the box keeps normal caret placement and typing.
            Return
        End If
        'Select Text
        txtSelfStreetAddress.SelectAll()

        'First we must tell it which type of object to make
        Dim s As RichTextBox = CType(sender, RichTextBox)
        ' After SelectAll this is always 0.
        Dim start As Integer
        Dim locationclick As Integer

        'Check that the left mouse button was pressed

        If e.Button = Windows.Forms.MouseButtons.Left Then
            'Check to see if there is actually a selection and check that the click lies within it

            If s.SelectionLength > 0 Then
                ' GetCharIndexFromPosition returns the nearest character. A click past the end of
                ' the text therefore maps to the last character and still counts as inside the
                ' selection.
                locationclick = s.GetCharIndexFromPosition(e.Location)
                start = s.SelectionStart

                ' Because SelectAll set start to 0 and the length to the whole text, this reduces
                ' to index < text length. For example, a 12-character address accepts indexes 0
                ' through 11.
                If locationclick >= start AndAlso locationclick - start < s.SelectionLength Then
                    'Insert data into the drop start of text dragdrop event
                    s.DoDragDrop(s.SelectedText, DragDropEffects.Copy)
                End If

            End If

        End If
    End Sub

    ''' <summary>
    ''' The whole city text is dragged as a copy. DoDragDrop does not return until the drop
    ''' completes or is cancelled, so this handler stays inside that call until then.
    ''' </summary>
    Private Sub CityTextBox_MouseDown(sender As Object, e As MouseEventArgs) Handles txtSelfCity.MouseDown
        'Exit if edit mode is active
        If chkSelfEdit.Checked = True Then
            ' In edit mode the return comes before SelectAll, so a click does not wipe out a
            ' selection the user is making.
            Return
        End If
        'Select Text
        txtSelfCity.SelectAll()

        'First we must tell it which type of object to make
        Dim s As RichTextBox = CType(sender, RichTextBox)

        'Insert data into the drop start of text dragdrop event
        s.DoDragDrop(s.SelectedText, DragDropEffects.Copy)
    End Sub

    ''' <summary>
    ''' Any mouse button starts the drag here, including a right click.
    ''' </summary>
    Private Sub StateTextBox_MouseDown(sender As Object, e As MouseEventArgs) Handles txtSelfState.MouseDown
        'Exit if edit mode is active
        If chkSelfEdit.Checked = True Then
            Return
        End If
        'Select Text
        txtSelfState.SelectAll()

        'First we must tell it which type of object to make
        Dim s As RichTextBox = CType(sender, RichTextBox)

        'Insert data into the drop start of text dragdrop event
        s.DoDragDrop(s.SelectedText, DragDropEffects.Copy)
    End Sub

    ''' <summary>
    ''' The sender must be a RichTextBox. CType throws InvalidCastException for any other control
    ''' type wired to this handler.
    ''' </summary>
    Private Sub ZipTextBox_MouseDown(sender As Object, e As MouseEventArgs) Handles txtSelfZip.MouseDown
        'Exit if edit mode is active
        If chkSelfEdit.Checked = True Then
            Return
        End If
        'Select Text
        txtSelfZip.SelectAll()

        'First we must tell it which type of object to make
        Dim s As RichTextBox = CType(sender, RichTextBox)

        'Insert data into the drop start of text dragdrop event
        s.DoDragDrop(s.SelectedText, DragDropEffects.Copy)
    End Sub

    ''' <summary>
    ''' DragDropEffects.Copy is the only effect offered, so a drop target cannot move the text out
    ''' of the field.
    ''' </summary>
    Private Sub PhoneTextBox_MouseDown(sender As Object, e As MouseEventArgs) Handles txtSelfPhone.MouseDown
        'Exit if edit mode is active
        If chkSelfEdit.Checked = True Then
            Return
        End If
        'Select Text
        txtSelfPhone.SelectAll()

        'First we must tell it which type of object to make
        Dim s As RichTextBox = CType(sender, RichTextBox)

        'Insert data into the drop start of text dragdrop event
        s.DoDragDrop(s.SelectedText, DragDropEffects.Copy)
    End Sub

    ''' <summary>
    ''' SelectAll acts on txtSelfEmail directly, but the drag reads from sender. Both must refer to
    ''' the same box, or the dragged text is not the text that was selected.
    ''' </summary>
    Private Sub EmailTextBox_MouseDown(sender As Object, e As MouseEventArgs) Handles txtSelfEmail.MouseDown
        'Exit if edit mode is active
        If chkSelfEdit.Checked = True Then
            Return
        End If
        'Select Text
        txtSelfEmail.SelectAll()

        'First we must tell it which type of object to make
        Dim s As RichTextBox = CType(sender, RichTextBox)

        'Insert data into the drop start of text dragdrop event
        s.DoDragDrop(s.SelectedText, DragDropEffects.Copy)
    End Sub

    'TabEmp
    Private Sub Company_NameTextBox_MouseDown(sender As Object, e As MouseEventArgs) Handles txtEmpCompanyName.MouseDown
        'Exit if edit mode is active
        If chkSelfEdit.Checked = True Then
            ' The employer fields obey the same chkSelfEdit toggle as the personal fields, so a
            ' single switch governs every tab.
            Return
        End If
        'Select Text
        txtEmpCompanyName.SelectAll()

        'First we must tell it which type of object to make
        Dim s As RichTextBox = CType(sender, RichTextBox)

        'Insert data into the drop start of text dragdrop event
        s.DoDragDrop(s.SelectedText, DragDropEffects.Copy)
    End Sub

    ''' <summary>
    ''' Unlike txtSelfStreetAddress, this box has no button or position check. Every mouse-down in
    ''' app mode starts a drag.
    ''' </summary>
    Private Sub Street_AddressTextBox1_MouseDown(sender As Object, e As MouseEventArgs) Handles txtEmpStreetAddress.MouseDown
        'Exit if edit mode is active
        If chkSelfEdit.Checked = True Then
            Return
        End If
        'Select Text
        txtEmpStreetAddress.SelectAll()

        'First we must tell it which type of object to make
        Dim s As RichTextBox = CType(sender, RichTextBox)

        'Insert data into the drop start of text dragdrop event
        s.DoDragDrop(s.SelectedText, DragDropEffects.Copy)
    End Sub

    ''' <summary>
    ''' As with the other simple handlers, the drag starts on every click in app mode. A click
    ''' cannot place a caret while this mode is active.
    ''' </summary>
    Private Sub CityTextBox1_MouseDown(sender As Object, e As MouseEventArgs) Handles txtEmpCity.MouseDown
        'Exit if edit mode is active
        If chkSelfEdit.Checked = True Then
            Return
        End If
        'Select Text
        txtEmpCity.SelectAll()

        'First we must tell it which type of object to make
        Dim s As RichTextBox = CType(sender, RichTextBox)

        'Insert data into the drop start of text dragdrop event
        s.DoDragDrop(s.SelectedText, DragDropEffects.Copy)
    End Sub

    ''' <summary>
    ''' SelectAll names txtEmpState while the drag uses sender. Wiring this handler to another box
    ''' would drag that box's current selection instead.
    ''' </summary>
    Private Sub StateTextBox1_MouseDown(sender As Object, e As MouseEventArgs) Handles txtEmpState.MouseDown
        'Exit if edit mode is active
        If chkSelfEdit.Checked = True Then
            Return
        End If
        'Select Text
        txtEmpState.SelectAll()

        'First we must tell it which type of object to make
        Dim s As RichTextBox = CType(sender, RichTextBox)

        'Insert data into the drop start of text dragdrop event
        s.DoDragDrop(s.SelectedText, DragDropEffects.Copy)
    End Sub

    ''' <summary>
    ''' The drag carries the selected text as a plain string, so a drop target receives exactly the
    ''' characters stored in the field.
    ''' </summary>
    Private Sub ZipTextBox1_MouseDown(sender As Object, e As MouseEventArgs) Handles txtEmpZip.MouseDown
        'Exit if edit mode is active
        If chkSelfEdit.Checked = True Then
            Return
        End If
        'Select Text
        txtEmpZip.SelectAll()

        'First we must tell it which type of object to make
        Dim s As RichTextBox = CType(sender, RichTextBox)

        'Insert data into the drop start of text dragdrop event
        s.DoDragDrop(s.SelectedText, DragDropEffects.Copy)
    End Sub

    ''' <summary>
    ''' This handler sits on the employer phone box. The personal phone box has its own handler
    ''' above.
    ''' </summary>
    Private Sub PhoneTextBox2_MouseDown(sender As Object, e As MouseEventArgs) Handles txtEmpPhone.MouseDown
        'Exit if edit mode is active
        If chkSelfEdit.Checked = True Then
            Return
        End If
        'Select Text
        txtEmpPhone.SelectAll()

        'First we must tell it which type of object to make
        Dim s As RichTextBox = CType(sender, RichTextBox)

        'Insert data into the drop start of text dragdrop event
        s.DoDragDrop(s.SelectedText, DragDropEffects.Copy)
    End Sub

    ''' <summary>
    ''' This is the same select-and-drag pattern as the other employer fields, and it works while
    ''' the box is ReadOnly.
    ''' </summary>
    Private Sub Supervisor_NameTextBox_MouseDown(sender As Object, e As MouseEventArgs) Handles txtEmpSupervisorName.MouseDown
        'Exit if edit mode is active
        If chkSelfEdit.Checked = True Then
            Return
        End If
        'Select Text
        txtEmpSupervisorName.SelectAll()

        'First we must tell it which type of object to make
        Dim s As RichTextBox = CType(sender, RichTextBox)

        'Insert data into the drop start of text dragdrop event
        s.DoDragDrop(s.SelectedText, DragDropEffects.Copy)
    End Sub

    ''' <summary>
    ''' The cast requires the box to be a RichTextBox, and it runs before the drag on every app-mode
    ''' click.
    ''' </summary>
    Private Sub Supervisor_TitleTextBox_MouseDown(sender As Object, e As MouseEventArgs) Handles txtEmpSupervisorTitle.MouseDown
        'Exit if edit mode is active
        If chkSelfEdit.Checked = True Then
            Return
        End If
        'Select Text
        txtEmpSupervisorTitle.SelectAll()

        'First we must tell it which type of object to make
        Dim s As RichTextBox = CType(sender, RichTextBox)

        'Insert data into the drop start of text dragdrop event
        s.DoDragDrop(s.SelectedText, DragDropEffects.Copy)
    End Sub

    ''' <summary>
    ''' The edit-mode check must come first, because SelectAll followed by DoDragDrop would take
    ''' over every click while typing.
    ''' </summary>
    Private Sub Your_TitleTextBox_MouseDown(sender As Object, e As MouseEventArgs) Handles txtEmpYourTitle.MouseDown
        'Exit if edit mode is active
        If chkSelfEdit.Checked = True Then
            Return
        End If
        'Select Text
        txtEmpYourTitle.SelectAll()

        'First we must tell it which type of object to make
        Dim s As RichTextBox = CType(sender, RichTextBox)

        'Insert data into the drop start of text dragdrop event
        s.DoDragDrop(s.SelectedText, DragDropEffects.Copy)
    End Sub

    ''' <summary>
    ''' The dates are dragged as the stored text, with no date parsing, so any format typed into the
    ''' field is passed along unchanged.
    ''' </summary>
    Private Sub Dates_EmployedTextBox_MouseDown(sender As Object, e As MouseEventArgs) Handles txtEmpDatesEmployed.MouseDown
        'Exit if edit mode is active
        If chkSelfEdit.Checked = True Then
            Return
        End If
        'Select Text
        txtEmpDatesEmployed.SelectAll()

        'First we must tell it which type of object to make
        Dim s As RichTextBox = CType(sender, RichTextBox)

        'Insert data into the drop start of text dragdrop event
        s.DoDragDrop(s.SelectedText, DragDropEffects.Copy)
    End Sub

    ''' <summary>
    ''' The handler stays inside DoDragDrop until the drag ends. Nothing after it runs before the
    ''' drop or the cancel.
    ''' </summary>
    Private Sub Reason_for_LeavingTextBox_MouseDown(sender As Object, e As MouseEventArgs) Handles txtEmpReasonForLeaving.MouseDown
        'Exit if edit mode is active
        If chkSelfEdit.Checked = True Then
            Return
        End If
        'Select Text
        txtEmpReasonForLeaving.SelectAll()

        'First we must tell it which type of object to make
        Dim s As RichTextBox = CType(sender, RichTextBox)

        'Insert data into the drop start of text dragdrop event
        s.DoDragDrop(s.SelectedText, DragDropEffects.Copy)
    End Sub

    ''' <summary>
    ''' The pay text is dragged as one string. A drop target gets the whole field, not just one of
    ''' the values in it.
    ''' </summary>
    Private Sub Starting___Ending_PayTextBox_MouseDown(sender As Object, e As MouseEventArgs) Handles txtEmpStartingEndingPay.MouseDown
        'Exit if edit mode is active
        If chkSelfEdit.Checked = True Then
            Return
        End If
        'Select Text
        txtEmpStartingEndingPay.SelectAll()

        'First we must tell it which type of object to make
        Dim s As RichTextBox = CType(sender, RichTextBox)

        'Insert data into the drop start of text dragdrop event
        s.DoDragDrop(s.SelectedText, DragDropEffects.Copy)
    End Sub

    ''' <summary>
    ''' All of the text is selected and dragged, including any line breaks the duties field holds.
    ''' </summary>
    Private Sub Duties___AchievementsTextBox_MouseDown(sender As Object, e As MouseEventArgs) Handles txtEmpDuties.MouseDown
        'Exit if edit mode is active
        If chkSelfEdit.Checked = True Then
            Return
        End If
        'Select Text
        txtEmpDuties.SelectAll()

        'First we must tell it which type of object to make
        Dim s As RichTextBox = CType(sender, RichTextBox)

        'Insert data into the drop start of text dragdrop event
        s.DoDragDrop(s.SelectedText, DragDropEffects.Copy)
    End Sub

    'TabEdu
    Private Sub School_NameTextBox_MouseDown(sender As Object, e As MouseEventArgs) Handles txtEduSchoolName.MouseDown
        'Exit if edit mode is active
        If chkSelfEdit.Checked = True Then
            ' The education fields use the same chkSelfEdit toggle as the other tabs.
            Return
        End If
        'Select Text
        txtEduSchoolName.SelectAll()

        'First we must tell it which type of object to make
        Dim s As RichTextBox = CType(sender, RichTextBox)

        'Insert data into the drop start of text dragdrop event
        s.DoDragDrop(s.SelectedText, DragDropEffects.Copy)
    End Sub

    ''' <summary>
    ''' This follows the same select-and-drag pattern, with no check of the mouse button or click
    ''' position.
    ''' </summary>
    Private Sub LocationTextBox_MouseDown(sender As Object, e As MouseEventArgs) Handles txtEduLocation.MouseDown
        'Exit if edit mode is active
        If chkSelfEdit.Checked = True Then
            Return
        End If
        'Select Text
        txtEduLocation.SelectAll()

        'First we must tell it which type of object to make
        Dim s As RichTextBox = CType(sender, RichTextBox)

        'Insert data into the drop start of text dragdrop event
        s.DoDragDrop(s.SelectedText, DragDropEffects.Copy)
    End Sub

    ''' <summary>
    ''' The sender must be the RichTextBox named in SelectAll, or the dragged text does not match
    ''' what was selected.
    ''' </summary>
    Private Sub Dates_AttendedTextBox_MouseDown(sender As Object, e As MouseEventArgs) Handles txtEduDatesAttended.MouseDown
        'Exit if edit mode is active
        If chkSelfEdit.Checked = True Then
            Return
        End If
        'Select Text
        txtEduDatesAttended.SelectAll()

        'First we must tell it which type of object to make
        Dim s As RichTextBox = CType(sender, RichTextBox)

        'Insert data into the drop start of text dragdrop event
        s.DoDragDrop(s.SelectedText, DragDropEffects.Copy)
    End Sub

End Class
