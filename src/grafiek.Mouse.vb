' Handles mouse input on the Zg1 chart and computes humidity values. A click snaps to the nearest
' data point of any curve, stores its X and Y in tabellen and labels it with its number. Each
' even-numbered point also gets an arrow from the point before it. With flag_maak_nieuw_punt set,
' the click fills slot nieuw_punt_teller and then rebuilds the chart; otherwise punt_teller
' advances before each store. Hovering shows the curve's label as relative humidity, and
' berekening turns pressure, temperature and rv into the fields pd and my_av.
Imports ZedGraph

Partial Public Class grafiek
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The function never sets a return value, so it returns False and ZedGraph still runs its own
    ''' mouse-down handling after this code.
    ''' </summary>
    Private Function zg1_MouseDownEvent(ByVal sender As ZedGraphControl, ByVal e As MouseEventArgs) As Boolean Handles Zg1.MouseDownEvent
        Dim point As New PointPair(e.X, e.Y)
        Dim findindex As Integer
        Dim findpane As GraphPane
        findpane = sender.MasterPane.FindPane(point)
        If flag_maak_nieuw_punt = True Then
            ' FindNearestPoint fills Curve and findindex. Curve's label text must parse as a
            ' number, or CDbl below throws.
            If findpane IsNot Nothing AndAlso findpane.FindNearestPoint(point, Curve, findindex) = True Then
                Lbl_status.Text = ""
                temp_grafiek = Curve.Points(findindex).Y
                rv_grafiek = CDbl(Curve.Label.Text)
                tabellen(nieuw_punt_teller).X_pos = Curve.Points(findindex).X
                tabellen(nieuw_punt_teller).Y_pos = Curve.Points(findindex).Y
                Select Case nieuw_punt_teller
                    ' Odd numbers put the label left of the point by offset_x, tilted 45 degrees.
                    ' Only numbers 1 to 30 get a label; a higher counter is stored but not drawn.
                    Case 1, 3, 5, 7, 9, 11, 13, 15, 17, 19, 21, 23, 25, 27, 29
                        tekst(nieuw_punt_teller) = New TextObj(CStr(nieuw_punt_teller), CDbl(tabellen(nieuw_punt_teller).X_pos) - offset_x, CDbl(tabellen(nieuw_punt_teller).Y_pos))
                        tekst(nieuw_punt_teller).FontSpec.Angle = 45
                        tekst(nieuw_punt_teller).FontSpec.IsBold = True
                        Zg1.GraphPane.GraphObjList.Add(tekst(nieuw_punt_teller))
                    Case 2, 4, 6, 8, 10, 12, 14, 16, 18, 20, 22, 24, 26, 28, 30
                        tekst(nieuw_punt_teller) = New TextObj(CStr(nieuw_punt_teller), CDbl(tabellen(nieuw_punt_teller).X_pos) + offset_x, CDbl(tabellen(nieuw_punt_teller).Y_pos))
                        tekst(nieuw_punt_teller).FontSpec.Angle = -45
                        tekst(nieuw_punt_teller).FontSpec.IsBold = True
                        Zg1.GraphPane.GraphObjList.Add(tekst(nieuw_punt_teller))
                        ' The arrow runs from point n-1 to point n, so slot n-1 should already
                        ' hold coordinates or the arrow starts from whatever it contains.
                        pijl(nieuw_punt_teller) = New ArrowObj(Color.Black, 10.0F, CDbl(tabellen(nieuw_punt_teller - 1).X_pos), CDbl(tabellen(nieuw_punt_teller - 1).Y_pos), CDbl(tabellen(nieuw_punt_teller).X_pos), CDbl(tabellen(nieuw_punt_teller).Y_pos))
                        Zg1.GraphPane.GraphObjList.Add(pijl(nieuw_punt_teller))
                End Select
            Else
                Lbl_status.Text = "Click on the lines"
            End If
            ' This mode lasts one click: the flag drops whether or not a point was hit, and
            ' flag_vul_nieuw_punt is raised.
            flag_maak_nieuw_punt = False
            flag_vul_nieuw_punt = True
            ' Clearing GraphObjList removes every text and arrow, including the ones just added,
            ' before the checked overlay lines and herstel_lijnen rebuild the chart.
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

            herstel_lijnen()

        Else
            If findpane IsNot Nothing AndAlso findpane.FindNearestPoint(point, Curve, findindex) = True Then
                Lbl_status.Text = ""
                temp_grafiek = Curve.Points(findindex).Y
                rv_grafiek = CDbl(Curve.Label.Text)
                ' The counter moves before the store, so the first click fills slot 1 and slot 0
                ' is never written here; a missed click does not advance it.
                punt_teller = punt_teller + 1
                tabellen(punt_teller).X_pos = Curve.Points(findindex).X
                tabellen(punt_teller).Y_pos = Curve.Points(findindex).Y
                Select Case punt_teller
                    Case 1, 3, 5, 7, 9, 11, 13, 15, 17, 19, 21, 23, 25, 27, 29
                        tekst(punt_teller) = New TextObj(CStr(punt_teller), CDbl(tabellen(punt_teller).X_pos) - offset_x, CDbl(tabellen(punt_teller).Y_pos))
                        tekst(punt_teller).FontSpec.Angle = 45
                        tekst(punt_teller).FontSpec.IsBold = True
                        Zg1.GraphPane.GraphObjList.Add(tekst(punt_teller))
                    Case 2, 4, 6, 8, 10, 12, 14, 16, 18, 20, 22, 24, 26, 28, 30
                        tekst(punt_teller) = New TextObj(CStr(punt_teller), CDbl(tabellen(punt_teller).X_pos) + offset_x, CDbl(tabellen(punt_teller).Y_pos))
                        tekst(punt_teller).FontSpec.Angle = -45
                        tekst(punt_teller).FontSpec.IsBold = True
                        Zg1.GraphPane.GraphObjList.Add(tekst(punt_teller))
                        pijl(punt_teller) = New ArrowObj(Color.Black, 10.0F, CDbl(tabellen(punt_teller - 1).X_pos), CDbl(tabellen(punt_teller - 1).Y_pos), CDbl(tabellen(punt_teller).X_pos), CDbl(tabellen(punt_teller).Y_pos))
                        Zg1.GraphPane.GraphObjList.Add(pijl(punt_teller))
                End Select
            Else
                Lbl_status.Text = "Click on the lines"
            End If
        End If
    End Function

    Private Function Zg1_MouseMoveEvent(ByVal sender As ZedGraphControl, ByVal e As MouseEventArgs) As Boolean Handles Zg1.MouseMoveEvent
        Dim point As New PointPair(e.X, e.Y)
        Dim findindex As Integer
        Dim findpane As GraphPane
        findpane = sender.MasterPane.FindPane(point)
        ' Status changes only when a point is found; otherwise the previous text stays.
        If findpane IsNot Nothing AndAlso findpane.FindNearestPoint(point, Curve, findindex) = True Then
            Lbl_status.Text = CDbl(Curve.Label.Text).ToString & "% RV"
        End If
    End Function

    Private Sub Zg1_ZoomEvent(ByVal sender As ZedGraphControl, ByVal oldState As ZoomState, ByVal newState As ZoomState) Handles Zg1.ZoomEvent

    End Sub

    Private Sub Zg1_ContextMenuBuilder(ByVal sender As ZedGraphControl, ByVal menuStrip As ContextMenuStrip, ByVal mousePt As Point, ByVal objState As ZedGraphControl.ContextMenuObjectState) Handles Zg1.ContextMenuBuilder

    End Sub

    ''' <summary>
    ''' Results go to the fields pd and my_av. Because av is ByVal, its incoming value is ignored.
    ''' </summary>
    Sub berekening(ByVal ld As Double, ByVal temp As Double, ByVal rv As Double, ByVal av As Double)
        'ld = atmosferische druk
        'temp = temperatuur
        'rv = relatieve vochtigheid
        'av = absolute vochtigheid
        Dim ps, V1, V2, V3 As Double
        ' V1 is 273.15/T and V2 is T/273.15, with T in kelvin. Log(x)/Log(10) below is log10.
        V1 = 273.15 / (273.15 + temp)
        V2 = 1 / V1
        ' Goff–Gratch form: the water branch is used at 0 degrees and above, the ice branch below
        ' zero.
        If temp >= 0 Then
            V3 = 10.79574 * (1 - V1) - 5.028 * (Math.Log(V2) / Math.Log(10)) + 0.000150475 * (1 - Math.Pow(10, -(8.2969 * (V2 - 1)))) + (0.00042873 * (Math.Pow(10, 4.76955 * (1 - V1)) - 1)) - 0.213856
        Else
            V3 = -9.096851 * (V1 - 1) - 3.56654 * (Math.Log(V1) / Math.Log(10)) + 0.87682 * (1 - V2) - 0.213856
        End If
        ' For example, temp 20 gives V3 ≈ 0.3689 and ps ≈ 2.339.
        ps = Math.Pow(10, V3)
        pd = ps * rv
        ' ld must be in the same unit as ps and larger than pd; ld = pd divides by zero.
        ' Continuing the example, rv 0.5 and ld 101.325 give pd ≈ 1.169 and av ≈ 0.00726.
        av = 0.622 * pd / (ld - pd)
        ' Scaled by 1000 and rounded to two decimals, 0.0072617 becomes 7.26.
        av = System.Math.Round(av * 1000, 2)
        my_av = av
    End Sub
End Class
