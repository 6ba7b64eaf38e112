' Keeps the ZedGraph chart Zg1 on the grafiek form in step with its option controls: line-family
' checkboxes, grid checkboxes, line-width radio buttons, the pressure scroll bar, a delete button
' and a timer. Most paths run one rebuild sequence. It assigns a new GraphPane, calls CreateGraph
' and SetSize, and empties list_5 through list_100 before grafiek_data runs. It then clears
' GraphObjList, redraws each checked overlay family, and ends with herstel_lijnen to put the
' numbered process points back. Those points live in shared state (punt_teller, tabellen, tekst,
' pijl), which verwijder_lijnen resets. Start flags make the first change event of some controls
' only arm the flag.
Option Explicit On
Imports ZedGraph
Partial Public Class grafiek
    Inherits System.Windows.Forms.Form

#Region "Global declarations"
    '*********************************************************************************************
    'Declarations points on graphs
    '*********************************************************************************************
    '********************************************************************************************

#End Region 'Global declarations

#Region "Chk lijnen 10"
    ''' <summary>
    ''' Delegates straight to ververs_lijnen_10, which holds the start-flag test itself, unlike
    ''' line_20, where the test sits in the handler.
    ''' </summary>
    Private Sub line_10_CheckedChanged(sender As Object, e As System.EventArgs) Handles line_10.CheckedChanged
        ververs_lijnen_10()
    End Sub
    Sub ververs_lijnen_10()

        ' While startflag_lijnen_10 is still False the whole rebuild is skipped. The assignment
        ' after End If arms the flag, so only calls after the first one redraw.
        If startflag_lijnen_10 = True Then

            ' A fresh GraphPane drops the curves, text and arrows of the old one, so everything
            ' below has to be drawn again onto it.
            Zg1.GraphPane = New GraphPane

            CreateGraph(Zg1)
            SetSize()
            Zg1.IsShowPointValues = True
            '********************************************************************************
            list_5.Clear()
            ' The twenty point lists are emptied first so that whatever grafiek_data adds starts
            ' from empty lists.
            list_10.Clear()
            list_15.Clear()
            list_20.Clear()
            list_25.Clear()
            list_30.Clear()
            list_35.Clear()
            list_40.Clear()
            list_45.Clear()
            list_50.Clear()
            list_55.Clear()
            list_60.Clear()
            list_65.Clear()
            list_70.Clear()
            list_75.Clear()
            list_80.Clear()
            list_85.Clear()
            list_90.Clear()
            list_95.Clear()
            list_100.Clear()
            '*********************************************************************************
            '**********************************************************************************
            grafiek_data()
            '**********************************************************************************
            Zg1.Show()
            ' Anything in GraphObjList at this point is removed. What follows adds the checked
            ' overlay families and then the point labels and arrows.
            Zg1.GraphPane.GraphObjList.Clear()

            If chk_Enthalpie.Checked = True Then
                lijnen_enthalpie()
            End If

            If Chk_Soortelijke_massa.Checked = True Then
                lijnen_soortelijke_massa()
            End If

            If chk_wet_bulb.Checked = True Then
                lijnen_wet_bulb()
            End If

            If Chk_dampdruk.Checked = True Then
                lijnen_dampdruk()
            End If

            ' punt_teller and tabellen are not reset by this rebuild, so the same process points
            ' are put back on the new pane.
            herstel_lijnen()
            Zg1.Refresh()

        End If
        startflag_lijnen_10 = True
    End Sub
#End Region

