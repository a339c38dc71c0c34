Partial Class frmSeaMain
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim IDLabel As System.Windows.Forms.Label
        Dim lblSelfName As System.Windows.Forms.Label
        Dim lblSelfStreetAddress As System.Windows.Forms.Label
        Dim lblSelfCity As System.Windows.Forms.Label
        Dim lblSelfState As System.Windows.Forms.Label
        Dim lblSelfZip As System.Windows.Forms.Label
        Dim lblSelfPhone As System.Windows.Forms.Label
        Dim lblSelfEmail As System.Windows.Forms.Label
        Dim lblSelfCustomField As System.Windows.Forms.Label
        Dim IDLabel1 As System.Windows.Forms.Label
        Dim NameLabel1 As System.Windows.Forms.Label
        Dim PhoneLabel1 As System.Windows.Forms.Label
        Dim AddressLabel As System.Windows.Forms.Label
        Dim EmailLabel1 As System.Windows.Forms.Label
        Dim CompanyLabel As System.Windows.Forms.Label
        Dim RelationshipLabel As System.Windows.Forms.Label
        Dim IDLabel2 As System.Windows.Forms.Label
        Dim Company_NameLabel As System.Windows.Forms.Label
        Dim Street_AddressLabel1 As System.Windows.Forms.Label
        Dim CityLabel1 As System.Windows.Forms.Label
        Dim StateLabel1 As System.Windows.Forms.Label
        Dim ZipLabel1 As System.Windows.Forms.Label
        Dim PhoneLabel2 As System.Windows.Forms.Label
        Dim Supervisor_NameLabel As System.Windows.Forms.Label
        Dim Supervisor_TitleLabel As System.Windows.Forms.Label
        Dim Your_TitleLabel As System.Windows.Forms.Label
        Dim Dates_EmployedLabel As System.Windows.Forms.Label
        Dim Reason_for_LeavingLabel As System.Windows.Forms.Label
        Dim Starting___Ending_PayLabel As System.Windows.Forms.Label
        Dim Duties___AchievementsLabel As System.Windows.Forms.Label
        Dim IDLabel3 As System.Windows.Forms.Label
        Dim BranchLabel As System.Windows.Forms.Label
        Dim Dates_ServedLabel As System.Windows.Forms.Label
        Dim Type_of_DischargeLabel As System.Windows.Forms.Label
        Dim Honors___AwardsLabel As System.Windows.Forms.Label
        Dim IDLabel4 As System.Windows.Forms.Label
        Dim School_NameLabel As System.Windows.Forms.Label
        Dim LocationLabel As System.Windows.Forms.Label
        Dim Dates_AttendedLabel As System.Windows.Forms.Label
        Dim Graduation_DateLabel As System.Windows.Forms.Label
        Dim Major___Area_of_StudyLabel As System.Windows.Forms.Label
        Dim Degree_AttainedLabel As System.Windows.Forms.Label
        Dim GPALabel As System.Windows.Forms.Label
        Dim Honors___AwardsLabel1 As System.Windows.Forms.Label
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmSeaMain))
        Me.ContextMenuStrip1 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.AboutToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.HelpToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CustomizeInterfaceToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.MainTableLayoutPanel = New System.Windows.Forms.TableLayoutPanel()
        Me.FlowLayoutPanel1 = New System.Windows.Forms.FlowLayoutPanel()
        Me.pbSelfTab = New System.Windows.Forms.PictureBox()
        Me.pbEmpTab = New System.Windows.Forms.PictureBox()
        Me.pbEduTab = New System.Windows.Forms.PictureBox()
        Me.pbMilTab = New System.Windows.Forms.PictureBox()
        Me.pbRefTab = New System.Windows.Forms.PictureBox()
        Me.pbSettings = New System.Windows.Forms.PictureBox()
        Me.pbAbout = New System.Windows.Forms.PictureBox()
        Me.pbExit = New System.Windows.Forms.PictureBox()
        Me.chkSelfEdit = New System.Windows.Forms.CheckBox()
        Me.pnlSettings = New System.Windows.Forms.FlowLayoutPanel()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.radioTextNormal = New System.Windows.Forms.RadioButton()
        Me.radioTextLarge = New System.Windows.Forms.RadioButton()
        Me.chkTopMost = New System.Windows.Forms.CheckBox()
        Me.btnUpdate = New System.Windows.Forms.Button()
        Me.linkLabelPayPal = New System.Windows.Forms.LinkLabel()
        Me.chkCopyField = New System.Windows.Forms.CheckBox()
        Me.fpanelSelf = New System.Windows.Forms.FlowLayoutPanel()
        Me.IDTextBox = New System.Windows.Forms.RichTextBox()
        Me.SelfInfoBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.dsSelf = New VelbeNo.dsSelf()
        Me.SelfInfoBindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.AddButtonSelf = New System.Windows.Forms.ToolStripButton()
        Me.CountSelf = New System.Windows.Forms.ToolStripLabel()
        Me.DeleteButtonSelf = New System.Windows.Forms.ToolStripButton()
        Me.MoveFirstButtonSelf = New System.Windows.Forms.ToolStripButton()
        Me.MovePreviousButtonSelf = New System.Windows.Forms.ToolStripButton()
        Me.PositionSelf = New System.Windows.Forms.ToolStripTextBox()
        Me.MoveNextButtonSelf = New System.Windows.Forms.ToolStripButton()
        Me.MoveLastButtonSelf = New System.Windows.Forms.ToolStripButton()
        Me.SaveButtonSelf = New System.Windows.Forms.ToolStripButton()
        Me.txtSelfName = New System.Windows.Forms.RichTextBox()
        Me.txtSelfStreetAddress = New System.Windows.Forms.RichTextBox()
        Me.txtSelfCity = New System.Windows.Forms.RichTextBox()
        Me.txtSelfState = New System.Windows.Forms.RichTextBox()
        Me.txtSelfZip = New System.Windows.Forms.RichTextBox()
        Me.txtSelfPhone = New System.Windows.Forms.RichTextBox()
        Me.txtSelfEmail = New System.Windows.Forms.RichTextBox()
        Me.txtSelfCustomField = New System.Windows.Forms.RichTextBox()
        Me.fpanelEmp = New System.Windows.Forms.FlowLayoutPanel()
        Me.IDTextBox2 = New System.Windows.Forms.RichTextBox()
        Me.EmployersBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.dsEmp = New VelbeNo.DataSet1()
        Me.EmpBindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.AddButtonEmp = New System.Windows.Forms.ToolStripButton()
        Me.CountEmp = New System.Windows.Forms.ToolStripLabel()
        Me.DeleteButtonEmp = New System.Windows.Forms.ToolStripButton()
        Me.MoveFirstButtonEmp = New System.Windows.Forms.ToolStripButton()
        Me.MovePreviousButtonEmp = New System.Windows.Forms.ToolStripButton()
        Me.PositionEmp = New System.Windows.Forms.ToolStripTextBox()
        Me.MoveNextButtonEmp = New System.Windows.Forms.ToolStripButton()
        Me.MoveLastButtonEmp = New System.Windows.Forms.ToolStripButton()
        Me.SaveButtonEmp = New System.Windows.Forms.ToolStripButton()
        Me.txtEmpCompanyName = New System.Windows.Forms.RichTextBox()
        Me.txtEmpStreetAddress = New System.Windows.Forms.RichTextBox()
        Me.txtEmpCity = New System.Windows.Forms.RichTextBox()
        Me.txtEmpState = New System.Windows.Forms.RichTextBox()
        Me.txtEmpZip = New System.Windows.Forms.RichTextBox()
        Me.txtEmpPhone = New System.Windows.Forms.RichTextBox()
        Me.txtEmpSupervisorName = New System.Windows.Forms.RichTextBox()
        Me.txtEmpSupervisorTitle = New System.Windows.Forms.RichTextBox()
        Me.txtEmpYourTitle = New System.Windows.Forms.RichTextBox()
        Me.txtEmpDatesEmployed = New System.Windows.Forms.RichTextBox()
        Me.txtEmpReasonForLeaving = New System.Windows.Forms.RichTextBox()
        Me.txtEmpStartingEndingPay = New System.Windows.Forms.RichTextBox()
        Me.txtEmpDuties = New System.Windows.Forms.RichTextBox()
        Me.fpanelEdu = New System.Windows.Forms.FlowLayoutPanel()
        Me.IDTextBox4 = New System.Windows.Forms.RichTextBox()
        Me.EducationBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.dsEdu = New VelbeNo.xEduDataSet()
        Me.EduBindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.AddButtonEdu = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorCountItem2 = New System.Windows.Forms.ToolStripLabel()
        Me.DeleteButtonEdu = New System.Windows.Forms.ToolStripButton()
        Me.MoveFirstButtonEdu = New System.Windows.Forms.ToolStripButton()
        Me.MovePreviousButtonEdu = New System.Windows.Forms.ToolStripButton()
        Me.PositionEdu = New System.Windows.Forms.ToolStripTextBox()
        Me.MoveNextButtonEdu = New System.Windows.Forms.ToolStripButton()
        Me.MoveLastButtonEdu = New System.Windows.Forms.ToolStripButton()
        Me.SaveButtonEdu = New System.Windows.Forms.ToolStripButton()
        Me.txtEduSchoolName = New System.Windows.Forms.RichTextBox()
        Me.txtEduLocation = New System.Windows.Forms.RichTextBox()
        Me.txtEduDatesAttended = New System.Windows.Forms.RichTextBox()
        Me.txtEduGraduationDate = New System.Windows.Forms.RichTextBox()
        Me.txtEduMajor = New System.Windows.Forms.RichTextBox()
        Me.txtEduDegree = New System.Windows.Forms.RichTextBox()
        Me.txtEduGPA = New System.Windows.Forms.RichTextBox()
        Me.txtEduHonors = New System.Windows.Forms.RichTextBox()
        Me.fpanelMil = New System.Windows.Forms.FlowLayoutPanel()
        Me.IDTextBox3 = New System.Windows.Forms.RichTextBox()
        Me.MilitaryBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.dsMil = New VelbeNo.xMilSource()
        Me.MilBindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.AddButtonMil = New System.Windows.Forms.ToolStripButton()
        Me.CountMil = New System.Windows.Forms.ToolStripLabel()
        Me.DeleteButtonMil = New System.Windows.Forms.ToolStripButton()
        Me.MoveFirstButtonMil = New System.Windows.Forms.ToolStripButton()
        Me.MovePreviousButtonMil = New System.Windows.Forms.ToolStripButton()
        Me.PositionMil = New System.Windows.Forms.ToolStripTextBox()
        Me.MoveNextButtonMil = New System.Windows.Forms.ToolStripButton()
        Me.MoveLastButtonMil = New System.Windows.Forms.ToolStripButton()
        Me.SaveButtonMil = New System.Windows.Forms.ToolStripButton()
        Me.BranchTextBox = New System.Windows.Forms.RichTextBox()
        Me.Dates_ServedTextBox = New System.Windows.Forms.RichTextBox()
        Me.Type_of_DischargeTextBox = New System.Windows.Forms.RichTextBox()
        Me.Honors___AwardsTextBox = New System.Windows.Forms.RichTextBox()
        Me.fpanelRef = New System.Windows.Forms.FlowLayoutPanel()
        Me.IDTextBox1 = New System.Windows.Forms.RichTextBox()
        Me.ReferencesBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.dsRef = New VelbeNo.dsReferences()
        Me.RefBindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.AddButtonRef = New System.Windows.Forms.ToolStripButton()
        Me.CountRef = New System.Windows.Forms.ToolStripLabel()
        Me.DeleteButtonRef = New System.Windows.Forms.ToolStripButton()
        Me.MoveFirstButtonRef = New System.Windows.Forms.ToolStripButton()
        Me.MovePreviousButtonRef = New System.Windows.Forms.ToolStripButton()
        Me.PositionRef = New System.Windows.Forms.ToolStripTextBox()
        Me.MoveNextButtonRef = New System.Windows.Forms.ToolStripButton()
        Me.MoveLastButtonRef = New System.Windows.Forms.ToolStripButton()
        Me.SaveButtonRef = New System.Windows.Forms.ToolStripButton()
        Me.NameTextBox1 = New System.Windows.Forms.RichTextBox()
        Me.PhoneTextBox1 = New System.Windows.Forms.RichTextBox()
        Me.AddressTextBox = New System.Windows.Forms.RichTextBox()
        Me.EmailTextBox1 = New System.Windows.Forms.RichTextBox()
        Me.CompanyTextBox = New System.Windows.Forms.RichTextBox()
        Me.RelationshipTextBox = New System.Windows.Forms.RichTextBox()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        IDLabel = New System.Windows.Forms.Label()
        lblSelfName = New System.Windows.Forms.Label()
        lblSelfStreetAddress = New System.Windows.Forms.Label()
        lblSelfCity = New System.Windows.Forms.Label()
        lblSelfState = New System.Windows.Forms.Label()
        lblSelfZip = New System.Windows.Forms.Label()
        lblSelfPhone = New System.Windows.Forms.Label()
        lblSelfEmail = New System.Windows.Forms.Label()
        lblSelfCustomField = New System.Windows.Forms.Label()
        IDLabel1 = New System.Windows.Forms.Label()
        NameLabel1 = New System.Windows.Forms.Label()
        PhoneLabel1 = New System.Windows.Forms.Label()
        AddressLabel = New System.Windows.Forms.Label()
        EmailLabel1 = New System.Windows.Forms.Label()
        CompanyLabel = New System.Windows.Forms.Label()
        RelationshipLabel = New System.Windows.Forms.Label()
        IDLabel2 = New System.Windows.Forms.Label()
        Company_NameLabel = New System.Windows.Forms.Label()
        Street_AddressLabel1 = New System.Windows.Forms.Label()
        CityLabel1 = New System.Windows.Forms.Label()
        StateLabel1 = New System.Windows.Forms.Label()
        ZipLabel1 = New System.Windows.Forms.Label()
        PhoneLabel2 = New System.Windows.Forms.Label()
        Supervisor_NameLabel = New System.Windows.Forms.Label()
        Supervisor_TitleLabel = New System.Windows.Forms.Label()
        Your_TitleLabel = New System.Windows.Forms.Label()
        Dates_EmployedLabel = New System.Windows.Forms.Label()
        Reason_for_LeavingLabel = New System.Windows.Forms.Label()
        Starting___Ending_PayLabel = New System.Windows.Forms.Label()
        Duties___AchievementsLabel = New System.Windows.Forms.Label()
        IDLabel3 = New System.Windows.Forms.Label()
        BranchLabel = New System.Windows.Forms.Label()
        Dates_ServedLabel = New System.Windows.Forms.Label()
        Type_of_DischargeLabel = New System.Windows.Forms.Label()
        Honors___AwardsLabel = New System.Windows.Forms.Label()
        IDLabel4 = New System.Windows.Forms.Label()
        School_NameLabel = New System.Windows.Forms.Label()
        LocationLabel = New System.Windows.Forms.Label()
        Dates_AttendedLabel = New System.Windows.Forms.Label()
        Graduation_DateLabel = New System.Windows.Forms.Label()
        Major___Area_of_StudyLabel = New System.Windows.Forms.Label()
        Degree_AttainedLabel = New System.Windows.Forms.Label()
        GPALabel = New System.Windows.Forms.Label()
        Honors___AwardsLabel1 = New System.Windows.Forms.Label()
        Me.ContextMenuStrip1.SuspendLayout()
        Me.MainTableLayoutPanel.SuspendLayout()
        Me.FlowLayoutPanel1.SuspendLayout()
        CType(Me.pbSelfTab, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbEmpTab, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbEduTab, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbMilTab, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbRefTab, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbSettings, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbAbout, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbExit, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlSettings.SuspendLayout()
        Me.fpanelSelf.SuspendLayout()
        CType(Me.SelfInfoBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dsSelf, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SelfInfoBindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SelfInfoBindingNavigator.SuspendLayout()
        Me.fpanelEmp.SuspendLayout()
        CType(Me.EmployersBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dsEmp, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmpBindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.EmpBindingNavigator.SuspendLayout()
        Me.fpanelEdu.SuspendLayout()
        CType(Me.EducationBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dsEdu, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EduBindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.EduBindingNavigator.SuspendLayout()
        Me.fpanelMil.SuspendLayout()
        CType(Me.MilitaryBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dsMil, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MilBindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.MilBindingNavigator.SuspendLayout()
        Me.fpanelRef.SuspendLayout()
        CType(Me.ReferencesBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dsRef, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RefBindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.RefBindingNavigator.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'IDLabel
        '
        IDLabel.AutoSize = True
        IDLabel.Location = New System.Drawing.Point(3, 0)
        IDLabel.Name = "IDLabel"
        IDLabel.Size = New System.Drawing.Size(21, 13)
        IDLabel.TabIndex = 1
        IDLabel.Text = "ID:"
        IDLabel.Visible = False
        '
        'lblSelfName
        '
        lblSelfName.AutoSize = True
        lblSelfName.Location = New System.Drawing.Point(3, 90)
        lblSelfName.Name = "lblSelfName"
        lblSelfName.Size = New System.Drawing.Size(38, 13)
        lblSelfName.TabIndex = 3
        lblSelfName.Text = "Name:"
        '
        'lblSelfStreetAddress
        '
        lblSelfStreetAddress.AutoSize = True
        lblSelfStreetAddress.Location = New System.Drawing.Point(3, 126)
        lblSelfStreetAddress.Name = "lblSelfStreetAddress"
        lblSelfStreetAddress.Size = New System.Drawing.Size(79, 13)
        lblSelfStreetAddress.TabIndex = 5
        lblSelfStreetAddress.Text = "Street Address:"
        '
        'lblSelfCity
        '
        lblSelfCity.AutoSize = True
        lblSelfCity.Location = New System.Drawing.Point(3, 162)
        lblSelfCity.Name = "lblSelfCity"
        lblSelfCity.Size = New System.Drawing.Size(27, 13)
        lblSelfCity.TabIndex = 7
        lblSelfCity.Text = "City:"
        '
        'lblSelfState
        '
        lblSelfState.AutoSize = True
        lblSelfState.Location = New System.Drawing.Point(3, 198)
        lblSelfState.Name = "lblSelfState"
        lblSelfState.Size = New System.Drawing.Size(35, 13)
        lblSelfState.TabIndex = 9
        lblSelfState.Text = "State:"
        '
        'lblSelfZip
        '
        lblSelfZip.AutoSize = True
        lblSelfZip.Location = New System.Drawing.Point(3, 234)
        lblSelfZip.Name = "lblSelfZip"
        lblSelfZip.Size = New System.Drawing.Size(25, 13)
        lblSelfZip.TabIndex = 11
        lblSelfZip.Text = "Zip:"
        '
        'lblSelfPhone
        '
        lblSelfPhone.AutoSize = True
        lblSelfPhone.Location = New System.Drawing.Point(3, 270)
        lblSelfPhone.Name = "lblSelfPhone"
        lblSelfPhone.Size = New System.Drawing.Size(41, 13)
        lblSelfPhone.TabIndex = 13
        lblSelfPhone.Text = "Phone:"
        '
        'lblSelfEmail
        '
        lblSelfEmail.AutoSize = True
        lblSelfEmail.Location = New System.Drawing.Point(3, 306)
        lblSelfEmail.Name = "lblSelfEmail"
        lblSelfEmail.Size = New System.Drawing.Size(35, 13)
        lblSelfEmail.TabIndex = 15
        lblSelfEmail.Text = "Email:"
        '
        'lblSelfCustomField
        '
        lblSelfCustomField.AutoSize = True
        lblSelfCustomField.Location = New System.Drawing.Point(3, 342)
        lblSelfCustomField.Name = "lblSelfCustomField"
        lblSelfCustomField.Size = New System.Drawing.Size(70, 13)
        lblSelfCustomField.TabIndex = 17
        lblSelfCustomField.Text = "Custom Field:"
        AddHandler lblSelfCustomField.Click, AddressOf Me.Custom_FieldLabel_Click
        '
        'IDLabel1
        '
        IDLabel1.AutoSize = True
        IDLabel1.Location = New System.Drawing.Point(3, 0)
        IDLabel1.Name = "IDLabel1"
        IDLabel1.Size = New System.Drawing.Size(21, 13)
        IDLabel1.TabIndex = 0
        IDLabel1.Text = "ID:"
        IDLabel1.Visible = False
        '
        'NameLabel1
        '
        NameLabel1.AutoSize = True
        NameLabel1.Location = New System.Drawing.Point(3, 90)
        NameLabel1.Name = "NameLabel1"
        NameLabel1.Size = New System.Drawing.Size(38, 13)
        NameLabel1.TabIndex = 2
        NameLabel1.Text = "Name:"
        '
        'PhoneLabel1
        '
        PhoneLabel1.AutoSize = True
        PhoneLabel1.Location = New System.Drawing.Point(3, 126)
        PhoneLabel1.Name = "PhoneLabel1"
        PhoneLabel1.Size = New System.Drawing.Size(41, 13)
        PhoneLabel1.TabIndex = 4
        PhoneLabel1.Text = "Phone:"
        '
        'AddressLabel
        '
        AddressLabel.AutoSize = True
        AddressLabel.Location = New System.Drawing.Point(3, 162)
        AddressLabel.Name = "AddressLabel"
        AddressLabel.Size = New System.Drawing.Size(48, 13)
        AddressLabel.TabIndex = 6
        AddressLabel.Text = "Address:"
        '
        'EmailLabel1
        '
        EmailLabel1.AutoSize = True
        EmailLabel1.Location = New System.Drawing.Point(3, 198)
        EmailLabel1.Name = "EmailLabel1"
        EmailLabel1.Size = New System.Drawing.Size(35, 13)
        EmailLabel1.TabIndex = 8
        EmailLabel1.Text = "Email:"
        '
        'CompanyLabel
        '
        CompanyLabel.AutoSize = True
        CompanyLabel.Location = New System.Drawing.Point(3, 234)
        CompanyLabel.Name = "CompanyLabel"
        CompanyLabel.Size = New System.Drawing.Size(54, 13)
        CompanyLabel.TabIndex = 10
        CompanyLabel.Text = "Company:"
        '
        'RelationshipLabel
        '
        RelationshipLabel.AutoSize = True
        RelationshipLabel.Location = New System.Drawing.Point(3, 270)
        RelationshipLabel.Name = "RelationshipLabel"
        RelationshipLabel.Size = New System.Drawing.Size(68, 13)
        RelationshipLabel.TabIndex = 12
        RelationshipLabel.Text = "Relationship:"
        '
        'IDLabel2
        '
        IDLabel2.AutoSize = True
        IDLabel2.Location = New System.Drawing.Point(3, 0)
        IDLabel2.Name = "IDLabel2"
        IDLabel2.Size = New System.Drawing.Size(21, 13)
        IDLabel2.TabIndex = 0
        IDLabel2.Text = "ID:"
        IDLabel2.Visible = False
        '
        'Company_NameLabel
        '
        Company_NameLabel.AutoSize = True
        Company_NameLabel.Location = New System.Drawing.Point(3, 90)
        Company_NameLabel.Name = "Company_NameLabel"
        Company_NameLabel.Size = New System.Drawing.Size(85, 13)
        Company_NameLabel.TabIndex = 2
        Company_NameLabel.Text = "Company Name:"
        '
        'Street_AddressLabel1
        '
        Street_AddressLabel1.AutoSize = True
        Street_AddressLabel1.Location = New System.Drawing.Point(3, 126)
        Street_AddressLabel1.Name = "Street_AddressLabel1"
        Street_AddressLabel1.Size = New System.Drawing.Size(79, 13)
        Street_AddressLabel1.TabIndex = 4
        Street_AddressLabel1.Text = "Street Address:"
        '
        'CityLabel1
        '
        CityLabel1.AutoSize = True
        CityLabel1.Location = New System.Drawing.Point(3, 162)
        CityLabel1.Name = "CityLabel1"
        CityLabel1.Size = New System.Drawing.Size(27, 13)
        CityLabel1.TabIndex = 6
        CityLabel1.Text = "City:"
        CityLabel1.Visible = False
        '
        'StateLabel1
        '
        StateLabel1.AutoSize = True
        StateLabel1.Location = New System.Drawing.Point(3, 198)
        StateLabel1.Name = "StateLabel1"
        StateLabel1.Size = New System.Drawing.Size(35, 13)
        StateLabel1.TabIndex = 8
        StateLabel1.Text = "State:"
        StateLabel1.Visible = False
        '
        'ZipLabel1
        '
        ZipLabel1.AutoSize = True
        ZipLabel1.Location = New System.Drawing.Point(3, 234)
        ZipLabel1.Name = "ZipLabel1"
        ZipLabel1.Size = New System.Drawing.Size(25, 13)
        ZipLabel1.TabIndex = 10
        ZipLabel1.Text = "Zip:"
        ZipLabel1.Visible = False
        '
        'PhoneLabel2
        '
        PhoneLabel2.AutoSize = True
        PhoneLabel2.Location = New System.Drawing.Point(3, 270)
        PhoneLabel2.Name = "PhoneLabel2"
        PhoneLabel2.Size = New System.Drawing.Size(41, 13)
        PhoneLabel2.TabIndex = 12
        PhoneLabel2.Text = "Phone:"
        '
        'Supervisor_NameLabel
        '
        Supervisor_NameLabel.AutoSize = True
        Supervisor_NameLabel.Location = New System.Drawing.Point(3, 306)
        Supervisor_NameLabel.Name = "Supervisor_NameLabel"
        Supervisor_NameLabel.Size = New System.Drawing.Size(91, 13)
        Supervisor_NameLabel.TabIndex = 14
        Supervisor_NameLabel.Text = "Supervisor Name:"
        '
        'Supervisor_TitleLabel
        '
        Supervisor_TitleLabel.AutoSize = True
        Supervisor_TitleLabel.Location = New System.Drawing.Point(3, 342)
        Supervisor_TitleLabel.Name = "Supervisor_TitleLabel"
        Supervisor_TitleLabel.Size = New System.Drawing.Size(83, 13)
        Supervisor_TitleLabel.TabIndex = 16
        Supervisor_TitleLabel.Text = "Supervisor Title:"
        '
        'Your_TitleLabel
        '
        Your_TitleLabel.AutoSize = True
        Your_TitleLabel.Location = New System.Drawing.Point(3, 378)
        Your_TitleLabel.Name = "Your_TitleLabel"
        Your_TitleLabel.Size = New System.Drawing.Size(55, 13)
        Your_TitleLabel.TabIndex = 18
        Your_TitleLabel.Text = "Your Title:"
        '
        'Dates_EmployedLabel
        '
        Dates_EmployedLabel.AutoSize = True
        Dates_EmployedLabel.Location = New System.Drawing.Point(3, 414)
        Dates_EmployedLabel.Name = "Dates_EmployedLabel"
        Dates_EmployedLabel.Size = New System.Drawing.Size(87, 13)
        Dates_EmployedLabel.TabIndex = 20
        Dates_EmployedLabel.Text = "Dates Employed:"
        '
        'Reason_for_LeavingLabel
        '
        Reason_for_LeavingLabel.AutoSize = True
        Reason_for_LeavingLabel.Location = New System.Drawing.Point(3, 450)
        Reason_for_LeavingLabel.Name = "Reason_for_LeavingLabel"
        Reason_for_LeavingLabel.Size = New System.Drawing.Size(103, 13)
        Reason_for_LeavingLabel.TabIndex = 22
        Reason_for_LeavingLabel.Text = "Reason for Leaving:"
        Reason_for_LeavingLabel.Visible = False
        '
        'Starting___Ending_PayLabel
        '
        Starting___Ending_PayLabel.AutoSize = True
        Starting___Ending_PayLabel.Location = New System.Drawing.Point(3, 486)
        Starting___Ending_PayLabel.Name = "Starting___Ending_PayLabel"
        Starting___Ending_PayLabel.Size = New System.Drawing.Size(111, 13)
        Starting___Ending_PayLabel.TabIndex = 24
        Starting___Ending_PayLabel.Text = "Starting / Ending Pay:"
        '
        'Duties___AchievementsLabel
        '
        Duties___AchievementsLabel.AutoSize = True
        Duties___AchievementsLabel.Location = New System.Drawing.Point(3, 522)
        Duties___AchievementsLabel.Name = "Duties___AchievementsLabel"
        Duties___AchievementsLabel.Size = New System.Drawing.Size(118, 13)
        Duties___AchievementsLabel.TabIndex = 26
        Duties___AchievementsLabel.Text = "Duties / Achievements:"
        '
        'IDLabel3
        '
        IDLabel3.AutoSize = True
        IDLabel3.Location = New System.Drawing.Point(3, 0)
        IDLabel3.Name = "IDLabel3"
        IDLabel3.Size = New System.Drawing.Size(21, 13)
        IDLabel3.TabIndex = 1
        IDLabel3.Text = "ID:"
        IDLabel3.Visible = False
        '
        'BranchLabel
        '
        BranchLabel.AutoSize = True
        BranchLabel.Location = New System.Drawing.Point(3, 90)
        BranchLabel.Name = "BranchLabel"
        BranchLabel.Size = New System.Drawing.Size(44, 13)
        BranchLabel.TabIndex = 3
        BranchLabel.Text = "Branch:"
        '
        'Dates_ServedLabel
        '
        Dates_ServedLabel.AutoSize = True
        Dates_ServedLabel.Location = New System.Drawing.Point(3, 126)
        Dates_ServedLabel.Name = "Dates_ServedLabel"
        Dates_ServedLabel.Size = New System.Drawing.Size(75, 13)
        Dates_ServedLabel.TabIndex = 5
        Dates_ServedLabel.Text = "Dates Served:"
        '
        'Type_of_DischargeLabel
        '
        Type_of_DischargeLabel.AutoSize = True
        Type_of_DischargeLabel.Location = New System.Drawing.Point(3, 162)
        Type_of_DischargeLabel.Name = "Type_of_DischargeLabel"
        Type_of_DischargeLabel.Size = New System.Drawing.Size(97, 13)
        Type_of_DischargeLabel.TabIndex = 7
        Type_of_DischargeLabel.Text = "Type of Discharge:"
        '
        'Honors___AwardsLabel
        '
        Honors___AwardsLabel.AutoSize = True
        Honors___AwardsLabel.Location = New System.Drawing.Point(3, 198)
        Honors___AwardsLabel.Name = "Honors___AwardsLabel"
        Honors___AwardsLabel.Size = New System.Drawing.Size(90, 13)
        Honors___AwardsLabel.TabIndex = 9
        Honors___AwardsLabel.Text = "Honors / Awards:"
        '
        'IDLabel4
        '
        IDLabel4.AutoSize = True
        IDLabel4.Location = New System.Drawing.Point(3, 0)
        IDLabel4.Name = "IDLabel4"
        IDLabel4.Size = New System.Drawing.Size(21, 13)
        IDLabel4.TabIndex = 1
        IDLabel4.Text = "ID:"
        IDLabel4.Visible = False
        '
        'School_NameLabel
        '
        School_NameLabel.AutoSize = True
        School_NameLabel.Location = New System.Drawing.Point(3, 90)
        School_NameLabel.Name = "School_NameLabel"
        School_NameLabel.Size = New System.Drawing.Size(74, 13)
        School_NameLabel.TabIndex = 3
        School_NameLabel.Text = "School Name:"
        '
        'LocationLabel
        '
        LocationLabel.AutoSize = True
        LocationLabel.Location = New System.Drawing.Point(3, 126)
        LocationLabel.Name = "LocationLabel"
        LocationLabel.Size = New System.Drawing.Size(51, 13)
        LocationLabel.TabIndex = 5
        LocationLabel.Text = "Location:"
        '
        'Dates_AttendedLabel
        '
        Dates_AttendedLabel.AutoSize = True
        Dates_AttendedLabel.Location = New System.Drawing.Point(3, 162)
        Dates_AttendedLabel.Name = "Dates_AttendedLabel"
        Dates_AttendedLabel.Size = New System.Drawing.Size(84, 13)
        Dates_AttendedLabel.TabIndex = 7
        Dates_AttendedLabel.Text = "Dates Attended:"
        '
        'Graduation_DateLabel
        '
        Graduation_DateLabel.AutoSize = True
        Graduation_DateLabel.Location = New System.Drawing.Point(3, 198)
        Graduation_DateLabel.Name = "Graduation_DateLabel"
        Graduation_DateLabel.Size = New System.Drawing.Size(88, 13)
        Graduation_DateLabel.TabIndex = 9
        Graduation_DateLabel.Text = "Graduation Date:"
        '
        'Major___Area_of_StudyLabel
        '
        Major___Area_of_StudyLabel.AutoSize = True
        Major___Area_of_StudyLabel.Location = New System.Drawing.Point(3, 234)
        Major___Area_of_StudyLabel.Name = "Major___Area_of_StudyLabel"
        Major___Area_of_StudyLabel.Size = New System.Drawing.Size(111, 13)
        Major___Area_of_StudyLabel.TabIndex = 11
        Major___Area_of_StudyLabel.Text = "Major / Area of Study:"
        '
        'Degree_AttainedLabel
        '
        Degree_AttainedLabel.AutoSize = True
        Degree_AttainedLabel.Location = New System.Drawing.Point(3, 270)
        Degree_AttainedLabel.Name = "Degree_AttainedLabel"
        Degree_AttainedLabel.Size = New System.Drawing.Size(87, 13)
        Degree_AttainedLabel.TabIndex = 13
        Degree_AttainedLabel.Text = "Degree Attained:"
        '
        'GPALabel
        '
        GPALabel.AutoSize = True
        GPALabel.Location = New System.Drawing.Point(3, 306)
        GPALabel.Name = "GPALabel"
        GPALabel.Size = New System.Drawing.Size(32, 13)
        GPALabel.TabIndex = 15
        GPALabel.Text = "GPA:"
        '
        'Honors___AwardsLabel1
        '
        Honors___AwardsLabel1.AutoSize = True
        Honors___AwardsLabel1.Location = New System.Drawing.Point(3, 342)
        Honors___AwardsLabel1.Name = "Honors___AwardsLabel1"
        Honors___AwardsLabel1.Size = New System.Drawing.Size(90, 13)
        Honors___AwardsLabel1.TabIndex = 17
        Honors___AwardsLabel1.Text = "Honors / Awards:"
        '
        'ContextMenuStrip1
        '
        Me.ContextMenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.AboutToolStripMenuItem, Me.HelpToolStripMenuItem, Me.CustomizeInterfaceToolStripMenuItem})
        Me.ContextMenuStrip1.Name = "ContextMenuStrip1"
        Me.ContextMenuStrip1.Size = New System.Drawing.Size(188, 70)
        '
        'AboutToolStripMenuItem
        '
        Me.AboutToolStripMenuItem.Name = "AboutToolStripMenuItem"
        Me.AboutToolStripMenuItem.Size = New System.Drawing.Size(116, 22)
        Me.AboutToolStripMenuItem.Text = "About..."
        '
        'HelpToolStripMenuItem
        '
        Me.HelpToolStripMenuItem.Name = "HelpToolStripMenuItem"
        Me.HelpToolStripMenuItem.Size = New System.Drawing.Size(116, 22)
        Me.HelpToolStripMenuItem.Text = "Help"
        '
        'CustomizeInterfaceToolStripMenuItem
        '
        Me.CustomizeInterfaceToolStripMenuItem.Name = "CustomizeInterfaceToolStripMenuItem"
        Me.CustomizeInterfaceToolStripMenuItem.Size = New System.Drawing.Size(187, 22)
        Me.CustomizeInterfaceToolStripMenuItem.Text = "Customize Interface..."
        '
        'MainTableLayoutPanel
        '
        Me.MainTableLayoutPanel.AutoScroll = True
        Me.MainTableLayoutPanel.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.MainTableLayoutPanel.BackColor = System.Drawing.Color.FromArgb(CType(CType(110, Byte), Integer), CType(CType(130, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.MainTableLayoutPanel.ColumnCount = 7
        Me.MainTableLayoutPanel.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 99.0!))
        Me.MainTableLayoutPanel.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.MainTableLayoutPanel.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.MainTableLayoutPanel.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.MainTableLayoutPanel.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.MainTableLayoutPanel.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.MainTableLayoutPanel.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.MainTableLayoutPanel.Controls.Add(Me.FlowLayoutPanel1, 0, 0)
        Me.MainTableLayoutPanel.Controls.Add(Me.pnlSettings, 1, 0)
        Me.MainTableLayoutPanel.Controls.Add(Me.fpanelSelf, 2, 0)
        Me.MainTableLayoutPanel.Controls.Add(Me.fpanelEmp, 3, 0)
        Me.MainTableLayoutPanel.Controls.Add(Me.fpanelEdu, 4, 0)
        Me.MainTableLayoutPanel.Controls.Add(Me.fpanelMil, 5, 0)
        Me.MainTableLayoutPanel.Controls.Add(Me.fpanelRef, 6, 0)
        Me.MainTableLayoutPanel.Controls.Add(Me.PictureBox1, 0, 1)
        Me.MainTableLayoutPanel.Dock = System.Windows.Forms.DockStyle.Fill
        Me.MainTableLayoutPanel.Location = New System.Drawing.Point(0, 0)
        Me.MainTableLayoutPanel.Name = "MainTableLayoutPanel"
        Me.MainTableLayoutPanel.RowCount = 2
        Me.MainTableLayoutPanel.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.MainTableLayoutPanel.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 0.0!))
        Me.MainTableLayoutPanel.Size = New System.Drawing.Size(908, 427)
        Me.MainTableLayoutPanel.TabIndex = 8
        '
        'FlowLayoutPanel1
        '
        Me.FlowLayoutPanel1.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.FlowLayoutPanel1.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(90, Byte), Integer))
        Me.FlowLayoutPanel1.BackgroundImage = My.Resources.Resources.menu_01
        Me.FlowLayoutPanel1.Controls.Add(Me.pbSelfTab)
        Me.FlowLayoutPanel1.Controls.Add(Me.pbEmpTab)
        Me.FlowLayoutPanel1.Controls.Add(Me.pbEduTab)
        Me.FlowLayoutPanel1.Controls.Add(Me.pbMilTab)
        Me.FlowLayoutPanel1.Controls.Add(Me.pbRefTab)
        Me.FlowLayoutPanel1.Controls.Add(Me.pbSettings)
        Me.FlowLayoutPanel1.Controls.Add(Me.pbAbout)
        Me.FlowLayoutPanel1.Controls.Add(Me.pbExit)
        Me.FlowLayoutPanel1.Controls.Add(Me.chkSelfEdit)
        Me.FlowLayoutPanel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.FlowLayoutPanel1.FlowDirection = System.Windows.Forms.FlowDirection.TopDown
        Me.FlowLayoutPanel1.Location = New System.Drawing.Point(0, 0)
        Me.FlowLayoutPanel1.Margin = New System.Windows.Forms.Padding(0)
        Me.FlowLayoutPanel1.Name = "FlowLayoutPanel1"
        Me.FlowLayoutPanel1.Size = New System.Drawing.Size(99, 396)
        Me.FlowLayoutPanel1.TabIndex = 8
        '
        'pbSelfTab
        '
        Me.pbSelfTab.Image = My.Resources.Resources.btn_self01
        Me.pbSelfTab.Location = New System.Drawing.Point(8, 25)
        Me.pbSelfTab.Margin = New System.Windows.Forms.Padding(8, 25, 3, 0)
        Me.pbSelfTab.Name = "pbSelfTab"
        Me.pbSelfTab.Size = New System.Drawing.Size(82, 26)
        Me.pbSelfTab.TabIndex = 3
        Me.pbSelfTab.TabStop = False
        '
        'pbEmpTab
        '
        Me.pbEmpTab.Image = My.Resources.Resources.btn_emp0
        Me.pbEmpTab.Location = New System.Drawing.Point(8, 62)
        Me.pbEmpTab.Margin = New System.Windows.Forms.Padding(8, 11, 3, 0)
        Me.pbEmpTab.Name = "pbEmpTab"
        Me.pbEmpTab.Size = New System.Drawing.Size(82, 26)
        Me.pbEmpTab.TabIndex = 7
        Me.pbEmpTab.TabStop = False
        '
        'pbEduTab
        '
        Me.pbEduTab.Image = My.Resources.Resources.btn_edu0
        Me.pbEduTab.Location = New System.Drawing.Point(8, 97)
        Me.pbEduTab.Margin = New System.Windows.Forms.Padding(8, 9, 3, 0)
        Me.pbEduTab.Name = "pbEduTab"
        Me.pbEduTab.Size = New System.Drawing.Size(82, 26)
        Me.pbEduTab.TabIndex = 5
        Me.pbEduTab.TabStop = False
        '
        'pbMilTab
        '
        Me.pbMilTab.Image = My.Resources.Resources.btn_mil0
        Me.pbMilTab.Location = New System.Drawing.Point(8, 133)
        Me.pbMilTab.Margin = New System.Windows.Forms.Padding(8, 10, 3, 0)
        Me.pbMilTab.Name = "pbMilTab"
        Me.pbMilTab.Size = New System.Drawing.Size(82, 26)
        Me.pbMilTab.TabIndex = 4
        Me.pbMilTab.TabStop = False
        '
        'pbRefTab
        '
        Me.pbRefTab.Image = My.Resources.Resources.btn_ref0
        Me.pbRefTab.Location = New System.Drawing.Point(8, 168)
        Me.pbRefTab.Margin = New System.Windows.Forms.Padding(8, 9, 3, 0)
        Me.pbRefTab.Name = "pbRefTab"
        Me.pbRefTab.Size = New System.Drawing.Size(82, 26)
        Me.pbRefTab.TabIndex = 6
        Me.pbRefTab.TabStop = False
        '
        'pbSettings
        '
        Me.pbSettings.Image = My.Resources.Resources.btn_settings0
        Me.pbSettings.Location = New System.Drawing.Point(8, 238)
        Me.pbSettings.Margin = New System.Windows.Forms.Padding(8, 44, 0, 0)
        Me.pbSettings.Name = "pbSettings"
        Me.pbSettings.Size = New System.Drawing.Size(82, 26)
        Me.pbSettings.TabIndex = 11
        Me.pbSettings.TabStop = False
        '
        'pbAbout
        '
        Me.pbAbout.Image = My.Resources.Resources.btn_help0
        Me.pbAbout.Location = New System.Drawing.Point(8, 273)
        Me.pbAbout.Margin = New System.Windows.Forms.Padding(8, 9, 0, 0)
        Me.pbAbout.Name = "pbAbout"
        Me.pbAbout.Size = New System.Drawing.Size(82, 26)
        Me.pbAbout.TabIndex = 21
        Me.pbAbout.TabStop = False
        '
        'pbExit
        '
        Me.pbExit.Image = My.Resources.Resources.btn_exit01
        Me.pbExit.Location = New System.Drawing.Point(8, 306)
        Me.pbExit.Margin = New System.Windows.Forms.Padding(8, 7, 0, 0)
        Me.pbExit.Name = "pbExit"
        Me.pbExit.Size = New System.Drawing.Size(82, 27)
        Me.pbExit.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pbExit.TabIndex = 10
        Me.pbExit.TabStop = False
        '
        'chkSelfEdit
        '
        Me.chkSelfEdit.Appearance = System.Windows.Forms.Appearance.Button
        Me.chkSelfEdit.BackColor = System.Drawing.Color.DarkGray
        Me.chkSelfEdit.Checked = True
        Me.chkSelfEdit.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkSelfEdit.Location = New System.Drawing.Point(6, 349)
        Me.chkSelfEdit.Margin = New System.Windows.Forms.Padding(6, 16, 3, 3)
        Me.chkSelfEdit.Name = "chkSelfEdit"
        Me.chkSelfEdit.Size = New System.Drawing.Size(85, 36)
        Me.chkSelfEdit.TabIndex = 20
        Me.chkSelfEdit.Text = "Switch to App Mode"
        Me.chkSelfEdit.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.chkSelfEdit.UseVisualStyleBackColor = False
        '
        'pnlSettings
        '
        Me.pnlSettings.BackColor = System.Drawing.Color.FromArgb(CType(CType(110, Byte), Integer), CType(CType(130, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.pnlSettings.Controls.Add(Me.Label2)
        Me.pnlSettings.Controls.Add(Me.radioTextNormal)
        Me.pnlSettings.Controls.Add(Me.radioTextLarge)
        Me.pnlSettings.Controls.Add(Me.chkTopMost)
        Me.pnlSettings.Controls.Add(Me.btnUpdate)
        Me.pnlSettings.Controls.Add(Me.linkLabelPayPal)
        Me.pnlSettings.Controls.Add(Me.chkCopyField)
        Me.pnlSettings.FlowDirection = System.Windows.Forms.FlowDirection.TopDown
        Me.pnlSettings.Location = New System.Drawing.Point(102, 3)
        Me.pnlSettings.Name = "pnlSettings"
        Me.pnlSettings.Size = New System.Drawing.Size(124, 395)
        Me.pnlSettings.TabIndex = 9
        Me.pnlSettings.Visible = False
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(13, 20)
        Me.Label2.Margin = New System.Windows.Forms.Padding(13, 20, 3, 0)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(83, 13)
        Me.Label2.TabIndex = 13
        Me.Label2.Text = "Text box height:"
        '
        'radioTextNormal
        '
        Me.radioTextNormal.AutoSize = True
        Me.radioTextNormal.Checked = True
        Me.radioTextNormal.Location = New System.Drawing.Point(27, 36)
        Me.radioTextNormal.Margin = New System.Windows.Forms.Padding(27, 3, 3, 3)
        Me.radioTextNormal.Name = "radioTextNormal"
        Me.radioTextNormal.Size = New System.Drawing.Size(135, 17)
        Me.radioTextNormal.TabIndex = 8
        Me.radioTextNormal.TabStop = True
        Me.radioTextNormal.Text = "Normal (20 pixel height)"
        Me.radioTextNormal.UseVisualStyleBackColor = True
        '
        'radioTextLarge
        '
        Me.radioTextLarge.AutoSize = True
        Me.radioTextLarge.Location = New System.Drawing.Point(27, 59)
        Me.radioTextLarge.Margin = New System.Windows.Forms.Padding(27, 3, 3, 12)
        Me.radioTextLarge.Name = "radioTextLarge"
        Me.radioTextLarge.Size = New System.Drawing.Size(129, 17)
        Me.radioTextLarge.TabIndex = 9
        Me.radioTextLarge.Text = "Large (25 pixel height)"
        Me.radioTextLarge.UseVisualStyleBackColor = True
        '
        'chkTopMost
        '
        Me.chkTopMost.AutoSize = True
        Me.chkTopMost.Checked = True
        Me.chkTopMost.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkTopMost.Location = New System.Drawing.Point(13, 91)
        Me.chkTopMost.Margin = New System.Windows.Forms.Padding(13, 3, 3, 3)
        Me.chkTopMost.Name = "chkTopMost"
        Me.chkTopMost.Size = New System.Drawing.Size(96, 17)
        Me.chkTopMost.TabIndex = 9
        Me.chkTopMost.Text = "Always on Top"
        Me.chkTopMost.UseVisualStyleBackColor = True
        '
        'btnUpdate
        '
        Me.btnUpdate.Location = New System.Drawing.Point(13, 114)
        Me.btnUpdate.Margin = New System.Windows.Forms.Padding(13, 3, 3, 3)
        Me.btnUpdate.Name = "btnUpdate"
        Me.btnUpdate.Size = New System.Drawing.Size(121, 23)
        Me.btnUpdate.TabIndex = 15
        Me.btnUpdate.Text = "Check for Updates"
        Me.btnUpdate.UseVisualStyleBackColor = True
        '
        'linkLabelPayPal
        '
        Me.linkLabelPayPal.Cursor = System.Windows.Forms.Cursors.Hand
        Me.linkLabelPayPal.Image = My.Resources.Resources.btn_buynow
        Me.linkLabelPayPal.Location = New System.Drawing.Point(34, 278)
        Me.linkLabelPayPal.Margin = New System.Windows.Forms.Padding(34, 138, 3, 8)
        Me.linkLabelPayPal.Name = "linkLabelPayPal"
        Me.linkLabelPayPal.Size = New System.Drawing.Size(200, 105)
        Me.linkLabelPayPal.TabIndex = 14
        Me.linkLabelPayPal.TabStop = True
        Me.linkLabelPayPal.Text = "Buy Full Version (only $2.99 with PayPal)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "***More featues and regular updates***"
        Me.linkLabelPayPal.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.linkLabelPayPal.VisitedLinkColor = System.Drawing.Color.Blue
        '
        'chkCopyField
        '
        Me.chkCopyField.Location = New System.Drawing.Point(240, 3)
        Me.chkCopyField.Name = "chkCopyField"
        Me.chkCopyField.Size = New System.Drawing.Size(181, 17)
        Me.chkCopyField.TabIndex = 12
        Me.chkCopyField.Text = "Left-click copies text to clipboard"
        Me.chkCopyField.UseVisualStyleBackColor = True
        Me.chkCopyField.Visible = False
        '
        'fpanelSelf
        '
        Me.fpanelSelf.AutoScroll = True
        Me.fpanelSelf.AutoSize = True
        Me.fpanelSelf.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.fpanelSelf.BackColor = System.Drawing.Color.FromArgb(CType(CType(110, Byte), Integer), CType(CType(130, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.fpanelSelf.Controls.Add(IDLabel)
        Me.fpanelSelf.Controls.Add(Me.IDTextBox)
        Me.fpanelSelf.Controls.Add(Me.SelfInfoBindingNavigator)
        Me.fpanelSelf.Controls.Add(lblSelfName)
        Me.fpanelSelf.Controls.Add(Me.txtSelfName)
        Me.fpanelSelf.Controls.Add(lblSelfStreetAddress)
        Me.fpanelSelf.Controls.Add(Me.txtSelfStreetAddress)
        Me.fpanelSelf.Controls.Add(lblSelfCity)
        Me.fpanelSelf.Controls.Add(Me.txtSelfCity)
        Me.fpanelSelf.Controls.Add(lblSelfState)
        Me.fpanelSelf.Controls.Add(Me.txtSelfState)
        Me.fpanelSelf.Controls.Add(lblSelfZip)
        Me.fpanelSelf.Controls.Add(Me.txtSelfZip)
        Me.fpanelSelf.Controls.Add(lblSelfPhone)
        Me.fpanelSelf.Controls.Add(Me.txtSelfPhone)
        Me.fpanelSelf.Controls.Add(lblSelfEmail)
        Me.fpanelSelf.Controls.Add(Me.txtSelfEmail)
        Me.fpanelSelf.Controls.Add(lblSelfCustomField)
        Me.fpanelSelf.Controls.Add(Me.txtSelfCustomField)
        Me.fpanelSelf.FlowDirection = System.Windows.Forms.FlowDirection.TopDown
        Me.fpanelSelf.Location = New System.Drawing.Point(232, 3)
        Me.fpanelSelf.Name = "fpanelSelf"
        Me.fpanelSelf.Size = New System.Drawing.Size(276, 398)
        Me.fpanelSelf.TabIndex = 10
        Me.fpanelSelf.WrapContents = False
        '
        'IDTextBox
        '
        Me.IDTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SelfInfoBindingSource, "ID", True))
        Me.IDTextBox.Location = New System.Drawing.Point(3, 16)
        Me.IDTextBox.Name = "IDTextBox"
        Me.IDTextBox.Size = New System.Drawing.Size(100, 20)
        Me.IDTextBox.TabIndex = 2
        Me.IDTextBox.Text = ""
        Me.IDTextBox.Visible = False
        '
        'SelfInfoBindingSource
        '
        Me.SelfInfoBindingSource.DataMember = "Self Info"
        Me.SelfInfoBindingSource.DataSource = Me.dsSelf
        '
        'dsSelf
        '
        Me.dsSelf.DataSetName = "dsSelf"
        Me.dsSelf.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'SelfInfoBindingNavigator
        '
        Me.SelfInfoBindingNavigator.AddNewItem = Me.AddButtonSelf
        Me.SelfInfoBindingNavigator.BindingSource = Me.SelfInfoBindingSource
        Me.SelfInfoBindingNavigator.CanOverflow = False
        Me.SelfInfoBindingNavigator.CountItem = Me.CountSelf
        Me.SelfInfoBindingNavigator.CountItemFormat = "of 0"
        Me.SelfInfoBindingNavigator.DeleteItem = Me.DeleteButtonSelf
        Me.SelfInfoBindingNavigator.Dock = System.Windows.Forms.DockStyle.None
        Me.SelfInfoBindingNavigator.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.SelfInfoBindingNavigator.ImageScalingSize = New System.Drawing.Size(32, 32)
        Me.SelfInfoBindingNavigator.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.SelfInfoBindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MoveFirstButtonSelf, Me.MovePreviousButtonSelf, Me.PositionSelf, Me.CountSelf, Me.MoveNextButtonSelf, Me.MoveLastButtonSelf, Me.AddButtonSelf, Me.DeleteButtonSelf, Me.SaveButtonSelf})
        Me.SelfInfoBindingNavigator.LayoutStyle = System.Windows.Forms.ToolStripLayoutStyle.HorizontalStackWithOverflow
        Me.SelfInfoBindingNavigator.Location = New System.Drawing.Point(0, 39)
        Me.SelfInfoBindingNavigator.Margin = New System.Windows.Forms.Padding(0, 0, 0, 12)
        Me.SelfInfoBindingNavigator.MoveFirstItem = Me.MoveFirstButtonSelf
        Me.SelfInfoBindingNavigator.MoveLastItem = Me.MoveLastButtonSelf
        Me.SelfInfoBindingNavigator.MoveNextItem = Me.MoveNextButtonSelf
        Me.SelfInfoBindingNavigator.MovePreviousItem = Me.MovePreviousButtonSelf
        Me.SelfInfoBindingNavigator.Name = "SelfInfoBindingNavigator"
        Me.SelfInfoBindingNavigator.Padding = New System.Windows.Forms.Padding(0)
        Me.SelfInfoBindingNavigator.PositionItem = Me.PositionSelf
        Me.SelfInfoBindingNavigator.RenderMode = System.Windows.Forms.ToolStripRenderMode.System
        Me.SelfInfoBindingNavigator.Size = New System.Drawing.Size(276, 39)
        Me.SelfInfoBindingNavigator.TabIndex = 10
        '
        'AddButtonSelf
        '
        Me.AddButtonSelf.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.AddButtonSelf.Image = CType(resources.GetObject("AddButtonSelf.Image"), System.Drawing.Image)
        Me.AddButtonSelf.Name = "AddButtonSelf"
        Me.AddButtonSelf.RightToLeftAutoMirrorImage = True
        Me.AddButtonSelf.Size = New System.Drawing.Size(36, 36)
        Me.AddButtonSelf.Text = "Add new"
        '
        'CountSelf
        '
        Me.CountSelf.AutoSize = False
        Me.CountSelf.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.CountSelf.Name = "CountSelf"
        Me.CountSelf.Size = New System.Drawing.Size(0, 0)
        Me.CountSelf.Text = "of 0"
        Me.CountSelf.ToolTipText = "Total number of items"
        '
        'DeleteButtonSelf
        '
        Me.DeleteButtonSelf.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.DeleteButtonSelf.Image = My.Resources.Resources.btn_delete
        Me.DeleteButtonSelf.Name = "DeleteButtonSelf"
        Me.DeleteButtonSelf.RightToLeftAutoMirrorImage = True
        Me.DeleteButtonSelf.Size = New System.Drawing.Size(36, 36)
        Me.DeleteButtonSelf.Text = "Delete"
        '
        'MoveFirstButtonSelf
        '
        Me.MoveFirstButtonSelf.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.MoveFirstButtonSelf.Image = My.Resources.Resources.btn_first
        Me.MoveFirstButtonSelf.Name = "MoveFirstButtonSelf"
        Me.MoveFirstButtonSelf.RightToLeftAutoMirrorImage = True
        Me.MoveFirstButtonSelf.Size = New System.Drawing.Size(36, 36)
        Me.MoveFirstButtonSelf.Text = "Move first"
        '
        'MovePreviousButtonSelf
        '
        Me.MovePreviousButtonSelf.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.MovePreviousButtonSelf.Image = My.Resources.Resources.btn_previous
        Me.MovePreviousButtonSelf.Name = "MovePreviousButtonSelf"
        Me.MovePreviousButtonSelf.RightToLeftAutoMirrorImage = True
        Me.MovePreviousButtonSelf.Size = New System.Drawing.Size(36, 36)
        Me.MovePreviousButtonSelf.Text = "Move previous"
        '
        'PositionSelf
        '
        Me.PositionSelf.AccessibleName = "Position"
        Me.PositionSelf.AutoSize = False
        Me.PositionSelf.BackColor = System.Drawing.Color.FromArgb(CType(CType(90, Byte), Integer), CType(CType(150, Byte), Integer), CType(CType(210, Byte), Integer))
        Me.PositionSelf.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.PositionSelf.Font = New System.Drawing.Font("Segoe UI Semibold", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PositionSelf.Name = "PositionSelf"
        Me.PositionSelf.Size = New System.Drawing.Size(20, 26)
        Me.PositionSelf.Text = "0"
        Me.PositionSelf.TextBoxTextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.PositionSelf.ToolTipText = "Current position"
        '
        'MoveNextButtonSelf
        '
        Me.MoveNextButtonSelf.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.MoveNextButtonSelf.Image = My.Resources.Resources.btn_next
        Me.MoveNextButtonSelf.Name = "MoveNextButtonSelf"
        Me.MoveNextButtonSelf.RightToLeftAutoMirrorImage = True
        Me.MoveNextButtonSelf.Size = New System.Drawing.Size(36, 36)
        Me.MoveNextButtonSelf.Text = "Move next"
        '
        'MoveLastButtonSelf
        '
        Me.MoveLastButtonSelf.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.MoveLastButtonSelf.Image = My.Resources.Resources.btn_last
        Me.MoveLastButtonSelf.Name = "MoveLastButtonSelf"
        Me.MoveLastButtonSelf.RightToLeftAutoMirrorImage = True
        Me.MoveLastButtonSelf.Size = New System.Drawing.Size(36, 36)
        Me.MoveLastButtonSelf.Text = "Move last"
        '
        'SaveButtonSelf
        '
        Me.SaveButtonSelf.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.SaveButtonSelf.Image = My.Resources.Resources.btn_save
        Me.SaveButtonSelf.Name = "SaveButtonSelf"
        Me.SaveButtonSelf.Size = New System.Drawing.Size(36, 36)
        Me.SaveButtonSelf.Text = "Save Data"
        '
        'txtSelfName
        '
        Me.txtSelfName.AllowDrop = True
        Me.txtSelfName.BackColor = System.Drawing.Color.White
        Me.txtSelfName.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SelfInfoBindingSource, "Name", True))
        Me.txtSelfName.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtSelfName.Location = New System.Drawing.Point(3, 103)
        Me.txtSelfName.Margin = New System.Windows.Forms.Padding(3, 0, 3, 3)
        Me.txtSelfName.MaxLength = 128
        Me.txtSelfName.Multiline = False
        Me.txtSelfName.Name = "txtSelfName"
        Me.txtSelfName.Size = New System.Drawing.Size(265, 20)
        Me.txtSelfName.TabIndex = 4
        Me.txtSelfName.Text = ""
        '
        'txtSelfStreetAddress
        '
        Me.txtSelfStreetAddress.BackColor = System.Drawing.Color.White
        Me.txtSelfStreetAddress.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SelfInfoBindingSource, "Street Address", True))
        Me.txtSelfStreetAddress.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtSelfStreetAddress.Location = New System.Drawing.Point(3, 139)
        Me.txtSelfStreetAddress.Margin = New System.Windows.Forms.Padding(3, 0, 3, 3)
        Me.txtSelfStreetAddress.MaxLength = 512
        Me.txtSelfStreetAddress.Multiline = False
        Me.txtSelfStreetAddress.Name = "txtSelfStreetAddress"
        Me.txtSelfStreetAddress.Size = New System.Drawing.Size(265, 20)
        Me.txtSelfStreetAddress.TabIndex = 6
        Me.txtSelfStreetAddress.Text = ""
        '
        'txtSelfCity
        '
        Me.txtSelfCity.BackColor = System.Drawing.Color.White
        Me.txtSelfCity.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SelfInfoBindingSource, "City", True))
        Me.txtSelfCity.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtSelfCity.Location = New System.Drawing.Point(3, 175)
        Me.txtSelfCity.Margin = New System.Windows.Forms.Padding(3, 0, 3, 3)
        Me.txtSelfCity.MaxLength = 512
        Me.txtSelfCity.Multiline = False
        Me.txtSelfCity.Name = "txtSelfCity"
        Me.txtSelfCity.Size = New System.Drawing.Size(265, 20)
        Me.txtSelfCity.TabIndex = 8
        Me.txtSelfCity.Text = ""
        '
        'txtSelfState
        '
        Me.txtSelfState.BackColor = System.Drawing.Color.White
        Me.txtSelfState.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SelfInfoBindingSource, "State", True))
        Me.txtSelfState.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtSelfState.Location = New System.Drawing.Point(3, 211)
        Me.txtSelfState.Margin = New System.Windows.Forms.Padding(3, 0, 3, 3)
        Me.txtSelfState.MaxLength = 128
        Me.txtSelfState.Multiline = False
        Me.txtSelfState.Name = "txtSelfState"
        Me.txtSelfState.Size = New System.Drawing.Size(265, 20)
        Me.txtSelfState.TabIndex = 10
        Me.txtSelfState.Text = ""
        '
        'txtSelfZip
        '
        Me.txtSelfZip.BackColor = System.Drawing.Color.White
        Me.txtSelfZip.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SelfInfoBindingSource, "Zip", True))
        Me.txtSelfZip.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtSelfZip.Location = New System.Drawing.Point(3, 247)
        Me.txtSelfZip.Margin = New System.Windows.Forms.Padding(3, 0, 3, 3)
        Me.txtSelfZip.MaxLength = 128
        Me.txtSelfZip.Multiline = False
        Me.txtSelfZip.Name = "txtSelfZip"
        Me.txtSelfZip.Size = New System.Drawing.Size(265, 20)
        Me.txtSelfZip.TabIndex = 12
        Me.txtSelfZip.Text = ""
        '
        'txtSelfPhone
        '
        Me.txtSelfPhone.BackColor = System.Drawing.Color.White
        Me.txtSelfPhone.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SelfInfoBindingSource, "Phone", True))
        Me.txtSelfPhone.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtSelfPhone.Location = New System.Drawing.Point(3, 283)
        Me.txtSelfPhone.Margin = New System.Windows.Forms.Padding(3, 0, 3, 3)
        Me.txtSelfPhone.MaxLength = 128
        Me.txtSelfPhone.Multiline = False
        Me.txtSelfPhone.Name = "txtSelfPhone"
        Me.txtSelfPhone.Size = New System.Drawing.Size(265, 20)
        Me.txtSelfPhone.TabIndex = 14
        Me.txtSelfPhone.Text = ""
        '
        'txtSelfEmail
        '
        Me.txtSelfEmail.BackColor = System.Drawing.Color.White
        Me.txtSelfEmail.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SelfInfoBindingSource, "Email", True))
        Me.txtSelfEmail.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtSelfEmail.Location = New System.Drawing.Point(3, 319)
        Me.txtSelfEmail.Margin = New System.Windows.Forms.Padding(3, 0, 3, 3)
        Me.txtSelfEmail.MaxLength = 128
        Me.txtSelfEmail.Multiline = False
        Me.txtSelfEmail.Name = "txtSelfEmail"
        Me.txtSelfEmail.Size = New System.Drawing.Size(265, 20)
        Me.txtSelfEmail.TabIndex = 16
        Me.txtSelfEmail.Text = ""
        '
        'txtSelfCustomField
        '
        Me.txtSelfCustomField.BackColor = System.Drawing.Color.White
        Me.txtSelfCustomField.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SelfInfoBindingSource, "Custom Field", True))
        Me.txtSelfCustomField.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtSelfCustomField.Location = New System.Drawing.Point(3, 355)
        Me.txtSelfCustomField.Margin = New System.Windows.Forms.Padding(3, 0, 3, 3)
        Me.txtSelfCustomField.Name = "txtSelfCustomField"
        Me.txtSelfCustomField.Size = New System.Drawing.Size(265, 40)
        Me.txtSelfCustomField.TabIndex = 18
        Me.txtSelfCustomField.Text = ""
        Me.ToolTip1.SetToolTip(Me.txtSelfCustomField, "Copy to Clipboard")
        '
        'fpanelEmp
        '
        Me.fpanelEmp.AutoScroll = True
        Me.fpanelEmp.AutoSize = True
        Me.fpanelEmp.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.fpanelEmp.BackColor = System.Drawing.Color.FromArgb(CType(CType(110, Byte), Integer), CType(CType(130, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.fpanelEmp.Controls.Add(IDLabel2)
        Me.fpanelEmp.Controls.Add(Me.IDTextBox2)
        Me.fpanelEmp.Controls.Add(Me.EmpBindingNavigator)
        Me.fpanelEmp.Controls.Add(Company_NameLabel)
        Me.fpanelEmp.Controls.Add(Me.txtEmpCompanyName)
        Me.fpanelEmp.Controls.Add(Street_AddressLabel1)
        Me.fpanelEmp.Controls.Add(Me.txtEmpStreetAddress)
        Me.fpanelEmp.Controls.Add(CityLabel1)
        Me.fpanelEmp.Controls.Add(Me.txtEmpCity)
        Me.fpanelEmp.Controls.Add(StateLabel1)
        Me.fpanelEmp.Controls.Add(Me.txtEmpState)
        Me.fpanelEmp.Controls.Add(ZipLabel1)
        Me.fpanelEmp.Controls.Add(Me.txtEmpZip)
        Me.fpanelEmp.Controls.Add(PhoneLabel2)
        Me.fpanelEmp.Controls.Add(Me.txtEmpPhone)
        Me.fpanelEmp.Controls.Add(Supervisor_NameLabel)
        Me.fpanelEmp.Controls.Add(Me.txtEmpSupervisorName)
        Me.fpanelEmp.Controls.Add(Supervisor_TitleLabel)
        Me.fpanelEmp.Controls.Add(Me.txtEmpSupervisorTitle)
        Me.fpanelEmp.Controls.Add(Your_TitleLabel)
        Me.fpanelEmp.Controls.Add(Me.txtEmpYourTitle)
        Me.fpanelEmp.Controls.Add(Dates_EmployedLabel)
        Me.fpanelEmp.Controls.Add(Me.txtEmpDatesEmployed)
        Me.fpanelEmp.Controls.Add(Reason_for_LeavingLabel)
        Me.fpanelEmp.Controls.Add(Me.txtEmpReasonForLeaving)
        Me.fpanelEmp.Controls.Add(Starting___Ending_PayLabel)
        Me.fpanelEmp.Controls.Add(Me.txtEmpStartingEndingPay)
        Me.fpanelEmp.Controls.Add(Duties___AchievementsLabel)
        Me.fpanelEmp.Controls.Add(Me.txtEmpDuties)
        Me.fpanelEmp.FlowDirection = System.Windows.Forms.FlowDirection.TopDown
        Me.fpanelEmp.Location = New System.Drawing.Point(514, 3)
        Me.fpanelEmp.Name = "fpanelEmp"
        Me.fpanelEmp.Size = New System.Drawing.Size(276, 578)
        Me.fpanelEmp.TabIndex = 0
        Me.fpanelEmp.WrapContents = False
        '
        'IDTextBox2
        '
        Me.IDTextBox2.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.EmployersBindingSource, "ID", True))
        Me.IDTextBox2.Location = New System.Drawing.Point(3, 16)
        Me.IDTextBox2.Name = "IDTextBox2"
        Me.IDTextBox2.Size = New System.Drawing.Size(100, 20)
        Me.IDTextBox2.TabIndex = 1
        Me.IDTextBox2.Text = ""
        Me.IDTextBox2.Visible = False
        '
        'EmployersBindingSource
        '
        Me.EmployersBindingSource.DataMember = "Employers"
        Me.EmployersBindingSource.DataSource = Me.dsEmp
        '
        'dsEmp
        '
        Me.dsEmp.DataSetName = "dsEmp"
        Me.dsEmp.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'EmpBindingNavigator
        '
        Me.EmpBindingNavigator.AddNewItem = Me.AddButtonEmp
        Me.EmpBindingNavigator.BindingSource = Me.EmployersBindingSource
        Me.EmpBindingNavigator.CanOverflow = False
        Me.EmpBindingNavigator.CountItem = Me.CountEmp
        Me.EmpBindingNavigator.CountItemFormat = "of 0"
        Me.EmpBindingNavigator.DeleteItem = Me.DeleteButtonEmp
        Me.EmpBindingNavigator.Dock = System.Windows.Forms.DockStyle.None
        Me.EmpBindingNavigator.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.EmpBindingNavigator.ImageScalingSize = New System.Drawing.Size(32, 32)
        Me.EmpBindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MoveFirstButtonEmp, Me.MovePreviousButtonEmp, Me.PositionEmp, Me.CountEmp, Me.MoveNextButtonEmp, Me.MoveLastButtonEmp, Me.AddButtonEmp, Me.DeleteButtonEmp, Me.SaveButtonEmp})
        Me.EmpBindingNavigator.Location = New System.Drawing.Point(0, 39)
        Me.EmpBindingNavigator.Margin = New System.Windows.Forms.Padding(0, 0, 0, 12)
        Me.EmpBindingNavigator.MoveFirstItem = Me.MoveFirstButtonEmp
        Me.EmpBindingNavigator.MoveLastItem = Me.MoveLastButtonEmp
        Me.EmpBindingNavigator.MoveNextItem = Me.MoveNextButtonEmp
        Me.EmpBindingNavigator.MovePreviousItem = Me.MovePreviousButtonEmp
        Me.EmpBindingNavigator.Name = "EmpBindingNavigator"
        Me.EmpBindingNavigator.Padding = New System.Windows.Forms.Padding(0)
        Me.EmpBindingNavigator.PositionItem = Me.PositionEmp
        Me.EmpBindingNavigator.RenderMode = System.Windows.Forms.ToolStripRenderMode.System
        Me.EmpBindingNavigator.Size = New System.Drawing.Size(276, 39)
        Me.EmpBindingNavigator.TabIndex = 9
        Me.EmpBindingNavigator.Text = "BindingNavigator1"
        '
        'AddButtonEmp
        '
        Me.AddButtonEmp.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.AddButtonEmp.Image = CType(resources.GetObject("AddButtonEmp.Image"), System.Drawing.Image)
        Me.AddButtonEmp.Name = "AddButtonEmp"
        Me.AddButtonEmp.RightToLeftAutoMirrorImage = True
        Me.AddButtonEmp.Size = New System.Drawing.Size(36, 36)
        Me.AddButtonEmp.Text = "Add new"
        '
        'CountEmp
        '
        Me.CountEmp.AutoSize = False
        Me.CountEmp.Margin = New System.Windows.Forms.Padding(0)
        Me.CountEmp.Name = "CountEmp"
        Me.CountEmp.Overflow = System.Windows.Forms.ToolStripItemOverflow.Never
        Me.CountEmp.Size = New System.Drawing.Size(0, 0)
        Me.CountEmp.Text = "of 0"
        Me.CountEmp.ToolTipText = "Total number of items"
        '
        'DeleteButtonEmp
        '
        Me.DeleteButtonEmp.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.DeleteButtonEmp.Image = CType(resources.GetObject("DeleteButtonEmp.Image"), System.Drawing.Image)
        Me.DeleteButtonEmp.Name = "DeleteButtonEmp"
        Me.DeleteButtonEmp.RightToLeftAutoMirrorImage = True
        Me.DeleteButtonEmp.Size = New System.Drawing.Size(36, 36)
        Me.DeleteButtonEmp.Text = "Delete"
        '
        'MoveFirstButtonEmp
        '
        Me.MoveFirstButtonEmp.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.MoveFirstButtonEmp.Image = My.Resources.Resources.btn_first
        Me.MoveFirstButtonEmp.Name = "MoveFirstButtonEmp"
        Me.MoveFirstButtonEmp.RightToLeftAutoMirrorImage = True
        Me.MoveFirstButtonEmp.Size = New System.Drawing.Size(36, 36)
        Me.MoveFirstButtonEmp.Text = "Move first"
        '
        'MovePreviousButtonEmp
        '
        Me.MovePreviousButtonEmp.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.MovePreviousButtonEmp.Image = My.Resources.Resources.btn_previous
        Me.MovePreviousButtonEmp.Name = "MovePreviousButtonEmp"
        Me.MovePreviousButtonEmp.RightToLeftAutoMirrorImage = True
        Me.MovePreviousButtonEmp.Size = New System.Drawing.Size(36, 36)
        Me.MovePreviousButtonEmp.Text = "Move previous"
        '
        'PositionEmp
        '
        Me.PositionEmp.AccessibleName = "Position"
        Me.PositionEmp.AutoSize = False
        Me.PositionEmp.BackColor = System.Drawing.Color.FromArgb(CType(CType(90, Byte), Integer), CType(CType(150, Byte), Integer), CType(CType(210, Byte), Integer))
        Me.PositionEmp.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.PositionEmp.Font = New System.Drawing.Font("Segoe UI Semibold", 14.25!, System.Drawing.FontStyle.Bold)
        Me.PositionEmp.Name = "PositionEmp"
        Me.PositionEmp.Size = New System.Drawing.Size(20, 26)
        Me.PositionEmp.Text = "0"
        Me.PositionEmp.TextBoxTextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.PositionEmp.ToolTipText = "Current position"
        '
        'MoveNextButtonEmp
        '
        Me.MoveNextButtonEmp.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.MoveNextButtonEmp.Image = CType(resources.GetObject("MoveNextButtonEmp.Image"), System.Drawing.Image)
        Me.MoveNextButtonEmp.Name = "MoveNextButtonEmp"
        Me.MoveNextButtonEmp.RightToLeftAutoMirrorImage = True
        Me.MoveNextButtonEmp.Size = New System.Drawing.Size(36, 36)
        Me.MoveNextButtonEmp.Text = "Move next"
        '
        'MoveLastButtonEmp
        '
        Me.MoveLastButtonEmp.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.MoveLastButtonEmp.Image = CType(resources.GetObject("MoveLastButtonEmp.Image"), System.Drawing.Image)
        Me.MoveLastButtonEmp.Name = "MoveLastButtonEmp"
        Me.MoveLastButtonEmp.RightToLeftAutoMirrorImage = True
        Me.MoveLastButtonEmp.Size = New System.Drawing.Size(36, 36)
        Me.MoveLastButtonEmp.Text = "Move last"
        '
        'SaveButtonEmp
        '
        Me.SaveButtonEmp.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.SaveButtonEmp.Image = CType(resources.GetObject("SaveButtonEmp.Image"), System.Drawing.Image)
        Me.SaveButtonEmp.Name = "SaveButtonEmp"
        Me.SaveButtonEmp.Size = New System.Drawing.Size(36, 36)
        Me.SaveButtonEmp.Text = "Save Data"
        '
        'txtEmpCompanyName
        '
        Me.txtEmpCompanyName.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.EmployersBindingSource, "Company Name", True))
        Me.txtEmpCompanyName.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtEmpCompanyName.Location = New System.Drawing.Point(3, 103)
        Me.txtEmpCompanyName.Margin = New System.Windows.Forms.Padding(3, 0, 3, 3)
        Me.txtEmpCompanyName.MaxLength = 128
        Me.txtEmpCompanyName.Multiline = False
        Me.txtEmpCompanyName.Name = "txtEmpCompanyName"
        Me.txtEmpCompanyName.Size = New System.Drawing.Size(265, 20)
        Me.txtEmpCompanyName.TabIndex = 3
        Me.txtEmpCompanyName.Text = ""
        '
        'txtEmpStreetAddress
        '
        Me.txtEmpStreetAddress.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.EmployersBindingSource, "Street Address", True))
        Me.txtEmpStreetAddress.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtEmpStreetAddress.Location = New System.Drawing.Point(3, 139)
        Me.txtEmpStreetAddress.Margin = New System.Windows.Forms.Padding(3, 0, 3, 3)
        Me.txtEmpStreetAddress.MaxLength = 128
        Me.txtEmpStreetAddress.Multiline = False
        Me.txtEmpStreetAddress.Name = "txtEmpStreetAddress"
        Me.txtEmpStreetAddress.Size = New System.Drawing.Size(265, 20)
        Me.txtEmpStreetAddress.TabIndex = 5
        Me.txtEmpStreetAddress.Text = ""
        '
        'txtEmpCity
        '
        Me.txtEmpCity.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.EmployersBindingSource, "City", True))
        Me.txtEmpCity.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtEmpCity.Location = New System.Drawing.Point(3, 175)
        Me.txtEmpCity.Margin = New System.Windows.Forms.Padding(3, 0, 3, 3)
        Me.txtEmpCity.MaxLength = 128
        Me.txtEmpCity.Multiline = False
        Me.txtEmpCity.Name = "txtEmpCity"
        Me.txtEmpCity.Size = New System.Drawing.Size(265, 20)
        Me.txtEmpCity.TabIndex = 7
        Me.txtEmpCity.Text = ""
        Me.txtEmpCity.Visible = False
        '
        'txtEmpState
        '
        Me.txtEmpState.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.EmployersBindingSource, "State", True))
        Me.txtEmpState.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtEmpState.Location = New System.Drawing.Point(3, 211)
        Me.txtEmpState.Margin = New System.Windows.Forms.Padding(3, 0, 3, 3)
        Me.txtEmpState.MaxLength = 128
        Me.txtEmpState.Multiline = False
        Me.txtEmpState.Name = "txtEmpState"
        Me.txtEmpState.Size = New System.Drawing.Size(265, 20)
        Me.txtEmpState.TabIndex = 9
        Me.txtEmpState.Text = ""
        Me.txtEmpState.Visible = False
        '
        'txtEmpZip
        '
        Me.txtEmpZip.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.EmployersBindingSource, "Zip", True))
        Me.txtEmpZip.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtEmpZip.Location = New System.Drawing.Point(3, 247)
        Me.txtEmpZip.Margin = New System.Windows.Forms.Padding(3, 0, 3, 3)
        Me.txtEmpZip.MaxLength = 128
        Me.txtEmpZip.Multiline = False
        Me.txtEmpZip.Name = "txtEmpZip"
        Me.txtEmpZip.Size = New System.Drawing.Size(265, 20)
        Me.txtEmpZip.TabIndex = 11
        Me.txtEmpZip.Text = ""
        Me.txtEmpZip.Visible = False
        '
        'txtEmpPhone
        '
        Me.txtEmpPhone.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.EmployersBindingSource, "Phone", True))
        Me.txtEmpPhone.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtEmpPhone.Location = New System.Drawing.Point(3, 283)
        Me.txtEmpPhone.Margin = New System.Windows.Forms.Padding(3, 0, 3, 3)
        Me.txtEmpPhone.MaxLength = 128
        Me.txtEmpPhone.Multiline = False
        Me.txtEmpPhone.Name = "txtEmpPhone"
        Me.txtEmpPhone.Size = New System.Drawing.Size(265, 20)
        Me.txtEmpPhone.TabIndex = 13
        Me.txtEmpPhone.Text = ""
        '
        'txtEmpSupervisorName
        '
        Me.txtEmpSupervisorName.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.EmployersBindingSource, "Supervisor Name", True))
        Me.txtEmpSupervisorName.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtEmpSupervisorName.Location = New System.Drawing.Point(3, 319)
        Me.txtEmpSupervisorName.Margin = New System.Windows.Forms.Padding(3, 0, 3, 3)
        Me.txtEmpSupervisorName.MaxLength = 128
        Me.txtEmpSupervisorName.Multiline = False
        Me.txtEmpSupervisorName.Name = "txtEmpSupervisorName"
        Me.txtEmpSupervisorName.Size = New System.Drawing.Size(265, 20)
        Me.txtEmpSupervisorName.TabIndex = 15
        Me.txtEmpSupervisorName.Text = ""
        '
        'txtEmpSupervisorTitle
        '
        Me.txtEmpSupervisorTitle.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.EmployersBindingSource, "Supervisor Title", True))
        Me.txtEmpSupervisorTitle.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtEmpSupervisorTitle.Location = New System.Drawing.Point(3, 355)
        Me.txtEmpSupervisorTitle.Margin = New System.Windows.Forms.Padding(3, 0, 3, 3)
        Me.txtEmpSupervisorTitle.MaxLength = 128
        Me.txtEmpSupervisorTitle.Multiline = False
        Me.txtEmpSupervisorTitle.Name = "txtEmpSupervisorTitle"
        Me.txtEmpSupervisorTitle.Size = New System.Drawing.Size(265, 20)
        Me.txtEmpSupervisorTitle.TabIndex = 17
        Me.txtEmpSupervisorTitle.Text = ""
        '
        'txtEmpYourTitle
        '
        Me.txtEmpYourTitle.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.EmployersBindingSource, "Your Title", True))
        Me.txtEmpYourTitle.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtEmpYourTitle.Location = New System.Drawing.Point(3, 391)
        Me.txtEmpYourTitle.Margin = New System.Windows.Forms.Padding(3, 0, 3, 3)
        Me.txtEmpYourTitle.MaxLength = 128
        Me.txtEmpYourTitle.Multiline = False
        Me.txtEmpYourTitle.Name = "txtEmpYourTitle"
        Me.txtEmpYourTitle.Size = New System.Drawing.Size(265, 20)
        Me.txtEmpYourTitle.TabIndex = 19
        Me.txtEmpYourTitle.Text = ""
        '
        'txtEmpDatesEmployed
        '
        Me.txtEmpDatesEmployed.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.EmployersBindingSource, "Dates Employed", True))
        Me.txtEmpDatesEmployed.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtEmpDatesEmployed.Location = New System.Drawing.Point(3, 427)
        Me.txtEmpDatesEmployed.Margin = New System.Windows.Forms.Padding(3, 0, 3, 3)
        Me.txtEmpDatesEmployed.MaxLength = 128
        Me.txtEmpDatesEmployed.Multiline = False
        Me.txtEmpDatesEmployed.Name = "txtEmpDatesEmployed"
        Me.txtEmpDatesEmployed.Size = New System.Drawing.Size(265, 20)
        Me.txtEmpDatesEmployed.TabIndex = 21
        Me.txtEmpDatesEmployed.Text = ""
        '
        'txtEmpReasonForLeaving
        '
        Me.txtEmpReasonForLeaving.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.EmployersBindingSource, "Reason for Leaving", True))
        Me.txtEmpReasonForLeaving.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtEmpReasonForLeaving.Location = New System.Drawing.Point(3, 463)
        Me.txtEmpReasonForLeaving.Margin = New System.Windows.Forms.Padding(3, 0, 3, 3)
        Me.txtEmpReasonForLeaving.MaxLength = 128
        Me.txtEmpReasonForLeaving.Multiline = False
        Me.txtEmpReasonForLeaving.Name = "txtEmpReasonForLeaving"
        Me.txtEmpReasonForLeaving.Size = New System.Drawing.Size(265, 20)
        Me.txtEmpReasonForLeaving.TabIndex = 23
        Me.txtEmpReasonForLeaving.Text = ""
        Me.txtEmpReasonForLeaving.Visible = False
        '
        'txtEmpStartingEndingPay
        '
        Me.txtEmpStartingEndingPay.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.EmployersBindingSource, "Starting / Ending Pay", True))
        Me.txtEmpStartingEndingPay.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtEmpStartingEndingPay.Location = New System.Drawing.Point(3, 499)
        Me.txtEmpStartingEndingPay.Margin = New System.Windows.Forms.Padding(3, 0, 3, 3)
        Me.txtEmpStartingEndingPay.MaxLength = 128
        Me.txtEmpStartingEndingPay.Multiline = False
        Me.txtEmpStartingEndingPay.Name = "txtEmpStartingEndingPay"
        Me.txtEmpStartingEndingPay.Size = New System.Drawing.Size(265, 20)
        Me.txtEmpStartingEndingPay.TabIndex = 25
        Me.txtEmpStartingEndingPay.Text = ""
        '
        'txtEmpDuties
        '
        Me.txtEmpDuties.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.EmployersBindingSource, "Duties / Achievements", True))
        Me.txtEmpDuties.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtEmpDuties.Location = New System.Drawing.Point(3, 535)
        Me.txtEmpDuties.Margin = New System.Windows.Forms.Padding(3, 0, 3, 3)
        Me.txtEmpDuties.Name = "txtEmpDuties"
        Me.txtEmpDuties.Size = New System.Drawing.Size(265, 40)
        Me.txtEmpDuties.TabIndex = 27
        Me.txtEmpDuties.Text = ""
        '
        'fpanelEdu
        '
        Me.fpanelEdu.AutoSize = True
        Me.fpanelEdu.BackColor = System.Drawing.Color.FromArgb(CType(CType(110, Byte), Integer), CType(CType(130, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.fpanelEdu.Controls.Add(IDLabel4)
        Me.fpanelEdu.Controls.Add(Me.IDTextBox4)
        Me.fpanelEdu.Controls.Add(Me.EduBindingNavigator)
        Me.fpanelEdu.Controls.Add(School_NameLabel)
        Me.fpanelEdu.Controls.Add(Me.txtEduSchoolName)
        Me.fpanelEdu.Controls.Add(LocationLabel)
        Me.fpanelEdu.Controls.Add(Me.txtEduLocation)
        Me.fpanelEdu.Controls.Add(Dates_AttendedLabel)
        Me.fpanelEdu.Controls.Add(Me.txtEduDatesAttended)
        Me.fpanelEdu.Controls.Add(Graduation_DateLabel)
        Me.fpanelEdu.Controls.Add(Me.txtEduGraduationDate)
        Me.fpanelEdu.Controls.Add(Major___Area_of_StudyLabel)
        Me.fpanelEdu.Controls.Add(Me.txtEduMajor)
        Me.fpanelEdu.Controls.Add(Degree_AttainedLabel)
        Me.fpanelEdu.Controls.Add(Me.txtEduDegree)
        Me.fpanelEdu.Controls.Add(GPALabel)
        Me.fpanelEdu.Controls.Add(Me.txtEduGPA)
        Me.fpanelEdu.Controls.Add(Honors___AwardsLabel1)
        Me.fpanelEdu.Controls.Add(Me.txtEduHonors)
        Me.fpanelEdu.FlowDirection = System.Windows.Forms.FlowDirection.TopDown
        Me.fpanelEdu.Location = New System.Drawing.Point(796, 3)
        Me.fpanelEdu.Name = "fpanelEdu"
        Me.fpanelEdu.Size = New System.Drawing.Size(277, 378)
        Me.fpanelEdu.TabIndex = 11
        '
        'IDTextBox4
        '
        Me.IDTextBox4.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.EducationBindingSource, "ID", True))
        Me.IDTextBox4.Location = New System.Drawing.Point(3, 16)
        Me.IDTextBox4.Name = "IDTextBox4"
        Me.IDTextBox4.Size = New System.Drawing.Size(100, 20)
        Me.IDTextBox4.TabIndex = 2
        Me.IDTextBox4.Text = ""
        Me.IDTextBox4.Visible = False
        '
        'EducationBindingSource
        '
        Me.EducationBindingSource.DataMember = "Education"
        Me.EducationBindingSource.DataSource = Me.dsEdu
        '
        'dsEdu
        '
        Me.dsEdu.DataSetName = "dsEdu"
        Me.dsEdu.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'EduBindingNavigator
        '
        Me.EduBindingNavigator.AddNewItem = Me.AddButtonEdu
        Me.EduBindingNavigator.BindingSource = Me.EducationBindingSource
        Me.EduBindingNavigator.CanOverflow = False
        Me.EduBindingNavigator.CountItem = Me.BindingNavigatorCountItem2
        Me.EduBindingNavigator.CountItemFormat = "of 0"
        Me.EduBindingNavigator.DeleteItem = Me.DeleteButtonEdu
        Me.EduBindingNavigator.Dock = System.Windows.Forms.DockStyle.None
        Me.EduBindingNavigator.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.EduBindingNavigator.ImageScalingSize = New System.Drawing.Size(32, 32)
        Me.EduBindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MoveFirstButtonEdu, Me.MovePreviousButtonEdu, Me.PositionEdu, Me.BindingNavigatorCountItem2, Me.MoveNextButtonEdu, Me.MoveLastButtonEdu, Me.AddButtonEdu, Me.DeleteButtonEdu, Me.SaveButtonEdu})
        Me.EduBindingNavigator.Location = New System.Drawing.Point(0, 39)
        Me.EduBindingNavigator.Margin = New System.Windows.Forms.Padding(0, 0, 0, 12)
        Me.EduBindingNavigator.MoveFirstItem = Me.MoveFirstButtonEdu
        Me.EduBindingNavigator.MoveLastItem = Me.MoveLastButtonEdu
        Me.EduBindingNavigator.MoveNextItem = Me.MoveNextButtonEdu
        Me.EduBindingNavigator.MovePreviousItem = Me.MovePreviousButtonEdu
        Me.EduBindingNavigator.Name = "EduBindingNavigator"
        Me.EduBindingNavigator.PositionItem = Me.PositionEdu
        Me.EduBindingNavigator.RenderMode = System.Windows.Forms.ToolStripRenderMode.System
        Me.EduBindingNavigator.Size = New System.Drawing.Size(277, 39)
        Me.EduBindingNavigator.TabIndex = 10
        Me.EduBindingNavigator.Text = "BindingNavigator1"
        '
        'AddButtonEdu
        '
        Me.AddButtonEdu.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.AddButtonEdu.Image = CType(resources.GetObject("AddButtonEdu.Image"), System.Drawing.Image)
        Me.AddButtonEdu.Name = "AddButtonEdu"
        Me.AddButtonEdu.RightToLeftAutoMirrorImage = True
        Me.AddButtonEdu.Size = New System.Drawing.Size(36, 36)
        Me.AddButtonEdu.Text = "Add new"
        '
        'BindingNavigatorCountItem2
        '
        Me.BindingNavigatorCountItem2.AutoSize = False
        Me.BindingNavigatorCountItem2.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.BindingNavigatorCountItem2.Name = "BindingNavigatorCountItem2"
        Me.BindingNavigatorCountItem2.Size = New System.Drawing.Size(0, 0)
        Me.BindingNavigatorCountItem2.Text = "of 0"
        Me.BindingNavigatorCountItem2.ToolTipText = "Total number of items"
        '
        'DeleteButtonEdu
        '
        Me.DeleteButtonEdu.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.DeleteButtonEdu.Image = CType(resources.GetObject("DeleteButtonEdu.Image"), System.Drawing.Image)
        Me.DeleteButtonEdu.Name = "DeleteButtonEdu"
        Me.DeleteButtonEdu.RightToLeftAutoMirrorImage = True
        Me.DeleteButtonEdu.Size = New System.Drawing.Size(36, 36)
        Me.DeleteButtonEdu.Text = "Delete"
        '
        'MoveFirstButtonEdu
        '
        Me.MoveFirstButtonEdu.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.MoveFirstButtonEdu.Image = My.Resources.Resources.btn_first
        Me.MoveFirstButtonEdu.Name = "MoveFirstButtonEdu"
        Me.MoveFirstButtonEdu.RightToLeftAutoMirrorImage = True
        Me.MoveFirstButtonEdu.Size = New System.Drawing.Size(36, 36)
        Me.MoveFirstButtonEdu.Text = "Move first"
        '
        'MovePreviousButtonEdu
        '
        Me.MovePreviousButtonEdu.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.MovePreviousButtonEdu.Image = My.Resources.Resources.btn_previous
        Me.MovePreviousButtonEdu.Name = "MovePreviousButtonEdu"
        Me.MovePreviousButtonEdu.RightToLeftAutoMirrorImage = True
        Me.MovePreviousButtonEdu.Size = New System.Drawing.Size(36, 36)
        Me.MovePreviousButtonEdu.Text = "Move previous"
        '
        'PositionEdu
        '
        Me.PositionEdu.AccessibleName = "Position"
        Me.PositionEdu.AutoSize = False
        Me.PositionEdu.BackColor = System.Drawing.Color.FromArgb(CType(CType(90, Byte), Integer), CType(CType(150, Byte), Integer), CType(CType(210, Byte), Integer))
        Me.PositionEdu.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.PositionEdu.Font = New System.Drawing.Font("Segoe UI Semibold", 14.25!, System.Drawing.FontStyle.Bold)
        Me.PositionEdu.Name = "PositionEdu"
        Me.PositionEdu.Size = New System.Drawing.Size(20, 26)
        Me.PositionEdu.Text = "0"
        Me.PositionEdu.TextBoxTextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.PositionEdu.ToolTipText = "Current position"
        '
        'MoveNextButtonEdu
        '
        Me.MoveNextButtonEdu.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.MoveNextButtonEdu.Image = CType(resources.GetObject("MoveNextButtonEdu.Image"), System.Drawing.Image)
        Me.MoveNextButtonEdu.Name = "MoveNextButtonEdu"
        Me.MoveNextButtonEdu.RightToLeftAutoMirrorImage = True
        Me.MoveNextButtonEdu.Size = New System.Drawing.Size(36, 36)
        Me.MoveNextButtonEdu.Text = "Move next"
        '
        'MoveLastButtonEdu
        '
        Me.MoveLastButtonEdu.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.MoveLastButtonEdu.Image = CType(resources.GetObject("MoveLastButtonEdu.Image"), System.Drawing.Image)
        Me.MoveLastButtonEdu.Name = "MoveLastButtonEdu"
        Me.MoveLastButtonEdu.RightToLeftAutoMirrorImage = True
        Me.MoveLastButtonEdu.Size = New System.Drawing.Size(36, 36)
        Me.MoveLastButtonEdu.Text = "Move last"
        '
        'SaveButtonEdu
        '
        Me.SaveButtonEdu.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.SaveButtonEdu.Image = CType(resources.GetObject("SaveButtonEdu.Image"), System.Drawing.Image)
        Me.SaveButtonEdu.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.SaveButtonEdu.Name = "SaveButtonEdu"
        Me.SaveButtonEdu.Size = New System.Drawing.Size(36, 36)
        Me.SaveButtonEdu.Text = "&Save"
        '
        'txtEduSchoolName
        '
        Me.txtEduSchoolName.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.EducationBindingSource, "School Name", True))
        Me.txtEduSchoolName.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtEduSchoolName.Location = New System.Drawing.Point(3, 103)
        Me.txtEduSchoolName.Margin = New System.Windows.Forms.Padding(3, 0, 3, 3)
        Me.txtEduSchoolName.MaxLength = 128
        Me.txtEduSchoolName.Multiline = False
        Me.txtEduSchoolName.Name = "txtEduSchoolName"
        Me.txtEduSchoolName.Size = New System.Drawing.Size(265, 20)
        Me.txtEduSchoolName.TabIndex = 4
        Me.txtEduSchoolName.Text = ""
        '
        'txtEduLocation
        '
        Me.txtEduLocation.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.EducationBindingSource, "Location", True))
        Me.txtEduLocation.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtEduLocation.Location = New System.Drawing.Point(3, 139)
        Me.txtEduLocation.Margin = New System.Windows.Forms.Padding(3, 0, 3, 3)
        Me.txtEduLocation.MaxLength = 128
        Me.txtEduLocation.Multiline = False
        Me.txtEduLocation.Name = "txtEduLocation"
        Me.txtEduLocation.Size = New System.Drawing.Size(265, 20)
        Me.txtEduLocation.TabIndex = 6
        Me.txtEduLocation.Text = ""
        '
        'txtEduDatesAttended
        '
        Me.txtEduDatesAttended.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.EducationBindingSource, "Dates Attended", True))
        Me.txtEduDatesAttended.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtEduDatesAttended.Location = New System.Drawing.Point(3, 175)
        Me.txtEduDatesAttended.Margin = New System.Windows.Forms.Padding(3, 0, 3, 3)
        Me.txtEduDatesAttended.MaxLength = 128
        Me.txtEduDatesAttended.Multiline = False
        Me.txtEduDatesAttended.Name = "txtEduDatesAttended"
        Me.txtEduDatesAttended.Size = New System.Drawing.Size(265, 20)
        Me.txtEduDatesAttended.TabIndex = 8
        Me.txtEduDatesAttended.Text = ""
        '
        'txtEduGraduationDate
        '
        Me.txtEduGraduationDate.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.EducationBindingSource, "Graduation Date", True))
        Me.txtEduGraduationDate.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtEduGraduationDate.Location = New System.Drawing.Point(3, 211)
        Me.txtEduGraduationDate.Margin = New System.Windows.Forms.Padding(3, 0, 3, 3)
        Me.txtEduGraduationDate.MaxLength = 128
        Me.txtEduGraduationDate.Multiline = False
        Me.txtEduGraduationDate.Name = "txtEduGraduationDate"
        Me.txtEduGraduationDate.Size = New System.Drawing.Size(265, 20)
        Me.txtEduGraduationDate.TabIndex = 10
        Me.txtEduGraduationDate.Text = ""
        '
        'txtEduMajor
        '
        Me.txtEduMajor.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.EducationBindingSource, "Major / Area of Study", True))
        Me.txtEduMajor.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtEduMajor.Location = New System.Drawing.Point(3, 247)
        Me.txtEduMajor.Margin = New System.Windows.Forms.Padding(3, 0, 3, 3)
        Me.txtEduMajor.MaxLength = 128
        Me.txtEduMajor.Multiline = False
        Me.txtEduMajor.Name = "txtEduMajor"
        Me.txtEduMajor.Size = New System.Drawing.Size(265, 20)
        Me.txtEduMajor.TabIndex = 12
        Me.txtEduMajor.Text = ""
        '
        'txtEduDegree
        '
        Me.txtEduDegree.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.EducationBindingSource, "Degree Attained", True))
        Me.txtEduDegree.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtEduDegree.Location = New System.Drawing.Point(3, 283)
        Me.txtEduDegree.Margin = New System.Windows.Forms.Padding(3, 0, 3, 3)
        Me.txtEduDegree.MaxLength = 128
        Me.txtEduDegree.Multiline = False
        Me.txtEduDegree.Name = "txtEduDegree"
        Me.txtEduDegree.Size = New System.Drawing.Size(265, 20)
        Me.txtEduDegree.TabIndex = 14
        Me.txtEduDegree.Text = ""
        '
        'txtEduGPA
        '
        Me.txtEduGPA.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.EducationBindingSource, "GPA", True))
        Me.txtEduGPA.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtEduGPA.Location = New System.Drawing.Point(3, 319)
        Me.txtEduGPA.Margin = New System.Windows.Forms.Padding(3, 0, 3, 3)
        Me.txtEduGPA.MaxLength = 128
        Me.txtEduGPA.Multiline = False
        Me.txtEduGPA.Name = "txtEduGPA"
        Me.txtEduGPA.Size = New System.Drawing.Size(265, 20)
        Me.txtEduGPA.TabIndex = 16
        Me.txtEduGPA.Text = ""
        '
        'txtEduHonors
        '
        Me.txtEduHonors.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.EducationBindingSource, "Honors / Awards", True))
        Me.txtEduHonors.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtEduHonors.Location = New System.Drawing.Point(3, 355)
        Me.txtEduHonors.Margin = New System.Windows.Forms.Padding(3, 0, 3, 3)
        Me.txtEduHonors.Name = "txtEduHonors"
        Me.txtEduHonors.Size = New System.Drawing.Size(265, 20)
        Me.txtEduHonors.TabIndex = 18
        Me.txtEduHonors.Text = ""
        '
        'fpanelMil
        '
        Me.fpanelMil.AutoSize = True
        Me.fpanelMil.BackColor = System.Drawing.Color.FromArgb(CType(CType(110, Byte), Integer), CType(CType(130, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.fpanelMil.Controls.Add(IDLabel3)
        Me.fpanelMil.Controls.Add(Me.IDTextBox3)
        Me.fpanelMil.Controls.Add(Me.MilBindingNavigator)
        Me.fpanelMil.Controls.Add(BranchLabel)
        Me.fpanelMil.Controls.Add(Me.BranchTextBox)
        Me.fpanelMil.Controls.Add(Dates_ServedLabel)
        Me.fpanelMil.Controls.Add(Me.Dates_ServedTextBox)
        Me.fpanelMil.Controls.Add(Type_of_DischargeLabel)
        Me.fpanelMil.Controls.Add(Me.Type_of_DischargeTextBox)
        Me.fpanelMil.Controls.Add(Honors___AwardsLabel)
        Me.fpanelMil.Controls.Add(Me.Honors___AwardsTextBox)
        Me.fpanelMil.FlowDirection = System.Windows.Forms.FlowDirection.TopDown
        Me.fpanelMil.Location = New System.Drawing.Point(1079, 3)
        Me.fpanelMil.Name = "fpanelMil"
        Me.fpanelMil.Size = New System.Drawing.Size(277, 254)
        Me.fpanelMil.TabIndex = 12
        '
        'IDTextBox3
        '
        Me.IDTextBox3.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MilitaryBindingSource, "ID", True))
        Me.IDTextBox3.Location = New System.Drawing.Point(3, 16)
        Me.IDTextBox3.Name = "IDTextBox3"
        Me.IDTextBox3.Size = New System.Drawing.Size(100, 20)
        Me.IDTextBox3.TabIndex = 2
        Me.IDTextBox3.Text = ""
        Me.IDTextBox3.Visible = False
        '
        'MilitaryBindingSource
        '
        Me.MilitaryBindingSource.DataMember = "xMilDataTable"
        Me.MilitaryBindingSource.DataSource = Me.dsMil
        '
        'dsMil
        '
        Me.dsMil.DataSetName = "xMilSource"
        Me.dsMil.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'MilBindingNavigator
        '
        Me.MilBindingNavigator.AddNewItem = Me.AddButtonMil
        Me.MilBindingNavigator.BindingSource = Me.MilitaryBindingSource
        Me.MilBindingNavigator.CanOverflow = False
        Me.MilBindingNavigator.CountItem = Me.CountMil
        Me.MilBindingNavigator.CountItemFormat = "of 0"
        Me.MilBindingNavigator.DeleteItem = Me.DeleteButtonMil
        Me.MilBindingNavigator.Dock = System.Windows.Forms.DockStyle.None
        Me.MilBindingNavigator.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.MilBindingNavigator.ImageScalingSize = New System.Drawing.Size(32, 32)
        Me.MilBindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MoveFirstButtonMil, Me.MovePreviousButtonMil, Me.PositionMil, Me.CountMil, Me.MoveNextButtonMil, Me.MoveLastButtonMil, Me.AddButtonMil, Me.DeleteButtonMil, Me.SaveButtonMil})
        Me.MilBindingNavigator.Location = New System.Drawing.Point(0, 39)
        Me.MilBindingNavigator.Margin = New System.Windows.Forms.Padding(0, 0, 0, 12)
        Me.MilBindingNavigator.MoveFirstItem = Me.MoveFirstButtonMil
        Me.MilBindingNavigator.MoveLastItem = Me.MoveLastButtonMil
        Me.MilBindingNavigator.MoveNextItem = Me.MoveNextButtonMil
        Me.MilBindingNavigator.MovePreviousItem = Me.MovePreviousButtonMil
        Me.MilBindingNavigator.Name = "MilBindingNavigator"
        Me.MilBindingNavigator.PositionItem = Me.PositionMil
        Me.MilBindingNavigator.RenderMode = System.Windows.Forms.ToolStripRenderMode.System
        Me.MilBindingNavigator.Size = New System.Drawing.Size(277, 39)
        Me.MilBindingNavigator.TabIndex = 12
        '
        'AddButtonMil
        '
        Me.AddButtonMil.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.AddButtonMil.Image = CType(resources.GetObject("AddButtonMil.Image"), System.Drawing.Image)
        Me.AddButtonMil.Name = "AddButtonMil"
        Me.AddButtonMil.RightToLeftAutoMirrorImage = True
        Me.AddButtonMil.Size = New System.Drawing.Size(36, 36)
        Me.AddButtonMil.Text = "Add new"
        '
        'CountMil
        '
        Me.CountMil.AutoSize = False
        Me.CountMil.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.CountMil.Name = "CountMil"
        Me.CountMil.Size = New System.Drawing.Size(0, 0)
        Me.CountMil.Text = "of 0"
        Me.CountMil.ToolTipText = "Total number of items"
        '
        'DeleteButtonMil
        '
        Me.DeleteButtonMil.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.DeleteButtonMil.Image = CType(resources.GetObject("DeleteButtonMil.Image"), System.Drawing.Image)
        Me.DeleteButtonMil.Name = "DeleteButtonMil"
        Me.DeleteButtonMil.RightToLeftAutoMirrorImage = True
        Me.DeleteButtonMil.Size = New System.Drawing.Size(36, 36)
        Me.DeleteButtonMil.Text = "Delete"
        '
        'MoveFirstButtonMil
        '
        Me.MoveFirstButtonMil.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.MoveFirstButtonMil.Image = CType(resources.GetObject("MoveFirstButtonMil.Image"), System.Drawing.Image)
        Me.MoveFirstButtonMil.Name = "MoveFirstButtonMil"
        Me.MoveFirstButtonMil.RightToLeftAutoMirrorImage = True
        Me.MoveFirstButtonMil.Size = New System.Drawing.Size(36, 36)
        Me.MoveFirstButtonMil.Text = "Move first"
        '
        'MovePreviousButtonMil
        '
        Me.MovePreviousButtonMil.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.MovePreviousButtonMil.Image = CType(resources.GetObject("MovePreviousButtonMil.Image"), System.Drawing.Image)
        Me.MovePreviousButtonMil.Name = "MovePreviousButtonMil"
        Me.MovePreviousButtonMil.RightToLeftAutoMirrorImage = True
        Me.MovePreviousButtonMil.Size = New System.Drawing.Size(36, 36)
        Me.MovePreviousButtonMil.Text = "Move previous"
        '
        'PositionMil
        '
        Me.PositionMil.AccessibleName = "Position"
        Me.PositionMil.AutoSize = False
        Me.PositionMil.BackColor = System.Drawing.Color.FromArgb(CType(CType(90, Byte), Integer), CType(CType(150, Byte), Integer), CType(CType(210, Byte), Integer))
        Me.PositionMil.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.PositionMil.Font = New System.Drawing.Font("Segoe UI Semibold", 14.25!, System.Drawing.FontStyle.Bold)
        Me.PositionMil.Name = "PositionMil"
        Me.PositionMil.Size = New System.Drawing.Size(20, 26)
        Me.PositionMil.Text = "0"
        Me.PositionMil.TextBoxTextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.PositionMil.ToolTipText = "Current position"
        '
        'MoveNextButtonMil
        '
        Me.MoveNextButtonMil.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.MoveNextButtonMil.Image = CType(resources.GetObject("MoveNextButtonMil.Image"), System.Drawing.Image)
        Me.MoveNextButtonMil.Name = "MoveNextButtonMil"
        Me.MoveNextButtonMil.RightToLeftAutoMirrorImage = True
        Me.MoveNextButtonMil.Size = New System.Drawing.Size(36, 36)
        Me.MoveNextButtonMil.Text = "Move next"
        '
        'MoveLastButtonMil
        '
        Me.MoveLastButtonMil.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.MoveLastButtonMil.Image = CType(resources.GetObject("MoveLastButtonMil.Image"), System.Drawing.Image)
        Me.MoveLastButtonMil.Name = "MoveLastButtonMil"
        Me.MoveLastButtonMil.RightToLeftAutoMirrorImage = True
        Me.MoveLastButtonMil.Size = New System.Drawing.Size(36, 36)
        Me.MoveLastButtonMil.Text = "Move last"
        '
        'SaveButtonMil
        '
        Me.SaveButtonMil.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.SaveButtonMil.Image = CType(resources.GetObject("SaveButtonMil.Image"), System.Drawing.Image)
        Me.SaveButtonMil.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.SaveButtonMil.Name = "SaveButtonMil"
        Me.SaveButtonMil.Size = New System.Drawing.Size(36, 36)
        Me.SaveButtonMil.Text = "&Save"
        '
        'BranchTextBox
        '
        Me.BranchTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MilitaryBindingSource, "Branch", True))
        Me.BranchTextBox.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BranchTextBox.Location = New System.Drawing.Point(3, 103)
        Me.BranchTextBox.Margin = New System.Windows.Forms.Padding(3, 0, 3, 3)
        Me.BranchTextBox.MaxLength = 128
        Me.BranchTextBox.Multiline = False
        Me.BranchTextBox.Name = "BranchTextBox"
        Me.BranchTextBox.Size = New System.Drawing.Size(265, 20)
        Me.BranchTextBox.TabIndex = 4
        Me.BranchTextBox.Text = ""
        '
        'Dates_ServedTextBox
        '
        Me.Dates_ServedTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MilitaryBindingSource, "Dates Served", True))
        Me.Dates_ServedTextBox.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Dates_ServedTextBox.Location = New System.Drawing.Point(3, 139)
        Me.Dates_ServedTextBox.Margin = New System.Windows.Forms.Padding(3, 0, 3, 3)
        Me.Dates_ServedTextBox.MaxLength = 128
        Me.Dates_ServedTextBox.Multiline = False
        Me.Dates_ServedTextBox.Name = "Dates_ServedTextBox"
        Me.Dates_ServedTextBox.Size = New System.Drawing.Size(265, 20)
        Me.Dates_ServedTextBox.TabIndex = 6
        Me.Dates_ServedTextBox.Text = ""
        '
        'Type_of_DischargeTextBox
        '
        Me.Type_of_DischargeTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MilitaryBindingSource, "Type of Discharge", True))
        Me.Type_of_DischargeTextBox.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Type_of_DischargeTextBox.Location = New System.Drawing.Point(3, 175)
        Me.Type_of_DischargeTextBox.Margin = New System.Windows.Forms.Padding(3, 0, 3, 3)
        Me.Type_of_DischargeTextBox.MaxLength = 128
        Me.Type_of_DischargeTextBox.Multiline = False
        Me.Type_of_DischargeTextBox.Name = "Type_of_DischargeTextBox"
        Me.Type_of_DischargeTextBox.Size = New System.Drawing.Size(265, 20)
        Me.Type_of_DischargeTextBox.TabIndex = 8
        Me.Type_of_DischargeTextBox.Text = ""
        '
        'Honors___AwardsTextBox
        '
        Me.Honors___AwardsTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MilitaryBindingSource, "Honors / Awards", True))
        Me.Honors___AwardsTextBox.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Honors___AwardsTextBox.Location = New System.Drawing.Point(3, 211)
        Me.Honors___AwardsTextBox.Margin = New System.Windows.Forms.Padding(3, 0, 3, 3)
        Me.Honors___AwardsTextBox.Name = "Honors___AwardsTextBox"
        Me.Honors___AwardsTextBox.Size = New System.Drawing.Size(265, 40)
        Me.Honors___AwardsTextBox.TabIndex = 10
        Me.Honors___AwardsTextBox.Text = ""
        '
        'fpanelRef
        '
        Me.fpanelRef.AutoSize = True
        Me.fpanelRef.BackColor = System.Drawing.Color.FromArgb(CType(CType(110, Byte), Integer), CType(CType(130, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.fpanelRef.Controls.Add(IDLabel1)
        Me.fpanelRef.Controls.Add(Me.IDTextBox1)
        Me.fpanelRef.Controls.Add(Me.RefBindingNavigator)
        Me.fpanelRef.Controls.Add(NameLabel1)
        Me.fpanelRef.Controls.Add(Me.NameTextBox1)
        Me.fpanelRef.Controls.Add(PhoneLabel1)
        Me.fpanelRef.Controls.Add(Me.PhoneTextBox1)
        Me.fpanelRef.Controls.Add(AddressLabel)
        Me.fpanelRef.Controls.Add(Me.AddressTextBox)
        Me.fpanelRef.Controls.Add(EmailLabel1)
        Me.fpanelRef.Controls.Add(Me.EmailTextBox1)
        Me.fpanelRef.Controls.Add(CompanyLabel)
        Me.fpanelRef.Controls.Add(Me.CompanyTextBox)
        Me.fpanelRef.Controls.Add(RelationshipLabel)
        Me.fpanelRef.Controls.Add(Me.RelationshipTextBox)
        Me.fpanelRef.FlowDirection = System.Windows.Forms.FlowDirection.TopDown
        Me.fpanelRef.Location = New System.Drawing.Point(1362, 3)
        Me.fpanelRef.Name = "fpanelRef"
        Me.fpanelRef.Size = New System.Drawing.Size(276, 306)
        Me.fpanelRef.TabIndex = 13
        '
        'IDTextBox1
        '
        Me.IDTextBox1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ReferencesBindingSource, "ID", True))
        Me.IDTextBox1.Location = New System.Drawing.Point(3, 16)
        Me.IDTextBox1.Name = "IDTextBox1"
        Me.IDTextBox1.Size = New System.Drawing.Size(100, 20)
        Me.IDTextBox1.TabIndex = 1
        Me.IDTextBox1.Text = ""
        Me.IDTextBox1.Visible = False
        '
        'ReferencesBindingSource
        '
        Me.ReferencesBindingSource.DataMember = "References"
        Me.ReferencesBindingSource.DataSource = Me.dsRef
        '
        'dsRef
        '
        Me.dsRef.DataSetName = "dsRef"
        Me.dsRef.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'RefBindingNavigator
        '
        Me.RefBindingNavigator.AddNewItem = Me.AddButtonRef
        Me.RefBindingNavigator.BindingSource = Me.ReferencesBindingSource
        Me.RefBindingNavigator.CanOverflow = False
        Me.RefBindingNavigator.CountItem = Me.CountRef
        Me.RefBindingNavigator.CountItemFormat = "of 0"
        Me.RefBindingNavigator.DeleteItem = Me.DeleteButtonRef
        Me.RefBindingNavigator.Dock = System.Windows.Forms.DockStyle.None
        Me.RefBindingNavigator.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.RefBindingNavigator.ImageScalingSize = New System.Drawing.Size(32, 32)
        Me.RefBindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MoveFirstButtonRef, Me.MovePreviousButtonRef, Me.PositionRef, Me.CountRef, Me.MoveNextButtonRef, Me.MoveLastButtonRef, Me.AddButtonRef, Me.DeleteButtonRef, Me.SaveButtonRef})
        Me.RefBindingNavigator.Location = New System.Drawing.Point(0, 39)
        Me.RefBindingNavigator.Margin = New System.Windows.Forms.Padding(0, 0, 0, 12)
        Me.RefBindingNavigator.MoveFirstItem = Me.MoveFirstButtonRef
        Me.RefBindingNavigator.MoveLastItem = Me.MoveLastButtonRef
        Me.RefBindingNavigator.MoveNextItem = Me.MoveNextButtonRef
        Me.RefBindingNavigator.MovePreviousItem = Me.MovePreviousButtonRef
        Me.RefBindingNavigator.Name = "RefBindingNavigator"
        Me.RefBindingNavigator.Padding = New System.Windows.Forms.Padding(0)
        Me.RefBindingNavigator.PositionItem = Me.PositionRef
        Me.RefBindingNavigator.RenderMode = System.Windows.Forms.ToolStripRenderMode.System
        Me.RefBindingNavigator.Size = New System.Drawing.Size(276, 39)
        Me.RefBindingNavigator.TabIndex = 11
        Me.RefBindingNavigator.Text = "RefBindingNavigator"
        '
        'AddButtonRef
        '
        Me.AddButtonRef.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.AddButtonRef.Image = CType(resources.GetObject("AddButtonRef.Image"), System.Drawing.Image)
        Me.AddButtonRef.Name = "AddButtonRef"
        Me.AddButtonRef.RightToLeftAutoMirrorImage = True
        Me.AddButtonRef.Size = New System.Drawing.Size(36, 36)
        Me.AddButtonRef.Text = "Add new"
        '
        'CountRef
        '
        Me.CountRef.AutoSize = False
        Me.CountRef.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.CountRef.Name = "CountRef"
        Me.CountRef.Size = New System.Drawing.Size(0, 0)
        Me.CountRef.Text = "of 0"
        Me.CountRef.ToolTipText = "Total number of items"
        '
        'DeleteButtonRef
        '
        Me.DeleteButtonRef.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.DeleteButtonRef.Image = CType(resources.GetObject("DeleteButtonRef.Image"), System.Drawing.Image)
        Me.DeleteButtonRef.Name = "DeleteButtonRef"
        Me.DeleteButtonRef.RightToLeftAutoMirrorImage = True
        Me.DeleteButtonRef.Size = New System.Drawing.Size(36, 36)
        Me.DeleteButtonRef.Text = "Delete"
        '
        'MoveFirstButtonRef
        '
        Me.MoveFirstButtonRef.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.MoveFirstButtonRef.Image = CType(resources.GetObject("MoveFirstButtonRef.Image"), System.Drawing.Image)
        Me.MoveFirstButtonRef.Name = "MoveFirstButtonRef"
        Me.MoveFirstButtonRef.RightToLeftAutoMirrorImage = True
        Me.MoveFirstButtonRef.Size = New System.Drawing.Size(36, 36)
        Me.MoveFirstButtonRef.Text = "Move first"
        '
        'MovePreviousButtonRef
        '
        Me.MovePreviousButtonRef.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.MovePreviousButtonRef.Image = CType(resources.GetObject("MovePreviousButtonRef.Image"), System.Drawing.Image)
        Me.MovePreviousButtonRef.Name = "MovePreviousButtonRef"
        Me.MovePreviousButtonRef.RightToLeftAutoMirrorImage = True
        Me.MovePreviousButtonRef.Size = New System.Drawing.Size(36, 36)
        Me.MovePreviousButtonRef.Text = "Move previous"
        '
        'PositionRef
        '
        Me.PositionRef.AccessibleName = "Position"
        Me.PositionRef.AutoSize = False
        Me.PositionRef.BackColor = System.Drawing.Color.FromArgb(CType(CType(90, Byte), Integer), CType(CType(150, Byte), Integer), CType(CType(210, Byte), Integer))
        Me.PositionRef.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.PositionRef.Font = New System.Drawing.Font("Segoe UI Semibold", 14.25!, System.Drawing.FontStyle.Bold)
        Me.PositionRef.Name = "PositionRef"
        Me.PositionRef.Size = New System.Drawing.Size(20, 26)
        Me.PositionRef.Text = "0"
        Me.PositionRef.TextBoxTextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.PositionRef.ToolTipText = "Current position"
        '
        'MoveNextButtonRef
        '
        Me.MoveNextButtonRef.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.MoveNextButtonRef.Image = CType(resources.GetObject("MoveNextButtonRef.Image"), System.Drawing.Image)
        Me.MoveNextButtonRef.Name = "MoveNextButtonRef"
        Me.MoveNextButtonRef.RightToLeftAutoMirrorImage = True
        Me.MoveNextButtonRef.Size = New System.Drawing.Size(36, 36)
        Me.MoveNextButtonRef.Text = "Move next"
        '
        'MoveLastButtonRef
        '
        Me.MoveLastButtonRef.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.MoveLastButtonRef.Image = CType(resources.GetObject("MoveLastButtonRef.Image"), System.Drawing.Image)
        Me.MoveLastButtonRef.Name = "MoveLastButtonRef"
        Me.MoveLastButtonRef.RightToLeftAutoMirrorImage = True
        Me.MoveLastButtonRef.Size = New System.Drawing.Size(36, 36)
        Me.MoveLastButtonRef.Text = "Move last"
        '
        'SaveButtonRef
        '
        Me.SaveButtonRef.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.SaveButtonRef.Image = CType(resources.GetObject("SaveButtonRef.Image"), System.Drawing.Image)
        Me.SaveButtonRef.Name = "SaveButtonRef"
        Me.SaveButtonRef.Size = New System.Drawing.Size(36, 36)
        Me.SaveButtonRef.Text = "Save Data"
        '
        'NameTextBox1
        '
        Me.NameTextBox1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ReferencesBindingSource, "Name", True))
        Me.NameTextBox1.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NameTextBox1.Location = New System.Drawing.Point(3, 103)
        Me.NameTextBox1.Margin = New System.Windows.Forms.Padding(3, 0, 3, 3)
        Me.NameTextBox1.MaxLength = 128
        Me.NameTextBox1.Multiline = False
        Me.NameTextBox1.Name = "NameTextBox1"
        Me.NameTextBox1.Size = New System.Drawing.Size(265, 20)
        Me.NameTextBox1.TabIndex = 3
        Me.NameTextBox1.Text = ""
        '
        'PhoneTextBox1
        '
        Me.PhoneTextBox1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ReferencesBindingSource, "Phone", True))
        Me.PhoneTextBox1.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PhoneTextBox1.Location = New System.Drawing.Point(3, 139)
        Me.PhoneTextBox1.Margin = New System.Windows.Forms.Padding(3, 0, 3, 3)
        Me.PhoneTextBox1.MaxLength = 128
        Me.PhoneTextBox1.Multiline = False
        Me.PhoneTextBox1.Name = "PhoneTextBox1"
        Me.PhoneTextBox1.Size = New System.Drawing.Size(265, 20)
        Me.PhoneTextBox1.TabIndex = 5
        Me.PhoneTextBox1.Text = ""
        '
        'AddressTextBox
        '
        Me.AddressTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ReferencesBindingSource, "Address", True))
        Me.AddressTextBox.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AddressTextBox.Location = New System.Drawing.Point(3, 175)
        Me.AddressTextBox.Margin = New System.Windows.Forms.Padding(3, 0, 3, 3)
        Me.AddressTextBox.MaxLength = 128
        Me.AddressTextBox.Multiline = False
        Me.AddressTextBox.Name = "AddressTextBox"
        Me.AddressTextBox.Size = New System.Drawing.Size(265, 20)
        Me.AddressTextBox.TabIndex = 7
        Me.AddressTextBox.Text = ""
        '
        'EmailTextBox1
        '
        Me.EmailTextBox1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ReferencesBindingSource, "Email", True))
        Me.EmailTextBox1.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EmailTextBox1.Location = New System.Drawing.Point(3, 211)
        Me.EmailTextBox1.Margin = New System.Windows.Forms.Padding(3, 0, 3, 3)
        Me.EmailTextBox1.MaxLength = 128
        Me.EmailTextBox1.Multiline = False
        Me.EmailTextBox1.Name = "EmailTextBox1"
        Me.EmailTextBox1.Size = New System.Drawing.Size(265, 20)
        Me.EmailTextBox1.TabIndex = 9
        Me.EmailTextBox1.Text = ""
        '
        'CompanyTextBox
        '
        Me.CompanyTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ReferencesBindingSource, "Company", True))
        Me.CompanyTextBox.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CompanyTextBox.Location = New System.Drawing.Point(3, 247)
        Me.CompanyTextBox.Margin = New System.Windows.Forms.Padding(3, 0, 3, 3)
        Me.CompanyTextBox.MaxLength = 128
        Me.CompanyTextBox.Multiline = False
        Me.CompanyTextBox.Name = "CompanyTextBox"
        Me.CompanyTextBox.Size = New System.Drawing.Size(265, 20)
        Me.CompanyTextBox.TabIndex = 11
        Me.CompanyTextBox.Text = ""
        '
        'RelationshipTextBox
        '
        Me.RelationshipTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ReferencesBindingSource, "Relationship", True))
        Me.RelationshipTextBox.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RelationshipTextBox.Location = New System.Drawing.Point(3, 283)
        Me.RelationshipTextBox.Margin = New System.Windows.Forms.Padding(3, 0, 3, 3)
        Me.RelationshipTextBox.MaxLength = 128
        Me.RelationshipTextBox.Multiline = False
        Me.RelationshipTextBox.Name = "RelationshipTextBox"
        Me.RelationshipTextBox.Size = New System.Drawing.Size(265, 20)
        Me.RelationshipTextBox.TabIndex = 13
        Me.RelationshipTextBox.Text = ""
        '
        'PictureBox1
        '
        Me.PictureBox1.Location = New System.Drawing.Point(3, 587)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(93, 1)
        Me.PictureBox1.TabIndex = 14
        Me.PictureBox1.TabStop = False
        '
        'ToolTip1
        '
        Me.ToolTip1.AutomaticDelay = 300
        '
        'frmSeaMain
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoScroll = True
        Me.ClientSize = New System.Drawing.Size(908, 427)
        Me.ContextMenuStrip = Me.ContextMenuStrip1
        Me.Controls.Add(Me.MainTableLayoutPanel)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MaximumSize = New System.Drawing.Size(1000, 780)
        Me.MinimumSize = New System.Drawing.Size(410, 465)
        Me.Name = "frmSeaMain"
        Me.Text = "VelbeNo"
        Me.TopMost = True
        Me.TransparencyKey = System.Drawing.Color.FromArgb(CType(CType(201, Byte), Integer), CType(CType(202, Byte), Integer), CType(CType(203, Byte), Integer))
        Me.ContextMenuStrip1.ResumeLayout(False)
        Me.MainTableLayoutPanel.ResumeLayout(False)
        Me.MainTableLayoutPanel.PerformLayout()
        Me.FlowLayoutPanel1.ResumeLayout(False)
        CType(Me.pbSelfTab, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbEmpTab, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbEduTab, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbMilTab, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbRefTab, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbSettings, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbAbout, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbExit, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlSettings.ResumeLayout(False)
        Me.pnlSettings.PerformLayout()
        Me.fpanelSelf.ResumeLayout(False)
        Me.fpanelSelf.PerformLayout()
        CType(Me.SelfInfoBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dsSelf, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SelfInfoBindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SelfInfoBindingNavigator.ResumeLayout(False)
        Me.SelfInfoBindingNavigator.PerformLayout()
        Me.fpanelEmp.ResumeLayout(False)
        Me.fpanelEmp.PerformLayout()
        CType(Me.EmployersBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dsEmp, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmpBindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.EmpBindingNavigator.ResumeLayout(False)
        Me.EmpBindingNavigator.PerformLayout()
        Me.fpanelEdu.ResumeLayout(False)
        Me.fpanelEdu.PerformLayout()
        CType(Me.EducationBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dsEdu, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EduBindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.EduBindingNavigator.ResumeLayout(False)
        Me.EduBindingNavigator.PerformLayout()
        Me.fpanelMil.ResumeLayout(False)
        Me.fpanelMil.PerformLayout()
        CType(Me.MilitaryBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dsMil, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MilBindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.MilBindingNavigator.ResumeLayout(False)
        Me.MilBindingNavigator.PerformLayout()
        Me.fpanelRef.ResumeLayout(False)
        Me.fpanelRef.PerformLayout()
        CType(Me.ReferencesBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dsRef, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RefBindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.RefBindingNavigator.ResumeLayout(False)
        Me.RefBindingNavigator.PerformLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
End Class
