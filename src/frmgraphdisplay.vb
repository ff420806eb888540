''' <summary>
''' Edits one chart point chosen elsewhere. On load it shows the point's X and Y values and its
''' series and chart area names from modpchart fields. Apply writes the edited values back to that
''' point in MainForm's PChart1.
''' </summary>
Public Class frmgraphdisplay
    Dim xgraphvalue As Integer = 0
    Dim ygraphvalue As Integer = 0

    Private Sub btncancelgraph_Click(sender As System.Object, e As System.EventArgs) Handles btncancelgraph.Click
        Me.Close()
    End Sub

    Private Sub btnapplygraph_Click(sender As System.Object, e As System.EventArgs) Handles btnapplygraph.Click
        Try
            ' A blank box leaves that value unchanged. Non-numeric text makes CDbl throw, and
            ' because X is written first, a bad Y still leaves the new X applied.
            If Not txtxvaluept.Text.ToString = "" Then
                MainForm.DefInstance.PChart1.Series(modpchart.strgraphseriesname).Points(CInt(modpchart.igraphptindexselected)).XValue = CDbl(txtxvaluept.Text)
            End If

            If Not txtyvaluept.Text.ToString = "" Then
                MainForm.DefInstance.PChart1.Series(modpchart.strgraphseriesname).Points(CInt(modpchart.igraphptindexselected)).YValues(0) = CDbl(txtyvaluept.Text)
            End If
        Catch ex As Exception
            programissue(ex.Message.ToString, "btnapplygraph_Click")
        End Try
    End Sub

    Private Sub frmgraphdisplay_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        txtxvaluept.Text = CStr(modpchart.xgraphxvaluept)
        txtyvaluept.Text = CStr(modpchart.ygraphxvaluept)
        Lb1graseries.Text = modpchart.strgraphseriesname
        Lb2grachrtarea.Text = modpchart.strgraphchartname
    End Sub
End Class
