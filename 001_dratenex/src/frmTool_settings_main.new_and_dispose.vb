' Holds the form's selection and lookup state, builds the form through the designer's
' InitializeComponent, and disposes designer-created components when the form is explicitly
' disposed.
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraGrid.Views.Grid

Partial Public Class frmTool_settings_main
    Inherits DevExpress.XtraEditors.XtraForm

    'Required by the Windows Form Designer

    Private dictLocked_settings As New Dictionary(Of String, List(Of Integer))

    ''' <summary>
    ''' Each of these four starts at -1 until code assigns it.
    ''' </summary>
    Private intSelected_group As Integer = -1
    Private intProperty_record_no As Integer = -1
    Private intTool_properties_group_record_link As Integer = -1
    Private intProperty_record_no_link As Integer = -1

    Private lstTools As New List(Of String)
    Private dictProperty As New Dictionary(Of String, DataRow)

    ''' <summary>
    ''' Field initializers run when the form is constructed, so StrCompany_id and StrCompany_key
    ''' must already hold values before New is called.
    ''' </summary>
    Dim listManager As New ListManager(StrCompany_id, StrCompany_key)

    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Components are released only on an explicit dispose and only if the designer created a
        ' container.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

End Class
