Partial Public Class all_forms
    Inherits Form

    ''' <summary>
    ''' Loads every resource table into the shared arrays and labels the controls. vs has to be
    ''' filled before any label text is set.
    ''' </summary>
    Private Sub all_forms_Load(sender As Object, e As EventArgs) Handles MyBase.Load


        'variables
        Dim f(30) As Single
        Dim i As Integer

        'variables' names
        Dim allLines As String() = My.Resources.vs.Split(New String() {Environment.NewLine}, StringSplitOptions.None)

        For i = 0 To allLines.Length - 1

            ' The first resource line goes to vs(1). Labels below address text by line position,
            ' so inserting a line relabels every screen. vs must hold one more element than the
            ' resource has lines.
            vs(i + 1) = Trim(allLines(i))

        Next

        ' soil_textures(1..6) takes the first six vs lines, the same texts given to soil_type_clb
        ' items 0..5 below.
        For i = 1 To 6

            soil_textures(i) = vs(i)

        Next

        For i = 0 To 3

            irrigation_method(i) = vs(140 + i)

        Next

        'Crop composition

        Dim data_components() As String = My.Resources.crop_compo.Split(New String() {Environment.NewLine}, StringSplitOptions.None)
        Dim crop_names() As String = My.Resources.crop_names.Split(New String() {Environment.NewLine}, StringSplitOptions.None)

        n_crops = data_components.Length - 1

        For i = 1 To n_crops

            Dim Parts() As String = data_components(i).Split(",")
            ' crop_names is read with the same index, so its lines must match crop_compo one for
            ' one and be at least as many.
            name_crop(i) = Trim(crop_names(i))
            latin_name(i) = Trim(Parts(1))
            type_crop(i) = Trim(Parts(2))
            ' Val reads the leading number with a period as the decimal separator whatever the
            ' culture. It yields 0 instead of throwing for text it cannot parse.
            dmh(i) = Val(Parts(3))
            dmr(i) = Val(Parts(4))
            ge(i) = Val(Parts(5))
            prot(i) = Val(Parts(6))
            fat(i) = Val(Parts(7))
            ash(i) = Val(Parts(8))
            fres(i) = Val(Parts(9))
            hi(i) = Val(Parts(10))
            n_h(i) = Val(Parts(11))
            p_h(i) = Val(Parts(12))
            k_h(i) = Val(Parts(13))
            n_r(i) = Val(Parts(14))
            p_r(i) = Val(Parts(15))
            k_r(i) = Val(Parts(16))
            ' Field 17 is skipped, and each row needs at least 20 fields.
            seed_rate(i) = Val(Parts(18))
            e_seed_mat(i) = Val(Parts(19))

        Next

        For i = 1 To n_crops

            ComboBox1.Items.Add(name_crop(i))
        Next

        'Initial Values
        soil_type_clb.SelectedIndex = 3
        tractor_clb.SelectedIndex = 0
        fuel_clb.SelectedIndex = 1
        motor_clb.SelectedIndex = 0

        'parameters
        Dim data_parameters() As String = My.Resources.parameters.Split(New String() {Environment.NewLine}, StringSplitOptions.None)

        For i = 0 To 25

            Dim Parts() As String = data_parameters(i).Split(",")
            f(i) = Val(Parts(1))

        Next

        ' Each field is tied to a line position in the parameters resource. Inserting or
        ' reordering a line shifts every value below it.
        cw_brackish = f(0)
        cw_sea_water = f(1)
        ei_drip = f(2)
        ei_pivot = f(3)
        ei_sprinkler = f(4)
        ei_surface = f(5)
        eff_motor_electric = f(6)
        eff_motor_diesel = f(7)
        h_op_drip = f(8)
        h_op_pivot = f(9)
        h_op_sprinkler = f(10)
        c_n = f(11)
        c_p = f(12)
        c_k = f(13)
        c_drying = f(14)
        c_pesticide = f(15)
        c_e_person = f(16)
        c_e_transport_road = f(17)
        c_e_transport_train = f(18)
        c_e_transport_sea = f(19)
        life_tractor = f(20)
        REM_implement = f(21)
        REM_other = f(22)
        REM_tractor = f(23)
        mass_tractor = f(24)
        e_labor_hour = f(25)

        'change names
        Label1.Text = vs(96) & "  I" '"Field-Crop" - "Crop characteristics"
        Crop_info.Columns(0).HeaderText = vs(21) '"Crop"
        Crop_info.Columns(1).HeaderText = vs(97) '"Area (ha)",
        Crop_info.Columns(2).HeaderText = vs(10) & " " & vs(11) '"Rot. frac."
        Crop_info.Columns(3).HeaderText = vs(98) '"N removal",
        Crop_info.Columns(4).HeaderText = vs(99) '"P removal",
        Crop_info.Columns(5).HeaderText = vs(100) '"K removal",
        Crop_info.Columns(6).HeaderText = vs(101) '"Dry matter",
        Crop_info.Columns(7).HeaderText = vs(23) '"Yield"
        Crop_info.Columns(8).HeaderText = vs(102) '"Transport inpu
        Crop_info.Columns(9).HeaderText = vs(27) '"Fruit removal"}
        Crop_info.Columns(8).ToolTipText = vs(103)  '"Fraction of crop yield that is exported from field
        Crop_info.Columns(2).ToolTipText = vs(104)
        Crop_info.Columns(3).ToolTipText = vs(29) '"Units"
        Crop_info.Columns(4).ToolTipText = vs(29) '"Units"
        Crop_info.Columns(5).ToolTipText = vs(29) '"Units"
        Crop_info.Columns(6).ToolTipText = vs(29) '"Units"

        soil_type_clb.Items(0) = vs(1) '"Sand"
        soil_type_clb.Items(1) = vs(2) '"Loamy sand"
        soil_type_clb.Items(2) = vs(3) '"Sandy loam"
        soil_type_clb.Items(3) = vs(4) '"Silt"
        soil_type_clb.Items(4) = vs(5) '"Loam/clay loam"
        soil_type_clb.Items(5) = vs(6) '"Clay"

        irrig_type_clb.Items(0) = vs(60) '"Drip"
        irrig_type_clb.Items(1) = vs(61) '"Pivot"
        irrig_type_clb.Items(2) = vs(62) '"Sprinkler"
        irrig_type_clb.Items(3) = vs(63) '"Surface"

        desal_clb.Items(0) = vs(64) '"Greek islands (e.g. Crete)"
        desal_clb.Items(1) = vs(65) '"Cyprus"
        desal_clb.Items(2) = vs(66) '"Others"

        motor_clb.Items(0) = vs(67) '"Electric"
        motor_clb.Items(1) = vs(68) '"Diesel"

        Label5.Text = vs(105)  '"Select a different crop..."
        Label4.Text = vs(79) '"Soil texture"
        Label3.Text = vs(76) '"Nº of iterations "
        irrig_cb.Text = vs(59) '"Irrigation"
        pump_depth_label.Text = vs(77) '"Maximum depth (m)"
        Label2.Text = vs(78) '"Groundwater depth (m)"

        'tooltips
        Me.ToolTip1.SetToolTip(Button1, vs(18))
        Me.ToolTip1.SetToolTip(Button4, vs(41)) '"Help on the crop value calculation"
        Me.ToolTip1.SetToolTip(Button7, vs(41)) '"Help on the crop value calculation"
        Me.ToolTip1.SetToolTip(Button10, vs(41)) '"Help on the crop value calculation"
        Me.ToolTip1.SetToolTip(Button15, vs(41)) '"Help on the crop value calculation"
        Me.ToolTip1.SetToolTip(Button18, vs(41)) '"Help on the crop value calculation"

        Me.ToolTip1.SetToolTip(Button19, vs(43)) 'Help on the details of sowing operations
        Me.ToolTip1.SetToolTip(Button16, vs(54)) 'Help on irrigation method
        Me.ToolTip1.SetToolTip(Button13, vs(54)) 'Help on irrigation method
        Me.ToolTip1.SetToolTip(Button8, vs(54)) 'Help on irrigation method
        Me.ToolTip1.SetToolTip(Button2, vs(54)) 'Help on irrigation method

        Label22.Text = vs(96) & "  V. " & vs(138)

        result_dgv.Columns(0).HeaderText = vs(21) '"Crop"
        result_dgv.Columns(1).HeaderText = vs(59) '"Irrigation"
        result_dgv.Columns(2).HeaderText = vs(107) & " " & vs(139) '"energy-Planting"}
        result_dgv.Columns(3).HeaderText = vs(107) & " " & vs(140) '"energy-Planting"}
        result_dgv.Columns(4).HeaderText = vs(102) '"Transport input"}
        result_dgv.Columns(5).HeaderText = vs(108) & " " & vs(109) '"energy-harvesting"}
        result_dgv.Columns(6).HeaderText = vs(28) '"Fruit removal"}
        result_dgv.Columns(7).HeaderText = vs(114) '"kg N/ha-C"} kg N/ha-C is the total N fertilizer needed for the crop in the plot
        result_dgv.Columns(8).HeaderText = vs(113) & " " & vs(140) '"fert-CF. C"} the CF is usually 0 if it is not microirrigation but can be >1 only if microirrigation selected (for example fert-CF.Drip)
        result_dgv.Columns(9).HeaderText = vs(113) & " " & vs(139) '"fert-CF. C"} this is the Controlled fertigation (CF).
        result_dgv.Columns(10).HeaderText = vs(116) '"Planting date"

        result3_dgv.Columns(0).HeaderText = vs(21) '"Crop"
        result3_dgv.Columns(1).HeaderText = vs(142) & " " & vs(114) '"Total treated area (ha)",
        result3_dgv.Columns(2).HeaderText = vs(144) '"Fert-N (kg N/ha-C)",
        result3_dgv.Columns(3).HeaderText = vs(142) & " " & vs(143) '"Total area (ha)",
        result3_dgv.Columns(4).HeaderText = vs(159) '"Yield",
        result3_dgv.Columns(5).HeaderText = vs(145) & " " & vs(114) '"Treated amount (kg N )",
        result3_dgv.Columns(6).HeaderText = vs(145) & " " & vs(146) '"Treated amount (kg P2O5 )",
        result3_dgv.Columns(7).HeaderText = vs(147) & " " & vs(148) '"Water Consumption (mm)",
        result3_dgv.Columns(8).HeaderText = vs(147) & " " & vs(145) '"Water Consumption (m3 )",
        result3_dgv.Columns(9).HeaderText = vs(145) & "/" & vs(148) '"Treated amount (kg N /mm water )",
        result3_dgv.Columns(10).HeaderText = vs(149) & " " & vs(150) & " " & vs(151) '"Energy for irrigation",

        result3_dgv.Columns(4).ToolTipText = vs(160) '"Yield is based on the units per hectare based in the rotation fraction% and area"
        Button17.Text = vs(42) '"Modify the crop values"

        ' set names. part 2 
        Label7.Text = vs(106) '"Add a new crop..."
        Label6.Text = vs(108) '"Select a crop to modify"

        Label8.Text = vs(96) & "  II" '"Fild - tillage- operations "
        tillage_info.Columns(0).HeaderText = vs(109) '"Tillage operations"
        tillage_info.Columns(2).HeaderText = vs(111) '"Number of times the tool is needed "}
        tillage_info.Columns(3).HeaderText = vs(112) '"Number of repetitions"}

        tillage_info.Columns(1).ToolTipText = vs(110)  '"The effect on the soil: C= conserve, D= disturb, CC= add organic carbon, BS= stimulate biological soil functions."
        tillage_info.Columns(3).ToolTipText = "NR: " & vs(153) '"No repetition of the tool at once. only once a year"

        sowing_clb.Items(0) = vs(121) '  "Centromerer"
        sowing_clb.Items(1) = vs(122) '  "City_meal_electric"
        sowing_clb.Items(2) = vs(123) '  "Engine_tractor"
        sowing_clb.Items(3) = vs(124) '  "Frontal_horse_cart"
        sowing_clb.Items(4) = vs(125) '  "Manual"
        sowing_clb.Items(5) = vs(126) '  "Seeder_ancient"
        sowing_clb.Items(6) = vs(127) '  "Seeder_ancient"
        sowing_clb.Items(7) = vs(128) '  "Seeder_modern"
        sowing_clb.Items(8) = vs(129) '  "Static_pivot_belt"
        sowing_clb.Items(9) = vs(130) '  "Transplanter"

        Label20.Text = vs(96) & "  III" '"Field - operations "
        Label15.Text = vs(107) '"Seeding material and planting"}
        Label14.Text = vs(113) '"Fertilization and Fertigation"}
        Label16.Text = vs(114) '"N (kg/ha)"}
        Label13.Text = vs(115) '"Irrigation energy"}
        Label18.Text = vs(116) & " % " & vs(141) '"Only if "
        Label12.Text = vs(117) '"P"}
        Label17.Text = vs(118) '"K"}
        Label11.Text = vs(119) '"Pesticides (kg ha/a.i)"}
        Label10.Text = vs(120) '"Crop protection"}
        Label23.Text = vs(159) & "              t/ha" '"Efficient use of N fertilizer (kg Yield/kg N treated area"}
        Label24.Text = "km"
        Label25.Text = vs(147) & "  km t/ha " '"Transport: Water used for 1 km t/ha"}

        'header text and locate buttons
        op_info.Columns(0).HeaderText = vs(109) '"Tillage operations"
        op_info.Columns(2).HeaderText = vs(131) ' "Effective time between the previous operation and this operation"}
        op_info.Columns(3).HeaderText = vs(132) '"Interval due to weather conditions""}

        op_info.Columns(1).ToolTipText = vs(110) '  "The effect on the soil: C= conserve, D= disturb, CC= add organic carbon, BS= stimulate biological soil functions."
        op_info.Columns(3).ToolTipText = "NR: " & vs(153) '"No repetition of the tool at once. only once a year"

        Label21.Text = vs(96) & "  IV" '"field - crops"

        materials_dgv.Columns(0).HeaderText = vs(21) '"Crop"}
        materials_dgv.Columns(1).HeaderText = vs(10) & " " & vs(11) '"Rotation fraction %"}
        materials_dgv.Columns(2).HeaderText = vs(31) '"Seeding material"}
        materials_dgv.Columns(3).HeaderText = vs(32) '"Fertilizer"}
        materials_dgv.Columns(4).HeaderText = vs(33) '"Pesticides"}
        materials_dgv.Columns(5).HeaderText = vs(82) '"Diesel"}
        materials_dgv.Columns(6).HeaderText = vs(134) '"Electricity"}
        materials_dgv.Columns(7).HeaderText = vs(102) & " " & vs(11) '"Transport input %"}
        materials_dgv.Columns(8).HeaderText = vs(135) '"Additional labor"}
        materials_dgv.Columns(9).HeaderText = vs(136) '"Labor"}
        materials_dgv.Columns(10).HeaderText = vs(137) '"Labor energy"}
        materials_dgv.Columns(11).HeaderText = vs(159) & " " & vs(161) '" Yield t/ha"
        materials_dgv.Columns(2).ToolTipText = vs(133) '"Units per hectare of each one of the ingredients needed in the model "}
        materials_dgv.Columns(3).ToolTipText = vs(133) '"Units per hectare of each one of the ingredients needed in the model "}
        materials_dgv.Columns(4).ToolTipText = vs(133) '"Units per hectare of each one of the ingredients needed in the model "}
        materials_dgv.Columns(11).ToolTipText = vs(160) 'is based in the rotation fraction% and area"}

        Button21.Text = vs(174) 'in both 2 graphic buttons "Show MPI of cost-effective analysis"
        Button22.Text = vs(174)

        'Tillage operations
        Dim data_tillage() As String = My.Resources.tillage.Split(New String() {Environment.NewLine}, StringSplitOptions.None)
        Dim tillage_names() As String = My.Resources.tillage_names.Split(New String() {Environment.NewLine}, StringSplitOptions.None)

        n_tools = data_tillage.Length - 1

        For i = 1 To n_tools

            Dim Parts() As String = data_tillage(i).Split(",")
            name_tool(i) = Trim(tillage_names(i))
            name_units(i) = Trim(Parts(1))
            a_par(i) = Val(Parts(2))
            b_par(i) = Val(Parts(3))
            c_par(i) = Val(Parts(4))
            f_till(i, 1) = Val(Parts(5))
            f_till(i, 2) = Val(Parts(6))
            f_till(i, 3) = Val(Parts(7))
            speed(i) = Val(Parts(8))
            depth(i) = Val(Parts(9))
            spacing(i) = Val(Parts(10))
            effic(i) = Val(Parts(11))
            mass(i) = Val(Parts(12))
            life(i) = Val(Parts(13))
            width_t(i) = Val(Parts(14))
            op_type(i) = Trim(Parts(15))
            ' Only tillage rows carry this field, so sowing slots leave disturbed unset.
            disturbed(i) = Val(Parts(16))

        Next

        'sowing
        Dim sowing_data() As String = My.Resources.sowing.Split(New String() {Environment.NewLine}, StringSplitOptions.None)
        Dim sow_names() As String = My.Resources.sowing_names.Split(New String() {Environment.NewLine}, StringSplitOptions.None)

        n_sows = sowing_data.Length - 1

        For i = 1 To n_sows

            ' Sowing rows share the tillage arrays and are stored after them. With 10 tillage
            ' tools, sowing row 1 lands in slot 11. The arrays must hold n_tools + n_sows entries,
            ' and n_tools must already be set.
            k = i + n_tools
            Dim Parts() As String = sowing_data(i).Split(",")
            name_tool(k) = Trim(sow_names(i))
            name_units(k) = Trim(Parts(1))
            a_par(k) = Val(Parts(2))
            b_par(k) = Val(Parts(3))
            c_par(k) = Val(Parts(4))
            f_till(k, 1) = Val(Parts(5))
            f_till(k, 2) = Val(Parts(6))
            f_till(k, 3) = Val(Parts(7))
            speed(k) = Val(Parts(8))
            depth(k) = Val(Parts(9))
            spacing(k) = Val(Parts(10))
            effic(k) = Val(Parts(11))
            mass(k) = Val(Parts(12))
            life(k) = Val(Parts(13))
            width_t(k) = Val(Parts(14))
            op_type(k) = Trim(Parts(15))

        Next

        'rotary
        Dim data_op() As String = My.Resources.rotary.Split(New String() {Environment.NewLine}, StringSplitOptions.None)
        Dim names_op() As String = My.Resources.rotary_names.Split(New String() {Environment.NewLine}, StringSplitOptions.None)

        n_ops_h = data_op.Length - 1

        For i = 1 To n_ops_h

            Dim Parts() As String = data_op(i).Split(",")
            name_op(i) = Trim(names_op(i))
            a_op(i) = Val(Parts(1))
            b_op(i) = Val(Parts(2))
            c_op(i) = Val(Parts(3))
            eff_op(i) = Val(Parts(4))
            speed_op(i) = Val(Parts(5))
            width_op(i) = Val(Parts(6))
            draft_op(i) = Val(Parts(7))
            mass_op(i) = Val(Parts(8))
            life_op(i) = Val(Parts(9))
            op_type_op(i) = Parts(10)
            feed_rate(i) = Val(Parts(11))
            tractor_use(i) = Val(Parts(12))

        Next

        'fertilizer operations
        Dim data_ops_f() As String = My.Resources.fertilizer_op.Split(New String() {Environment.NewLine}, StringSplitOptions.None)
        Dim op_f_names() As String = My.Resources.fertilizer_op_names.Split(New String() {Environment.NewLine}, StringSplitOptions.None)

        n_ops_f = data_ops_f.Length - 1

        For k = 1 To n_ops_f

            Dim Parts() As String = data_ops_f(k).Split(",")
            ' All operation tables share one set of arrays: rotary in 1..n_ops_h, then fertilizer,
            ' then pesticide. With 5 rotary and 3 fertilizer rows, fertilizer row 1 goes to slot 6
            ' and pesticide row 1 to slot 9. control2 fills its list boxes from these same ranges.
            i = n_ops_h + k
            name_op(i) = Trim(Parts(0))
            ' This overwrites the name taken from Parts(0), so the names resource decides what is
            ' listed.
            name_op(i) = Trim(op_f_names(k))
            a_op(i) = Val(Parts(1))
            b_op(i) = Val(Parts(2))
            c_op(i) = Val(Parts(3))
            eff_op(i) = Val(Parts(4))
            speed_op(i) = Val(Parts(5))
            width_op(i) = Val(Parts(6))
            draft_op(i) = Val(Parts(7))
            mass_op(i) = Val(Parts(8))
            life_op(i) = Val(Parts(9))
            op_type_op(i) = Parts(10)
            feed_rate(i) = Val(Parts(11))
            tractor_use(i) = Val(Parts(12))
            ' Only fertilizer operations are added to ListBox3 here.
            ListBox3.Items.Add(name_op(i))

        Next

        'pesticide operations
        Dim data_ops_p() As String = My.Resources.pesticide_ap.Split(New String() {Environment.NewLine}, StringSplitOptions.None)
        Dim op_p_names() As String = My.Resources.pesticide_ap_names.Split(New String() {Environment.NewLine}, StringSplitOptions.None)

        n_ops_p = data_ops_p.Length - 1

        For k = 1 To n_ops_p

            Dim Parts() As String = data_ops_p(k).Split(",")
            i = n_ops_h + n_ops_f + k
            name_op(i) = Trim(op_p_names(k))
            a_op(i) = Val(Parts(1))
            b_op(i) = Val(Parts(2))
            c_op(i) = Val(Parts(3))
            eff_op(i) = Val(Parts(4))
            speed_op(i) = Val(Parts(5))
            width_op(i) = Val(Parts(6))
            draft_op(i) = Val(Parts(7))
            mass_op(i) = Val(Parts(8))
            life_op(i) = Val(Parts(9))
            op_type_op(i) = Parts(10)
            feed_rate(i) = Val(Parts(11))
            tractor_use(i) = Val(Parts(12))

        Next

        ' Total number of slots used in the shared operation arrays.
        n_ops = n_ops_h + n_ops_f + n_ops_p

        'tabs
        TabPage1.Text = vs(162) 'I. Menu
        TabPage2.Text = vs(163) 'II Field - operations
        TabPage3.Text = vs(164) 'III. Crop - operations
        TabPage4.Text = vs(165) 'IV. Field - crop characteristics
        TabPage5.Text = vs(166) 'V. Materials and income

        'labels
        Label26.Text = vs(167) ' Crop planning: addition of crop to each plot for all years: 
        Label27.Text = vs(167) & " " & vs(168) ' Crop planning: addition of crop to each year for all plots 

        'checklistboxes' items
        tractor_clb.Items(0) = vs(169) 'people
        tractor_clb.Items(1) = vs(170) 'animals
        tractor_clb.Items(2) = vs(171) 'tractor

        fuel_clb.Items(0) = vs(172) 'Diesel
        fuel_clb.Items(1) = vs(173) 'electricity

        'context menu
        ToolStripMenuItem2.Text = vs(94)
        ToolStripMenuItem3.Text = vs(19)
        ToolStripMenuItem4.Text = vs(20)
        ' This is literal text, so it is not translated with the vs resource.
        ToolStripMenuItem5.Text = "About CropEBal"
        ToolStripMenuItem6.Text = vs(94)
        ToolStripMenuItem7.Text = vs(19)
        ToolStripMenuItem8.Text = vs(20)
        ToolStripMenuItem9.Text = "About CropEBal"
        ToolStripMenuItem10.Text = vs(94)
        ToolStripMenuItem11.Text = vs(19)
        ToolStripMenuItem12.Text = vs(20)
        ToolStripMenuItem13.Text = "About CropEBal"
        ToolStripMenuItem14.Text = vs(94)
        ToolStripMenuItem15.Text = vs(19)
        ToolStripMenuItem16.Text = vs(20)
        ToolStripMenuItem17.Text = "About CropEBal"
        ToolStripMenuItem18.Text = vs(94)
        ToolStripMenuItem19.Text = vs(19)
        ToolStripMenuItem20.Text = vs(20)
        ToolStripMenuItem21.Text = "About CropEBal"

        ' Setting this raises comboBox1_SelectedIndexChanged, so it must come after name_crop,
        ' latin_name and n_crops are filled. Index 12 is the 13th crop row, and fewer than 13
        ' crops makes this throw ArgumentOutOfRangeException.
        ComboBox1.SelectedIndex = 12

    End Sub

    ''' <summary>
    ''' Adds one row per rotation crop to materials_dgv from the per-crop arrays.
    ''' </summary>
    Private Sub materials() 'show results of materials
        Me.TabPage4.Show()

        For i = 1 To n_rotation
            Dim yield_rounded As Integer
            Dim n_fertb As String
            Dim p_fertb As String
            Dim k_fertb As String
            Dim time_eff As Single

            ' Holds yb(i) rounded to a whole number. Math.Round rounds halves to even: 2.5 gives
            ' 2, 3.5 gives 4.
            yield_rounded = Str(Math.Round(yb(i)))
            n_fertb = Str(Math.Round(n_export(i)))

            ' This is an exact, case-sensitive match on the type text. For these two types the N
            ' column shows 0, while n_export keeps its value.
            If type_cropb(i) = "Forage_legume" Or type_cropb(i) = "Pulses" Then
                n_fertb = Str(0)
            End If

            p_fertb = Str(Math.Round(p_export(i)))
            k_fertb = Str(Math.Round(k_export(i)))

            ' Example: 7.4 h of labor plus 2.5 h additional gives 9.9, shown as 10.
            time_eff = Math.Round(labor_time(i) + additional_labor(i))

            'add data to datagridview
            Dim row As String() = New String() {name_cropb(i), yield_rounded, n_fertb, p_fertb, k_fertb, cero, cero, seed(i), e_seed_matb(i), time_eff, e_labor_hour, Math.Round(transport_in(i))}

            materials_dgv.Rows.Add(row)
            ' These inputs are cleared on every pass. The rows use the values vuelta already
            ' stored per crop.
            transport_input_nad.Value = 0
            additional_labor_nad.Value = 0

        Next
        materials_dgv.ClearSelection()

    End Sub

    ''' <summary>
    ''' Advances i_crop and resets the tillage screen for that crop. Past the end it steps back so
    ''' i_crop stays at n_rotation, then hands over to vuelta.
    ''' </summary>
    Sub control()
        'select next crop
        Dim i As Integer

        i_crop = i_crop + 1

        ListBox4.Items.Clear()

        If i_crop <= n_rotation Then

            tillage_info.ClearSelection()
            tillage_info.Rows.Clear()

            tillage_info.Refresh()

            For Each I In New System.Collections.ArrayList(sowing_clb.CheckedIndices)
                sowing_clb.SetItemChecked(I, False)
                sowing_clb.SelectedIndex = -1

            Next

            Label9.Text = name_cropb(i_crop)

            'add items to listbox
            For j = 1 To n_tools
                ListBox4.Items.Add(name_tool(j))
            Next

            ListBox4.ClearSelected()

            'next tab: tillage operations
            TabControl1.SelectedIndex = 1
        Else
            i_crop = i_crop - 1
            vuelta()
        End If

        ListBox4.ClearSelected()

    End Sub

    ''' <summary>
    ''' Advances i_cropb and clears the inputs so nothing carries over from the previous crop. Past
    ''' the end it steps back and does nothing else.
    ''' </summary>
    Sub control2()

        'after calculation 
        i_cropb = i_cropb + 1
        ListBox5.Items.Clear()
        ListBox6.Items.Clear()
        ListBox8.Items.Clear()

        If i_cropb <= n_rotation Then

            op_info.ClearSelection()
            op_info.Rows.Clear()

            'clean
            Label19.Text = name_cropb(i_cropb)
            dry_pc_nad.Value = 0
            transport_input_amount_nad.Value = 0
            transport_input_distance_nad.Value = 0
            transport_input_nad.Value = 0
            distance_labor_nad.Value = 0
            distance_nad.Value = 0
            distance_train_nad.Value = 0
            distance_sea_nad.Value = 0
            additional_labor_nad.Value = 0

            'add items to ListBoxes
            For j = 1 To n_ops_h
                ListBox8.Items.Add(name_op(j))
            Next

            For k = n_ops_h + 1 To n_ops_h + n_ops_f
                ListBox6.Items.Add(name_op(k))
            Next


            For k = n_ops_h + n_ops_f + 1 To n_ops_h + n_ops_f + n_ops_p

                ListBox5.Items.Add(name_op(k))

            Next


            ListBox8.ClearSelected()
            ListBox6.ClearSelected()
            ListBox5.ClearSelected()

            'next tab: operations
            TabControl1.SelectedIndex = 2
        Else
            i_cropb = i_cropb - 1
        End If
    End Sub

    ''' <summary>
    ''' Closes out crop i_cropb. It runs calculate_rotary first, then stores drying, transport and
    ''' labor from the current inputs before control or materials move on.
    ''' </summary>
    Sub vuelta()
        'DRY
        Dim d1 As Single

        calculate_rotary()

        ' Example: yb 5000 with 20 % dried gives d1 = 1000, which is then multiplied by c_drying.
        d1 = yb(i_cropb) * dry_pc_nad.Value.ToString / 100
        e_drying(i_cropb) = d1 * c_drying


        'e_transport
        ' Distance times coefficient times yb/1000. For example, 200 km at yb 4000 gives 800 ×
        ' c_e_transport_sea.
        e_transport_sea(i_cropb) = (distance_sea_nad.Value) * c_e_transport_sea * yb(i_cropb) / 1000

        e_transport_train(i_cropb) = distance_train_nad.Value * c_e_transport_train * yb(i_cropb) / 1000

        ' The road figure already includes sea and train, so summing all three arrays would count
        ' those twice.
        e_transport(i_cropb) = distance_nad.Value * c_e_transport_road * yb(i_cropb) / 1000 + e_transport_sea(i_cropb) + e_transport_train(i_cropb)

        ' These are stored now because control2 and materials reset the inputs to 0.
        additional_labor(i_cropb) = additional_labor_nad.Value

        distance_labor(i_cropb) = distance_labor_nad.Value

        transport_in(i_cropb) = transport_input_nad.Value

        'control
        If i_cropb < n_rotation Then

            control()

        Else

            materials()
            TabControl1.SelectedIndex = 3

        End If


    End Sub

    ''' <summary>
    ''' Shows the Latin name of the crop picked in ComboBox1.
    ''' </summary>
    Private Sub comboBox1_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBox1.SelectedIndexChanged

        ListBox9.Items.Clear()

        Dim i As Integer

        For i = 1 To n_crops

            ' If names repeat, the first match wins. With no match the loop leaves i at n_crops +
            ' 1, one past the last loaded crop.
            If name_crop(i) = ComboBox1.SelectedItem Then

                Exit For

            End If
        Next

        ListBox9.Items.Add(latin_name(i))

    End Sub

End Class
