Partial Public Class frmSeaMain
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer

#Region "Varibles used for the Data Base files"

    ''' <summary>
    ''' Paths are fixed when the form is created and point to the executable's folder, not the
    ''' current working directory.
    ''' </summary>
    Public xSelfDataBaseData As String = My.Application.Info.DirectoryPath & "\\xmlDataSelf.xml"
    Public xEmpDataBaseData As String = My.Application.Info.DirectoryPath & "\\xmlDataEmp.xml"
    Public xEduDataBaseData As String = My.Application.Info.DirectoryPath & "\\xmlDataEdu.xml"
    Public xMilDataBaseData As String = My.Application.Info.DirectoryPath & "\\xmlDataMil.xml"
    Public xRefDataBaseData As String = My.Application.Info.DirectoryPath & "\\xmlDataRef.xml"

#End Region

    Public Sub New()
        InitializeComponent()
    End Sub

    ''' <summary>
    ''' Mono's ContainerControl.Validate is not implemented: it returns True and validates nothing, so
    ''' the text of the box that still has the focus would never reach its record before a Save. This
    ''' pushes that box's bindings, as Validate does on Windows, and then calls the base.
    ''' </summary>
    Public Shadows Function Validate() As Boolean
        If ActiveControl IsNot Nothing Then
            For Each focusedBinding As Binding In ActiveControl.DataBindings
                focusedBinding.WriteValue()
            Next
        End If
        Return MyBase.Validate()
    End Function

    ''' <summary>
    ''' Mono's BindingNavigator moves and adds without validating the form first, so the focused box's
    ''' text would miss the record in view. Mono raises ItemClicked before the button's own Click.
    ''' </summary>
    Private Sub Navigator_ItemClicked(sender As Object, e As ToolStripItemClickedEventArgs) Handles SelfInfoBindingNavigator.ItemClicked, EmpBindingNavigator.ItemClicked, EduBindingNavigator.ItemClicked, MilBindingNavigator.ItemClicked, RefBindingNavigator.ItemClicked
        Validate()
    End Sub

    ''' <summary>
    ''' Mono's BindingSource.AddNew leaves the view where it was; this moves it to a row just added
    ''' that is still new, so the rows read from the files at start do not move the view.
    ''' </summary>
    Private Sub BindingSource_ListChanged(sender As Object, e As System.ComponentModel.ListChangedEventArgs) Handles SelfInfoBindingSource.ListChanged, EmployersBindingSource.ListChanged, EducationBindingSource.ListChanged, MilitaryBindingSource.ListChanged, ReferencesBindingSource.ListChanged
        Dim source As BindingSource = CType(sender, BindingSource)
        If e.ListChangedType = System.ComponentModel.ListChangedType.ItemAdded AndAlso CType(source(e.NewIndex), DataRowView).IsNew Then
            source.Position = e.NewIndex
        End If
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            ' Managed components are touched only on an explicit Dispose, not from a finalizer.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' Runs even if disposing the components throws.
            MyBase.Dispose(disposing)
        End Try
    End Sub

End Class
