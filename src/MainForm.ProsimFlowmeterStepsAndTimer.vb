' Runs a process simulation stored in the grddata grid, where each row is an item such as a
' flowmeter, pump, vessel or valve. On each tick, the Tprosim timer visits the rows. For each row
' it builds a list of "column|value" strings with getsaveitemdata and passes that list, with the
' row index, to the routine for the item's type. The flowmeter and three-way valve routines find
' their upstream rows by name and number, add up their outflows, and write inflow and outflow back
' into the grid; they may also reset a linked vessel's volume, and then they redraw. The shared
' counter elasped_time counts ticks and controls the timed opening settings, and the remaining
' handlers switch drawing modes, open settings and preview printing.
Imports System.Drawing.Text
Imports Microsoft.Win32
Imports Microsoft.VisualBasic.Compatibility.VB6
Imports System.Drawing.Imaging
Imports System.Runtime.InteropServices
Imports System.ComponentModel
Imports System.Windows.Forms.DataVisualization.Charting
Imports Microsoft.VisualBasic.PowerPacks.Printing

Partial Public Class MainForm
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Computes a flowmeter row's outflow as the sum of up to two upstream outflows plus its own
    ''' manual value, then scales it by the open percent or the timed percent; the result lands in
    ''' colflowout for downstream rows to read.
    ''' </summary>
    Public Sub flowmeter_start(ByVal avalues As ArrayList, ByVal irow As Integer)

        ' paintargs and imainstatus stay Nothing and are only passed to drawlines at the end; fv2
        ' and formx are set but never read here.
        Dim paintargs As PaintEventArgs = Nothing
        Dim flowtotleft As Double = 0.0
        Dim faval, fbval, fv1, fv2, faval1, formx As Double
        faval = 0.0 : fbval = 0.0 : fv1 = 0.0 : fv2 = 0.0 : faval1 = 0.0 : formx = 0.0
        Dim vesselvolume As Double = 0.0
        Dim pervolutea As Double
        Dim i As Integer
        Dim imainstatus As Object
        Dim valvecloseperatend As Double = 0.0
        Dim arrtempvalues() As String
        pervolutea = 0.0 : imainstatus = Nothing
        arrtempvalues = Nothing
        i = 0
        With grddata
            '5 Flow input
            'Receive flow from only one input
            arrtempvalues = avalues(2).split("|")
            ' Each list entry comes from getsaveitemdata as "columnName|cellText", so index 1
            ' after splitting is the cell text, and an empty cell arrives as "<select>", which
            ' skips the lookup. The lookup also runs only while the row's colItemInput cell is
            ' editable.
            If Not arrtempvalues(1).ToString.ToLower = "<select>" And Not .Rows(irow).Cells("colItemInput").ReadOnly Then
                ' A "manual" source adds nothing here, so faval stays 0; the manual amount comes
                ' from coltxtmanualvalue below.
                If arrtempvalues(1).ToString.ToLower = "manual" Then
                Else
                    ' The source must read "itemname_itemnumber". Text without an underscore makes
                    ' words(1) raise an error, which Tprosim_Tick catches and stops the run.
                    Dim words() As String = arrtempvalues(1).ToString.Split("_")
                    ' The scan does not stop at a match, so if two rows share a name and number,
                    ' the lower one in the grid wins. A non-numeric outflow counts as 0.
                    For i = 0 To .Rows.Count - 1
                        If Not IsNothing(.Rows(i).Cells("colitemname").Value) And Not IsNothing(.Rows(i).Cells("colitemnumber").Value) Then
                            If .Rows(i).Cells("colitemname").Value.ToString.ToLower = words(0).ToLower And .Rows(i).Cells("colitemnumber").Value.ToString.ToLower = words(1).ToLower Then
                                If IsNumeric(.Rows(i).Cells("colflowout").Value) Then
                                    faval = CType(.Rows(i).Cells("colflowout").Value, Double)
                                Else
                                    faval = 0
                                End If
                            End If
                        End If
                    Next i
                End If
            End If
            'Send flow input2
            arrtempvalues = avalues(3).split("|")
            ' The second source works like the first but reads the upstream row's colflowout1, the
            ' second outlet of a three-way valve, and is checked only while colItemInput1 is
            ' editable.
            If Not arrtempvalues(1).ToString.ToLower = "<select>" And Not .Rows(irow).Cells("colItemInput1").ReadOnly Then
                If arrtempvalues(1).ToString.ToLower = "manual" Then
                Else
                    Dim words() As String = arrtempvalues(1).ToString.Split("_")
                    For i = 0 To .Rows.Count - 1
                        If Not IsNothing(.Rows(i).Cells("colitemname").Value) And Not IsNothing(.Rows(i).Cells("colitemnumber").Value) Then
                            If .Rows(i).Cells("colitemname").Value.ToString.ToLower = words(0).ToLower And .Rows(i).Cells("colitemnumber").Value.ToString.ToLower = words(1).ToLower Then
                                If IsNumeric(.Rows(i).Cells("colflowout1").Value) Then
                                    fbval = CType(.Rows(i).Cells("colflowout1").Value, Double)
                                Else
                                    fbval = 0
                                End If
                            End If
                        End If
                    Next i
                End If
            End If
            ' CType turns an empty cell into 0 but raises an error on non-numeric text, and that
            ' error ends the run through the tick handler.
            flowtotleft = CType(.Rows(irow).Cells("coltxtmanualvalue").Value, Double)
            ' Example: upstream flows of 10 and 5 plus a manual value of 2 give faval1 = 17.
            faval1 = fbval + faval + flowtotleft
            'Assign flowin flowin 1 also
            .Rows(irow).Cells("colflowin").Value = faval
            .Rows(irow).Cells("colflowin1").Value = fbval
            'If flowmeter has draint to tank or vessel
            If .Rows(irow).Cells("colhlevel").Value = True Then
                ' This runs only when a drain vessel is chosen and its cell is editable. The
                ' matching vessel row is found by the name "vessel" and a number equal to
                ' coltanknumber.
                If Not .Rows(irow).Cells("coltanknumber").Value.ToString.ToLower = "<select>" And Not .Rows(irow).Cells("coltanknumber").ReadOnly Then
                    For i = 0 To .Rows.Count - 1
                        If Not IsNothing(.Rows(i).Cells("colitemname").Value) And Not IsNothing(.Rows(i).Cells("colitemnumber").Value) Then
                            If .Rows(i).Cells("colitemname").Value.ToString.ToLower = "vessel" And .Rows(i).Cells("colitemnumber").Value.ToString.ToLower = .Rows(irow).Cells("coltanknumber").Value.ToString.ToLower Then
                                If IsNumeric(.Rows(i).Cells("colvesselvolume").Value) Then
                                    fv1 = CType(.Rows(i).Cells("colvesselvolume").Value, Double)
                                Else
                                    fv1 = 0
                                End If
                                'Vessel current volume 
                                If IsNumeric(.Rows(i).Cells("coltotvolume").Value) Then
                                    vesselvolume = CType(.Rows(i).Cells("coltotvolume").Value, Double)
                                Else
                                    vesselvolume = 0
                                End If
                                'Value can be closed: the vessel's fill percent (fv1 holds its total volume)
                                valvecloseperatend = 100 * (vesselvolume / fv1)
                                'Vessel percentage
                                If IsNumeric(.Rows(i).Cells("colvessflowoutpercent").Value) Then
                                    pervolutea = CType(.Rows(i).Cells("colvessflowoutpercent").Value, Double)
                                Else
                                    pervolutea = 0
                                End If
                                ' Example: a colvessflowoutpercent of 30 is at least the 25
                                ' percent fill, so the vessel's coltotvolume is replaced. The new
                                ' value is this meter's total flow times the open percent stored
                                ' on the vessel row, not on this row.
                                If pervolutea >= valvecloseperatend Then
                                    .Rows(i).Cells("coltotvolume").Value = faval1 * (.Rows(i).Cells("colopenpercent").Value / 100)
                                End If
                            End If
                        End If
                    Next i
                End If
            End If
            ' In manual mode the open percent cuts the flow, so 17 at 50 percent gives 8.5;
            ' otherwise the full total passes through. Either way colflowout is written on every
            ' call.
            If .Rows(irow).Cells("colmanual").Value = True Then
                .Rows(irow).Cells("colflowout").Value = faval1 * (.Rows(irow).Cells("colopenpercent").Value / 100)
            Else
                .Rows(irow).Cells("colflowout").Value = faval1
            End If
            'Closed gradually
            If .Rows(irow).Cells("coltime").Value = True Then
                If IsNumeric(.Rows(irow).Cells("coltimetxt").Value) Then
                    If .Rows(irow).Cells("coltimetxt").Value * 60 >= elasped_time Then
                        .Rows(irow).Cells("colflowout").Value = faval1 * (.Rows(irow).Cells("coltxttimeopenper").Value / 100)
                    End If
                End If
            End If
        End With

        ' Repaints the diagram so the new flow values show at once; no status object or paint
        ' arguments are supplied.
        drawlines(imainstatus, paintargs)

    End Sub

    ''' <summary>
    ''' Works like flowmeter_start, but has no manual inflow term and splits the total between two
    ''' outlets, colflowout and colflowout1, so that together they always equal the inflow when a
    ''' split applies.
    ''' </summary>
    Public Sub valve_start(ByVal avalues As ArrayList, ByVal irow As Integer)

        Dim paintargs As PaintEventArgs = Nothing
        Dim flowtotleft As Double = 0.0
        Dim faval, fbval, fv1, fv2, faval1, formx As Double
        faval = 0.0 : fbval = 0.0 : fv1 = 0.0 : fv2 = 0.0 : faval1 = 0.0 : formx = 0.0
        Dim vesselvolume As Double = 0.0
        Dim pervolutea As Double
        Dim i As Integer
        Dim imainstatus As Object
        Dim valvecloseperatend As Double = 0.0
        Dim arrtempvalues() As String
        pervolutea = 0.0 : imainstatus = Nothing
        arrtempvalues = Nothing
        i = 0
        With grddata
            '1 Flow input
            'Receive flow from only one input
            arrtempvalues = avalues(2).split("|")
            ' The inputs are looked up with the same "name_number" rule as in flowmeter_start. The
            ' last matching row wins, and a non-numeric upstream value counts as 0.
            If Not arrtempvalues(1).ToString.ToLower = "<select>" And Not .Rows(irow).Cells("colItemInput").ReadOnly Then
                If arrtempvalues(1).ToString.ToLower = "manual" Then
                Else
                    Dim words() As String = arrtempvalues(1).ToString.Split("_")
                    For i = 0 To .Rows.Count - 1
                        If Not IsNothing(.Rows(i).Cells("colitemname").Value) And Not IsNothing(.Rows(i).Cells("colitemnumber").Value) Then
                            If .Rows(i).Cells("colitemname").Value.ToString.ToLower = words(0).ToLower And .Rows(i).Cells("colitemnumber").Value.ToString.ToLower = words(1).ToLower Then
                                If IsNumeric(.Rows(i).Cells("colflowout").Value) Then
                                    faval = CType(.Rows(i).Cells("colflowout").Value, Double)
                                Else
                                    faval = 0
                                End If
                            End If
                        End If
                    Next i
                End If
            End If
            'Send flow input2
            arrtempvalues = avalues(3).split("|")
            If Not arrtempvalues(1).ToString.ToLower = "<select>" And Not .Rows(irow).Cells("colItemInput1").ReadOnly Then
                If arrtempvalues(1).ToString.ToLower = "manual" Then
                Else
                    Dim words() As String = arrtempvalues(1).ToString.Split("_")
                    For i = 0 To .Rows.Count - 1
                        If Not IsNothing(.Rows(i).Cells("colitemname").Value) And Not IsNothing(.Rows(i).Cells("colitemnumber").Value) Then
                            If .Rows(i).Cells("colitemname").Value.ToString.ToLower = words(0).ToLower And .Rows(i).Cells("colitemnumber").Value.ToString.ToLower = words(1).ToLower Then
                                If IsNumeric(.Rows(i).Cells("colflowout1").Value) Then
                                    fbval = CType(.Rows(i).Cells("colflowout1").Value, Double)
                                Else
                                    fbval = 0
                                End If
                            End If
                        End If
                    Next i
                End If
            End If
            ' No manual value is added here, unlike the flowmeter, so the valve only passes on
            ' what its upstream rows supply.
            faval1 = fbval + faval
            '2 divide flow into output1 and output 2
            .Rows(irow).Cells("colflowin").Value = faval
            .Rows(irow).Cells("colflowin1").Value = fbval
            'If three way valve has draint to tank or vessel
            If .Rows(irow).Cells("colhlevel").Value = True Then
                ' The vessel reset follows the same rule as in flowmeter_start: the vessel's
                ' coltotvolume is rewritten when its flow-out percent reaches its current fill
                ' percent.
                If Not .Rows(irow).Cells("coltanknumber").Value.ToString.ToLower = "<select>" And Not .Rows(irow).Cells("coltanknumber").ReadOnly Then
                    For i = 0 To .Rows.Count - 1
                        If Not IsNothing(.Rows(i).Cells("colitemname").Value) And Not IsNothing(.Rows(i).Cells("colitemnumber").Value) Then
                            If .Rows(i).Cells("colitemname").Value.ToString.ToLower = "vessel" And .Rows(i).Cells("colitemnumber").Value.ToString.ToLower = .Rows(irow).Cells("coltanknumber").Value.ToString.ToLower Then
                                If IsNumeric(.Rows(i).Cells("colvesselvolume").Value) Then
                                    fv1 = CType(.Rows(i).Cells("colvesselvolume").Value, Double)
                                Else
                                    fv1 = 0
                                End If
                                'Vessel current volume 
                                If IsNumeric(.Rows(i).Cells("coltotvolume").Value) Then
                                    vesselvolume = CType(.Rows(i).Cells("coltotvolume").Value, Double)
                                Else
                                    vesselvolume = 0
                                End If
                                'Value can be closed: the vessel's fill percent (fv1 holds its total volume)
                                valvecloseperatend = 100 * (vesselvolume / fv1)
                                'Vessel percentage
                                If IsNumeric(.Rows(i).Cells("colvessflowoutpercent").Value) Then
                                    pervolutea = CType(.Rows(i).Cells("colvessflowoutpercent").Value, Double)
                                Else
                                    pervolutea = 0
                                End If
                                If pervolutea >= valvecloseperatend Then
                                    .Rows(i).Cells("coltotvolume").Value = faval1 * (.Rows(i).Cells("colopenpercent").Value / 100)
                                End If
                            End If
                        End If
                    Next i
                End If
            End If
            'Manual value
            If .Rows(irow).Cells("colmanual").Value = True Then
                .Rows(irow).Cells("colflowout").Value = faval1 * (.Rows(irow).Cells("colopenpercent").Value / 100)
                .Rows(irow).Cells("colflowout1").Value = faval1 - CType(.Rows(irow).Cells("colflowout").Value, Double)
            End If
            'Closed gradually
            If .Rows(irow).Cells("coltime").Value = True Then
                If IsNumeric(.Rows(irow).Cells("coltimetxt").Value) Then
                    If .Rows(irow).Cells("coltimetxt").Value * 60 >= elasped_time Then
                        .Rows(irow).Cells("colflowout").Value = faval1 * (.Rows(irow).Cells("coltxttimeopenper").Value / 100)
                        .Rows(irow).Cells("colflowout1").Value = faval1 - CType(.Rows(irow).Cells("colflowout").Value, Double)
                    End If
                End If
            End If
        End With
        drawlines(imainstatus, paintargs)

    End Sub

    ''' <summary>
    ''' Has two modes. With bsave True it copies the fixed positions of arrval into named cells of
    ''' row irow and returns an empty list. With bsave False it reads the row into
    ''' "columnName|value" strings in grid column order, and the step routines index that list by
    ''' position.
    ''' </summary>
    Public Function getsaveitemdata(ByVal irow As Integer, ByVal bsave As Boolean, ByVal arrval As ArrayList) As ArrayList

        Dim arrvstr As New ArrayList
        Dim i, ji As Integer
        i = 0
        ji = 0

        If bsave = True Then

            With grddata
                'Assign values for variables to save
                .Rows(irow).Cells("colitemname").Value = arrval(0)
                .Rows(irow).Cells("colitemnumber").Value = arrval(1)
                .Rows(irow).Cells("coliteminput").Value = arrval(2)
                .Rows(irow).Cells("colItemInput1").Value = arrval(3)
                .Rows(irow).Cells("colitemoutput1").Value = arrval(4)
                .Rows(irow).Cells("colitemoutput2").Value = arrval(5)
                .Rows(irow).Cells("coltxtmanualvalue").Value = arrval(6)
                .Rows(irow).Cells("colmanual").Value = arrval(7)
                .Rows(irow).Cells("collevel").Value = arrval(8)
                .Rows(irow).Cells("coltime").Value = arrval(9)
                .Rows(irow).Cells("colcrtlvalve").Value = arrval(10)
                .Rows(irow).Cells("coltimetxt").Value = arrval(11)
                .Rows(irow).Cells("colcrtlvalveno").Value = arrval(12)
                .Rows(irow).Cells("coltanknumber").Value = arrval(13)
                .Rows(irow).Cells("colvesselvolume").Value = arrval(14)
                .Rows(irow).Cells("colvesselperoverfill").Value = arrval(15)
                .Rows(irow).Cells("colvessflowoutpercent").Value = arrval(16)
                .Rows(irow).Cells("colopenpercent").Value = arrval(17)
                .Rows(irow).Cells("colproport").Value = arrval(18)
                .Rows(irow).Cells("colhlevel").Value = arrval(19)
                .Rows(irow).Cells("collowlevel").Value = arrval(20)
                .Rows(irow).Cells("colhighpercentage").Value = arrval(21)
                .Rows(irow).Cells("colouthighpercent").Value = arrval(22)
                .Rows(irow).Cells("Collowpercentage").Value = arrval(23)
                .Rows(irow).Cells("Coloutlowpercent").Value = arrval(24)
                .Rows(irow).Cells("colflowin").Value = arrval(25)
                .Rows(irow).Cells("colflowin1").Value = arrval(26)
                .Rows(irow).Cells("colflowout").Value = arrval(27)
                ' Both outflow cells take entry 27, and the later entries shift down by one from
                ' here on.
                .Rows(irow).Cells("colflowout1").Value = arrval(27)
                .Rows(irow).Cells("coltotvolume").Value = arrval(28)
                .Rows(irow).Cells("colpervolume").Value = arrval(29)
            End With

        Else

            With grddata
                'Assign all values from the current row of grid 
                For i = 0 To .Columns.Count - 1
                    ' Empty cells are written as "<select>", which is the same marker the step
                    ' routines treat as "nothing chosen".
                    If Not IsNothing(.Rows(irow).Cells(i).Value) Then
                        arrvstr.Add(.Columns.Item(i).Name.ToString & "|" & .Rows(irow).Cells(i).Value.ToString)
                    Else
                        arrvstr.Add(.Columns.Item(i).Name.ToString & "|" & "<select>")
                    End If
                Next i
            End With
        End If
        Return arrvstr

    End Function

    ''' <summary>
    ''' Each tick visits rows top to bottom, so an item whose upstream row lies below it reads that
    ''' row's output from the previous tick. Any exception stops the run and is reported.
    ''' </summary>
    Private Sub Tprosim_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Tprosim.Tick

        ' Each tick advances the simulation by one step while elasped_time is below iprocesstime.
        Try

            Dim i As Integer
            i = 0

            If elasped_time < iprocesstime Then

                'If time is equals to setting stop time
                If Minute(TimeOfDay) = setminute And Second(TimeOfDay) >= setsecond + 1 And Hour(TimeOfDay) = sethour Then
                    Tprosim.Stop()
                End If
                With grddata
                    'Start from start item of flowmeter onwards
                    For i = 0 To .Rows.Count - 1
                        If Not IsNothing(.Rows(i).Cells("colitemname").Value) Then
                            If Not .Rows(i).Cells("colitemname").Value.ToString.ToLower = "<select>" Then
                                Dim s As String = .Rows(i).Cells("colitemname").Value.ToString
                                ' Select Case compares strings case-sensitively, so item names
                                ' must match these spellings exactly, and any other name is
                                ' skipped. The class field arrvalues is overwritten for each row.
                                Select Case s
                                    Case "Flowmeter"
                                        arrvalues = getsaveitemdata(i, False, arrsavevalues)
                                        flowmeter_start(arrvalues, i)
                                    Case "Pump"
                                        arrvalues = getsaveitemdata(i, False, arrsavevalues)
                                        pump_start(arrvalues, i)
                                    Case "Vessel"
                                        arrvalues = getsaveitemdata(i, False, arrsavevalues)
                                        vessel_start(arrvalues, i)
                                    Case "Two Way Valve"
                                        arrvalues = getsaveitemdata(i, False, arrsavevalues)
                                        control_start(arrvalues, i)
                                    Case "Three Way Valve"
                                        arrvalues = getsaveitemdata(i, False, arrsavevalues)
                                        valve_start(arrvalues, i)
                                End Select
                            End If
                        End If
                    Next i
                End With
                'Call functions of writing prosim values
                If My.Settings.saveprosimfile = True Then Call saveprosimfile(My.Settings.prosimdatfilename.ToString, elasped_time)
                ' One tick counts as one time unit, so 120 ticks show as 2 in lbendtime, which
                ' displays elapsed_time divided by 60 with no decimals.
                elasped_time = elasped_time + 1
                lbendtime.Text = FormatNumber(elasped_time / 60.0, 0)
            Else
                ' Once elasped_time reaches iprocesstime, the timer stops and no further step
                ' runs.
                Tprosim.Stop()
            End If
        Catch ex As Exception
            ' The timer is stopped before the error is reported, so the message is not repeated by
            ' later ticks.
            Tprosim.Stop()
            programissue(ex.Message.ToString, "Tprosim_Tick")
        End Try

    End Sub

    Public Sub btnsettingsgo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnsettingsgo.Click
        ' ShowDialog is modal and blocks this form until the settings window closes.
        processsettings.ShowDialog()
    End Sub

    Private Sub LineToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LineToolStripMenuItem.Click
        ' Each drawing menu pairs a crosshair cursor with its own shape flag. The flag is only set
        ' here, and other flags are left as they are.
        Me.Cursor = Cursors.Cross
        proddline = True
    End Sub
    Private Sub SquareToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SquareToolStripMenuItem.Click
        Me.Cursor = Cursors.Cross
        proddsquare = True
    End Sub
    Private Sub CircleToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CircleToolStripMenuItem.Click
        Me.Cursor = Cursors.Cross
        proddcircle = True
    End Sub

    Public Sub ToolStripButton1printpreview_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ToolStripButton1printpreview.Click
        ' Sets landscape orientation and preview output before Print, so the captured full window
        ' opens in a preview rather than going to the printer.
        PrintForm1.PrinterSettings.DefaultPageSettings.Landscape = True
        PrintForm1.PrintAction = System.Drawing.Printing.PrintAction.PrintToPreview
        PrintForm1.Form = Me
        PrintForm1.Print(Me, PrintForm.PrintOption.FullWindow)
    End Sub

End Class
