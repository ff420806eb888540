' Keeps per-series settings as strings in arrseriesextra, each made of the series name, a key
' suffix ("Area" or "3d") and a True/False flag, such as "Series1AreaTrue". The checkbox handler
' writes or overwrites the Area entry for the series picked in ComboBox1series. checkextradata
' reads an Area or 3d flag back. Both parse entries through extraflag, so a flag written here is
' found only under the same series name and suffix. Exceptions are passed to
' genfunctions.programissue rather than raised.
Partial Public Class frmGraphData
    Inherits System.Windows.Forms.Form


    Private Sub chknewchartarea_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles chknewchartarea.CheckedChanged

        Dim i As Int32 = 0, bdoneit As Boolean = False
        Try
            ' With no series selected, nothing is recorded.
            If Not ComboBox1series.Text = "" Then
                ' An entry matches when it is the key followed by a true or false flag. The loop does
                ' not stop early, so every matching entry is overwritten. A new entry is added only when none matched.
                For i = 0 To arrseriesextra.Count - 1

                    If Not extraflag(arrseriesextra.Item(i).ToString, ComboBox1series.Text + "Area") = "" Then
                        ' Checked.ToString gives "True" or "False". extraflag lowercases the flag
                        ' when reading, so it still matches "true".
                        arrseriesextra.Item(i) = ComboBox1series.Text + "Area" + chknewchartarea.Checked.ToString
                        bdoneit = True
                    End If
                Next
                If Not bdoneit Then
                    arrseriesextra.Add(ComboBox1series.Text + "Area" + chknewchartarea.Checked.ToString)
                End If
            End If
        Catch ex As Exception
            genfunctions.programissue(ex.Message.ToString, "chknewchartarea_CheckedChanged")
        End Try

    End Sub
    Function checkextradata(ByVal sseries As String, ByVal ioption As Integer) As Boolean

        Dim i As Int32 = 0, bdoneit As Boolean = False
        Dim bretval As Boolean
        Try
            ' ioption 0 looks up the 3d flag and 1 the Area flag. Any other value, an empty series
            ' name or a caught exception ends with False, because bretval starts out False.
            Select Case ioption
                Case 0
                    'does the series have a 3d extra data?
                    If Not sseries = "" Then
                        For i = 0 To arrseriesextra.Count - 1
                            Dim sflag As String = extraflag(arrseriesextra.Item(i).ToString, sseries + "3d")
                            If Not sflag = "" Then
                                If sflag = "true" Then
                                    bretval = True
                                Else
                                    bretval = False
                                End If

                                ' The first matching entry decides the answer, so any later
                                ' duplicate for the same key is never read.
                                Return bretval
                            End If
                        Next
                        Return False
                    End If
                Case 1
                    'does the series belong to a chart area.
                    If Not sseries = "" Then
                        For i = 0 To arrseriesextra.Count - 1
                            Dim sflag As String = extraflag(arrseriesextra.Item(i).ToString, sseries + "Area")
                            If Not sflag = "" Then
                                If sflag = "true" Then
                                    bretval = True
                                Else
                                    bretval = False
                                End If

                                Return bretval
                            End If
                        Next
                        Return False
                    End If

            End Select
        Catch ex As Exception
            genfunctions.programissue(ex.Message.ToString, "checkextradata")
            bretval = False
        End Try

        Return bretval
    End Function

    Private Function extraflag(ByVal sentry As String, ByVal skey As String) As String
        If Not sentry.StartsWith(skey, StringComparison.Ordinal) Then Return ""
        ' The text after the key must be exactly true or false, which stops prefix clashes: for
        ' key "SArea", the entry "SAreaAreaTrue" leaves "areatrue", so it yields "".
        Dim sflag As String = sentry.Substring(skey.Length).ToLower
        If sflag = "true" OrElse sflag = "false" Then Return sflag
        Return ""
    End Function

End Class
