<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmSettings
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
        Me.Label2 = New System.Windows.Forms.Label()
        Me.radioTextNormal = New System.Windows.Forms.RadioButton()
        Me.radioTextLarge = New System.Windows.Forms.RadioButton()
        Me.chkTopMost = New System.Windows.Forms.CheckBox()
        Me.btnUpdate = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(12, 21)
        Me.Label2.Margin = New System.Windows.Forms.Padding(3, 12, 3, 0)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(83, 13)
        Me.Label2.TabIndex = 19
        Me.Label2.Text = "Text box height:"
        '
        'radioTextNormal
        '
        Me.radioTextNormal.AutoSize = True
        Me.radioTextNormal.Checked = True
        Me.radioTextNormal.Location = New System.Drawing.Point(24, 37)
        Me.radioTextNormal.Margin = New System.Windows.Forms.Padding(15, 3, 3, 3)
        Me.radioTextNormal.Name = "radioTextNormal"
        Me.radioTextNormal.Size = New System.Drawing.Size(135, 17)
        Me.radioTextNormal.TabIndex = 16
        Me.radioTextNormal.TabStop = True
        Me.radioTextNormal.Text = "Normal (20 pixel height)"
        Me.radioTextNormal.UseVisualStyleBackColor = True
        '
        'radioTextLarge
        '
        Me.radioTextLarge.AutoSize = True
        Me.radioTextLarge.Location = New System.Drawing.Point(24, 60)
        Me.radioTextLarge.Margin = New System.Windows.Forms.Padding(15, 3, 3, 12)
        Me.radioTextLarge.Name = "radioTextLarge"
        Me.radioTextLarge.Size = New System.Drawing.Size(129, 17)
        Me.radioTextLarge.TabIndex = 17
        Me.radioTextLarge.Text = "Large (25 pixel height)"
        Me.radioTextLarge.UseVisualStyleBackColor = True
        '
        'chkTopMost
        '
        Me.chkTopMost.AutoSize = True
        Me.chkTopMost.Checked = True
        Me.chkTopMost.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkTopMost.Location = New System.Drawing.Point(12, 92)
        Me.chkTopMost.Name = "chkTopMost"
        Me.chkTopMost.Size = New System.Drawing.Size(96, 17)
        Me.chkTopMost.TabIndex = 18
        Me.chkTopMost.Text = "Always on Top"
        Me.chkTopMost.UseVisualStyleBackColor = True
        '
        'btnUpdate
        '
        Me.btnUpdate.Location = New System.Drawing.Point(22, 115)
        Me.btnUpdate.Margin = New System.Windows.Forms.Padding(13, 3, 3, 3)
        Me.btnUpdate.Name = "btnUpdate"
        Me.btnUpdate.Size = New System.Drawing.Size(121, 23)
        Me.btnUpdate.TabIndex = 20
        Me.btnUpdate.Text = "Check for Updates"
        Me.btnUpdate.UseVisualStyleBackColor = True
        '
        'frmSettings
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(284, 261)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.radioTextNormal)
        Me.Controls.Add(Me.radioTextLarge)
        Me.Controls.Add(Me.chkTopMost)
        Me.Controls.Add(Me.btnUpdate)
        Me.Name = "frmSettings"
        Me.Text = "VelbeNo Settings"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents Label2 As Label
    Friend WithEvents radioTextNormal As RadioButton
    Friend WithEvents radioTextLarge As RadioButton
    Friend WithEvents chkTopMost As CheckBox
    Friend WithEvents btnUpdate As Button
End Class
