Imports ZedGraph
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class grafiek
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents line_20 As System.Windows.Forms.RadioButton
    Friend WithEvents tbp_thicness As System.Windows.Forms.TabPage
    Friend WithEvents Tbp_lines As System.Windows.Forms.TabPage
    Friend WithEvents Tbp_air_pressure As System.Windows.Forms.TabPage
    Friend WithEvents Tbp_Temp_Range As System.Windows.Forms.TabPage
    Friend WithEvents Tbp_raster As System.Windows.Forms.TabPage
    Friend WithEvents Tbp_clear As System.Windows.Forms.TabPage
    Friend WithEvents Rbtn_lw_4 As System.Windows.Forms.RadioButton
    Friend WithEvents Rbtn_lw_3 As System.Windows.Forms.RadioButton
    Friend WithEvents Rbtn_lw_2 As System.Windows.Forms.RadioButton
    Friend WithEvents Rbtn_lw_1 As System.Windows.Forms.RadioButton
    Friend WithEvents Chk_dampdruk As System.Windows.Forms.CheckBox
    Friend WithEvents chk_wet_bulb As System.Windows.Forms.CheckBox
    Friend WithEvents Chk_Soortelijke_massa As System.Windows.Forms.CheckBox
    Friend WithEvents chk_Enthalpie As System.Windows.Forms.CheckBox
    Friend WithEvents Lbl_air_pressure As System.Windows.Forms.Label
    Friend WithEvents Cmb_temp_range As System.Windows.Forms.ComboBox
    Friend WithEvents Chkb_Y_Major As System.Windows.Forms.CheckBox
    Friend WithEvents Chkb_Y_minor As System.Windows.Forms.CheckBox
    Friend WithEvents Chkb_X_Major As System.Windows.Forms.CheckBox
    Friend WithEvents Chkb_X_minor As System.Windows.Forms.CheckBox
    Friend WithEvents btn_verwijder_lijnen As System.Windows.Forms.Button
    Friend WithEvents hsb_druk As System.Windows.Forms.HScrollBar
    Friend WithEvents Timer_zg1 As System.Windows.Forms.Timer
    Friend WithEvents timer_load As System.Windows.Forms.Timer
    Friend WithEvents Lbl_status As System.Windows.Forms.Label
    Friend WithEvents lbl_tab As System.Windows.Forms.Label
    Friend WithEvents Website_link As System.Windows.Forms.LinkLabel

    Dim Curve As ZedGraph.CurveItem

    ''' <summary>
    ''' Twenty lists whose names step by 5 from 5 to 100, each filled separately.
    ''' </summary>
    Dim list_5 As New PointPairList()
    Dim list_10 As New PointPairList()
    Dim list_15 As New PointPairList()
    Dim list_20 As New PointPairList()
    Dim list_25 As New PointPairList()
    Dim list_30 As New PointPairList()
    Dim list_35 As New PointPairList()
    Dim list_40 As New PointPairList()
    Dim list_45 As New PointPairList()
    Dim list_50 As New PointPairList()
    Dim list_55 As New PointPairList()
    Dim list_60 As New PointPairList()
    Dim list_65 As New PointPairList()
    Dim list_70 As New PointPairList()
    Dim list_75 As New PointPairList()
    Dim list_80 As New PointPairList()
    Dim list_85 As New PointPairList()
    Dim list_90 As New PointPairList()
    Dim list_95 As New PointPairList()
    Dim list_100 As New PointPairList()

    ' pijlen t.b.v. voeren van markers
    Dim pijl(101) As ZedGraph.ArrowObj

    'tekst t.b.v. warden van templijnen in disagram
    Dim tekst(101) As ZedGraph.TextObj

    'tekst t.b.v enthalpie
    Dim ent_tekst(201) As ZedGraph.TextObj

    'tekst t.b.v soortelijke massa
    Dim sm_tekst(11) As ZedGraph.TextObj

    'tekst t.b.v. wetbulb
    Dim wetbulb_tekst(11) As ZedGraph.TextObj

    'tekst t.b.v. dampdruk
    Dim dampdruk_tekst(201) As ZedGraph.TextObj

    Dim m As Double = 0 ' rotatie hoek t.b.v. warden van templijnen in disagram
    Dim x As Integer = 0 ' tekst int waarde t.b.v. warden van templijnen in disagram

    'grafiek keuze default
    ' keuze uit + of - 5 temperatuur of + of - 10 temperatuur
    Dim grafiek_keuze As Int32 = 5 'geldige keuze 5 of 10
    Dim grafiek_min As Int32 = 30
    Dim grafiek_max As Int32 = 80
    Dim offset_x As Double = 0.3
    Dim offset_y As Double = 0.3


    ' default waarde voor opgave print lijnen dikte
    Dim flag_lijnen_dikte As Boolean = False
    Dim lijn_dikte As Int32 = 2 ' lijnen dikte printen staad op 2

    Dim startflag_lijnen_10 As Boolean = False
    Dim startflag_lijnen_20 As Boolean = False

    Dim startflag_lijn_dikte As Boolean = False ' start flag

    ''' <summary>
    ''' InitializeComponent must run first, because every WithEvents control field stays Nothing
    ''' until it assigns them.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Owned components are released only on an explicit Dispose, not when a finalizer calls
        ' this with disposing False.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' Always call the base method so the form's own handle and child controls are released on
        ' both paths.
        MyBase.Dispose(disposing)
    End Sub

End Class