#Region "Chk lijnen 20"
    Private Sub line_20_CheckedChanged(sender As Object, e As System.EventArgs) Handles line_20.CheckedChanged
        ' The start-flag test lives in the handler here, so ververs_lijnen_20 itself always
        ' rebuilds. The timer calls it directly.
        If startflag_lijnen_20 = True Then
            ververs_lijnen_20()
        End If
        startflag_lijnen_20 = True
    End Sub
    Sub ververs_lijnen_20()

        ' Same rebuild order as in ververs_lijnen_10: new pane, size, emptied lists, curve data,
        ' Clear, checked overlays, then points.
        Zg1.GraphPane = New GraphPane

        CreateGraph(Zg1)
        SetSize()
        Zg1.IsShowPointValues = True
        '********************************************************************************
        list_5.Clear()
        list_10.Clear()
        list_15.Clear()
        list_20.Clear()
        list_25.Clear()
        list_30.Clear()
        list_35.Clear()
        list_40.Clear()
        list_45.Clear()
        list_50.Clear()
        list_55.Clear()
        list_60.Clear()
        list_65.Clear()
        list_70.Clear()
        list_75.Clear()
        list_80.Clear()
        list_85.Clear()
        list_90.Clear()
        list_95.Clear()
        list_100.Clear()
        '*********************************************************************************
        '**********************************************************************************
        grafiek_data()
        '**********************************************************************************
        Zg1.Show()
        Zg1.GraphPane.GraphObjList.Clear()

        If chk_Enthalpie.Checked = True Then
            lijnen_enthalpie()
        End If

        If Chk_Soortelijke_massa.Checked = True Then
            lijnen_soortelijke_massa()
        End If

        If chk_wet_bulb.Checked = True Then
            lijnen_wet_bulb()
        End If

        If Chk_dampdruk.Checked = True Then
            lijnen_dampdruk()
        End If

        herstel_lijnen()
        Zg1.Refresh()
    End Sub
#End Region

#Region "hsb_druk"
    Private Sub hsb_druk_Scroll(sender As Object, e As System.Windows.Forms.ScrollEventArgs) Handles hsb_druk.Scroll
        ' The scroll bar position is used as the height in metres shown in the title and label.
        hoogte = hsb_druk.Value
        ' Worked example: height 1000 gives 1000 / 9.6 = 104.17, and 1013 - 104.17 = 908.83, which
        ' rounds to 909 mBar, so ld becomes 90.9 kPa. Height 0 gives 1013 mBar and 101.3 kPa.
        luchtdruk = Math.Round(1013 - (hoogte / 9.6), 0) 'druk in mBar
        ld = luchtdruk / 10 'druk in kPa
        Zg1.GraphPane.Title.Text = "Mollier Diagram " & luchtdruk & " mBar" & str_hoogte & hoogte & " Meter "
        Lbl_air_pressure.Text = luchtdruk & " mBar" & str_hoogte & hoogte & " Meter "
        ' No new GraphPane is created in this method, so the title just set stays on the current
        ' pane. Only its objects and the point lists are emptied.
        Zg1.GraphPane.GraphObjList.Clear()
        '********************************************************************************
        list_5.Clear()
        list_10.Clear()
        list_15.Clear()
        list_20.Clear()
        list_25.Clear()
        list_30.Clear()
        list_35.Clear()
        list_40.Clear()
        list_45.Clear()
        list_50.Clear()
        list_55.Clear()
        list_60.Clear()
        list_65.Clear()
        list_70.Clear()
        list_75.Clear()
        list_80.Clear()
        list_85.Clear()
        list_90.Clear()
        list_95.Clear()
        list_100.Clear()
        '*********************************************************************************
        verwijder_lijnen()
        '**********************************************************************************
        grafiek_data()
        ' verwijder_lijnen above also sets punt_teller to 0 and replaces tabellen, so a pressure
        ' change discards every plotted process point before grafiek_data runs on the emptied
        ' lists.
        Zg1.Refresh()
    End Sub
#End Region

