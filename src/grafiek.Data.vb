
' Builds a family of curves on the chart Zg1 for the window chosen by grafiek_keuze, with one
' curve per rv value. Each case first fixes the X and Y axis limits. It then walks temperature in
' fixed steps. At every step it sets rv, calls berekening and reads the result back from the
' shared field my_av, once per rv value. Each result becomes one point, with my_av as X and the
' rounded temperature as Y, in the list for that rv. The method depends on form-level state it
' does not set up: ld must already hold its value, and the lists are appended to but never cleared
' here. Case 1 fills ten lists in steps of 0.1, and cases 2 to 6 fill nineteen in steps of 0.05.
Partial Public Class grafiek
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Takes no arguments and returns nothing. Its inputs are the form fields grafiek_keuze, ld and
    ''' my_av. Its outputs are Zg1's axis scales, the working fields rv, temp, av and nbt, and the
    ''' list_ collections. Because the lists are only added to, a second call with the same choice
    ''' stores every point a second time. A caller that wants a fresh chart has to empty the lists
    ''' first.
    ''' </summary>
    Public Sub grafiek_data()
        '-------------------------------------------------------------------------------------------------------------------
        ' Hier de grafiek invoer gedeelte, Voor kPa, &X



        ' 4) BEREKENING VOOR Kpa EENHEDEN &x
        Select Case grafiek_keuze

            '!!!! kPa pag 1 !!!!!!!
            Case 1    '(1) *kpa - pag 1: temp -25 t/m 99
                'X as
                Zg1.GraphPane.XAxis.Scale.Min = 0
                ' The X limit of 201 lies just past the cutoff of 200 used below, so every point
                ' that passes that filter falls inside the plot width.
                Zg1.GraphPane.XAxis.Scale.Max = 201
                'Y as
                Zg1.GraphPane.YAxis.Scale.Min = -25
                ' The Y range covers the loop's temperatures from -25 to 99, with one degree of
                ' headroom at the top. Y is temperature because temp is the second argument of
                ' every Add below.
                Zg1.GraphPane.YAxis.Scale.Max = 100

                'ZG1
                av = 0
                ' av and nbt are zeroed once, before the loop, and are not reset between steps or
                ' between rv values. Inside the loop they change only if berekening changes them.
                ' nbt is not otherwise read or written in this method.
                nbt = 0

                'DATABEREKENING 
                For temp_waarde As Single = -25 To 99 Step 0.1
                    ' The counter is a Single stepped by 0.1, so it runs about 1241 times from -25
                    ' to 99. Since 0.1 has no exact binary form, the counter drifts slightly from
                    ' exact tenths. Copying it into temp keeps the rounding below from feeding
                    ' back into the counter.
                    temp = temp_waarde

                    'ZG 1
                    rv = 0.1
                    ' The first call of each step gets the raw counter value, drift included. The
                    ' value left in my_av after the call is what gets plotted, so each Add must
                    ' stay directly after the call that produced it.
                    berekening(ld, temp, rv, av)
                    ' Rounding to one decimal snaps the drifting value back to a tenth, so a
                    ' counter that is just off -24.3 is plotted as -24.3. The rounded value stays
                    ' in temp and is what the next call receives.
                    temp = Math.Round(temp, 1)
                    ' Stores one point of the rv 0.1 curve. This curve has no cutoff, so its X
                    ' values may exceed 201 and lie outside the visible plot.
                    list_10.Add(my_av, temp)

                    'ZG 2
                    rv = 0.2
                    ' Unlike the first call, this one gets temp as already rounded above. From rv
                    ' 0.2 onward, every curve of a step is therefore computed at the rounded
                    ' temperature. Moving or removing that earlier rounding would shift these
                    ' curves slightly.
                    berekening(ld, temp, rv, av)
                    temp = Math.Round(temp, 1)
                    ' rv 0.2 is the last curve in this case that is stored without the 200 cutoff.
                    list_20.Add(my_av, temp)

                    'ZG 3
                    rv = 0.3
                    berekening(ld, temp, rv, av)
                    ' From rv 0.3 upward, a point is kept only when my_av is at most 200: a result
                    ' of exactly 200 is kept and 200.1 is dropped. A curve simply has no entry at
                    ' temperatures where its result passes the limit.
                    If Not (my_av > 200) Then
                        ' temp was already rounded for rv 0.1, so rounding it again here changes
                        ' it only if berekening altered it in between.
                        temp = Math.Round(temp, 1)
                        list_30.Add(my_av, temp)
                    End If

                    'ZG 4
                    rv = 0.4
                    berekening(ld, temp, rv, av)
                    ' Same cutoff and order as for rv 0.3. Each rv block sets rv, calls, filters
                    ' and then adds, and the call must come before the test because the test reads
                    ' the fresh my_av.
                    If Not (my_av > 200) Then
                        temp = Math.Round(temp, 1)
                        list_40.Add(my_av, temp)
                    End If

                    'ZG 5
                    rv = 0.5
                    berekening(ld, temp, rv, av)
                    If Not (my_av > 200) Then
                        temp = Math.Round(temp, 1)
                        list_50.Add(my_av, temp)
                    End If

                    'ZG 6
                    rv = 0.6
                    berekening(ld, temp, rv, av)
                    If Not (my_av > 200) Then
                        temp = Math.Round(temp, 1)
                        list_60.Add(my_av, temp)
                    End If

                    'ZG 7
                    rv = 0.7
                    ' The blocks for rv 0.7, 0.8 and 0.9 repeat the pattern unchanged. Only rv and
                    ' the target list differ.
                    berekening(ld, temp, rv, av)
                    If Not (my_av > 200) Then
                        temp = Math.Round(temp, 1)
                        list_70.Add(my_av, temp)
                    End If

                    'ZG 8
                    rv = 0.8
                    berekening(ld, temp, rv, av)
                    If Not (my_av > 200) Then
                        temp = Math.Round(temp, 1)
                        list_80.Add(my_av, temp)
                    End If

                    'ZG 9
                    rv = 0.9
                    berekening(ld, temp, rv, av)
                    If Not (my_av > 200) Then
                        temp = Math.Round(temp, 1)
                        list_90.Add(my_av, temp)
                    End If

                    'ZG 10
                    rv = 1
                    ' rv 1 is the last and highest value. The list names follow rv times 100, so
                    ' 0.7 goes to list_70 and 1 goes to list_100.
                    berekening(ld, temp, rv, av)
                    If Not (my_av > 200) Then
                        temp = Math.Round(temp, 1)
                        ' After this Add the step ends and the counter advances by 0.1. Case 1
                        ' never touches list_5, list_15, list_25 or the other lists ending in 5.
                        list_100.Add(my_av, temp)
                    End If


                Next

                '2 kPa pag 1
            Case 2    '(2) *kpa - pag 1: temp -25 tot 20
                'X as
                Zg1.GraphPane.XAxis.Scale.Min = 0
                ' The X limit of 15 is far below the cutoff of 200, which stays unchanged. Points
                ' with my_av between 15 and 200 are still stored but lie outside the visible X
                ' range.
                Zg1.GraphPane.XAxis.Scale.Max = 15

                'Y as
                Zg1.GraphPane.YAxis.Scale.Min = -25
                ' The Y range from -25 to 20 matches the loop bounds exactly, with no headroom.
                Zg1.GraphPane.YAxis.Scale.Max = 20

                'ZG1
                av = 0
                ' Same one-time reset as in case 1. Values that berekening leaves in av carry over
                ' from one call to the next within this case.
                nbt = 0

                'DATABEREKENING 
                For temp_waarde As Single = -25 To 20 Step 0.05
                    ' Halving the step to 0.05 gives about 901 steps, each with 19 calls to
                    ' berekening. That makes roughly 17,100 calls, against roughly 12,400 for case
                    ' 1 (1241 steps times 10).
                    temp = temp_waarde

                    'ZG 0
                    rv = 0.05
                    ' This case adds an rv 0.05 curve and fills the halfway values 0.15, 0.25 and
                    ' so on. Nineteen lists, from list_5 to list_100, are therefore used instead
                    ' of ten.
                    berekening(ld, temp, rv, av)
                    ' With a 0.05 step, about two consecutive counter values round to the same
                    ' tenth. Each plotted temperature is therefore shared by roughly two points
                    ' per curve, which can differ in X.
                    temp = Math.Round(temp, 1)
                    list_5.Add(my_av, temp)

                    'ZG 1
                    rv = 0.1
                    ' This call and all later ones in the step receive the temperature rounded
                    ' just above, not the raw counter value given to the rv 0.05 call.
                    berekening(ld, temp, rv, av)
                    temp = Math.Round(temp, 1)
                    list_10.Add(my_av, temp)

                    'ZG 2
                    rv = 0.15
                    berekening(ld, temp, rv, av)
                    temp = Math.Round(temp, 1)
                    ' This is the rv 0.15 curve, despite the marker comment above it, which
                    ' repeats the label used for rv 0.2.
                    list_15.Add(my_av, temp)

                    'ZG 2
                    rv = 0.2
                    berekening(ld, temp, rv, av)
                    temp = Math.Round(temp, 1)
                    list_20.Add(my_av, temp)

                    'ZG 3
                    rv = 0.25
                    berekening(ld, temp, rv, av)
                    temp = Math.Round(temp, 1)
                    ' rv 0.25 is the last unfiltered curve, so five curves (rv 0.05 to 0.25) are
                    ' stored whatever my_av is.
                    list_25.Add(my_av, temp)

                    'ZG 4
                    rv = 0.3
                    berekening(ld, temp, rv, av)
                    ' As in case 1, the cutoff at 200 applies from rv 0.3 upward. Here it also
                    ' covers the halfway values such as 0.35 and 0.45.
                    If Not (my_av > 200) Then
                        temp = Math.Round(temp, 1)
                        list_30.Add(my_av, temp)
                    End If

                    'ZG 5
                    rv = 0.35
                    berekening(ld, temp, rv, av)
                    If Not (my_av > 200) Then
                        temp = Math.Round(temp, 1)
                        list_35.Add(my_av, temp)
                    End If

                    'ZG 6
                    rv = 0.4
                    berekening(ld, temp, rv, av)
                    If Not (my_av > 200) Then
                        temp = Math.Round(temp, 1)
                        list_40.Add(my_av, temp)
                    End If

                    'ZG 7
                    rv = 0.45
                    berekening(ld, temp, rv, av)
                    If Not (my_av > 200) Then
                        temp = Math.Round(temp, 1)
                        list_45.Add(my_av, temp)
                    End If

                    'ZG 8
                    rv = 0.5
                    berekening(ld, temp, rv, av)
                    If Not (my_av > 200) Then
                        temp = Math.Round(temp, 1)
                        list_50.Add(my_av, temp)
                    End If

                    'ZG 9
                    rv = 0.55
                    berekening(ld, temp, rv, av)
                    If Not (my_av > 200) Then
                        temp = Math.Round(temp, 1)
                        list_55.Add(my_av, temp)
                    End If

                    'ZG 10
                    rv = 0.6
                    berekening(ld, temp, rv, av)
                    If Not (my_av > 200) Then
                        temp = Math.Round(temp, 1)
                        list_60.Add(my_av, temp)
                    End If

                    'ZG 11
                    rv = 0.65
                    ' The halfway values such as rv 0.65 are filled only by cases 2 to 6. Those
                    ' lists stay as they were when case 1 runs.
                    berekening(ld, temp, rv, av)
                    If Not (my_av > 200) Then
                        temp = Math.Round(temp, 1)
                        list_65.Add(my_av, temp)
                    End If

                    'ZG 12
                    rv = 0.7
                    berekening(ld, temp, rv, av)
                    If Not (my_av > 200) Then
                        temp = Math.Round(temp, 1)
                        list_70.Add(my_av, temp)
                    End If

                    'ZG 13
                    rv = 0.75
                    berekening(ld, temp, rv, av)
                    If Not (my_av > 200) Then
                        temp = Math.Round(temp, 1)
                        list_75.Add(my_av, temp)
                    End If

                    'ZG 14
                    rv = 0.8
                    berekening(ld, temp, rv, av)
                    If Not (my_av > 200) Then
                        temp = Math.Round(temp, 1)
                        list_80.Add(my_av, temp)
                    End If

                    'ZG 15
                    rv = 0.85
                    berekening(ld, temp, rv, av)
                    If Not (my_av > 200) Then
                        temp = Math.Round(temp, 1)
                        list_85.Add(my_av, temp)
                    End If

                    'ZG 16
                    rv = 0.9
                    berekening(ld, temp, rv, av)
                    If Not (my_av > 200) Then
                        temp = Math.Round(temp, 1)
                        list_90.Add(my_av, temp)
                    End If

                    'ZG 17
                    rv = 0.95
                    berekening(ld, temp, rv, av)
                    If Not (my_av > 200) Then
                        temp = Math.Round(temp, 1)
                        list_95.Add(my_av, temp)
                    End If

                    'ZG 18
                    rv = 1
                    berekening(ld, temp, rv, av)
                    If Not (my_av > 200) Then
                        temp = Math.Round(temp, 1)
                        ' The last Add of the step. The counter then advances by 0.05, and nothing
                        ' else is reset between steps.
                        list_100.Add(my_av, temp)
                    End If
                Next

                '3 kPa pag 2
            Case 3    '(3) *kpa - pag 2 HOOG: temp 0 tot 41
                'X as
                Zg1.GraphPane.XAxis.Scale.Min = 0
                ' The X limit of 50 again lies well under the cutoff of 200. Stored points with
                ' my_av between 50 and 200 fall outside the view.
                Zg1.GraphPane.XAxis.Scale.Max = 50

                'Y as
                Zg1.GraphPane.YAxis.Scale.Min = 0
                ' The Y range from 0 to 41 matches the loop bounds exactly.
                Zg1.GraphPane.YAxis.Scale.Max = 41

                'ZG1
                av = 0
                ' Reset once for this case, not per step, just as in the earlier cases.
                nbt = 0

                'DATABEREKENING 
                For temp_waarde As Single = 0 To 41 Step 0.05
                    ' The range 0 to 41 in steps of 0.05 gives about 821 steps (41 / 0.05 + 1),
                    ' each with nineteen calls.
                    temp = temp_waarde

                    ' The rv 0.05 block has no marker comment here but follows the same pattern.
                    ' It leads each step and is unfiltered, like the next four curves.
                    rv = 0.05
                    berekening(ld, temp, rv, av)
                    temp = Math.Round(temp, 1)
                    ' This is the first rounding of the step. The eighteen calls that follow reuse
                    ' this rounded temperature.
                    list_5.Add(my_av, temp)

                    'ZG 1
                    rv = 0.1
                    berekening(ld, temp, rv, av)
                    temp = Math.Round(temp, 1)
                    list_10.Add(my_av, temp)

                    'ZG 2
                    rv = 0.15
                    berekening(ld, temp, rv, av)
                    temp = Math.Round(temp, 1)
                    list_15.Add(my_av, temp)

                    'ZG 2
                    rv = 0.2
                    berekening(ld, temp, rv, av)
                    temp = Math.Round(temp, 1)
                    list_20.Add(my_av, temp)

                    'ZG 3
                    rv = 0.25
                    berekening(ld, temp, rv, av)
                    temp = Math.Round(temp, 1)
                    list_25.Add(my_av, temp)

                    'ZG 4
                    rv = 0.3
                    berekening(ld, temp, rv, av)
                    ' The cutoff begins here at rv 0.3, as in every other case.
                    If Not (my_av > 200) Then
                        temp = Math.Round(temp, 1)
                        list_30.Add(my_av, temp)
                    End If

                    'ZG 5
                    rv = 0.35
                    berekening(ld, temp, rv, av)
                    If Not (my_av > 200) Then
                        temp = Math.Round(temp, 1)
                        list_35.Add(my_av, temp)
                    End If

                    'ZG 6
                    rv = 0.4
                    berekening(ld, temp, rv, av)
                    If Not (my_av > 200) Then
                        temp = Math.Round(temp, 1)
                        list_40.Add(my_av, temp)
                    End If

                    'ZG 7
                    rv = 0.45
                    berekening(ld, temp, rv, av)
                    If Not (my_av > 200) Then
                        temp = Math.Round(temp, 1)
                        list_45.Add(my_av, temp)
                    End If

                    'ZG 8
                    rv = 0.5
                    berekening(ld, temp, rv, av)
                    If Not (my_av > 200) Then
                        temp = Math.Round(temp, 1)
                        list_50.Add(my_av, temp)
                    End If

                    'ZG 9
                    rv = 0.55
                    berekening(ld, temp, rv, av)
                    If Not (my_av > 200) Then
                        temp = Math.Round(temp, 1)
                        list_55.Add(my_av, temp)
                    End If

                    'ZG 10
                    rv = 0.6
                    berekening(ld, temp, rv, av)
                    If Not (my_av > 200) Then
                        temp = Math.Round(temp, 1)
                        list_60.Add(my_av, temp)
                    End If

                    'ZG 11
                    rv = 0.65
                    berekening(ld, temp, rv, av)
                    If Not (my_av > 200) Then
                        temp = Math.Round(temp, 1)
                        list_65.Add(my_av, temp)
                    End If

                    'ZG 12
                    rv = 0.7
                    berekening(ld, temp, rv, av)
                    If Not (my_av > 200) Then
                        temp = Math.Round(temp, 1)
                        list_70.Add(my_av, temp)
                    End If

                    'ZG 13
                    rv = 0.75
                    berekening(ld, temp, rv, av)
                    If Not (my_av > 200) Then
                        temp = Math.Round(temp, 1)
                        list_75.Add(my_av, temp)
                    End If

                    'ZG 14
                    rv = 0.8
                    berekening(ld, temp, rv, av)
                    If Not (my_av > 200) Then
                        temp = Math.Round(temp, 1)
                        list_80.Add(my_av, temp)
                    End If

                    'ZG 15
                    rv = 0.85
                    berekening(ld, temp, rv, av)
                    If Not (my_av > 200) Then
                        temp = Math.Round(temp, 1)
                        list_85.Add(my_av, temp)
                    End If

                    'ZG 16
                    rv = 0.9
                    berekening(ld, temp, rv, av)
                    If Not (my_av > 200) Then
                        temp = Math.Round(temp, 1)
                        list_90.Add(my_av, temp)
                    End If

                    'ZG 17
                    rv = 0.95
                    berekening(ld, temp, rv, av)
                    If Not (my_av > 200) Then
                        temp = Math.Round(temp, 1)
                        list_95.Add(my_av, temp)
                    End If

                    'ZG 18
                    rv = 1
                    berekening(ld, temp, rv, av)
                    If Not (my_av > 200) Then
                        temp = Math.Round(temp, 1)
                        ' The step ends after the rv 1 point. A curve whose results pass 200 at
                        ' some temperatures has gaps only where my_av exceeded the limit.
                        list_100.Add(my_av, temp)
                    End If
                Next

                '4 kPa pag 3
            Case 4    '(4) *kpa - pag 3 HOOG: temp 20 tot  60
                'X as
                Zg1.GraphPane.XAxis.Scale.Min = 0
                ' The X limit is 160, between the narrow limits of cases 2 and 3 and the 201 of
                ' cases 1 and 5. The cutoff of 200 still decides what is stored.
                Zg1.GraphPane.XAxis.Scale.Max = 160

                'Y as
                Zg1.GraphPane.YAxis.Scale.Min = 20
                ' The Y range from 20 to 60 matches the loop bounds exactly.
                Zg1.GraphPane.YAxis.Scale.Max = 60

                'ZG1
                av = 0
                ' av and nbt start this case at zero.
                nbt = 0

                'DATABEREKENING 
                For temp_waarde As Single = 20 To 60 Step 0.05
                    ' The range 20 to 60 in steps of 0.05 gives about 801 steps, each with
                    ' nineteen calls.
                    temp = temp_waarde

                    rv = 0.05
                    berekening(ld, temp, rv, av)
                    temp = Math.Round(temp, 1)
                    ' The rv 0.05 point uses the rounded temperature as Y, although the call above
                    ' received the raw counter value.
                    list_5.Add(my_av, temp)

                    'ZG 1
                    rv = 0.1
                    berekening(ld, temp, rv, av)
                    temp = Math.Round(temp, 1)
                    list_10.Add(my_av, temp)

                    'ZG 2
                    rv = 0.15
                    berekening(ld, temp, rv, av)
                    temp = Math.Round(temp, 1)
                    list_15.Add(my_av, temp)

                    'ZG 2
                    rv = 0.2
                    berekening(ld, temp, rv, av)
                    temp = Math.Round(temp, 1)
                    list_20.Add(my_av, temp)

                    'ZG 3
                    rv = 0.25
                    berekening(ld, temp, rv, av)
                    temp = Math.Round(temp, 1)
                    list_25.Add(my_av, temp)

                    'ZG 4
                    rv = 0.3
                    berekening(ld, temp, rv, av)
                    ' From here to rv 1, points above 200 are dropped with the same test as in the
                    ' other cases.
                    If Not (my_av > 200) Then
                        temp = Math.Round(temp, 1)
                        list_30.Add(my_av, temp)
                    End If

                    'ZG 5
                    rv = 0.35
                    berekening(ld, temp, rv, av)
                    If Not (my_av > 200) Then
                        temp = Math.Round(temp, 1)
                        list_35.Add(my_av, temp)
                    End If

                    'ZG 6
                    rv = 0.4
                    berekening(ld, temp, rv, av)
                    If Not (my_av > 200) Then
                        temp = Math.Round(temp, 1)
                        list_40.Add(my_av, temp)
                    End If

                    'ZG 7
                    rv = 0.45
                    berekening(ld, temp, rv, av)
                    If Not (my_av > 200) Then
                        temp = Math.Round(temp, 1)
                        list_45.Add(my_av, temp)
                    End If

                    'ZG 8
                    rv = 0.5
                    berekening(ld, temp, rv, av)
                    If Not (my_av > 200) Then
                        temp = Math.Round(temp, 1)
                        list_50.Add(my_av, temp)
                    End If

                    'ZG 9
                    rv = 0.55
                    berekening(ld, temp, rv, av)
                    If Not (my_av > 200) Then
                        temp = Math.Round(temp, 1)
                        list_55.Add(my_av, temp)
                    End If

                    'ZG 10
                    rv = 0.6
                    berekening(ld, temp, rv, av)
                    If Not (my_av > 200) Then
                        temp = Math.Round(temp, 1)
                        list_60.Add(my_av, temp)
                    End If

                    'ZG 11
                    rv = 0.65
                    berekening(ld, temp, rv, av)
                    If Not (my_av > 200) Then
                        temp = Math.Round(temp, 1)
                        list_65.Add(my_av, temp)
                    End If

                    'ZG 12
                    rv = 0.7
                    berekening(ld, temp, rv, av)
                    If Not (my_av > 200) Then
                        temp = Math.Round(temp, 1)
                        list_70.Add(my_av, temp)
                    End If

                    'ZG 13
                    rv = 0.75
                    berekening(ld, temp, rv, av)
                    If Not (my_av > 200) Then
                        temp = Math.Round(temp, 1)
                        list_75.Add(my_av, temp)
                    End If

                    'ZG 14
                    rv = 0.8
                    berekening(ld, temp, rv, av)
                    If Not (my_av > 200) Then
                        temp = Math.Round(temp, 1)
                        list_80.Add(my_av, temp)
                    End If

                    'ZG 15
                    rv = 0.85
                    berekening(ld, temp, rv, av)
                    If Not (my_av > 200) Then
                        temp = Math.Round(temp, 1)
                        list_85.Add(my_av, temp)
                    End If

                    'ZG 16
                    rv = 0.9
                    berekening(ld, temp, rv, av)
                    If Not (my_av > 200) Then
                        temp = Math.Round(temp, 1)
                        list_90.Add(my_av, temp)
                    End If

                    'ZG 17
                    rv = 0.95
                    berekening(ld, temp, rv, av)
                    If Not (my_av > 200) Then
                        temp = Math.Round(temp, 1)
                        list_95.Add(my_av, temp)
                    End If

                    'ZG 18
                    rv = 1
                    berekening(ld, temp, rv, av)
                    If Not (my_av > 200) Then
                        temp = Math.Round(temp, 1)
                        ' The final Add of the step. Lists that already held points from another
                        ' case would now mix both ranges, since nothing here clears them.
                        list_100.Add(my_av, temp)
                    End If
                Next

                '5 kPa pag 4
            Case 5    '(5) *kpa - pag 4 HOOG: temp 40 tot  80
                'X as
                Zg1.GraphPane.XAxis.Scale.Min = 0
                ' The X limit of 201 is the same as in case 1, just past the cutoff of 200.
                Zg1.GraphPane.XAxis.Scale.Max = 201

                'Y as
                Zg1.GraphPane.YAxis.Scale.Min = 30
                ' The Y axis starts at 30 while the loop below starts at 40, so the band from 30
                ' to 40 holds no points.
                Zg1.GraphPane.YAxis.Scale.Max = 80

                'ZG1
                av = 0
                ' Zeroed once before the loop, as in the other cases.
                nbt = 0

                'DATABEREKENING 
                For temp_waarde As Single = 40 To 80 Step 0.05
                    ' The range 40 to 80 in steps of 0.05 gives about 801 steps. The temperatures
                    ' from 40 to 60 that case 4 also covers are computed again here, not reused.
                    temp = temp_waarde

                    rv = 0.05
                    berekening(ld, temp, rv, av)
                    temp = Math.Round(temp, 1)
                    ' The first rounding of the step. The calls after it reuse the rounded value.
                    list_5.Add(my_av, temp)

                    'ZG 1
                    rv = 0.1
                    berekening(ld, temp, rv, av)
                    temp = Math.Round(temp, 1)
                    list_10.Add(my_av, temp)

                    'ZG 2
                    rv = 0.15
                    berekening(ld, temp, rv, av)
                    temp = Math.Round(temp, 1)
                    list_15.Add(my_av, temp)

                    'ZG 2
                    rv = 0.2
                    berekening(ld, temp, rv, av)
                    temp = Math.Round(temp, 1)
                    list_20.Add(my_av, temp)

                    'ZG 3
                    rv = 0.25
                    berekening(ld, temp, rv, av)
                    temp = Math.Round(temp, 1)
                    list_25.Add(my_av, temp)

                    'ZG 4
                    rv = 0.3
                    berekening(ld, temp, rv, av)
                    ' The cutoff applies from rv 0.3 on. With X ending at 201, every kept point of
                    ' these curves lies inside the plot.
                    If Not (my_av > 200) Then
                        temp = Math.Round(temp, 1)
                        list_30.Add(my_av, temp)
                    End If

                    'ZG 5
                    rv = 0.35
                    berekening(ld, temp, rv, av)
                    If Not (my_av > 200) Then
                        temp = Math.Round(temp, 1)
                        list_35.Add(my_av, temp)
                    End If

                    'ZG 6
                    rv = 0.4
                    berekening(ld, temp, rv, av)
                    If Not (my_av > 200) Then
                        temp = Math.Round(temp, 1)
                        list_40.Add(my_av, temp)
                    End If

                    'ZG 7
                    rv = 0.45
                    berekening(ld, temp, rv, av)
                    If Not (my_av > 200) Then
                        temp = Math.Round(temp, 1)
                        list_45.Add(my_av, temp)
                    End If

                    'ZG 8
                    rv = 0.5
                    berekening(ld, temp, rv, av)
                    If Not (my_av > 200) Then
                        temp = Math.Round(temp, 1)
                        list_50.Add(my_av, temp)
                    End If

                    'ZG 9
                    rv = 0.55
                    berekening(ld, temp, rv, av)
                    If Not (my_av > 200) Then
                        temp = Math.Round(temp, 1)
                        list_55.Add(my_av, temp)
                    End If

                    'ZG 10
                    rv = 0.6
                    berekening(ld, temp, rv, av)
                    If Not (my_av > 200) Then
                        temp = Math.Round(temp, 1)
                        list_60.Add(my_av, temp)
                    End If

                    'ZG 11
                    rv = 0.65
                    berekening(ld, temp, rv, av)
                    If Not (my_av > 200) Then
                        temp = Math.Round(temp, 1)
                        list_65.Add(my_av, temp)
                    End If

                    'ZG 12
                    rv = 0.7
                    berekening(ld, temp, rv, av)
                    If Not (my_av > 200) Then
                        temp = Math.Round(temp, 1)
                        list_70.Add(my_av, temp)
                    End If

                    'ZG 13
                    rv = 0.75
                    berekening(ld, temp, rv, av)
                    If Not (my_av > 200) Then
                        temp = Math.Round(temp, 1)
                        list_75.Add(my_av, temp)
                    End If

                    'ZG 14
                    rv = 0.8
                    berekening(ld, temp, rv, av)
                    If Not (my_av > 200) Then
                        temp = Math.Round(temp, 1)
                        list_80.Add(my_av, temp)
                    End If

                    'ZG 15
                    rv = 0.85
                    berekening(ld, temp, rv, av)
                    If Not (my_av > 200) Then
                        temp = Math.Round(temp, 1)
                        list_85.Add(my_av, temp)
                    End If

                    'ZG 16
                    rv = 0.9
                    berekening(ld, temp, rv, av)
                    If Not (my_av > 200) Then
                        temp = Math.Round(temp, 1)
                        list_90.Add(my_av, temp)
                    End If

                    'ZG 17
                    rv = 0.95
                    berekening(ld, temp, rv, av)
                    If Not (my_av > 200) Then
                        temp = Math.Round(temp, 1)
                        list_95.Add(my_av, temp)
                    End If

                    'ZG 18
                    rv = 1
                    berekening(ld, temp, rv, av)
                    If Not (my_av > 200) Then
                        temp = Math.Round(temp, 1)
                        ' The step ends here. The counter advances by 0.05 until it passes 80.
                        list_100.Add(my_av, temp)
                    End If
                Next

                '6 kPa pag 5
            Case 6    '(6) *kpa - pag 5 HOOG: temp 60 tot  100
                'X as
                Zg1.GraphPane.XAxis.Scale.Min = 0
                ' The X limit of 201 matches cases 1 and 5.
                Zg1.GraphPane.XAxis.Scale.Max = 201

                'Y as
                Zg1.GraphPane.YAxis.Scale.Min = 60
                ' The Y range from 60 to 100 matches the loop bounds exactly.
                Zg1.GraphPane.YAxis.Scale.Max = 100

                'ZG1
                av = 0
                ' av and nbt start this case at zero, as in the other cases.
                nbt = 0

                'DATABEREKENING 
                For temp_waarde As Single = 60 To 100 Step 0.01
                    ' The step of 0.01 gives about 4001 steps, each with nineteen calls, which is
                    ' roughly 76,000 calls to berekening. That is by far the most of any case.
                    temp = temp_waarde

                    rv = 0.05
                    berekening(ld, temp, rv, av)
                    temp = Math.Round(temp, 1)
                    ' With a step of 0.01, counter values from about 60.00 to 60.04 all round to
                    ' 60.0. Several points per curve therefore share one Y value and differ only
                    ' in X.
                    list_5.Add(my_av, temp)

                    'ZG 1
                    rv = 0.1
                    ' For counter values such as 60.01 to 60.04, this call receives 60.0, while
                    ' the rv 0.05 call above got the raw value. In this case, the first curve and
                    ' the rest are computed at temperatures up to about 0.05 apart.
                    berekening(ld, temp, rv, av)
                    temp = Math.Round(temp, 1)
                    list_10.Add(my_av, temp)

                    'ZG 2
                    rv = 0.15
                    berekening(ld, temp, rv, av)
                    temp = Math.Round(temp, 1)
                    list_15.Add(my_av, temp)

                    'ZG 2
                    rv = 0.2
                    berekening(ld, temp, rv, av)
                    temp = Math.Round(temp, 1)
                    list_20.Add(my_av, temp)

                    'ZG 3
                    rv = 0.25
                    berekening(ld, temp, rv, av)
                    temp = Math.Round(temp, 1)
                    list_25.Add(my_av, temp)

                    'ZG 4
                    rv = 0.3
                    berekening(ld, temp, rv, av)
                    ' The cutoff applies from rv 0.3 upward, as in every case.
                    If Not (my_av > 200) Then
                        temp = Math.Round(temp, 1)
                        list_30.Add(my_av, temp)
                    End If

                    'ZG 5
                    rv = 0.35
                    berekening(ld, temp, rv, av)
                    If Not (my_av > 200) Then
                        temp = Math.Round(temp, 1)
                        list_35.Add(my_av, temp)
                    End If

                    'ZG 6
                    rv = 0.4
                    berekening(ld, temp, rv, av)
                    If Not (my_av > 200) Then
                        temp = Math.Round(temp, 1)
                        list_40.Add(my_av, temp)
                    End If

                    'ZG 7
                    rv = 0.45
                    berekening(ld, temp, rv, av)
                    If Not (my_av > 200) Then
                        temp = Math.Round(temp, 1)
                        list_45.Add(my_av, temp)
                    End If

                    'ZG 8
                    rv = 0.5
                    berekening(ld, temp, rv, av)
                    If Not (my_av > 200) Then
                        temp = Math.Round(temp, 1)
                        list_50.Add(my_av, temp)
                    End If

                    'ZG 9
                    rv = 0.55
                    berekening(ld, temp, rv, av)
                    If Not (my_av > 200) Then
                        temp = Math.Round(temp, 1)
                        list_55.Add(my_av, temp)
                    End If

                    'ZG 10
                    rv = 0.6
                    berekening(ld, temp, rv, av)
                    If Not (my_av > 200) Then
                        temp = Math.Round(temp, 1)
                        list_60.Add(my_av, temp)
                    End If

                    'ZG 11
                    rv = 0.65
                    berekening(ld, temp, rv, av)
                    If Not (my_av > 200) Then
                        temp = Math.Round(temp, 1)
                        list_65.Add(my_av, temp)
                    End If

                    'ZG 12
                    rv = 0.7
                    berekening(ld, temp, rv, av)
                    If Not (my_av > 200) Then
                        temp = Math.Round(temp, 1)
                        list_70.Add(my_av, temp)
                    End If

                    'ZG 13
                    rv = 0.75
                    berekening(ld, temp, rv, av)
                    If Not (my_av > 200) Then
                        temp = Math.Round(temp, 1)
                        list_75.Add(my_av, temp)
                    End If

                    'ZG 14
                    rv = 0.8
                    berekening(ld, temp, rv, av)
                    If Not (my_av > 200) Then
                        temp = Math.Round(temp, 1)
                        list_80.Add(my_av, temp)
                    End If

                    'ZG 15
                    rv = 0.85
                    berekening(ld, temp, rv, av)
                    If Not (my_av > 200) Then
                        temp = Math.Round(temp, 1)
                        list_85.Add(my_av, temp)
                    End If

                    'ZG 16
                    rv = 0.9
                    berekening(ld, temp, rv, av)
                    If Not (my_av > 200) Then
                        temp = Math.Round(temp, 1)
                        list_90.Add(my_av, temp)
                    End If

                    'ZG 17
                    rv = 0.95
                    berekening(ld, temp, rv, av)
                    If Not (my_av > 200) Then
                        temp = Math.Round(temp, 1)
                        list_95.Add(my_av, temp)
                    End If

                    'ZG 18
                    rv = 1
                    berekening(ld, temp, rv, av)
                    If Not (my_av > 200) Then
                        temp = Math.Round(temp, 1)
                        ' The last point of the step. After about 4001 steps, each of the nineteen
                        ' lists holds up to that many points from this case.
                        list_100.Add(my_av, temp)
                    End If
                Next


            ' Any grafiek_keuze outside 1 to 6 leaves the axis limits, the working fields and
            ' every list as they were.
            Case Else
                ' Bericht: No cases matched.  
        End Select

        ' 4) BEREKENING VOOR Kpa EENHEDEN &x  - EINDE
        '-------------------------------------------------------------------------------------------------------------------

    End Sub
End Class
