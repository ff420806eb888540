' Advances one simulation step for a single row of the grddata grid, treating the row as a pump, a
' vessel or a control item and reading other rows as its upstream sources. Each step method splits
' avalues(2) and avalues(3) on "|" to get the first and second input selections. It finds the
' source row whose colitemname and colitemnumber match the selection's name_number form and copies
' that row's flow into this row's colflowin and colflowin1. The summed inflow then drives
' colflowout through the manual, control-valve and timed rules; for vessels it also updates the
' stored volume and fill percent. Rows read whatever flow their sources hold at the time of the
' call, so the order in which rows are stepped decides whether a source's new or previous flow is
' used.
Imports System.Drawing.Drawing2D
Imports System.Drawing.Text
Imports System.ComponentModel
Imports System.Drawing
Imports System.IO.Stream
Imports System.Runtime.InteropServices
Imports Microsoft.Win32

Partial Public Class MainForm
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Grid columns for the flow, vessel and valve settings; the step methods below reach cells
    ''' through name strings such as "colItemInput1" and "coltanknumber", not through these fields.
    ''' </summary>
    Friend WithEvents colItemInput1 As System.Windows.Forms.DataGridViewComboBoxColumn
    Friend WithEvents colvesselvolume As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents colvesselperoverfill As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents coltxtmanualvalue As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents colmanual As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents colopenpercent As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents coltime As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents coltimetxt As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents coltxttimeopenper As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents coltanknumber As System.Windows.Forms.DataGridViewComboBoxColumn
    Friend WithEvents colvessflowoutpercent As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents colcrtlvalve As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents colcrtlvalveno As System.Windows.Forms.DataGridViewComboBoxColumn
    Friend WithEvents colproport As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents colhlevel As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents collowlevel As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents colhighpercentage As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents colouthighpercent As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Collowpercentage As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Coloutlowpercent As System.Windows.Forms.DataGridViewTextBoxColumn

    ''' <summary>
    ''' Computes a pump row's inflow from its two selected sources and may reset a linked vessel's
    ''' volume through the level rules. It then sets colflowout with the manual, control-valve and
    ''' timed rules, in that order; each later rule that fires overwrites the value set by an
    ''' earlier one. avalues(2) and avalues(3) must each contain a "|" so that index 1 exists.
    ''' </summary>
    Public Sub pump_start(ByVal avalues As ArrayList, ByVal irow As Integer)
        Dim e As PaintEventArgs = Nothing
        Dim totflowin As Double = 0
        Dim totflowincomp As Double = 0
        Dim totflowincompindc As Double = 0
        Dim flowinput1 As Double = 0
        Dim flowinput As Double = 0
        Dim totalvolumevessel As Double = 0
        Dim volumepervessel As Double = 0
        Dim totvolume As Double = 0
        Dim srno1 As Integer = 0
        Dim vesselpervolume As Double = 0
        Dim tempstr3() As String = Nothing
        Dim lblname As Object = Nothing
        With grddata
            Dim values1 As String()
            ' Index 1 is the selected source: "<select>" means none, and "manual" leaves flowinput
            ' at 0 in this method. Any other selection must have the form name_number so that
            ' tempstr3(1) exists.
            values1 = avalues(2).Split("|")
            'inputflow
            If values1(1).ToString.ToLower <> "<select>" And (Not .Rows(irow).Cells("colItemInput").ReadOnly) Then
                If values1(1).ToString.ToLower = "manual" Then
                Else
                    tempstr3 = values1(1).ToString.Split("_")
                    ' The loop does not stop at the first match, so if several rows share the same
                    ' name and number, the last one's colflowout wins; a non-numeric flow counts
                    ' as 0.
                    For srno1 = 0 To .Rows.Count - 1
                        If Not IsNothing(.Rows(srno1).Cells("colitemname").Value) And Not IsNothing(.Rows(srno1).Cells("colitemnumber").Value) Then
                            If (.Rows(srno1).Cells("colitemname").Value.ToString.ToLower = tempstr3(0).ToLower) And (.Rows(srno1).Cells("colitemnumber").Value.ToString.ToLower = tempstr3(1).ToLower) Then
                                If IsNumeric(.Rows(srno1).Cells("colflowout").Value) Then
                                    flowinput = CDbl(.Rows(srno1).Cells("colflowout").Value)
                                Else
                                    flowinput = 0
                                End If
                            End If
                        End If
                    Next
                End If
            End If

            values1 = avalues(3).Split("|")
            'inputflow
            If values1(1).ToString.ToLower <> "<select>" And (Not .Rows(irow).Cells("colItemInput1").ReadOnly) Then
                If values1(1).ToString.ToLower = "manual" Then
                Else
                    tempstr3 = values1(1).ToString.Split("_")
                    For srno1 = 0 To .Rows.Count - 1
                        If Not IsNothing(.Rows(srno1).Cells("colitemname").Value) And Not IsNothing(.Rows(srno1).Cells("colitemnumber").Value) Then
                            If (.Rows(srno1).Cells("colitemname").Value.ToString.ToLower = tempstr3(0).ToLower) And (.Rows(srno1).Cells("colitemnumber").Value.ToString.ToLower = tempstr3(1).ToLower) Then
                                ' The second input reads the source's colflowout1, not colflowout.
                                If IsNumeric(.Rows(srno1).Cells("colflowout1").Value) Then
                                    flowinput1 = CDbl(.Rows(srno1).Cells("colflowout1").Value)
                                Else
                                    flowinput1 = 0
                                End If
                            End If
                        End If
                    Next
                End If
            End If

            ' For example, 30 from the first source and 20 from the second give totflowin 50,
            ' while colflowin and colflowin1 keep the two parts separately.
            totflowin = flowinput1 + flowinput
            .Rows(irow).Cells("colflowin").Value = flowinput
            .Rows(irow).Cells("colflowin1").Value = flowinput1

            ' Level rules apply only when a tank is chosen in coltanknumber; the tank is the row
            ' named "vessel" whose colitemnumber matches it. Once either level flag is set,
            ' coltanknumber must hold a value because its ToString is called.
            If (.Rows(irow).Cells("colhlevel").Value = True Or .Rows(irow).Cells("collowlevel").Value = True) AndAlso ((.Rows(irow).Cells("coltanknumber").Value.ToString.ToLower <> "<select>") And (Not .Rows(irow).Cells("coltanknumber").ReadOnly)) Then
                For srno1 = 0 To .Rows.Count - 1
                    If Not IsNothing(.Rows(srno1).Cells("colitemname").Value) And Not IsNothing(.Rows(srno1).Cells("colitemnumber").Value) Then
                        If (.Rows(srno1).Cells("colitemname").Value.ToString.ToLower = "vessel") And (.Rows(srno1).Cells("colitemnumber").Value.ToString.ToLower = .Rows(irow).Cells("coltanknumber").Value.ToString.ToLower) Then
                            If IsNumeric(.Rows(srno1).Cells("colvesselvolume").Value) Then
                                totalvolumevessel = CDbl(.Rows(srno1).Cells("colvesselvolume").Value)
                            Else
                                totalvolumevessel = 0
                            End If
                            If IsNumeric(.Rows(srno1).Cells("coltotvolume").Value) Then
                                totvolume = CDbl(.Rows(srno1).Cells("coltotvolume").Value)
                            Else
                                totvolume = 0
                            End If

                            ' Fill percent of the vessel from its stored volume, e.g. 60 of 200
                            ' gives 30; with a capacity of 0 the Double division yields Infinity
                            ' or NaN rather than an exception.
                            volumepervessel = (totvolume / totalvolumevessel) * 100
                            If IsNumeric(.Rows(srno1).Cells("colvessflowoutpercent").Value) Then
                                vesselpervolume = CDbl(.Rows(srno1).Cells("colvessflowoutpercent").Value)
                            Else
                                vesselpervolume = 0
                            End If
                            ' The high-level rule needs a numeric colhighpercentage on the vessel
                            ' but fires when the vessel's colvessflowoutpercent is at or above the
                            ' fill percent. It then replaces the vessel's stored volume with
                            ' totflowin times colouthighpercent, e.g. 50 at 40 gives 20.
                            If (.Rows(irow).Cells("colhlevel").Value = True) Then
                                If IsNumeric(.Rows(srno1).Cells("colhighpercentage").Value) Then
                                    If (vesselpervolume >= volumepervessel) Then
                                        .Rows(srno1).Cells("coltotvolume").Value = totflowin * (.Rows(srno1).Cells("colouthighpercent").Value / 100)
                                    End If
                                End If
                            End If
                            ' The low-level trigger is a fill percent at or below the vessel's
                            ' Collowpercentage. This runs after the high-level block, so when both
                            ' rules fire the low-level percent decides the vessel volume.
                            If (.Rows(irow).Cells("collowlevel").Value = True) Then
                                If IsNumeric(.Rows(srno1).Cells("Collowpercentage").Value) Then
                                    If (volumepervessel <= CDbl(.Rows(srno1).Cells("Collowpercentage").Value)) Then
                                        .Rows(srno1).Cells("coltotvolume").Value = totflowin * (.Rows(srno1).Cells("Coloutlowpercent").Value / 100)
                                    End If
                                End If
                            End If

                        End If

                    End If

                Next
            End If


            ' Manual opening: colflowout is totflowin scaled by colopenpercent, e.g. 50 at 40
            ' gives 20.
            If .Rows(irow).Cells("colmanual").Value = True Then
                .Rows(irow).Cells("colflowout").Value = totflowin * (.Rows(irow).Cells("colopenpercent").Value / 100)
            End If


            ' The loop only checks that a "two way valve" row with the number in colcrtlvalveno
            ' exists. Both values are then taken from this row, so totflowincomp is the flowinput
            ' just written to colflowin and totflowincompindc is the current colflowout. If no
            ' valve matches, both stay 0 and neither branch below changes colflowout.
            If .Rows(irow).Cells("colcrtlvalve").Value = True Then
                For srno1 = 0 To .Rows.Count - 1


                    If Not IsNothing(.Rows(srno1).Cells("colitemname").Value) And Not IsNothing(.Rows(srno1).Cells("colitemnumber").Value) Then
                        If (.Rows(srno1).Cells("colitemname").Value.ToString.ToLower = "two way valve") And (.Rows(srno1).Cells("colitemnumber").Value.ToString.ToLower = .Rows(irow).Cells("colcrtlvalveno").Value.ToString.ToLower) Then
                            totflowincomp = .Rows(irow).Cells("colflowin").Value
                            totflowincompindc = .Rows(irow).Cells("colflowout").Value
                        End If


                    End If

                Next

                ' Proportional mode multiplies by in/out and the other mode by out/in, each
                ' skipped when its divisor is 0. With totflowin 50, colflowin 20 and colflowout
                ' 10, proportional gives 100 and the other mode 25.
                If .Rows(irow).Cells("colproport").Value = True Then
                    If totflowincompindc <> 0 Then
                        .Rows(irow).Cells("colflowout").Value = totflowin * (totflowincomp / totflowincompindc)
                    End If
                Else
                    If totflowincomp <> 0 Then
                        .Rows(irow).Cells("colflowout").Value = totflowin * (totflowincompindc / totflowincomp)
                    End If
                End If

            End If


            ' Timed opening: coltimetxt is multiplied by 60 before comparison with elasped_time,
            ' so a value of 5 keeps the timed percent in force while elasped_time is 300 or less.
            ' After that, colflowout keeps whatever the earlier rules set.
            If .Rows(irow).Cells("coltime").Value = True Then
                If (IsNumeric(.Rows(irow).Cells("coltimetxt").Value)) Then
                    If (.Rows(irow).Cells("coltimetxt").Value * 60 >= elasped_time) Then
                        .Rows(irow).Cells("colflowout").Value = totflowin * (.Rows(irow).Cells("coltxttimeopenper").Value / 100)
                    End If
                End If
            End If
        End With


        ' Redraws after the grid values are updated, passing Nothing for both the label and the
        ' paint arguments.
        drawlines(lblname, e)

    End Sub
    ''' <summary>
    ''' Integrates one step for a vessel row. It first checks the volume stored by the previous step
    ''' against colvesselperoverfill, then adds inflow, subtracts outflow and refreshes
    ''' colpervolume. Any exception, such as CDbl meeting a non-numeric coltxtmanualvalue or
    ''' coltotvolume, goes to genfunctions.programissue with the method name and ends the step at
    ''' that point.
    ''' </summary>
    Public Sub vessel_start(ByVal avalues As ArrayList, ByVal irow As Integer)
        Dim e As PaintEventArgs = Nothing
        Dim totflowin As Double = 0
        Dim flowinput1 As Double = 0
        Dim flowinput As Double = 0
        Dim totalvolumevessel As Double = 0
        Dim totvolume As Double = 0
        Dim srno1 As Integer = 0
        Dim tempstr3() As String = Nothing
        Dim existingctrls() As Control
        Dim overfillval As Double = 0
        Dim itemname As String
        Dim percalcvalue As Double = 0
        Dim lblname As Object = Nothing
        Try
            With grddata

                If IsNumeric(.Rows(irow).Cells("coltotvolume").Value) Then
                    totvolume = CDbl(.Rows(irow).Cells("coltotvolume").Value)
                Else
                    totvolume = 0
                End If
                If IsNumeric(.Rows(irow).Cells("colvesselvolume").Value) Then
                    totalvolumevessel = CDbl(.Rows(irow).Cells("colvesselvolume").Value)
                Else
                    totalvolumevessel = 0
                End If
                If IsNumeric(.Rows(irow).Cells("colvesselperoverfill").Value) Then
                    overfillval = CDbl(.Rows(irow).Cells("colvesselperoverfill").Value)
                Else
                    overfillval = 0
                End If
                ' A zero capacity leaves percalcvalue at 0, so the overfill check then fires only
                ' when colvesselperoverfill is negative.
                If totalvolumevessel <> 0 Then
                    percalcvalue = (totvolume / totalvolumevessel) * 100
                End If
                ' The row is selected, and the first control that rtncontrols returns for the
                ' name_number key on "tabprosim" turns red; nothing here restores its colour. An
                ' empty or missing result makes the index raise an exception, which the catch
                ' block reports.
                If percalcvalue > overfillval Then
                    itemname = ""
                    itemname = .Rows(irow).Cells("colitemname").Value.ToString + "_" + .Rows(irow).Cells("colitemnumber").Value.ToString
                    .Rows(irow).Selected = True
                    existingctrls = rtncontrols(itemname, "tabprosim")
                    existingctrls(0).BackColor = Color.Red
                End If
                Dim values1 As String()
                values1 = avalues(2).Split("|")
                ' Only the first input is looked up from another row; a "manual" selection leaves
                ' flowinput at 0.
                If values1(1).ToString.ToLower <> "<select>" And (Not .Rows(irow).Cells("colItemInput").ReadOnly) Then
                    If values1(1).ToString.ToLower = "manual" Then
                    Else
                        tempstr3 = values1(1).ToString.Split("_")
                        For srno1 = 0 To .Rows.Count - 1
                            If Not IsNothing(.Rows(srno1).Cells("colitemname").Value) And Not IsNothing(.Rows(srno1).Cells("colitemnumber").Value) Then
                                If (.Rows(srno1).Cells("colitemname").Value.ToString.ToLower = tempstr3(0).ToLower) And (.Rows(srno1).Cells("colitemnumber").Value.ToString.ToLower = tempstr3(1).ToLower) Then
                                    If IsNumeric(.Rows(srno1).Cells("colflowout").Value) Then
                                        flowinput = CDbl(.Rows(srno1).Cells("colflowout").Value)
                                    Else
                                        flowinput = 0
                                    End If
                                End If
                            End If
                        Next
                    End If
                End If
                ' The second inflow always comes from this row's coltxtmanualvalue, whatever
                ' avalues(3) holds; CDbl throws on a blank or non-numeric value and the catch
                ' block ends the step.
                flowinput1 = CDbl(.Rows(irow).Cells("coltxtmanualvalue").Value)

                totflowin = flowinput1 + flowinput

                .Rows(irow).Cells("colflowin").Value = flowinput
                .Rows(irow).Cells("colflowin1").Value = flowinput1

                ' Outflow is colvessflowoutpercent of the total inflow, and the new volume is old
                ' volume plus inflow minus outflow. With inflows 30 and 20, a 40 percent outflow
                ' and a stored 100, colflowout becomes 20 and coltotvolume 130; with capacity 200,
                ' colpervolume becomes 65.
                .Rows(irow).Cells("colflowout").Value = (.Rows(irow).Cells("colvessflowoutpercent").Value * totflowin) / 100
                .Rows(irow).Cells("coltotvolume").Value = totflowin + CDbl(.Rows(irow).Cells("coltotvolume").Value) - CDbl(.Rows(irow).Cells("colflowout").Value)
                ' colpervolume keeps its previous value when the capacity is 0.
                If totalvolumevessel <> 0 Then
                    .Rows(irow).Cells("colpervolume").Value = (CDbl(.Rows(irow).Cells("coltotvolume").Value) / totalvolumevessel) * 100
                End If

            End With
            drawlines(lblname, e)
        Catch ex As Exception
            genfunctions.programissue(ex.Message.ToString, "vessel_start")
        End Try
    End Sub
    ''' <summary>
    ''' Gathers flow the same way as pump_start, except that a manual first input takes its value
    ''' from this row's coltxtmanualvalue.
    ''' </summary>
    Public Sub control_start(ByVal avalues As ArrayList, ByVal irow As Integer)
        Dim e As PaintEventArgs = Nothing
        Dim totflowin As Double = 0
        Dim flowinput1 As Double = 0
        Dim flowinput As Double = 0
        Dim totalvolumevessel As Double = 0
        Dim volumepervessel As Double = 0
        Dim totvolume As Double = 0
        Dim srno1 As Integer = 0
        Dim vesselpervolume As Double = 0
        Dim tempstr3() As String = Nothing
        Dim lblname As Object = Nothing
        With grddata
            Dim values1 As String()
            values1 = avalues(2).Split("|")
            'inputflow

            If values1(1).ToString.ToLower <> "<select>" And (Not .Rows(irow).Cells("colItemInput").ReadOnly) Then
                If values1(1).ToString.ToLower = "manual" Then
                    ' A non-numeric manual value leaves flowinput at 0.
                    If IsNumeric(.Rows(irow).Cells("coltxtmanualvalue").Value) Then
                        flowinput = CDbl(.Rows(irow).Cells("coltxtmanualvalue").Value)
                    End If
                Else
                    tempstr3 = values1(1).ToString.Split("_")
                    For srno1 = 0 To .Rows.Count - 1
                        If Not IsNothing(.Rows(srno1).Cells("colitemname").Value) And Not IsNothing(.Rows(srno1).Cells("colitemnumber").Value) Then
                            If (.Rows(srno1).Cells("colitemname").Value.ToString.ToLower = tempstr3(0).ToLower) And (.Rows(srno1).Cells("colitemnumber").Value.ToString.ToLower = tempstr3(1).ToLower) Then
                                If IsNumeric(.Rows(srno1).Cells("colflowout").Value) Then
                                    flowinput = CDbl(.Rows(srno1).Cells("colflowout").Value)
                                Else
                                    flowinput = 0
                                End If
                            End If
                        End If
                    Next

                End If
            End If

            ' The second input reads the source's colflowout1 and, unlike the first, treats
            ' "manual" as no input, leaving flowinput1 at 0.
            values1 = avalues(3).Split("|")
            'inputflow

            If values1(1).ToString.ToLower <> "<select>" And (Not .Rows(irow).Cells("colItemInput1").ReadOnly) Then
                If values1(1).ToString.ToLower = "manual" Then
                Else
                    tempstr3 = values1(1).ToString.Split("_")
                    For srno1 = 0 To .Rows.Count - 1
                        If Not IsNothing(.Rows(srno1).Cells("colitemname").Value) And Not IsNothing(.Rows(srno1).Cells("colitemnumber").Value) Then
                            If (.Rows(srno1).Cells("colitemname").Value.ToString.ToLower = tempstr3(0).ToLower) And (.Rows(srno1).Cells("colitemnumber").Value.ToString.ToLower = tempstr3(1).ToLower) Then
                                If IsNumeric(.Rows(srno1).Cells("colflowout1").Value) Then
                                    flowinput1 = CDbl(.Rows(srno1).Cells("colflowout1").Value)
                                Else
                                    flowinput1 = 0
                                End If

                            End If
                        End If
                    Next
                End If
            End If

            totflowin = flowinput1 + flowinput
            .Rows(irow).Cells("colflowin").Value = flowinput
            .Rows(irow).Cells("colflowin1").Value = flowinput1
            ' Only the high-level flag is honoured here, and no percentage threshold is read. When
            ' the vessel's colvessflowoutpercent is at or above its fill percent, its stored
            ' volume becomes totflowin times the vessel row's own colopenpercent, not this row's.
            If (.Rows(irow).Cells("colhlevel").Value = True) AndAlso ((.Rows(irow).Cells("coltanknumber").Value.ToString.ToLower <> "<select>") And (Not .Rows(irow).Cells("coltanknumber").ReadOnly)) Then
                For srno1 = 0 To .Rows.Count - 1
                    If Not IsNothing(.Rows(srno1).Cells("colitemname").Value) And Not IsNothing(.Rows(srno1).Cells("colitemnumber").Value) Then
                        If (.Rows(srno1).Cells("colitemname").Value.ToString.ToLower = "vessel") And (.Rows(srno1).Cells("colitemnumber").Value.ToString.ToLower = .Rows(irow).Cells("coltanknumber").Value.ToString.ToLower) Then
                            If IsNumeric(.Rows(srno1).Cells("colvesselvolume").Value) Then
                                totalvolumevessel = CDbl(.Rows(srno1).Cells("colvesselvolume").Value)
                            Else
                                totalvolumevessel = 0
                            End If
                            If IsNumeric(.Rows(srno1).Cells("coltotvolume").Value) Then
                                totvolume = CDbl(.Rows(srno1).Cells("coltotvolume").Value)
                            Else
                                totvolume = 0
                            End If

                            ' Same fill-percent calculation as in pump_start, e.g. 60 of 200 gives
                            ' 30.
                            volumepervessel = (totvolume / totalvolumevessel) * 100
                            If IsNumeric(.Rows(srno1).Cells("colvessflowoutpercent").Value) Then
                                vesselpervolume = CDbl(.Rows(srno1).Cells("colvessflowoutpercent").Value)
                            Else
                                vesselpervolume = 0
                            End If
                            If (vesselpervolume >= volumepervessel) Then
                                .Rows(srno1).Cells("coltotvolume").Value = totflowin * (.Rows(srno1).Cells("colopenpercent").Value / 100)
                            End If
                        End If
                    End If
                Next
            End If
            ' The manual and timed rules match pump_start, but there is no control-valve step, so
            ' the timed rule is the last that can set colflowout.
            If .Rows(irow).Cells("colmanual").Value = True Then
                .Rows(irow).Cells("colflowout").Value = totflowin * (.Rows(irow).Cells("colopenpercent").Value / 100)
            End If
            If .Rows(irow).Cells("coltime").Value = True Then
                If (IsNumeric(.Rows(irow).Cells("coltimetxt").Value)) Then
                    If (.Rows(irow).Cells("coltimetxt").Value * 60 >= elasped_time) Then
                        .Rows(irow).Cells("colflowout").Value = totflowin * (.Rows(irow).Cells("coltxttimeopenper").Value / 100)
                    End If
                End If
            End If
        End With
        ' Redraws with Nothing for both arguments, as the other step methods do.
        drawlines(lblname, e)
    End Sub

End Class
