' Drives two identical on-screen units, 4 and 5, each made of a combo box, a picture, a value
' label and a horizontal scroll bar. Choosing an item in a unit's combo box sets the mode string
' on obj_munit4b or obj_munit5b, swaps the picture, and reconfigures the scroll bar's range and
' default before deriving the shown value from it. Scrolling then rereads the bar and stores its
' value divided by ten in both the matching "a" object's temp and "b" object's waarde. The label
' gets the unit suffix that matches the current combo index. The bar always holds tenths as
' integers, so both handlers of a unit must agree on the index-to-unit mapping.
Partial Public Class Form4
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Rebuilds unit 4 for the chosen index. Indexes 0 to 4 share a layout with a 32-pixel picture
    ''' and the bar docked at the bottom. Index 5 switches to a wider layout that shows the cop
    ''' controls and the kw frame, and index 6 empties the unit. Each branch other than 5 hides the
    ''' cop label, cop bar and kw frame again, undoing what index 5 turned on. An index outside 0 to
    ''' 6, such as -1 when the selection is cleared, matches no case and leaves everything
    ''' unchanged.
    ''' </summary>
    Private Sub Cbo_unit4_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cbo_unit4.SelectedIndexChanged

        With obj_munit4b
            Select Case Cbo_unit4.SelectedIndex
                Case 0
                    .status = "koelen"
                    munit4_pic.Image = mkoelen.Image
                    hsb_unit4_w.Enabled = True
                    ' Minimum and Maximum are set before Value so the default lands inside the new
                    ' range; a ScrollBar throws ArgumentOutOfRangeException for a Value outside
                    ' Minimum..Maximum.
                    hsb_unit4_w.Minimum = -40
                    hsb_unit4_w.Maximum = 0
                    hsb_unit4_w.SmallChange = 1
                    ' A LargeChange of 1 keeps Maximum reachable by the user, since user scrolling
                    ' stops at Maximum - LargeChange + 1.
                    hsb_unit4_w.LargeChange = 1
                    hsb_unit4_w.Value = -10

                    ' Bar units are tenths: the default -10 gives waarde -1, shown as "-1 'C", and
                    ' the range -40..0 spans -4 to 0.
                    .waarde = (hsb_unit4_w.Value / 10)
                    Lbl_mUNIT_4_WAARDE.Text = .waarde & " 'C"
                    Lbl_mUNIT_4_WAARDE.Left = munit4_pic.Left

                    Lbl_mUNIT_4_W_cop.Visible = False
                    munit4_pic.Width = 32


                    hsb_unit4_w.Dock = DockStyle.Bottom
                    hsb_unit4_w_cop.Visible = False

                    Lbl_mUNIT_4_WAARDE.Left = munit4_pic.Left
                    fra_unit4_kw.Visible = False

                Case 1
                    .status = "verwarmen"
                    munit4_pic.Image = mverwarmen.Image
                    hsb_unit4_w.Enabled = True
                    hsb_unit4_w.Minimum = 0
                    hsb_unit4_w.Maximum = 50
                    hsb_unit4_w.SmallChange = 1
                    hsb_unit4_w.LargeChange = 1
                    ' The default 20 gives 2 'C; the range 0..50 covers 0 to 5 'C.
                    hsb_unit4_w.Value = 20

                    .waarde = (hsb_unit4_w.Value / 10)
                    Lbl_mUNIT_4_WAARDE.Text = .waarde & " 'C"
                    Lbl_mUNIT_4_WAARDE.Left = munit4_pic.Left

                    Lbl_mUNIT_4_W_cop.Visible = False
                    munit4_pic.Width = 32

                    hsb_unit4_w.Dock = DockStyle.Bottom
                    hsb_unit4_w_cop.Visible = False

                    Lbl_mUNIT_4_WAARDE.Left = munit4_pic.Left
                    fra_unit4_kw.Visible = False
                ' Indexes 2 and 3 share one mode with a g/kg value.
                Case 2, 3

                    .status = "bevochtigen"
                    munit4_pic.Image = mbevochtigen.Image
                    hsb_unit4_w.Enabled = True
                    hsb_unit4_w.Minimum = 0
                    hsb_unit4_w.Maximum = 50
                    hsb_unit4_w.SmallChange = 1
                    hsb_unit4_w.LargeChange = 1
                    ' The default 1 gives 0.1 g/kg; the bar covers 0 to 5 g/kg.
                    hsb_unit4_w.Value = 1
                    .waarde = (hsb_unit4_w.Value / 10)
                    Lbl_mUNIT_4_WAARDE.Text = .waarde & " g/kg"
                    Lbl_mUNIT_4_WAARDE.Left = munit4_pic.Left

                    Lbl_mUNIT_4_W_cop.Visible = False
                    munit4_pic.Width = 32

                    hsb_unit4_w.Dock = DockStyle.Bottom
                    hsb_unit4_w_cop.Visible = False

                    Lbl_mUNIT_4_WAARDE.Left = munit4_pic.Left
                    fra_unit4_kw.Visible = False
                Case 4
                    .status = "ventilator"
                    munit4_pic.Image = mventilator.Image
                    hsb_unit4_w.Enabled = True
                    ' The only range below zero on both sides: -200..200 maps to -20 to 20 mB, and
                    ' the default 5 gives 0.5 mB.
                    hsb_unit4_w.Minimum = -200
                    hsb_unit4_w.Maximum = 200
                    hsb_unit4_w.SmallChange = 1
                    hsb_unit4_w.LargeChange = 1
                    hsb_unit4_w.Value = 5

                    .waarde = (hsb_unit4_w.Value / 10)
                    Lbl_mUNIT_4_WAARDE.Text = .waarde & " mB"
                    Lbl_mUNIT_4_WAARDE.Left = munit4_pic.Left

                    Lbl_mUNIT_4_W_cop.Visible = False
                    munit4_pic.Width = 32

                    hsb_unit4_w.Dock = DockStyle.Bottom
                    hsb_unit4_w_cop.Visible = False

                    Lbl_mUNIT_4_WAARDE.Left = munit4_pic.Left
                    fra_unit4_kw.Visible = False
                ' Index 5 stores its value in obj_munit4a.temp rather than in waarde, and it
                ' widens the picture to 64 pixels.
                Case 5
                    .status = "warmtepomp"

                    fra_unit4_kw.Visible = True
                    hsb_unit4_w_cop.Visible = True

                    Lbl_mUNIT_4_WAARDE.Left = 1
                    Lbl_mUNIT_4_W_cop.Visible = True
                    munit4_pic.Image = warmtepomp.Image
                    munit4_pic.Width = 64
                    ' Centres the wider picture: with munit4 100 pixels wide, Left = 50 - 32 = 18.
                    munit4_pic.Left = 0.5 * munit4.Width - 0.5 * munit4_pic.Width

                    With hsb_unit4_w
                        .Enabled = True
                        .Visible = True
                        .SmallChange = 1
                        .LargeChange = 1
                        ' Undocking lets the fixed 40-pixel width apply; the other modes dock the
                        ' bar at the bottom again.
                        .Dock = System.Windows.Forms.DockStyle.None
                        .Width = 40
                        ' The range 50..300 maps to 5 to 30 'C, starting at 5 'C.
                        .Minimum = 50
                        .Maximum = 300
                        .Value = 50
                    End With

                    ' Inside this inner With, leading-dot members refer to obj_munit4a. Waarde on
                    ' obj_munit4b is not set in this branch, so it keeps the previous mode's value
                    ' until the bar is scrolled.
                    With obj_munit4a
                        .temp = (hsb_unit4_w.Value / 10)
                        Lbl_mUNIT_4_WAARDE.Text = .temp & " 'C"
                    End With

                ' The empty mode zeroes waarde, blanks the label and disables the bar. Its range
                ' of 0..100 with Value 0 is only a resting state, since the scroll handler has no
                ' label case for index 6.
                Case 6
                    .status = "leeg"
                    munit4_pic.Image = mleeg.Image
                    .waarde = 0
                    Lbl_mUNIT_4_WAARDE.Text = ""

                    Lbl_mUNIT_4_WAARDE.Left = munit4_pic.Left

                    Lbl_mUNIT_4_W_cop.Visible = False
                    munit4_pic.Width = 32
                    Lbl_mUNIT_4_WAARDE.Left = munit4_pic.Left
                    fra_unit4_kw.Visible = False

                    With hsb_unit4_w

                        .Minimum = 0
                        .Maximum = 100
                        .Value = 0
                        .Enabled = False
                        .Dock = DockStyle.Bottom
                    End With

            End Select
        End With
    End Sub

    ''' <summary>
    ''' Runs as the user scrolls unit 4's bar. Both target objects get the same tenths value
    ''' whatever the mode, so temp and waarde match after any scroll; only the label's suffix
    ''' depends on the combo index.
    ''' </summary>
    Private Sub hsb_unit4_w_Scroll(ByVal sender As Object, ByVal e As System.Windows.Forms.ScrollEventArgs) Handles hsb_unit4_w.Scroll
        obj_munit4a.temp = (hsb_unit4_w.Value / 10)
        obj_munit4b.waarde = (hsb_unit4_w.Value / 10)
        ' Index 5 shares the 'C suffix with indexes 0 and 1; an index with no case, such as 6,
        ' leaves the label text as it was.
        Select Case Cbo_unit4.SelectedIndex
            Case 0, 1, 5
                Lbl_mUNIT_4_WAARDE.Text = hsb_unit4_w.Value / 10 & " 'C"
            Case 2, 3
                Lbl_mUNIT_4_WAARDE.Text = hsb_unit4_w.Value / 10 & " g/kg"
            Case 4
                Lbl_mUNIT_4_WAARDE.Text = hsb_unit4_w.Value / 10 & " mB"
        End Select

    End Sub

    ''' <summary>
    ''' Same mapping as the unit 4 handler, applied to the unit 5 controls and to obj_munit5a and
    ''' obj_munit5b; the two handlers must be changed together to keep the units alike.
    ''' </summary>
    Private Sub Cbo_unit5_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cbo_unit5.SelectedIndexChanged

        With obj_munit5b
            Select Case Cbo_unit5.SelectedIndex
                Case 0
                    .status = "koelen"
                    munit5_pic.Image = mkoelen.Image
                    hsb_unit5_w.Enabled = True
                    hsb_unit5_w.Minimum = -40
                    hsb_unit5_w.Maximum = 0
                    hsb_unit5_w.SmallChange = 1
                    hsb_unit5_w.LargeChange = 1
                    hsb_unit5_w.Value = -10

                    ' The default -10 tenths gives waarde -1, shown as "-1 'C".
                    .waarde = (hsb_unit5_w.Value / 10)
                    Lbl_mUNIT_5_WAARDE.Text = .waarde & " 'C"
                    Lbl_mUNIT_5_WAARDE.Left = munit5_pic.Left

                    Lbl_mUNIT_5_W_cop.Visible = False
                    munit5_pic.Width = 32

                    hsb_unit5_w.Dock = DockStyle.Bottom
                    hsb_unit5_w_cop.Visible = False


                    Lbl_mUNIT_5_WAARDE.Left = munit5_pic.Left
                    fra_unit5_kw.Visible = False

                Case 1
                    .status = "verwarmen"
                    munit5_pic.Image = mverwarmen.Image
                    hsb_unit5_w.Enabled = True
                    hsb_unit5_w.Minimum = 0
                    hsb_unit5_w.Maximum = 50
                    hsb_unit5_w.SmallChange = 1
                    hsb_unit5_w.LargeChange = 1
                    hsb_unit5_w.Value = 20

                    .waarde = (hsb_unit5_w.Value / 10)
                    Lbl_mUNIT_5_WAARDE.Text = .waarde & " 'C"
                    Lbl_mUNIT_5_WAARDE.Left = munit5_pic.Left

                    Lbl_mUNIT_5_W_cop.Visible = False
                    munit5_pic.Width = 32

                    hsb_unit5_w.Dock = DockStyle.Bottom
                    hsb_unit5_w_cop.Visible = False


                    Lbl_mUNIT_5_WAARDE.Left = munit5_pic.Left
                    fra_unit5_kw.Visible = False
                Case 2, 3

                    .status = "bevochtigen"
                    munit5_pic.Image = mbevochtigen.Image
                    hsb_unit5_w.Enabled = True
                    hsb_unit5_w.Minimum = 0
                    hsb_unit5_w.Maximum = 50
                    hsb_unit5_w.SmallChange = 1
                    hsb_unit5_w.LargeChange = 1
                    ' The default 1 gives 0.1 g/kg within a 0 to 5 g/kg range.
                    hsb_unit5_w.Value = 1
                    .waarde = (hsb_unit5_w.Value / 10)
                    Lbl_mUNIT_5_WAARDE.Text = .waarde & " g/kg"
                    Lbl_mUNIT_5_WAARDE.Left = munit5_pic.Left

                    Lbl_mUNIT_5_W_cop.Visible = False
                    munit5_pic.Width = 32

                    hsb_unit5_w.Dock = DockStyle.Bottom
                    hsb_unit5_w_cop.Visible = False


                    Lbl_mUNIT_5_WAARDE.Left = munit5_pic.Left
                    fra_unit5_kw.Visible = False
                Case 4
                    .status = "ventilator"
                    munit5_pic.Image = mventilator.Image
                    hsb_unit5_w.Enabled = True

                    hsb_unit5_w.Minimum = -200
                    hsb_unit5_w.Maximum = 200
                    hsb_unit5_w.SmallChange = 1
                    hsb_unit5_w.LargeChange = 1
                    ' The default 5 within -200..200 gives 0.5 mB.
                    hsb_unit5_w.Value = 5

                    .waarde = (hsb_unit5_w.Value / 10)
                    Lbl_mUNIT_5_WAARDE.Text = .waarde & " mB"
                    Lbl_mUNIT_5_WAARDE.Left = munit5_pic.Left

                    Lbl_mUNIT_5_W_cop.Visible = False
                    munit5_pic.Width = 32

                    hsb_unit5_w.Dock = DockStyle.Bottom
                    hsb_unit5_w_cop.Visible = False


                    Lbl_mUNIT_5_WAARDE.Left = munit5_pic.Left
                    fra_unit5_kw.Visible = False
                Case 5
                    .status = "warmtepomp"
                    fra_unit5_kw.Visible = True
                    hsb_unit5_w_cop.Visible = True
                    Lbl_mUNIT_5_WAARDE.Left = 1

                    Lbl_mUNIT_5_W_cop.Visible = True

                    munit5_pic.Image = warmtepomp.Image
                    munit5_pic.Width = 64
                    ' Centres the 64-pixel picture in munit5; for example, a 120-pixel munit5
                    ' gives Left 60 - 32 = 28.
                    munit5_pic.Left = 0.5 * munit5.Width - 0.5 * munit5_pic.Width

                    With hsb_unit5_w

                        .Enabled = True
                        .Visible = True
                        .SmallChange = 1
                        .LargeChange = 1
                        .Dock = System.Windows.Forms.DockStyle.None
                        .Width = 40
                        .Minimum = 50
                        .Maximum = 300
                        .Value = 50
                        Lbl_mUNIT_5_WAARDE.Text = .Value / 10 & "C"
                    End With
                    ' The label text set just above is replaced here, so for the default of 50 the
                    ' unit ends up showing "5 'C".
                    With obj_munit5a
                        .temp = (hsb_unit5_w.Value / 10)
                        Lbl_mUNIT_5_WAARDE.Text = .temp & " 'C"
                    End With

                ' Unlike the unit 4 empty branch, this one does not reset the picture width or the
                ' label position left by the previous mode.
                Case 6
                    .status = "leeg"
                    Lbl_mUNIT_5_W_cop.Visible = False
                    munit5_pic.Image = mleeg.Image
                    .waarde = 0
                    Lbl_mUNIT_5_WAARDE.Text = ""

                    fra_unit5_kw.Visible = False

                    With hsb_unit5_w

                        .Minimum = 0
                        .Maximum = 100
                        .Value = 0
                        .Enabled = False
                        .Dock = DockStyle.Bottom
                    End With
            End Select
        End With
    End Sub

    ''' <summary>
    ''' Mirrors the unit 4 scroll handler: the tenths value goes to both obj_munit5a.temp and
    ''' obj_munit5b.waarde. For example, Value 125 in mode 5 gives 12.5 and the label "12.5 'C".
    ''' </summary>
    Private Sub hsb_unit5_w_Scroll(ByVal sender As Object, ByVal e As System.Windows.Forms.ScrollEventArgs) Handles hsb_unit5_w.Scroll
        obj_munit5a.temp = (hsb_unit5_w.Value / 10)
        obj_munit5b.waarde = (hsb_unit5_w.Value / 10)

        Select Case Cbo_unit5.SelectedIndex
            Case 0, 1, 5
                Lbl_mUNIT_5_WAARDE.Text = hsb_unit5_w.Value / 10 & " 'C"
            Case 2, 3
                Lbl_mUNIT_5_WAARDE.Text = hsb_unit5_w.Value / 10 & " g/kg"
            Case 4
                Lbl_mUNIT_5_WAARDE.Text = hsb_unit5_w.Value / 10 & " mB"
        End Select
    End Sub

End Class
