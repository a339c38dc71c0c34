' Declares part of a Windows Forms window: its education-record controls, toolbar buttons, display
' options and two private state fields. Because the controls are declared WithEvents, methods in
' the class can handle their events through Handles clauses.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmSeaMain
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents txtEduGraduationDate As RichTextBox
    Friend WithEvents txtEduMajor As RichTextBox
    Friend WithEvents txtEduDegree As RichTextBox
    Friend WithEvents txtEduGPA As RichTextBox
    Friend WithEvents txtEduHonors As RichTextBox
    ''' <summary>
    ''' These toolstrip items share the Edu suffix with the navigator. A BindingNavigator acts on
    ''' such items only when they are assigned to its item properties.
    ''' </summary>
    Friend WithEvents EduBindingNavigator As BindingNavigator
    Friend WithEvents AddButtonEdu As ToolStripButton
    Friend WithEvents BindingNavigatorCountItem2 As ToolStripLabel
    Friend WithEvents DeleteButtonEdu As ToolStripButton
    Friend WithEvents MoveFirstButtonEdu As ToolStripButton
    Friend WithEvents MovePreviousButtonEdu As ToolStripButton
    Friend WithEvents PositionEdu As ToolStripTextBox
    Friend WithEvents MoveNextButtonEdu As ToolStripButton
    Friend WithEvents MoveLastButtonEdu As ToolStripButton
    Friend WithEvents SaveButtonEdu As ToolStripButton
    Friend WithEvents radioTextNormal As RadioButton
    Friend WithEvents radioTextLarge As RadioButton
    Friend WithEvents pbAbout As PictureBox
    Friend WithEvents PictureBox1 As PictureBox
    Friend WithEvents chkTopMost As CheckBox
    Friend WithEvents chkCopyField As CheckBox
    Friend WithEvents txtSelfCustomField As RichTextBox
    Friend WithEvents Label2 As Label
    Friend WithEvents linkLabelPayPal As LinkLabel
    Friend WithEvents btnUpdate As Button

    ''' <summary>
    ''' Dim at class level makes this a private field, so it starts as Nothing until assigned.
    ''' </summary>
    Dim TabSelected As String

    ''' <summary>
    ''' Private field that starts as False until assigned.
    ''' </summary>
    Dim ClickCopy As Boolean
End Class
