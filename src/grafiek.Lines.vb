' Draws fixed reference lines and their text labels onto the ZedGraph pane Zg1 of the grafiek
' form: enthalpy lines, seven lines labelled with p values, and three blue lines. Each line is a
' LineObj with hard-coded endpoints in axis scale units, clipped to the chart rectangle and
' appended to Zg1.GraphPane.GraphObjList. Labels are TextObj objects kept in the form's arrays
' ent_tekst, sm_tekst and wetbulb_tekst; the first two methods style their labels and append them
' to the same list. None of the methods clears that list or refreshes the control, so each call
' appends another full set of objects on top of what is already drawn.
Imports ZedGraph

Partial Public Class grafiek
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Draws the enthalpy lines from -20 to 170 in steps of 5 and labels a subset of them. Each
    ''' line starts on the left edge at x = 0 with y equal to its own value, then runs down and to
    ''' the right to a hand-picked end point. A label is placed just right of that end point.
    ''' </summary>
    Public Sub lijnen_enthalpie() 'Procedure lijnen enthalpie

        ' Added to a label's x so the text starts a little to the right of its line's end. For
        ' example, the -20 line ends at x 0.6, so its label is anchored at x 0.7 and y -21.4.
        Dim afs_ent_wop As Double = 0.1 'afstand tussen tekst en kaarttangent


        ' These five objects are replaced by the constructor calls below before they are used, so
        ' only the later instances go into GraphObjList.
        Dim lijn_0 As LineObj
        lijn_0 = New LineObj
        Dim lijn_min10 As LineObj
        lijn_min10 = New LineObj
        Dim lijn_min15 As LineObj
        lijn_min15 = New LineObj
        Dim lijn_min20 As LineObj
        lijn_min20 = New LineObj
        Dim lijn_min5 As LineObj
        lijn_min5 = New LineObj

        ' The arguments are colour, start x, start y, end x and end y. This line runs from (0,
        ' -20) to (0.6, -21.4).
        lijn_min20 = New LineObj(Color.Black, 0, (-20), 0.6, (-21.4)) 'deze waarden gebruiken omdat bij  andere waarden de lijnen 'verlopen'
        lijn_min20.Location.CoordinateFrame = CoordType.AxisXYScale 'Specify that the start point and end-point of the line should be defined in user scale units
        ' Clipping keeps any part of the line that falls outside the plotted area from being drawn
        ' over the axes or margins.
        lijn_min20.IsClippedToChartRect = True
        Zg1.GraphPane.GraphObjList.Add(lijn_min20)
        ' Only the text is created here. Its angle, alignment and border, and its addition to the
        ' pane, are handled in the loop below at index 0.
        ent_tekst(0) = New TextObj("-20", 0.6 + afs_ent_wop, -21.4) 'tooltip voor enthalpie lijn

        ' Each lower line ends further right. The -15 line ends at (0.8, -17.1), and the -10 line
        ' ends at (1.2, -13).
        lijn_min15 = New LineObj(Color.Black, 0, (-15), 0.8, (-17.1)) 'deze waarden gebruiken omdat bij  andere waarden de lijnen 'verlopen'
        lijn_min15.Location.CoordinateFrame = CoordType.AxisXYScale 'Specify that the start point and end-point of the line should be defined in user scale units
        lijn_min15.IsClippedToChartRect = True
        Zg1.GraphPane.GraphObjList.Add(lijn_min15)
        ent_tekst(1) = New TextObj("-15", 0.8 + afs_ent_wop, -17.1) 'tooltip voor enthalpie lijn

        lijn_min10 = New LineObj(Color.Black, 0, (-10), 1.2, (-13)) 'deze waarden gebruiken omdat bij  andere waarden de lijnen 'verlopen'
        lijn_min10.Location.CoordinateFrame = CoordType.AxisXYScale 'Specify that the start point and end-point of the line should be defined in user scale units
        lijn_min10.IsClippedToChartRect = True
        Zg1.GraphPane.GraphObjList.Add(lijn_min10)
        ent_tekst(2) = New TextObj("-10", 1.2 + afs_ent_wop, -13) 'tooltip voor enthalpie lijn


        lijn_min5 = New LineObj(Color.Black, 0, (-5), 1.7, (-9.1)) 'deze waarden gebruiken omdat bij  andere waarden de lijnen 'verlopen'
        lijn_min5.Location.CoordinateFrame = CoordType.AxisXYScale 'Specify that the start point and end-point of the line should be defined in user scale units
        lijn_min5.IsClippedToChartRect = True
        Zg1.GraphPane.GraphObjList.Add(lijn_min5)
        ent_tekst(3) = New TextObj("-5", 1.7 + afs_ent_wop, -9.1) 'tooltip voor enthalpie lijn

        ' The 0 line ends at (2.3, -5.7), so its label sits at (2.4, -5.7).
        lijn_0 = New LineObj(Color.Black, 0, 0, 2.3, (-5.7)) 'deze waarden gebruiken omdat bij  andere waarden de lijnen 'verlopen'
        lijn_0.Location.CoordinateFrame = CoordType.AxisXYScale 'Specify that the start point and end-point of the line should be defined in user scale units
        lijn_0.IsClippedToChartRect = True
        Zg1.GraphPane.GraphObjList.Add(lijn_0)
        ' Only this label and the 100 label carry the unit text. The other labels show the bare
        ' number from i.ToString.
        ent_tekst(4) = New TextObj("0 kJ/kg", 2.3 + afs_ent_wop, (-5.7)) 'tooltip voor enthalpie lijn


        'kaarttangent is 1.45
        ' Slots 0 to 4 hold the labels of the -20 to 0 lines above, so the loop starts at 0 to
        ' style and add them too.
        For i = 0 To 185 'loop 0 tot 185
            ' There is no Case Else, so any i that is not one of the listed multiples of 5 from 45
            ' to 170 creates no line and leaves ent_tekst(i) as it was. The values listed here are
            ' also the array indices of their labels.
            Select Case i
                Case 45
                    Dim lijn_45 As LineObj = New LineObj
                    ' Lines for the odd multiples of 5 end at y 40, and lines for the multiples of
                    ' 10 end at y 38. For example, the 45 line runs from (0, 45) to (2.2, 40).
                    lijn_45 = New LineObj(Color.Black, 0, 45, 2.2, 40)
                    lijn_45.Location.CoordinateFrame = CoordType.AxisXYScale
                    lijn_45.IsClippedToChartRect = True
                    Zg1.GraphPane.GraphObjList.Add(lijn_45)

                ' The 50 line runs from (0, 50) to (4.9, 38). Its label goes into ent_tekst(50) at
                ' (5.0, 38), the line's end shifted right by afs_ent_wop.
                Case 50
                    Dim lijn_50 As LineObj = New LineObj
                    lijn_50 = New LineObj(Color.Black, 0, 50, 4.9, 38)
                    lijn_50.Location.CoordinateFrame = CoordType.AxisXYScale
                    lijn_50.IsClippedToChartRect = True
                    Zg1.GraphPane.GraphObjList.Add(lijn_50)
                    ' The label index equals the line value, so ent_tekst must have room for index
                    ' 170.
                    ent_tekst(i) = New TextObj(i.ToString, 4.9 + afs_ent_wop, 38) 'tooltip voor enthalpie lijn

                Case 55
                    Dim lijn_55 As LineObj = New LineObj
                    lijn_55 = New LineObj(Color.Black, 0, 55, 5.9, 40)
                    lijn_55.Location.CoordinateFrame = CoordType.AxisXYScale
                    lijn_55.IsClippedToChartRect = True
                    Zg1.GraphPane.GraphObjList.Add(lijn_55)

                Case 60
                    Dim lijn_60 As LineObj = New LineObj
                    lijn_60 = New LineObj(Color.Black, 0, 60, 8.8, 38)
                    lijn_60.Location.CoordinateFrame = CoordType.AxisXYScale
                    lijn_60.IsClippedToChartRect = True
                    Zg1.GraphPane.GraphObjList.Add(lijn_60)
                    ent_tekst(i) = New TextObj(i.ToString, 8.8 + afs_ent_wop, 38) 'tooltip voor enthalpie lijn

                Case 65
                    Dim lijn_65 As LineObj = New LineObj
                    lijn_65 = New LineObj(Color.Black, 0, 65, 9.9, 40)
                    lijn_65.Location.CoordinateFrame = CoordType.AxisXYScale
                    lijn_65.IsClippedToChartRect = True
                    Zg1.GraphPane.GraphObjList.Add(lijn_65)

                Case 70
                    Dim lijn_70 As LineObj = New LineObj
                    lijn_70 = New LineObj(Color.Black, 0, 70, 12.7, 38)
                    lijn_70.Location.CoordinateFrame = CoordType.AxisXYScale
                    lijn_70.IsClippedToChartRect = True
                    Zg1.GraphPane.GraphObjList.Add(lijn_70)
                    ent_tekst(i) = New TextObj(i.ToString, 12.7 + afs_ent_wop, 38) 'tooltip voor enthalpie lijn

                Case 75
                    Dim lijn_75 As LineObj = New LineObj
                    lijn_75 = New LineObj(Color.Black, 0, 75, 13.9, 40)
                    lijn_75.Location.CoordinateFrame = CoordType.AxisXYScale
                    lijn_75.IsClippedToChartRect = True
                    Zg1.GraphPane.GraphObjList.Add(lijn_75)

                Case 80
                    Dim lijn_80 As LineObj = New LineObj
                    lijn_80 = New LineObj(Color.Black, 0, 80, 16.6, 38)
                    lijn_80.Location.CoordinateFrame = CoordType.AxisXYScale
                    lijn_80.IsClippedToChartRect = True
                    Zg1.GraphPane.GraphObjList.Add(lijn_80)
                    ent_tekst(i) = New TextObj(i.ToString, 16.6 + afs_ent_wop, 38) 'tooltip voor enthalpie lijn

                ' The 85 line and the 105 line are the only odd-multiple lines that get a label.
                Case 85
                    Dim lijn_85 As LineObj = New LineObj
                    lijn_85 = New LineObj(Color.Black, 0, 85, 17.8, 40)
                    lijn_85.Location.CoordinateFrame = CoordType.AxisXYScale
                    lijn_85.IsClippedToChartRect = True
                    Zg1.GraphPane.GraphObjList.Add(lijn_85)
                    ' The 85 label does not sit at this line's end point (17.8, 40). It is
                    ' anchored at (23.2, 27.1).
                    ent_tekst(i) = New TextObj(i.ToString, 23.1 + afs_ent_wop, 27.1)

                Case 90
                    Dim lijn_90 As LineObj = New LineObj
                    lijn_90 = New LineObj(Color.Black, 0, 90, 20.5, 38)
                    lijn_90.Location.CoordinateFrame = CoordType.AxisXYScale
                    lijn_90.IsClippedToChartRect = True
                    Zg1.GraphPane.GraphObjList.Add(lijn_90)
                    ent_tekst(i) = New TextObj(i.ToString, 20.5 + afs_ent_wop, 38) 'tooltip voor enthalpie lijn

                Case 95
                    Dim lijn_95 As LineObj = New LineObj
                    lijn_95 = New LineObj(Color.Black, 0, 95, 21.7, 40)
                    lijn_95.Location.CoordinateFrame = CoordType.AxisXYScale
                    lijn_95.IsClippedToChartRect = True
                    Zg1.GraphPane.GraphObjList.Add(lijn_95)

                Case 100
                    Dim lijn_100 As LineObj = New LineObj
                    lijn_100 = New LineObj(Color.Black, 0, 100, 24.5, 38)
                    lijn_100.Location.CoordinateFrame = CoordType.AxisXYScale
                    lijn_100.IsClippedToChartRect = True
                    Zg1.GraphPane.GraphObjList.Add(lijn_100)
                    ' The 100 label reads "100 kJ/kg" and is anchored at (24.6, 38).
                    ent_tekst(i) = New TextObj(i.ToString + " kJ/kg", 24.5 + afs_ent_wop, 38) 'tooltip voor enthalpie lijn

                Case 105
                    Dim lijn_105 As LineObj = New LineObj
                    lijn_105 = New LineObj(Color.Black, 0, 105, 25.7, 40)
                    lijn_105.Location.CoordinateFrame = CoordType.AxisXYScale
                    lijn_105.IsClippedToChartRect = True
                    Zg1.GraphPane.GraphObjList.Add(lijn_105)
                    ' The 105 label does not sit at this line's end point (25.7, 40). It is
                    ' anchored at (29.5, 31.3).
                    ent_tekst(i) = New TextObj(i.ToString, 29.4 + afs_ent_wop, 31.3) 'tooltip voor enthalpie lijn

                Case 110
                    Dim lijn_110 As LineObj = New LineObj
                    lijn_110 = New LineObj(Color.Black, 0, 110, 28.4, 38)
                    lijn_110.Location.CoordinateFrame = CoordType.AxisXYScale
                    lijn_110.IsClippedToChartRect = True
                    Zg1.GraphPane.GraphObjList.Add(lijn_110)
                    ent_tekst(i) = New TextObj(i.ToString, 28.4 + afs_ent_wop, 38) 'tooltip voor enthalpie lijn

                Case 115
                    Dim lijn_115 As LineObj = New LineObj
                    lijn_115 = New LineObj(Color.Black, 0, 115, 29.7, 40)
                    lijn_115.Location.CoordinateFrame = CoordType.AxisXYScale
                    lijn_115.IsClippedToChartRect = True
                    Zg1.GraphPane.GraphObjList.Add(lijn_115)

                Case 120
                    Dim lijn_120 As LineObj = New LineObj
                    lijn_120 = New LineObj(Color.Black, 0, 120, 32.6, 38)
                    lijn_120.Location.CoordinateFrame = CoordType.AxisXYScale
                    lijn_120.IsClippedToChartRect = True
                    Zg1.GraphPane.GraphObjList.Add(lijn_120)
                    ent_tekst(i) = New TextObj(i.ToString, 32.6 + afs_ent_wop, 38) 'tooltip voor enthalpie lijn

                Case 125
                    Dim lijn_125 As LineObj = New LineObj
                    lijn_125 = New LineObj(Color.Black, 0, 125, 33.7, 40)
                    lijn_125.Location.CoordinateFrame = CoordType.AxisXYScale
                    lijn_125.IsClippedToChartRect = True
                    Zg1.GraphPane.GraphObjList.Add(lijn_125)

                Case 130
                    Dim lijn_130 As LineObj = New LineObj
                    lijn_130 = New LineObj(Color.Black, 0, 130, 36.4, 38)
                    lijn_130.Location.CoordinateFrame = CoordType.AxisXYScale
                    lijn_130.IsClippedToChartRect = True
                    Zg1.GraphPane.GraphObjList.Add(lijn_130)
                    ent_tekst(i) = New TextObj(i.ToString, 36.4 + afs_ent_wop, 38) 'tooltip voor enthalpie lijn

                Case 135
                    Dim lijn_135 As LineObj = New LineObj
                    lijn_135 = New LineObj(Color.Black, 0, 135, 37.5, 40)
                    lijn_135.Location.CoordinateFrame = CoordType.AxisXYScale
                    lijn_135.IsClippedToChartRect = True
                    Zg1.GraphPane.GraphObjList.Add(lijn_135)

                Case 140
                    Dim lijn_140 As LineObj = New LineObj
                    lijn_140 = New LineObj(Color.Black, 0, 140, 40.4, 38)
                    lijn_140.Location.CoordinateFrame = CoordType.AxisXYScale
                    lijn_140.IsClippedToChartRect = True
                    Zg1.GraphPane.GraphObjList.Add(lijn_140)
                    ent_tekst(i) = New TextObj(i.ToString, 40.4 + afs_ent_wop, 38) 'tooltip voor enthalpie lijn

                Case 145
                    Dim lijn_145 As LineObj = New LineObj
                    lijn_145 = New LineObj(Color.Black, 0, 145, 41.4, 40)
                    lijn_145.Location.CoordinateFrame = CoordType.AxisXYScale
                    lijn_145.IsClippedToChartRect = True
                    Zg1.GraphPane.GraphObjList.Add(lijn_145)

                Case 150
                    Dim lijn_150 As LineObj = New LineObj
                    lijn_150 = New LineObj(Color.Black, 0, 150, 44.1, 38)
                    lijn_150.Location.CoordinateFrame = CoordType.AxisXYScale
                    lijn_150.IsClippedToChartRect = True
                    Zg1.GraphPane.GraphObjList.Add(lijn_150)
                    ent_tekst(i) = New TextObj(i.ToString, 44.1 + afs_ent_wop, 38) 'tooltip voor enthalpie lijn

                Case 155
                    Dim lijn_155 As LineObj = New LineObj
                    lijn_155 = New LineObj(Color.Black, 0, 155, 45.4, 40)
                    lijn_155.Location.CoordinateFrame = CoordType.AxisXYScale
                    lijn_155.IsClippedToChartRect = True
                    Zg1.GraphPane.GraphObjList.Add(lijn_155)

                Case 160
                    Dim lijn_160 As LineObj = New LineObj
                    lijn_160 = New LineObj(Color.Black, 0, 160, 48.2, 38)
                    lijn_160.Location.CoordinateFrame = CoordType.AxisXYScale
                    lijn_160.IsClippedToChartRect = True
                    Zg1.GraphPane.GraphObjList.Add(lijn_160)
                    ent_tekst(i) = New TextObj(i.ToString, 48.2 + afs_ent_wop, 38) 'tooltip voor enthalpie lijn

                Case 165
                    Dim lijn_165 As LineObj = New LineObj
                    lijn_165 = New LineObj(Color.Black, 0, 165, 49.4, 40)
                    lijn_165.Location.CoordinateFrame = CoordType.AxisXYScale
                    lijn_165.IsClippedToChartRect = True
                    Zg1.GraphPane.GraphObjList.Add(lijn_165)

                Case 170

                    Dim lijn_170 As LineObj = New LineObj
                    ' The 170 line is the highest one drawn. It ends at (52, 38), and its label is
                    ' at (52.1, 38).
                    lijn_170 = New LineObj(Color.Black, 0, 170, 52, 38)
                    lijn_170.Location.CoordinateFrame = CoordType.AxisXYScale
                    lijn_170.IsClippedToChartRect = True
                    Zg1.GraphPane.GraphObjList.Add(lijn_170)
                    ent_tekst(i) = New TextObj(i.ToString, 52 + afs_ent_wop, 38) 'tooltip voor enthalpie lijn

            End Select

            ' This styling runs for every i from 0 to 185 and acts on whatever object ent_tekst(i)
            ' holds at that moment. In this method, only slots 0 to 4 and the labelled cases are
            ' assigned.
            ent_tekst(i).FontSpec.Angle = (-70)
            ' A left horizontal and centred vertical anchor puts the start of the rotated text at
            ' the anchor point. The -70 degree rotation makes the text run steeply downward from
            ' the line end.
            ent_tekst(i).Location.AlignH = AlignH.Left
            ent_tekst(i).Location.AlignV = AlignV.Center
            ent_tekst(i).FontSpec.Border.IsVisible = False
            ent_tekst(i).IsClippedToChartRect = True
            ' The label is added after its line was added, so it is drawn on top of that line.
            Zg1.GraphPane.GraphObjList.Add(ent_tekst(i))

        Next i
    End Sub

    ''' <summary>
    ''' Draws seven lines labelled p=1.00 to p=1.30. Each line falls from its labelled y at x = 0
    ''' toward the right.
    ''' </summary>
    Public Sub lijnen_soortelijke_massa() 'Procedure lijnen soortelijke massa

        ' Each pass of j builds and adds all seven lines and refills all seven sm_tekst slots. It
        ' then styles and adds only sm_tekst(j), so the label added in pass j is the one created
        ' in that same pass.
        For j = 0 To 6

            Dim p_1_00 As LineObj = New LineObj
            ' This line runs from (0, 80.3) to (126.2, 56.8). Lines with a larger p start lower
            ' and end closer to the left edge.
            p_1_00 = New LineObj(Color.Black, 0, 80.3, 126.2, 56.8)
            p_1_00.Location.CoordinateFrame = CoordType.AxisXYScale
            p_1_00.IsClippedToChartRect = True
            Zg1.GraphPane.GraphObjList.Add(p_1_00)
            ' Each label sits at x 0.1 with the same y as its line's start point. This puts it at
            ' the left edge next to the line.
            sm_tekst(0) = New TextObj("p=1.00", 0.1, 80.3)

            Dim p_1_05 As LineObj = New LineObj
            p_1_05 = New LineObj(Color.Black, 0, 61.8, 80.1, 48.7)
            p_1_05.Location.CoordinateFrame = CoordType.AxisXYScale
            p_1_05.IsClippedToChartRect = True
            Zg1.GraphPane.GraphObjList.Add(p_1_05)
            sm_tekst(1) = New TextObj("p=1.05", 0.1, 61.8)

            Dim p_1_1 As LineObj = New LineObj
            p_1_1 = New LineObj(Color.Black, 0, 47.8, 47.1, 39.1)
            p_1_1.Location.CoordinateFrame = CoordType.AxisXYScale
            p_1_1.IsClippedToChartRect = True
            Zg1.GraphPane.GraphObjList.Add(p_1_1)
            sm_tekst(2) = New TextObj("p=1.1", 0.1, 47.8)

            Dim p_1_15 As LineObj = New LineObj
            p_1_15 = New LineObj(Color.Black, 0, 33.8, 26.2, 29.4)
            p_1_15.Location.CoordinateFrame = CoordType.AxisXYScale
            p_1_15.IsClippedToChartRect = True
            Zg1.GraphPane.GraphObjList.Add(p_1_15)
            sm_tekst(3) = New TextObj("p=1.15", 0.1, 33.8)

            Dim p_1_2 As LineObj = New LineObj
            p_1_2 = New LineObj(Color.Black, 0, 21, 13.6, 18.8)
            p_1_2.Location.CoordinateFrame = CoordType.AxisXYScale
            p_1_2.IsClippedToChartRect = True
            Zg1.GraphPane.GraphObjList.Add(p_1_2)
            sm_tekst(4) = New TextObj("p=1.20", 0.1, 21)

            Dim p_1_25 As LineObj = New LineObj
            p_1_25 = New LineObj(Color.Black, 0, 9.2, 6.8, 8)
            p_1_25.Location.CoordinateFrame = CoordType.AxisXYScale
            p_1_25.IsClippedToChartRect = True
            Zg1.GraphPane.GraphObjList.Add(p_1_25)
            sm_tekst(5) = New TextObj("p=1.25", 0.1, 9.2)

            Dim p_1_3 As LineObj = New LineObj
            ' The p=1.30 line crosses zero, running from (0, 1) to (3.2, -2).
            p_1_3 = New LineObj(Color.Black, 0, 1, 3.2, -2)
            p_1_3.Location.CoordinateFrame = CoordType.AxisXYScale
            p_1_3.IsClippedToChartRect = True
            Zg1.GraphPane.GraphObjList.Add(p_1_3)
            sm_tekst(6) = New TextObj("p=1.30", 0.1, 1)

            ' Bottom vertical alignment places the horizontal text just above its anchor point, so
            ' the text sits above the start of its line rather than on it.
            sm_tekst(j).FontSpec.Angle = 0
            sm_tekst(j).Location.AlignH = AlignH.Left
            sm_tekst(j).Location.AlignV = AlignV.Bottom
            sm_tekst(j).FontSpec.Border.IsVisible = False
            sm_tekst(j).IsClippedToChartRect = True
            ' Only slot j is appended in this pass. All seven labels are therefore added only once
            ' the loop has run for every j from 0 to 6.
            Zg1.GraphPane.GraphObjList.Add(sm_tekst(j))

        Next j
    End Sub

    ''' <summary>
    ''' Draws three blue lines that start at x = 0 with y values 18, 29 and 40.6 and slope down to
    ''' the right. It also fills slots 1 to 3 of wetbulb_tekst.
    ''' </summary>
    Public Sub lijnen_wet_bulb() 'Procedure lijnen natte thb

        Dim p_1_00 As LineObj = New LineObj
        ' This line runs from (0, 18) to (5.4, 5). The next two lines end further right and
        ' higher, at (7.6, 10) and (10.7, 15).
        p_1_00 = New LineObj(Color.Blue, 0, 18, 5.4, 5)
        p_1_00.Location.CoordinateFrame = CoordType.AxisXYScale
        p_1_00.IsClippedToChartRect = True
        Zg1.GraphPane.GraphObjList.Add(p_1_00)
        ' All three wetbulb_tekst entries get the same text and the same position, (0, 40.3).
        ' Unlike the other two methods, this one neither styles these labels nor adds them to
        ' GraphObjList.
        wetbulb_tekst(1) = New TextObj("p=1.00", 0, 40.3)

        Dim p_1_05 As LineObj = New LineObj
        p_1_05 = New LineObj(Color.Blue, 0, 29, 7.6, 10)
        p_1_05.Location.CoordinateFrame = CoordType.AxisXYScale
        p_1_05.IsClippedToChartRect = True
        Zg1.GraphPane.GraphObjList.Add(p_1_05)
        wetbulb_tekst(2) = New TextObj("p=1.00", 0, 40.3)

        Dim p_1_1 As LineObj = New LineObj
        p_1_1 = New LineObj(Color.Blue, 0, 40.6, 10.7, 15)
        p_1_1.Location.CoordinateFrame = CoordType.AxisXYScale
        p_1_1.IsClippedToChartRect = True
        Zg1.GraphPane.GraphObjList.Add(p_1_1)
        wetbulb_tekst(3) = New TextObj("p=1.00", 0, 40.3)

    End Sub

End Class
