' Turns the crop rotation entered on the form into an energy balance. Button1_Click copies
' catalogue parameters for each chosen crop into the b-suffixed arrays and adds a Crop_info row.
' Button2_Click reads Crop_info back, computes each crop's nutrient and energy export and its
' burning flag, and then calls control. energy_calc combines those arrays with the materials_dgv
' inputs into per-crop and rotation-average input and output energy, which it writes to
' result_dgv, result3_dgv and results.txt. All arrays are indexed from 1 by rotation position, and
' Crop_info rows, ListBox2 items and materials_dgv rows must stay in the same order, because row i
' - 1 is read for crop i.
Imports System.Math
Imports System.IO


Partial Public Class all_forms
    Inherits Form

#Region "Procedures"
    ''' <summary>
    ''' Reads the irrigation settings, then for each rotation crop computes irrigation, fertilizer,
    ''' pesticide, seed, labor and transport energy from materials_dgv. It adds these to the energy
    ''' terms already held in the class arrays (planting, tillage, harvest, drying, application,
    ''' transport and export) and reports each crop in both grids and the text file. The same pass
    ''' folds every crop into slot n_rotation + 1, which is reported last as the rotation average.
    ''' </summary>
    Private Sub energy_calc()
        Dim e_input_tot(20), e_output_tot(20), ei_irrig As Single
        Dim h_op_irrig, eff_motor As Single
        Dim cw As Single
        Dim eff_pump, pump_depth As Single
        Dim i_crop, n_rot As Integer
        Dim sum_n_rot As Integer
        Dim e_input(20) As Single
        Dim r_field(20) As Single
        Dim e_input_per_yield As Single
        Dim row() As String
        Dim rowa() As String
        ' Label for the average row in both grids and in the file.
        Dim name_average As String = vs(89)

        ' Read even when irrigation is off; they only reach the result through the irrigated
        ' branch below.
        pump_depth = pump_depth_nad.Value
        ' The control holds a percentage, so 70 becomes 0.7.
        eff_pump = Eff_pump_nad.Value / 100
        ' When irrigation is off, these locals keep their default of zero. That is harmless
        ' because the per-crop loop then sets irrigation energy to 0 without dividing by eff_motor
        ' * eff_pump.
        If irrig_cb.Checked = True Then
            If motor_clb.SelectedIndex = 0 Then
                eff_motor = eff_motor_electric
            Else
                eff_motor = eff_motor_diesel
            End If


            ' Index 0 gives cw = 0, so no per-volume extra energy is added; any index above 1
            ' takes cw_sea_water.
            If desal_clb.SelectedIndex = 0 Then
                cw = 0
            ElseIf desal_clb.SelectedIndex = 1 Then
                cw = cw_brackish
            Else
                cw = cw_sea_water
            End If

            ' Index 3 takes ei_surface with h_op_irrig = 0, leaving only pump depth as head.
            ' Indexes 2 and 0 take the pivot and drip constants, and every other index, including
            ' 1 and -1 for no selection, falls to the sprinkler constants.
            If irrig_type_clb.SelectedIndex = 3 Then
                ei_irrig = ei_surface
                h_op_irrig = 0
            ElseIf irrig_type_clb.SelectedIndex = 2 Then
                h_op_irrig = h_op_pivot
                ei_irrig = ei_pivot
            ElseIf irrig_type_clb.SelectedIndex = 0 Then
                h_op_irrig = h_op_drip
                ei_irrig = ei_drip
            Else
                h_op_irrig = h_op_sprinkler
                ei_irrig = ei_sprinkler
            End If

        End If

        ' The weight total must be known before the main loop, because every crop's share is its
        ' own Crop_info column 1 value divided by this total.
        sum_n_rot = 0
        For i_crop = 1 To n_rotation
            n_rot = Crop_info.Item(1, i_crop - 1).Value
            sum_n_rot = sum_n_rot + n_rot
        Next
        ' The file is created in the current directory and replaced on each run; Using closes it
        ' even if a calculation below throws.
        Using writer As New StreamWriter(CurDir() & "\results.txt")

            ' Header: a fixed title line, then the vs(8) label with today's long date, then the
            ' vs(9) heading.
            ahora = DateTime.Now.ToLongDateString()
            nada = "CropEBal"
            writer.WriteLine(nada)
            writer.WriteLine("")
            nada = vs(8) & "  " & ahora
            writer.WriteLine(nada)
            writer.WriteLine("")
            writer.WriteLine("")
            writer.WriteLine("*** " & vs(9))
            writer.WriteLine("")
            ' Lists each crop with the yb yield read from Crop_info in Button2_Click.
            For i_crop = 1 To n_rotation
                writer.WriteLine(name_cropb(i_crop) & "  " & vs(10) & " " & yb(i_crop) & " " & vs(11))
            Next

            writer.WriteLine(vs(14) & "   " & soil_textures(i_soil_type))
            writer.WriteLine("")
            writer.WriteLine("")

            For i_crop = 1 To n_rotation

                n_rot = Crop_info.Item(1, i_crop - 1).Value

                ' Cell values are converted through their text, so every materials_dgv cell read
                ' here must hold a number; an empty cell cannot be converted.
                r_field(i_crop) = materials_dgv.Item(5, (i_crop - 1)).Value.ToString
                If irrig_cb.Checked = True Then
                    E_ind_var_irrig = cw * r_field(i_crop)
                    ' Pumping energy grows with r_field and with the head pump_depth + 1.2 *
                    ' h_op_irrig, and falls as the two efficiencies rise. Example: r_field 5000,
                    ' efficiencies 0.9 and 0.7, depth 50 and h_op_irrig 0 give 0.00981 * 5000 /
                    ' 0.63 * 50, about 3893, before ei_irrig and cw * 5000 are added.
                    e_input(i_crop) = 0.00981 * r_field(i_crop) / (eff_motor * eff_pump) * (pump_depth + 1.2 * h_op_irrig) + ei_irrig + E_ind_var_irrig
                Else
                    e_input(i_crop) = 0
                End If

                ' Column 1 holds the yield that later divides the total input to give
                ' e_input_per_yield.
                y(i_crop) = materials_dgv.Item(1, (i_crop - 1)).Value.ToString
                n_applied = materials_dgv.Item(2, (i_crop - 1)).Value.ToString
                p_applied = materials_dgv.Item(3, (i_crop - 1)).Value.ToString
                k_applied = materials_dgv.Item(4, (i_crop - 1)).Value.ToString
                ' Each applied amount is multiplied by its own coefficient. Example: n 100, p 30
                ' and k 50 give 100 * c_n + 30 * c_p + 50 * c_k.
                e_fertilizer(i_crop) = n_applied * c_n + p_applied * c_p + k_applied * c_k
                e_pesticide(i_crop) = materials_dgv.Item(6, (i_crop - 1)).Value.ToString * c_pesticide
                ' Seed energy is the product of columns 7 and 8.
                e_seed(i_crop) = materials_dgv.Item(7, (i_crop - 1)).Value.ToString * materials_dgv.Item(8, (i_crop - 1)).Value.ToString
                e_transport_input(i_crop) = materials_dgv.Item(11, (i_crop - 1)).Value.ToString * c_e_transport_road

                ' Labor energy multiplies columns 9 and 10; column 9 is also reused in the labor
                ' transport term below.
                e_labor(i_crop) = materials_dgv.Item(9, (i_crop - 1)).Value.ToString * materials_dgv.Item(10, (i_crop - 1)).Value.ToString
                e_other(i_crop) = 0
                ' Column 9 plus additional_labor is divided by 8 and doubled before the per-person
                ' factor and distance apply. Example: 10 + 6 = 16, and 16 / 8 * 2 = 4, so the term
                ' is 4 * c_e_person * distance_labor.
                e_transport_labor(i_crop) = (additional_labor(i_crop) + materials_dgv.Item(9, (i_crop - 1)).Value.ToString) / 8 * 2 * c_e_person * distance_labor(i_crop)

                ' The array order must match result_dgv's column order. Math.Round rounds halves
                ' to even, so 2.5 shows as 2, and Str puts a leading space before non-negative
                ' numbers.
                row = {name_cropb(i_crop),
                       Str(Round(e_input(i_crop))),
                       Str(Round(e_fertilizer(i_crop))),
                       Str(Round(e_fertilizer_ap(i_crop))),
                       Str(Round(e_seed(i_crop))),
                       Str(Round(e_planting(i_crop))),
                       Str(Round(e_tillage(i_crop))),
                       Str(Round(e_harvest(i_crop))),
                       Str(Round(e_pesticide_ap(i_crop))),
                       Str(Round(e_pesticide(i_crop))),
                       Str(Round(e_drying(i_crop)))}

                result_dgv.Rows.Add(row)

                ' The total also covers transport, labor, input transport and labor transport,
                ' which appear in result3_dgv rather than in the first grid row.
                e_input_tot(i_crop) = e_input(i_crop) + e_fertilizer(i_crop) + e_fertilizer_ap(i_crop) + e_seed(i_crop) + e_planting(i_crop) + e_tillage(i_crop) + e_harvest(i_crop) + e_pesticide_ap(i_crop) + e_pesticide(i_crop) + e_drying(i_crop) + e_transport(i_crop) + e_labor(i_crop) + e_transport_input(i_crop) + e_transport_labor(i_crop)
                e_output_tot(i_crop) = e_export_yield(i_crop) + e_export_res(i_crop)

                ' Efficiency is output over input; with Single operands, a zero input gives
                ' Infinity or NaN rather than an exception.
                e_efficiency = e_output_tot(i_crop) / e_input_tot(i_crop)
                e_input_per_yield = e_input_tot(i_crop) / y(i_crop)

                row = {name_cropb(i_crop),
                       Str(Round(e_transport(i_crop))),
                       Str(Round(e_labor(i_crop))),
                       Str(Round(e_transport_labor(i_crop))),
                       Str(Round(e_transport_input(i_crop))),
                       Str(Round(e_export_yield(i_crop))),
                       Str(Round(e_export_res(i_crop))),
                       Str(Round(e_input_tot(i_crop))),
                       Str(Round(e_output_tot(i_crop))),
                       Str(Round(e_efficiency, 1)), Str(Round(e_input_per_yield, 1))}


                result3_dgv.Rows.Add(row)

                ' Each crop's file block lists water, nutrients, each energy input with the
                ' vs(155) unit, the outputs, the input total and the efficiency.
                writer.WriteLine(name_cropb(i_crop))
                writer.WriteLine("")
                writer.WriteLine(vs(82) & "   " & r_field(i_crop))

                writer.WriteLine(vs(31) & "   " & n_applied)
                writer.WriteLine(vs(32) & "   " & p_applied)
                writer.WriteLine(vs(33) & "   " & k_applied)

                writer.WriteLine("")
                writer.WriteLine("")

                writer.WriteLine(vs(154))
                writer.WriteLine(vs(59) & "  " & Str(Round(e_input(i_crop))) & " " & vs(155))
                writer.WriteLine(vs(35) & " " & vs(139) & " " & Str(Round(e_fertilizer(i_crop))) & " " & vs(155))
                writer.WriteLine(vs(35) & " " & vs(140) & " " & Str(Round(e_fertilizer_ap(i_crop))) & " " & vs(155))
                writer.WriteLine(vs(102) & " " & Str(Round(e_seed(i_crop))) & " " & vs(155))
                writer.WriteLine(vs(108) & " " & Str(Round(e_planting(i_crop))) & " " & vs(155))
                writer.WriteLine(vs(28) & " " & Str(Round(e_tillage(i_crop))) & " " & vs(155))
                writer.WriteLine(vs(114) & " " & Str(Round(e_harvest(i_crop))) & " " & vs(155))
                writer.WriteLine(vs(113) & " " & vs(139) & " " & Str(Round(e_pesticide(i_crop))) & " " & vs(155))
                writer.WriteLine(vs(113) & " " & vs(140) & " " & Str(Round(e_pesticide_ap(i_crop))) & " " & vs(155))
                writer.WriteLine(vs(116) & " " & Str(Round(e_drying(i_crop))) & " " & vs(155))
                writer.WriteLine(vs(142) & " " & vs(114) & " " & Str(Round(e_transport(i_crop))) & " " & vs(155))
                writer.WriteLine(vs(144) & " " & Str(Round(e_labor(i_crop))) & " " & vs(155))
                writer.WriteLine(vs(142) & " " & vs(143) & Str(Round(e_transport_labor(i_crop))) & " " & vs(155))
                writer.WriteLine(vs(159) & " " & vs(143) & Str(Round(e_transport_input(i_crop))) & " " & vs(155))
                writer.WriteLine("")
                writer.WriteLine(vs(156) & " " & vs(145) & " " & vs(10) & " " & Str(Round(e_export_yield(i_crop))) & " " & vs(155))
                writer.WriteLine(vs(156) & " " & vs(145) & " " & vs(146) & " " & Str(Round(e_export_res(i_crop))) & " " & vs(155))
                writer.WriteLine(vs(156) & " " & vs(145) & " " & vs(147) & " " & Str(Round(e_output_tot(i_crop))) & " " & vs(155))
                writer.WriteLine(vs(156) & " " & vs(148) & " " & vs(147) & " " & Str(Round(e_input_tot(i_crop))) & " " & vs(155))
                writer.WriteLine("")

                writer.WriteLine(vs(157) & " " & Str(Round(e_efficiency, 1)))
                writer.WriteLine("")
                writer.WriteLine("")

                ' Slot n_rotation + 1 collects the rotation average. Each crop is weighted by
                ' its Crop_info column 1 value divided by the sum of those values. Example:
                ' weights 1 and 3 with fertilizer energy 4000 and 8000 give 4000*1/4 + 8000*3/4 =
                ' 7000.
                e_fertilizer(n_rotation + 1) = e_fertilizer(n_rotation + 1) + e_fertilizer(i_crop) * n_rot / sum_n_rot
                e_pesticide(n_rotation + 1) = e_pesticide(n_rotation + 1) + e_pesticide(i_crop) * n_rot / sum_n_rot
                e_input(n_rotation + 1) = e_input(n_rotation + 1) + e_input(i_crop) * n_rot / sum_n_rot
                e_fertilizer_ap(n_rotation + 1) = e_fertilizer_ap(n_rotation + 1) + e_fertilizer_ap(i_crop) * n_rot / sum_n_rot
                e_planting(n_rotation + 1) = e_planting(n_rotation + 1) + e_planting(i_crop) * n_rot / sum_n_rot
                e_tillage(n_rotation + 1) = e_tillage(n_rotation + 1) + e_tillage(i_crop) * n_rot / sum_n_rot
                e_harvest(n_rotation + 1) = e_harvest(n_rotation + 1) + e_harvest(i_crop) * n_rot / sum_n_rot
                e_pesticide_ap(n_rotation + 1) = e_pesticide_ap(n_rotation + 1) + e_pesticide_ap(i_crop) * n_rot / sum_n_rot
                e_drying(n_rotation + 1) = e_drying(n_rotation + 1) + e_drying(i_crop) * n_rot / sum_n_rot
                e_transport(n_rotation + 1) = e_transport(n_rotation + 1) + e_transport(i_crop) * n_rot / sum_n_rot
                e_transport_labor(n_rotation + 1) = e_transport_labor(n_rotation + 1) + e_transport_labor(i_crop) * n_rot / sum_n_rot
                e_transport_input(n_rotation + 1) = e_transport_input(n_rotation + 1) + e_transport_input(i_crop) * n_rot / sum_n_rot
                e_export_yield(n_rotation + 1) = e_export_yield(n_rotation + 1) + e_export_yield(i_crop) * n_rot / sum_n_rot
                e_export_res(n_rotation + 1) = e_export_res(n_rotation + 1) + e_export_res(i_crop) * n_rot / sum_n_rot
                e_output_tot(n_rotation + 1) = e_output_tot(n_rotation + 1) + e_output_tot(i_crop) * n_rot / sum_n_rot

                ' Each component and each total receive the same weight, so the averaged input
                ' total equals the sum of the averaged components.
                e_input_tot(n_rotation + 1) = e_input_tot(n_rotation + 1) + e_input_tot(i_crop) * n_rot / sum_n_rot
                e_labor(n_rotation + 1) = e_labor(n_rotation + 1) + e_labor(i_crop) * n_rot / sum_n_rot
                e_seed(n_rotation + 1) = e_seed(n_rotation + 1) + e_seed(i_crop) * n_rot / sum_n_rot

            Next
            ' i_crop is reused as the index of the average slot, so the report lines can mirror
            ' the per-crop ones.
            With Me
                i_crop = n_rotation + 1
                ' The average efficiency is the ratio of averaged output to averaged input, not
                ' the mean of per-crop ratios. Example: crops at 2000/1000 and 9000/3000 with
                ' equal weights give 5500/2000 = 2.75, not (2.0 + 3.0) / 2 = 2.5.
                e_efficiency = e_output_tot(i_crop) / e_input_tot(i_crop)
                rowa = {name_average,
                       Str(Round(e_input(i_crop))),
                       Str(Round(e_fertilizer(i_crop))),
                       Str(Round(e_fertilizer_ap(i_crop))),
                       Str(Round(e_seed(i_crop))),
                       Str(Round(e_planting(i_crop))),
                       Str(Round(e_tillage(i_crop))),
                       Str(Round(e_harvest(i_crop))),
                       Str(Round(e_pesticide_ap(i_crop))),
                       Str(Round(e_pesticide(i_crop))),
                       Str(Round(e_drying(i_crop)))}
                result_dgv.Rows.Add(rowa)
                rowa = {name_average,
                       Str(Round(e_transport(i_crop))),
                       Str(Round(e_labor(i_crop))),
                       Str(Round(e_transport_labor(i_crop))),
                       Str(Round(e_transport_input(i_crop))),
                       Str(Round(e_export_yield(i_crop))),
                       Str(Round(e_export_res(i_crop))),
                       Str(Round(e_input_tot(i_crop))),
                       Str(Round(e_output_tot(i_crop))),
                       Str(Round(e_efficiency, 1))}

                result3_dgv.Rows.Add(rowa)

                writer.WriteLine(name_average)
                writer.WriteLine("")
                ' Average lines add "/" and vs(158) after the vs(155) unit.
                writer.WriteLine(vs(59) & "  " & Str(Round(e_input(i_crop))) & " " & vs(155) & "/" & vs(158))
                writer.WriteLine(vs(35) & " " & vs(139) & " " & Str(Round(e_fertilizer(i_crop))) & " " & vs(155) & "/" & vs(158))
                writer.WriteLine(vs(35) & " " & vs(140) & " " & Str(Round(e_fertilizer_ap(i_crop))) & " " & vs(155) & "/" & vs(158))
                writer.WriteLine(vs(102) & " " & Str(Round(e_seed(i_crop))) & " " & vs(155) & "/" & vs(158))
                writer.WriteLine(vs(108) & " " & Str(Round(e_planting(i_crop))) & " " & vs(155) & "/" & vs(158))
                writer.WriteLine(vs(28) & " " & Str(Round(e_tillage(i_crop))) & " " & vs(155) & "/" & vs(158))
                writer.WriteLine(vs(114) & " " & Str(Round(e_harvest(i_crop))) & " " & vs(155) & "/" & vs(158))
                writer.WriteLine(vs(113) & " " & vs(139) & " " & Str(Round(e_pesticide(i_crop))) & " " & vs(155) & "/" & vs(158))
                writer.WriteLine(vs(113) & " " & vs(140) & " " & Str(Round(e_pesticide_ap(i_crop))) & " " & vs(155) & "/" & vs(158))
                writer.WriteLine(vs(116) & " " & Str(Round(e_drying(i_crop))) & " " & vs(155) & "/" & vs(158))
                writer.WriteLine(vs(142) & " " & vs(114) & " " & Str(Round(e_transport(i_crop))) & " " & vs(155) & "/" & vs(158))
                writer.WriteLine(vs(144) & " " & Str(Round(e_labor(i_crop))) & " " & vs(155) & "/" & vs(158))
                writer.WriteLine(vs(142) & " " & vs(143) & Str(Round(e_transport_labor(i_crop))) & " " & vs(155) & "/" & vs(158))
                writer.WriteLine("")
                writer.WriteLine(vs(156) & " " & vs(145) & " " & vs(10) & " " & Str(Round(e_export_yield(i_crop))) & " " & vs(155) & "/" & vs(158))
                writer.WriteLine(vs(156) & " " & vs(145) & " " & vs(146) & " " & Str(Round(e_export_res(i_crop))) & " " & vs(155) & "/" & vs(158))
                writer.WriteLine(vs(156) & " " & vs(145) & " " & vs(147) & " " & Str(Round(e_output_tot(i_crop))) & " " & vs(155) & "/" & vs(158))
                writer.WriteLine(vs(156) & " " & vs(148) & " " & vs(147) & " " & Str(Round(e_input_tot(i_crop))) & " " & vs(155) & "/" & vs(158))
                writer.WriteLine("")

                writer.WriteLine(vs(157) & " " & Str(Round(e_efficiency, 1)))

            End With

        End Using
    End Sub
#End Region

    ''' <summary>
    ''' Writes the embedded reading resource to the current directory only when the file is absent,
    ''' so an existing copy is reused. It then passes the file name to Process.Start so the
    ''' associated viewer opens it.
    ''' </summary>
    Private Sub show_reading()
        If Not File.Exists(CurDir() & "\reading_cropebal.pdf") Then
            Dim pdf_bytes() As Byte = My.Resources.reading
            Using fs As New FileStream("reading_cropebal.pdf", FileMode.Create)
                fs.Write(pdf_bytes, 0, pdf_bytes.Length)
            End Using
        End If
        Process.Start("reading_cropebal.pdf")
    End Sub

    ''' <summary>
    ''' Follows the same write-once-then-open steps as show_reading, using the manual resource.
    ''' </summary>
    Private Sub show_manual()
        If Not File.Exists(CurDir() & "\manual_cropebal.pdf") Then
            Dim pdf_bytes() As Byte = My.Resources.manual
            Using fs As New FileStream("manual_cropebal.pdf", FileMode.Create)
                fs.Write(pdf_bytes, 0, pdf_bytes.Length)
            End Using
        End If
        Process.Start("manual_cropebal.pdf")
    End Sub

    ''' <summary>
    ''' Application.Restart closes the running instance and starts a new one, so all entered
    ''' rotation data and results are discarded.
    ''' </summary>
    Private Sub Button7_Click(sender As Object, e As EventArgs) Handles Button7.Click
        Application.Restart()
    End Sub

    ''' <summary>
    ''' Opens a fixed web address in the default browser through Process.Start.
    ''' </summary>
    Private Sub LinkLabel1_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs)
        Process.Start("http://www.university.example/agronomy")
    End Sub

    ''' <summary>
    ''' Shows a message box built from three reference strings and a developer line, separated by
    ''' line breaks, under the vs(7) title.
    ''' </summary>
    Private Sub show_credits()
        Dim ref1 As String = "*  Smith A.B.,Jones C., Brown D., Miller G. The energy balance. Chapter 7. In : Smith & Miller, 2016. Principles of Agronomy for Sustainable Agriculture. Springer"
        Dim ref2 As String = "*  Taylor H.K., Clark M., Walker, Smith A.B., Miller G. Tillage. Chapter 17. In : Smith & Miller, 2016. Principles of Agronomy for Sustainable Agriculture. Springer"
        Dim ref3 As String = "* ASAE. 2000. Agricultural machinery management data. ASAE Standards D497.4. Am Soc Agric Biol Eng, St. Joseph, MI, USA."
        Dim title As String
        Dim developers As String = "Developed by A.B. Smith, M. Clark, P. Hall, C. Jones.  Example Research Institute & Example University (Spain). 2019. Graphics R. Young"
        title = vs(7)
        MessageBox.Show(ref1 & Environment.NewLine & ref2 & Environment.NewLine & ref3 & Environment.NewLine & Environment.NewLine & developers, title)
    End Sub

    Private Sub Crop_info_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles Crop_info.CellContentClick
    End Sub

    ''' <summary>
    ''' Makes the checked list act as a single choice: the selected item is checked and all others
    ''' are cleared. SetItemChecked does not change SelectedIndex, so these calls do not re-enter
    ''' this handler. Selecting any type also turns irrigation on and resets desal_clb to index 0,
    ''' which energy_calc reads as cw = 0.
    ''' </summary>
    Private Sub irrig_type_clb_SelectedIndexChanged(sender As Object, e As EventArgs) Handles irrig_type_clb.SelectedIndexChanged
        Dim j As Integer
        Dim sel_index As Integer = irrig_type_clb.SelectedIndex
        For j = 0 To irrig_type_clb.Items.Count - 1
            If j <> sel_index Then
                irrig_type_clb.SetItemChecked(j, False)
            Else
                irrig_type_clb.SetItemChecked(sel_index, True)
            End If
        Next
        irrig_cb.Checked = True
        desal_clb.SelectedIndex = 0
    End Sub

    ''' <summary>
    ''' Appends the crop chosen in ComboBox1 to the rotation. Its parameters are copied, by name
    ''' match, from the catalogue arrays (indexed 1 to n_crops) into the b-suffixed arrays at the
    ''' new position i_n_rotation.
    ''' </summary>
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Dim yield_ini As String = "0"
        Dim rep_ini As String = "1"
        ' With nothing selected (index -1), the click does nothing.
        If ComboBox1.SelectedIndex <> -1 Then
            i_n_rotation = i_n_rotation + 1
            ListBox2.Items.Add(ComboBox1.SelectedItem)
            Dim j As Integer
            For j = 1 To n_crops
                If name_crop(j) = ComboBox1.SelectedItem Then
                    type_cropb(i_n_rotation) = type_crop(j)
                    name_cropb(i_n_rotation) = name_crop(j)
                    dmhb(i_n_rotation) = dmh(j)
                    dmrb(i_n_rotation) = dmr(j)
                    hib(i_n_rotation) = hi(j)
                    n_hb(i_n_rotation) = n_h(j)
                    p_hb(i_n_rotation) = p_h(j)
                    k_hb(i_n_rotation) = k_h(j)
                    n_rb(i_n_rotation) = n_r(j)
                    p_rb(i_n_rotation) = p_r(j)
                    k_rb(i_n_rotation) = k_r(j)
                    n_fixb(i_n_rotation) = n_fix(j)
                    seed_rateb(i_n_rotation) = seed_rate(j)
                    e_seed_matb(i_n_rotation) = e_seed_mat(j)
                    Exit For
                End If
            Next
            ' After Exit For, j still holds the matching catalogue index. The column order here (0
            ' name, 1 repetitions, 2 yield, 3 to 8 catalogue values) is the order Button2_Click
            ' and energy_calc read by index. The default "1" in column 1 gives each crop equal
            ' weight in the rotation average.
            Crop_info.Rows.Add(ComboBox1.SelectedItem, rep_ini, yield_ini, CStr(ge(j)), CStr(prot(j)), CStr(fat(j)), CStr(ash(j)), CStr(fres(j)), CStr(seed_rate(j)))
        End If
    End Sub

    ''' <summary>
    ''' Reads the form choices and Crop_info into the class arrays, derives per-crop exports and
    ''' records burning flags. control is called only after all of this, so everything it reads is
    ''' filled first.
    ''' </summary>
    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        Dim text_row(4) As String
        Dim fuel_energy As Single
        ' Index 0 selects the first coefficient set with fuel_energy 38; any other index,
        ' including -1, selects the second set with 39.
        If fuel_clb.SelectedIndex = 0 Then
            ff1 = 2.74
            ff2 = 3.15
            ff3 = 0.203
            ff4 = 697
            ff5 = 0
            fuel_energy = 38
        Else
            ff1 = 2.64
            ff2 = 3.91
            ff3 = 0.203
            ff4 = 738
            ff5 = 173
            fuel_energy = 39
        End If
        xfactor = 0.8
        ' With xfactor 0.8, the first set gives (2.192 + 3.15 - 0.203 * sqrt(557.6)) / 3.6 * 38,
        ' about 0.548 / 3.6 * 38 = 5.79; the second gives about 4.48. Division and multiplication
        ' run left to right, so the bracket is divided by 3.6 before the product.
        ratio_e_fuel_e_used = (ff1 * xfactor + ff2 - ff3 * Sqrt(ff4 * xfactor + ff5)) / 3.6 * fuel_energy
        ' Three txe values are set per tractor_clb index; indexes above 1, and -1, use the last
        ' set.
        If tractor_clb.SelectedIndex = 0 Then
            txe(1) = 0.72
            txe(2) = 0.67
            txe(3) = 0.55
        ElseIf tractor_clb.SelectedIndex = 1 Then
            txe(1) = 0.77
            txe(2) = 0.73
            txe(3) = 0.65
        Else
            txe(1) = 0.78
            txe(2) = 0.75
            txe(3) = 0.7
        End If
        ' The rotation length comes from ListBox2, so Crop_info must hold at least that many rows,
        ' in the same order.
        n_rotation = ListBox2.Items.Count
        For i = 1 To n_rotation
            yb(i) = Crop_info.Item(2, i - 1).Value.ToString
            nrep(i) = Crop_info.Item(1, i - 1).Value.ToString
            geb(i) = Crop_info.Item(3, i - 1).Value.ToString
            protb(i) = Crop_info.Item(4, i - 1).Value.ToString
            fatb(i) = Crop_info.Item(5, i - 1).Value.ToString
            ashb(i) = Crop_info.Item(6, i - 1).Value.ToString
            seed(i) = Crop_info.Item(8, i - 1).Value.ToString
            fresb(i) = Crop_info.Item(7, i - 1).Value.ToString
            ' Dry matter of the harvested part: yield 8000 with dmhb 86 gives 6880.
            yield_dm = yb(i) * dmhb(i) / 100
            ' Residue dry matter is derived from the harvest index as a percentage. Example: hib
            ' 45 gives 6880 * (1 - 0.45) / 45 * 100, about 8409, the same as 6880 * 55 / 45.
            res_dm = yield_dm * (1 - hib(i) / 100) / hib(i) * 100
            ' Export counts nutrients in the harvested part plus the residue share not left in the
            ' field, 1 - fresb / 100; with fresb 100, only the harvest contributes.
            n_export(i) = yield_dm * n_hb(i) / 100 + (1 - fresb(i) / 100) * res_dm * n_rb(i) / 100
            p_export(i) = yield_dm * p_hb(i) / 100 + (1 - fresb(i) / 100) * res_dm * p_rb(i) / 100
            k_export(i) = yield_dm * k_hb(i) / 100 + (1 - fresb(i) / 100) * res_dm * k_rb(i) / 100
            ' Yield energy is dry matter times the geb value from Crop_info column 3.
            e_export_yield(i) = yield_dm * geb(i)
            ' Residue energy uses a fixed factor of 15 per unit of dry matter, split between
            ' exported and retained residue by the same fresb share.
            e_export_res(i) = (1 - fresb(i) / 100) * res_dm * 15
            e_not_export(i) = fresb(i) / 100 * res_dm * 15
        Next
        ' The burning loop counts rows from 1, so burning(i) lines up with the rotation arrays.
        i = 0
        For Each crop_row As DataGridViewRow In Crop_info.Rows
            i = i + 1
            Dim burn_cell As DataGridViewCheckBoxCell = CType(crop_row.Cells(Check_burn.Name), DataGridViewCheckBoxCell)
            ' An untouched checkbox cell holds Nothing, so the first test keeps the comparison off
            ' an empty value and leaves such crops at 0.
            If burn_cell.Value IsNot Nothing AndAlso burn_cell.Value = True Then
                burning(i) = 1
            Else
                burning(i) = 0
            End If
        Next
        control()
    End Sub

End Class
