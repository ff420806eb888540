''' <summary>
''' Shows a message box for the VB runtime error currently held in Err, choosing the text by error
''' number and appending the number and description. Specific texts cover errors 5, 6, 11, 13, 52
''' and 53, and a general text covers the rest of 1 to 10000.
''' </summary>
Module mod_error
    ''' <summary>
    ''' Reads the global Err object, so it must be called while Err still holds the failure,
    ''' typically from an On Error handler. Numbers 0, negative or above 10000 match no case and
    ''' show nothing.
    ''' </summary>
    Public Sub error_pro()
        Dim overflowMsg As String = "Error : Calculation overflow Error has occured. This error is generally caused by incorrect data, Hence try to  adjust your data entered, contact www.support.example , if this problem persists, quote the following error number & Description.. "

        Select Case Err.Number
            Case 6
                ' Number and Description are joined with no separator, so error 6 ends
                ' "...Description.. 6" followed directly by the description text.
                MsgBox(overflowMsg & Err.Number & Err.Description, MsgBoxStyle.Information)
                Exit Sub
            Case 11
                MsgBox("Error : Calculation division by zero has occured, This error is generally caused by incorrect data, Hence try to  adjust your data entered, contact www.support.example , if this problem persists, quote the following error number & Description.. " & Err.Number & Err.Description, MsgBoxStyle.Information)
                Exit Sub
            Case 13
                MsgBox("Error : Incompatable data error has occured, This error is generally caused by incorrect data, Hence try to  adjust your data entered, contact www.support.example , if this problem persists, quote the following error number & Description.. " & Err.Number & Err.Description, MsgBoxStyle.Information)
                Exit Sub
            ' Errors 52 and 53 share one file-related message.
            Case 52, 53
                MsgBox("Error : File cannot be found or Incorrect file number, ensure the file you are looking for exists !, contact www.support.example , if this problem persists, quote the following error number & Description.. " & Err.Number & Err.Description, MsgBoxStyle.Information)
                Exit Sub
            Case 5
                MsgBox("A illegal Mathematical error has occurred, Re - check data entered and ensure Mathematically the numbers can be solved for !, contact www.support.example , if this problem persists, quote the following error number & Description.. " & Err.Number & Err.Description, MsgBoxStyle.Information)
                Exit Sub
            ' These ranges cover every number from 1 to 10000 not handled above, so error 9 or 57
            ' lands here.
            Case 1 To 4, 7 To 10, 12, 14 To 51, 54 To 10000
                MsgBox("Error : Undetermined error has occured, contact www.support.example , if this problem persists, quote the following error number & Description.. " & Err.Number & Err.Description, MsgBoxStyle.Information)
                Exit Sub
        End Select
    End Sub
End Module
