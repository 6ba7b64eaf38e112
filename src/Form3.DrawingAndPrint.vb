' Lays out the form's two rows of four units, the fixed row measured against units and the
' variable row against vunits, by chaining each control's position from the one before it. It also
' prints a snapshot of the form: CaptureScreen fills the shared memoryImage bitmap, and the
' PrintPage handler draws that bitmap. The three scroll handlers write one outside-air value into
' obj_buiten, rerun obj_buiten.berekening, and then rerun the same fixed chain of unit
' recalculations.
Partial Public Class Form3
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' Widths are fractions of units.Width: buitenunit gets 1/8, each unit box 1/9 and each fra_
    ''' box 1/12. With units.Width 720, buitenunit is 90, unit1 is 80 and fra_unit1 is 60. The
    ''' Double quotients are rounded into the Integer widths, so 1000/9 = 111.1 becomes 111.
    ''' </summary>
    Public Sub teken_alles()
        '' in Form3 wordt alles getekend
        ''' buiten unit en ruimtes zijn ook belangrijk
        buitenunit.Width = units.Width / 8
        unit1.Width = units.Width / 9
        ' Each Left is built from the previous control's Left and Width, so these assignments must
        ' stay in this order. A unit sits 15 px after the previous box, and its fra_ box touches
        ' it with no gap.
        unit1.Left = buitenunit.Left + buitenunit.Width + 15
        fra_unit1.Width = units.Width / 12
        fra_unit1.Left = unit1.Left + unit1.Width
        unit2.Width = units.Width / 9
        unit2.Left = fra_unit1.Left + fra_unit1.Width + 15
        fra_unit2.Width = units.Width / 12
        fra_unit2.Left = unit2.Left + unit2.Width
        unit3.Width = units.Width / 9
        unit3.Left = fra_unit2.Left + fra_unit2.Width + 15
        fra_unit3.Width = units.Width / 12
        fra_unit3.Left = unit3.Left + unit3.Width
        unit4.Width = units.Width / 9
        unit4.Left = fra_unit3.Left + fra_unit3.Width + 15
        fra_unit4.Width = units.Width / 12
        fra_unit4.Left = unit4.Left + unit4.Width
        ' The offset starts from 0, not from unit1.Left, so the picture is centred only within the
        ' width of unit1. With unit1.Width 80 and a picture 40 wide, Left is 20.
        unit1_pic.Left = 0.5 * unit1.Width - 0.5 * unit1_pic.Width
        ' Puts the picture 1 px below the bottom edge of its combo box.
        unit1_pic.Top = ComboBox1.Top + ComboBox1.Height + 1
        unit2_pic.Left = 0.5 * unit2.Width - 0.5 * unit2_pic.Width
        unit2_pic.Top = ComboBox2.Top + ComboBox2.Height + 1
        unit3_pic.Left = 0.5 * unit3.Width - 0.5 * unit3_pic.Width
        unit3_pic.Top = ComboBox3.Top + ComboBox3.Height + 1
        unit4_pic.Left = 0.5 * unit4.Width - 0.5 * unit4_pic.Width
        unit4_pic.Top = ComboBox4.Top + ComboBox4.Height + 1
        ' Centres the condens control under unit1 in form coordinates and sets its top at unit1's
        ' bottom edge.
        unit1_condens.Left = unit1.Left + 0.5 * unit1.Width - 0.5 * unit1_condens.Width
        unit1_condens.Top = unit1.Top + unit1.Height
        unit2_condens.Left = unit2.Left + 0.5 * unit2.Width - 0.5 * unit2_condens.Width
        unit2_condens.Top = unit2.Top + unit2.Height
        unit3_condens.Left = unit3.Left + 0.5 * unit3.Width - 0.5 * unit3_condens.Width
        unit3_condens.Top = unit3.Top + unit3.Height
        unit4_condens.Left = unit4.Left + 0.5 * unit4.Width - 0.5 * unit4_condens.Width
        unit4_condens.Top = unit4.Top + unit4.Height
        ' Each label takes its condens control's left edge and sits 5 px below it.
        Lbl_UNIT1_Con.Left = unit1_condens.Left
        Lbl_UNIT1_Con.Top = unit1_condens.Top + unit1_condens.Height + 5
        Lbl_UNIT2_Con.Left = unit2_condens.Left
        Lbl_UNIT2_Con.Top = unit2_condens.Top + unit2_condens.Height + 5
        Lbl_UNIT3_Con.Left = unit3_condens.Left
        Lbl_UNIT3_Con.Top = unit3_condens.Top + unit3_condens.Height + 5
        Lbl_UNIT4_Con.Left = unit4_condens.Left
        Lbl_UNIT4_Con.Top = unit4_condens.Top + unit4_condens.Height + 5
        ' This label is the exception: it aligns with fra_unit4 and sits 26 px above the bottom of
        ' unit4_condens.
        Lbl_UNITs_Con.Left = fra_unit4.Left
        Lbl_UNITs_Con.Top = unit4_condens.Top + unit4_condens.Height - 26
        ' '''''''''''''''''''''''' waarvariërend

        varunit.Width = vunits.Width / 8
        varunit1.Width = vunits.Width / 9
        varunit1.Left = varunit.Left + varunit.Width + 15
        fra_varunit1.Width = vunits.Width / 12
        fra_varunit1.Left = varunit1.Left + varunit1.Width
        varunit2.Width = vunits.Width / 9
        varunit2.Left = fra_varunit1.Left + fra_varunit1.Width + 15
        fra_varunit2.Width = vunits.Width / 12
        fra_varunit2.Left = varunit2.Left + varunit2.Width
        varunit3.Width = vunits.Width / 9
        varunit3.Left = fra_varunit2.Left + fra_varunit2.Width + 15
        fra_varunit3.Width = vunits.Width / 12
        fra_varunit3.Left = varunit3.Left + varunit3.Width
        varunit4.Width = vunits.Width / 9
        varunit4.Left = fra_varunit3.Left + fra_varunit3.Width + 15
        fra_varunit4.Width = vunits.Width / 12
        fra_varunit4.Left = varunit4.Left + varunit4.Width

        ''''condensatoren

        vunit1_condens.Left = varunit1.Left + 0.5 * varunit1.Width - 0.5 * vunit1_condens.Width
        vunit1_condens.Top = varunit1.Top + varunit1.Height
        vunit2_condens.Left = varunit2.Left + 0.5 * varunit2.Width - 0.5 * vunit2_condens.Width
        vunit2_condens.Top = varunit2.Top + varunit2.Height
        vunit3_condens.Left = varunit3.Left + 0.5 * varunit3.Width - 0.5 * vunit3_condens.Width
        vunit3_condens.Top = varunit3.Top + varunit3.Height
        vunit4_condens.Left = varunit4.Left + 0.5 * varunit4.Width - 0.5 * vunit4_condens.Width
        vunit4_condens.Top = varunit4.Top + varunit4.Height
        Lbl_vUNIT1_Con.Left = vunit1_condens.Left
        Lbl_vUNIT1_Con.Top = vunit1_condens.Top + vunit1_condens.Height + 5
        Lbl_vUNIT2_Con.Left = vunit2_condens.Left
        Lbl_vUNIT2_Con.Top = vunit2_condens.Top + vunit2_condens.Height + 5
        Lbl_vUNIT3_Con.Left = vunit3_condens.Left
        Lbl_vUNIT3_Con.Top = vunit3_condens.Top + vunit3_condens.Height + 5
        Lbl_vUNIT4_Con.Left = vunit4_condens.Left
        Lbl_vUNIT4_Con.Top = vunit4_condens.Top + vunit4_condens.Height + 5
        Lbl_vUNITs_Con.Left = fra_varunit4.Left
        Lbl_vUNITs_Con.Top = vunit4_condens.Top + vunit4_condens.Height - 26
    End Sub

    Private Sub Print_screen_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Print_screen.Click
        ' The capture must come before Print, because the PrintPage handler draws whatever
        ' memoryImage holds at that moment.
        CaptureScreen()
        PrintDocument1.DefaultPageSettings.Landscape = True
        PrintDocument1.Print()
    End Sub
    Private Sub CaptureScreen()
        Dim myGraphics As Graphics = Me.CreateGraphics()
        Dim s As Size = Me.Size
        ' Disposes the previous snapshot before it is replaced, so repeated prints do not keep old
        ' bitmaps alive.
        If memoryImage IsNot Nothing Then memoryImage.Dispose()
        ' The bitmap has the full form Size, but BitBlt copies only ClientRectangle, so any extra
        ' margin stays unfilled.
        memoryImage = New Bitmap(s.Width, s.Height, myGraphics)
        Dim memoryGraphics As Graphics = Graphics.FromImage(memoryImage)
        Dim dc1 As IntPtr = myGraphics.GetHdc
        Dim dc2 As IntPtr = memoryGraphics.GetHdc
        ' Copies the client-area pixels from the form's device context into the bitmap's device
        ' context.
        BitBlt(dc2, 0, 0, Me.ClientRectangle.Width, Me.ClientRectangle.Height, dc1, 0, 0, CopyPixelOperation.SourceCopy)
        ' Both HDCs are released before the Graphics objects are disposed, since a Graphics cannot
        ' be used while its HDC is held.
        myGraphics.ReleaseHdc(dc1)
        memoryGraphics.ReleaseHdc(dc2)
        myGraphics.Dispose()
        memoryGraphics.Dispose()
    End Sub
    '' ''BitBlt does the actual bit-block transfer in memory
    Private Sub PrintDocument1_PrintPage(ByVal sender As System.Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs) Handles PrintDocument1.PrintPage
        ' Draws the snapshot at the page origin in print units, which depends on CaptureScreen
        ' having run first.
        e.Graphics.DrawImage(memoryImage, 0, 0)
    End Sub
    ''-----------------------------------------------------
    Private Sub hsb_b_t_Scroll(ByVal sender As Object, ByVal e As System.Windows.Forms.ScrollEventArgs) Handles hsb_b_t.Scroll
        ' The scroll value is in tenths, so 215 gives a temp of 21.5.
        obj_buiten.temp = hsb_b_t.Value / 10
        ' Passes the current obj_buiten fields together with obj_unit1.ntb, then runs the
        ' recalculation sequence that all three handlers share.
        obj_buiten.berekening(obj_buiten.luchtdruk, obj_buiten.temp, obj_buiten.rel_vocht, obj_buiten.abs_vocht, obj_unit1.ntb, obj_buiten.enthalpie)
        tekst_bunit()
        berekening_unit_1()
        berekening_unit_2()
        berekening_unit_3()
        berekening_unit_4()
        var_units()
    End Sub
    '----------------------------------------------------
    Private Sub hsb_b_rv_Scroll(ByVal sender As Object, ByVal e As System.Windows.Forms.ScrollEventArgs) Handles hsb_b_rv.Scroll
        ' The scroll value is a percentage turned into a fraction, so 65 gives 0.65.
        obj_buiten.rel_vocht = hsb_b_rv.Value / 100
        obj_buiten.berekening(obj_buiten.luchtdruk, obj_buiten.temp, obj_buiten.rel_vocht, obj_buiten.abs_vocht, obj_unit1.ntb, obj_buiten.enthalpie)

        tekst_bunit()

        berekening_unit_1()
        berekening_unit_2()
        berekening_unit_3()
        berekening_unit_4()
        var_units()
    End Sub
    '-----------------------------------------------

    Private Sub hsb_b_ld_Scroll_1(ByVal sender As Object, ByVal e As System.Windows.Forms.ScrollEventArgs) Handles hsb_b_ld.Scroll
        obj_buiten.hoogte = hsb_b_ld.Value
        ' Derives air pressure from hoogte as 1013 - hoogte/9.6, rounded to one decimal. For
        ' example, 480 gives 963.0 and 100 gives 1002.6.
        obj_buiten.luchtdruk = Math.Round(1013 - obj_buiten.hoogte / 9.6, 1)
        obj_buiten.berekening(obj_buiten.luchtdruk, obj_buiten.temp, obj_buiten.rel_vocht, obj_buiten.abs_vocht, obj_unit1.ntb, obj_buiten.enthalpie)

        tekst_bunit()

        berekening_unit_1()
        berekening_unit_2()
        berekening_unit_3()
        berekening_unit_4()
        var_units()

        ' Rebuilds the window title from the new hoogte and luchtdruk values.
        Me.Text = str_versie & "Air_units         " & str_hoogte & " " & obj_buiten.hoogte & "  M        " & str_luchtdruk & obj_buiten.luchtdruk & " mBar "
    End Sub

End Class
