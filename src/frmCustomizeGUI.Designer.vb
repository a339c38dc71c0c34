<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmCustomizeGUI
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmCustomizeGUI))
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.tabSelf = New System.Windows.Forms.TabPage()
        Me.tabEmp = New System.Windows.Forms.TabPage()
        Me.tabEdu = New System.Windows.Forms.TabPage()
        Me.tabMil = New System.Windows.Forms.TabPage()
        Me.tabRef = New System.Windows.Forms.TabPage()
        Me.chkSelfName = New System.Windows.Forms.CheckBox()
        Me.chkSelfStreetAddress = New System.Windows.Forms.CheckBox()
        Me.chkSelfCity = New System.Windows.Forms.CheckBox()
        Me.chkSelfState = New System.Windows.Forms.CheckBox()
        Me.chkSelfZip = New System.Windows.Forms.CheckBox()
        Me.chkSelfEmail = New System.Windows.Forms.CheckBox()
        Me.chkSelfCustomField = New System.Windows.Forms.CheckBox()
        Me.TabControl1.SuspendLayout()
        Me.tabSelf.SuspendLayout()
        Me.SuspendLayout()
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.tabSelf)
        Me.TabControl1.Controls.Add(Me.tabEmp)
        Me.TabControl1.Controls.Add(Me.tabEdu)
        Me.TabControl1.Controls.Add(Me.tabMil)
        Me.TabControl1.Controls.Add(Me.tabRef)
        Me.TabControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabControl1.Location = New System.Drawing.Point(0, 0)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(396, 350)
        Me.TabControl1.TabIndex = 0
        '
        'tabSelf
        '
        Me.tabSelf.Controls.Add(Me.chkSelfCustomField)
        Me.tabSelf.Controls.Add(Me.chkSelfEmail)
        Me.tabSelf.Controls.Add(Me.chkSelfZip)
        Me.tabSelf.Controls.Add(Me.chkSelfState)
        Me.tabSelf.Controls.Add(Me.chkSelfCity)
        Me.tabSelf.Controls.Add(Me.chkSelfStreetAddress)
        Me.tabSelf.Controls.Add(Me.chkSelfName)
        Me.tabSelf.Location = New System.Drawing.Point(4, 22)
        Me.tabSelf.Name = "tabSelf"
        Me.tabSelf.Padding = New System.Windows.Forms.Padding(3)
        Me.tabSelf.Size = New System.Drawing.Size(388, 324)
        Me.tabSelf.TabIndex = 0
        Me.tabSelf.Text = "Self"
        Me.tabSelf.UseVisualStyleBackColor = True
        '
        'tabEmp
        '
        Me.tabEmp.Location = New System.Drawing.Point(4, 22)
        Me.tabEmp.Name = "tabEmp"
        Me.tabEmp.Padding = New System.Windows.Forms.Padding(3)
        Me.tabEmp.Size = New System.Drawing.Size(388, 324)
        Me.tabEmp.TabIndex = 1
        Me.tabEmp.Text = "Employers"
        Me.tabEmp.UseVisualStyleBackColor = True
        '
        'tabEdu
        '
        Me.tabEdu.Location = New System.Drawing.Point(4, 22)
        Me.tabEdu.Name = "tabEdu"
        Me.tabEdu.Size = New System.Drawing.Size(388, 324)
        Me.tabEdu.TabIndex = 2
        Me.tabEdu.Text = "Education"
        Me.tabEdu.UseVisualStyleBackColor = True
        '
        'tabMil
        '
        Me.tabMil.Location = New System.Drawing.Point(4, 22)
        Me.tabMil.Name = "tabMil"
        Me.tabMil.Size = New System.Drawing.Size(388, 324)
        Me.tabMil.TabIndex = 3
        Me.tabMil.Text = "Military"
        Me.tabMil.UseVisualStyleBackColor = True
        '
        'tabRef
        '
        Me.tabRef.Location = New System.Drawing.Point(4, 22)
        Me.tabRef.Name = "tabRef"
        Me.tabRef.Size = New System.Drawing.Size(388, 324)
        Me.tabRef.TabIndex = 4
        Me.tabRef.Text = "References"
        Me.tabRef.UseVisualStyleBackColor = True
        '
        'chkSelfName
        '
        Me.chkSelfName.AutoSize = True
        Me.chkSelfName.Location = New System.Drawing.Point(20, 40)
        Me.chkSelfName.Name = "chkSelfName"
        Me.chkSelfName.Size = New System.Drawing.Size(54, 17)
        Me.chkSelfName.TabIndex = 0
        Me.chkSelfName.Text = "Name"
        Me.chkSelfName.UseVisualStyleBackColor = True
        '
        'chkSelfStreetAddress
        '
        Me.chkSelfStreetAddress.AutoSize = True
        Me.chkSelfStreetAddress.Location = New System.Drawing.Point(20, 63)
        Me.chkSelfStreetAddress.Name = "chkSelfStreetAddress"
        Me.chkSelfStreetAddress.Size = New System.Drawing.Size(95, 17)
        Me.chkSelfStreetAddress.TabIndex = 1
        Me.chkSelfStreetAddress.Text = "Street Address"
        Me.chkSelfStreetAddress.UseVisualStyleBackColor = True
        '
        'chkSelfCity
        '
        Me.chkSelfCity.AutoSize = True
        Me.chkSelfCity.Location = New System.Drawing.Point(20, 86)
        Me.chkSelfCity.Name = "chkSelfCity"
        Me.chkSelfCity.Size = New System.Drawing.Size(43, 17)
        Me.chkSelfCity.TabIndex = 2
        Me.chkSelfCity.Text = "City"
        Me.chkSelfCity.UseVisualStyleBackColor = True
        '
        'chkSelfState
        '
        Me.chkSelfState.AutoSize = True
        Me.chkSelfState.Location = New System.Drawing.Point(20, 109)
        Me.chkSelfState.Name = "chkSelfState"
        Me.chkSelfState.Size = New System.Drawing.Size(51, 17)
        Me.chkSelfState.TabIndex = 3
        Me.chkSelfState.Text = "State"
        Me.chkSelfState.UseVisualStyleBackColor = True
        '
        'chkSelfZip
        '
        Me.chkSelfZip.AutoSize = True
        Me.chkSelfZip.Location = New System.Drawing.Point(20, 132)
        Me.chkSelfZip.Name = "chkSelfZip"
        Me.chkSelfZip.Size = New System.Drawing.Size(41, 17)
        Me.chkSelfZip.TabIndex = 4
        Me.chkSelfZip.Text = "Zip"
        Me.chkSelfZip.UseVisualStyleBackColor = True
        '
        'chkSelfEmail
        '
        Me.chkSelfEmail.AutoSize = True
        Me.chkSelfEmail.Location = New System.Drawing.Point(20, 155)
        Me.chkSelfEmail.Name = "chkSelfEmail"
        Me.chkSelfEmail.Size = New System.Drawing.Size(51, 17)
        Me.chkSelfEmail.TabIndex = 5
        Me.chkSelfEmail.Text = "Email"
        Me.chkSelfEmail.UseVisualStyleBackColor = True
        '
        'chkSelfCustomField
        '
        Me.chkSelfCustomField.AutoSize = True
        Me.chkSelfCustomField.Location = New System.Drawing.Point(20, 178)
        Me.chkSelfCustomField.Name = "chkSelfCustomField"
        Me.chkSelfCustomField.Size = New System.Drawing.Size(86, 17)
        Me.chkSelfCustomField.TabIndex = 6
        Me.chkSelfCustomField.Text = "Custom Field"
        Me.chkSelfCustomField.UseVisualStyleBackColor = True
        '
        'frmCustomizeGUI
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(396, 350)
        Me.Controls.Add(Me.TabControl1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frmCustomizeGUI"
        Me.Text = "Customize Interface"
        Me.TabControl1.ResumeLayout(False)
        Me.tabSelf.ResumeLayout(False)
        Me.tabSelf.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents tabSelf As System.Windows.Forms.TabPage
    Friend WithEvents chkSelfCustomField As System.Windows.Forms.CheckBox
    Friend WithEvents chkSelfEmail As System.Windows.Forms.CheckBox
    Friend WithEvents chkSelfZip As System.Windows.Forms.CheckBox
    Friend WithEvents chkSelfState As System.Windows.Forms.CheckBox
    Friend WithEvents chkSelfCity As System.Windows.Forms.CheckBox
    Friend WithEvents chkSelfStreetAddress As System.Windows.Forms.CheckBox
    Friend WithEvents chkSelfName As System.Windows.Forms.CheckBox
    Friend WithEvents tabEmp As System.Windows.Forms.TabPage
    Friend WithEvents tabEdu As System.Windows.Forms.TabPage
    Friend WithEvents tabMil As System.Windows.Forms.TabPage
    Friend WithEvents tabRef As System.Windows.Forms.TabPage
End Class
