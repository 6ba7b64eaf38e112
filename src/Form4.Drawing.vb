' Draws flow diagrams onto the munits surface by chaining arrow segments between the edges and
' centres of the form's frames and controls. Each route method walks the form's x1, y1, x2, y2
' variables step by step, copying the end point of one segment into the start of the next. The
' statements must therefore run in order, and each segment depends on the values left by earlier
' ones. Every shape goes through a small helper that creates a Graphics object from the target
' control, draws with a one-off pen and disposes both. Because drawing uses CreateGraphics rather
' than a Paint handler, the picture is not retained and vanishes when the control repaints, while
' wis_frame wipes it to white.
Partial Public Class Form4
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Runs horizontally at half of mbuitenunit.Height from mbuitenunit's right edge past
    ''' kleppen_1, drops diagonally to munit3's centre line, and runs along it to fra_unit3. It then
    ''' climbs back to the first line, heads to fra_unit6b, and ends at fra_unit8, before marking a
    ''' point with a square.
    ''' </summary>
    Private Sub teken_kanalen_warmtepomp_warmtewisselaar_hoog_rendement()
        x1 = mbuitenunit.Left + mbuitenunit.Width
        y1 = 0.5 * mbuitenunit.Height
        x2 = kleppen_1.Left
        y2 = y1
        teken_pijl_blauw(munits, x1, y1, x2, y2)

        x1 = x2
        ' y1 and y2 still hold the same value, so this segment stays horizontal and stops 10
        ' pixels short of fra_unit1a.
        x2 = fra_unit1a.Left - 10
        teken_pijl_blauw(munits, x1, y1, x2, y2)

        x1 = x2
        y1 = 0.5 * mbuitenunit.Height
        x2 = fra_unit2a.Left + fra_unit2a.Width + 10
        ' Both ends change at once, giving a diagonal arrow from the upper line down to munit3's
        ' vertical centre, 10 pixels right of fra_unit2a.
        y2 = munit3.Top + 0.5 * munit3.Height
        teken_pijl_blauw(munits, x1, y1, x2, y2)

        x1 = x2
        y1 = y2
        x2 = fra_unit3.Left + fra_unit3.Width + 10
        teken_pijl_blauw(munits, x1, y1, x2, y2)

        x1 = x2
        y1 = y2
        ' Only y changes, so this is a vertical leg back up to the upper line at the x reached by
        ' the previous segment.
        y2 = 0.5 * mbuitenunit.Height
        teken_pijl_blauw(munits, x1, y1, x2, y2)

        x1 = x2
        y1 = y2
        x2 = fra_unit6b.Left + fra_unit6b.Width + 10
        teken_pijl_blauw(munits, x1, y1, x2, y2)

        x1 = x2
        y1 = y2
        teken_pijl_blauw(munits, x1, y1, x2, y2)

        x1 = x2
        y1 = y2
        x2 = fra_unit7a.Left - 10
        y2 = fra_unit8.Top + 0.5 * fra_unit8.Height
        teken_pijl_blauw(munits, x1, y1, x2, y2)

        x1 = x2
        y1 = y2
        x2 = fra_unit8.Left + fra_unit8.Width
        teken_pijl_blauw(munits, x1, y1, x2, y2)

        ' Example: with fra_unit7a.Left = 100, fra_unit7a.Width = 50 and fra_unit2a.Left = 300, xs
        ' = 100 + 0.5 * (300 - 100 + 50) = 225.
        xs = fra_unit7a.Left + 0.5 * (fra_unit2a.Left - fra_unit7a.Left + fra_unit7a.Width)
        ' ys averages the upper line and munit3's centre; with mbuitenunit.Height = 200,
        ' munit3.Top = 300 and munit3.Height = 100, ys = 0.5 * (100 + 350) = 225.
        ys = 0.5 * (0.5 * mbuitenunit.Height + munit3.Top + 0.5 * munit3.Height)

        x1 = xs
        x2 = xs + 40
        y1 = ys - 40
        y2 = ys

        ' Starting at xs - 40 and ys - 40 with width and height 80 centres the square on (xs, ys);
        ' x2 and y2 are not read by this call.
        teken_vierkant_zwart(munits, x1 - 40, y1, 80, 80)
    End Sub

    ''' <summary>
    ''' Follows the same route as the method above, except that the second segment ends 10 pixels
    ''' past fra_unit1a's right edge, the lower run ends 20 pixels past fra_qm_toev, and the return
    ''' run stops 20 pixels before fra_unit4.
    ''' </summary>
    Private Sub teken_kanalen_warmtepomp_warmtewisselaar_adiab_koeling()
        x1 = mbuitenunit.Left + mbuitenunit.Width
        y1 = 0.5 * mbuitenunit.Height
        x2 = kleppen_1.Left
        y2 = y1
        teken_pijl_blauw(munits, x1, y1, x2, y2)

        x1 = x2
        x2 = fra_unit1a.Left + fra_unit1a.Width + 10
        teken_pijl_blauw(munits, x1, y1, x2, y2)

        x1 = x2
        y1 = 0.5 * mbuitenunit.Height
        x2 = fra_unit2a.Left + fra_unit2a.Width + 10
        y2 = munit3.Top + 0.5 * munit3.Height
        teken_pijl_blauw(munits, x1, y1, x2, y2)

        x1 = x2
        y1 = y2
        x2 = fra_qm_toev.Left + fra_qm_toev.Width + 20
        teken_pijl_blauw(munits, x1, y1, x2, y2)

        x1 = x2
        y1 = y2
        y2 = 0.5 * mbuitenunit.Height
        teken_pijl_blauw(munits, x1, y1, x2, y2)

        x1 = x2
        y1 = y2
        x2 = fra_unit4.Left - 20
        teken_pijl_blauw(munits, x1, y1, x2, y2)

        x1 = x2
        y1 = y2
        teken_pijl_blauw(munits, x1, y1, x2, y2)

        x1 = x2
        y1 = y2
        x2 = fra_unit7a.Left - 10
        y2 = fra_unit8.Top + 0.5 * fra_unit8.Height
        teken_pijl_blauw(munits, x1, y1, x2, y2)

        x1 = x2
        y1 = y2
        x2 = fra_unit8.Left + fra_unit8.Width
        teken_pijl_blauw(munits, x1, y1, x2, y2)

        xs = fra_unit7a.Left + 0.5 * (fra_unit2a.Left - fra_unit7a.Left + fra_unit7a.Width)
        ys = 0.5 * (0.5 * mbuitenunit.Height + munit3.Top + 0.5 * munit3.Height)

        x1 = xs
        x2 = xs + 40
        y1 = ys - 40
        y2 = ys

        teken_vierkant_zwart(munits, x1 - 40, y1, 80, 80)


    End Sub

    ''' <summary>
    ''' Starts at the bottom centre of mbuitenunit, goes straight down, then snakes through the
    ''' frames, ending at the bottom edge of fra_unit8; it draws no square.
    ''' </summary>
    Public Sub teken_kanalen_evmelor_dehumidification_before_heat_cold_regain()

        x1 = mbuitenunit.Left + 0.5 * mbuitenunit.Width
        y1 = mbuitenunit.Top + mbuitenunit.Height
        x2 = x1
        y2 = fra_unit1a.Top + 0.5 * fra_unit1a.Height
        teken_pijl_blauw(munits, x1, y1, x2, y2)

        ' Only x2 and y1 change, and x1 already equals the previous x2, so the path turns
        ' horizontal at fra_unit1a's mid-height.
        x2 = fra_unit1a.Left - 10
        y1 = y2
        teken_pijl_blauw(munits, x1, y1, x2, y2)

        x1 = x2
        x2 = fra_unit2a.Left + fra_unit2a.Width + 10
        y2 = fra_unit2a.Top + 0.5 * fra_unit1a.Height
        teken_pijl_blauw(munits, x1, y1, x2, y2)

        ' naar unit 2b
        y1 = y2 : x1 = x2
        x2 = fra_unit2b.Left - 10
        teken_pijl_blauw(munits, x1, y1, x2, y2)

        ' This vertical leg returns to fra_unit1a's mid-height, and the next segment heads back to
        ' the x reached two segments earlier, so this part of the path doubles back.
        x1 = x2
        y2 = fra_unit1a.Top + 0.5 * fra_unit1a.Height
        teken_pijl_blauw(munits, x1, y1, x2, y2)

        y1 = y2
        x2 = fra_unit2a.Left + fra_unit2a.Width + 10
        teken_pijl_blauw(munits, x1, y1, x2, y2)


        ' naar unit 3
        x1 = x2
        x2 = fra_unit1a.Left - 10
        y2 = fra_unit3.Top + 0.5 * fra_unit3.Height
        teken_pijl_blauw(munits, x1, y1, x2, y2)

        y1 = y2
        x1 = x2
        ' The horizontal centre of fra_unit8 becomes the x of the later vertical legs, and the
        ' final segment ends on that same x.
        x2 = fra_unit8.Left + 0.5 * fra_unit8.Width
        teken_pijl_blauw(munits, x1, y1, x2, y2)

        x1 = x2
        y2 = fra_unit4.Top + 0.5 * fra_unit4.Height
        x2 = fra_unit4.Left - 10
        teken_pijl_blauw(munits, x1, y1, x2, y2)

        y1 = y2
        x1 = x2
        x2 = fra_qm_toev.Left + fra_qm_toev.Width + 10
        teken_pijl_blauw(munits, x1, y1, x2, y2)

        x1 = x2
        y2 = munit6a.Top + 0.5 * munit6a.Height
        teken_pijl_blauw(munits, x1, y1, x2, y2)

        y1 = y2
        x2 = fra_unit5.Left - 10
        teken_pijl_blauw(munits, x1, y1, x2, y2)

        x1 = x2
        x2 = fra_unit8.Left + 0.5 * fra_unit8.Width
        y2 = fra_unit4.Top + 0.5 * fra_unit4.Height
        teken_pijl_blauw(munits, x1, y1, x2, y2)

        x1 = x2
        y1 = y2
        ' The last leg is vertical, so the arrowhead lands on fra_unit8's bottom edge.
        y2 = fra_unit8.Top + fra_unit8.Height
        teken_pijl_blauw(munits, x1, y1, x2, y2)
    End Sub

    ''' <summary>
    ''' Clears the whole client area of munits to white, erasing everything the helpers below have
    ''' drawn there.
    ''' </summary>
    Public Sub wis_frame()
        Dim pen1 As Pen
        Dim t_frame As Graphics
        pen1 = New Pen(Color.Black, 2)
        t_frame = munits.CreateGraphics()
        t_frame.Clear(Color.White)
        t_frame.Dispose()
        pen1.Dispose()
    End Sub

    ''' <summary>
    ''' The teken_lijn helpers always draw on munits and differ only in pen colour, with red using
    ''' width 3 and the others width 2. Their parameters have no declared type, so they are Object,
    ''' and the DrawLine overload is chosen by late binding at run time.
    ''' </summary>
    Public Sub teken_lijn_zwart(ByVal x1, ByVal y1, ByVal x2, ByVal y2)
        Dim pen1 As Pen
        Dim t_frame As Graphics
        pen1 = New Pen(Color.Black, 2)
        t_frame = munits.CreateGraphics()
        t_frame.DrawLine(pen1, x1, y1, x2, y2)
        t_frame.Dispose()
        pen1.Dispose()
    End Sub

    Public Sub teken_lijn_wit(ByVal x1, ByVal y1, ByVal x2, ByVal y2)
        Dim pen1 As Pen
        Dim t_frame As Graphics
        pen1 = New Pen(Color.White, 2)
        t_frame = munits.CreateGraphics()
        t_frame.DrawLine(pen1, x1, y1, x2, y2)
        t_frame.Dispose()
        pen1.Dispose()
    End Sub

    Public Sub teken_lijn_blauw(ByVal x1, ByVal y1, ByVal x2, ByVal y2)
        Dim pen1 As Pen
        Dim t_frame As Graphics
        pen1 = New Pen(Color.Blue, 2)
        t_frame = munits.CreateGraphics()
        t_frame.DrawLine(pen1, x1, y1, x2, y2)
        t_frame.Dispose()
        pen1.Dispose()
    End Sub

    Public Sub teken_lijn_rood(ByVal x1, ByVal y1, ByVal x2, ByVal y2)
        Dim pen1 As Pen
        Dim t_frame As Graphics
        pen1 = New Pen(Color.Red, 3)
        t_frame = munits.CreateGraphics()
        t_frame.DrawLine(pen1, x1, y1, x2, y2)
        t_frame.Dispose()
        pen1.Dispose()
    End Sub

    Public Sub teken_lijn_grijs(ByVal x1, ByVal y1, ByVal x2, ByVal y2)
        Dim pen1 As Pen
        Dim t_frame As Graphics
        pen1 = New Pen(Color.LightGray, 2)
        t_frame = munits.CreateGraphics()
        t_frame.DrawLine(pen1, x1, y1, x2, y2)
        t_frame.Dispose()
        pen1.Dispose()
    End Sub

    ''' <summary>
    ''' Draws on whichever control is passed in; teken_frame is untyped, so CreateGraphics is
    ''' resolved at run time. The ArrowAnchor end cap puts the arrowhead at (x2, y2), which is why
    ''' the routes give each segment's ends in the order of flow.
    ''' </summary>
    Public Sub teken_pijl_blauw(ByVal teken_frame, ByVal x1, ByVal y1, ByVal x2, ByVal y2)
        Dim pen1 As Pen
        Dim t_frame As Graphics
        pen1 = New Pen(Color.BlueViolet, 5)
        pen1.EndCap = System.Drawing.Drawing2D.LineCap.ArrowAnchor
        t_frame = teken_frame.CreateGraphics()
        t_frame.DrawLine(pen1, x1, y1, x2, y2)
        t_frame.Dispose()
        pen1.Dispose()
    End Sub

    ''' <summary>
    ''' Uses the same late-bound drawing as teken_pijl_blauw, with a red pen of width 3.
    ''' </summary>
    Public Sub teken_pijl_rood(ByVal teken_frame, ByVal x1, ByVal y1, ByVal x2, ByVal y2)
        Dim pen1 As Pen
        Dim t_frame As Graphics
        pen1 = New Pen(Color.Red, 3)
        pen1.EndCap = System.Drawing.Drawing2D.LineCap.ArrowAnchor
        t_frame = teken_frame.CreateGraphics()
        t_frame.DrawLine(pen1, x1, y1, x2, y2)
        t_frame.Dispose()
        pen1.Dispose()
    End Sub

    ''' <summary>
    ''' x2 and y2 reach DrawRectangle as width and height, not as a second corner; for example, (10,
    ''' 20, 80, 80) covers x 10 to 90 and y 20 to 100.
    ''' </summary>
    Public Sub teken_vierkant(ByVal teken_frame, ByVal x1, ByVal y1, ByVal x2, ByVal y2)
        Dim pen1 As Pen
        Dim t_frame As Graphics
        pen1 = New Pen(Color.BlueViolet, 5)
        t_frame = teken_frame.CreateGraphics()
        t_frame.DrawRectangle(pen1, x1, y1, x2, y2)
        t_frame.Dispose()
        pen1.Dispose()
    End Sub

    Public Sub teken_vierkant_zwart(ByVal teken_frame, ByVal x1, ByVal y1, ByVal x2, ByVal y2)
        Dim pen1 As Pen
        Dim t_frame As Graphics
        pen1 = New Pen(Color.Black, 2)
        t_frame = teken_frame.CreateGraphics()
        t_frame.DrawRectangle(pen1, x1, y1, x2, y2)
        t_frame.Dispose()
        pen1.Dispose()
    End Sub

    ''' <summary>
    ''' x1, y1 is the top-left corner of the ellipse's bounding box and x2, y2 are its width and
    ''' height, so equal values draw a circle.
    ''' </summary>
    Public Sub teken_cirkel_zwart(ByVal teken_frame, ByVal x1, ByVal y1, ByVal x2, ByVal y2)
        Dim pen2 As Pen
        Dim t_frame As Graphics
        pen2 = New Pen(Color.Black, 5)
        t_frame = teken_frame.CreateGraphics()
        t_frame.DrawEllipse(pen2, x1, y1, x2, y2)
        t_frame.Dispose()
        pen2.Dispose()
    End Sub
End Class
