Partial Public Class MainForm
    Private Const pi As Double = Math.PI
    Private picbox_x, picbox_y, picbox_yh, picbox_xh As Integer
    Private MouseDownweb As Boolean
    Private m_point As Boolean
    Private mySelectedNode As System.Windows.Forms.TreeNode
    Private TabTarget As SizeF
    Private m_PanStartPoint As Point
    Private m_X1 As Integer
    Private m_Y1 As Integer
    Private m_X2 As Integer
    Private m_Y2 As Integer
    Private oDeltaX As Integer
    Private oDeltaY As Integer
    Private pro_path As String
    Private sb As System.Text.StringBuilder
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
    Private sdefplaylist As String
    Private sdefburnlist As String
    Private numDrives As Integer
    Private ltotalfilesize As Long
    Private burndiscfreespace As Double
    Private berase As Boolean
    Private istrtext As Integer
    Private result As Integer
    Private trig As String
    Private do_once As Boolean
    Private mDrawRect As Boolean
    Private mPicBoxMouseDownFlag As Boolean
    Private mblnDragOKFlag As Boolean
    Private mblnCheckDragFlag As Boolean
    Private mMouseIsOnRectTopLeftFlag As Boolean
    Private mMouseIsOnRectTopFlag As Boolean
    Private mMouseIsOnRectTopRightFlag As Boolean
    Private mMouseIsOnRectRightFlag As Boolean
    Private mMouseIsOnRectBottomRightFlag As Boolean
    Private mMouseIsOnRectBottomFlag As Boolean
    Private mMouseIsOnRectBottomLeftFlag As Boolean
    Private mMouseIsOnRectLeftFlag As Boolean
    Private mPicBoxMouseMovedFlag As Boolean
    Private mblnResizingPicBoxFlag As Boolean
    Private mMousePointMove As Point
    Private mMousePointDown As Point
    Private mMousePointUp As Point
    Private mMousePointDownScrCo As Point
    Private mPicBoxOldHeight As Integer
    Private mPicBoxOldWidth As Integer
    Private mPicBoxTopWhenMouseDown As Integer
    Private mPicBoxLeftWhenMouseDown As Integer
    Private mPicBoxTopWhenMouseDownSC As Integer
    Private mPicBoxLeftWhenMouseDownSC As Integer
    Private cltrflowmetercounter As Integer
    Private cltrvesselcounter As Integer
    Private clt2waycounter As Integer
    Private cltr3waycounter As Integer
    Private iprocesstime As Double
    Private setdivide As Double
    Private start_time_minute As Integer
    Private setminute As Integer
    Private sethour As Integer
    Private setsecond As Integer
    Private elasped_time As Integer
    Private bstart As Boolean
    Private proddline As Boolean
    Private proddsquare As Boolean
    Private proddcircle As Boolean
    Private proddlines As Boolean
    Private bredraw As Boolean
    Private bselect As Boolean
    Private profirstpoint As Integer
    Private ifirstpointx As Integer
    Private ifirstpointy As Integer
    Private proSelectfirstpoint As Integer
    Private ilabelcounter As Integer
    Private mouseX As Integer
    Private mouseY As Integer
    Private nCurrentPage As Integer
    Private currentfont As Font
    Private currentcolour As Color
    Private mDrawRectlb As Boolean
    Private bchemdesselect As Boolean
    Private proddlinechem As Boolean
    Private proddsquarechem As Boolean
    Private proddcirclechem As Boolean
    Private proddlineschem As Boolean
    Private scrtlname As String
    Private profirstpointchem As Integer
    Private proSelectfirstpointchem As Integer
    Private ifirstpointxchem As Integer
    Private ifirstpointychem As Integer
    Private Shared m_vb6FormDefInstance As MainForm
    Private Shared m_InitializingDefInstance As Boolean
    Private arrpump As System.Collections.ArrayList
    Private arrayfileslist As New ArrayList
    Private arrdontplay As New ArrayList
    Private webcontrolsnames As New ArrayList
    Private arritems As New ArrayList
    Private arrvalues As New ArrayList
    Private arrsavevalues As New ArrayList
    Private arrgraphics As New ArrayList
    Private mnucolouropts As New ArrayList
    Private arrselectgraphics As New ArrayList
    Private arrlabelitems As New ArrayList
    Private mnuchemdessturs As New ArrayList
    Private arrperidc As New ArrayList
    Private stringSeparators() As String = {"|^|"}

    Public Sub units_solutions(ByVal value As Double, ByVal factor As Double)
        Throw New NotImplementedException()
    End Sub

    Public Sub units_check()
        Throw New NotImplementedException()
    End Sub

    Public Sub units_label(ByVal unit As String)
        Throw New NotImplementedException()
    End Sub

    Public Sub setup_units()
        Throw New NotImplementedException()
    End Sub

    Public Sub setup_units_options(ByVal quantity As String)
        Throw New NotImplementedException()
    End Sub

    Public Sub unitsset_setup()
        Throw New NotImplementedException()
    End Sub

    Public Sub setup_unitset()
        Throw New NotImplementedException()
    End Sub

    Public Sub search_chemdat(ByVal file As String, ByVal item As String)
        Throw New NotImplementedException()
    End Sub

    Public Sub chem_prop_calculations(ByVal topic As String)
        Throw New NotImplementedException()
    End Sub

    Public Sub chemical_setup(ByVal kind As String)
        Throw New NotImplementedException()
    End Sub

    Public Sub createcontectmnu()
        Throw New NotImplementedException()
    End Sub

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

    Public Sub check_boxes_forces(ByVal ctrl As Control, ByVal box As Object)
        Throw New NotImplementedException()
    End Sub

    Public Sub solve_quad()
        Throw New NotImplementedException()
    End Sub

    Public Sub displayinstructions(ByVal itab As Integer, ByVal topic As String)
        Throw New NotImplementedException()
    End Sub

    Public Sub setup_sidetree(ByVal itab As Integer)
        Throw New NotImplementedException()
    End Sub

    Public Sub chk_user()
        Throw New NotImplementedException()
    End Sub

    Public Function rtncontrols(ByVal name As String, ByVal tabname As String) As Control()
        Throw New NotImplementedException()
    End Function

    Public Sub removechks(ByVal bclear As Boolean)
        Throw New NotImplementedException()
    End Sub

    Public Sub programs_setup()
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

    Public Sub spreadsheet_setup()
        Throw New NotImplementedException()
    End Sub

    Public Sub process_start(ByVal path As String, ByVal args As String)
        Throw New NotImplementedException()
    End Sub

    Public Sub equation_solvers_setup()
        Throw New NotImplementedException()
    End Sub

    Public Sub setup_equations(ByVal text As String, ByVal parentIndex As Integer, ByVal childIndex As Integer, ByVal sender As Object)
        Throw New NotImplementedException()
    End Sub

    Public Sub heat_solvers_setup()
        Throw New NotImplementedException()
    End Sub

    Public Sub setup_heat_options(ByVal text As String, ByVal sender As Object)
        Throw New NotImplementedException()
    End Sub

    Public Sub info_chart_setup()
        Throw New NotImplementedException()
    End Sub

    Public Sub GetAllNodes_savefile(ByVal tree As TreeView)
        Throw New NotImplementedException()
    End Sub

    Public Function checkext(ByVal path As String) As ArrayList
        Throw New NotImplementedException()
    End Function

    Public Sub addfilestolistview(ByVal files As ArrayList)
        Throw New NotImplementedException()
    End Sub

    Public Sub playmusiclist(ByVal files As ArrayList)
        Throw New NotImplementedException()
    End Sub

    Public Sub pmusiclist(ByVal listname As String)
        Throw New NotImplementedException()
    End Sub

    Public Sub Addplaymusiclist(ByVal listname As String, ByVal files As ArrayList)
        Throw New NotImplementedException()
    End Sub

    Public Sub removeplaymusiclist(ByVal files As ArrayList)
        Throw New NotImplementedException()
    End Sub

    Public Sub play_current_item_info()
        Throw New NotImplementedException()
    End Sub

    Public Sub clearremoveplaylist(ByVal listname As String, ByVal bremove As Boolean)
        Throw New NotImplementedException()
    End Sub

    Public Sub play_the_playlist(ByVal listname As String)
        Throw New NotImplementedException()
    End Sub

    Public Sub playingnow(ByVal name As String)
        Throw New NotImplementedException()
    End Sub

    Public Function rtnfilename(ByVal path As String) As String
        Throw New NotImplementedException()
    End Function

    Public Sub addfilestoBurnview(ByVal files As ArrayList)
        Throw New NotImplementedException()
    End Sub

    Public Sub addfilestoRipview(ByVal files As ArrayList)
        Throw New NotImplementedException()
    End Sub

    Public Function rtnplaylistdata(ByVal listname As String) As ArrayList
        Throw New NotImplementedException()
    End Function

    Public Sub Set_play_current_position(ByVal position As Integer)
        Throw New NotImplementedException()
    End Sub

    Public Sub Set_play_volume(ByVal volume As Integer)
        Throw New NotImplementedException()
    End Sub

    Public Sub addfilestoRipviewlist(ByVal files As ArrayList)
        Throw New NotImplementedException()
    End Sub

    Public Function cdburnfuncs(ByVal op As Integer, ByVal drive As String) As ArrayList
        Throw New NotImplementedException()
    End Function

    Public Function convertfilestosize(ByVal size As Long) As ArrayList
        Throw New NotImplementedException()
    End Function

    Public Function EvaluateExp(ByVal Expression As String, ByRef Result As Double, ByVal OffSet As Short, ByVal ObjSrc As Object, ByVal ObjDes As Object) As Boolean
        Throw New NotImplementedException()
    End Function

    Public Function IsOperation(ByVal op As String) As Boolean
        Throw New NotImplementedException()
    End Function

    Public Sub showdatacrlt(ByVal sender As Object, ByVal e As MouseEventArgs)
        Throw New NotImplementedException()
    End Sub

    Public Sub setcomboboxes(ByVal irow As Integer, ByVal icolumn As Integer, ByVal colname As String, ByVal controlname As String)
        Throw New NotImplementedException()
    End Sub

    Public Sub turnonoffitems(ByVal itemname As String, ByVal irow As Integer)
        Throw New NotImplementedException()
    End Sub

    Public Sub drawlines(ByVal item As Object, ByVal e As PaintEventArgs)
        Throw New NotImplementedException()
    End Sub

    Public Sub chemsavefile()
        Throw New NotImplementedException()
    End Sub

    Public Sub clearchemdesign()
        Throw New NotImplementedException()
    End Sub

    Public Sub chemdescrlt(ByVal sender As Object, ByVal e As MouseEventArgs)
        Throw New NotImplementedException()
    End Sub

    Public Sub PicchemdesBox1_Showtext(ByVal sender As Object, ByVal e As EventArgs)
        Throw New NotImplementedException()
    End Sub

    Public Sub createchemdeslabel(ByVal bopen As Boolean, ByVal parts() As String)
        Throw New NotImplementedException()
    End Sub

    Public Sub drawgrapics(ByVal tabname As String)
        Throw New NotImplementedException()
    End Sub

    Public Function checkformopen(ByVal name As String) As Boolean
        Throw New NotImplementedException()
    End Function

    Public Sub ToolStripButton2pastegraph_Click(ByVal sender As Object, ByVal e As EventArgs)
        Throw New NotImplementedException()
    End Sub

    Public Sub ToolStripButton2printgraph_Click(ByVal sender As Object, ByVal e As EventArgs)
        Throw New NotImplementedException()
    End Sub

    Public Sub ToolStripButton1graphprintpreview_Click(ByVal sender As Object, ByVal e As EventArgs)
        Throw New NotImplementedException()
    End Sub

    Public Sub ToolStripButton2graphprintpage_Click(ByVal sender As Object, ByVal e As EventArgs)
        Throw New NotImplementedException()
    End Sub

    Public Sub paste_data(ByVal icase As Integer, ByVal data As String)
        Throw New NotImplementedException()
    End Sub
End Class
