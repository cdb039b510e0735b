Option Explicit On
Imports System.Math
Partial Public Class all_forms
    Inherits System.Windows.Forms.Form

    Public type_name(900) As String
    Public crops_per_type(90) As Integer
    ''' <summary>
    ''' VB array bounds are inclusive upper indices, so (200) gives 201 slots, 0 to 200, and index
    ''' 201 throws IndexOutOfRangeException. The same rule sizes every array on this form.
    ''' </summary>
    Public n_crop_rot(200) As Integer
    Public burning(200) As Integer
    Public cv(200) As Integer
    Public crop_rot(200) As String
    Public name_crop(200) As String
    Public type_crop(200) As String 'type of crop code
    Public harvested(200) As String
    Public residue(200) As String
    Public name_cropb(200) As String
    Public type_cropb(200) As String
    Public vs(900) As String
    Public irrigation_method(4) As String
    Public op_type_op(200) As String
    Public latin_name(900) As String
    Public hi_est(200) As Single 'Estimated harvest index at harvest
    Public fres_est(200) As Single 'Estimated ratio of residue to yield
    Public n_h(200), p_h(200), k_h(200), n_r(200), p_r(200), k_r(200), n_fix(200) As Single
    Public width_t(200) As Single
    Public e_transport_input(20) As Single 'energy transported for inputs, seed, fertilizer (kg/ha m?)
    Public n_hb(200), p_hb(200), k_hb(200), n_rb(200), p_rb(200), k_rb(200), n_fixb(200) As Single
    Public labor_time(30) As Single 'function for calculating labor requirement based on time (sec*ha) (sec/ha)
    ''' <summary>
    ''' Tractive efficiency of the chosen traction at indices 1 to 3, one per soil condition, which
    ''' calculate_draft picks by the tool's disturbed value.
    ''' </summary>
    Public txe(3) As Single
    ''' <summary>
    ''' Holds seven entries, indices 0 to 6.
    ''' </summary>
    Public soil_textures(6) As String 'Soil textures
    Public hi(200) As Single 'Harvest index
    Public fres(200) As Single 'Ratio of residue to yield
    Public dmh(200) As Single 'Dry matter harvested fom 1 kg of crop as harvested
    Public dmr(200) As Single 'Dry matter of residue from 1 kg of crop as harvested
    Public ge(900) As Single 'Gross energy content of crop biomass
    Public prot(900), fat(900), ash(900), y(900) As Single 'Crude protein, fat, ash, yield
    Public e_export_yield(20), e_export_res(20), e_not_export(20) As Single
    Public seed_rateb(900) As Single 'seeding rate
    Public e_seed_matb(900) As Single 'energy embodiment in seeds
    Public hib(200) As Single 'Harvest index
    Public fresb(200) As Single 'Residue to yield ratio
    Public dmhb(200) As Single
    Public dmrb(200) As Single
    Public geb(900), protb(900), fatb(900), ashb(900), yb(900) As Single
    Public nrep(200) As Single
    Public seed(200) As Single
    Public n_export(20), p_export(20), k_export(20), transport_in(20) As Single
    Public disturbed(90) As Integer
    ''' <summary>
    ''' Gives 11 by 81 entries, first index 0 to 10 and second 0 to 80, the same shape as draft.
    ''' </summary>
    Public name_what(10, 80) As String 'Name of what is transported
    Public draft(10, 80) As Single 'Draft per width
    Public e_drying(30) As Single
    Public e_transport(30) As Single 'Energy transportation per unit of grain (MJ*kg/kg*m?)
    Public e_other_op(10, 90) As Single
    Public e_planting(30), e_tillage(30), e_fertilizer_ap(30), e_pesticide_ap(30) As Single
    Public e_harvest(30), e_labor(20), e_transport_labor(20), distance_labor(20), additional_labor(20) As Single
    Public e_transport_sea(20), e_transport_train(20) As Single
    Public seed_rate(900) As Single 'Seeding rate for group x kg/ha
    Public e_seed_mat(900) As Single 'Energy embodiment of seeds (MJ/kg)

    Public name_tool(80), name_units(80) As String 'Name of tool being used
    Public op_type(200) As String 'drying and cobine for moisture, fertilizing percentages
    Public cero As String = "0"
    Public cn(900), cp(900), ck(900), price_fert(900) As Single
    Public cca(900), cmg(900), cs(900) As Single
    Public cnz(900), cpz(900), ckz(900) As Single
    Public ccaz(900), cmgz(900), csz(900) As Single
    Public price_fertz(900) As Single
    Public e_fertilizer(10), e_seed(10), e_pesticide(10), e_post(30), e_other(30) As Single
    Public type_fert(900), type_fertz(900) As Integer 'Type of fertilizer blend
    ''' <summary>
    ''' order(300, 300) allocates 301 by 301 = 90,601 integers each time the form is created.
    ''' </summary>
    Public numf(10, 500), order(300, 300) As Integer
    Public n_fix_c(200) As Integer
    Public name_fert(900), name_fertz(900), fertil(900) As String 'Fertilizer number, energy embodiment, price
    Public uno As String = "1"
    'Variables for tools database
    Public a_par(80), b_par(80), c_par(80), f_till(80, 3), speed(80), depth(80), spacing(80), effic(80), mass(80), life(80), width_op(80) As Single
    'Variables for operations data
    Public name_op(200) As String
    Public a_op(200), b_op(200), c_op(200), eff_op(200), speed_op(200), draft_op(200), mass_op(200), life_op(200), feed_rate(200), tractor_use(200) As Single

    Public Sub New()
        InitializeComponent()
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Finally makes the base Dispose run even if disposing the components throws.
        Try
            ' Components are released only when disposing is True. When it is False they are left
            ' alone and only the base class is called.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub
End Class
