''' <summary>
''' Exercises tab I. It adds crops to ListBox2 and Crop_info, checks that each choice list keeps a
''' single check, and checks that irrigation and desalination are coupled. Next turns the crop rows
''' and choices into per-crop arrays indexed from 1, such as n_export, burning and txe, then opens
''' tab II on the first crop. Pressing Next again after an edit rebuilds those arrays.
''' </summary>
Public Class TabITests

    <Fact>
    Public Sub Adding_a_crop_lists_it_and_copies_its_values_into_Crop_info()
        Using f = Opened()
            f.ComboBox1.SelectedIndex = 0
            f.Button1.PerformClick()
            Assert.Equal("Wheat", Assert.Single(f.ListBox2.Items))
            ' The tenth cell is the burning column, and it stays empty until ticked.
            Assert.Equal({"Wheat", "1", "0", "18.4", "13", "1.9", "1.9", "50", "180", Nothing}, Cells(f.Crop_info, 0))
            Assert.Equal("Cereal", f.type_cropb(1))
        End Using
    End Sub

    <Fact>
    Public Sub Each_choice_list_keeps_only_the_last_picked_item_checked()
        Using f = Opened()
            For Each list In {f.soil_type_clb, f.tractor_clb, f.fuel_clb, f.irrig_type_clb, f.motor_clb, f.desal_clb}
                list.SelectedIndex = 0
                list.SelectedIndex = 1
                Assert.Equal(1, Assert.Single(list.CheckedIndices.Cast(Of Integer)))
            Next
            ' Picking index 1 in the soil list stores 2, so i_soil_type is the selected index plus
            ' one.
            Assert.Equal(2, f.i_soil_type)
        End Using
    End Sub

    <Fact>
    Public Sub Picking_an_irrigation_type_turns_irrigation_on_and_resets_desalination()
        Using f = Opened()
            f.desal_clb.SelectedIndex = 2
            f.irrig_type_clb.SelectedIndex = 3
            Assert.True(f.irrig_cb.Checked)
            ' Desalination falls back to index 0 even though index 2 was picked before the
            ' irrigation type.
            Assert.Equal(0, f.desal_clb.SelectedIndex)
        End Using
    End Sub

    <Fact>
    Public Sub Next_computes_the_exports_keeps_burning_per_crop_and_opens_tab_II_for_the_first_crop()
        Using f = Opened()
            AddCrop(f, 0, 6000)
            AddCrop(f, 9, 3000)
            ' Column 9 of row 1, the pea, is the burning flag, so after Next burning(2) is 1 while
            ' the wheat's stays 0.
            f.Crop_info.Item(9, 1).Value = True
            TabI(f)
            ' Wheat: 5280 kg DM * 2.1 % N + half of 6453 kg residue DM * 0.6 % N.
            Assert.Equal(130.24, f.n_export(1), 2)
            ' Pea: 2580 kg DM * 3.8 % N + a fifth of 3153 kg residue DM * 1.2 % N.
            Assert.Equal(105.61, f.n_export(2), 2)
            Assert.Equal(5280 * 18.4, f.e_export_yield(1), 0)
            Assert.Equal({0, 1}, {f.burning(1), f.burning(2)})
            Assert.Equal(1, f.TabControl1.SelectedIndex)
            Assert.Equal("Wheat", f.Label9.Text)
            Assert.Equal(11, f.ListBox4.Items.Count)
            f.TabControl1.SelectedIndex = 0
            f.Crop_info.Item(9, 1).Value = False
            f.Button2.PerformClick()
            Assert.Equal(0, f.burning(2))
        End Using
    End Sub

    <Theory>
    <InlineData(0, 0, 5.789, 0.72)>
    <InlineData(1, 1, 4.476, 0.77)>
    <InlineData(1, 2, 4.476, 0.78)>
    Public Sub Fuel_and_traction_set_the_fuel_ratio_and_tractive_efficiency(fuel As Integer, tractor As Integer, ratio As Single, efficiency As Single)
        Using f = Opened()
            AddCrop(f, 0, 6000)
            f.fuel_clb.SelectedIndex = fuel
            f.tractor_clb.SelectedIndex = tractor
            f.Button2.PerformClick()
            Assert.Equal(ratio, f.ratio_e_fuel_e_used, 3)
            ' txe is per crop, and entry 1 belongs to the single wheat row added above.
            Assert.Equal(efficiency, f.txe(1))
        End Using
    End Sub

End Class
