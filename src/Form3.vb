' A Windows Forms window that shows four units and an outdoor unit, each with labels, scroll bars,
' combo boxes and pictures, plus a timer, a print button and a print document. The form creates
' one cls_unit and one cls_varunit object for each of the four units, and keeps a set of public
' numeric fields that other code can read and write through the form instance. The constructor
' builds the controls, and Dispose releases the designer's component container before the base
' form cleans up.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class Form3
    Inherits System.Windows.Forms.Form

    'Windows Form Designer ondersteuning vereist
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Because these fields are declared WithEvents, any method with a Handles clause naming one of
    ''' them is attached when the field is assigned in InitializeComponent, and detached again if
    ''' the field is reassigned.
    ''' </summary>
    Friend WithEvents lbl_buNIT_ekj As System.Windows.Forms.Label
    Friend WithEvents lbl_bUNIT_ld As System.Windows.Forms.Label
    Friend WithEvents Lbl_UNIT4_TEmp As System.Windows.Forms.Label
    Friend WithEvents lbl_bUNIT_hoogte As System.Windows.Forms.Label
    Friend WithEvents hsb_b_rv As System.Windows.Forms.HScrollBar
    Friend WithEvents lbl_bUNIT_abs As System.Windows.Forms.Label
    Friend WithEvents buitenunit As System.Windows.Forms.GroupBox
    Friend WithEvents lbl_bUNIT_rv As System.Windows.Forms.Label
    Friend WithEvents hsb_b_ld As System.Windows.Forms.HScrollBar
    Friend WithEvents hsb_b_t As System.Windows.Forms.HScrollBar
    Friend WithEvents lbl_bUNIT_TEMP As System.Windows.Forms.Label
    Friend WithEvents PrintDocument1 As System.Drawing.Printing.PrintDocument
    Friend WithEvents Lbl_UNIT4_rv As System.Windows.Forms.Label
    Friend WithEvents Print_screen As System.Windows.Forms.Button
    Friend WithEvents fra_unit4 As System.Windows.Forms.GroupBox
    Friend WithEvents unit2_pic As System.Windows.Forms.PictureBox
    Friend WithEvents unit2 As System.Windows.Forms.GroupBox
    Friend WithEvents Lbl_UNIT_2_WAARDE As System.Windows.Forms.Label
    Friend WithEvents HScrollBar2 As System.Windows.Forms.HScrollBar
    Friend WithEvents ComboBox2 As System.Windows.Forms.ComboBox
    Friend WithEvents Lbl_UNIT_3_WAARDE As System.Windows.Forms.Label
    Friend WithEvents unit1 As System.Windows.Forms.GroupBox
    Friend WithEvents unit1_pic As System.Windows.Forms.PictureBox
    Friend WithEvents Lbl_UNIT_1_WAARDE As System.Windows.Forms.Label
    Friend WithEvents HScrollBar1 As System.Windows.Forms.HScrollBar
    Friend WithEvents ComboBox1 As System.Windows.Forms.ComboBox
    Friend WithEvents condens_c As System.Windows.Forms.PictureBox
    Friend WithEvents condens_b As System.Windows.Forms.PictureBox
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents condens_a As System.Windows.Forms.PictureBox
    Friend WithEvents unit3_pic As System.Windows.Forms.PictureBox
    Friend WithEvents Lbl_UNITs_Con As System.Windows.Forms.Label
    Friend WithEvents unit4_condens As System.Windows.Forms.PictureBox
    Friend WithEvents unit3_condens As System.Windows.Forms.PictureBox
    Friend WithEvents unit2_condens As System.Windows.Forms.PictureBox
    Friend WithEvents Lbl_UNIT_4_WAARDE As System.Windows.Forms.Label
    Friend WithEvents unit1_condens As System.Windows.Forms.PictureBox
    Friend WithEvents Lbl_UNIT4_Con As System.Windows.Forms.Label
    Friend WithEvents unit4 As System.Windows.Forms.GroupBox
    Friend WithEvents unit4_pic As System.Windows.Forms.PictureBox
    Friend WithEvents HScrollBar4 As System.Windows.Forms.HScrollBar
    Friend WithEvents ComboBox4 As System.Windows.Forms.ComboBox
    Friend WithEvents unit3 As System.Windows.Forms.GroupBox
    Friend WithEvents HScrollBar3 As System.Windows.Forms.HScrollBar
    Friend WithEvents ComboBox3 As System.Windows.Forms.ComboBox
    Friend WithEvents Lbl_UNIT3_Con As System.Windows.Forms.Label
    Friend WithEvents Lbl_UNIT2_Con As System.Windows.Forms.Label
    Friend WithEvents Lbl_UNIT1_Con As System.Windows.Forms.Label
    Friend WithEvents units As System.Windows.Forms.GroupBox

    ''' <summary>
    ''' This Bitmap is not added to components, so the Dispose override below does not release it.
    ''' </summary>
    Private memoryImage As Bitmap
    ''' <summary>
    ''' Field initializers run after the base Form constructor and before InitializeComponent, so
    ''' all eight unit objects already exist when control events fire during setup.
    ''' </summary>
    Public obj_unit1 As cls_unit = New cls_unit
    Public obj_unit2 As cls_unit = New cls_unit
    Public obj_unit3 As cls_unit = New cls_unit
    Public obj_unit4 As cls_unit = New cls_unit
    Public obj_varunit1 As cls_varunit = New cls_varunit
    Public obj_varunit2 As cls_varunit = New cls_varunit
    Public obj_varunit3 As cls_varunit = New cls_varunit
    Public obj_varunit4 As cls_varunit = New cls_varunit
    Public flag_condens As Single
    ''' <summary>
    ''' Int16 holds only -32768 to 32767, so any coordinate or value stored here outside that range
    ''' raises an overflow on assignment.
    ''' </summary>
    Public x1 As Int16
    Public x2 As Int16
    Public y1 As Int16
    Public y2 As Int16
    Public units_condens As Double
    Public vunits_condens As Double
    Public str_t As String
    Public b_massa_h As Double
    Public m3lucht As Double
    Public kg_lucht_sec As Double
    Public vunit1_med_s As Double
    Public vunit2_med_s As Double
    Public vunit3_med_s As Double
    Public vunit4_med_s As Double
    Public vunit1_med_h As Double
    Public vunit2_med_h As Double
    Public vunit3_med_h As Double
    Public vunit4_med_h As Double
    Public vunit1_gr_h As Double
    Public vunit2_gr_h As Double
    Public vunit3_gr_h As Double
    Public vunit4_gr_h As Double
    Public yh As Int16
    ''' <summary>
    ''' With no As clause, these fields are typed Object, which compiles only with Option Strict
    ''' Off, so their values are late bound and any number stored in them is boxed.
    ''' </summary>
    Public unit_1_nieuw_temp
    Public unit_2_nieuw_temp
    Public unit_3_nieuw_temp
    Public unit_4_nieuw_temp
    Public teken_frame
    Public kleur
    Public breedte
    Private dauwpunt_aanvoerlucht As Double

    ''' <summary>
    ''' Declare maps this to the native gdi32 BitBlt, which copies a rectangle of pixels from the
    ''' source device context to the destination one; dwRop selects how source and destination
    ''' pixels are combined.
    ''' </summary>
    Private Declare Function BitBlt Lib "gdi32.dll" (ByVal hdcDest As System.IntPtr, ByVal nXDest As Integer, ByVal nYDest As Integer, ByVal nWidth As Integer, ByVal nHeight As Integer, ByVal hdcSrc As System.IntPtr, ByVal nXSrc As Integer, ByVal nYSrc As Integer, ByVal dwRop As Integer) As Long

    ''' <summary>
    ''' InitializeComponent must run before any code touches the control fields, because until then
    ''' they are all Nothing.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    ''' <summary>
    ''' disposing is True only for an explicit Dispose call and False when called from the
    ''' finalizer, where managed objects must not be touched.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' components stays Nothing when the designer added no components that need a container,
        ' hence the check.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' The base call always runs, including on the finalizer path, so the form's own window
        ' resources are released.
        MyBase.Dispose(disposing)
    End Sub
End Class
