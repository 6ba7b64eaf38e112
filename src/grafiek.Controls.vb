' Event handlers of the grafiek form that drive the ZedGraph chart Zg1 through fields shared
' across the class. The pressure scroll handler and the range combo follow one order: clear the
' pane's objects, empty the twenty humidity point lists, call verwijder_lijnen, then grafiek_data,
' then refresh. The grid checkboxes each switch one grid flag on the current pane. A timer waits
' for flag_loadfile, then labels and links the points held in tabellen up to punt_teller and
' clears the flag. A link label opens a web or mail target.
Imports ZedGraph
Imports System.Math

Partial Class grafiek
    Inherits System.Windows.Forms.Form

    '' scroll bar, voor kechting luchtdruk
    Private Sub hsb_luchtdruk_Scroll(ByVal sender As System.Object, ByVal e As System.Windows.Forms.ScrollEventArgs)
        ' The scroll value is taken directly as the height in metres.
        hoogte = hsb_druk.Value
        '' 0 m =   1013 mb
        '' 1000m =   904 mb
        '' 450000 m =     0  mb   factor 9,6
        luchtdruk = 1013 - (hoogte / 9.6)
        luchtdruk = Round(luchtdruk, 0)
        ' Converts mbar to kPa, e.g. 909 mbar gives 90.9.
        ld = luchtdruk / 10
        Zg1.GraphPane.Title.Text = "Mollier Diagram " & luchtdruk & " mBar" & str_hoogte & hoogte & " Meter "
        Lbl_air_pressure.Text = luchtdruk & " mBar" & str_hoogte & hoogte & " Meter "
        ' Removes the numbered labels and arrows that the timer adds, since their positions belong
        ' to the previous pressure.
        Zg1.GraphPane.GraphObjList.Clear() ' Pijlen / description  from Graphpane

        'lijsten leegmaken
        '' absolute  waterdamp lijnen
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

        ' Old curves are removed before grafiek_data rebuilds them; Refresh comes last so only the
        ' finished chart is painted.
        Call verwijder_lijnen()
        Call grafiek_data()

        Zg1.Refresh()
    End Sub

    Private Sub Cmb_temp_range_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cmb_temp_range.SelectedIndexChanged

        ' Only index 4 changes the chart settings; every other index just shows a message and then
        ' still rebuilds with the settings already in place.
        Select Case Cmb_temp_range.SelectedIndex
            Case 0 'Luchtvochtigheid -25 to 75
                MsgBox("Only working with the Prof Version     " & vbCrLf & "E mail contact@humidity-chart.example" & vbCrLf & "Web www.humidity-chart.example", , str_versie)
            Case 1 'Luchtvochtigheid -15 to 45
                MsgBox("Only working with the Prof Version     " & vbCrLf & "E mail contact@humidity-chart.example" & vbCrLf & "Web www.humidity-chart.example", , str_versie)
            Case 2 'Luchtvochtigheid -10 to 45
                MsgBox("Only working with the Prof Version     " & vbCrLf & "E mail contact@humidity-chart.example" & vbCrLf & "Web www.humidity-chart.example", , str_versie)
            Case 3 'Luchtvochtigheid 0 to 50
                MsgBox("Only working with the Prof Version     " & vbCrLf & "E mail contact@humidity-chart.example" & vbCrLf & "Web www.humidity-chart.example", , str_versie)
            Case 4 'Luchtvochtigheid 0 at 20  to 55
                grafiek_keuze = 5
                ' offset_x is the horizontal shift the timer uses to set point numbers beside
                ' their points.
                offset_x = 1.2
                chk_wet_bulb.Checked = False
                chk_wet_bulb.Visible = False
                grafiek_min = 30
                grafiek_max = 80
            Case 5 'Luchtvochtigheid grafiek 0 - 100
                MsgBox("Only working with the Prof Version     " & vbCrLf & "E mail contact@humidity-chart.example" & vbCrLf & "Web www.humidity-chart.example", , str_versie)
        End Select

        ' A new pane discards every curve, object and axis setting of the old one, so CreateGraph
        ' and SetSize must run before anything is drawn on it.
        Zg1.GraphPane = New GraphPane
        CreateGraph(Zg1)
        SetSize()

        Zg1.IsShowPointValues = True

        Zg1.GraphPane.GraphObjList.Clear() ' Pijlen / description  from Graphpane

        ' With the counter at zero the timer's loop draws no points until the counter rises again.
        punt_teller = 0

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

        Call verwijder_lijnen()
        Call grafiek_data()

        Zg1.Refresh()
        Zg1.Show()
    End Sub

    ''' <summary>
    ''' Each grid checkbox copies its Checked state onto one grid's IsVisible and repaints; the
    ''' setting is held by the current pane only.
    ''' </summary>
    Private Sub Chk_X_minor_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Chkb_X_minor.CheckedChanged
        'gridline

        If Chkb_X_minor.Checked = True Then
            Zg1.GraphPane.XAxis.MinorGrid.IsVisible = True
        Else
            Zg1.GraphPane.XAxis.MinorGrid.IsVisible = False
        End If
        Zg1.Refresh()
    End Sub

    Private Sub Chk_X_Major_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Chkb_X_Major.CheckedChanged

        If Chkb_X_Major.Checked = True Then
            Zg1.GraphPane.XAxis.MajorGrid.IsVisible = True
        Else
            Zg1.GraphPane.XAxis.MajorGrid.IsVisible = False
        End If
        Zg1.Refresh()
    End Sub

    Private Sub Chk_Y_minor_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Chkb_Y_minor.CheckedChanged
        'gridline

        If Chkb_Y_minor.Checked = True Then
            Zg1.GraphPane.YAxis.MinorGrid.IsVisible = True
        Else
            Zg1.GraphPane.YAxis.MinorGrid.IsVisible = False
        End If
        Zg1.Refresh()
    End Sub

    Private Sub Chk_Y_Major_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Chkb_Y_Major.CheckedChanged
        If Chkb_Y_Major.Checked = True Then
            Zg1.GraphPane.YAxis.MajorGrid.IsVisible = True
        Else
            Zg1.GraphPane.YAxis.MajorGrid.IsVisible = False
        End If
        Zg1.Refresh()
    End Sub

    'load file
    Private Sub timer_load_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles timer_load.Tick
        Dim punt As Integer

        ' The timer polls this flag and does work only once per load, because the flag is cleared
        ' at the end.
        If flag_loadfile = True Then

            For punt = 1 To punt_teller

                Lbl_status.Text = ""


                'points number
                'offset x
                'Y= absolute humidity or power

                Select Case punt
                    Case 1, 3, 5, 7, 9, 11, 13, 15, 17, 19, 21, 23, 25, 27, 29


                        tekst(punt) = New TextObj(punt.ToString(), tabellen(punt).X_pos - offset_x, tabellen(punt).Y_pos)
                        tekst(punt).FontSpec.Angle = 45
                        tekst(punt).FontSpec.IsBold = True
                        Zg1.GraphPane.GraphObjList.Add(tekst(punt))

                    Case 2, 4, 6, 8, 10, 12, 14, 16, 18, 20, 22, 24, 26, 28, 30
                        tekst(punt) = New TextObj(punt.ToString(), tabellen(punt).X_pos + offset_x, tabellen(punt).Y_pos)
                        tekst(punt).FontSpec.Angle = -45
                        tekst(punt).FontSpec.IsBold = True

                        Zg1.GraphPane.GraphObjList.Add(tekst(punt))

                        ' An even punt is at least 2, so punt - 1 always refers to the paired odd
                        ' point.
                        pijl(punt) = New ArrowObj(Color.Black, 10, tabellen(punt - 1).X_pos, tabellen(punt - 1).Y_pos, tabellen(punt).X_pos, tabellen(punt).Y_pos)
                        Zg1.GraphPane.GraphObjList.Add(pijl(punt))

                End Select
            Next

            Call ververs_lijnen_10() ' ververs lijnen op tegendruk
            Call ververs_lijnen_20() ' ververs lijnen op tegendruk

            Zg1.Refresh()
            Zg1.Show()

            Zg1.Refresh()
            Zg1.Show()

            ' Clearing the flag makes later ticks skip the drawing until a new load sets it again.
            flag_loadfile = False
        End If

    End Sub

    ''' <summary>
    ''' Holds the X position of the last mouse-up on lbl_tab.
    ''' </summary>
    Dim down As Object
    Private Sub lbl_tab_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles lbl_tab.MouseUp
        down = e.X
        ' Slides hsb_druk_1 so its left edge sits at the released X position.
        hsb_druk_1.Left = e.X
    End Sub

    Private Sub Website_link_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles Website_link.LinkClicked

        e.Link.Visited = True
        ' Navigate to a URL.
        Dim target As String = e.Link.LinkData

        If target IsNot Nothing Then
            If target.StartsWith("www") Then
                target = "http://" & target
            Else
                target = "mailto:" + target
            End If
            ' The shell opens the target with the system's default browser or mail handler.
            System.Diagnostics.Process.Start(target)
        End If

    End Sub

End Class
