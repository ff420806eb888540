Partial Public Class MainForm
    Private feed(,) As Double
    Private prod(,) As Double
    Private heat(,) As Double
    Private h_count As Integer
    Private comp_count As Integer
    Private ghcols As Integer
    Private prow As Integer
    Private t_rows As Integer
    Private colk As Integer
    Private coltotal As Integer
    Private zf As Integer
    Private fz As Integer
    Private wid_col As Integer
    Private heat_total_rows As Integer
    Private general_print As Integer
    Private HTOTALS As Double
    Private htotal As Double
    Private hhtotal As Double
    Private pptotal As Double
    Private s As Double
    Private b As Double
    Private A1 As Double
    Private B1 As Double
    Private C1 As Double
    Private fact_ass As Double
    Private num_stages As Double
    Private strip As Boolean
    Private rect As Boolean
    Private wrong_text As String
    Private t_mass_str1 As Double
    Private t_mass_str2 As Double
    Private t_mass_str3 As Double
    Private per_mass_str1 As Double
    Private per_mass_str2 As Double
    Private per_mass_str3 As Double
    Private mass_str_int As Double
    Private mass_str_int1 As Double
    Private mass_str_int2 As Double
    Private t_mass_sub_1_st1 As Double
    Private dilute_save_option As Boolean
    Private save_option As Boolean
    Private d_rows_mol As Integer
    Private d_cols_mol As Integer
    Private t_rows_mol As Integer
    Private t_cols_mol As Integer
    Private k As Integer
    Private com As Integer
    Private dat_true As Integer

    Public Sub hsolution()
        Throw New NotImplementedException()
    End Sub

    Public Sub grid_display()
        Throw New NotImplementedException()
    End Sub

    Public Sub gridprod()
        Throw New NotImplementedException()
    End Sub

    Public Sub gensave()
        Throw New NotImplementedException()
    End Sub

    Public Sub solve_quad()
        Throw New NotImplementedException()
    End Sub

    Public Sub case_0(ByVal mass As Double)
        Throw New NotImplementedException()
    End Sub

    Public Sub case_1()
        Throw New NotImplementedException()
    End Sub

    Public Sub case_2()
        Throw New NotImplementedException()
    End Sub

    Public Sub case_3()
        Throw New NotImplementedException()
    End Sub

    Public Sub case_4()
        Throw New NotImplementedException()
    End Sub

    Public Sub case_5()
        Throw New NotImplementedException()
    End Sub

    Public Sub case_6()
        Throw New NotImplementedException()
    End Sub

    Public Sub case_02()
        Throw New NotImplementedException()
    End Sub

    Public Sub case_03()
        Throw New NotImplementedException()
    End Sub

    Public Sub case_04()
        Throw New NotImplementedException()
    End Sub

    Public Sub case_12()
        Throw New NotImplementedException()
    End Sub

    Public Sub case_13()
        Throw New NotImplementedException()
    End Sub

    Public Sub case_14()
        Throw New NotImplementedException()
    End Sub

    Public Sub case_15()
        Throw New NotImplementedException()
    End Sub

    Public Sub case_23()
        Throw New NotImplementedException()
    End Sub

    Public Sub case_24()
        Throw New NotImplementedException()
    End Sub

    Public Sub case_25()
        Throw New NotImplementedException()
    End Sub

    Public Sub case_34()
        Throw New NotImplementedException()
    End Sub

    Public Sub molcase()
        Throw New NotImplementedException()
    End Sub

    Public Sub volcase()
        Throw New NotImplementedException()
    End Sub

    Public Sub masscase()
        Throw New NotImplementedException()
    End Sub

    Public Sub wghtcase()
        Throw New NotImplementedException()
    End Sub

    Public Sub for_decpoints()
        Throw New NotImplementedException()
    End Sub

    Public Sub molclear()
        Throw New NotImplementedException()
    End Sub

    Public Sub mol_clear_cells()
        Throw New NotImplementedException()
    End Sub

    Public Sub heat_solvers_setup()
        Throw New NotImplementedException()
    End Sub

    Public Sub setup_heat_options(ByVal text As String, ByVal sender As Object)
        Throw New NotImplementedException()
    End Sub
End Class
