' Computes per-hectare energy and labour for field operations listed in two grids, and handles a
' few form buttons and a sowing checklist. calculate_draft reads tillage_info rows and
' calculate_rotary reads op_info rows; each matches a row's name to a 1-based parameter array,
' then adds a fuel term and an indirect machinery term to per-crop totals. Both write the shared
' fields MFC, mass_implement, life_implement and e_per_ha_ind before reading them within the same
' row, and both add to labor_time. Picking a sowing item adds a row to tillage_info, which
' calculate_draft reads later.
Imports System.IO

Partial Public Class all_forms
    Inherits System.Windows.Forms.Form

    Public Sub calculate_draft()
        Dim i_tool, k, R1 As Integer
        Dim W2, v, xa, xb, xc, tractive_eff As Single
        Dim f_soil, dist_m As Single
        ' The loop stops one short of Rows.Count, so the grid's last row is never read.
        For i = 1 To (tillage_info.Rows.Count - 1)
            For j = 1 To (n_tools + n_sows)
                If tillage_info.Rows(i - 1).Cells(0).Value = name_tool(j) Then
                    ' If no name matches, i_tool keeps the value it held for the previous row.
                    i_tool = j
                    Exit For
                End If
            Next
            name_what(i_crop, i) = name_tool(i_tool)
            xa = a_par(i_tool)
            xb = b_par(i_tool)
            xc = c_par(i_tool)
            v = speed(i_tool)
            tractive_eff = txe(disturbed(i_tool) + 1)
            R1 = Val(tillage_info.Rows(i - 1).Cells(1).Value)
            W2 = tillage_info.Rows(i - 1).Cells(2).Value.ToString
            ' A distance of "NR" or zero becomes 100.
            If tillage_info.Rows(i - 1).Cells(3).Value.ToString = "NR" Then
                dist_m = 0.0
            Else
                dist_m = tillage_info.Rows(i - 1).Cells(3).Value.ToString
            End If
            If dist_m = 0 Then dist_m = 100.0
            ' Soil types 1, 3, 5 and 7 give k = 3, 2, 1 and 0, and an even type such as 2 gives
            ' the same k as the odd type below it.
            k = Int((7 - i_soil_type + 1) / 2)
            f_soil = f_till(i_tool, k)
            ' The draft per row is W2 times the soil factor times a quadratic in speed, divided by
            ' dist_m and tractive efficiency, then multiplied by the pass count R1.
            draft(i_crop, i) = (W2 * f_soil * (xa + xb * v + xc * v ^ 2)) / dist_m / tractive_eff * ratio_e_fuel_e_used / 0.83 * R1
            w = width_t(i_tool)
            ' For example, a width of 3 and a speed of 8 give MFC = 2.4, and the indirect term
            ' below divides by this value.
            MFC = w * v / 10
            mass_implement = mass(i_tool)
            life_implement = life(i_tool)
            ' The pass count R1 multiplies this indirect term, as it does the draft term added
            ' with it.
            e_per_ha_ind = (mass_tractor * REM_tractor / life_tractor / MFC + mass_implement * REM_implement / life_implement / MFC) * R1

            ' Each pass adds 1/MFC to labour time.
            labor_time(i_crop) = labor_time(i_crop) + (1 / MFC) * R1
            ' Only "sowing" tools go to e_planting, and every other type goes to e_tillage.
            If op_type(i_tool) = "sowing" Then
                e_planting(i_crop) = e_planting(i_crop) + draft(i_crop, i) + e_per_ha_ind
            Else
                e_tillage(i_crop) = e_tillage(i_crop) + draft(i_crop, i) + e_per_ha_ind
            End If
        Next
    End Sub

    Public Sub calculate_rotary()

        Dim draft_imp As Single, j_imp, n_rep As Integer
        Dim theoric_field_capacity As Single
        Dim fuel_rotary, yield_operation As Single
        Dim f_o, f_dr, f_mot, v, area_ha, eff_field, wm2 As Single
        For i = 1 To (Me.op_info.Rows.Count - 1)
            For j = 1 To (n_ops)
                If Me.op_info.Rows(i - 1).Cells(0).Value = name_op(j) Then
                    j_imp = j
                    Exit For
                End If
            Next
            name_what(i_cropb, i) = name_op(j_imp)
            f_o = a_op(j_imp) : f_dr = b_op(j_imp) : f_mot = c_op(j_imp) : v = speed_op(j_imp) : draft_imp = draft_op(j_imp) : area_ha = Me.op_info.Rows(i - 1).Cells(2).Value.ToString : n_rep = Me.op_info.Rows(i - 1).Cells(1).Value.ToString : eff_field = eff_op(j_imp)
            ' Only operations 8 and 10 rescale the crop yield with the dmhb, hib and dmrb factors.
            If j_imp = 8 Or j_imp = 10 Then
                yield_operation = yb(i_cropb) * dmhb(i_cropb) * (100 - hib(i_cropb)) / hib(i_cropb) / dmrb(i_cropb)
            Else
                yield_operation = yb(i_cropb)
            End If
            ' With zero speed, wm2 is read directly from the row's fourth cell instead of being
            ' computed.
            If v > 0 Then
                wm2 = yield_operation * v * area_ha / 10000
            Else
                wm2 = Me.op_info.Rows(i - 1).Cells(3).Value
            End If

            theoric_field_capacity = yield_operation / 1000 / wm2
            fuel_rotary = (f_o + f_dr * area_ha + f_mot * wm2) * theoric_field_capacity * 3.6 / eff_field * 100 * n_rep * ratio_e_fuel_e_used / 0.9 + draft_imp * n_rep
            ' MFC is the reciprocal of the capacity, so dividing by MFC in the indirect term
            ' multiplies by capacity.
            MFC = 1 / theoric_field_capacity
            mass_implement = mass_op(j_imp)
            life_implement = life_op(j_imp)
            ' xf scales only the tractor share of the indirect term.
            xf = tractor_use(j_imp)
            e_per_ha_ind = (xf * mass_tractor * REM_tractor / life_tractor / MFC + mass_implement * REM_implement / life_implement / MFC) * n_rep
            ' Only the fuel term is stored per row, without e_per_ha_ind.
            e_other_op(i_cropb, i) = fuel_rotary
            ' An operation type other than these three adds nothing to any energy total.
            If op_type_op(j_imp) = "fertilizer" Then e_fertilizer_ap(i_cropb) = e_fertilizer_ap(i_cropb) + fuel_rotary + e_per_ha_ind
            If op_type_op(j_imp) = "pesticide" Then e_pesticide_ap(i_cropb) = e_pesticide_ap(i_cropb) + fuel_rotary + e_per_ha_ind
            If op_type_op(j_imp) = "harvest" Then e_harvest(i_cropb) = e_harvest(i_cropb) + fuel_rotary + e_per_ha_ind
            labor_time(i_cropb) = labor_time(i_cropb) + theoric_field_capacity * n_rep
        Next
    End Sub

    Private Sub sowing_clb_SelectedIndexChanged(sender As Object, e As EventArgs) Handles sowing_clb.SelectedIndexChanged
        Dim i_sowch, i_sow As Integer
        i_sowch = sowing_clb.SelectedIndex
        ' Unchecking every other item makes the list act as a single choice.
        For i_sow = 0 To sowing_clb.Items.Count - 1
            If i_sow <> i_sowch Then
                sowing_clb.SetItemChecked(i_sow, False)
            Else
                sowing_clb.SetItemChecked(i_sowch, True)
            End If
        Next
        ' Sowing tools follow the n_tools tillage tools in the 1-based arrays. Depth fills the
        ' cell that calculate_draft reads as W2, and spacing fills the cell it reads as dist_m.
        If sowing_clb.SelectedItem <> "" Then tillage_info.Rows.Add(sowing_clb.SelectedItem, uno, CStr(depth(n_tools + sowing_clb.SelectedIndex + 1)), CStr(spacing(n_tools + sowing_clb.SelectedIndex + 1)))
    End Sub

    Private Sub Button19_Click(sender As Object, e As EventArgs) Handles Button19.Click
        End
    End Sub

    Public Function Min(ByVal ZZ1 As Single, ByVal ZZ2 As Single) As Single
        If ZZ1 < ZZ2 Then Min = ZZ1 Else Min = ZZ2
    End Function

    Public Function Max(ByVal ZZ1 As Single, ByVal ZZ2 As Single) As Single
        If ZZ1 < ZZ2 Then Max = ZZ2 Else Max = ZZ1
    End Function

    Private Sub Button17_Click(sender As Object, e As EventArgs) Handles Button17.Click
        ' open the file that contains the results
        Dim txt As TextBox
        Dim frm As Form
        txt = New TextBox
        txt.Multiline = True
        txt.ScrollBars = ScrollBars.Vertical
        txt.Dock = DockStyle.Fill
        ' create new form
        frm = New Form
        ' add text box to form
        frm.Controls.Add(txt)
        ' write contents of the file to textbox
        Dim results_file As String = CurDir() & "\results.txt"
        Dim sr As StreamReader
        ' The StreamReader constructor throws if results.txt is missing from the current
        ' directory.
        sr = New StreamReader(results_file)
        txt.Text = sr.ReadToEnd
        sr.Close()
        sr.Dispose()
        ' assign form caption as file name
        frm.Text = Path.GetFileName(results_file)
        frm.Show()
        txt.Focus()
        ' Moves the caret to the end of the text.
        txt.Select(txt.Text.Length, 0)
    End Sub

    Private Sub Button18_Click(sender As Object, e As EventArgs) Handles Button18.Click
        Application.Restart()
    End Sub
End Class
