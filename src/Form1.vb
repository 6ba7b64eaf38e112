''' <summary>
''' Lets the user pick a display language before the main window opens. On load, the controls are
''' stacked and centred under the picture, and the three language names are added in the order that
''' matches the numeric taal codes 0, 1 and 2. Choosing an entry only records the code in taal.
''' Pressing OK runs taal_keuze, which fills the shared str_ label variables for that code, hides
''' myform1 and opens MDIParent1 as a modal dialog, so every label is set before the main window can
''' read it.
''' </summary>
Public Class Form1

    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' str_versie is not a member of this form, and the title it gives does not change with the
        ' language picked later.
        Me.Text = str_versie
        ' Centres the picture on the form width. With a form 400 wide and a picture 200 wide, Left
        ' = 200 - 100 = 100. The Double result is converted to the integer Left property.
        PictureBox1.Left = 0.5 * Me.Width - 0.5 * PictureBox1.Width
        ' The label, combo box and button each take the picture's centre line (its Left plus half
        ' its width) minus half their own width, so all share one vertical axis. The Top
        ' assignments stack them downward from the picture's bottom edge.
        Label1.Left = PictureBox1.Left + 0.5 * PictureBox1.Width - 0.5 * Label1.Width
        Label1.Top = PictureBox1.Top + PictureBox1.Height
        ComboBox1.Left = PictureBox1.Left + 0.5 * PictureBox1.Width - 0.5 * ComboBox1.Width
        ComboBox1.Top = Label1.Top + Label1.Height
        Button_ok.Left = PictureBox1.Left + 0.5 * PictureBox1.Width - 0.5 * Button_ok.Width
        ' Leaves a gap of one combo-box height between the combo box and the OK button.
        Button_ok.Top = ComboBox1.Top + 2 * ComboBox1.Height

        ' The item order is the contract with the SelectedIndexChanged handler and taal_keuze:
        ' index 0 is Dutch, 1 English and 2 German. Reordering these lines would change which
        ' strings each entry loads.
        ComboBox1.Items.Add("Nederlands")
        ComboBox1.Items.Add("English")
        ComboBox1.Items.Add("Deutsch")


    End Sub

    ''' <summary>
    ''' Copies the selected index into taal. A SelectedIndex of -1 (nothing selected) matches no
    ''' case, so taal keeps whatever value it held before.
    ''' </summary>
    Private Sub ComboBox1_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ComboBox1.SelectedIndexChanged
        Select Case ComboBox1.SelectedIndex

            Case 0
                taal = 0
            Case 1
                taal = 1
            Case 2
                taal = 2
        End Select
    End Sub

    ''' <summary>
    ''' Assigns every language-dependent label string for the current taal, then hands control to
    ''' the main window. A taal outside 0..2 matches no case, so the strings keep their earlier
    ''' values, yet the main window still opens.
    ''' </summary>
    Sub taal_keuze()

        Select Case taal
            Case 0  'Nederlands
                str_druk = "Druk="
                str_luchtdruk = "Luchtdruk = "
                str_hoogte = " Hoogte="
                str_n = "n"
                str_commentaar = "commentaar"
                str_Droge_Bol = "Droge_Bol"
                str_Natte_Bol = "Natte_Bol"
                str_vocht = "vocht"
                str_Abs_V = "Abs_V"
                str_delta_A = "delta_A"
                str_Enthalpie = "Enthalpie"
                str_delta_E = "delta_e"
                str_Voelbaar_Lucht = "Voelbaar_Lucht"
                str_delta_L = "delta_L"
                str_Voelbaar_Water = "Voelbaar_Water"
                str_delta_W = "delta_W"
                str_Latent_Waterdamp = "Latent_Waterdamp"
                str_delta_WD = "delta_WD"
                str_Dauwpunt = "Dauwpunt"
                str_Dampspan = "Dampspan"
                str_Soort_Mas = "Soort_Mas"
                str_Soort_Vol = "Soort_Vol"

                str_X_pos = "X_pos"
                str_Y_pos = "Y_pos"

                str_Info = "Hoogte"
                str_lucht_sec = " m³ Lucht/Sec"
                str_lucht_uur = " m³ Lucht/Uur"
                str_koel = "koelen"
                str_verwarmen = "verwarmen"
                str_bev_stoom = "bev:stoom"
                str_bev_water = "bev:water"
                str_vent = "ventilator"
                str_l = "lege "
                str_koelg_h = " kg Lucht/h"
                str_koelg_s = " kg Lucht/s"
                str_koelg_w_h = " kg Water/h"
                str_w_d = "Water delta t=20"
                str_s_p = "Stoomproduktie"
                str_koelr = "kruisstroom"
                str_ww = "warmtewiel"
                str_koelant_v = "Vocht_terugwinning."
                str_rend = "rendement:"
                str_buitenunit = "BuitenLucht"
                Str_range = "Bereik"
                str_t1 = "Verwarming Water"
                str_afvoerunit = "Afvoerlucht"

            Case 1      ' Entglish

                str_druk = "Pres.="
                str_luchtdruk = "AirPressure = "
                str_hoogte = "Height="
                str_n = "N"
                str_commentaar = "Comment"
                str_Droge_Bol = "Dry"
                str_Natte_Bol = "Wet"
                str_vocht = "Humidity"
                str_Abs_V = "Abs.H"
                str_delta_A = "delta_H"
                str_Enthalpie = "Enthalpy"
                str_delta_E = "delta_e"
                str_Voelbaar_Lucht = "Tangible_Air"
                str_delta_L = "delta_L"
                str_Voelbaar_Water = "Tangible_Water"
                str_delta_W = "delta_W"
                str_Latent_Waterdamp = "Latent"
                str_delta_WD = "delta_WD"
                str_Dauwpunt = "Dew point"
                str_Dampspan = "Vapour P."
                str_Soort_Mas = "Spec.Gravity"
                str_Soort_Vol = "Spec.Volume."

                str_X_pos = "X_pos"
                str_Y_pos = "Y_pos"

                str_Info = "Height"
                str_lucht_sec = " m³ Air/Sec"
                str_lucht_uur = " m³ Air/Hour"
                str_koel = "Cool/Drying"
                str_verwarmen = "Heating"
                str_bev_stoom = "Hum:steam"
                str_bev_water = "Hum:water"
                str_vent = "ventilator"
                str_l = "empty "
                str_koelg_h = " kg Air/h"
                str_koelg_s = " kg Air/s"
                str_koelg_w_h = " kg Water/h"
                str_w_d = "Water delta t=20"
                str_s_p = "Steamproduktion"
                str_koelr = "cross_flow"
                str_ww = "heatwheel"
                str_koelant_v = "Water_recover"
                str_rend = "Profit: "
                str_buitenunit = "OutsideAir"
                str_lucht_uur = " m³ Air/Hour"
                Str_range = "Range"
                str_t1 = "Heating Water"
                str_afvoerunit = "Exhaust air"

            Case 2  'Deutsch

                str_druk = "Druck="
                str_luchtdruk = "LuftDruck = "
                str_hoogte = "Höhe="
                str_n = "n"
                str_commentaar = "Kommentar"
                str_Droge_Bol = "Trock"
                str_Natte_Bol = "Nass"
                str_vocht = "Feucht"
                str_Abs_V = "Abs.F"
                str_delta_A = "delta_A"
                str_Enthalpie = "Enthalpie"
                str_delta_E = "delta_e"
                str_Voelbaar_Lucht = "Fühlbar_Luft"
                str_delta_L = "delta_L"
                str_Voelbaar_Water = "Fühlbar_Wasser"
                str_delta_W = "delta_W"
                str_Latent_Waterdamp = "Latent_WasserDampf"
                str_delta_WD = "delta_WD"
                str_Dauwpunt = "Taupunkt"
                str_Dampspan = "Dampfdruck"
                str_Soort_Mas = "Spez.Mas."
                str_Soort_Vol = "Spez.Vol."

                str_X_pos = "X_pos"
                str_Y_pos = "Y_pos"

                str_Info = "Höhe="
                str_koel = "Kühlen"
                str_verwarmen = "Erwärmung"
                str_bev_stoom = "Bef:Dampf"
                str_bev_water = "Bef:Wasser"
                str_vent = "ventilator"
                str_l = "Leer "
                str_koelg_h = " kg Luft/h"
                str_koelg_s = " kg Luft/s"
                str_koelg_w_h = " kg Wasser/h"
                str_w_d = "Wasser delta t=20"
                str_s_p = "Dampfproduktion"
                str_koelr = "Kreuzverflussiger"
                str_ww = "Wärmerad"
                str_koelant_v = "Wasser_ruckgewin."
                str_rend = "Nutzeffekt: "
                str_buitenunit = "Außenluft"

                str_lucht_sec = " m³ Luft/Sec"
                str_lucht_uur = " m³ Luft/Uhr"
                Str_range = "Bereich"
                str_t1 = "Erwärmung Wasser"
                str_afvoerunit = "Abzugskanal"

        End Select
        ' myform1 is hidden rather than closed, so the language screen stays alive while the main
        ' window runs. ShowDialog blocks here until MDIParent1 is closed.
        myform1.Visible = False
        My.Forms.MDIParent1.ShowDialog()       ' show mdi indien taal geselecteerd is in form 1 d.w.z OK 
    End Sub

    Private Sub Button_ok_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_ok.Click
        ' OK does not check for a selection. With no item picked, the labels are built from the
        ' taal value already held.
        taal_keuze()
    End Sub


    ''' <summary>
    ''' Any key press delivered to this form closes it. Before OK is pressed, this ends the language
    ''' choice without running taal_keuze.
    ''' </summary>
    Private Sub grafiek_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Me.KeyPress

        Me.Close()
    End Sub
End Class
