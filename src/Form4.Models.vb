' Lays out the controls of Form4's system diagram for four model variants by setting each
' control's Top and Left from fixed pixel offsets and from the positions and sizes of other
' controls. Each method works through the controls in an order where a control is placed before
' any later control that is measured from it. Each method then calls its matching teken_kanalen_
' routine as its last step. None of the methods sets fra_wtw_a.Top or GroupBox2.Top, so the lower
' row and Lbl_UNITs_Con follow whatever values those already hold. The half-size sums are Doubles
' assigned to Integer properties, so Visual Basic rounds them to the nearest whole pixel, with
' ties going to the even value.
Partial Public Class Form4
    Inherits System.Windows.Forms.Form

    Private Sub teken_model_wtw()
        mbuitenunit.Top = 0
        mbuitenunit.Left = 4
        mbuitenunit.Top = 0
        mbuitenunit.Left = 4
        ' Centres kleppen_1 vertically on mbuitenunit, which sits at Top 0. For example, heights
        ' 301 and 100 give 150.5 - 50 = 100.5, which is stored as 100 because the tie rounds to
        ' even.
        kleppen_1.Top = 0.5 * mbuitenunit.Height - 0.5 * kleppen_1.Height
        kleppen_1.Left = mbuitenunit.Left + mbuitenunit.Width + 15
        GroupBox3.Top = 0.5 * mbuitenunit.Height - 0.5 * GroupBox3.Height
        ' The upper row runs left to right from here, and each control is placed from the right
        ' edge of the control before it. Moving or resizing one control shifts every control after
        ' it.
        GroupBox3.Left = kleppen_1.Left + kleppen_1.Width + 5

        fra_unit1a.Left = GroupBox3.Left + GroupBox3.Width + 4
        fra_unit1a.Top = 0.5 * mbuitenunit.Height - 0.5 * fra_unit1a.Height

        fra_unit1b.Left = fra_unit1a.Left + fra_unit1a.Width + 4
        fra_unit1b.Top = fra_unit1a.Top

        fra_wtw_T.Top = fra_unit1a.Top
        ' Skips two widths of fra_unit1a, which leaves room for fra_unit1b. For example,
        ' fra_unit1a at Left 200 with Width 80 puts fra_unit1b at 284 and fra_wtw_T at 364,
        ' directly at fra_unit1b's right edge when both frames are 80 wide.
        fra_wtw_T.Left = fra_unit1a.Left + 2 * fra_unit1a.Width + 4

        pbx_k_wtw.Top = fra_wtw_T.Top + fra_wtw_T.Height + 10
        pbx_k_wtw.Left = fra_wtw_T.Left

        fra_unit2a.Top = fra_unit1a.Top
        fra_unit2a.Left = fra_wtw_T.Left + fra_wtw_T.Width + 4

        fra_unit2b.Top = fra_unit1a.Top
        fra_unit2b.Left = fra_unit2a.Left + fra_unit2a.Width + 4

        munit3.Top = fra_unit1a.Top
        ' munit3 is measured from fra_wtw_T plus two widths of fra_unit2b, not from fra_unit2b's
        ' own position. For example, fra_wtw_T at 364 with Width 100 and fra_unit2b Width 80 give
        ' 364 + 100 + 160 + 5 = 629.
        munit3.Left = fra_wtw_T.Left + fra_wtw_T.Width + 2 * fra_unit2b.Width + 5

        fra_unit3.Top = fra_unit1a.Top
        fra_unit3.Left = munit3.Left + munit3.Width + 4

        ' The _kw frame sits directly on top of its unit, with its bottom edge at the unit's Top.
        ' The same pattern repeats for units 4 and 5.
        fra_unit3_kw.Top = munit3.Top - fra_unit3_kw.Height
        fra_unit3_kw.Left = munit3.Left

        munit4.Top = fra_unit1a.Top
        munit4.Left = fra_unit3.Left + fra_unit3.Width + 4

        fra_unit4.Top = fra_unit1a.Top
        fra_unit4.Left = munit4.Left + munit4.Width + 4

        fra_unit4_kw.Top = munit4.Top - fra_unit4_kw.Height
        fra_unit4_kw.Left = munit4.Left

        munit5.Top = fra_unit1a.Top
        munit5.Left = fra_unit4.Left + fra_unit4.Width + 4

        fra_unit5.Top = fra_unit1a.Top
        fra_unit5.Left = munit5.Left + munit5.Width + 4

        fra_unit5_kw.Top = munit5.Top - fra_unit5_kw.Height
        fra_unit5_kw.Left = munit5.Left

        ' Only Left is aligned with fra_wtw_T here. fra_wtw_a keeps its current Top, and every
        ' control in the lower row is anchored to that Top.
        fra_wtw_a.Left = fra_wtw_T.Left

        fra_unit8.Top = fra_wtw_a.Top
        ' The lower row starts at the same left margin of 4 that mbuitenunit uses.
        fra_unit8.Left = 4

        kleppen_2.Top = fra_wtw_a.Top + 0.5 * fra_wtw_a.Height - 0.5 * kleppen_2.Height
        kleppen_2.Left = fra_unit8.Left + fra_unit8.Width + 15

        kleppen_3.Left = GroupBox3.Left - 30
        ' Centres kleppen_3 vertically in the gap between GroupBox3's bottom and GroupBox5's top.
        ' For example, GroupBox3 at Top 100 with Height 150 ends at 250. With GroupBox5 at 450,
        ' the midpoint of the gap is 350, so a kleppen_3 height of 40 gives a Top of 330.
        kleppen_3.Top = GroupBox3.Top + GroupBox3.Height + 0.5 * (GroupBox5.Top - (GroupBox3.Top + GroupBox3.Height)) - 0.5 * kleppen_3.Height

        ' kleppen_3 sits 30 px left of GroupBox3, so adding 30 back puts the scrollbar's right
        ' edge at GroupBox3.Left. Its Top is kleppen_3's bottom edge.
        hsb_kleppen.Left = kleppen_3.Left - hsb_kleppen.Width + 30
        hsb_kleppen.Top = kleppen_3.Top + kleppen_3.Height

        lbl_klep_servo.Left = hsb_kleppen.Left
        ' The label's bottom edge meets the scrollbar's top, so the label takes the strip just
        ' above the scrollbar.
        lbl_klep_servo.Top = hsb_kleppen.Top - lbl_klep_servo.Height

        GroupBox5.Top = fra_wtw_a.Top + 0.5 * fra_wtw_a.Height - 0.5 * GroupBox5.Height
        GroupBox5.Left = kleppen_2.Left + kleppen_2.Width + 5

        ' munit6a is raised 10 px above the lower row and shares munit3's column.
        munit6a.Top = fra_wtw_a.Top - 10
        munit6a.Left = munit3.Left

        fra_qm_toev.Top = fra_wtw_a.Top + 0.5 * fra_wtw_a.Height - 0.5 * fra_qm_toev.Height
        ' Leaves a 50 px gap after munit6a. The frame is centred vertically on fra_wtw_a in the
        ' same way as kleppen_2 and GroupBox5.
        fra_qm_toev.Left = munit6a.Left + munit6a.Width + 50

        fra_room.Top = fra_qm_toev.Top
        fra_room.Left = fra_qm_toev.Left + fra_qm_toev.Width + 10

        fra_unit7b.Top = fra_wtw_a.Top
        fra_unit7b.Left = GroupBox5.Left + GroupBox5.Width + 4

        fra_unit7a.Top = fra_wtw_a.Top
        fra_unit7a.Left = fra_unit7b.Left + fra_unit7b.Width + 4

        ' fra_unit6b takes the column of fra_unit2a and the Top of the lower row.
        fra_unit6b.Left = fra_unit2a.Left
        fra_unit6b.Top = fra_unit7b.Top

        ' Each pbx_munit*_c box hangs directly under its unit frame. The matching Lbl_UNIT*_Con
        ' label sits 3 px below that box, so the boxes must be placed before the labels.
        pbx_munit1_c.Left = fra_unit1a.Left
        pbx_munit1_c.Top = fra_unit1a.Top + fra_unit1a.Height

        pbx_munit2a_c.Left = fra_unit2a.Left
        pbx_munit2a_c.Top = fra_unit2a.Top + fra_unit2a.Height

        pbx_munit2b_c.Left = fra_unit2b.Left
        pbx_munit2b_c.Top = fra_unit2b.Top + fra_unit2b.Height

        pbx_munit3_c.Left = munit3.Left
        pbx_munit3_c.Top = munit3.Top + munit3.Height

        pbx_munit4_c.Left = munit4.Left
        pbx_munit4_c.Top = munit4.Top + munit4.Height

        pbx_munit5_c.Left = munit5.Left
        pbx_munit5_c.Top = munit5.Top + munit5.Height

        pbx_munit7a_c.Left = fra_wtw_a.Left
        pbx_munit7a_c.Top = fra_wtw_a.Top + fra_wtw_a.Height

        pbx_munit7b_c.Left = fra_unit7b.Left
        pbx_munit7b_c.Top = fra_unit7b.Top + fra_unit7b.Height


        pbx_heatpump.Left = fra_unit2b.Left + 0.5 * fra_unit2b.Width - 0.5 * pbx_heatpump.Width
        ' Top is the vertical distance between the lower and upper rows, plus 10. For example,
        ' fra_unit2b at Top 100 and fra_unit6b at Top 400 give 310. Horizontally the picture is
        ' centred on fra_unit2b.
        pbx_heatpump.Top = fra_unit6b.Top - fra_unit2b.Top + 10

        Lbl_UNIT1_Con.Left = pbx_munit1_c.Left + 1
        Lbl_UNIT1_Con.Top = pbx_munit1_c.Top + pbx_munit1_c.Height + 3

        Lbl_UNIT2a_Con.Left = pbx_munit2a_c.Left
        Lbl_UNIT2a_Con.Top = pbx_munit2a_c.Top + pbx_munit2a_c.Height + 3

        Lbl_UNIT2b_Con.Left = pbx_munit2b_c.Left
        Lbl_UNIT2b_Con.Top = pbx_munit2b_c.Top + pbx_munit2b_c.Height + 3

        Lbl_UNIT3_Con.Left = pbx_munit3_c.Left
        Lbl_UNIT3_Con.Top = pbx_munit3_c.Top + pbx_munit3_c.Height + 3

        Lbl_UNIT4_Con.Left = pbx_munit4_c.Left
        Lbl_UNIT4_Con.Top = pbx_munit4_c.Top + pbx_munit4_c.Height + 3

        Lbl_UNIT5_Con.Left = pbx_munit5_c.Left
        Lbl_UNIT5_Con.Top = pbx_munit5_c.Top + pbx_munit5_c.Height + 3

        Lbl_UNIT7a_Con.Left = pbx_munit7a_c.Left
        Lbl_UNIT7a_Con.Top = pbx_munit7a_c.Top + pbx_munit7a_c.Height + 3

        Lbl_UNIT7b_Con.Left = pbx_munit7b_c.Left
        Lbl_UNIT7b_Con.Top = pbx_munit7b_c.Top + pbx_munit7b_c.Height + 3

        Lbl_UNITs_Con.Left = fra_unit5.Left
        ' This label takes its height from GroupBox2 and its column from fra_unit5. GroupBox2 is
        ' not moved in any of these methods.
        Lbl_UNITs_Con.Top = GroupBox2.Top

        ' The cross-flow layout hides these two frames, so this variant must show them again.
        fra_wtw_T.Visible = True
        fra_wtw_a.Visible = True

        lbl_v_terug.Left = pbx_k_wtw.Left + pbx_k_wtw.Width
        ' The label starts at pbx_k_wtw's right edge, with its Top at pbx_k_wtw's vertical
        ' midpoint.
        lbl_v_terug.Top = pbx_k_wtw.Top + 0.5 * pbx_k_wtw.Height

        ' Runs last, once every control has been given its final position.
        teken_kanalen_wtw()
    End Sub
    ''' <summary>
    ''' Places the cross-flow variant. The upper units share fra_wtw_a.Top instead of
    ''' fra_unit1a.Top, and columns are measured from fra_wtw_a. kleppen, GroupBox3, GroupBox5 and
    ''' fra_unit1b are not repositioned. The two wtw frames are hidden at the end but are still read
    ''' as anchors before that.
    ''' </summary>
    Private Sub teken_model_kruisstroom()


        mbuitenunit.Top = 0
        mbuitenunit.Left = 4

        ' The gap after GroupBox3 is 16 px here instead of 4, and GroupBox3 keeps its current
        ' position.
        fra_unit1a.Left = GroupBox3.Left + GroupBox3.Width + 16
        fra_unit1a.Top = 0.5 * mbuitenunit.Height - 0.5 * fra_unit1a.Height

        ' Places fra_unit2b 16 px to the left of munit3.Left, using the value munit3.Left holds at
        ' this point.
        fra_unit2b.Left = munit3.Left - fra_unit2b.Width - 16
        fra_unit2b.Top = fra_wtw_a.Top

        ' munit3 is measured from fra_wtw_a's right edge rather than from fra_wtw_T's.
        munit3.Left = fra_wtw_a.Left + fra_wtw_a.Width + 2 * fra_unit2b.Width + 5
        munit3.Top = fra_wtw_a.Top

        fra_unit3.Left = munit3.Left + munit3.Width + 4
        fra_unit3.Top = fra_wtw_a.Top

        munit4.Left = fra_unit3.Left + fra_unit3.Width + 4
        munit4.Top = fra_wtw_a.Top

        fra_unit4.Left = munit4.Left + munit4.Width + 4
        fra_unit4.Top = fra_wtw_a.Top

        munit5.Left = fra_unit4.Left + fra_unit4.Width + 4
        munit5.Top = fra_wtw_a.Top

        fra_unit5.Left = munit5.Left + munit5.Width + 4
        fra_unit5.Top = fra_wtw_a.Top

        munit6a.Left = munit3.Left
        ' munit6a is raised 10 px above fra_wtw_T. fra_qm_toev is centred on that same frame
        ' below.
        munit6a.Top = fra_wtw_T.Top - 10

        ' Keeps the same 16 px gap after GroupBox5 that is used after GroupBox3.
        fra_unit7b.Left = GroupBox5.Left + GroupBox5.Width + 16
        fra_unit7b.Top = fra_wtw_a.Top

        fra_unit8.Left = 4
        fra_unit8.Top = fra_wtw_a.Top

        fra_qm_toev.Top = fra_wtw_T.Top + 0.5 * fra_wtw_T.Height - 0.5 * fra_qm_toev.Height
        fra_qm_toev.Left = munit6a.Left + munit6a.Width + 50

        fra_room.Top = fra_qm_toev.Top
        fra_room.Left = fra_qm_toev.Left + fra_qm_toev.Width + 10

        ' The connector box is shifted 10 px left of its frame, unlike in the other variants.
        pbx_munit1_c.Left = fra_unit1a.Left - 10
        pbx_munit1_c.Top = fra_unit1a.Top + fra_unit1a.Height

        pbx_munit2b_c.Left = fra_unit2b.Left
        pbx_munit2b_c.Top = fra_unit2b.Top + fra_unit2b.Height

        pbx_munit3_c.Left = munit3.Left
        pbx_munit3_c.Top = munit3.Top + munit3.Height

        pbx_munit4_c.Left = munit4.Left
        pbx_munit4_c.Top = munit4.Top + munit4.Height

        pbx_munit5_c.Left = munit5.Left
        pbx_munit5_c.Top = munit5.Top + munit5.Height

        pbx_munit7b_c.Left = fra_unit7b.Left
        pbx_munit7b_c.Top = fra_unit7b.Top + fra_unit7b.Height


        fra_unit3_kw.Left = munit3.Left
        fra_unit3_kw.Top = munit3.Top - fra_unit3_kw.Height

        fra_unit4_kw.Left = munit4.Left
        fra_unit4_kw.Top = munit4.Top - fra_unit4_kw.Height

        fra_unit5_kw.Left = munit5.Left
        fra_unit5_kw.Top = munit5.Top - fra_unit5_kw.Height

        Lbl_UNIT1_Con.Left = pbx_munit1_c.Left + 1
        Lbl_UNIT1_Con.Top = pbx_munit1_c.Top + pbx_munit1_c.Height + 3

        Lbl_UNIT2b_Con.Left = pbx_munit2b_c.Left
        Lbl_UNIT2b_Con.Top = pbx_munit2b_c.Top + pbx_munit2b_c.Height + 3

        Lbl_UNIT3_Con.Left = pbx_munit3_c.Left
        Lbl_UNIT3_Con.Top = pbx_munit3_c.Top + pbx_munit3_c.Height + 3

        Lbl_UNIT4_Con.Left = pbx_munit4_c.Left
        Lbl_UNIT4_Con.Top = pbx_munit4_c.Top + pbx_munit4_c.Height + 3

        Lbl_UNIT5_Con.Left = pbx_munit5_c.Left
        Lbl_UNIT5_Con.Top = pbx_munit5_c.Top + pbx_munit5_c.Height + 3

        ' pbx_munit7a_c is not moved in this method, so this label follows that box's current
        ' position.
        Lbl_UNIT7a_Con.Left = pbx_munit7a_c.Left
        Lbl_UNIT7a_Con.Top = pbx_munit7a_c.Top + pbx_munit7a_c.Height + 3

        Lbl_UNIT7b_Con.Left = pbx_munit7b_c.Left
        Lbl_UNIT7b_Con.Top = pbx_munit7b_c.Top + pbx_munit7b_c.Height + 3

        Lbl_UNITs_Con.Left = fra_unit5.Left
        Lbl_UNITs_Con.Top = GroupBox2.Top

        ' The frames are hidden only after their Top and Left have been used to place other
        ' controls.
        fra_wtw_T.Visible = False
        fra_wtw_a.Visible = False

        teken_kanalen_kruisstroom()

    End Sub
    ''' <summary>
    ''' Lays out the diagram for the heat-pipe exchanger. mbuitenunit starts 100 px down, with
    ''' pbx_sellero 50 px to its right.
    ''' </summary>
    Private Sub teken_model_sellero()

        ' mbuitenunit starts 100 px down rather than at 0, which also moves pbx_sellero, fra_unit8
        ' and the controls placed from them.
        mbuitenunit.Top = 100
        mbuitenunit.Left = 4

        pbx_sellero.Left = mbuitenunit.Left + mbuitenunit.Width + 50
        ' Centres pbx_sellero on mbuitenunit. For example, Top 100 and Height 200 give a centre
        ' of 200, and a height of 80 gives a Top of 160.
        pbx_sellero.Top = mbuitenunit.Top + 0.5 * mbuitenunit.Height - 0.5 * pbx_sellero.Height

        ' The upper row goes back to fra_unit1a.Top. munit3 is placed first because fra_unit2b is
        ' measured from it.
        munit3.Top = fra_unit1a.Top
        munit3.Left = fra_wtw_T.Left + fra_wtw_T.Width + 2 * fra_unit2b.Width + 5
        fra_unit2b.Top = fra_unit1a.Top
        ' fra_unit2b ends 4 px left of munit3.
        fra_unit2b.Left = munit3.Left - fra_unit2b.Width - 4

        fra_unit3.Top = fra_unit1a.Top
        fra_unit3.Left = munit3.Left + munit3.Width + 4

        munit4.Top = fra_unit1a.Top
        munit4.Left = fra_unit3.Left + fra_unit3.Width + 4

        fra_unit4.Top = fra_unit1a.Top
        fra_unit4.Left = munit4.Left + munit4.Width + 4

        munit5.Top = fra_unit1a.Top
        munit5.Left = fra_unit4.Left + fra_unit4.Width + 4

        fra_unit5.Top = fra_unit1a.Top
        fra_unit5.Left = munit5.Left + munit5.Width + 4

        ' Placed before munit6a, fra_qm_toev and fra_room, which take their Top from fra_wtw_a.
        fra_wtw_a.Left = fra_wtw_T.Left

        munit6a.Top = fra_wtw_a.Top - 10
        munit6a.Left = munit3.Left

        fra_unit7b.Top = fra_wtw_a.Top
        fra_unit7b.Left = GroupBox5.Left + GroupBox5.Width + 4

        fra_unit7a.Top = fra_wtw_a.Top
        fra_unit7a.Left = fra_unit7b.Left + fra_unit7b.Width + 4

        ' Sets fra_unit8 1 px above pbx_sellero's top and 10 px to its right.
        fra_unit8.Top = pbx_sellero.Top - 1
        fra_unit8.Left = pbx_sellero.Left + pbx_sellero.Width + 10

        fra_qm_toev.Top = fra_wtw_a.Top + 0.5 * fra_wtw_a.Height - 0.5 * fra_qm_toev.Height
        fra_qm_toev.Left = munit6a.Left + munit6a.Width + 50

        fra_room.Top = fra_qm_toev.Top
        fra_room.Left = fra_qm_toev.Left + fra_qm_toev.Width + 10

        fra_unit3_kw.Left = munit3.Left
        fra_unit3_kw.Top = munit3.Top - fra_unit3_kw.Height

        fra_unit4_kw.Left = munit4.Left
        fra_unit4_kw.Top = munit4.Top - fra_unit4_kw.Height

        fra_unit5_kw.Left = munit5.Left
        fra_unit5_kw.Top = munit5.Top - fra_unit5_kw.Height

        pbx_munit2b_c.Left = fra_unit2b.Left
        pbx_munit2b_c.Top = fra_unit2b.Top + fra_unit2b.Height

        ' Right-aligns the box with munit3. For example, munit3 at Left 600 with Width 120 and a
        ' box Width of 40 give 680.
        pbx_munit3_c.Left = munit3.Left + munit3.Width - pbx_munit3_c.Width
        pbx_munit3_c.Top = munit3.Top + munit3.Height

        pbx_munit4_c.Left = munit4.Left
        pbx_munit4_c.Top = munit4.Top + munit4.Height

        pbx_munit5_c.Left = munit5.Left
        pbx_munit5_c.Top = munit5.Top + munit5.Height

        ' Sets the box 15% of pbx_sellero's width in from its left edge. For example, a width of
        ' 200 gives 30 px.
        pbx_munit7b_c.Left = pbx_sellero.Left + 0.15 * pbx_sellero.Width
        ' Sits 3 px below pbx_sellero's bottom edge.
        pbx_munit7b_c.Top = pbx_sellero.Top + pbx_sellero.Height + 3

        Lbl_UNIT2b_Con.Left = pbx_munit2b_c.Left
        Lbl_UNIT2b_Con.Top = pbx_munit2b_c.Top + pbx_munit2b_c.Height + 3

        Lbl_UNIT3_Con.Left = pbx_munit3_c.Left
        Lbl_UNIT3_Con.Top = pbx_munit3_c.Top + pbx_munit3_c.Height + 3

        Lbl_UNIT4_Con.Left = pbx_munit4_c.Left
        Lbl_UNIT4_Con.Top = pbx_munit4_c.Top + pbx_munit4_c.Height + 3

        Lbl_UNIT5_Con.Left = pbx_munit5_c.Left
        Lbl_UNIT5_Con.Top = pbx_munit5_c.Top + pbx_munit5_c.Height + 3

        ' Shifted 10 px left of its box, while the other labels share their box's Left.
        Lbl_UNIT7b_Con.Left = pbx_munit7b_c.Left - 10
        Lbl_UNIT7b_Con.Top = pbx_munit7b_c.Top + pbx_munit7b_c.Height + 3

        Lbl_UNITs_Con.Left = fra_unit5.Left
        Lbl_UNITs_Con.Top = GroupBox2.Top

        lbl_v_terug.Left = pbx_sellero.Left + 1
        ' Sets the label in the bottom-left corner inside pbx_sellero, inset by 1 px.
        lbl_v_terug.Top = pbx_sellero.Top + pbx_sellero.Height - lbl_v_terug.Height - 1

        ' Runs last, once pbx_sellero and every connector box have been placed.
        teken_kanalen_sellero()
    End Sub
    ''' <summary>
    ''' Places the heat-pump variant with the same wtw-style geometry but without fra_unit1b. The
    ''' wtw frames keep whatever visibility they already have, and the method ends by drawing the
    ''' channels through teken_kanalen_wtw.
    ''' </summary>
    Private Sub teken_model_warmtepomp_warmtewisselaar()
        'teken de warmtepompmodel
        fra_unit8.Width = mbuitenunit.Width

        ' fra_unit8.Width has just been set to mbuitenunit's width. Because both controls also sit
        ' at Left 4, kleppen_2 ends up in the same column as kleppen_1.
        mbuitenunit.Top = 0
        mbuitenunit.Left = 4

        kleppen_1.Top = 0.5 * mbuitenunit.Height - 0.5 * kleppen_1.Height
        kleppen_1.Left = mbuitenunit.Left + mbuitenunit.Width + 15
        GroupBox3.Top = 0.5 * mbuitenunit.Height - 0.5 * GroupBox3.Height
        GroupBox3.Left = kleppen_1.Left + kleppen_1.Width + 5

        fra_unit1a.Left = GroupBox3.Left + GroupBox3.Width + 4
        fra_unit1a.Top = 0.5 * mbuitenunit.Height - 0.5 * fra_unit1a.Height


        fra_wtw_T.Top = fra_unit1a.Top
        ' Still skips two widths of fra_unit1a, even though fra_unit1b is not placed in this
        ' variant.
        fra_wtw_T.Left = fra_unit1a.Left + 2 * fra_unit1a.Width + 4

        pbx_k_wtw.Top = fra_wtw_T.Top + fra_wtw_T.Height + 10
        pbx_k_wtw.Left = fra_wtw_T.Left

        fra_unit2a.Top = fra_unit1a.Top
        fra_unit2a.Left = fra_wtw_T.Left + fra_wtw_T.Width + 4

        fra_unit2b.Top = fra_unit1a.Top
        fra_unit2b.Left = fra_unit2a.Left + fra_unit2a.Width + 4

        munit3.Top = fra_unit1a.Top
        munit3.Left = fra_wtw_T.Left + fra_wtw_T.Width + 2 * fra_unit2b.Width + 5

        fra_unit3.Top = fra_unit1a.Top
        fra_unit3.Left = munit3.Left + munit3.Width + 4

        fra_unit3_kw.Top = munit3.Top - fra_unit3_kw.Height
        fra_unit3_kw.Left = munit3.Left
        munit4.Top = fra_unit1a.Top
        munit4.Left = fra_unit3.Left + fra_unit3.Width + 4

        fra_unit4.Top = fra_unit1a.Top
        fra_unit4.Left = munit4.Left + munit4.Width + 4

        fra_unit4_kw.Top = munit4.Top - fra_unit4_kw.Height
        fra_unit4_kw.Left = munit4.Left
        munit5.Top = fra_unit1a.Top
        munit5.Left = fra_unit4.Left + fra_unit4.Width + 4

        fra_unit5.Top = fra_unit1a.Top
        fra_unit5.Left = munit5.Left + munit5.Width + 4

        fra_unit5_kw.Top = munit5.Top - fra_unit5_kw.Height
        fra_unit5_kw.Left = munit5.Left

        fra_unit8.Top = fra_wtw_a.Top
        fra_unit8.Left = 4

        kleppen_2.Top = fra_wtw_a.Top + 0.5 * fra_wtw_a.Height - 0.5 * kleppen_2.Height
        ' With equal widths this gives 4 + width + 15, the same Left as kleppen_1. For example, a
        ' width of 200 gives 219.
        kleppen_2.Left = fra_unit8.Left + fra_unit8.Width + 15

        kleppen_3.Left = GroupBox3.Left - 30
        kleppen_3.Top = GroupBox3.Top + GroupBox3.Height + 0.5 * (GroupBox5.Top - (GroupBox3.Top + GroupBox3.Height)) - 0.5 * kleppen_3.Height

        hsb_kleppen.Left = kleppen_3.Left - hsb_kleppen.Width + 30
        hsb_kleppen.Top = kleppen_3.Top + kleppen_3.Height

        lbl_klep_servo.Left = hsb_kleppen.Left
        lbl_klep_servo.Top = hsb_kleppen.Top - lbl_klep_servo.Height

        GroupBox5.Top = fra_wtw_a.Top + 0.5 * fra_wtw_a.Height - 0.5 * GroupBox5.Height
        GroupBox5.Left = kleppen_2.Left + kleppen_2.Width + 5

        fra_unit7b.Top = fra_wtw_a.Top
        fra_unit7b.Left = GroupBox5.Left + GroupBox5.Width + 4

        fra_unit7a.Top = fra_wtw_a.Top
        fra_unit7a.Left = fra_unit7b.Left + fra_unit7b.Width + 4

        ' This runs after the lower-row controls are placed, but those controls read only
        ' fra_wtw_a.Top. pbx_munit7a_c, which reads Left, is placed later.
        fra_wtw_a.Left = fra_wtw_T.Left

        fra_unit6b.Left = fra_unit2a.Left
        fra_unit6b.Top = fra_unit7b.Top

        munit6a.Top = fra_wtw_a.Top - 10
        munit6a.Left = munit3.Left

        fra_qm_toev.Top = fra_wtw_a.Top + 0.5 * fra_wtw_a.Height - 0.5 * fra_qm_toev.Height
        fra_qm_toev.Left = munit6a.Left + munit6a.Width + 50

        fra_room.Top = fra_qm_toev.Top
        fra_room.Left = fra_qm_toev.Left + fra_qm_toev.Width + 10

        pbx_munit1_c.Left = fra_unit1a.Left
        pbx_munit1_c.Top = fra_unit1a.Top + fra_unit1a.Height

        pbx_munit2a_c.Left = fra_unit2a.Left
        pbx_munit2a_c.Top = fra_unit2a.Top + fra_unit2a.Height

        pbx_munit2b_c.Left = fra_unit2b.Left
        pbx_munit2b_c.Top = fra_unit2b.Top + fra_unit2b.Height

        pbx_munit3_c.Left = munit3.Left
        pbx_munit3_c.Top = munit3.Top + munit3.Height

        pbx_munit4_c.Left = munit4.Left
        pbx_munit4_c.Top = munit4.Top + munit4.Height

        pbx_munit5_c.Left = munit5.Left
        pbx_munit5_c.Top = munit5.Top + munit5.Height

        pbx_munit7a_c.Left = fra_wtw_a.Left
        pbx_munit7a_c.Top = fra_wtw_a.Top + fra_wtw_a.Height

        pbx_munit7b_c.Left = fra_unit7b.Left
        pbx_munit7b_c.Top = fra_unit7b.Top + fra_unit7b.Height


        pbx_heatpump.Left = fra_unit2b.Left + 0.5 * fra_unit2b.Width - 0.5 * pbx_heatpump.Width
        ' Same offset between the rows as in the wtw layout, but without the extra 10 px.
        pbx_heatpump.Top = fra_unit6b.Top - fra_unit2b.Top



        Lbl_UNIT1_Con.Left = pbx_munit1_c.Left + 1
        Lbl_UNIT1_Con.Top = pbx_munit1_c.Top + pbx_munit1_c.Height + 3

        Lbl_UNIT2a_Con.Left = pbx_munit2a_c.Left
        Lbl_UNIT2a_Con.Top = pbx_munit2a_c.Top + pbx_munit2a_c.Height + 3

        Lbl_UNIT2b_Con.Left = pbx_munit2b_c.Left
        Lbl_UNIT2b_Con.Top = pbx_munit2b_c.Top + pbx_munit2b_c.Height + 3

        Lbl_UNIT3_Con.Left = pbx_munit3_c.Left
        Lbl_UNIT3_Con.Top = pbx_munit3_c.Top + pbx_munit3_c.Height + 3

        Lbl_UNIT4_Con.Left = pbx_munit4_c.Left
        Lbl_UNIT4_Con.Top = pbx_munit4_c.Top + pbx_munit4_c.Height + 3

        Lbl_UNIT5_Con.Left = pbx_munit5_c.Left
        Lbl_UNIT5_Con.Top = pbx_munit5_c.Top + pbx_munit5_c.Height + 3

        Lbl_UNIT7a_Con.Left = pbx_munit7a_c.Left
        Lbl_UNIT7a_Con.Top = pbx_munit7a_c.Top + pbx_munit7a_c.Height + 3

        Lbl_UNIT7b_Con.Left = pbx_munit7b_c.Left
        Lbl_UNIT7b_Con.Top = pbx_munit7b_c.Top + pbx_munit7b_c.Height + 3

        Lbl_UNITs_Con.Left = fra_unit5.Left
        Lbl_UNITs_Con.Top = GroupBox2.Top


        ' Same placement as in the wtw layout: at pbx_k_wtw's right edge and its vertical
        ' midpoint.
        lbl_v_terug.Left = pbx_k_wtw.Left + pbx_k_wtw.Width
        lbl_v_terug.Top = pbx_k_wtw.Top + 0.5 * pbx_k_wtw.Height

        ' Shares the wtw channel drawing, called after every control is in place.
        teken_kanalen_wtw()

    End Sub


End Class