#Region "lijn dikte"

    ''' <summary>
    ''' Called after lijn_dikte changes. It rebuilds the whole graph in the same order as
    ''' ververs_lijnen_10 and keeps the process points through herstel_lijnen.
    ''' </summary>
    Public Sub lijnen_dikte()

        Zg1.GraphPane = New GraphPane

        CreateGraph(Zg1)
        SetSize()
        Zg1.IsShowPointValues = True
        '********************************************************************************
        list_5.Clear()
        list_10.Clear()
        list_15.Clear()
        list_20.Clear()
        list_25.Clear()
        list_30.Clear()
        list_35.Clear()
        list_40.Clear()
        list_45.Clear()
        list_50.Clear()
        list_55.Clear()
        list_60.Clear()
        list_65.Clear()
        list_70.Clear()
        list_75.Clear()
        list_80.Clear()
        list_85.Clear()
        list_90.Clear()
        list_95.Clear()
        list_100.Clear()
        '*********************************************************************************
        '**********************************************************************************
        grafiek_data()
        '**********************************************************************************
        Zg1.Show()
        ' lijn_dikte is not read in this method, so a new width reaches the chart only through the
        ' routines called here.
        Zg1.GraphPane.GraphObjList.Clear()

        If chk_Enthalpie.Checked = True Then
            lijnen_enthalpie()
        End If

        If Chk_Soortelijke_massa.Checked = True Then
            lijnen_soortelijke_massa()
        End If

        If chk_wet_bulb.Checked = True Then
            lijnen_wet_bulb()
        End If

        If Chk_dampdruk.Checked = True Then
            lijnen_dampdruk()
        End If

        herstel_lijnen()
        Zg1.Refresh()

    End Sub

#End Region

