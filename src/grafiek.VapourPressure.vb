Imports ZedGraph
Partial Public Class grafiek
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Adds the vapour-pressure reference lines and their labels to Zg1's pane for the current
    ''' grafiek_keuze. It only adds objects and does not refresh the control, so the caller has to
    ''' redraw it for the lines to appear.
    ''' </summary>
    Public Sub lijnen_dampdruk()
        ' The whole method is skipped unless ld equals 101.3 exactly. A pressure that differs in
        ' the last digit, or a computed value that is not exactly equal, draws no vapour-pressure
        ' lines at all. Every x position below is a fixed number written for this one case.
        If ld = 101.3 Then
            ' Only variants 1 to 9 set the range. Any other grafiek_keuze leaves grafiek_min and
            ' grafiek_max at whatever they held before, and every line and label below uses those
            ' old values.
            Select Case grafiek_keuze
                ' Each Case sets both bounds together, so once a case matches, the pair always
                ' belongs to one variant. For variant 1 every vertical line added below runs from
                ' y = 100 down to y = 0, a length of 100 units, and each label is centred at 0 + 3
                ' = 3.
                Case 1
                    grafiek_min = 0
                    grafiek_max = 100
                ' Variant 2 is the only range with a negative lower bound. Its lines run from y =
                ' 20 down to y = -25, a length of 45 units, and it is one of the two variants
                ' whose fine lines are also added in the loop below.
                Case 2
                    grafiek_min = -25
                    grafiek_max = 20
                ' Variant 3 passes the fine-line check because 3 > 1 and 3 < 4 both hold. Its
                ' lines run from y = 41 down to y = 0, 41 units long, and its labels sit at y = 3,
                ' the same height as variant 1's.
                Case 3
                    grafiek_min = 0
                    grafiek_max = 41
                ' Variant 4 is the first value that fails the fine-line check, since 4 < 4 is
                ' false. From here on only the eighteen whole-kPa lines, 1 to 18 kPa, are added.
                ' With 20 to 60 each line is 40 units long and labels sit at y = 23.
                Case 4
                    grafiek_min = 20
                    grafiek_max = 60
                ' Variant 5 gives lines from y = 80 down to y = 30, 50 units long, with labels at
                ' 30 + 3 = 33.
                Case 5
                    grafiek_min = 30
                    grafiek_max = 80
                ' Variant 6 shares its top of 100 with variant 1 but starts at 50. Each line is
                ' therefore half as long, 50 units, and labels sit at y = 53 instead of 3.
                Case 6
                    grafiek_min = 50
                    grafiek_max = 100
                ' Variant 7 has the widest span, 300 - 20 = 280. The label offset is a fixed 3
                ' y-units, so here it is 3 / 280, about 1 percent of a line's length, while for
                ' variant 2 it is 3 / 45, about 7 percent.
                Case 7
                    grafiek_min = 20
                    grafiek_max = 300
                Case 8
                    grafiek_min = 45
                    grafiek_max = 150
                ' Variant 9 has the highest lower bound of the nine, 100. Its labels sit at y =
                ' 103 and its lines cover 150 units, up to 250.
                Case 9
                    grafiek_min = 100
                    grafiek_max = 250
            End Select
            ' i counts in tenths of a kPa: case 10 is labelled 1 kPa, case 50 is 5 kPa and case
            ' 180 is 18 kPa. Values of i that no case lists add no line. That covers every odd
            ' value, the gaps between fine lines, and everything from 181 to 200.
            For i = 0 To 200
                ' Lines at whole kPa (every tenth value of i) are drawn for every variant. The
                ' cases between them are fine lines. Up to 7.6 kPa they are 0.2 kPa apart, with i
                ' stepping by 2. From 8.4 kPa on they are 0.4 kPa apart, with i stepping by 4, so
                ' 7.8, 8.2, 8.6 and the like have no line.
                Select Case i
                    'dampdruk
                    Case 2
                        ' Fine lines are added only for variants 2 and 3. Every other variant,
                        ' including 1, gets only the whole-kPa lines.
                        If grafiek_keuze > 1 And grafiek_keuze < 4 Then
                            ' In every case the x value is written three times: at both line ends
                            ' and as the label's x. Keeping the line vertical and its label
                            ' attached to it needs all three to match, so moving a line means
                            ' editing all three numbers in its case.
                            Dim line1 As New LineObj
                            ' This is a vertical line at a fixed x, running from grafiek_max down
                            ' to grafiek_min, so it spans the selected variant's whole range. The
                            ' x positions are not proportional to the pressure: 1 kPa sits at 6.3
                            ' and 10 kPa at 68.4, not 63. The gap per kPa also widens as the
                            ' pressure rises, from about 6.3 near 1 kPa to 8.6 between 17 and 18
                            ' kPa. A line added between two others therefore cannot take its
                            ' position by linear scaling from them.
                            line1 = New LineObj(Color.Black, 1.3, grafiek_max, 1.3, grafiek_min)
                            ' AxisXYScale gives both ends in axis data units, so the line moves
                            ' with the axis scale when the range changes instead of staying at a
                            ' fixed spot on the pane.
                            line1.Location.CoordinateFrame = CoordType.AxisXYScale
                            ' Any part of a line outside the plot area is cut off at the chart
                            ' border. This lets the whole-kPa lines up to 18 kPa be added for
                            ' every variant, whatever its range, without spilling into the
                            ' margins.
                            line1.IsClippedToChartRect = True
                            ' With grafiek_keuze at 2 or 3, one call adds 69 lines: 18 whole-kPa
                            ' lines, 31 fine lines below 8 kPa and 20 above. At 1 or 4 to 9 it
                            ' adds 18 lines. Within a pass, each line goes into the list directly
                            ' before the label of the same i.
                            Zg1.GraphPane.GraphObjList.Add(line1)
                            ' The label sits at the line's x, 3 y-units above grafiek_min. For
                            ' variant 2 that is -25 + 3 = -22, and for variant 7 it is 20 + 3 =
                            ' 23. The label is stored at index i, the same index that chose this
                            ' line.
                            dampdruk_tekst(i) = New TextObj("0.2", 1.3, grafiek_min + 3)
                        End If
                    ' The first fine lines sit at x = 1.3, 2.5, 3.7 and 5 for 0.2 to 0.8 kPa, gaps
                    ' of 1.2, 1.2 and 1.3. 1 kPa then follows at 6.3, another 1.3 on.
                    Case 4
                        ' And evaluates both comparisons, unlike AndAlso. Neither comparison has
                        ' side effects, so the outcome is the same either way, and among the
                        ' variants 1 to 9 only 2 and 3 pass.
                        If grafiek_keuze > 1 And grafiek_keuze < 4 Then
                            Dim line1 As New LineObj
                            line1 = New LineObj(Color.Black, 2.5, grafiek_max, 2.5, grafiek_min)
                            line1.Location.CoordinateFrame = CoordType.AxisXYScale
                            line1.IsClippedToChartRect = True
                            Zg1.GraphPane.GraphObjList.Add(line1)
                            ' Assigning a new TextObj replaces only the array slot. A label from
                            ' an earlier call that was already added to GraphObjList stays in the
                            ' list. Settings made later through dampdruk_tekst(i) reach only the
                            ' newest object, not that older copy.
                            dampdruk_tekst(i) = New TextObj("0.4", 2.5, grafiek_min + 3)
                        End If
                    Case 6
                        If grafiek_keuze > 1 And grafiek_keuze < 4 Then
                            Dim line1 As New LineObj
                            line1 = New LineObj(Color.Black, 3.7, grafiek_max, 3.7, grafiek_min)
                            line1.Location.CoordinateFrame = CoordType.AxisXYScale
                            line1.IsClippedToChartRect = True
                            Zg1.GraphPane.GraphObjList.Add(line1)
                            dampdruk_tekst(i) = New TextObj("0.6", 3.7, grafiek_min + 3)
                        End If
                    Case 8
                        If grafiek_keuze > 1 And grafiek_keuze < 4 Then
                            Dim line1 As New LineObj
                            line1 = New LineObj(Color.Black, 5, grafiek_max, 5, grafiek_min)
                            line1.Location.CoordinateFrame = CoordType.AxisXYScale
                            line1.IsClippedToChartRect = True
                            Zg1.GraphPane.GraphObjList.Add(line1)
                            dampdruk_tekst(i) = New TextObj("0.8", 5, grafiek_min + 3)
                        End If
                    ' i = 0 matches no case, so there is no 0 kPa line, and 1 kPa at x = 6.3 is
                    ' the leftmost whole-kPa line. From here each whole kPa sits ten steps of i
                    ' further on, up to i = 180.
                    Case 10
                        ' Whole-kPa lines have no variant check and are added for every
                        ' grafiek_keuze.
                        Dim line1 As New LineObj
                        line1 = New LineObj(Color.Black, 6.3, grafiek_max, 6.3, grafiek_min)
                        line1.Location.CoordinateFrame = CoordType.AxisXYScale
                        line1.IsClippedToChartRect = True
                        Zg1.GraphPane.GraphObjList.Add(line1)
                        ' Only the 1, 5 and 10 kPa labels carry the unit, along with 7.4 among the
                        ' fine lines. All other labels are bare numbers.
                        dampdruk_tekst(i) = New TextObj("1kPa", 6.3, grafiek_min + 3)
                    ' Between 1 and 2 kPa the fine lines fall at 7.5, 8.7, 10 and 11.2. That is
                    ' 1.2 from 6.3, then steps of 1.2, 1.3 and 1.2, with a last step of 1.3 to
                    ' reach 12.5.
                    Case 12
                        If grafiek_keuze > 1 And grafiek_keuze < 4 Then
                            Dim line1 As New LineObj
                            line1 = New LineObj(Color.Black, 7.5, grafiek_max, 7.5, grafiek_min)
                            line1.Location.CoordinateFrame = CoordType.AxisXYScale
                            line1.IsClippedToChartRect = True
                            Zg1.GraphPane.GraphObjList.Add(line1)
                            dampdruk_tekst(i) = New TextObj("1.2", 7.5, grafiek_min + 3)
                        End If
                    Case 14
                        If grafiek_keuze > 1 And grafiek_keuze < 4 Then
                            Dim line1 As New LineObj
                            line1 = New LineObj(Color.Black, 8.7, grafiek_max, 8.7, grafiek_min)
                            line1.Location.CoordinateFrame = CoordType.AxisXYScale
                            line1.IsClippedToChartRect = True
                            Zg1.GraphPane.GraphObjList.Add(line1)
                            dampdruk_tekst(i) = New TextObj("1.4", 8.7, grafiek_min + 3)
                        End If
                    Case 16
                        If grafiek_keuze > 1 And grafiek_keuze < 4 Then
                            Dim line1 As New LineObj
                            line1 = New LineObj(Color.Black, 10, grafiek_max, 10, grafiek_min)
                            line1.Location.CoordinateFrame = CoordType.AxisXYScale
                            line1.IsClippedToChartRect = True
                            Zg1.GraphPane.GraphObjList.Add(line1)
                            dampdruk_tekst(i) = New TextObj("1.6", 10, grafiek_min + 3)
                        End If
                    Case 18
                        If grafiek_keuze > 1 And grafiek_keuze < 4 Then
                            Dim line1 As New LineObj
                            line1 = New LineObj(Color.Black, 11.2, grafiek_max, 11.2, grafiek_min)
                            line1.Location.CoordinateFrame = CoordType.AxisXYScale
                            line1.IsClippedToChartRect = True
                            Zg1.GraphPane.GraphObjList.Add(line1)
                            dampdruk_tekst(i) = New TextObj("1.8", 11.2, grafiek_min + 3)
                        End If
                    ' 2 kPa at x = 12.5 lies 6.2 to the right of 1 kPa. This is the narrowest gap
                    ' between any two neighbouring whole-kPa lines in this method.
                    Case 20
                        Dim line1 As New LineObj
                        line1 = New LineObj(Color.Black, 12.5, grafiek_max, 12.5, grafiek_min)
                        line1.Location.CoordinateFrame = CoordType.AxisXYScale
                        line1.IsClippedToChartRect = True
                        Zg1.GraphPane.GraphObjList.Add(line1)
                        dampdruk_tekst(i) = New TextObj("2", 12.5, grafiek_min + 3)
                    Case 22
                        If grafiek_keuze > 1 And grafiek_keuze < 4 Then
                            Dim line1 As New LineObj
                            line1 = New LineObj(Color.Black, 13.8, grafiek_max, 13.8, grafiek_min)
                            line1.Location.CoordinateFrame = CoordType.AxisXYScale
                            line1.IsClippedToChartRect = True
                            Zg1.GraphPane.GraphObjList.Add(line1)
                            dampdruk_tekst(i) = New TextObj("2.2", 13.8, grafiek_min + 3)
                        End If
                    ' The local here is line2 rather than line1. Each Case block has its own
                    ' scope, so the name is independent of the other blocks, and the line is built
                    ' and added the same way.
                    Case 24
                        If grafiek_keuze > 1 And grafiek_keuze < 4 Then
                            Dim line2 As New LineObj
                            line2 = New LineObj(Color.Black, 15.1, grafiek_max, 15.1, grafiek_min)
                            line2.Location.CoordinateFrame = CoordType.AxisXYScale
                            line2.IsClippedToChartRect = True
                            Zg1.GraphPane.GraphObjList.Add(line2)
                            dampdruk_tekst(i) = New TextObj("2.4", 15.1, grafiek_min + 3)
                        End If
                    Case 26
                        If grafiek_keuze > 1 And grafiek_keuze < 4 Then
                            Dim line1 As New LineObj
                            line1 = New LineObj(Color.Black, 16.4, grafiek_max, 16.4, grafiek_min)
                            line1.Location.CoordinateFrame = CoordType.AxisXYScale
                            line1.IsClippedToChartRect = True
                            Zg1.GraphPane.GraphObjList.Add(line1)
                            dampdruk_tekst(i) = New TextObj("2.6", 16.4, grafiek_min + 3)
                        End If
                    Case 28
                        If grafiek_keuze > 1 And grafiek_keuze < 4 Then
                            Dim line1 As New LineObj
                            line1 = New LineObj(Color.Black, 17.7, grafiek_max, 17.7, grafiek_min)
                            line1.Location.CoordinateFrame = CoordType.AxisXYScale
                            line1.IsClippedToChartRect = True
                            Zg1.GraphPane.GraphObjList.Add(line1)
                            dampdruk_tekst(i) = New TextObj("2.8", 17.7, grafiek_min + 3)
                        End If
                    ' From 2 to 3 kPa the step is an even 1.3 per 0.2 kPa: 12.5, 13.8, 15.1, 16.4,
                    ' 17.7 and 19. So 12.5 + 5 × 1.3 = 19.
                    Case 30
                        Dim line1 As New LineObj
                        line1 = New LineObj(Color.Black, 19, grafiek_max, 19, grafiek_min)
                        line1.Location.CoordinateFrame = CoordType.AxisXYScale
                        line1.IsClippedToChartRect = True
                        Zg1.GraphPane.GraphObjList.Add(line1)
                        dampdruk_tekst(i) = New TextObj("3", 19, grafiek_min + 3)
                    Case 32
                        If grafiek_keuze > 1 And grafiek_keuze < 4 Then
                            Dim line1 As New LineObj
                            line1 = New LineObj(Color.Black, 20.3, grafiek_max, 20.3, grafiek_min)
                            line1.Location.CoordinateFrame = CoordType.AxisXYScale
                            line1.IsClippedToChartRect = True
                            Zg1.GraphPane.GraphObjList.Add(line1)
                            dampdruk_tekst(i) = New TextObj("3.2", 20.3, grafiek_min + 3)
                        End If
                    Case 34
                        If grafiek_keuze > 1 And grafiek_keuze < 4 Then
                            Dim line1 As New LineObj
                            line1 = New LineObj(Color.Black, 21.6, grafiek_max, 21.6, grafiek_min)
                            line1.Location.CoordinateFrame = CoordType.AxisXYScale
                            line1.IsClippedToChartRect = True
                            Zg1.GraphPane.GraphObjList.Add(line1)
                            dampdruk_tekst(i) = New TextObj("3.4", 21.6, grafiek_min + 3)
                        End If
                    Case 36
                        If grafiek_keuze > 1 And grafiek_keuze < 4 Then
                            Dim line1 As New LineObj
                            line1 = New LineObj(Color.Black, 23, grafiek_max, 23, grafiek_min)
                            line1.Location.CoordinateFrame = CoordType.AxisXYScale
                            line1.IsClippedToChartRect = True
                            Zg1.GraphPane.GraphObjList.Add(line1)
                            dampdruk_tekst(i) = New TextObj("3.6", 23, grafiek_min + 3)
                        End If
                    Case 38
                        If grafiek_keuze > 1 And grafiek_keuze < 4 Then
                            Dim line1 As New LineObj
                            line1 = New LineObj(Color.Black, 24.3, grafiek_max, 24.3, grafiek_min)
                            line1.Location.CoordinateFrame = CoordType.AxisXYScale
                            line1.IsClippedToChartRect = True
                            Zg1.GraphPane.GraphObjList.Add(line1)
                            dampdruk_tekst(i) = New TextObj("3.8", 24.3, grafiek_min + 3)
                        End If
                    ' From 3 to 4 kPa the x positions are 19, 20.3, 21.6, 23, 24.3 and 25.6. The
                    ' steps are 1.3 except for 1.4 between 3.4 and 3.6 kPa, 6.6 in all.
                    Case 40
                        Dim line1 As New LineObj
                        line1 = New LineObj(Color.Black, 25.6, grafiek_max, 25.6, grafiek_min)
                        line1.Location.CoordinateFrame = CoordType.AxisXYScale
                        line1.IsClippedToChartRect = True
                        Zg1.GraphPane.GraphObjList.Add(line1)
                        dampdruk_tekst(i) = New TextObj("4", 25.6, grafiek_min + 3)
                    Case 42
                        If grafiek_keuze > 1 And grafiek_keuze < 4 Then
                            Dim line1 As New LineObj
                            line1 = New LineObj(Color.Black, 26.9, grafiek_max, 26.9, grafiek_min)
                            line1.Location.CoordinateFrame = CoordType.AxisXYScale
                            line1.IsClippedToChartRect = True
                            Zg1.GraphPane.GraphObjList.Add(line1)
                            dampdruk_tekst(i) = New TextObj("4.2", 26.9, grafiek_min + 3)
                        End If
                    Case 44
                        If grafiek_keuze > 1 And grafiek_keuze < 4 Then
                            Dim line1 As New LineObj
                            line1 = New LineObj(Color.Black, 28.2, grafiek_max, 28.2, grafiek_min)
                            line1.Location.CoordinateFrame = CoordType.AxisXYScale
                            line1.IsClippedToChartRect = True
                            Zg1.GraphPane.GraphObjList.Add(line1)
                            dampdruk_tekst(i) = New TextObj("4.4", 28.2, grafiek_min + 3)
                        End If
                    Case 46
                        If grafiek_keuze > 1 And grafiek_keuze < 4 Then
                            Dim line1 As New LineObj
                            line1 = New LineObj(Color.Black, 29.6, grafiek_max, 29.6, grafiek_min)
                            line1.Location.CoordinateFrame = CoordType.AxisXYScale
                            line1.IsClippedToChartRect = True
                            Zg1.GraphPane.GraphObjList.Add(line1)
                            dampdruk_tekst(i) = New TextObj("4.6", 29.6, grafiek_min + 3)
                        End If
                    Case 48
                        If grafiek_keuze > 1 And grafiek_keuze < 4 Then
                            Dim line1 As New LineObj
                            line1 = New LineObj(Color.Black, 31, grafiek_max, 31, grafiek_min)
                            line1.Location.CoordinateFrame = CoordType.AxisXYScale
                            line1.IsClippedToChartRect = True
                            Zg1.GraphPane.GraphObjList.Add(line1)
                            dampdruk_tekst(i) = New TextObj("4.8", 31, grafiek_min + 3)
                        End If
                    ' From 4 to 5 kPa the positions run 25.6, 26.9, 28.2, 29.6, 31 and 32.2. The
                    ' steps are 1.3, 1.3, 1.4, 1.4 and 1.2, again 6.6 in all.
                    Case 50
                        Dim line1 As New LineObj
                        line1 = New LineObj(Color.Black, 32.2, grafiek_max, 32.2, grafiek_min)
                        line1.Location.CoordinateFrame = CoordType.AxisXYScale
                        line1.IsClippedToChartRect = True
                        Zg1.GraphPane.GraphObjList.Add(line1)
                        dampdruk_tekst(i) = New TextObj("5kPa", 32.2, grafiek_min + 3)
                    Case 52
                        If grafiek_keuze > 1 And grafiek_keuze < 4 Then
                            Dim line1 As New LineObj
                            line1 = New LineObj(Color.Black, 33.7, grafiek_max, 33.7, grafiek_min)
                            line1.Location.CoordinateFrame = CoordType.AxisXYScale
                            line1.IsClippedToChartRect = True
                            Zg1.GraphPane.GraphObjList.Add(line1)
                            dampdruk_tekst(i) = New TextObj("5.2", 33.7, grafiek_min + 3)
                        End If
                    Case 54
                        If grafiek_keuze > 1 And grafiek_keuze < 4 Then
                            Dim line1 As New LineObj
                            line1 = New LineObj(Color.Black, 35.1, grafiek_max, 35.1, grafiek_min)
                            line1.Location.CoordinateFrame = CoordType.AxisXYScale
                            line1.IsClippedToChartRect = True
                            Zg1.GraphPane.GraphObjList.Add(line1)
                            dampdruk_tekst(i) = New TextObj("5.4", 35.1, grafiek_min + 3)
                        End If
                    Case 56
                        If grafiek_keuze > 1 And grafiek_keuze < 4 Then
                            Dim line1 As New LineObj
                            line1 = New LineObj(Color.Black, 36.4, grafiek_max, 36.4, grafiek_min)
                            line1.Location.CoordinateFrame = CoordType.AxisXYScale
                            line1.IsClippedToChartRect = True
                            Zg1.GraphPane.GraphObjList.Add(line1)
                            dampdruk_tekst(i) = New TextObj("5.6", 36.4, grafiek_min + 3)
                        End If
                    Case 58
                        If grafiek_keuze > 1 And grafiek_keuze < 4 Then
                            Dim line1 As New LineObj
                            line1 = New LineObj(Color.Black, 37.9, grafiek_max, 37.9, grafiek_min)
                            line1.Location.CoordinateFrame = CoordType.AxisXYScale
                            line1.IsClippedToChartRect = True
                            Zg1.GraphPane.GraphObjList.Add(line1)
                            dampdruk_tekst(i) = New TextObj("5.8", 37.9, grafiek_min + 3)
                        End If
                    ' From 5 to 6 kPa they run 32.2, 33.7, 35.1, 36.4, 37.9 and 39.2, steps
                    ' between 1.3 and 1.5 that total 7.0.
                    Case 60
                        Dim line1 As New LineObj
                        line1 = New LineObj(Color.Black, 39.2, grafiek_max, 39.2, grafiek_min)
                        line1.Location.CoordinateFrame = CoordType.AxisXYScale
                        line1.IsClippedToChartRect = True
                        Zg1.GraphPane.GraphObjList.Add(line1)
                        dampdruk_tekst(i) = New TextObj("6", 39.2, grafiek_min + 3)
                    Case 62
                        If grafiek_keuze > 1 And grafiek_keuze < 4 Then
                            Dim line1 As New LineObj
                            line1 = New LineObj(Color.Black, 40.6, grafiek_max, 40.6, grafiek_min)
                            line1.Location.CoordinateFrame = CoordType.AxisXYScale
                            line1.IsClippedToChartRect = True
                            Zg1.GraphPane.GraphObjList.Add(line1)
                            dampdruk_tekst(i) = New TextObj("6.2", 40.6, grafiek_min + 3)
                        End If
                    Case 64
                        If grafiek_keuze > 1 And grafiek_keuze < 4 Then
                            Dim line1 As New LineObj
                            line1 = New LineObj(Color.Black, 42.1, grafiek_max, 42.1, grafiek_min)
                            line1.Location.CoordinateFrame = CoordType.AxisXYScale
                            line1.IsClippedToChartRect = True
                            Zg1.GraphPane.GraphObjList.Add(line1)
                            dampdruk_tekst(i) = New TextObj("6.4", 42.1, grafiek_min + 3)
                        End If
                    Case 66
                        If grafiek_keuze > 1 And grafiek_keuze < 4 Then
                            Dim line1 As New LineObj
                            line1 = New LineObj(Color.Black, 43.6, grafiek_max, 43.6, grafiek_min)
                            line1.Location.CoordinateFrame = CoordType.AxisXYScale
                            line1.IsClippedToChartRect = True
                            Zg1.GraphPane.GraphObjList.Add(line1)
                            dampdruk_tekst(i) = New TextObj("6.6", 43.6, grafiek_min + 3)
                        End If
                    Case 68
                        If grafiek_keuze > 1 And grafiek_keuze < 4 Then
                            Dim line1 As New LineObj
                            line1 = New LineObj(Color.Black, 44.8, grafiek_max, 44.8, grafiek_min)
                            line1.Location.CoordinateFrame = CoordType.AxisXYScale
                            line1.IsClippedToChartRect = True
                            Zg1.GraphPane.GraphObjList.Add(line1)
                            dampdruk_tekst(i) = New TextObj("6.8", 44.8, grafiek_min + 3)
                        End If
                    ' From 6 to 7 kPa the positions are 39.2, 40.6, 42.1, 43.6, 44.8 and 46.2.
                    ' That is also 7.0 in all, the same width as the step from 5 to 6 kPa.
                    Case 70
                        Dim line1 As New LineObj
                        line1 = New LineObj(Color.Black, 46.2, grafiek_max, 46.2, grafiek_min)
                        line1.Location.CoordinateFrame = CoordType.AxisXYScale
                        line1.IsClippedToChartRect = True
                        Zg1.GraphPane.GraphObjList.Add(line1)
                        dampdruk_tekst(i) = New TextObj("7", 46.2, grafiek_min + 3)
                    Case 72
                        If grafiek_keuze > 1 And grafiek_keuze < 4 Then
                            Dim line1 As New LineObj
                            line1 = New LineObj(Color.Black, 47.5, grafiek_max, 47.5, grafiek_min)
                            line1.Location.CoordinateFrame = CoordType.AxisXYScale
                            line1.IsClippedToChartRect = True
                            Zg1.GraphPane.GraphObjList.Add(line1)
                            dampdruk_tekst(i) = New TextObj("7.2", 47.5, grafiek_min + 3)
                        End If
                    ' The fine-line steps around 7.4 kPa differ: 7.2 at 47.5 to 7.4 at 49.3 is
                    ' 1.8, while 7.4 to 7.6 at 50.6 is 1.3. Each x comes from its own literal, not
                    ' from a shared step.
                    Case 74
                        If grafiek_keuze > 1 And grafiek_keuze < 4 Then
                            Dim line1 As New LineObj
                            line1 = New LineObj(Color.Black, 49.3, grafiek_max, 49.3, grafiek_min)
                            line1.Location.CoordinateFrame = CoordType.AxisXYScale
                            line1.IsClippedToChartRect = True
                            Zg1.GraphPane.GraphObjList.Add(line1)
                            dampdruk_tekst(i) = New TextObj("7.4kPa", 49.3, grafiek_min + 3)
                        End If
                    Case 76
                        If grafiek_keuze > 1 And grafiek_keuze < 4 Then
                            Dim line1 As New LineObj
                            line1 = New LineObj(Color.Black, 50.6, grafiek_max, 50.6, grafiek_min)
                            line1.Location.CoordinateFrame = CoordType.AxisXYScale
                            line1.IsClippedToChartRect = True
                            Zg1.GraphPane.GraphObjList.Add(line1)
                            dampdruk_tekst(i) = New TextObj("7.6", 50.6, grafiek_min + 3)
                        End If
                        'hoofdlijn
                    Case 80
                        ' From 7 to 8 kPa the positions are 46.2, 47.5, 49.3, 50.6 and then 53.5,
                        ' 7.3 in all. The last gap, from 7.6 kPa up to this line, is 2.9.
                        Dim line1 As New LineObj
                        line1 = New LineObj(Color.Black, 53.5, grafiek_max, 53.5, grafiek_min)
                        line1.Location.CoordinateFrame = CoordType.AxisXYScale
                        line1.IsClippedToChartRect = True
                        Zg1.GraphPane.GraphObjList.Add(line1)
                        dampdruk_tekst(i) = New TextObj("8", 53.5, grafiek_min + 3)
                    ' From here on the fine lines are 0.4 kPa apart (i = 84, 88, 92, 96 and so
                    ' on), half as dense as below 8 kPa.
                    Case 84
                        ' Above 8 kPa the fine-line cases are exactly the multiples of 4 that are
                        ' not multiples of 10. After an even whole kPa they land at +0.4 and +0.8,
                        ' as 8.4 and 8.8 do here. After an odd one they land at +0.2 and +0.6, as
                        ' 9.2 and 9.6 do.
                        If grafiek_keuze > 1 And grafiek_keuze < 4 Then
                            Dim line1 As New LineObj
                            line1 = New LineObj(Color.Black, 56.4, grafiek_max, 56.4, grafiek_min)
                            line1.Location.CoordinateFrame = CoordType.AxisXYScale
                            line1.IsClippedToChartRect = True
                            Zg1.GraphPane.GraphObjList.Add(line1)
                            dampdruk_tekst(i) = New TextObj("8.4", 56.4, grafiek_min + 3)
                        End If
                    Case 88
                        If grafiek_keuze > 1 And grafiek_keuze < 4 Then
                            Dim line1 As New LineObj
                            line1 = New LineObj(Color.Black, 59.3, grafiek_max, 59.3, grafiek_min)
                            line1.Location.CoordinateFrame = CoordType.AxisXYScale
                            line1.IsClippedToChartRect = True
                            Zg1.GraphPane.GraphObjList.Add(line1)
                            dampdruk_tekst(i) = New TextObj("8.8", 59.3, grafiek_min + 3)
                        End If
                        'hoofdlijn
                    Case 90
                        ' 9 kPa at x = 61 sits 1.7 after 8.8 kPa at 59.3. 9.2 kPa follows only 1.2
                        ' later at 62.2, because after an odd whole kPa the next fine line is just
                        ' 0.2 kPa away.
                        Dim line1 As New LineObj
                        line1 = New LineObj(Color.Black, 61, grafiek_max, 61, grafiek_min)
                        line1.Location.CoordinateFrame = CoordType.AxisXYScale
                        line1.IsClippedToChartRect = True
                        Zg1.GraphPane.GraphObjList.Add(line1)
                        dampdruk_tekst(i) = New TextObj("9", 61, grafiek_min + 3)
                    Case 92
                        If grafiek_keuze > 1 And grafiek_keuze < 4 Then
                            Dim line1 As New LineObj
                            line1 = New LineObj(Color.Black, 62.2, grafiek_max, 62.2, grafiek_min)
                            line1.Location.CoordinateFrame = CoordType.AxisXYScale
                            line1.IsClippedToChartRect = True
                            Zg1.GraphPane.GraphObjList.Add(line1)
                            dampdruk_tekst(i) = New TextObj("9.2", 62.2, grafiek_min + 3)
                        End If
                    ' 9.6 kPa at 65.2 is 3.0 after 9.2 kPa, and 10 kPa follows 3.2 later at 68.4.
                    Case 96
                        If grafiek_keuze > 1 And grafiek_keuze < 4 Then
                            Dim line1 As New LineObj
                            line1 = New LineObj(Color.Black, 65.2, grafiek_max, 65.2, grafiek_min)
                            line1.Location.CoordinateFrame = CoordType.AxisXYScale
                            line1.IsClippedToChartRect = True
                            Zg1.GraphPane.GraphObjList.Add(line1)
                            dampdruk_tekst(i) = New TextObj("9.6", 65.2, grafiek_min + 3)
                        End If
                    ' 9 to 10 kPa spans 68.4 - 61 = 7.4, slightly less than the 7.5 from 8 to 9
                    ' kPa. The whole-kPa gaps grow overall, but not at every step.
                    Case 100
                        Dim line1 As New LineObj
                        line1 = New LineObj(Color.Black, 68.4, grafiek_max, 68.4, grafiek_min)
                        line1.Location.CoordinateFrame = CoordType.AxisXYScale
                        line1.IsClippedToChartRect = True
                        Zg1.GraphPane.GraphObjList.Add(line1)
                        dampdruk_tekst(i) = New TextObj("10kPa", 68.4, grafiek_min + 3)
                    ' 10 is even, so its fine lines are 10.4 and 10.8, at 71.1 and 74.4. Together
                    ' with 11 kPa at 76 they split the 7.6 span into steps of 2.7, 3.3 and 1.6.
                    Case 104
                        If grafiek_keuze > 1 And grafiek_keuze < 4 Then
                            Dim line1 As New LineObj
                            line1 = New LineObj(Color.Black, 71.1, grafiek_max, 71.1, grafiek_min)
                            line1.Location.CoordinateFrame = CoordType.AxisXYScale
                            line1.IsClippedToChartRect = True
                            Zg1.GraphPane.GraphObjList.Add(line1)
                            dampdruk_tekst(i) = New TextObj("10.4", 71.1, grafiek_min + 3)
                        End If
                    Case 108
                        If grafiek_keuze > 1 And grafiek_keuze < 4 Then
                            Dim line1 As New LineObj
                            line1 = New LineObj(Color.Black, 74.4, grafiek_max, 74.4, grafiek_min)
                            line1.Location.CoordinateFrame = CoordType.AxisXYScale
                            line1.IsClippedToChartRect = True
                            Zg1.GraphPane.GraphObjList.Add(line1)
                            dampdruk_tekst(i) = New TextObj("10.8", 74.4, grafiek_min + 3)
                        End If
                    Case 110
                        Dim line1 As New LineObj
                        line1 = New LineObj(Color.Black, 76, grafiek_max, 76, grafiek_min)
                        line1.Location.CoordinateFrame = CoordType.AxisXYScale
                        line1.IsClippedToChartRect = True
                        Zg1.GraphPane.GraphObjList.Add(line1)
                        dampdruk_tekst(i) = New TextObj("11", 76, grafiek_min + 3)
                    Case 112
                        If grafiek_keuze > 1 And grafiek_keuze < 4 Then
                            Dim line1 As New LineObj
                            line1 = New LineObj(Color.Black, 77.5, grafiek_max, 77.5, grafiek_min)
                            line1.Location.CoordinateFrame = CoordType.AxisXYScale
                            line1.IsClippedToChartRect = True
                            Zg1.GraphPane.GraphObjList.Add(line1)
                            dampdruk_tekst(i) = New TextObj("11.2", 77.5, grafiek_min + 3)
                        End If
                    Case 116
                        If grafiek_keuze > 1 And grafiek_keuze < 4 Then
                            Dim line1 As New LineObj
                            line1 = New LineObj(Color.Black, 80.7, grafiek_max, 80.7, grafiek_min)
                            line1.Location.CoordinateFrame = CoordType.AxisXYScale
                            line1.IsClippedToChartRect = True
                            Zg1.GraphPane.GraphObjList.Add(line1)
                            dampdruk_tekst(i) = New TextObj("11.6", 80.7, grafiek_min + 3)
                        End If
                    Case 120
                        Dim line1 As New LineObj
                        line1 = New LineObj(Color.Black, 83.9, grafiek_max, 83.9, grafiek_min)
                        line1.Location.CoordinateFrame = CoordType.AxisXYScale
                        line1.IsClippedToChartRect = True
                        Zg1.GraphPane.GraphObjList.Add(line1)
                        dampdruk_tekst(i) = New TextObj("12", 83.9, grafiek_min + 3)
                    Case 124
                        If grafiek_keuze > 1 And grafiek_keuze < 4 Then
                            Dim line1 As New LineObj
                            line1 = New LineObj(Color.Black, 86.8, grafiek_max, 86.8, grafiek_min)
                            line1.Location.CoordinateFrame = CoordType.AxisXYScale
                            line1.IsClippedToChartRect = True
                            Zg1.GraphPane.GraphObjList.Add(line1)
                            dampdruk_tekst(i) = New TextObj("12.4", 86.8, grafiek_min + 3)
                        End If
                    Case 128
                        If grafiek_keuze > 1 And grafiek_keuze < 4 Then
                            Dim line1 As New LineObj
                            line1 = New LineObj(Color.Black, 90, grafiek_max, 90, grafiek_min)
                            line1.Location.CoordinateFrame = CoordType.AxisXYScale
                            line1.IsClippedToChartRect = True
                            Zg1.GraphPane.GraphObjList.Add(line1)
                            dampdruk_tekst(i) = New TextObj("12.8", 90, grafiek_min + 3)
                        End If
                    ' 13 kPa at 91.6 is 7.7 after 12 kPa, narrower than the 7.9 step before it.
                    ' Between them lie 12.4 at 86.8 and 12.8 at 90.
                    Case 130
                        Dim line1 As New LineObj
                        line1 = New LineObj(Color.Black, 91.6, grafiek_max, 91.6, grafiek_min)
                        line1.Location.CoordinateFrame = CoordType.AxisXYScale
                        line1.IsClippedToChartRect = True
                        Zg1.GraphPane.GraphObjList.Add(line1)
                        dampdruk_tekst(i) = New TextObj("13", 91.6, grafiek_min + 3)
                    Case 132
                        If grafiek_keuze > 1 And grafiek_keuze < 4 Then
                            Dim line1 As New LineObj
                            line1 = New LineObj(Color.Black, 93.3, grafiek_max, 93.3, grafiek_min)
                            line1.Location.CoordinateFrame = CoordType.AxisXYScale
                            line1.IsClippedToChartRect = True
                            Zg1.GraphPane.GraphObjList.Add(line1)
                            dampdruk_tekst(i) = New TextObj("13.2", 93.3, grafiek_min + 3)
                        End If
                    Case 136
                        If grafiek_keuze > 1 And grafiek_keuze < 4 Then
                            Dim line1 As New LineObj
                            line1 = New LineObj(Color.Black, 96.6, grafiek_max, 96.6, grafiek_min)
                            line1.Location.CoordinateFrame = CoordType.AxisXYScale
                            line1.IsClippedToChartRect = True
                            Zg1.GraphPane.GraphObjList.Add(line1)
                            dampdruk_tekst(i) = New TextObj("13.6", 96.6, grafiek_min + 3)
                        End If
                    ' 14 kPa lands on x = 100 exactly, 8.4 after 13 kPa. Between them lie 13.2 at
                    ' 93.3 and 13.6 at 96.6.
                    Case 140
                        Dim line1 As New LineObj
                        line1 = New LineObj(Color.Black, 100, grafiek_max, 100, grafiek_min)
                        line1.Location.CoordinateFrame = CoordType.AxisXYScale
                        line1.IsClippedToChartRect = True
                        Zg1.GraphPane.GraphObjList.Add(line1)
                        dampdruk_tekst(i) = New TextObj("14", 100, grafiek_min + 3)
                    Case 144
                        If grafiek_keuze > 1 And grafiek_keuze < 4 Then
                            Dim line1 As New LineObj
                            line1 = New LineObj(Color.Black, 103, grafiek_max, 103, grafiek_min)
                            line1.Location.CoordinateFrame = CoordType.AxisXYScale
                            line1.IsClippedToChartRect = True
                            Zg1.GraphPane.GraphObjList.Add(line1)
                            dampdruk_tekst(i) = New TextObj("14.4", 103, grafiek_min + 3)
                        End If
                    Case 148
                        If grafiek_keuze > 1 And grafiek_keuze < 4 Then
                            Dim line1 As New LineObj
                            line1 = New LineObj(Color.Black, 106.4, grafiek_max, 106.4, grafiek_min)
                            line1.Location.CoordinateFrame = CoordType.AxisXYScale
                            line1.IsClippedToChartRect = True
                            Zg1.GraphPane.GraphObjList.Add(line1)
                            dampdruk_tekst(i) = New TextObj("14.8", 106.4, grafiek_min + 3)
                        End If
                    ' 15 kPa at 108 is 8.0 after 14 kPa, again narrower than the step before it.
                    ' Between them lie 14.4 at 103 and 14.8 at 106.4.
                    Case 150
                        Dim line1 As New LineObj
                        line1 = New LineObj(Color.Black, 108, grafiek_max, 108, grafiek_min)
                        line1.Location.CoordinateFrame = CoordType.AxisXYScale
                        line1.IsClippedToChartRect = True
                        Zg1.GraphPane.GraphObjList.Add(line1)
                        dampdruk_tekst(i) = New TextObj("15", 108, grafiek_min + 3)
                    Case 152
                        If grafiek_keuze > 1 And grafiek_keuze < 4 Then
                            Dim line1 As New LineObj
                            line1 = New LineObj(Color.Black, 110, grafiek_max, 110, grafiek_min)
                            line1.Location.CoordinateFrame = CoordType.AxisXYScale
                            line1.IsClippedToChartRect = True
                            Zg1.GraphPane.GraphObjList.Add(line1)
                            dampdruk_tekst(i) = New TextObj("15.2", 110, grafiek_min + 3)
                        End If
                    Case 156
                        If grafiek_keuze > 1 And grafiek_keuze < 4 Then
                            Dim line1 As New LineObj
                            line1 = New LineObj(Color.Black, 113.3, grafiek_max, 113.3, grafiek_min)
                            line1.Location.CoordinateFrame = CoordType.AxisXYScale
                            line1.IsClippedToChartRect = True
                            Zg1.GraphPane.GraphObjList.Add(line1)
                            dampdruk_tekst(i) = New TextObj("15.6", 113.3, grafiek_min + 3)
                        End If
                    ' 16 kPa at 117.3 is 9.3 after 15 kPa, the widest whole-kPa gap in the method.
                    ' The last part of that span, from 15.6 at 113.3, is 4.0, the widest gap
                    ' between any two neighbouring lines when fine lines are drawn.
                    Case 160
                        Dim line1 As New LineObj
                        line1 = New LineObj(Color.Black, 117.3, grafiek_max, 117.3, grafiek_min)
                        line1.Location.CoordinateFrame = CoordType.AxisXYScale
                        line1.IsClippedToChartRect = True
                        Zg1.GraphPane.GraphObjList.Add(line1)
                        dampdruk_tekst(i) = New TextObj("16", 117.3, grafiek_min + 3)
                    Case 164
                        If grafiek_keuze > 1 And grafiek_keuze < 4 Then
                            Dim line1 As New LineObj
                            line1 = New LineObj(Color.Black, 120.6, grafiek_max, 120.6, grafiek_min)
                            line1.Location.CoordinateFrame = CoordType.AxisXYScale
                            line1.IsClippedToChartRect = True
                            Zg1.GraphPane.GraphObjList.Add(line1)
                            dampdruk_tekst(i) = New TextObj("16.4", 120.6, grafiek_min + 3)
                        End If
                    Case 168
                        If grafiek_keuze > 1 And grafiek_keuze < 4 Then
                            Dim line1 As New LineObj
                            line1 = New LineObj(Color.Black, 124, grafiek_max, 124, grafiek_min)
                            line1.Location.CoordinateFrame = CoordType.AxisXYScale
                            line1.IsClippedToChartRect = True
                            Zg1.GraphPane.GraphObjList.Add(line1)
                            dampdruk_tekst(i) = New TextObj("16.8", 124, grafiek_min + 3)
                        End If
                    Case 170
                        Dim line1 As New LineObj
                        line1 = New LineObj(Color.Black, 125.8, grafiek_max, 125.8, grafiek_min)
                        line1.Location.CoordinateFrame = CoordType.AxisXYScale
                        line1.IsClippedToChartRect = True
                        Zg1.GraphPane.GraphObjList.Add(line1)
                        dampdruk_tekst(i) = New TextObj("17", 125.8, grafiek_min + 3)
                    Case 172
                        If grafiek_keuze > 1 And grafiek_keuze < 4 Then
                            Dim line1 As New LineObj
                            line1 = New LineObj(Color.Black, 127.3, grafiek_max, 127.3, grafiek_min)
                            line1.Location.CoordinateFrame = CoordType.AxisXYScale
                            line1.IsClippedToChartRect = True
                            Zg1.GraphPane.GraphObjList.Add(line1)
                            dampdruk_tekst(i) = New TextObj("17.2", 127.3, grafiek_min + 3)
                        End If
                    Case 176
                        If grafiek_keuze > 1 And grafiek_keuze < 4 Then
                            Dim line1 As New LineObj
                            line1 = New LineObj(Color.Black, 131, grafiek_max, 131, grafiek_min)
                            line1.Location.CoordinateFrame = CoordType.AxisXYScale
                            line1.IsClippedToChartRect = True
                            Zg1.GraphPane.GraphObjList.Add(line1)
                            dampdruk_tekst(i) = New TextObj("17.6", 131, grafiek_min + 3)
                        End If
                    Case 180
                        Dim line1 As New LineObj
                        line1 = New LineObj(Color.Black, 134.4, grafiek_max, 134.4, grafiek_min)
                        line1.Location.CoordinateFrame = CoordType.AxisXYScale
                        line1.IsClippedToChartRect = True
                        Zg1.GraphPane.GraphObjList.Add(line1)
                        ' This is the last case. 18 kPa at x = 134.4 is the highest line drawn,
                        ' even though the loop runs on to i = 200.
                        dampdruk_tekst(i) = New TextObj("18", 134.4, grafiek_min + 3)
                End Select
                ' These settings and the Add below run on every pass of the loop, for all 201
                ' values of i. That includes values no case above matched and fine-line cases
                ' whose variant check failed. In each pass they act on whatever dampdruk_tekst(i)
                ' already holds, so the array needs an upper bound of at least 200 and an object
                ' at every index the loop reaches.
                dampdruk_tekst(i).FontSpec.Angle = -20
                ' With left alignment each label starts at its line's x and runs to the right of
                ' it, tilted by the -20 degree angle set above.
                dampdruk_tekst(i).Location.AlignH = AlignH.Left
                ' Centred alignment puts the vertical middle of each label's text at grafiek_min +
                ' 3, not its top or bottom edge. For variant 6 that middle is at y = 53.
                dampdruk_tekst(i).Location.AlignV = AlignV.Center
                ' With the border turned off, each label is drawn as text alone, without a frame
                ' around it.
                dampdruk_tekst(i).FontSpec.Border.IsVisible = False
                ' Labels are clipped like their lines, so a label whose line lies outside the
                ' visible range does not show in the margin either.
                dampdruk_tekst(i).IsClippedToChartRect = True
                ' Each call only appends to GraphObjList. Nothing in this method removes earlier
                ' lines or labels, so calling it twice on the same pane leaves two entries for
                ' every line and label.
                Zg1.GraphPane.GraphObjList.Add(dampdruk_tekst(i))
            Next
        End If
    End Sub
End Class
