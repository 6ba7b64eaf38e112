Imports ZedGraph

Partial Public Class grafiek
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' This runs once at load. CreateGraph must come before SetSize and before the text and arrow
    ''' slots are filled, and the form's controls must already exist.
    ''' </summary>
    Private Sub grafiek_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' dit zijn alle standaard procedures die na het laden van het form in werking worden gezet
        CreateGraph(zg1)
        SetSize()

        ' This turns on ZedGraph's hover tooltip with the value of the point under the mouse.
        Zg1.IsShowPointValues = True
        Lbl_status.Text = ""

        'de pijlen worden met ZedGraph toegevoegd aan het grafiek
        Dim i1 As Integer
        ' The arrow and text objects are only constructed here; nothing in this method adds them
        ' to the pane's GraphObjList. Each loop writes indices 0 to the bound given, so every
        ' array must have at least that upper bound. pijl and tekst need 100, ent_tekst and
        ' dampdruk_tekst need 200, sm_tekst and wetbulb_tekst need 10.
        For i1 = 0 To 100
            pijl(i1) = New ArrowObj
        Next
        'de teksten worden met ZedGraph toegevoegd aan het grafiek
        For i1 = 0 To 100
            tekst(i1) = New TextObj
        Next

        For i1 = 0 To 200
            ent_tekst(i1) = New TextObj
        Next

        For i1 = 0 To 10
            sm_tekst(i1) = New TextObj
        Next

        For i1 = 0 To 10
            wetbulb_tekst(i1) = New TextObj
        Next

        For i1 = 0 To 200
            dampdruk_tekst(i1) = New TextObj
        Next

        With Website_link
            .Text = "Viset mine website"
            ' This second assignment replaces the first one.
            .Text = "For more temperature Ranges buy the Prof Version viset mine Website"
            'The series of Links.Add() commands are removable without any impact on the rest of the code. 
            .Links.Add(60, 7, "www.chartsite.example")
        End With

    End Sub

    ' Dit is de procedure die de _zedgraph control creert, dit wordt bij het opstarten geactiveerd
    ' kan geen publieke grapfen maken omdat deze dan al geplaatst worden.
    Private Sub CreateGraph(ByVal zgc As ZedGraphControl)
        ' het initieren van GraphPane vanuit het ZedGraphControl
        Dim myPane As GraphPane = zgc.GraphPane

        'grafiek titel maken
        myPane.Title.Text = "Mollier Diagram  1013 mBar   Height 0 m"

        ' de x-as definieren
        myPane.XAxis.Title.Text = "x[g/kg]"
        With myPane.XAxis
            ' With a range of 0 to 16 g/kg, a step of 2 gives 8 labelled intervals.
            .Scale.MajorStep = 2
            .Scale.IsSkipCrossLabel = True ' Als cross labels overlappen wordt de label niet geplaatst.
        End With

        ' de y as definieren
        myPane.YAxis.Title.Text = "Dry Bulb Temp."

        ' gridlines aan enabelen
        myPane.XAxis.MajorGrid.IsVisible = True
        myPane.XAxis.MinorGrid.IsVisible = True
        myPane.YAxis.MajorGrid.IsVisible = True
        myPane.YAxis.MinorGrid.IsVisible = True

        ' Hier wordt het meetberijk van de assen bepaald
        myPane.XAxis.Scale.Min = 0
        ' These are the starting ranges: moisture 0 to 16 g/kg on x, and dry-bulb -20 to 20 on y.
        myPane.XAxis.Scale.Max = 16
        myPane.YAxis.Scale.Min = -20
        myPane.YAxis.Scale.Max = 20

        ' Hier worden de major gridliene ut de grafiek gehaald
        myPane.YAxis.MajorGrid.IsZeroLine = False

        ' The wet-bulb axis is added only when grafiek_keuze is 3 at the moment this runs.
        ' Changing grafiek_keuze later has no effect until the pane is rebuilt.
        If grafiek_keuze = 3 Then
            'hier wordt de tweede y= as aangemaakt natte bol temperatur
            Dim YAxis2 As New YAxis("Wet Bulb Temp")
            'hier wordt de y as 2 toegevoegd aan de grafiek netewerk.
            myPane.YAxisList.Add(YAxis2)

            ' hier krijgt de y2= as een blauwe kleur
            YAxis2.Scale.FontSpec.FontColor = Color.Blue
            YAxis2.Title.FontSpec.FontColor = Color.Blue
            YAxis2.Color = Color.Blue

            ' Hier wordt aangegeven dat de tics op de y2-as niet binnen de grafiek zichtbaar zijn
            YAxis2.MajorTic.IsInside = False
            YAxis2.MinorTic.IsInside = False

            ' Hier wordt de plaats van de y2 as ingesteld.
            YAxis2.MajorTic.IsOpposite = False
            YAxis2.MinorTic.IsOpposite = False
            YAxis2.Scale.Align = AlignP.Inside

            ' This scale is set on its own. Changing the dry-bulb range above does not move it.
            YAxis2.Scale.Min = -3
            YAxis2.Scale.Max = 15.2

            ' Hier worden de major gridliene ut de grafiek gehaald
            YAxis2.MajorGrid.IsZeroLine = False
        End If

        'de calculatieprocedure wordt hier geactiveerd
        'en staat in modul 1 procedure grafiek_data
        grafiek_data()

        ' When line_20 is checked, the chart gets 20 relative-humidity curves in 5 percent steps.
        ' Otherwise it gets 10 curves in 10 percent steps. The legend labels are the percentages.
        ' The curves read list_5 to list_100 as they stand after grafiek_data has run, so
        ' grafiek_data must stay before this block.
        If line_20.Checked = True Then

            ' de lijnstijl en kleur worden hier ingesteld
            Dim curve1 As LineItem =
            myPane.AddCurve("5", list_5,
            Color.Black, SymbolType.Circle)
            Dim curve2 As LineItem = myPane.AddCurve("10", list_10, Color.BlueViolet, SymbolType.Circle)
            Dim curve5 As LineItem = myPane.AddCurve("15", list_15, Color.Brown, SymbolType.Circle)
            Dim curve6 As LineItem = myPane.AddCurve("20", list_20, Color.CadetBlue,
                             SymbolType.Circle)
            Dim curve7 As LineItem = myPane.AddCurve("25", list_25, Color.Chocolate,
                             SymbolType.Circle)
            Dim curve8 As LineItem = myPane.AddCurve("30", list_30, Color.Coral,
                             SymbolType.Circle)
            Dim curve9 As LineItem = myPane.AddCurve("35", list_35, Color.Cyan,
                             SymbolType.Circle)
            Dim curve10 As LineItem = myPane.AddCurve("40", list_40, Color.DarkBlue,
                             SymbolType.Circle)
            Dim curve11 As LineItem = myPane.AddCurve("45", list_45, Color.DarkCyan,
                             SymbolType.Circle)
            Dim curve12 As LineItem = myPane.AddCurve("50", list_50, Color.DarkGray,
                             SymbolType.Circle)
            Dim curve13 As LineItem = myPane.AddCurve("55", list_55, Color.DarkMagenta,
                             SymbolType.Circle)
            Dim curve14 As LineItem = myPane.AddCurve("60", list_60, Color.DarkOrange,
                             SymbolType.Circle)
            Dim curve15 As LineItem = myPane.AddCurve("65", list_65, Color.DarkViolet,
                             SymbolType.Circle)
            Dim curve16 As LineItem = myPane.AddCurve("70", list_70, Color.DarkRed,
                             SymbolType.Circle)
            Dim curve17 As LineItem = myPane.AddCurve("75", list_75, Color.ForestGreen,
                            SymbolType.Circle)
            Dim curve18 As LineItem = myPane.AddCurve("80", list_80, Color.Magenta,
                             SymbolType.Circle)
            Dim curve19 As LineItem = myPane.AddCurve("85", list_85, Color.LawnGreen,
                             SymbolType.Circle)
            Dim curve20 As LineItem = myPane.AddCurve("90", list_90, Color.IndianRed,
                             SymbolType.Circle)
            Dim curve21 As LineItem = myPane.AddCurve("95", list_95, Color.GreenYellow,
                             SymbolType.Circle)
            Dim curve22 As LineItem = myPane.AddCurve("100", list_100, Color.Blue,
                             SymbolType.Circle)

            '   het opvullen van de puntjes in de grafiek.
            curve1.Symbol.Fill = New Fill(Color.Black)
            curve2.Symbol.Fill = New Fill(Color.BlueViolet)
            curve5.Symbol.Fill = New Fill(Color.Brown)
            curve6.Symbol.Fill = New Fill(Color.CadetBlue)
            curve7.Symbol.Fill = New Fill(Color.Chocolate)
            curve8.Symbol.Fill = New Fill(Color.Coral)
            curve9.Symbol.Fill = New Fill(Color.Cyan)
            curve10.Symbol.Fill = New Fill(Color.DarkBlue)
            curve11.Symbol.Fill = New Fill(Color.DarkCyan)
            curve12.Symbol.Fill = New Fill(Color.DarkGray)
            curve13.Symbol.Fill = New Fill(Color.DarkMagenta)
            curve14.Symbol.Fill = New Fill(Color.DarkOrange)
            curve15.Symbol.Fill = New Fill(Color.DarkViolet)
            curve16.Symbol.Fill = New Fill(Color.DarkRed)
            curve17.Symbol.Fill = New Fill(Color.ForestGreen)
            curve18.Symbol.Fill = New Fill(Color.Magenta)
            curve19.Symbol.Fill = New Fill(Color.LawnGreen)
            curve20.Symbol.Fill = New Fill(Color.IndianRed)
            curve21.Symbol.Fill = New Fill(Color.GreenYellow)

            curve22.Symbol.Fill = New Fill(Color.Blue)

            'grootte van het puntje met lijn dikte instellen in grafiek
            curve1.Symbol.Size = lijn_dikte
            curve2.Symbol.Size = lijn_dikte
            curve5.Symbol.Size = lijn_dikte
            curve6.Symbol.Size = lijn_dikte
            curve7.Symbol.Size = lijn_dikte
            curve8.Symbol.Size = lijn_dikte
            curve9.Symbol.Size = lijn_dikte
            curve10.Symbol.Size = lijn_dikte
            curve11.Symbol.Size = lijn_dikte
            curve12.Symbol.Size = lijn_dikte
            curve13.Symbol.Size = lijn_dikte
            curve14.Symbol.Size = lijn_dikte
            curve15.Symbol.Size = lijn_dikte
            curve16.Symbol.Size = lijn_dikte
            curve17.Symbol.Size = lijn_dikte
            curve18.Symbol.Size = lijn_dikte
            curve19.Symbol.Size = lijn_dikte
            curve20.Symbol.Size = lijn_dikte
            curve21.Symbol.Size = lijn_dikte
            curve22.Symbol.Size = lijn_dikte
        Else
            ' de lijnstijl en kleur worden hier ingesteld
            Dim curve2 As LineItem = myPane.AddCurve("10", list_10, Color.BlueViolet, SymbolType.Circle)
            Dim curve6 As LineItem = myPane.AddCurve("20", list_20, Color.CadetBlue, SymbolType.Circle)
            Dim curve8 As LineItem = myPane.AddCurve("30", list_30, Color.Coral, SymbolType.Circle)
            Dim curve10 As LineItem = myPane.AddCurve("40", list_40, Color.DarkBlue, SymbolType.Circle)
            Dim curve12 As LineItem = myPane.AddCurve("50", list_50, Color.DarkGray, SymbolType.Circle)
            Dim curve14 As LineItem = myPane.AddCurve("60", list_60, Color.DarkOrange, SymbolType.Circle)
            Dim curve16 As LineItem = myPane.AddCurve("70", list_70, Color.DarkRed, SymbolType.Circle)
            Dim curve18 As LineItem = myPane.AddCurve("80", list_80, Color.Magenta, SymbolType.Circle)
            Dim curve20 As LineItem = myPane.AddCurve("90", list_90, Color.IndianRed, SymbolType.Circle)
            Dim curve22 As LineItem = myPane.AddCurve("100", list_100, Color.Blue, SymbolType.Circle)

            'grootte van het puntje met lijn dikte instellen in grafiek
            curve2.Symbol.Size = lijn_dikte
            curve6.Symbol.Size = lijn_dikte
            curve8.Symbol.Size = lijn_dikte
            curve10.Symbol.Size = lijn_dikte
            curve12.Symbol.Size = lijn_dikte
            curve14.Symbol.Size = lijn_dikte
            curve16.Symbol.Size = lijn_dikte
            curve18.Symbol.Size = lijn_dikte
            curve20.Symbol.Size = lijn_dikte
            curve22.Symbol.Size = lijn_dikte
        End If

        ' Both fills are gradients from white at 45 degrees, one for the plot area and one for the
        ' surrounding pane.
        myPane.Chart.Fill = New Fill(System.Drawing.Color.White, _
        System.Drawing.Color.LightGoldenrodYellow, 45.0F)
        myPane.Fill = New Fill(System.Drawing.Color.White, _
        System.Drawing.Color.FromArgb(220, 220, 255), 45.0F)

        ' This makes ZedGraph recalculate the axis scales and layout. It has to come after all
        ' curves and axes are added, or the new items are not taken into account.
        zgc.AxisChange()

    End Sub

    ' Hier worden de plaats van het grafieken venster bepaald.
    Private Sub SetSize()
        ' The control is placed 10 pixels in from the top-left corner. Subtracting 20 from the
        ' width and height leaves a 10 pixel margin on every side. For example, a client area of
        ' 800 by 600 gives a chart of 780 by 580.
        Zg1.Location = New Point(10, 10)
        ' Leave a small margin around the outside of the control
        Zg1.Size = New Drawing.Size(Me.ClientRectangle.Width - 20, _
                                    Me.ClientRectangle.Height - 20)
    End Sub

End Class
