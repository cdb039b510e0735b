' Event handlers for the form's menus, list boxes, buttons and checked list boxes. Menu items 2 to
' 21 open the credits, manual, reading and disclaimer routines. List-box picks append rows to the
' tillage_info and op_info grids, reading values from arrays shared across the class that are
' indexed from 1. Operation arrays hold three groups back to back, with offsets n_ops_h and
' n_ops_f. Buttons remove the last entered row, add to a transport total, restart the application,
' or start the calculations calculate_draft, control2, energy_calc and vuelta.
Partial Public Class all_forms
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Shows three paragraphs of licence and warranty text in one message box, separated by CR-LF
    ''' pairs. It is reached from menu items 5, 9, 13, 17 and 21.
    ''' </summary>
    Private Sub show_disclaimer()
        MessageBox.Show("Copyright ©2020. Jane Q. Doe.  All Rights Reserved. Permission to use, copy, modify, and distribute this software and its documentation for educational, research, and not-for-profit purposes, without fee and without a signed licensing agreement, is hereby granted, provided that the above copyright notice, this paragraph and the following two paragraphs appear in all copies, modifications, and distributions" & vbCrLf &
            "IN NO EVENT SHALL THE AUTHOR BE LIABLE TO ANY PARTY FOR DIRECT, INDIRECT, SPECIAL, INCIDENTAL, OR CONSEQUENTIAL DAMAGES, INCLUDING LOST PROFITS, ARISING OUT OF THE USE OF THIS SOFTWARE AND ITS DOCUMENTATION, EVEN IF THE AUTHOR HAS BEEN ADVISED OF THE POSSIBILITY OF SUCH DAMAGE." & vbCrLf &
            "THE AUTHOR SPECIFICALLY DISCLAIMS ANY WARRANTIES, INCLUDING, BUT NOT LIMITED TO, THE IMPLIED WARRANTIES OF MERCHANTABILITY AND FITNESS FOR A PARTICULAR PURPOSE. THE SOFTWARE AND ACCOMPANYING DOCUMENTATION, IF ANY, PROVIDED HEREUNDER IS PROVIDED AS IS. THE AUTHOR HAS NO OBLIGATION TO PROVIDE MAINTENANCE, SUPPORT, UPDATES, ENHANCEMENTS, OR MODIFICATIONS." & vbCrLf)
    End Sub
    ''' <summary>
    ''' Menu items 2 to 21 repeat a cycle of four: credits, manual, reading, disclaimer. Item n
    ''' therefore calls the same routine as item n+4, so a change to one group of handlers usually
    ''' belongs in all five groups.
    ''' </summary>
    Private Sub ToolStripMenuItem2_Click(sender As Object, e As EventArgs) Handles ToolStripMenuItem2.Click
        show_credits()
    End Sub
    Private Sub ToolStripMenuItem3_Click(sender As Object, e As EventArgs) Handles ToolStripMenuItem3.Click
        show_manual()
    End Sub

    Private Sub ToolStripMenuItem4_Click(sender As Object, e As EventArgs) Handles ToolStripMenuItem4.Click
        show_reading()
    End Sub

    Private Sub ToolStripMenuItem5_Click(sender As Object, e As EventArgs) Handles ToolStripMenuItem5.Click
        show_disclaimer()
    End Sub

    Private Sub ToolStripMenuItem6_Click(sender As Object, e As EventArgs) Handles ToolStripMenuItem6.Click
        show_credits()
    End Sub

    Private Sub ToolStripMenuItem7_Click(sender As Object, e As EventArgs) Handles ToolStripMenuItem7.Click
        show_manual()
    End Sub

    Private Sub ToolStripMenuItem8_Click(sender As Object, e As EventArgs) Handles ToolStripMenuItem8.Click
        show_reading()
    End Sub

    Private Sub ToolStripMenuItem9_Click(sender As Object, e As EventArgs) Handles ToolStripMenuItem9.Click
        show_disclaimer()
    End Sub

    Private Sub ToolStripMenuItem10_Click(sender As Object, e As EventArgs) Handles ToolStripMenuItem10.Click
        show_credits()
    End Sub

    Private Sub ToolStripMenuItem11_Click(sender As Object, e As EventArgs) Handles ToolStripMenuItem11.Click
        show_manual()
    End Sub

    Private Sub ToolStripMenuItem12_Click(sender As Object, e As EventArgs) Handles ToolStripMenuItem12.Click
        show_reading()
    End Sub

    Private Sub ToolStripMenuItem13_Click(sender As Object, e As EventArgs) Handles ToolStripMenuItem13.Click
        show_disclaimer()
    End Sub

    Private Sub ToolStripMenuItem14_Click(sender As Object, e As EventArgs) Handles ToolStripMenuItem14.Click
        show_credits()
    End Sub

    Private Sub ToolStripMenuItem15_Click(sender As Object, e As EventArgs) Handles ToolStripMenuItem15.Click
        show_manual()
    End Sub

    Private Sub ToolStripMenuItem16_Click(sender As Object, e As EventArgs) Handles ToolStripMenuItem16.Click
        show_reading()
    End Sub

    Private Sub ToolStripMenuItem17_Click(sender As Object, e As EventArgs) Handles ToolStripMenuItem17.Click
        show_disclaimer()
    End Sub

    Private Sub ToolStripMenuItem18_Click(sender As Object, e As EventArgs) Handles ToolStripMenuItem18.Click
        show_credits()
    End Sub

    Private Sub ToolStripMenuItem19_Click(sender As Object, e As EventArgs) Handles ToolStripMenuItem19.Click
        show_manual()
    End Sub

    Private Sub ToolStripMenuItem20_Click(sender As Object, e As EventArgs) Handles ToolStripMenuItem20.Click
        show_reading()
    End Sub

    Private Sub ToolStripMenuItem21_Click(sender As Object, e As EventArgs) Handles ToolStripMenuItem21.Click
        show_disclaimer()
    End Sub

    Private Sub ListBox4_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ListBox4.SelectedIndexChanged
        ' SelectedIndex is -1 when nothing is selected. ClearSelected below raises this event
        ' again, and this check keeps that second call from adding a row.
        If ListBox4.SelectedIndex <> -1 Then                    'select tillage implement depth info and is not cleared
            Dim spacing_s As String
            ' The list is 0-based and the arrays are read from 1, so list index 0 uses spacing(1).
            ' A spacing of exactly 100 is shown as "NR". For example, 100 gives "NR" and 30 gives
            ' "30".
            If spacing(ListBox4.SelectedIndex + 1) = 100 Then
                spacing_s = "NR"
            Else
                spacing_s = CStr(spacing(ListBox4.SelectedIndex + 1))
            End If
            ' Columns are the implement name, the value of uno, the depth as text and the spacing
            ' text. The same implement can be added many times.
            tillage_info.Rows.Add(ListBox4.SelectedItem, uno, CStr(depth(ListBox4.SelectedIndex + 1)), spacing_s) 'add the implement info to datagridview
            ' With the selection cleared, picking the same implement again counts as a change and
            ' adds another row.
            ListBox4.ClearSelected()                            'clear the selected indez
        End If
    End Sub
    Private Sub ListBox6_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ListBox6.SelectedIndexChanged
        If ListBox6.SelectedIndex <> -1 Then
            ' The operation arrays start with ListBox8's entries at offset 0, then ListBox6's
            ' after n_ops_h entries, then ListBox5's after n_ops_h + n_ops_f. For example, n_ops_h
            ' = 4 and selected index 2 give num = 7.
            Dim num As Integer = n_ops_h + ListBox6.SelectedIndex + 1
            Dim rate_herb As String
            ' The rate cell is blank when speed_op is 0 and "NR" otherwise. This list is not
            ' cleared after adding, so clicking the item that is already selected adds nothing
            ' until another item is picked.
            If speed_op(num) = 0 Then
                rate_herb = ""
            Else
                rate_herb = "NR"
            End If
            op_info.Rows.Add(ListBox6.SelectedItem, uno, CStr(width_op(num)), rate_herb)
        End If
    End Sub
    Private Sub ListBox5_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ListBox5.SelectedIndexChanged
        If ListBox5.SelectedIndex <> -1 Then
            ' This offset skips both earlier groups. For example, n_ops_h = 4, n_ops_f = 3 and
            ' selected index 0 give num = 8.
            Dim num As Integer = n_ops_h + n_ops_f + ListBox5.SelectedIndex + 1
            Dim rate_herb As String
            If speed_op(num) = 0 Then
                rate_herb = ""
            Else
                rate_herb = "NR"
            End If
            op_info.Rows.Add(ListBox5.SelectedItem, uno, CStr(width_op(num)), rate_herb)
        End If
    End Sub
    Private Sub ListBox8_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ListBox8.SelectedIndexChanged
        If ListBox8.SelectedIndex <> -1 Then
            ' This list also copies the picked item into ListBox2. That copy is not undone when
            ' the grid row is removed.
            ListBox2.Items.Add(ListBox8.SelectedItem)
            Dim rate_herb As String
            ' These are the first group's entries, so no offset is added beyond the 1-based shift.
            If speed_op(ListBox8.SelectedIndex + 1) = 0 Then
                rate_herb = ""
            Else
                rate_herb = "NR"
            End If
            op_info.Rows.Add(ListBox8.SelectedItem, uno, CStr(width_op(ListBox8.SelectedIndex + 1)), rate_herb)
        End If
    End Sub
    Private Sub Button22_Click(sender As Object, e As EventArgs) Handles Button22.Click
        ' This removes index RowCount - 2, skipping the grid's last row, which suits a grid whose
        ' last row is the blank new-row entry. With 3 rows, a = 2 and row 1 goes. With 1 row,
        ' nothing is removed.
        Dim a As Integer = op_info.RowCount - 1
        If a >= 1 Then
            op_info.Rows.RemoveAt(a - 1)
        End If
    End Sub
    Private Sub Button21_Click(sender As Object, e As EventArgs) Handles Button21.Click
        ' This works like the operations grid removal, here on the tillage grid: the row above the
        ' last one is removed, and a single-row grid is left alone.
        Dim a As Integer = tillage_info.RowCount - 1
        If a >= 1 Then
            tillage_info.Rows.RemoveAt(a - 1)
        End If
    End Sub
    Private Sub Button20_Click(sender As Object, e As EventArgs) Handles Button20.Click
        ' This adds amount times distance to the running total. For example, 5 × 20 adds 100. The
        ' total keeps growing over repeated clicks, and the control's Maximum is the largest Decimal.
        transport_input_nad.Value += (transport_input_amount_nad.Value * transport_input_distance_nad.Value)
    End Sub
    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click      'restart button
        ' Restarting starts a new instance of the application and closes this one, so every entry
        ' and result is lost. Buttons 4, 10 and 15 all do this.
        Application.Restart()
    End Sub
    Private Sub Button10_Click(sender As Object, e As EventArgs) Handles Button10.Click    'restart button
        Application.Restart()
    End Sub
    Private Sub Button15_Click(sender As Object, e As EventArgs) Handles Button15.Click    'restart button
        Application.Restart()
    End Sub
    Private Sub Button13_Click(sender As Object, e As EventArgs) Handles Button13.Click
        vuelta()
    End Sub
    Private Sub Button8_Click(sender As Object, e As EventArgs) Handles Button8.Click
        ' A row count above 1 means at least one implement row besides the last. Otherwise
        ' calculate_draft is skipped, but control2 runs either way.
        If tillage_info.RowCount > 1 Then
            calculate_draft()
        End If
        control2()
    End Sub
    Private Sub Button16_Click(sender As Object, e As EventArgs) Handles Button16.Click
        ' The energy figures are computed before switching to the fifth tab (index 4), so that tab
        ' opens on current results.
        energy_calc()
        Me.TabControl1.SelectedIndex = 4
    End Sub
    Private Sub desal_clb_SelectedIndexChanged(sender As Object, e As EventArgs) Handles desal_clb.SelectedIndexChanged
        ' This makes the list act like radio buttons: the selected item is checked and every other
        ' item is unchecked. If SelectedIndex is -1, no index matches and all items end up
        ' unchecked.
        Dim selected_item = desal_clb.SelectedIndex
        Dim a As Integer
        For a = 0 To desal_clb.Items.Count - 1
            If a <> selected_item Then
                desal_clb.SetItemChecked(a, False)
            Else
                desal_clb.SetItemChecked(selected_item, True)
            End If
        Next

    End Sub
    Private Sub motor_clb_SelectedIndexChanged(sender As Object, e As EventArgs) Handles motor_clb.SelectedIndexChanged
        ' This uses the same single-check loop as desal_clb, applied to the motor list.
        Dim selected_item = motor_clb.SelectedIndex
        Dim a As Integer
        For a = 0 To motor_clb.Items.Count - 1
            If a <> selected_item Then
                motor_clb.SetItemChecked(a, False)
            Else
                motor_clb.SetItemChecked(selected_item, True)
            End If
        Next
    End Sub
    Private Sub tractor_clb_SelectedIndexChanged(sender As Object, e As EventArgs) Handles tractor_clb.SelectedIndexChanged
        ' This uses the same single-check loop, applied to the tractor list.
        Dim selected_item = tractor_clb.SelectedIndex
        Dim a As Integer
        For a = 0 To tractor_clb.Items.Count - 1
            If a <> selected_item Then
                tractor_clb.SetItemChecked(a, False)
            Else
                tractor_clb.SetItemChecked(selected_item, True)
            End If
        Next
    End Sub
    Private Sub fuel_clb_SelectedIndexChanged(sender As Object, e As EventArgs) Handles fuel_clb.SelectedIndexChanged
        ' This uses the same single-check loop, applied to the fuel list.
        Dim selected_item = fuel_clb.SelectedIndex
        Dim a As Integer
        For a = 0 To fuel_clb.Items.Count - 1
            If a <> selected_item Then
                fuel_clb.SetItemChecked(a, False)
            Else
                fuel_clb.SetItemChecked(selected_item, True)
            End If
        Next
    End Sub
    Private Sub soil_type_clb_SelectedIndexChanged(sender As Object, e As EventArgs) Handles soil_type_clb.SelectedIndexChanged
        ' This uses the same single-check loop, applied to the soil type list.
        Dim selected_item = soil_type_clb.SelectedIndex
        Dim a As Integer
        For a = 0 To soil_type_clb.Items.Count - 1
            If a <> selected_item Then
                soil_type_clb.SetItemChecked(a, False)
            Else
                soil_type_clb.SetItemChecked(selected_item, True)
            End If
        Next
        ' The stored soil type is 1-based, so the first item gives 1 and no selection gives 0.
        i_soil_type = soil_type_clb.SelectedIndex + 1
    End Sub

End Class
