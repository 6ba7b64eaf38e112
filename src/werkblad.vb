''' <summary>
''' Shows psychrometric points in a grid bound to the tabellen array, one row per point, and keeps
''' it in step with the chart through a timer that polls counters kept outside this form. Row 0
''' holds unit labels written by eenheden. When punt_teller or nieuw_punt_teller changes,
''' Timer1_Tick calls berekening2, which turns temp_grafiek and rv_grafiek into saturation pressure,
''' humidity ratio, enthalpy and its parts, wet bulb, dew point and density for that row. Odd rows
''' store a baseline and the following even row shows differences from it. save_file writes the rows
''' as semicolon-separated text under a fixed header, load_file reads such a file back and resets
''' the counters so the timer's first check sees no change, and clicking a row header can clear a
''' row or mark it for a new point.
''' </summary>
Public Class werkblad
    Inherits System.Windows.Forms.Form
    ''' <summary>
    ''' Position manager for the tabellen binding, taken from the form's BindingContext once the
    ''' grid is bound.
    ''' </summary>
    Private m_CurrencyManager As CurrencyManager

    ''' <summary>
    ''' Parts of the enthalpy of the last computed point, in kJ/kg: voelbaar_lucht is the dry-bulb
    ''' temperature (air part with cp taken as 1), voelbaar_water is the vapour's sensible part and
    ''' latent_waterdamp is the latent part.
    ''' </summary>
    Public voelbaar_lucht As Double
    Public voelbaar_water As Double
    Public latent_waterdamp As Double
    ''' <summary>
    ''' Values of the last odd-numbered row, kept between calls so the next even row can show
    ''' differences; they start at zero.
    ''' </summary>
    Public oud_av As Double
    Public oud_ekj As Double
    Public oud_voelbaar_lucht As Double
    Public oud_voelbaar_water As Double
    Public oud_latent_waterdamp As Double
    Dim x As Integer
    Dim filename As String
    Dim str_rij As String
    ''' <summary>
    ''' One text line per table row for save_file; slot 0 holds the header, so the 102 slots cover
    ''' the header and rows 1 to 101.
    ''' </summary>
    Dim str_rijen(101) As String

    Private Sub werkblad_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' The grid is bound to the array itself; later code replaces array elements and calls
        ' Refresh instead of rebinding.
        DataGridView1.DataSource = tabellen

        ' These widths assume the grid generated at least 23 columns from Cls_tabel, in the same
        ' order as the captions below.
        DataGridView1.Columns(0).Width = 30
        DataGridView1.Columns(1).Width = 110
        DataGridView1.Columns(2).Width = 85
        DataGridView1.Columns(3).Width = 85
        DataGridView1.Columns(4).Width = 80
        DataGridView1.Columns(5).Width = 85
        DataGridView1.Columns(6).Width = 70
        DataGridView1.Columns(7).Width = 80
        DataGridView1.Columns(8).Width = 70
        DataGridView1.Columns(9).Width = 90
        DataGridView1.Columns(10).Width = 70
        DataGridView1.Columns(11).Width = 100
        DataGridView1.Columns(12).Width = 75
        DataGridView1.Columns(13).Width = 80
        DataGridView1.Columns(14).Width = 85
        DataGridView1.Columns(15).Width = 85
        DataGridView1.Columns(16).Width = 120
        DataGridView1.Columns(17).Width = 90
        DataGridView1.Columns(18).Width = 90
        DataGridView1.Columns(19).Width = 65
        DataGridView1.Columns(20).Width = 80
        DataGridView1.Columns(21).Width = 55
        DataGridView1.Columns(22).Width = 55

        ' The column captions of the chosen language, in the same order.
        Dim koppen() As String = {str_n, str_commentaar, str_Droge_Bol, str_Natte_Bol, str_vocht, str_Abs_V, str_delta_A, str_Enthalpie, str_delta_E, str_Voelbaar_Lucht, str_delta_L, str_Voelbaar_Water, str_delta_W, str_Latent_Waterdamp, str_delta_WD, str_Dauwpunt, str_Dampspan, str_Soort_Mas, str_Soort_Vol, str_Info, str_druk, str_X_pos, str_Y_pos}
        ' Indices 0 to 22 match the 23 entries in koppen, so the caption list and the column order
        ' must be kept in step.
        For x As Integer = 0 To 22
            DataGridView1.Columns(x).HeaderText = koppen(x)
        Next

        ' Slots 0 to 100 get empty row objects before any point is computed.
        For x As Integer = 0 To 100
            tabellen(x) = New Cls_tabel
        Next

        Me.m_CurrencyManager = Me.BindingContext(tabellen)

    End Sub

    '. *************************************************************************
    '. *                                                                       *
    '. *  In diit deel name waarde naar tabel en naar grafiek gezonden         *
    '. *                                                                       *
    '. *************************************************************************

    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick


        ' First check: punt_teller moved since the last tick, so the newest point is written, or
        ' only the unit row is rebuilt when the counter is 0. rv_grafiek is a percentage and
        ' berekening2 expects a fraction, so 50 becomes 0.5.
        If oud_punt_teller <> punt_teller Then

            Select Case punt_teller

                Case 0
                    eenheden()
                Case Is >= 1
                    berekening2(punt_teller, temp_grafiek, rv_grafiek / 100)

            End Select
            ' Recording the counter makes each new point get computed once, not on every tick.
            oud_punt_teller = punt_teller

            DataGridView1.Refresh()
        End If

        ' Second check: a row picked for a new point differs from the current counter. It is
        ' recomputed only while flag_vul_nieuw_punt is set, and clearing the flag afterwards stops
        ' the same row from being rewritten on later ticks.
        If nieuw_punt_teller <> punt_teller Then

            Select Case nieuw_punt_teller

                Case 0
                    eenheden()
                Case Is >= 1
                    If flag_vul_nieuw_punt Then
                        berekening2(nieuw_punt_teller, temp_grafiek, rv_grafiek / 100)
                    End If

            End Select
            flag_vul_nieuw_punt = False

            DataGridView1.Refresh()

        End If

    End Sub

    '. *************************************************************************
    '. *                                                                       *
    '. *  beschrijving van de eenheden in de tabel                             *
    '. *                                                                       *
    '. *************************************************************************

    Sub eenheden()

        ' Row 0 is replaced by a fresh object first, so any loaded or computed data there is
        ' dropped; N, Commentaar and the chart positions are not set here.
        tabellen(0) = New Cls_tabel

        tabellen(0).Droge_bol = " 'C"
        tabellen(0).Natte_bol = " 'C"
        tabellen(0).rel_vocht = " %RV"
        tabellen(0).Abs_vocht = " g/kg"
        tabellen(0).Delta_A = " g/kg"
        tabellen(0).Enthalpie = " kJ/kg"
        tabellen(0).Delta_E = " kJ/kg"
        tabellen(0).Voelbaar_Lucht = " kJ/kg"
        tabellen(0).Delta_L = " kJ/kg"
        tabellen(0).Voelbaar_Water = " kJ/kg"
        tabellen(0).Delta_W = " kJ/kg"
        tabellen(0).Latent_Waterdamp = " kJ/kg"
        tabellen(0).Delta_WD = " kJ/kg"
        tabellen(0).Dauwpunt = " 'C"
        tabellen(0).Dampspanning = " kPa"
        tabellen(0).Soort_Mas = " sm kg/m3"
        tabellen(0).Soort_Vol = " sv m3/kg"
        tabellen(0).Hoogte = " M"
        tabellen(0).luchtdruk = " mBar"

    End Sub

    '. *************************************************************************
    '. *                                                                       *
    '. *  In dit deel worden de berekiningen uitgevoerd om de datapunten       *
    '. *  in de grafiek te zetten                                              *
    '. *                                                                       *
    '. *************************************************************************
    Sub berekening2(ByVal punt_teller As Integer, _
                    ByVal temp As Double, _
                    ByVal rv As Double)

        ' Only a to g, T1, T2 and t3 are locals; pd, av, ekj, tn, dp, ro, sv and ld are declared
        ' outside this method and keep the values written here after it returns.
        Dim a, b, c, d, e, f, g As Double
        ' T1 is 273.15 divided by the absolute temperature and T2 is its inverse; at 20 °C, T1 =
        ' 0.93178 and T2 = 1.07322.
        Dim T1 As Double = (273.15 / (273.15 + temp))
        Dim T2 As Double = 1 / T1
        Dim t3 As Double

        ' Base-10 logarithm of the saturation vapour pressure, with one curve at or above 0 °C and
        ' another below it. Math.Log(x)/Math.Log(10) is log10. The closing -0.213856 puts g in
        ' kPa: at 20 °C, t3 ≈ 0.369, so g ≈ 2.339.
        If temp >= 0 Then
            t3 = 10.79574 * (1 - T1) _
               - 5.028 * (Math.Log(T2) / Math.Log(10)) _
               + 0.000150475 * (1 - 10 ^ (-8.2969 * (T2 - 1))) _
               + 0.00042873 * (10 ^ (4.76955 * (1 - T1)) - 1) _
               - 0.213856
        Else
            t3 = -9.096851 * (T1 - 1) _
                - 3.56654 * (Math.Log(T1) / Math.Log(10)) _
                + 0.87682 * (1 - T2) _
                - 0.213856

        End If

        g = 10 ^ t3

        ' When rv is 0, humidity comes from the current av instead: pd follows from av and ld by
        ' inverting the av formula (18.016/28.964 ≈ 0.622), and rv = pd/g. Otherwise pd = g·rv and
        ' av = 0.622·pd/(ld − pd). At 20 °C with rv 0.5, pd = 1.1695, and with ld = 101.325 this
        ' gives av ≈ 0.00726 kg/kg. pd and ld must share a unit.
        If rv = 0 Then
            pd = ld / ((1 + 18.016 / (av * 28.964)))
            rv = pd / g
        Else
            pd = g * rv
            av = (0.622 * pd / (ld - pd))
        End If

        ' b and c act as temperature-dependent heat capacities of air and vapour. f is an enthalpy
        ' built from them and is used only as input to the wet-bulb fit below.
        b = (1.006 + (temp / 200000) + ((temp ^ 2) / 7550000))
        c = 1.8584 + (0.00010875 * temp) + (0.000000308300000 * temp ^ 2)
        f = (b * temp + 2500.8 * av + (c * av * temp))

        ' Enthalpy in kJ per kg of dry air, with av still in kg/kg: 20 °C and av 0.00726 give 20 +
        ' 0.00726·(37.6 + 2455) ≈ 38.1.
        ekj = 1 * temp + av * (1.88 * temp + 2455)

        ' A point with rv exactly 1 has its wet bulb equal to its dry bulb. Otherwise a
        ' fourth-degree fit in f − 9.44 gives it: f ≈ 38.56 at 20 °C and 50 % yields tn ≈ 13.76.
        ' The result is capped at the dry-bulb temperature.
        If rv = 1 Then
            tn = temp
        Else
            tn = (0.580815 * (f - 9.439999)) - _
                (0.0041942 * ((f - 9.439999) ^ 2)) _
                + (0.000016439 * ((f - 9.439999) ^ 3)) _
                - (0.00000000526286 * ((f - 9.439999) ^ 4))

            If tn > temp Then tn = temp

        End If

        '. *************************************************************************
        '. * Belangrijk: als voorwaarde wordt rel vocht <50 % en temp > 0 breaking  *
        '. *             bij meer dan 50 % en temepratuur< 0 graden wolk            * 
        '. *************************************************************************

        a = Math.Log(g * 10 * 0.02953 * rv)

        ' a is the natural log of the vapour pressure in inches of mercury (g·10 is hPa, and 1 hPa
        ' is 0.02953 inHg). The quadratic gives the dew point in °F, and subtracting 32 then
        ' dividing by 1.8 gives °C. For pd = 1.1695 kPa, a ≈ −1.063 and dp ≈ 9.3 °C.
        dp = (79.047 + 30.579 * a + 1.8893 * a ^ 2 - 32) / 1.8
        ' Density of moist air: (1 + av) kg of mixture per kg of dry air, divided by its volume
        ' from the gas law, with 18.016/0.6220135 as the molar mass of dry air. At 20 °C with av
        ' 0.00726 and ld 101.325, this is about 1.20 kg/m3.
        ro = (1 + av) * 18.016 * ld / (8.3144 * (273.15 + temp) * (0.6220135340422593 + av))
        e = (219.6 * (1 + av)) / ((temp + 273.15) * (0.622 + av))
        d = 353.15 / (273.15 + temp)


        ' From here the values are in display units. av becomes g/kg and pd becomes hPa, later
        ' stored as pd/10 so kPa keeps two decimals. sv is taken from the already rounded density,
        ' so 1/1.20 gives 0.83.
        rv = Math.Round(rv * 1, 3)
        av = Math.Round(av * 1000, 1)
        ekj = Math.Round(ekj * 1, 1)
        dp = Math.Round(dp, 1)
        pd = Math.Round(pd * 10, 1)
        ro = Math.Round((ro * 1), 2)
        sv = Math.Round(1 / ro, 2)
        e = Math.Round(e, 2)

        ' The three parts add up to ekj apart from rounding: at 20 °C with av now 7.3 g/kg, 20 +
        ' 0.3 + 17.9 = 38.2 against 38.1. voelbaar_lucht and Droge_bol read temp_grafiek, not
        ' temp, so they match the rest of the row only when the caller passes temp_grafiek, as
        ' Timer1_Tick does.
        voelbaar_lucht = 1 * temp_grafiek
        voelbaar_water = Math.Round(av * (1.88 * temp) / 1000, 1)
        latent_waterdamp = Math.Round(av * 2455 / 1000, 1)

        tabellen(punt_teller).N = punt_teller
        tabellen(punt_teller).Droge_bol = temp_grafiek

        ' The wet bulb is shown only when it lies strictly between 0 and 25 °C; outside that range
        ' the cell is blank.
        If tn > 0 And tn < 25 Then
            tabellen(punt_teller).Natte_bol = Math.Round(tn, 1)
        Else
            tabellen(punt_teller).Natte_bol = ""

        End If

        tabellen(punt_teller).Commentaar = ""
        ' rel_vocht shows rv_grafiek as a percentage, not the fraction used in the calculation.
        tabellen(punt_teller).rel_vocht = rv_grafiek
        tabellen(punt_teller).Abs_vocht = av
        tabellen(punt_teller).Enthalpie = ekj
        tabellen(punt_teller).Voelbaar_Lucht = voelbaar_lucht
        tabellen(punt_teller).Voelbaar_Water = voelbaar_water
        tabellen(punt_teller).Latent_Waterdamp = latent_waterdamp
        tabellen(punt_teller).Dauwpunt = dp
        tabellen(punt_teller).Dampspanning = pd / 10
        tabellen(punt_teller).Soort_Mas = ro
        tabellen(punt_teller).Soort_Vol = sv
        tabellen(punt_teller).Hoogte = hoogte
        tabellen(punt_teller).luchtdruk = luchtdruk

        ' X_pos takes the humidity ratio in g/kg and Y_pos the dry-bulb temperature.
        tabellen(punt_teller).X_pos = av
        tabellen(punt_teller).Y_pos = temp


        ' Rows work in pairs. An odd row from 1 to 49 saves its values and shows dots in the delta
        ' columns. An even row from 2 to 50 shows its difference from the saved values, so av 7.3
        ' then 10.0 gives Delta_A 2.7. Row 0 and rows above 50 get no deltas. An even row
        ' recomputed later is compared with whichever odd row was computed most recently.
        Select Case punt_teller

            Case 0

            Case 1, 3, 5, 7, 9, 11, 13, 15, 17, 19, 21, 23, 25, 27, 29, 31, 33, 35, 37, 39, 41, 43, 45, 47, 49
                oud_av = av
                oud_ekj = ekj
                oud_voelbaar_lucht = voelbaar_lucht
                oud_voelbaar_water = voelbaar_water
                oud_latent_waterdamp = latent_waterdamp

                tabellen(punt_teller).Delta_A = "."
                tabellen(punt_teller).Delta_E = "."
                tabellen(punt_teller).Delta_L = "."
                tabellen(punt_teller).Delta_W = "."
                tabellen(punt_teller).Delta_WD = "."

            Case 2, 4, 6, 8, 10, 12, 14, 16, 18, 20, 22, 24, 26, 28, 30, 32, 34, 36, 38, 40, 42, 44, 46, 48, 50
                tabellen(punt_teller).Delta_A = Math.Round(av - oud_av, 2)
                tabellen(punt_teller).Delta_E = Math.Round(ekj - oud_ekj, 2)
                tabellen(punt_teller).Delta_L = Math.Round(voelbaar_lucht - oud_voelbaar_lucht, 2)
                tabellen(punt_teller).Delta_W = Math.Round(voelbaar_water - oud_voelbaar_water, 2)
                tabellen(punt_teller).Delta_WD = Math.Round(latent_waterdamp - oud_latent_waterdamp, 2)
        End Select

    End Sub

    ''' <summary>
    ''' Builds one semicolon-joined line per row, from 1 to punt_teller, with fields in grid column
    ''' order. This happens before the dialog opens, so str_rijen is filled even when the dialog is
    ''' cancelled.
    ''' </summary>
    Sub save_file()
        For x As Integer = 1 To punt_teller
            Dim rij1 As String = tabellen(x).N.ToString & ";"
            Dim rij12 As String = tabellen(x).Commentaar.ToString & ";"
            Dim rij13 As String = tabellen(x).Droge_bol.ToString & ";"
            Dim rij14 As String = tabellen(x).Natte_bol.ToString & ";"
            Dim rij15 As String = tabellen(x).rel_vocht.ToString & ";"
            Dim rij16 As String = tabellen(x).Abs_vocht.ToString & ";"
            Dim rij2 As String = tabellen(x).Delta_A.ToString & ";"
            Dim rij17 As String = tabellen(x).Enthalpie.ToString & ";"
            Dim rij18 As String = tabellen(x).Delta_E.ToString & ";"
            Dim rij3 As String = tabellen(x).Voelbaar_Lucht.ToString & ";"
            Dim rij4 As String = tabellen(x).Delta_L.ToString & ";"
            Dim rij5 As String = tabellen(x).Voelbaar_Water.ToString & ";"
            Dim rij6 As String = tabellen(x).Delta_W.ToString & ";"
            Dim rij7 As String = tabellen(x).Latent_Waterdamp.ToString & ";"
            Dim rij8 As String = tabellen(x).Delta_WD.ToString & ";"
            Dim rij9 As String = tabellen(x).Dauwpunt.ToString & ";"
            Dim rij10 As String = tabellen(x).Dampspanning.ToString & ";"
            Dim rij11 As String = tabellen(x).Soort_Mas.ToString & ";"
            Dim rij12a As String = tabellen(x).Soort_Vol.ToString & ";"
            Dim rij13a As String = tabellen(x).Hoogte.ToString & ";"
            Dim rij14a As String = tabellen(x).luchtdruk.ToString & ";"
            Dim rij15a As String = tabellen(x).X_pos.ToString & ";"
            Dim rij16a As String = tabellen(x).Y_pos.ToString

            str_rijen(x) = rij1 & rij12 & rij13 & rij14 & rij15 & rij16 & rij2 & rij17 & rij18 & rij3 & rij4 & rij5 & rij6 & rij7 & rij8 & rij9 & rij10 & rij11 & rij12a & rij13a & rij14a & rij15a & rij16a
        Next

        ' Any failure while choosing or writing the file is shown in a message box titled with the
        ' form caption instead of propagating.
        Try
            With SaveFileDialog1

                .AddExtension = True 'adds the default extension if the user does not supply one
                .CheckPathExists = True 'shows a warning if the user specifies a path that does not exist
                .CreatePrompt = False 'does not prompt the user to create a file if the file doesn’t exist
                .OverwritePrompt = True 'promts the user if a file exists with the same name
                .ValidateNames = True 'checks that a valid filename is entered
                .ShowHelp = True 'shows helpbutton on standard file dialogbox
                .DefaultExt = "csv" 'default extension type
                .FileName = filename
                .Filter = "Text files (*.csv)|*.csv|All files|*.*" ' filters what type of files can be opened
                .FilterIndex = 1
                ' The chosen file is created or overwritten (append is False), and str_rijen(0) to
                ' str_rijen(punt_teller) are written in order.
                If .ShowDialog = Windows.Forms.DialogResult.OK Then

                    'echo to a text file
                    Dim objWriter As New System.IO.StreamWriter _
                    (.FileName, False)
                    ' The header is fixed text, not the unit row in tabellen(0). It has the same
                    ' 23 fields, so load_file reads it back into row 0 like a data line.
                    str_rijen(0) = "N ;Commentaar;Droge_Bol 'C;Natte_Bol 'C;Rel_Vocht %RV;Abs_Vocht g/kg;Delta A g/kg;Enthalpie kJ/kg;Delta E kJ/kg;Voelbaar_Lucht kJ/kg;Delta_L kJ/kg;Voelbaar_Water kJ/kg;Delta_W kJ/kg;Latent_Waterdamp kJ/kg;Delta_WD kJ/kg;Dauwpunt 'C;Dampspanning kPa;Soort_Mas kg/m3;Soort_Vol m3/kg;Hoogte H;luchtdruk mBar ;X_pos;Y_pos "
                    For x As Integer = 0 To punt_teller
                        objWriter.WriteLine(str_rijen(x))
                    Next
                    objWriter.Close()
                End If
            End With
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Exclamation, Me.Text)
        End Try

    End Sub

    ''' <summary>
    ''' Reads a semicolon-separated file into tabellen starting at row 0, so a saved file's header
    ''' lands in row 0 until eenheden replaces it. Each line needs at least 23 fields. A shorter
    ''' line throws, the parser is closed in Finally, the outer handler reports the error, and rows
    ''' read before it stay in place.
    ''' </summary>
    Sub load_file()
        Dim x As Integer = 0

        Dim fields() As String
        Dim redel As FileIO.TextFieldParser

        Try

            With OpenFileDialog1

                .CheckFileExists = True
                .CheckPathExists = True
                .DefaultExt = "txt"
                .DereferenceLinks = True
                .Filter = "Text files (*.csv)|*.csv|All files|*.*"
                .Multiselect = False
                .RestoreDirectory = True
                .ShowHelp = True
                .ShowReadOnly = False
                .ReadOnlyChecked = False
                .Title = "Select a file to open"
                .ValidateNames = True
                ' A cancelled dialog leaves the table and the counters unchanged.
                If .ShowDialog = Windows.Forms.DialogResult.OK Then
                    redel = New Microsoft.VisualBasic.FileIO.TextFieldParser(.FileName)

                    With redel
                        .Delimiters = New String() {";"}
                    End With

                    Try

                        While Not redel.EndOfData
                            fields = redel.ReadFields()
                            tabellen(x).N = (fields(0))
                            tabellen(x).Commentaar = (fields(1))
                            tabellen(x).Droge_bol = (fields(2))
                            tabellen(x).Natte_bol = (fields(3))
                            tabellen(x).rel_vocht = (fields(4))
                            tabellen(x).Abs_vocht = (fields(5))
                            tabellen(x).Delta_A = (fields(6))
                            tabellen(x).Enthalpie = (fields(7))
                            tabellen(x).Delta_E = (fields(8))
                            tabellen(x).Voelbaar_Lucht = (fields(9))
                            tabellen(x).Delta_L = (fields(10))
                            tabellen(x).Voelbaar_Water = (fields(11))
                            tabellen(x).Delta_W = (fields(12))
                            tabellen(x).Latent_Waterdamp = (fields(13))
                            tabellen(x).Delta_WD = (fields(14))
                            tabellen(x).Dauwpunt = (fields(15))
                            tabellen(x).Dampspanning = (fields(16))
                            tabellen(x).Soort_Mas = (fields(17))
                            tabellen(x).Soort_Vol = (fields(18))
                            tabellen(x).Hoogte = (fields(19))
                            tabellen(x).luchtdruk = (fields(20))
                            tabellen(x).X_pos = (fields(21))
                            tabellen(x).Y_pos = (fields(22))
                            x = x + 1
                            ' punt_teller counts the lines read so far; its final value is set
                            ' below.
                            punt_teller = x
                        End While

                    Catch ex As Exception
                        Throw ex
                    Finally
                        redel.Close()
                    End Try

                Else
                    Exit Sub
                End If
            End With

        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Exclamation, Me.Text)
        End Try

        ' After a header and three data rows, x = 4, so nieuw_punt_teller ends at 4 and
        ' punt_teller and oud_punt_teller end at 3, the last data row. Because those two are
        ' equal, the timer's first check does not recompute the loaded row.
        flag_verwijder_row = True
        nieuw_punt_teller = x
        flag_maak_nieuw_punt = False
        punt_teller = x + 1
        oud_punt_teller = punt_teller
        oud_punt_teller = x - 1
        punt_teller = x - 1

        Select Case punt_teller
            Case 0

            Case Is >= 1

        End Select
        DataGridView1.Refresh()
        ' Called last so the header loaded into row 0 gives way to unit labels.
        eenheden()
    End Sub

    Private Sub DataGridView1_RowHeaderMouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellMouseEventArgs) Handles DataGridView1.RowHeaderMouseClick
        ' Row 0, the unit row, cannot be cleared or picked. The two questions are independent, so
        ' a row can be cleared, marked for a new point, both or neither.
        If e.RowIndex > 0 Then
            If MsgBox("Are you sure you want to delete this Row ?", MsgBoxStyle.YesNo + MsgBoxStyle.Question, "Confirm Delete?") = MsgBoxResult.Yes Then
                tabellen(e.RowIndex) = New Cls_tabel
                flag_verwijder_row = True
            End If

            If MsgBox("Are you sure you want to make new point ?", MsgBoxStyle.YesNo + MsgBoxStyle.Question, "Confirm New Point ?") = MsgBoxResult.Yes Then
                ' Marks the row that the timer's second check recomputes from the chart values
                ' once flag_vul_nieuw_punt is set.
                nieuw_punt_teller = e.RowIndex
                flag_maak_nieuw_punt = True
            End If
        End If

    End Sub

End Class