#Region "Grid"

    ''' <summary>
    ''' Only switches the major grid on for both axes and does not refresh, so the change shows at
    ''' the next redraw of Zg1.
    ''' </summary>
    Private Sub rbtn_1_raster_CheckedChanged(sender As System.Object, e As System.EventArgs)
        Zg1.GraphPane.XAxis.MajorGrid.IsVisible = True
        Zg1.GraphPane.YAxis.MajorGrid.IsVisible = True
    End Sub

    ''' <summary>
    ''' Only switches the minor grid on for both axes, also without a refresh.
    ''' </summary>
    Private Sub rbtn_2_raster_CheckedChanged(sender As System.Object, e As System.EventArgs)
        Zg1.GraphPane.XAxis.MinorGrid.IsVisible = True
        Zg1.GraphPane.YAxis.MinorGrid.IsVisible = True
    End Sub

    ''' <summary>
    ''' Mirrors the checkbox onto the current pane. The rebuilds in this class assign a new
    ''' GraphPane and copy no grid flags across, so these settings last only until the next rebuild
    ''' unless other code sets them again.
    ''' </summary>
    Private Sub Chkb_X_minor_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles Chkb_X_minor.CheckedChanged
        If Chkb_X_minor.Checked = True Then
            Zg1.GraphPane.XAxis.MinorGrid.IsVisible = True
        Else : Zg1.GraphPane.XAxis.MinorGrid.IsVisible = False
        End If
        ' Changing the grid flag alone does not repaint the control, hence the Refresh.
        Zg1.Refresh()
    End Sub
    ''' <summary>
    ''' Same pattern for the X major grid.
    ''' </summary>
    Private Sub Chkb_X_Major_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles Chkb_X_Major.CheckedChanged
        If Chkb_X_Major.Checked = True Then
            Zg1.GraphPane.XAxis.MajorGrid.IsVisible = True
        Else : Zg1.GraphPane.XAxis.MajorGrid.IsVisible = False
        End If
        Zg1.Refresh()
    End Sub
    ''' <summary>
    ''' Same pattern for the Y minor grid.
    ''' </summary>
    Private Sub Chkb_Y_minor_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles Chkb_Y_minor.CheckedChanged
        If Chkb_Y_minor.Checked = True Then
            Zg1.GraphPane.YAxis.MinorGrid.IsVisible = True
        Else : Zg1.GraphPane.YAxis.MinorGrid.IsVisible = False

        End If
        Zg1.Refresh()
    End Sub
    ''' <summary>
    ''' Same pattern for the Y major grid.
    ''' </summary>
    Private Sub Chkb_Y_Major_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles Chkb_Y_Major.CheckedChanged
        If Chkb_Y_Major.Checked = True Then
            Zg1.GraphPane.YAxis.MajorGrid.IsVisible = True
        Else : Zg1.GraphPane.YAxis.MajorGrid.IsVisible = False
        End If
        Zg1.Refresh()
    End Sub

#End Region

#Region "verwijder lijnen"
    ''' <summary>
    ''' Removes all process points. It clears every text and arrow object, sets punt_teller to 0 and
    ''' puts a new Cls_tabel in each of tabellen(0) to tabellen(100), so tabellen must hold at least
    ''' 101 entries. The pane and the curve lists are kept, and the checked overlay families are
    ''' redrawn.
    ''' </summary>
    Public Sub verwijder_lijnen()
        Zg1.GraphPane.GraphObjList.Clear()
        Zg1.Refresh()
        Zg1.Show()
        punt_teller = 0
        Dim ix As Integer
        ' Index 0 is reset as well, although herstel_lijnen starts reading at 1.
        For ix = 0 To 100
            tabellen(ix) = New Cls_tabel
        Next

        If chk_Enthalpie.Checked = True Then
            lijnen_enthalpie()
        End If

        If Chk_Soortelijke_massa.Checked = True Then
            lijnen_soortelijke_massa()
        End If

        If chk_wet_bulb.Checked = True Then
            lijnen_wet_bulb()
        End If

        If Chk_dampdruk.Checked = True Then
            lijnen_dampdruk()
        End If

        Zg1.Refresh()
    End Sub
#End Region

#Region "herstel lijnen"
    ''' <summary>
    ''' Draws labels and arrows for points 1 to punt_teller from the X_pos and Y_pos of tabellen.
    ''' With punt_teller 0 the loop does not run and only the refresh happens.
    ''' </summary>
    Public Sub herstel_lijnen()
        Dim ix As Integer
        For ix = 1 To punt_teller
            ' Cleared on each pass, so with no points the label keeps its current text.
            Lbl_status.Text = ""
            ' Odd points get a label shifted left by offset_x at 45 degrees. Even points get one
            ' shifted right at -45 degrees plus an arrow from the previous point, so arrows join
            ' pairs 1 to 2, 3 to 4 and so on. Example: punt_teller 3 draws labels 1, 2 and 3 and
            ' one arrow from 1 to 2. The cases stop at 30, so a point numbered above 30 is not
            ' drawn.
            Select Case ix

                Case 1, 3, 5, 7, 9, 11, 13, 15, 17, 19, 21, 23, 25, 27, 29
                    tekst(ix) = New ZedGraph.TextObj(ix.ToString(), CDbl(tabellen(ix).X_pos) - offset_x, CDbl(tabellen(ix).Y_pos))
                    tekst(ix).FontSpec.Angle = 45.0
                    tekst(ix).FontSpec.IsBold = True
                    Zg1.GraphPane.GraphObjList.Add(tekst(ix))
                Case 2, 4, 6, 8, 10, 12, 14, 16, 18, 20, 22, 24, 26, 28, 30
                    tekst(ix) = New ZedGraph.TextObj(ix.ToString(), CDbl(tabellen(ix).X_pos) + offset_x, CDbl(tabellen(ix).Y_pos))
                    tekst(ix).FontSpec.Angle = -45.0
                    tekst(ix).FontSpec.IsBold = True
                    Zg1.GraphPane.GraphObjList.Add(tekst(ix))
                    ' Black arrow of size 10 from point ix - 1 to point ix. Here ix is even, so ix
                    ' - 1 is odd and at least 1.
                    pijl(ix) = New ZedGraph.ArrowObj(System.Drawing.Color.Black, 10, CDbl(tabellen(ix - 1).X_pos), CDbl(tabellen(ix - 1).Y_pos), CDbl(tabellen(ix).X_pos), CDbl(tabellen(ix).Y_pos))
                    Zg1.GraphPane.GraphObjList.Add(pijl(ix))
            End Select
        Next
        Zg1.Refresh()
        Zg1.Show()
    End Sub
#End Region

#Region "Timer 100MS"
    ''' <summary>
    ''' Polls two flags set elsewhere, does the redraw each one asks for, then clears that flag so
    ''' each request is handled once.
    ''' </summary>
    Private Sub Timer_zg1_Tick(sender As System.Object, e As System.EventArgs) Handles Timer_zg1.Tick

        ' A row removal triggers the full rebuild through ververs_grafiek, run twice with a
        ' refresh after each.
        If flag_verwijder_row = True Then
            ververs_grafiek()
            Zg1.Refresh()
            Zg1.Show()
            ververs_grafiek()
            Zg1.Refresh()
            Zg1.Show()
            flag_verwijder_row = False
        End If

        ' For a newly filled point the labels are first placed by Abs_vocht as x and Droge_bol as
        ' y rather than X_pos and Y_pos, with the same odd and even layout as herstel_lijnen.
        If flag_load_vul_nieuw_punt = True Then
            Dim ix As Integer
            Zg1.GraphPane.GraphObjList.Clear()
            grafiek_data()
            For ix = 1 To punt_teller
                Select Case ix

                    Case 1, 3, 5, 7, 9, 11, 13, 15, 17, 19, 21, 23, 25, 27, 29
                        tekst(ix) = New ZedGraph.TextObj(CStr(ix), CDbl(tabellen(ix).Abs_vocht) - offset_x, CDbl(tabellen(ix).Droge_bol))
                        tekst(ix).FontSpec.Angle = 45.0
                        tekst(ix).FontSpec.IsBold = True
                        Zg1.GraphPane.GraphObjList.Add(tekst(ix))
                    Case 2, 4, 6, 8, 10, 12, 14, 16, 18, 20, 22, 24, 26, 28, 30
                        tekst(ix) = New ZedGraph.TextObj(CStr(ix), CDbl(tabellen(ix).Abs_vocht) + offset_x, CDbl(tabellen(ix).Droge_bol))
                        tekst(ix).FontSpec.Angle = -45.0
                        tekst(ix).FontSpec.IsBold = True
                        Zg1.GraphPane.GraphObjList.Add(tekst(ix))
                        pijl(ix) = New ZedGraph.ArrowObj(System.Drawing.Color.Black, 10, CDbl(tabellen(ix - 1).Abs_vocht), CDbl(tabellen(ix - 1).Droge_bol), CDbl(tabellen(ix).Abs_vocht), CDbl(tabellen(ix).Droge_bol))
                        Zg1.GraphPane.GraphObjList.Add(pijl(ix))
                End Select
            Next
            Zg1.Refresh()
            Zg1.Show()
            ' The flag is cleared before the rebuild. ververs_lijnen_20 assigns a new GraphPane,
            ' so the objects just added stay with the old pane, and herstel_lijnen then draws the
            ' points again from X_pos and Y_pos.
            flag_load_vul_nieuw_punt = False
            ververs_lijnen_20()
            ververs_lijnen_20()
        End If

    End Sub
#End Region

#Region "ververs grafiek"

    ''' <summary>
    ''' Unconditional copy of the shared rebuild sequence, used by the timer after a row removal.
    ''' </summary>
    Sub ververs_grafiek()
        '*****************************************************************
        Zg1.GraphPane = New GraphPane

        CreateGraph(Zg1)
        '*****************************************************************
        SetSize()
        '*****************************************************************
        Zg1.IsShowPointValues = True
        '*****************************************************************

        '********************************************************************************
        list_5.Clear()
        list_10.Clear()
        list_15.Clear()
        list_20.Clear()
        list_25.Clear()
        list_30.Clear()
        list_35.Clear()
        list_40.Clear()
        list_45.Clear()
        list_50.Clear()
        list_55.Clear()
        list_60.Clear()
        list_65.Clear()
        list_70.Clear()
        list_75.Clear()
        list_80.Clear()
        list_85.Clear()
        list_90.Clear()
        list_95.Clear()
        list_100.Clear()
        '***************************************************************
        '**********************************************************************************
        grafiek_data()
        '**********************************************************************************
        Zg1.Show()
        Zg1.GraphPane.GraphObjList.Clear()

        If chk_Enthalpie.Checked = True Then
            lijnen_enthalpie()
        End If

        If Chk_Soortelijke_massa.Checked = True Then
            lijnen_soortelijke_massa()
        End If

        If chk_wet_bulb.Checked = True Then
            lijnen_wet_bulb()
        End If

        If Chk_dampdruk.Checked = True Then
            lijnen_dampdruk()
        End If

        herstel_lijnen()
        Zg1.Refresh()
    End Sub
