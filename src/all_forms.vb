Imports System.ComponentModel

Partial Public Class all_forms
    Inherits System.Windows.Forms.Form

    Private components As System.ComponentModel.IContainer
    Friend WithEvents Column1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents name_tool_c1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents N_op As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents depth_dgv1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Spacing_dgv1 As System.Windows.Forms.DataGridViewTextBoxColumn

    'In this class I declare variables used in several forms so they are visible or usable in all the forms
    'I put here, also, the variables that I wrote later to avoid that variables are assigned a value that was previously assigned
    'This is very important because variables can also exist without being visible in later codes 

    ''' <summary>
    ''' The count is held as a String, so any arithmetic or bound that uses it goes through a
    ''' conversion. Text that is not a number throws InvalidCastException at that point.
    ''' </summary>
    Public n_types As String ' number of type of crops

    ''' <summary>
    ''' These are instance fields of the form. Another form sees them only through a reference to
    ''' this same all_forms object. A second instance starts with its own zeroed copies.
    ''' </summary>
    Public n_rotation As Integer ' variable indicating the number of rotation
    Public i_tillage As Integer ' variable for managing the input of tillage
    ''' <summary>
    ''' Every method on the form shares this one field. A loop on i that calls another routine which
    ''' also loops on i resumes with the value that routine left behind, so nested loops need
    ''' separate counters.
    ''' </summary>
    Public i As Integer ' general for queues

    Public n_ops_p As Integer ' number of operations. General name

    Public i_n_rotation As Integer ' index for moving in formation of roatations

    Public ff1 As Single
    Public ff2 As Single
    Public ff3 As Single
    Public ff4 As Single
    Public ff5 As Single
    Public ratio_e_fuel_e_used As Single

    Public xfactor As Single

    Public yield_dm As Single
    Public res_dm As Single

    Public n_type_soil As Integer                 ' number of type of soil

    Public strategy As Integer

    Public n_crops As Integer 'number of crops and fertilizer aplications in the current rotation.

    Public MFC As Single 'variables para uso general como factor de drenaje o factores de perdida de suelo, o factor de compactacion del skelograma'


    'non defined held variables used to pass data between all forms
    Public w As Single
    Public i_crop As Integer
    ''' <summary>
    ''' k and j are instance fields like i. A loop on k or j in one routine is overwritten by any
    ''' routine it calls that reuses the same name.
    ''' </summary>
    Public k As Integer
    Public j As Integer
    Public i_cropb As Integer
    Public i_soil_type As Integer


    Public mass_implement As Single
    Public life_implement As Single
    Public e_per_ha_ind As Single
    Public xf As Single
    Public life_tractor As Single



    Public REM_implement As Single
    Public REM_other As Single
    Public REM_tractor As Single
    Public mass_tractor As Single
    Public c_n As Single
    Public c_p As Single
    Public c_k As Single
    Public c_drying As Single
    Public c_pesticide As Single
    Public cw_brackish As Single
    Public cw_sea_water As Single
    Public ei_drip As Single
    Public ei_pivot As Single
    Public ei_sprinkler As Single
    Public ei_surface As Single
    Public eff_motor_electric As Single
    Public eff_motor_diesel As Single
    Public h_op_drip As Single
    Public h_op_pivot As Single
    Public h_op_sprinkler As Single
    Public c_e_person As Single
    Public c_e_transport_road As Single
    Public c_e_transport_train As Single
    Public c_e_transport_sea As Single
    Public e_labor_hour As Single

    Public n_tools As Integer

    Public n_sows As Integer
    Public n_rep As Integer

    Public E_ind_var_irrig As Single

    ''' <summary>
    ''' Single keeps about seven significant digits. Above 16,777,216, adding 1 leaves the total
    ''' unchanged, so many small additions to a large running sum are rounded away.
    ''' </summary>
    Public cum_n As Single
    Public cum_p As Single
    Public cum_k As Single
    Public cum_n_rot As Single
    Public cum_p_rot As Single
    Public cum_k_rot As Single
    ''' <summary>
    ''' The energy totals are also Single, so a contribution below about one ten-millionth of the
    ''' running total is lost when added to it.
    ''' </summary>
    Public total_e_input As Single
    Public total_e_output As Single
    Public e_efficiency As Single

    Public n_applied As Single 'Ammount of N synthetic fertilization applied
    Public p_applied As Single 'Ammount of P synthetic fertilization appliced
    Public k_applied As Single 'Ammount of K synthetic fertilization appliced

    Public n_fertilizer_aps As Integer
    Public n_pesticide_aps As Integer
    Public ijk As Integer
    Public number_fertilizer_list As Integer
    Public nada As String
    Public ahora As String
    Public n_ops As Integer
    Public n_ops_h As Integer
    Public n_ops_f As Integer


End Class
