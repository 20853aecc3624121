' Part of Form4 that creates a fixed set of public cls_unit and cls_varunit objects with each form
' instance, together with a shared object grid and a counter, and releases the designer components
' when the form is disposed.
Imports System.Math

Partial Public Class Form4
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer

    Public obj_munit1a As New cls_unit
    Public obj_munit1b As New cls_unit
    Public obj_munit2a As New cls_unit
    Public obj_munit2b As New cls_unit
    Public obj_munit3a As New cls_unit
    Public obj_munit3b As New cls_unit
    Public obj_munit4a As New cls_unit
    Public obj_munit4b As New cls_unit
    Public obj_munit5a As New cls_unit
    Public obj_munit5b As New cls_unit
    Public obj_munit6a As New cls_unit
    Public obj_munit6b As New cls_unit
    Public obj_wtw_a As New cls_unit
    Public obj_wtw_b As New cls_unit
    Public obj_munit7a As New cls_unit
    Public obj_munit7b As New cls_unit
    Public obj_munit8 As New cls_unit
    Public obj_dauwpunt As New cls_unit
    Public obj_berekening As New cls_unit
    Public obj_mvarunit1 As New cls_varunit
    Public obj_mvarunit2 As New cls_varunit
    Public obj_mvarunit3 As New cls_varunit
    Public obj_mvarunit4 As New cls_varunit

    ''' <summary>
    ''' Bounds are inclusive upper indices, so org has 12 rows by 5 columns, 60 slots, each Nothing
    ''' until assigned.
    ''' </summary>
    Public org(11, 4) As Object
    Dim teller3 As Int16 = 0

    ''' <summary>
    ''' The field initializers above run before InitializeComponent, so every unit object already
    ''' exists when the designer controls are built.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Components are released only when disposing is True; the base Dispose runs in both
        ' cases.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

End Class
