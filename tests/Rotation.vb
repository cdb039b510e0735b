<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Drives all_forms as a user does, through its own controls, for the tests of the rotation.
''' </summary>
Module Rotation

    Function Opened() As all_forms
        Dim f As New all_forms()
        f.Show()
        Return f
    End Function

    ''' <summary>Makes a new empty folder the working folder, where the form writes its files.</summary>
    Sub NewWorkingFolder()
        Environment.CurrentDirectory = Directory.CreateDirectory(Path.Combine(Path.GetTempPath(), Guid.NewGuid().ToString())).FullName
    End Sub

    Sub AddCrop(f As all_forms, index As Integer, yield_kg_ha As Integer)
        f.ComboBox1.SelectedIndex = index
        f.Button1.PerformClick()
        f.Crop_info.Item(2, f.Crop_info.RowCount - 1).Value = CStr(yield_kg_ha)
    End Sub

    ''' <summary>Tab I: clay, 4-wheel drive, diesel, drip irrigation of brackish water pumped by an
    ''' electric motor from 50 m; ▶.</summary>
    Sub TabI(f As all_forms)
        f.soil_type_clb.SelectedIndex = 5
        f.tractor_clb.SelectedIndex = 2
        f.fuel_clb.SelectedIndex = 1
        f.irrig_type_clb.SelectedIndex = 0
        f.desal_clb.SelectedIndex = 1
        f.motor_clb.SelectedIndex = 0
        f.pump_depth_nad.Value = 50
        f.Button2.PerformClick()
    End Sub

    ''' <summary>Tab II: a moldboard plow and a grain drill; ▶.</summary>
    Sub TabII(f As all_forms)
        f.ListBox4.SelectedIndex = 0
        f.sowing_clb.SelectedIndex = 5
        f.Button8.PerformClick()
    End Sub

    ''' <summary>Tab III: combine, residue baler, spreader and sprayer; 2 t of inputs over 50 km; 10 %
    ''' dried; 100 km by road and 200 km by train; labor from 20 km with 5 h/ha more; ▶.</summary>
    Sub TabIII(f As all_forms)
        f.ListBox8.SelectedIndex = 0
        f.ListBox8.SelectedIndex = 7
        f.ListBox6.SelectedIndex = 0
        f.ListBox5.SelectedIndex = 0
        f.transport_input_amount_nad.Value = 2
        f.transport_input_distance_nad.Value = 50
        f.Button20.PerformClick()
        f.dry_pc_nad.Value = 10
        f.distance_nad.Value = 100
        f.distance_train_nad.Value = 200
        f.distance_labor_nad.Value = 20
        f.additional_labor_nad.Value = 5
        f.Button13.PerformClick()
    End Sub

    ''' <summary>Tabs II and III for every crop of the rotation, which ends on tab IV.</summary>
    Sub ToMaterials(f As all_forms)
        For c = 1 To f.n_rotation
            TabII(f)
            TabIII(f)
        Next
    End Sub

    ''' <summary>Tab IV: the irrigation water of each crop (m3/ha); ▶.</summary>
    Sub ToResults(f As all_forms, ParamArray water() As Integer)
        NewWorkingFolder()
        For row = 0 To water.Length - 1
            f.materials_dgv.Item(5, row).Value = CStr(water(row))
        Next
        f.Button16.PerformClick()
    End Sub

    Function Cells(grid As DataGridView, row As Integer) As String()
        Return grid.Rows(row).Cells.Cast(Of DataGridViewCell).Select(Function(c) CStr(c.Value)).ToArray()
    End Function

End Module
