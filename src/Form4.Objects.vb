' Partial form class that creates a fixed set of cls_unit objects (mostly in a/b pairs) and four
' cls_varunit objects as soon as the form is constructed, and holds them alongside a
' two-dimensional object table and a counter; the constructor builds the designer controls and
' Dispose releases the component container.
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
    ''' VB bounds are upper indices, so this is 12 rows by 5 columns (0..11, 0..4), every element
    ''' starting as Nothing.
    ''' </summary>
    Public org(11, 4) As Object
    ''' <summary>
    ''' Class-level Dim makes this private; Int16 limits it to -32768..32767.
    ''' </summary>
    Dim teller3 As Int16 = 0

    ''' <summary>
    ''' The New-initialized fields above are created before this body runs InitializeComponent.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The components container is disposed only on an explicit Dispose (disposing True), and
        ' only if the designer created one.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' The base form is disposed in every case.
        MyBase.Dispose(disposing)
    End Sub

End Class
