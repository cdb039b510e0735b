''' <summary>
''' Checks the energy balance of a rotation by driving all_forms through the Rotation helpers in the
''' order the form needs: add crops, confirm tab I, run tabs II and III once for each crop, then
''' fill the water column and press the last ▶ through ToResults. Each test reads the form's
''' per-crop arrays, where the first crop has index 1, and the text of its grids, where non-negative
''' numbers carry the leading space that Str writes. ToResults switches to a new empty folder, so
''' results.txt is always the report this run wrote.
''' </summary>
Public Class BalanceTests

    <Fact>
    Public Sub Next_on_tab_III_closes_the_crop_goes_to_the_next_and_after_the_last_fills_the_materials()
        Using f = Opened()
            AddCrop(f, 0, 6000)
            AddCrop(f, 9, 3000)
            TabI(f)
            TabII(f)
            TabIII(f)
            ' Combine: (20 + 3.6 * 15 t/h) kW for 0.4 h/ha over 70 % efficiency, times 4.476 / 0.9, and
            ' 114.7 of machinery; baler on 7170 kg/ha of residue: 198.5 of fuel and 69.7 of machinery.
            Assert.Equal(1140, f.e_harvest(1), 0)
            ' The third argument is the number of decimal places both values are rounded to before
            ' they are compared, so 0 accepts any value that rounds to 16.
            Assert.Equal(16, f.e_fertilizer_ap(1), 0)
            Assert.Equal(15.7, f.e_pesticide_ap(1), 1)
            ' 10 % of 6000 kg dried at 5 MJ/kg; 6 t over 100 km by road and 200 km by train.
            Assert.Equal(3000, f.e_drying(1))
            Assert.Equal(6 * (100 * 1.5 + 200 * 0.6), f.e_transport(1), 1)
            ' After the first crop the form goes back to tab II for the next crop, whose name
            ' Label9 shows. After the last crop it opens tab IV.
            Assert.Equal(1, f.TabControl1.SelectedIndex)
            Assert.Equal("Pea", f.Label9.Text)
            TabII(f)
            TabIII(f)
            Assert.Equal(3, f.TabControl1.SelectedIndex)
            ' Labor: 1.39 h/ha of tillage and sowing, 1.16 of the other operations and 5 more.
            Assert.Equal({"Wheat", "6000", " 130", " 23", " 65", "0", "0", "180", "15.7", "8", "1.96", "100"}, Cells(f.materials_dgv, 0))
            Assert.Equal("Pea", f.materials_dgv.Item(0, 1).Value)
        End Using
    End Sub

    <Fact>
    Public Sub The_N_column_shows_0_for_pulses_and_forage_legumes()
        Using f = Opened()
            AddCrop(f, 0, 6000)
            AddCrop(f, 9, 3000)
            AddCrop(f, 12, 8000)
            TabI(f)
            ToMaterials(f)
            ' Pea and the crop at list index 12 show 0 in column 2, but n_export is still positive
            ' for them, so this column does not show their exported nitrogen.
            Assert.Equal({" 130", " 0", " 0"}, {0, 1, 2}.Select(Function(r) CStr(f.materials_dgv.Item(2, r).Value)))
            Assert.True(f.n_export(2) > 0 AndAlso f.n_export(3) > 0)
        End Using
    End Sub

    <Theory>
    <InlineData("")>
    <InlineData("de-DE")>
    Public Sub Next_on_tab_IV_fills_the_result_grids_and_writes_the_report(culture As String)
        Dim before As Globalization.CultureInfo = Threading.Thread.CurrentThread.CurrentCulture
        ' An empty name gives the invariant culture. de-DE writes a comma as the decimal
        ' separator, yet the expected " 2.9" keeps a point, as Str always does.
        Threading.Thread.CurrentThread.CurrentCulture = New Globalization.CultureInfo(culture)
        Try
            Using f = Opened()
                AddCrop(f, 0, 6000)
                AddCrop(f, 9, 3000)
                TabI(f)
                ToMaterials(f)
                ToResults(f, 4000, 2000)
                Assert.Equal(4, f.TabControl1.SelectedIndex)
                ' Irrigation: 0.00981 * 4000 m3 / (0.9 * 0.7) * (50 m + 1.2 * 10 m) + 2000 for drip + 5.4 * 4000
                ' for brackish water. Fertilizer: 130 * 78.1 + 23 * 39.8 + 65 * 16.4. Seed: 180 * 15.7.
                Assert.Equal({"Wheat", " 27462", " 12134", " 16", " 2826", " 168", " 1358", " 1140", " 16", " 0", " 3000"}, Cells(f.result_dgv, 0))
                Assert.Equal({"Pea", " 14731", " 1084"}, Cells(f.result_dgv, 1).Take(3))
                ' Each average here is the plain mean of the two crops, for example (12134 + 1084)
                ' / 2 = 6609.
                Assert.Equal({"Rotation average", " 21096", " 6609"}, Cells(f.result_dgv, 2).Take(3))
                ' Outputs: 5280 kg DM * 18.4 MJ/kg and half of 6453 kg residue DM * 15 MJ/kg.
                Assert.Equal({"Wheat", " 1620", " 16", " 130", " 150", " 97152", " 48400", " 50036", " 145552", " 2.9", " 8.3"}, Cells(f.result3_dgv, 0))
                ' Keeps columns 0, 7, 8 and 9: the name, the input and output totals and their
                ' ratio, 101500 / 37898 = 2.7.
                Assert.Equal({"Rotation average", " 37898", " 101500", " 2.7"}, Cells(f.result3_dgv, 2).Where(Function(c, i) i = 0 OrElse i >= 7).Take(4))
                Dim report As String = File.ReadAllText("results.txt")
                Assert.Contains("Wheat  Yield 6000 (kg/ha)", report)
                Assert.Contains("Soil texture   Clay", report)
                ' The newline tells the per-crop total, in MJ/ha, apart from the rotation line,
                ' which ends in MJ/ha/year.
                Assert.Contains("Energy input Total  50036 MJ/ha" & Environment.NewLine, report)
                Assert.Contains("Rotation average", report)
                Assert.Contains("Energy input Total  37898 MJ/ha/year", report)
            End Using
        Finally
            Threading.Thread.CurrentThread.CurrentCulture = before
        End Try
    End Sub

    <Theory>
    <InlineData(-1, 0, 0, 0)>
    <InlineData(3, 0, 1, 8308)>
    <InlineData(2, 2, 0, 56583)>
    <InlineData(1, 1, 0, 28830)>
    Public Sub Irrigation_energy_follows_the_type_water_and_motor_and_is_0_without_irrigation(type As Integer, desalination As Integer, motor As Integer, expected As Integer)
        Using f = Opened()
            AddCrop(f, 0, 6000)
            TabI(f)
            ToMaterials(f)
            ' Type -1 leaves irrigation unchecked and no type chosen, which must give 0.
            f.irrig_cb.Checked = type >= 0
            If type >= 0 Then f.irrig_type_clb.SelectedIndex = type
            f.desal_clb.SelectedIndex = desalination
            f.motor_clb.SelectedIndex = motor
            ToResults(f, 4000)
            Assert.Equal(Str(expected), f.result_dgv.Item(1, 0).Value)
        End Using
    End Sub

    <Fact>
    Public Sub The_rotation_average_weighs_each_crop_by_its_repeat()
        Using f = Opened()
            AddCrop(f, 0, 6000)
            AddCrop(f, 9, 3000)
            ' Column 1 of the wheat row holds its repeat count. AddCrop fills only the yield in
            ' column 2.
            f.Crop_info.Item(1, 0).Value = "3"
            TabI(f)
            ToMaterials(f)
            ToResults(f, 4000, 2000)
            ' (27462 * 3 + 14731) / 4
            Assert.Equal(" 24279", f.result_dgv.Item(1, 2).Value)
        End Using
    End Sub

    <Fact>
    Public Sub Show_results_file_opens_the_report_in_a_window()
        Using f = Opened()
            AddCrop(f, 0, 6000)
            TabI(f)
            ToMaterials(f)
            ToResults(f, 4000)
            ' Button17 reads results.txt from the current folder that ToResults has just made. It
            ' shows the file in a new form whose caption is the file name and whose only control
            ' is the text box.
            f.Button17.PerformClick()
            Using shown = Application.OpenForms.Cast(Of Form).Single(Function(w) w.Text = "results.txt")
                Assert.Equal(File.ReadAllText("results.txt"), shown.Controls(0).Text)
            End Using
        End Using
    End Sub

End Class
