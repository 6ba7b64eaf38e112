Imports System.Reflection
Imports ZedGraph

''' <summary>The Mollier chart and the worksheet in the main window.</summary>
Public Class ChartTests

    ''' <summary>A fresh start of the main window, with its chart and worksheet.</summary>
    Private Shared Sub WithChart(body As Action(Of MDIParent1, grafiek, werkblad))
        ' Resets the module-level globals punt_teller, oud_punt_teller, nieuw_punt_teller, hoogte,
        ' ld and luchtdruk before the window is built, because they outlive any one window. Every
        ' test's expectations rest on these starting values, such as the first click landing in
        ' tabellen(1) and its luchtdruk column reading 1013.
        Ui.Run(Sub()
                   punt_teller = 0 : oud_punt_teller = -1 : nieuw_punt_teller = -1
                   hoogte = 0 : ld = 101.3 : luchtdruk = 1013
                   ' The Using block disposes the main window when body returns, so each test gets
                   ' its own MDIParent1, and a later WithChart call starts from a fresh window.
                   Using main As New MDIParent1
                       main.Show()
                       Ui.Pump(0.7)
                       ' The chart and worksheet are taken from App.Forms rather than from main,
                       ' and only after the pump, so body sees the instances the main window has
                       ' shown.
                       body(main, App.Forms.grafiek, App.Forms.werkblad)
                   End Using
               End Sub)
    End Sub

    ''' <summary>A user's click on the relative-humidity curve rh at the dry-bulb temperature t.</summary>
    Private Shared Sub ClickCurve(g As grafiek, rh As String, t As Double)
        ' Finds the curve whose legend text is rh, then the first point whose Y lies within 0.01
        ' of t. First throws if either is absent, so a wrong label or temperature fails the test
        ' instead of clicking somewhere else.
        Dim curve = g.Zg1.GraphPane.CurveList.First(Function(c) c.Label.Text = rh)
        Dim i = Enumerable.Range(0, curve.Points.Count).First(Function(n) Math.Abs(curve.Points(n).Y - t) < 0.01)
        ' GeneralTransform turns the point's axis-scale values into pixel coordinates of the pane,
        ' so the synthetic mouse event lands exactly on the chosen curve point.
        Dim at = g.Zg1.GraphPane.GeneralTransform(curve.Points(i).X, curve.Points(i).Y, CoordType.AxisXYScale)
        ' OnMouseDown and OnMouseUp are protected members of Control, so they are fetched with
        ' NonPublic or Instance and invoked on Zg1. This runs the chart's mouse handlers as a real
        ' left click would, with the same event arguments for press and release.
        Dim press = GetType(Control).GetMethod("OnMouseDown", BindingFlags.Instance Or BindingFlags.NonPublic)
        Dim release = GetType(Control).GetMethod("OnMouseUp", BindingFlags.Instance Or BindingFlags.NonPublic)
        Dim e As New MouseEventArgs(MouseButtons.Left, 1, CInt(at.X), CInt(at.Y), 0)
        press.Invoke(g.Zg1, New Object() {e})
        release.Invoke(g.Zg1, New Object() {e})
        Ui.Pump(0.7)
    End Sub

    ''' <summary>
    ''' Collects the text of every TextObj on the pane. Contains checks against this array pass when
    ''' any one object's text matches exactly, such as a point number "1".
    ''' </summary>
    Private Shared Function Labels(g As grafiek) As String()
        Return g.Zg1.GraphPane.GraphObjList.OfType(Of TextObj)().Select(Function(o) o.Text).ToArray()
    End Function

    ''' <summary>
    ''' Counts ArrowObj items on the pane; the tests expect exactly one after two points exist.
    ''' </summary>
    Private Shared Function Arrows(g As grafiek) As Integer
        Return g.Zg1.GraphPane.GraphObjList.OfType(Of ArrowObj)().Count()
    End Function

    ''' <summary>
    ''' Reads entry n of the global tabellen and converts eleven fields with CStr, in the same order
    ''' as the expected array in the first test, so the two compare column by column.
    ''' </summary>
    Private Shared Function Row(n As Integer) As String()
        Dim r = tabellen(n)
        Return {CStr(r.Droge_bol), CStr(r.Natte_bol), CStr(r.rel_vocht), CStr(r.Abs_vocht), CStr(r.Enthalpie), CStr(r.Dauwpunt), CStr(r.Dampspanning), CStr(r.Soort_Mas), CStr(r.Soort_Vol), CStr(r.Hoogte), CStr(r.luchtdruk)}
    End Function

    <Fact>
    Sub Clicks_on_the_chart_become_numbered_points_and_worksheet_rows()
        WithChart(Sub(main, g, w)
                      ClickCurve(g, "30", 40.0)
                      ' The first click on the "30" curve at 40 fills entry 1. Hoogte 0 and
                      ' luchtdruk 1013 come from the values WithChart set.
                      Assert.Equal({"40", "24.8", "30", "13.9", "75.2", "19.1", "2.21", "1.12", "0.89", "0", "1013"}, Row(1))
                      Assert.Contains("1", Labels(g))
                      ClickCurve(g, "30", 50.0)
                      ' The second point also carries differences from the first. Delta_A 9.7 is
                      ' 23.6 − 13.9 from the two Abs_vocht values, and Delta_E 35 is 110.2 − 75.2
                      ' from the two Enthalpie values.
                      Assert.Equal({"23.6", "110.2", "9.7", "35"}, {CStr(tabellen(2).Abs_vocht), CStr(tabellen(2).Enthalpie), CStr(tabellen(2).Delta_A), CStr(tabellen(2).Delta_E)})
                      Assert.Contains("2", Labels(g))
                      Assert.Equal(1, Arrows(g))
                  End Sub)
    End Sub

    <Fact>
    Sub Dragging_off_the_chart_reads_no_curve()
        WithChart(Sub(main, g, w)
                      ' Moves with the left button held to x = Width + 20, past the right edge of
                      ' the chart control. Lbl_status must then stay empty, so no curve values are
                      ' read outside the plot.
                      Dim move = GetType(Control).GetMethod("OnMouseMove", BindingFlags.Instance Or BindingFlags.NonPublic)
                      move.Invoke(g.Zg1, New Object() {New MouseEventArgs(MouseButtons.Left, 0, g.Zg1.Width + 20, 10, 0)})
                      Assert.Equal("", g.Lbl_status.Text)
                  End Sub)
    End Sub

    <Fact>
    Sub Chart_options_redraw_the_chart_and_Clear_starts_the_points_again()
        WithChart(Sub(main, g, w)
                      ' By default 20 curves are drawn; checking line_10 redraws with 10.
                      Assert.Equal(20, g.Zg1.GraphPane.CurveList.Count)
                      g.line_10.Checked = True
                      Assert.Equal(10, g.Zg1.GraphPane.CurveList.Count)
                      g.Rbtn_lw_4.Checked = True
                      Assert.All(g.Zg1.GraphPane.CurveList.OfType(Of LineItem)(), Sub(c) Assert.Equal(4.0F, c.Symbol.Size))
                      ' The count before is kept because the test only requires that enabling
                      ' chk_Enthalpie adds objects, not how many.
                      Dim before = g.Zg1.GraphPane.GraphObjList.Count
                      g.chk_Enthalpie.Checked = True
                      Assert.True(g.Zg1.GraphPane.GraphObjList.Count > before)
                      g.Chkb_X_minor.Checked = False
                      Assert.False(g.Zg1.GraphPane.XAxis.MinorGrid.IsVisible)

                      ClickCurve(g, "30", 40.0)
                      ClickCurve(g, "50", 45.0)
                      ' SelectedTab is set before PerformClick so that the clear button sits on
                      ' the visible Tbp_clear page.
                      g.hsb_druk_1.SelectedTab = g.Tbp_clear
                      g.btn_verwijder_lijnen.PerformClick()
                      Ui.Pump(0.7)
                      ' After clearing, label "2" and entry 2 are gone, and the next click fills
                      ' entry 1 with 60. Point numbering restarts at 1 rather than continuing at
                      ' 3.
                      Assert.DoesNotContain("2", Labels(g))
                      Assert.Null(tabellen(2).Droge_bol)
                      ClickCurve(g, "50", 60.0)
                      Assert.Equal("60", CStr(tabellen(1).Droge_bol))
                      Assert.Contains("1", Labels(g))
                  End Sub)
    End Sub

    <Fact>
    Sub Demo_offers_only_the_40_to_80_range()
        WithChart(Sub(main, g, w)
                      Dim answered = False
                      ' The message box is found by its caption str_versie, excluding main in case
                      ' main carries the same caption.
                      Dim box = Function() Application.OpenForms.Cast(Of Form)().FirstOrDefault(Function(f) f.Visible AndAlso f.Text = str_versie AndAlso f IsNot main)
                      ' The answer is registered before SelectedIndex is set, because the box
                      ' opens during that assignment. answered must already be True once the
                      ' assignment returns.
                      Ui.Later(Sub()
                                   answered = True
                                   Ui.Click(box(), "OK")
                               End Sub, Function() box() IsNot Nothing)
                      g.Cmb_temp_range.SelectedIndex = 0
                      Assert.True(answered)
                      Assert.Equal({30.0, 80.0}, {g.Zg1.GraphPane.YAxis.Scale.Min, g.Zg1.GraphPane.YAxis.Scale.Max})
                  End Sub)
    End Sub

    <Fact>
    Sub Air_pressure_follows_the_altitude_and_reaches_new_points()
        WithChart(Sub(main, g, w)
                      ' A slider value of 960 is shown as 960 Meter and 913 mBar. A point clicked
                      ' afterwards stores those same two values in Hoogte and luchtdruk, so new
                      ' points take the current pressure.
                      Ui.Scroll(g.hsb_druk, 960)
                      Assert.Contains("913 mBar", g.Zg1.GraphPane.Title.Text)
                      Assert.Contains("913 mBar", g.Lbl_air_pressure.Text)
                      Assert.Contains("960 Meter", g.Lbl_air_pressure.Text)
                      ClickCurve(g, "30", 40.0)
                      Assert.Equal({"960", "913"}, {CStr(tabellen(1).Hoogte), CStr(tabellen(1).luchtdruk)})
                  End Sub)
    End Sub

    <Fact>
    Sub Row_header_deletes_a_row_and_the_next_click_refills_it()
        WithChart(Sub(main, g, w)
                      ClickCurve(g, "30", 40.0)
                      ClickCurve(g, "30", 50.0)
                      ' Both answers are queued before the row-header click, because the click
                      ' raises two confirmations in this order: first the delete, then the
                      ' new-point prompt.
                      Ui.Answer("Confirm Delete?", "Yes")
                      Ui.Answer("Confirm New Point ?", "Yes")
                      Dim header = GetType(DataGridView).GetMethod("OnRowHeaderMouseClick", BindingFlags.Instance Or BindingFlags.NonPublic)
                      ' A ColumnIndex of -1 makes this a row-header click on grid row index 1.
                      ' Afterwards entry 1 of tabellen is empty.
                      header.Invoke(w.DataGridView1, New Object() {New DataGridViewCellMouseEventArgs(-1, 1, 0, 0, New MouseEventArgs(MouseButtons.Left, 1, 0, 0, 0))})
                      Assert.Null(tabellen(1).Droge_bol)
                      Ui.Pump(0.7)
                      ' The next click refills the freed entry 1 with 60 and 50, while entry 2
                      ' keeps its earlier Droge_bol of 50.
                      ClickCurve(g, "50", 60.0)
                      Assert.Equal({"60", "50"}, {CStr(tabellen(1).Droge_bol), CStr(tabellen(1).rel_vocht)})
                      Assert.Equal("50", CStr(tabellen(2).Droge_bol))
                  End Sub)
    End Sub

    <Fact>
    Sub Save_and_open_through_the_File_menu_bring_the_points_back()
        Dim file = IO.Path.Combine(IO.Path.GetTempPath(), "mollier_points.csv")
        ' The fixed temp file is deleted first, so the checks below read only this run's save.
        ' File.Delete does not throw when the file is absent.
        IO.File.Delete(file)
        WithChart(Sub(main, g, w)
                      ClickCurve(g, "30", 40.0)
                      ClickCurve(g, "30", 50.0)
                      ' Open is clicked and cancelled before Save. The Save As dialog is then
                      ' answered with the temp path.
                      Ui.Answer("Select a file to open", "Cancel")
                      main.OpenToolStripMenuItem.PerformClick()
                      Ui.AnswerFile("Save As", "Save", file)
                      main.SaveToolStripMenuItem.PerformClick()
                  End Sub)
        ' Once WithChart has returned, the window is disposed. The file holds a header line plus
        ' one line per point, each of 23 semicolon-separated fields, and point 2 begins with its
        ' number, an empty Commentaar and Droge_bol 50.
        Dim lines = IO.File.ReadAllLines(file)
        Assert.Equal(3, lines.Length)
        Assert.StartsWith("N ;Commentaar;Droge_Bol", lines(0))
        Assert.Equal(23, lines(2).Split(";"c).Length)
        Assert.StartsWith("2;;50;", lines(2))

        WithChart(Sub(main, g, w)
                      Ui.AnswerFile("Select a file to open", "Open", file)
                      main.OpenToolStripMenuItem.PerformClick()
                      ' Opening with FileShare.None succeeds only when no other handle on the file
                      ' is still open, so this checks that loading released the file.
                      IO.File.Open(file, IO.FileMode.Open, IO.FileAccess.ReadWrite, IO.FileShare.None).Close()
                      Ui.Pump(1)
                      ' In a fresh window, loading restores both entries, their number labels and
                      ' the single arrow.
                      Assert.Equal({"40", "50"}, {CStr(tabellen(1).Droge_bol), CStr(tabellen(2).Droge_bol)})
                      Assert.Contains("1", Labels(g))
                      Assert.Contains("2", Labels(g))
                      Assert.Equal(1, Arrows(g))
                  End Sub)
    End Sub
End Class
