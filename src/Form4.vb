' Windows Forms window, marked as designer-managed, that holds an off-screen bitmap, a native GDI
' BitBlt import, and many numeric and flag fields kept as per-instance state for the form's
' lifetime.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class Form4
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' A Bitmap owns unmanaged GDI+ resources until it is disposed.
    ''' </summary>
    Private memoryImage As Bitmap
    ''' <summary>
    ''' Long is 64-bit in VB.NET.
    ''' </summary>
    Private t As Long, X As Long, Y As Long, xs As Long, ys As Long, xd As Long, yd As Long
    Private alpha As Single, h As Single, ax As Single, ay As Single, xr As Single, yr As Single, xnieuw As Long, ynieuw As Long
    ''' <summary>
    ''' Dim at class level declares Private fields, like the declarations above.
    ''' </summary>
    Dim av As Single
    Dim qm_buit As Single
    Dim qm_rec As Single
    Dim qm_toev As Single
    Dim qm_toev_m3 As Single
    Dim qm_toev_m3_h As Single
    Dim qm_afv As Single
    Dim delta_t As Single
    Dim wtw_rendement As Single
    Dim wtw_rendement_1 As Single
    Dim wtw_rendement_2 As Single
    Dim unit_1_cond As Single
    Dim unit_2a_cond As Single
    Dim unit_2b_cond As Single
    Dim unit_3_cond As Single
    Dim unit_4_cond As Single
    Dim unit_5_cond As Single
    Dim unit_6_cond As Single
    Dim unit_7a_cond As Single
    Dim unit_7b_cond As Single
    Dim units_cond As Single
    Dim unit_8_cond As Single
    Dim flag_cond As Boolean
    Dim tw_v_rend As Single
    Dim v_terug As Single
    Dim v_cond As Single
    Dim unit_3_max_av As Single
    Dim unit_3_max_dt As Single
    Dim unit_3_temp_av As Single
    Dim unit_3_nieuw_temp As Single
    Dim unit_4_max_av As Single
    Dim unit_4_max_dt As Single
    Dim unit_4_temp_av As Single
    Dim unit_4_nieuw_temp As Single
    Dim unit_5_max_av As Single
    Dim unit_5_max_dt As Single
    Dim unit_5_temp_av As Single
    Dim unit_5_nieuw_temp As Single
    Private Const pi As Double = 3.1415
    Dim str_rend As String
    Private x1 As Single
    Private y1 As Single
    Private x2 As Single
    Private y2 As Single
    Private oud_x1 As Single
    Private oud_y1 As Single
    Private oud_x2 As Single
    Private oud_y2 As Single
    ''' <summary>
    ''' Short is 16-bit, ranging from -32768 to 32767.
    ''' </summary>
    Private flag_start As Short
    Private tussen_enthalpie As Single
    Private beschikbaar_enthalpie As Single
    Private optel_enthalpie As Single
    Private dauwpunt As Single
    Private piet As Single
    Private tel As Single
    Private eindtemp As Single
    Private beschikbaar As Single
    Private over As Single
    ''' <summary>
    ''' These are Double (about 15 significant digits), not Single (about 7).
    ''' </summary>
    Private a As Double
    Private b As Double
    Private c As Double
    Private d As Double
    Private dauwpunt_aanvoerlucht As Double

    ''' <summary>
    ''' GDI BitBlt copies an nWidth by nHeight pixel block from the source device context at (nXSrc,
    ''' nYSrc) to the destination context at (nXDest, nYDest), with dwRop choosing the raster
    ''' operation; both handles must be valid device contexts.
    ''' </summary>
    Private Declare Function BitBlt Lib "gdi32.dll" (ByVal hdcDest As IntPtr, ByVal nXDest As Integer, ByVal nYDest As Integer, ByVal nWidth As Integer, ByVal nHeight As Integer, ByVal hdcSrc As IntPtr, ByVal nXSrc As Integer, ByVal nYSrc As Integer, ByVal dwRop As Integer) As Long
End Class
