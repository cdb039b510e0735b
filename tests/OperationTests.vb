''' <summary>
''' Checks tabs II and III of all_forms. Choosing tools and operations in the list boxes adds rows
''' to tillage_info and op_info, and the delete buttons drop the last real row. ▶ turns those rows
''' into the crop's energy and labor time.
''' </summary>
Public Class OperationTests

    <Fact>
    Public Sub Tab_II_adds_implements_with_their_depth_and_spacing_and_deletes_the_last()
        Using f = Opened()
            AddCrop(f, 0, 6000)
            TabI(f)
            f.ListBox4.SelectedIndex = 0
            f.ListBox4.SelectedIndex = 1
            ' Each selection adds one row, so the plow, the chisel and the drill appear in the
            ' order chosen.
            f.sowing_clb.SelectedIndex = 5
            ' A spacing of 100 (the moldboard plow's) shows as NR.
            Assert.Equal({"Moldboard plow", "1", "20", "NR"}, Cells(f.tillage_info, 0))
            Assert.Equal({"Chisel plow", "1", "20", "30"}, Cells(f.tillage_info, 1))
            Assert.Equal({"Grain drill w/press wheels", "1", "4", "18"}, Cells(f.tillage_info, 2))
            f.Button21.PerformClick()
            ' RowCount includes the grid's empty new row, which calculate_draft never reads
            ' because it loops only to Rows.Count - 1.
            Assert.Equal(3, f.tillage_info.RowCount)
            Assert.Equal("Chisel plow", f.tillage_info.Item(0, 1).Value)
        End Using
    End Sub

    <Fact>
    Public Sub Delete_removes_the_last_operation_and_nothing_from_an_empty_table()
        Using f = Opened()
            f.TabControl1.SelectedIndex = 1
            f.Button21.PerformClick()
            ' On an empty grid the delete button leaves the new row in place and raises no error.
            Assert.Equal(1, f.tillage_info.RowCount)
            f.TabControl1.SelectedIndex = 2
            f.Button22.PerformClick()
            Assert.Equal(1, f.op_info.RowCount)
            f.op_info.Rows.Add("a")
            f.op_info.Rows.Add("b")
            f.Button22.PerformClick()
            Assert.Equal("a", Assert.Single(f.op_info.Rows.Cast(Of DataGridViewRow).Where(Function(r) Not r.IsNewRow)).Cells(0).Value)
        End Using
    End Sub

    <Theory>
    <InlineData(1)>
    <InlineData(2)>
    Public Sub Next_on_tab_II_computes_the_tillage_and_sowing_energy_and_opens_tab_III(passes As Integer)
        Using f = Opened()
            AddCrop(f, 0, 6000)
            TabI(f)
            f.ListBox4.SelectedIndex = 0
            ' Column 1 is read as the pass count R1, which multiplies both the fuel and the
            ' machinery terms, so the expected energy grows in step with passes.
            f.tillage_info.Item(1, 0).Value = CStr(passes)
            f.sowing_clb.SelectedIndex = 5
            ' The plow row's spacing is NR, which calculate_draft turns into 100, the divisor in
            ' the plow's fuel term below.
            f.Button8.PerformClick()
            ' Moldboard plow in clay at 7 km/h and 20 cm: 20 * (652 + 5.1 * 7²) / 100 / 0.78 * 4.476 / 0.83 of
            ' fuel, and 111.3 of tractor and plow per ha worked at 0.98 ha/h, for each pass.
            Assert.Equal(1358.4 * passes, f.e_tillage(1), 0)
            ' Grain drill: 4 * 75 / 18 / 0.78 * 4.476 / 0.83 of fuel, and 53.1 of machinery at 2.7 ha/h.
            Assert.Equal(168.4, f.e_planting(1), 1)
            Assert.Equal(2, f.TabControl1.SelectedIndex)
            Assert.Equal("Wheat", f.Label19.Text)
            Assert.Equal({10, 3, 3}, {f.ListBox8.Items.Count, f.ListBox6.Items.Count, f.ListBox5.Items.Count})
        End Using
    End Sub

    <Fact>
    Public Sub Labor_time_counts_each_pass_of_a_tillage_tool_and_each_repeat_of_an_operation()
        Using f = Opened()
            AddCrop(f, 0, 6000)
            TabI(f)
            f.ListBox4.SelectedIndex = 0
            f.tillage_info.Item(1, 0).Value = "2"
            f.Button8.PerformClick()
            f.ListBox8.SelectedIndex = 0
            f.op_info.Item(1, 0).Value = "3"
            ' labor_time(1) now holds what both tabs added: the plow passes from tab II and the
            ' combine repeats from tab III.
            f.Button13.PerformClick()
            ' Two passes of the plow at 0.98 ha/h and three of the combine at 0.4 h/ha.
            Assert.Equal(2 / 0.98 + 3 * 0.4, f.labor_time(1), 2)
        End Using
    End Sub

    <Fact>
    Public Sub Tab_III_adds_operations_deletes_the_last_and_sums_the_transport_of_inputs()
        Using f = Opened()
            AddCrop(f, 0, 6000)
            TabI(f)
            TabII(f)
            f.ListBox8.SelectedIndex = 0
            f.ListBox6.SelectedIndex = 2
            f.ListBox5.SelectedIndex = 1
            f.ListBox5.SelectedIndex = 2
            f.Button22.PerformClick()
            Assert.Equal({"Combine, small grains", "1", "5", "NR"}, Cells(f.op_info, 0))
            Assert.Equal({"Anhydrous ammonia applicator", "1", "6", "NR"}, Cells(f.op_info, 1))
            Assert.Equal({"Boom sprayer, trailed", "1", "18", "NR"}, Cells(f.op_info, 2))
            ' Four rows: the three operations and the grid's empty new row.
            Assert.Equal(4, f.op_info.RowCount)
            f.transport_input_amount_nad.Value = 2
            f.transport_input_distance_nad.Value = 50
            f.Button20.PerformClick()
            f.transport_input_amount_nad.Value = 1.5D
            f.Button20.PerformClick()
            ' Button20 adds amount times distance to a running total: 2 * 50 + 1.5 * 50 = 175.
            Assert.Equal(175D, f.transport_input_nad.Value)
            f.transport_input_amount_nad.Value = 10000
            f.transport_input_distance_nad.Value = 10000
            f.Button20.PerformClick()
            ' 10000 * 10000 adds 100000000 to the 175, and the result is kept to the unit, so the
            ' control's Maximum must be at least 100000175.
            Assert.Equal(100000175D, f.transport_input_nad.Value)
        End Using
    End Sub

End Class
