' Partial form code that ties together the process-simulation grid, its item tooltips and the
' start of a timed run. When an Input or Output cell in grddata is edited, the handler finds the
' row whose "name_number" key matches the chosen value and writes the edited row's key into that
' row's first free opposite-side slot, so links stay two-sided. The tooltip routine looks up the
' grid row named by a control's "name_number" name and shows its flows and volumes. The start
' button turns the process time in minutes into an end clock time, flags whether any item is a
' Flow item, and starts the Tprosim timer that drives the run.
Partial Public Class MainForm
    Inherits System.Windows.Forms.Form

    Friend WithEvents tabprosim As System.Windows.Forms.TabPage
    Friend WithEvents colitemname As System.Windows.Forms.DataGridViewComboBoxColumn
    Friend WithEvents colitemnumber As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents coliteminput As System.Windows.Forms.DataGridViewComboBoxColumn
    Friend WithEvents colitemoutput1 As System.Windows.Forms.DataGridViewComboBoxColumn
    Friend WithEvents colitemoutput2 As System.Windows.Forms.DataGridViewComboBoxColumn
    Friend WithEvents colflowin As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents colflowin1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents colflowout As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents colflowout1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents coltotvolume As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents colpervolume As System.Windows.Forms.DataGridViewTextBoxColumn
    ''' <summary>
    ''' Holds the process time in minutes, which btnstartgo_Click reads and checks before a run can
    ''' start.
    ''' </summary>
    Friend WithEvents ToolStripTextBox1processtime As System.Windows.Forms.ToolStripTextBox

    ''' <summary>
    ''' Runs after any grddata cell edit and picks its work from the column index: 0 item name, 1
    ''' number, 2 and 3 inputs, 4 and 5 outputs, 6 to 11 flow and volume values. Only columns 0 and
    ''' 2 to 5 do anything. Rows are keyed as item name &amp; "_" &amp; item number throughout, for
    ''' example name "Tank" and number "2" give "Tank_2".
    ''' </summary>
    Private Sub grddata_CellEndEdit(sender As Object, e As System.Windows.Forms.DataGridViewCellEventArgs) Handles grddata.CellEndEdit

        'This routine helps to verify cell value and see if
        'any other item in the grid is having same value

        'Get the calling control
        Dim strname As String
        Dim strnamenum As String
        Dim strsearchifany As String
        Dim strsearchifanynum As String
        Dim strsearchifanydest As String
        Dim bchk As Boolean
        Dim ctrla() As System.Windows.Forms.Control

        ' sender is late bound here, so this needs Option Strict Off and a sender that has a Name
        ' property.
        strname = sender.name

        Dim lbltext As String
        Dim strsearch As String
        Dim strdestgrd As String
        Dim strsfilgrd As String
        Dim i As Integer
        Dim strsfilname As String
        Dim stroneoftheitems As String
        Dim strsnumname As String
        Dim strslptb As String
        Dim strsidename As String
        Dim strsidenum As String
        Dim strsidekey As String

        lbltext = ""
        strnamenum = ""
        strsearchifany = ""
        strsearchifanynum = ""
        Dim alitems As New ArrayList
        strsearchifanydest = ""
        strdestgrd = ""
        Dim strMes As String = ""
        Dim strsourcegrd As String = ""
        strsfilgrd = ""
        strsfilname = ""
        strslptb = ""
        Dim alconveyorgrd As New ArrayList
        bchk = False
        strsearch = ""
        i = 0

        i = 0


        Try

            With grddata

                Select Case e.ColumnIndex

                    Case 0
                        'Get Item Name

                        If Not IsNothing(.CurrentCell.Value) Then

                            'Get the current column item name value 
                            lbltext = .CurrentCell.Value.ToString


                            ' With a number present, the name and number form the row key used by
                            ' the control lookup. Without a number, the row goes to selectadditem
                            ' with an empty search string instead.
                            If Not IsNothing(.Item("colitemnumber", e.RowIndex).Value) Then
                                'Get the current column item number 
                                strnamenum = .Item("colitemnumber", e.RowIndex).Value.ToString()


                                'Get the current column item name and item number
                                'into string variable in case the whole item 
                                'is used as destination item in other item 
                                strsearchifany = lbltext & "_" & strnamenum
                                'Get the control that has triggered this code
                                ctrla = rtncontrols(strsearchifany, "tabprosim")

                            Else
                                selectadditem(e.RowIndex, e.ColumnIndex, False, lbltext, strsearch)

                            End If

                        End If


                    Case 1
                        'Item Number Column


                    Case 2 'Input 0 
                        'Get the current item name value 
                        strnamenum = .Rows(e.RowIndex).Cells("colitemnumber").Value
                        'Get the current column item name and item number
                        'into string variable 
                        strsearchifany = .Rows(e.RowIndex).Cells("colitemname").Value
                        ' This is the edited row's own key, which gets written into the linked
                        ' row's output slot.
                        strsearchifany = strsearchifany & "_" & strnamenum
                        'Get the string in the fromlist
                        stroneoftheitems = .Rows(e.RowIndex).Cells("coliteminput").Value
                        'Look into all the rows and see where i can fit my
                        'from location N 2 Selection and disable it

                        For i = 0 To .Rows.Count - 1 Step 1

                            strsidename = .Rows(i).Cells("colitemname").Value
                            strsidenum = .Rows(i).Cells("colitemnumber").Value

                            strsidekey = strsidename & "_" & strsidenum

                            If stroneoftheitems = strsidekey Then

                                strsnumname = .Rows(i).Cells("colitemoutput1").Value

                                ' "<select>" marks a free slot and gets filled. A slot that
                                ' already holds this row's key counts as done, so editing the same
                                ' link twice adds no duplicate.
                                Select Case (strsnumname)

                                    Case "<select>"
                                        .Rows(i).Cells("colitemoutput1").Value = strsearchifany
                                        bchk = True


                                    Case strsearchifany
                                        bchk = True
                                End Select

                                ' The second output is tried only when the first was neither free
                                ' nor already this link. A read-only colitemoutput2 means the item
                                ' has a single output, so it is never filled.
                                If Not bchk And Not .Rows(i).Cells("colitemoutput2").ReadOnly Then
                                    strsnumname = .Rows(i).Cells("colitemoutput2").Value
                                    Select Case (strsnumname)

                                        Case "<select>"

                                            'Get the column that you are supposed to change
                                            .Rows(i).Cells("colitemoutput2").Value = strsearchifany
                                            bchk = True

                                        Case strsearchifany
                                            bchk = True
                                    End Select

                                End If

                            End If

                        Next


                    ' Same linking as column 2, but the source value comes from the second input
                    ' cell, coliteminput1.
                    Case 3 'Input 1 
                        'Get the current item name value 
                        strnamenum = .Rows(e.RowIndex).Cells("colitemnumber").Value
                        'Get the current column item name and item number
                        'into string variable 
                        strsearchifany = .Rows(e.RowIndex).Cells("colitemname").Value
                        strsearchifany = strsearchifany & "_" & strnamenum
                        'Get the string in the fromlist
                        stroneoftheitems = .Rows(e.RowIndex).Cells("coliteminput1").Value
                        'Look into all the rows and see where i can fit my
                        'from location N 2 Selection and disable it

                        For i = 0 To .Rows.Count - 1 Step 1

                            strsidename = .Rows(i).Cells("colitemname").Value
                            strsidenum = .Rows(i).Cells("colitemnumber").Value

                            strsidekey = strsidename & "_" & strsidenum

                            If stroneoftheitems = strsidekey Then

                                strsnumname = .Rows(i).Cells("colitemoutput1").Value

                                Select Case (strsnumname)

                                    Case "<select>"
                                        .Rows(i).Cells("colitemoutput1").Value = strsearchifany
                                        bchk = True


                                    Case strsearchifany
                                        bchk = True
                                End Select

                                If Not bchk And Not .Rows(i).Cells("colitemoutput2").ReadOnly Then
                                    strsnumname = .Rows(i).Cells("colitemoutput2").Value
                                    Select Case (strsnumname)

                                        Case "<select>"

                                            'Get the column that you are supposed to change
                                            .Rows(i).Cells("colitemoutput2").Value = strsearchifany
                                            bchk = True

                                        Case strsearchifany
                                            bchk = True
                                    End Select

                                End If

                            End If

                        Next


                    ' Mirror of the input cases: the value in colitemoutput1 names the destination
                    ' row. That row receives this row's key in coliteminput if it shows
                    ' "<select>", otherwise in coliteminput1 unless that cell is read-only.
                    Case 4
                        'Get the current item name value 
                        strnamenum = .Rows(e.RowIndex).Cells("colitemnumber").Value
                        'Get the current column item name and item number
                        'into string variable 
                        strsearchifany = .Rows(e.RowIndex).Cells("colitemname").Value
                        strsearchifany = strsearchifany & "_" & strnamenum
                        'Get the string in the fromlist
                        stroneoftheitems = .Rows(e.RowIndex).Cells("colitemoutput1").Value
                        'Look into all the rows and see where i can fit my
                        'from location N 2 Selection and disable it

                        For i = 0 To .Rows.Count - 1 Step 1

                            strsidename = .Rows(i).Cells("colitemname").Value
                            strsidenum = .Rows(i).Cells("colitemnumber").Value

                            strsidekey = strsidename & "_" & strsidenum

                            If stroneoftheitems = strsidekey Then

                                strsnumname = .Rows(i).Cells("coliteminput").Value

                                Select Case (strsnumname)

                                    Case "<select>"
                                        .Rows(i).Cells("coliteminput").Value = strsearchifany
                                        bchk = True


                                    Case strsearchifany
                                        bchk = True
                                End Select

                                If Not bchk And Not .Rows(i).Cells("coliteminput1").ReadOnly Then
                                    strsnumname = .Rows(i).Cells("coliteminput1").Value
                                    Select Case (strsnumname)

                                        Case "<select>"

                                            'Get the column that you are supposed to change
                                            .Rows(i).Cells("coliteminput1").Value = strsearchifany
                                            bchk = True

                                        Case strsearchifany
                                            bchk = True
                                    End Select

                                End If

                            End If

                        Next


                    ' Same as column 4 but driven by the second output cell, colitemoutput2.
                    Case 5
                        'Item Output 2 
                        'Get the current item name value 
                        strnamenum = .Rows(e.RowIndex).Cells("colitemnumber").Value
                        'Get the current column item name and item number
                        'into string variable 
                        strsearchifany = .Rows(e.RowIndex).Cells("colitemname").Value
                        strsearchifany = strsearchifany & "_" & strnamenum
                        'Get the string in the fromlist
                        stroneoftheitems = .Rows(e.RowIndex).Cells("colitemoutput2").Value
                        'Look into all the rows and see where i can fit my
                        'from location N 2 Selection and disable it

                        For i = 0 To .Rows.Count - 1 Step 1

                            strsidename = .Rows(i).Cells("colitemname").Value
                            strsidenum = .Rows(i).Cells("colitemnumber").Value

                            strsidekey = strsidename & "_" & strsidenum

                            If stroneoftheitems = strsidekey Then

                                strsnumname = .Rows(i).Cells("coliteminput").Value

                                Select Case (strsnumname)

                                    Case "<select>"
                                        .Rows(i).Cells("coliteminput").Value = strsearchifany
                                        bchk = True


                                    Case strsearchifany
                                        bchk = True
                                End Select

                                If Not bchk And Not .Rows(i).Cells("coliteminput1").ReadOnly Then
                                    strsnumname = .Rows(i).Cells("coliteminput1").Value
                                    Select Case (strsnumname)

                                        Case "<select>"

                                            'Get the column that you are supposed to change
                                            .Rows(i).Cells("coliteminput1").Value = strsearchifany
                                            bchk = True

                                        Case strsearchifany
                                            bchk = True
                                    End Select

                                End If

                            End If

                        Next

                    ' Flow and volume columns need no linking on edit.
                    Case 6
                        'Flow In

                    Case 7
                        'Flow In 1

                    Case 8
                        'Flow Out

                    Case 9
                        'Flow Out 1

                    Case 10
                        'Total Volume

                    Case 11
                        '% Volume
                End Select

            End With


        Catch ex As Exception

            ' Any exception, for example a cell Value of Nothing reaching .ToString, is passed to
            ' programissue with this handler's name rather than raised.
            programissue(ex.Message.ToString, "grddata_CellEndEdit")

        End Try

    End Sub

    Private Sub MainForm_Paint(sender As System.Object, e As System.Windows.Forms.PaintEventArgs)

    End Sub
    ''' <summary>
    ''' Builds a balloon tooltip for a tabprosim control whose Name is "itemname_itemnumber". It
    ''' finds the matching grid row and lists both input flows, both output flows, their totals,
    ''' total volume and percent volume.
    ''' </summary>
    Private Sub PictureBox1_Showtext(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' Declarations
        Dim tip As New ToolTip
        Dim txt As String
        Dim cnt As Integer 'For storing the Control Index
        Dim i As Integer 'For Loop

        '----------------------------------------
        ' Initialization
        '----------------------------------------
        txt = ""
        cnt = 0
        i = 0

        '----------------------------------------
        ' Main Coding
        '----------------------------------------
        Dim ctrla() As System.Windows.Forms.Control
        Dim splitter() As String
        Dim strcon As String


        strcon = ""

        Try


            ' The tooltip is attached to the first control this lookup returns, so it expects at
            ' least one match.
            ctrla = rtncontrols(sender.name, "tabprosim")


            With grddata

                ' The name is split at every underscore, and only the first two parts are
                ' compared. Example: "Pump_3" gives "Pump" and "3". A name without an underscore
                ' makes splitter(1) throw, which ends in the Catch.
                splitter = sender.name.ToString.Split("_")

                For i = 0 To .Rows.Count - 1 Step 1

                    ' Rows with an empty name or number are skipped, so blank grid rows never
                    ' reach the ToString calls below.
                    If Not IsNothing(.Rows(i).Cells("colitemname").Value) _
                        And Not IsNothing(.Rows(i).Cells("colitemnumber").Value) Then

                        ' The match ignores case. If several rows match, the text from the last
                        ' one is kept. If none match, txt stays empty.
                        If .Rows(i).Cells("colitemname").Value.ToString.ToLower = splitter(0).ToLower And
                            .Rows(i).Cells("colitemnumber").Value.ToString.ToLower = splitter(1).ToLower Then

                            txt = "Input 0 Flow in : " & .Rows(i).Cells("colflowin").Value.ToString & vbCrLf
                            txt = txt & "Input 1 Flow in : " & .Rows(i).Cells("colflowin1").Value.ToString & vbCrLf
                            ' Totals are computed with CDbl at display time, not read from the
                            ' grid. Example: flow in 4 and 2.5 shows "Total Flow In : 6.5". An
                            ' empty or non-numeric flow cell makes CDbl throw.
                            txt = txt & "Total Flow In : " & CDbl(.Rows(i).Cells("colflowin").Value) + CDbl(.Rows(i).Cells("colflowin1").Value) & vbCrLf

                            txt = txt & "Output 0 Flow Out : " & .Rows(i).Cells("colflowout").Value.ToString & vbCrLf
                            txt = txt & "Output 1 Flow Out : " & .Rows(i).Cells("colflowout1").Value.ToString & vbCrLf
                            txt = txt & "Total Flow Out : " & CDbl(.Rows(i).Cells("colflowout").Value) + CDbl(.Rows(i).Cells("colflowout1").Value) & vbCrLf

                            txt = txt & "Total Volume : " & .Rows(i).Cells("coltotvolume").Value.ToString & vbCrLf
                            txt = txt & "% Volume : " & .Rows(i).Cells("colpervolume").Value.ToString


                        End If

                    End If

                Next

            End With


            'ToolTip Setup
            With tip
                .ShowAlways = True 'Always show
                ' The title uses the full control name, underscore and number included.
                .ToolTipTitle = "Item Name : " & sender.name
                .IsBalloon = True
                .UseAnimation = True
                .UseFading = True

                ' Show Tooltip and Pass Control and Text to Display
                .SetToolTip(ctrla(0), txt)
            End With

        Catch ex As Exception

            programissue(ex.Message.ToString, "PictureBox1_Showtext")

        End Try

    End Sub

    ''' <summary>
    ''' Checks the process time, works out the clock time the run should end, and starts Tprosim
    ''' ticking each second. The end time is computed from the current hour and minute; the seconds
    ''' are carried over unchanged.
    ''' </summary>
    Public Sub btnstartgo_Click(sender As System.Object, e As System.EventArgs) Handles btnstartgo.Click

        Dim expectedtime As Integer = 0
        Dim totexpectime As String = ""
        Dim j As Integer = 0

        'Check if the entered process time is a valid number
        Try

            ' Anything IsNumeric rejects, including blank text, only shows a message and leaves
            ' the timer stopped.
            If IsNumeric(ToolStripTextBox1processtime.Text.ToString) Then

                'We are supposed to enter only value in minutes
                iprocesstime = CDbl(ToolStripTextBox1processtime.Text.ToString) * 60
                setdivide = CDbl(ToolStripTextBox1processtime.Text.ToString) / 60


                start_time_minute = Minute(TimeOfDay)

                ' Under one hour, the minutes are added straight to the current minute. The +
                ' turns the text into a number. Example: 30 at 10:45 gives 75, which rolls to
                ' 11:15.
                If setdivide < 1 Then
                    setminute = Minute(TimeOfDay) + ToolStripTextBox1processtime.Text.ToString
                    sethour = Hour(TimeOfDay)

                    If setminute > 60 Then
                        sethour = Hour(TimeOfDay) + 1
                        setminute = setminute - 60
                    ElseIf setminute = 60 Then
                        sethour = Hour(TimeOfDay) + 1
                        setminute = 0
                    End If

                Else
                    ' For an hour or more, whole hours go to sethour and the fraction becomes
                    ' minutes, cut down to a whole number by Int. Example: 90 at 10:45 gives 11
                    ' and 45 + 30 = 75, which rolls to 12:15.
                    sethour = Hour(TimeOfDay) + Int(CDbl(setdivide))
                    setminute = Minute(TimeOfDay) + Int((setdivide - Int(CDbl(setdivide))) * 60.0)
                    If setminute >= 60 Then
                        sethour = sethour + 1
                        setminute = setminute - 60
                    End If
                End If
                ' Wraps past midnight. Example: 23:50 plus 30 minutes gives hour 24, shown as
                ' 00:20.
                sethour = sethour Mod 24

                setsecond = Second(TimeOfDay)

                With grddata
                    ' bstart is set as soon as any item name contains "Flow", a case-sensitive
                    ' test. If no row matches, bstart is not changed here.
                    For j = 0 To .Rows.Count - 1 Step 1
                        If Not IsNothing(.Rows(j).Cells("colitemname").Value) Then
                            If .Rows(j).Cells("colitemname").Value.ToString.Contains("Flow") Then
                                bstart = True
                                Exit For
                            End If


                        End If
                    Next
                End With

                ' Resets the elapsed counter for this run before the timer starts, so a restart
                ' counts from zero.
                elasped_time = 0
                lbcurrenttime.Text = TimeOfDay

                ' Shows the computed end time as hh:mm:ss, built from sethour, setminute and the
                ' current second.
                ldstarttime.Text = Format(sethour, "00") & ":" & Format(setminute, "00") & ":" & _
                        Format(Second(TimeOfDay), "00")
                ' Tprosim ticks once a second, which matches iprocesstime being kept in seconds.
                Tprosim.Interval = 1000
                Tprosim.Start()
            Else
                MsgBox("Invalid Process time enter! Enter a valid Processing Time and then retry!", _
                           vbInformation)

            End If

        Catch ex As Exception

            ' Errors are reported under the name "btngopro".
            programissue(ex.Message.ToString, "btngopro")
        End Try
    End Sub
End Class
