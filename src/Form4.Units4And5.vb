' Keeps the display and data of two slots, unit 4 and unit 5, in step with their mode combo boxes
' and value scroll bars. Picking a combo index writes a mode word into obj_munitXb.status, swaps
' the slot picture, re-ranges the scroll bar and writes a default value with a label. Dragging the
' bar then copies its position into the unit objects and refreshes the label. Bar positions are
' kept in tenths, so each stored or shown value is Value / 10, a Double. Both handlers of a unit
' map combo indexes to the same label units, so that mapping has to change in both places
' together.
Option Explicit On


Partial Public Class Form4
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' Reconfigures unit 4 for the chosen mode. The default value and label are written here
    ''' because the Scroll handler runs only on user interaction, not when Value is set in code.
    ''' </summary>
    Private Sub Cbo_unit4_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles Cbo_unit4.SelectedIndexChanged

        ' Indexes 0 to 4 and 6 share one layout: a 32-wide picture, a docked bar, and the frame,
        ' cop bar and cop label hidden. Index 5 uses the wider layout, and any other index, such
        ' as -1 when nothing is selected, changes nothing.
        Select Case Cbo_unit4.SelectedIndex
            Case 0
                obj_munit4b.status = "koelen"
                munit4_pic.Image = mkoelen.Image
                hsb_unit4_w.Enabled = True
                ' Minimum and Maximum are set before Value so that the new default lies inside the
                ' new range. Range -40..0 in tenths gives -4.0 to 0.0 'C, and the default -10
                ' stores waarde = -1.
                hsb_unit4_w.Minimum = -40
                hsb_unit4_w.Maximum = 0
                hsb_unit4_w.SmallChange = 1
                hsb_unit4_w.LargeChange = 10
                hsb_unit4_w.Value = -10
                ' Dividing by 10 with "/" yields a Double, for example 20 / 10 = 2. The "&" that
                ' follows formats it with the current culture.
                obj_munit4b.waarde = hsb_unit4_w.Value / 10
                Lbl_mUNIT_4_WAARDE.Text = obj_munit4b.waarde & " 'C"
                Lbl_mUNIT_4_WAARDE.Left = munit4_pic.Left
                Lbl_mUNIT_4_W_cop.Visible = False
                munit4_pic.Width = 32
                hsb_unit4_w.Dock = DockStyle.Bottom
                hsb_unit4_w_cop.Visible = False
                Lbl_mUNIT_4_WAARDE.Left = munit3_pic.Left
                fra_unit4_kw.Visible = False

            Case 1
                obj_munit4b.status = "verwarmen"
                munit4_pic.Image = mverwarmen.Image
                hsb_unit4_w.Enabled = True
                hsb_unit4_w.Minimum = 0
                hsb_unit4_w.Maximum = 50
                hsb_unit4_w.SmallChange = 1
                hsb_unit4_w.LargeChange = 10
                hsb_unit4_w.Value = 20
                obj_munit4b.waarde = hsb_unit4_w.Value / 10
                Lbl_mUNIT_4_WAARDE.Text = obj_munit4b.waarde & " 'C"
                Lbl_mUNIT_4_WAARDE.Left = munit4_pic.Left
                Lbl_mUNIT_4_W_cop.Visible = False
                munit4_pic.Width = 32
                hsb_unit4_w.Dock = DockStyle.Bottom
                hsb_unit4_w_cop.Visible = False
                Lbl_mUNIT_4_WAARDE.Left = munit3_pic.Left
                fra_unit4_kw.Visible = False

            ' Indexes 2 and 3 lead to the same "bevochtigen" setup. The default 1 stores 0.1 and
            ' the label reads 0.1 followed by " g/kg".
            Case 2, 3
                obj_munit4b.status = "bevochtigen"
                munit4_pic.Image = mbevochtigen.Image
                hsb_unit4_w.Enabled = True
                hsb_unit4_w.Minimum = 0
                hsb_unit4_w.Maximum = 50
                hsb_unit4_w.SmallChange = 1
                hsb_unit4_w.LargeChange = 10
                hsb_unit4_w.Value = 1
                obj_munit4b.waarde = hsb_unit4_w.Value / 10
                Lbl_mUNIT_4_WAARDE.Text = obj_munit4b.waarde & " g/kg"
                Lbl_mUNIT_4_WAARDE.Left = munit4_pic.Left
                Lbl_mUNIT_4_W_cop.Visible = False
                munit4_pic.Width = 32
                hsb_unit4_w.Dock = DockStyle.Bottom
                hsb_unit4_w_cop.Visible = False
                Lbl_mUNIT_4_WAARDE.Left = munit3_pic.Left
                fra_unit4_kw.Visible = False

            ' The range -200..200 lets the value run from -20 to 20 in " mB", and the default 5
            ' shows 0.5.
            Case 4
                obj_munit4b.status = "ventilator"
                munit4_pic.Image = mventilator.Image
                hsb_unit4_w.Enabled = True
                hsb_unit4_w.Minimum = -200
                hsb_unit4_w.Maximum = 200
                hsb_unit4_w.SmallChange = 1
                hsb_unit4_w.LargeChange = 10
                hsb_unit4_w.Value = 5
                obj_munit4b.waarde = hsb_unit4_w.Value / 10
                Lbl_mUNIT_4_WAARDE.Text = obj_munit4b.waarde & " mB"
                Lbl_mUNIT_4_WAARDE.Left = munit4_pic.Left
                Lbl_mUNIT_4_W_cop.Visible = False
                munit4_pic.Width = 32
                hsb_unit4_w.Dock = DockStyle.Bottom
                hsb_unit4_w_cop.Visible = False
                Lbl_mUNIT_4_WAARDE.Left = munit3_pic.Left
                fra_unit4_kw.Visible = False

            ' "warmtepomp" uses a different layout: the frame, cop bar and cop label are shown and
            ' the picture widens to 64. The value goes to obj_munit4a.temp instead of
            ' obj_munit4b.waarde.
            Case 5
                obj_munit4b.status = "warmtepomp"
                fra_unit4_kw.Visible = True
                hsb_unit4_w_cop.Visible = True
                Lbl_mUNIT_4_WAARDE.Left = 1
                Lbl_mUNIT_4_W_cop.Visible = True
                munit4_pic.Image = warmtepomp.Image
                munit4_pic.Width = 64
                ' Centres the widened picture inside munit4. For example, if munit4 is 100 wide,
                ' Left = 50 - 32 = 18.
                munit4_pic.Left = 0.5 * munit4.Width - 0.5 * munit4_pic.Width

                With hsb_unit4_w
                    .Enabled = True
                    .Visible = True
                    .SmallChange = 1
                    .LargeChange = 10
                    ' Undocking is needed before the fixed Width of 40 can take effect, because a
                    ' bottom-docked bar is stretched across its parent.
                    .Dock = DockStyle.None
                    .Width = 40
                    .Minimum = 50
                    .Maximum = 300
                    .Value = 50
                End With

                ' The default 50 gives temp = 5 and the label shows 5 'C. The bar covers 5.0 to
                ' 30.0.
                obj_munit4a.temp = hsb_unit4_w.Value / 10
                Lbl_mUNIT_4_WAARDE.Text = obj_munit4a.temp & " 'C"
            ' "leeg" clears the value to 0, blanks the label and disables the bar. Because the bar
            ' is disabled, the Scroll handler has no label text for this index.
            Case 6
                obj_munit4b.status = "leeg"
                munit4_pic.Image = mleeg.Image
                obj_munit4b.waarde = 0
                Lbl_mUNIT_4_WAARDE.Text = ""
                Lbl_mUNIT_4_WAARDE.Left = munit4_pic.Left
                Lbl_mUNIT_4_W_cop.Visible = False
                munit4_pic.Width = 32
                hsb_unit4_w_cop.Visible = False
                Lbl_mUNIT_4_WAARDE.Left = munit3_pic.Left
                fra_unit4_kw.Visible = False

                ' Setting Value to 0 after the range 0..100 keeps the disabled bar at a valid
                ' resting position for the next mode switch.
                With hsb_unit4_w
                    .Minimum = 0
                    .Maximum = 100
                    .Value = 0
                    .Enabled = False
                    .Dock = DockStyle.Bottom
                End With

        End Select

    End Sub

    ''' <summary>
    ''' Runs when the user moves the unit 4 bar. The same tenths value is written to both temp and
    ''' waarde whatever the mode, so each unit object always holds the latest bar position.
    ''' </summary>
    Private Sub hsb_unit4_w_Scroll(sender As System.Object, e As System.Windows.Forms.ScrollEventArgs) Handles hsb_unit4_w.Scroll
        obj_munit4a.temp = hsb_unit4_w.Value / 10
        obj_munit4b.waarde = hsb_unit4_w.Value / 10

        ' Picks the label unit from the combo index, with the same mapping the selection handler
        ' uses. Index 6 and no selection leave the label unchanged.
        Select Case Cbo_unit4.SelectedIndex

            Case 0, 1, 5
                ' Index 5 shares the 'C suffix with indexes 0 and 1. For example, a bar at 123
                ' shows 12.3 'C.
                Lbl_mUNIT_4_WAARDE.Text = (hsb_unit4_w.Value / 10) & " 'C"

            Case 2, 3
                Lbl_mUNIT_4_WAARDE.Text = (hsb_unit4_w.Value / 10) & " g/kg"

            Case 4
                Lbl_mUNIT_4_WAARDE.Text = (hsb_unit4_w.Value / 10) & " mB"

        End Select

    End Sub

    ''' <summary>
    ''' Does the same for unit 5 as the unit 4 handler does for unit 4, with the same ranges,
    ''' defaults and label units for each index, but using the unit 5 controls and objects.
    ''' </summary>
    Private Sub Cbo_unit5_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles Cbo_unit5.SelectedIndexChanged

        Select Case Cbo_unit5.SelectedIndex
            Case 0
                obj_munit5b.status = "koelen"
                munit5_pic.Image = mkoelen.Image
                hsb_unit5_w.Enabled = True
                hsb_unit5_w.Minimum = -40
                hsb_unit5_w.Maximum = 0
                hsb_unit5_w.SmallChange = 1
                hsb_unit5_w.LargeChange = 10
                hsb_unit5_w.Value = -10
                obj_munit5b.waarde = hsb_unit5_w.Value / 10
                Lbl_mUNIT_5_WAARDE.Text = obj_munit5b.waarde & " 'C"
                Lbl_mUNIT_5_WAARDE.Left = munit5_pic.Left
                Lbl_mUNIT_5_W_cop.Visible = False
                munit5_pic.Width = 32
                hsb_unit5_w.Dock = DockStyle.Bottom
                hsb_unit5_w_cop.Visible = False
                Lbl_mUNIT_5_WAARDE.Left = munit5_pic.Left
                fra_unit5_kw.Visible = False

            Case 1
                obj_munit5b.status = "verwarmen"
                munit5_pic.Image = mverwarmen.Image
                hsb_unit5_w.Enabled = True
                hsb_unit5_w.Minimum = 0
                hsb_unit5_w.Maximum = 50
                hsb_unit5_w.SmallChange = 1
                hsb_unit5_w.LargeChange = 10
                hsb_unit5_w.Value = 20
                obj_munit5b.waarde = hsb_unit5_w.Value / 10
                Lbl_mUNIT_5_WAARDE.Text = obj_munit5b.waarde & " 'C"
                Lbl_mUNIT_5_WAARDE.Left = munit5_pic.Left
                Lbl_mUNIT_5_W_cop.Visible = False
                munit5_pic.Width = 32
                hsb_unit5_w.Dock = DockStyle.Bottom
                hsb_unit5_w_cop.Visible = False
                Lbl_mUNIT_5_WAARDE.Left = munit5_pic.Left
                fra_unit5_kw.Visible = False

            Case 2, 3

                obj_munit5b.status = "bevochtigen"
                munit5_pic.Image = mbevochtigen.Image
                hsb_unit5_w.Enabled = True
                hsb_unit5_w.Minimum = 0
                hsb_unit5_w.Maximum = 50
                hsb_unit5_w.SmallChange = 1
                hsb_unit5_w.LargeChange = 10
                hsb_unit5_w.Value = 1
                obj_munit5b.waarde = hsb_unit5_w.Value / 10
                Lbl_mUNIT_5_WAARDE.Text = obj_munit5b.waarde & " g/kg"
                Lbl_mUNIT_5_WAARDE.Left = munit5_pic.Left
                Lbl_mUNIT_5_W_cop.Visible = False
                munit5_pic.Width = 32
                hsb_unit5_w.Dock = DockStyle.Bottom
                hsb_unit5_w_cop.Visible = False
                Lbl_mUNIT_5_WAARDE.Left = munit5_pic.Left
                fra_unit5_kw.Visible = False

            Case 4
                obj_munit5b.status = "ventilator"
                munit5_pic.Image = mventilator.Image
                hsb_unit5_w.Enabled = True
                hsb_unit5_w.Minimum = -200
                hsb_unit5_w.Maximum = 200
                hsb_unit5_w.SmallChange = 1
                hsb_unit5_w.LargeChange = 10
                hsb_unit5_w.Value = 5
                obj_munit5b.waarde = hsb_unit5_w.Value / 10
                Lbl_mUNIT_5_WAARDE.Text = obj_munit5b.waarde & " mB"
                Lbl_mUNIT_5_WAARDE.Left = munit5_pic.Left
                Lbl_mUNIT_5_W_cop.Visible = False
                munit5_pic.Width = 32
                hsb_unit5_w.Dock = DockStyle.Bottom
                hsb_unit5_w_cop.Visible = False
                Lbl_mUNIT_5_WAARDE.Left = munit5_pic.Left
                fra_unit5_kw.Visible = False

            Case 5
                obj_munit5b.status = "warmtepomp"
                fra_unit5_kw.Visible = True
                hsb_unit5_w_cop.Visible = True
                Lbl_mUNIT_5_WAARDE.Left = 1
                Lbl_mUNIT_5_W_cop.Visible = True

                munit5_pic.Image = warmtepomp.Image
                munit5_pic.Width = 64
                ' Centres the 64-wide picture in munit5 from half the container width minus half
                ' the picture width.
                munit5_pic.Left = 0.5 * munit5.Width - 0.5 * munit5_pic.Width

                With hsb_unit5_w
                    .Enabled = True
                    .Visible = True
                    .SmallChange = 1
                    .LargeChange = 10
                    .Dock = DockStyle.None
                    .Width = 40
                    .Minimum = 50
                    .Maximum = 300
                    .Value = 50
                    Lbl_mUNIT_5_WAARDE.Text = (.Value / 10) & "C"
                End With

                ' The label text assigned inside the With block is replaced here, so the shown
                ' text is temp followed by " 'C", for example 5 'C.
                obj_munit5a.temp = hsb_unit5_w.Value / 10
                Lbl_mUNIT_5_WAARDE.Text = obj_munit5a.temp & " 'C"


            ' Only the picture width is reset here. The label position and picture Left keep
            ' whatever an earlier mode left them at.
            Case 6
                obj_munit5b.status = "leeg"
                Lbl_mUNIT_5_W_cop.Visible = False
                munit5_pic.Image = mleeg.Image
                obj_munit5b.waarde = 0
                Lbl_mUNIT_5_WAARDE.Text = ""
                munit5_pic.Width = 32
                hsb_unit5_w_cop.Visible = False
                fra_unit5_kw.Visible = False

                With hsb_unit5_w
                    .Minimum = 0
                    .Maximum = 100
                    .Value = 0
                    .Enabled = False
                    .Dock = DockStyle.Bottom
                End With

        End Select

    End Sub

    ''' <summary>
    ''' Mirrors the unit 4 Scroll handler: both unit objects get Value / 10, then the label suffix
    ''' follows the combo index.
    ''' </summary>
    Private Sub hsb_unit5_w_Scroll(sender As System.Object, e As System.Windows.Forms.ScrollEventArgs) Handles hsb_unit5_w.Scroll
        obj_munit5a.temp = hsb_unit5_w.Value / 10

        obj_munit5b.waarde = hsb_unit5_w.Value / 10
        Select Case Cbo_unit5.SelectedIndex

            Case 0, 1, 5
                Lbl_mUNIT_5_WAARDE.Text = (hsb_unit5_w.Value / 10) & " 'C"

            Case 2, 3
                Lbl_mUNIT_5_WAARDE.Text = (hsb_unit5_w.Value / 10) & " g/kg"

            Case 4
                Lbl_mUNIT_5_WAARDE.Text = (hsb_unit5_w.Value / 10) & " mB"

        End Select
    End Sub


End Class