#End Region

#Region "Button Verwijder punten graph"
    ''' <summary>
    ''' Clears the process points only. The pane and curve data stay.
    ''' </summary>
    Private Sub btn_verwijder_lijnen_Click(sender As System.Object, e As System.EventArgs) Handles btn_verwijder_lijnen.Click
        verwijder_lijnen()
    End Sub

#End Region

#Region "chk Lijn dikte"

    ''' <summary>
    ''' All four width buttons share startflag_lijn_dikte, so the first CheckedChanged raised by any
    ''' of them only sets the flag. Later events store the width and rebuild through lijnen_dikte.
    ''' Checked is not tested, so the handler runs on unchecking as well as checking.
    ''' </summary>
    Private Sub Rbtn_lw_1_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles Rbtn_lw_1.CheckedChanged

        If startflag_lijn_dikte = True Then
            lijn_dikte = 1
            lijnen_dikte()
        End If
        startflag_lijn_dikte = True
    End Sub
    ''' <summary>
    ''' Width 2, with the same start-flag rule as Rbtn_lw_1.
    ''' </summary>
    Private Sub Rbtn_lw_2_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles Rbtn_lw_2.CheckedChanged
        If startflag_lijn_dikte = True Then
            lijn_dikte = 2
            lijnen_dikte()
        End If
        startflag_lijn_dikte = True
    End Sub

    ''' <summary>
    ''' Width 3, with the same start-flag rule.
    ''' </summary>
    Private Sub Rbtn_lw_3_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles Rbtn_lw_3.CheckedChanged
        If startflag_lijn_dikte = True Then
            lijn_dikte = 3
            lijnen_dikte()
        End If
        startflag_lijn_dikte = True
    End Sub
    ''' <summary>
    ''' Width 4, with the same start-flag rule.
    ''' </summary>
    Private Sub Rbtn_lw_4_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles Rbtn_lw_4.CheckedChanged

        If startflag_lijn_dikte = True Then
            lijn_dikte = 4
            lijnen_dikte()
        End If
        startflag_lijn_dikte = True
    End Sub

#End Region

#Region "lijnen status"
    ''' <summary>
    ''' Only GraphObjList is cleared here, while the pane and curve lists are kept. Clearing also
    ''' removes the point labels and arrows, which is why herstel_lijnen runs at the end.
    ''' </summary>
    Private Sub chk_Enthalpie_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles chk_Enthalpie.CheckedChanged
        If chk_Enthalpie.Checked = True Then
            '********************************************************
            Zg1.Show()
            Zg1.GraphPane.GraphObjList.Clear()
            lijnen_enthalpie()
            If Chk_Soortelijke_massa.Checked = True Then
                lijnen_soortelijke_massa()
            End If
            If chk_wet_bulb.Checked = True Then
                lijnen_wet_bulb()
            End If
            Zg1.Refresh()
            '**************************************************************
        Else
            ' When unchecked, everything is cleared and the Ifs after End If redraw the other
            ' checked families, so lijnen_enthalpie is left out.
            Zg1.Show()
            Zg1.GraphPane.GraphObjList.Clear()
            Zg1.Refresh()
        End If
        ' lijnen_dampdruk is drawn only in this tail, not in the checked branch above.
        If Chk_Soortelijke_massa.Checked = True Then
            lijnen_soortelijke_massa()
        End If
        If chk_wet_bulb.Checked = True Then
            lijnen_wet_bulb()
        End If
        If Chk_dampdruk.Checked = True Then
            lijnen_dampdruk()
        End If
        '***********************************************************
        herstel_lijnen()
    End Sub
    ''' <summary>
    ''' Same shape as the enthalpy handler, with lijnen_soortelijke_massa drawn first when checked.
    ''' </summary>
    Private Sub Chk_Soortelijke_massa_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles Chk_Soortelijke_massa.CheckedChanged
        If Chk_Soortelijke_massa.Checked = True Then
            '********************************************************
            Zg1.Show()
            Zg1.GraphPane.GraphObjList.Clear()
            lijnen_soortelijke_massa()
            Zg1.Refresh()
            '*************************************************************
        Else
            ' When unchecked, the following Ifs redraw the enthalpy, wet-bulb and dampdruk
            ' families but not lijnen_soortelijke_massa.
            Zg1.Show()
            Zg1.GraphPane.GraphObjList.Clear()
            Zg1.Refresh()
        End If
        If chk_Enthalpie.Checked = True Then
            lijnen_enthalpie()
        End If
        If chk_wet_bulb.Checked = True Then
            lijnen_wet_bulb()
        End If
        If Chk_dampdruk.Checked = True Then
            lijnen_dampdruk()
        End If
        '********************************************************
        herstel_lijnen()
    End Sub
    ''' <summary>
    ''' Same shape again, with lijnen_wet_bulb drawn first when checked.
    ''' </summary>
    Private Sub chk_wet_bulb_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles chk_wet_bulb.CheckedChanged
        If chk_wet_bulb.Checked = True Then
            '********************************************************
            Zg1.Show()
            Zg1.GraphPane.GraphObjList.Clear()
            lijnen_wet_bulb()
            If chk_Enthalpie.Checked = True Then
                lijnen_enthalpie()
            End If
            If Chk_Soortelijke_massa.Checked = True Then
                lijnen_soortelijke_massa()
            End If
            Zg1.Refresh()
            '***********************************************************
        Else
            ' When unchecked, lijnen_wet_bulb is the family left out of the redraw below.
            Zg1.Show()
            Zg1.GraphPane.GraphObjList.Clear()
            Zg1.Refresh()
        End If
        If chk_Enthalpie.Checked = True Then
            lijnen_enthalpie()
        End If
        If Chk_Soortelijke_massa.Checked = True Then
            lijnen_soortelijke_massa()
        End If
        If Chk_dampdruk.Checked = True Then
            lijnen_dampdruk()
        End If
        '*********************************************************
        herstel_lijnen()
    End Sub

    ''' <summary>
    ''' Same shape again, with lijnen_dampdruk drawn first when checked.
    ''' </summary>
    Private Sub Chk_dampdruk_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles Chk_dampdruk.CheckedChanged
        If Chk_dampdruk.Checked = True Then
            '*********************************************************
            Zg1.Show()
            Zg1.GraphPane.GraphObjList.Clear()
            lijnen_dampdruk()
            If chk_Enthalpie.Checked = True Then
                lijnen_enthalpie()
            End If
            If Chk_Soortelijke_massa.Checked = True Then
                lijnen_soortelijke_massa()
            End If
            If chk_wet_bulb.Checked = True Then
                lijnen_wet_bulb()
            End If
            Zg1.Refresh()
            '*************************************************************
        Else
            ' When unchecked, lijnen_dampdruk is the family left out of the redraw below.
            Zg1.Show()
            Zg1.GraphPane.GraphObjList.Clear()
            Zg1.Refresh()
        End If
        If chk_Enthalpie.Checked = True Then
            lijnen_enthalpie()
        End If
        If Chk_Soortelijke_massa.Checked = True Then
            lijnen_soortelijke_massa()
        End If
        If chk_wet_bulb.Checked = True Then
            lijnen_wet_bulb()
        End If
        '*************************************************

        herstel_lijnen()
    End Sub
#End Region

End Class
