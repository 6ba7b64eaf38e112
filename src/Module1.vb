''' <summary>
''' Keeps the program's shared state in one module: physical air values such as pressure,
''' temperatures, humidity and enthalpy parts, caption strings with English defaults, a fixed table
''' array, and flags and counters around creating, filling, removing and loading points. Its fields
''' are public and are initialised when the module is first used, and main opens the single Form1
''' instance modally.
''' </summary>
Module Module1

  Public hoogte As Double ' in meter
  Public druk As Double ' nbt in mB 
  Public my_av As Double
  Public str_versie As String = "Mollier Demo 4.70"


  Public nbt, rv, av, temp, tn, ekj As Double
  Public voelbaar_lucht, voelbaar_water, latent_waterdamp, dp, pd, ro, sv As Double

  ''' <summary>
  ''' Created while the module initialises, so main shows this exact instance; ShowDialog blocks
  ''' until the form is closed.
  ''' </summary>
  Public myform1 As New Form1
  Public obj_buiten As New cls_buiten

  Public temp_grafiek, rv_grafiek As Double


  Public str_t1 As String
  'nieuwe variabelen voor de grafiek
  'opgebouwd uit:
  'str_Droge Bol,str_Natte_Bol,Enthalpie of  voelbare warangt Lucht, voelbare wrangt water, latente warmte, dauwpunt, dampspanning, soortelijk massa, soortelijk volume, 
  'Taalkeuze   '' 1 EN IS GEKOZEN
  Public taal As Integer = 1
  Public str_n As String
  Public str_commentaar As String

  Public str_Droge_Bol As String
  Public str_Natte_Bol As String
  Public str_vocht As String
  Public str_Abs_V As String
  Public str_delta_A As String

  Public str_Enthalpie As String
  Public str_delta_E As String
  Public str_Voelbaar_Lucht As String
  Public str_delta_L As String
  Public str_Voelbaar_Water As String
  Public str_delta_W As String
  Public str_Latent_Waterdamp As String
  Public str_delta_WD As String
  Public str_Dauwpunt As String
  Public str_Dampspan As String
  Public str_Soort_Mas As String
  Public str_Soort_Vol As String

  Public str_X_pos As String
  Public str_Y_pos As String

  Public str_Info As String
  Public str_koel As String = "Cool/Drying"
  Public str_verwarmen As String = "Heating"
  Public str_bev_stoom As String = "Hum:steam"
  Public str_bev_water As String = "Hum:water"
  Public str_vent As String = "ventilator"
  Public str_l As String = "empty "


  Public str_koelg_h As String = " kg Air/h"
  Public str_koelg_s As String = " kg Air/s"
  Public str_koelg_w_h As String = " kg Water/h"
  Public str_w_d = "Water delta t=20"
  Public str_s_p = "Steamproduktion"
  Public str_koelr As String = "cross_flow"
  Public str_ww As String = "heatwheel"
  Public str_koelant_v As String = "Water_recover"
  Public str_rend As String = "Profit: "
  Public str_buitenunit As String = "OutsideAir"
  Public str_afvoerunit As String = "Exhaust air"
  Public str_lucht_sec As String = " m³ Air/Sec"
  Public str_lucht_uur As String = " m³ Air/Hour"
  Public str_druk As String = "Pres.="
  Public str_luchtdruk As String = "AirPressure = "
  Public Str_range As String = "Range"
  Public str_hoogte As String = "  Height="
  Public ld As Double = 101.3
  ''' <summary>
  ''' Computed once from ld's initial value, so a later change to ld does not update it; 10 × 101.3
  ''' kPa (standard atmosphere) gives 1013 mbar, the unit noted for druk.
  ''' </summary>
  Public luchtdruk As Double = 10 * ld


  ''' <summary>
  ''' The bound 100 gives 101 slots, indices 0 to 100, and each stays Nothing until an object is
  ''' assigned.
  ''' </summary>
  Public tabellen(100) As Cls_tabel
  Public flag_verwijder_row As Boolean = False
  Public flag_maak_nieuw_punt As Boolean = False
  Public flag_vul_nieuw_punt As Boolean = False
  Public flag_load_vul_nieuw_punt As Boolean = False
  Public flag_loadfile As Boolean = False
  Public punt_teller As Integer = 0
  ''' <summary>
  ''' Both start at -1, outside tabellen's 0 to 100 index range, while punt_teller starts at 0.
  ''' </summary>
  Public oud_punt_teller As Integer = -1
  Public nieuw_punt_teller As Integer = -1
  Public grafiek_keuze As Integer = 4
  Public pi As Double = Math.PI
  Sub main()
    myform1.ShowDialog()


  End Sub

End Module
