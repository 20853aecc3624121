' Arranges the form's frames, picture boxes, labels and scroll bar into one of four diagrams by
' setting each control's Top and Left in code, with one private method per diagram. Each method
' builds a chain in which a control's position comes from the edges of controls placed just before
' it, mostly left to right with fixed gaps of a few up to 50 pixels, so the order of assignments
' decides the result. Controls a method does not move keep their current position, and several
' methods read those, such as the Top of fra_wtw_a, which none of the four sets. Each method
' finishes by calling a teken_kanalen_ routine, and teken_model_warmtepomp_warmtewisselaar reuses
' teken_kanalen_wtw.
Partial Public Class Form4
    Inherits System.Windows.Forms.Form

#Region "teken_opstelling"

    ''' <summary>
    ''' Lays out a top row running from mbuitenunit at the left edge through the munit and fra_unit
    ''' columns, then a lower row anchored on fra_wtw_a, then the connector pictures and their
    ''' labels, and finally shows both fra_wtw frames.
    ''' </summary>
    Private Sub teken_model_wtw()
        mbuitenunit.Top = 0
        mbuitenunit.Left = 4

        mbuitenunit.Top = 0
        mbuitenunit.Left = 4

        ' Centring uses only mbuitenunit.Height, so it relies on mbuitenunit.Top having just been
        ' set to 0. With Height 200 and kleppen_1.Height 51 the result is 100 - 25.5 = 74.5, which
        ' the conversion to the Integer Top rounds to the even neighbour, 74.
        kleppen_1.Top = 0.5 * mbuitenunit.Height - 0.5 * kleppen_1.Height
        kleppen_1.Left = mbuitenunit.Left + mbuitenunit.Width + 15

        GroupBox3.Top = 0.5 * mbuitenunit.Height - 0.5 * GroupBox3.Height
        GroupBox3.Left = kleppen_1.Left + kleppen_1.Width + 5

        fra_unit1a.Left = GroupBox3.Left + GroupBox3.Width + 4
        ' fra_unit1a.Top becomes the shared Top of the whole top row, so every frame given this
        ' Top lines up on one horizontal band centred on mbuitenunit.
        fra_unit1a.Top = 0.5 * mbuitenunit.Height - 0.5 * fra_unit1a.Height

        fra_unit1b.Left = fra_unit1a.Left + fra_unit1a.Width + 4
        fra_unit1b.Top = fra_unit1a.Top

        fra_wtw_T.Top = fra_unit1a.Top
        ' Skips two widths of fra_unit1a to leave room for fra_unit1b: with fra_unit1a.Left 300
        ' and Width 60, fra_unit1b lands at 364 and fra_wtw_T at 424, touching fra_unit1b's right
        ' edge only when both frames are 60 wide.
        fra_wtw_T.Left = fra_unit1a.Left + 2 * fra_unit1a.Width + 4

        ' pbx_k_wtw hangs 10 pixels below fra_wtw_T in the same column, and lbl_v_terug is later
        ' placed against it.
        pbx_k_wtw.Top = fra_wtw_T.Top + fra_wtw_T.Height + 10
        pbx_k_wtw.Left = fra_wtw_T.Left

        fra_unit2a.Top = fra_unit1a.Top
        fra_unit2a.Left = fra_wtw_T.Left + fra_wtw_T.Width + 4

        fra_unit2b.Top = fra_unit1a.Top
        fra_unit2b.Left = fra_unit2a.Left + fra_unit2a.Width + 4

        munit3.Top = fra_unit1a.Top
        ' Reserves space after fra_wtw_T for two columns as wide as fra_unit2b, plus 5 pixels,
        ' instead of chaining from fra_unit2b's own right edge; with fra_wtw_T ending at 500 and
        ' fra_unit2b 70 wide, munit3 starts at 645.
        munit3.Left = fra_wtw_T.Left + fra_wtw_T.Width + 2 * fra_unit2b.Width + 5

        fra_unit3.Top = fra_unit1a.Top
        fra_unit3.Left = munit3.Left + munit3.Width + 4

        ' Each _kw frame sits directly on top of its munit, with its bottom edge equal to the
        ' munit's Top and its Left equal to the munit's Left.
        fra_unit3_kw.Top = munit3.Top - fra_unit3_kw.Height
        fra_unit3_kw.Left = munit3.Left

        ' munit4 and munit5 each follow the previous fra_unit frame with a 4 pixel gap, so
        ' widening any frame pushes every column to its right.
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

        ' Only the Left of fra_wtw_a is set, aligning it under fra_wtw_T; its Top keeps its
        ' current value and anchors the whole lower row.
        fra_wtw_a.Left = fra_wtw_T.Left

        fra_unit8.Top = fra_wtw_a.Top
        fra_unit8.Left = 4

        ' Centres kleppen_2 on fra_wtw_a's vertical midpoint, 15 pixels right of fra_unit8, just
        ' as kleppen_1 sits against mbuitenunit in the top row.
        kleppen_2.Top = fra_wtw_a.Top + 0.5 * fra_wtw_a.Height - 0.5 * kleppen_2.Height
        kleppen_2.Left = fra_unit8.Left + fra_unit8.Width + 15

        kleppen_3.Left = GroupBox3.Left - 30
        ' Centres kleppen_3 in the vertical gap between GroupBox3's bottom and GroupBox5's top.
        ' With GroupBox3 at Top 50 and 100 high, GroupBox5.Top 350 and kleppen_3 40 high, the
        ' midpoint is 150 + 100 = 250 and the Top is 230. GroupBox5.Top is read before GroupBox5
        ' is moved further down, so moving that assignment above this one changes the result.
        kleppen_3.Top = GroupBox3.Top + GroupBox3.Height + 0.5 * (GroupBox5.Top - (GroupBox3.Top + GroupBox3.Height)) - 0.5 * kleppen_3.Height

        ' kleppen_3 starts 30 pixels left of GroupBox3, so adding 30 back puts the scroll bar's
        ' right edge exactly at GroupBox3.Left; the bar's top touches kleppen_3's bottom, and
        ' lbl_klep_servo sits directly above the bar.
        hsb_kleppen.Left = kleppen_3.Left - hsb_kleppen.Width + 30
        hsb_kleppen.Top = kleppen_3.Top + kleppen_3.Height

        lbl_klep_servo.Left = hsb_kleppen.Left
        lbl_klep_servo.Top = hsb_kleppen.Top - lbl_klep_servo.Height

        GroupBox5.Top = fra_wtw_a.Top + 0.5 * fra_wtw_a.Height - 0.5 * GroupBox5.Height
        GroupBox5.Left = kleppen_2.Left + kleppen_2.Width + 5

        ' munit6a rises 10 pixels above the lower row in munit3's column; fra_qm_toev and fra_room
        ' then follow it 50 and 10 pixels to the right, centred on fra_wtw_a.
        munit6a.Top = fra_wtw_a.Top - 10
        munit6a.Left = munit3.Left

        fra_qm_toev.Top = fra_wtw_a.Top + 0.5 * fra_wtw_a.Height - 0.5 * fra_qm_toev.Height
        fra_qm_toev.Left = munit6a.Left + munit6a.Width + 50

        fra_room.Top = fra_qm_toev.Top
        fra_room.Left = fra_qm_toev.Left + fra_qm_toev.Width + 10

        fra_unit7b.Top = fra_wtw_a.Top
        fra_unit7b.Left = GroupBox5.Left + GroupBox5.Width + 4

        fra_unit7a.Top = fra_wtw_a.Top
        fra_unit7a.Left = fra_unit7b.Left + fra_unit7b.Width + 4

        ' fra_unit6b takes fra_unit2a's column and fra_unit7b's Top, so it must come after
        ' fra_unit7b is placed.
        fra_unit6b.Left = fra_unit2a.Left
        fra_unit6b.Top = fra_unit7b.Top

        ' Each pbx_munit*_c picture hangs directly under its frame or munit and shares its Left;
        ' each Lbl_UNIT*_Con label then goes 3 pixels below its picture, so the pictures must be
        ' placed before the labels.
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

        ' Centres pbx_heatpump horizontally on fra_unit2b: with fra_unit2b.Left 600, Width 80 and
        ' pbx_heatpump.Width 30, Left is 600 + 40 - 15 = 625.
        pbx_heatpump.Left = fra_unit2b.Left + 0.5 * fra_unit2b.Width - 0.5 * pbx_heatpump.Width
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
        ' Lbl_UNITs_Con takes fra_unit5's column and the Top of GroupBox2, which none of these
        ' methods moves.
        Lbl_UNITs_Con.Left = fra_unit5.Left
        Lbl_UNITs_Con.Top = GroupBox2.Top

        ' teken_model_kruisstroom hides both fra_wtw frames, so this layout depends on this step
        ' to show them again.
        fra_wtw_T.Visible = True
        fra_wtw_a.Visible = True

        ' lbl_v_terug starts at pbx_k_wtw's right edge, with its top at the picture's vertical
        ' midpoint.
        lbl_v_terug.Left = pbx_k_wtw.Left + pbx_k_wtw.Width
        lbl_v_terug.Top = pbx_k_wtw.Top + 0.5 * pbx_k_wtw.Height

        ' Called only after every control above has reached its final position.
        teken_kanalen_wtw()
    End Sub
    ''' <summary>
    ''' Positions the same columns as teken_model_wtw, but does not move fra_unit1b, fra_unit2a,
    ''' fra_unit6b or fra_unit7a, uses 16 pixel gaps around the end frames, and takes the munit
    ''' row's Top from fra_wtw_a; kleppen_1, GroupBox3 and GroupBox5 are read wherever they already
    ''' stand.
    ''' </summary>
    Private Sub teken_model_kruisstroom()
        mbuitenunit.Top = 0
        mbuitenunit.Left = 4

        fra_unit1a.Left = GroupBox3.Left + GroupBox3.Width + 16
        fra_unit1a.Top = 0.5 * mbuitenunit.Height - 0.5 * fra_unit1a.Height

        ' munit3 is anchored on fra_wtw_a, which this method hides, so the hidden frame still sets
        ' the spacing; fra_unit2b is then placed backwards from munit3 with a 16 pixel gap, so
        ' munit3 must be set first.
        munit3.Left = fra_wtw_a.Left + fra_wtw_a.Width + 2 * fra_unit2b.Width + 5
        munit3.Top = fra_wtw_a.Top

        fra_unit2b.Left = munit3.Left - fra_unit2b.Width - 16
        fra_unit2b.Top = fra_wtw_a.Top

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
        ' munit6a is lifted 10 pixels above fra_wtw_T's Top, which this method does not set.
        munit6a.Top = fra_wtw_T.Top - 10

        fra_unit7b.Left = GroupBox5.Left + GroupBox5.Width + 16
        fra_unit7b.Top = fra_wtw_a.Top

        fra_unit8.Left = 4
        fra_unit8.Top = fra_wtw_a.Top

        fra_qm_toev.Top = fra_wtw_T.Top + 0.5 * fra_wtw_T.Height - 0.5 * fra_qm_toev.Height
        fra_qm_toev.Left = munit6a.Left + munit6a.Width + 50
        fra_room.Top = fra_qm_toev.Top
        fra_room.Left = fra_qm_toev.Left + fra_qm_toev.Width + 10

        ' pbx_munit1_c sits 10 pixels left of fra_unit1a instead of flush with it.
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
        ' pbx_munit7a_c is not moved in this method, so Lbl_UNIT7a_Con follows wherever that
        ' picture was last placed.
        Lbl_UNIT7a_Con.Left = pbx_munit7a_c.Left
        Lbl_UNIT7a_Con.Top = pbx_munit7a_c.Top + pbx_munit7a_c.Height + 3
        Lbl_UNIT7b_Con.Left = pbx_munit7b_c.Left
        Lbl_UNIT7b_Con.Top = pbx_munit7b_c.Top + pbx_munit7b_c.Height + 3
        Lbl_UNITs_Con.Left = fra_unit5.Left
        Lbl_UNITs_Con.Top = GroupBox2.Top

        ' Both frames are hidden here, yet fra_wtw_a and fra_wtw_T still serve as anchors above.
        fra_wtw_T.Visible = False
        fra_wtw_a.Visible = False

        teken_kanalen_kruisstroom()
    End Sub
    ''' <summary>
    ''' Starts mbuitenunit 100 pixels down and places pbx_kantherm to its right, moving fra_unit8
    ''' and the pbx_munit7b_c connector next to that picture; the munit row reads fra_unit1a.Top,
    ''' which this method does not set, so it keeps its current value.
    ''' </summary>
    Private Sub teken_model_kantherm()
        mbuitenunit.Top = 100
        mbuitenunit.Left = 4

        ' With mbuitenunit.Top 100 and Height 200, the midpoint is 200, so an 80 high pbx_kantherm
        ' gets Top 160, 50 pixels right of mbuitenunit.
        pbx_kantherm.Left = mbuitenunit.Left + mbuitenunit.Width + 50
        pbx_kantherm.Top = mbuitenunit.Top + 0.5 * mbuitenunit.Height - 0.5 * pbx_kantherm.Height

        munit3.Top = fra_unit1a.Top
        munit3.Left = fra_wtw_T.Left + fra_wtw_T.Width + 2 * fra_unit2b.Width + 5

        fra_unit2b.Top = fra_unit1a.Top
        ' fra_unit2b is computed backwards from munit3's Left so that it ends 4 pixels before
        ' munit3.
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

        fra_wtw_a.Left = fra_wtw_T.Left
        munit6a.Top = fra_wtw_a.Top - 10
        munit6a.Left = munit3.Left

        fra_unit7b.Top = fra_wtw_a.Top
        fra_unit7b.Left = GroupBox5.Left + GroupBox5.Width + 4

        fra_unit7a.Top = fra_wtw_a.Top
        fra_unit7a.Left = fra_unit7b.Left + fra_unit7b.Width + 4

        ' fra_unit8 sits 10 pixels right of pbx_kantherm and 1 pixel higher.
        fra_unit8.Top = pbx_kantherm.Top - 1
        fra_unit8.Left = pbx_kantherm.Left + pbx_kantherm.Width + 10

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

        ' Right-aligns the picture under munit3, so that its right edge equals munit3's right
        ' edge.
        pbx_munit3_c.Left = munit3.Left + munit3.Width - pbx_munit3_c.Width
        pbx_munit3_c.Top = munit3.Top + munit3.Height

        pbx_munit4_c.Left = munit4.Left
        pbx_munit4_c.Top = munit4.Top + munit4.Height

        pbx_munit5_c.Left = munit5.Left
        pbx_munit5_c.Top = munit5.Top + munit5.Height

        ' Places the picture 15% of the way into pbx_kantherm's width and 3 pixels below it: a 200
        ' wide pbx_kantherm at Left 300 gives Left 330. Its label then shifts a further 10 pixels
        ' left.
        pbx_munit7b_c.Left = pbx_kantherm.Left + 0.15 * pbx_kantherm.Width
        pbx_munit7b_c.Top = pbx_kantherm.Top + pbx_kantherm.Height + 3

        Lbl_UNIT2b_Con.Left = pbx_munit2b_c.Left
        Lbl_UNIT2b_Con.Top = pbx_munit2b_c.Top + pbx_munit2b_c.Height + 3
        Lbl_UNIT3_Con.Left = pbx_munit3_c.Left
        Lbl_UNIT3_Con.Top = pbx_munit3_c.Top + pbx_munit3_c.Height + 3
        Lbl_UNIT4_Con.Left = pbx_munit4_c.Left
        Lbl_UNIT4_Con.Top = pbx_munit4_c.Top + pbx_munit4_c.Height + 3
        Lbl_UNIT5_Con.Left = pbx_munit5_c.Left
        Lbl_UNIT5_Con.Top = pbx_munit5_c.Top + pbx_munit5_c.Height + 3
        Lbl_UNIT7b_Con.Left = pbx_munit7b_c.Left - 10
        Lbl_UNIT7b_Con.Top = pbx_munit7b_c.Top + pbx_munit7b_c.Height + 3

        Lbl_UNITs_Con.Left = fra_unit5.Left
        Lbl_UNITs_Con.Top = GroupBox2.Top

        ' Puts lbl_v_terug in pbx_kantherm's bottom-left inner corner, inset 1 pixel from each
        ' edge.
        lbl_v_terug.Left = pbx_kantherm.Left + 1
        lbl_v_terug.Top = pbx_kantherm.Top + pbx_kantherm.Height - lbl_v_terug.Height - 1

        teken_kanalen_kantherm()
    End Sub
    ''' <summary>
    ''' Follows teken_model_wtw's layout without moving fra_unit1b, but first gives fra_unit8 the
    ''' width of mbuitenunit, so the lower-left frame matches the upper-left one before kleppen_2 is
    ''' spaced from it.
    ''' </summary>
    Private Sub teken_model_warmtepomp_warmtewisselaar()

        fra_unit8.Width = mbuitenunit.Width
        mbuitenunit.Top = 0
        mbuitenunit.Left = 4

        kleppen_1.Top = 0.5 * mbuitenunit.Height - 0.5 * kleppen_1.Height
        kleppen_1.Left = mbuitenunit.Left + mbuitenunit.Width + 15

        GroupBox3.Top = 0.5 * mbuitenunit.Height - 0.5 * GroupBox3.Height
        GroupBox3.Left = kleppen_1.Left + kleppen_1.Width + 5

        fra_unit1a.Left = GroupBox3.Left + GroupBox3.Width + 4
        fra_unit1a.Top = 0.5 * mbuitenunit.Height - 0.5 * fra_unit1a.Height


        fra_wtw_T.Top = fra_unit1a.Top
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

        kleppen_2.Top = fra_wtw_a.Top + 0.5 * fra_wtw_a.Height - 0.5 * kleppen_2.Height
        ' Reads fra_unit8.Left before fra_unit8 is moved to 4 below, so kleppen_2 follows the Left
        ' that fra_unit8 had when this method began.
        kleppen_2.Left = fra_unit8.Left + fra_unit8.Width + 15

        kleppen_3.Left = GroupBox3.Left - 30
        ' Uses the same centring between GroupBox3 and GroupBox5 as teken_model_wtw, again reading
        ' GroupBox5.Top before GroupBox5 is moved.
        kleppen_3.Top = GroupBox3.Top + GroupBox3.Height + 0.5 * (GroupBox5.Top - (GroupBox3.Top + GroupBox3.Height)) - 0.5 * kleppen_3.Height

        hsb_kleppen.Left = kleppen_3.Left - hsb_kleppen.Width + 30
        hsb_kleppen.Top = kleppen_3.Top + kleppen_3.Height

        lbl_klep_servo.Left = hsb_kleppen.Left
        lbl_klep_servo.Top = hsb_kleppen.Top - lbl_klep_servo.Height


        fra_unit8.Top = fra_wtw_a.Top
        fra_unit8.Left = 4

        GroupBox5.Top = fra_wtw_a.Top + 0.5 * fra_wtw_a.Height - 0.5 * GroupBox5.Height
        GroupBox5.Left = kleppen_2.Left + kleppen_2.Width + 5

        fra_unit7b.Top = fra_wtw_a.Top
        fra_unit7b.Left = GroupBox5.Left + GroupBox5.Width + 4

        fra_unit7a.Top = fra_wtw_a.Top
        fra_unit7a.Left = fra_unit7b.Left + fra_unit7b.Width + 4


        ' fra_wtw_a's Left is set here, after the controls that use only its Top and before
        ' pbx_munit7a_c reads its Left.
        fra_wtw_a.Left = fra_wtw_T.Left

        ' fra_unit6b takes fra_unit7b's Top, so fra_unit7b must be placed first.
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
        ' pbx_heatpump's Top is the difference between two Tops: with fra_unit6b.Top 300 and
        ' fra_unit2b.Top 80 it becomes 220.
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

        lbl_v_terug.Left = pbx_k_wtw.Left + pbx_k_wtw.Width
        lbl_v_terug.Top = pbx_k_wtw.Top + 0.5 * pbx_k_wtw.Height

        ' Reuses teken_kanalen_wtw once all the positions above are final.
        teken_kanalen_wtw()

    End Sub

#End Region

End Class
