' Part of the calculator's main form: it evaluates typed arithmetic expressions, and its click
' handlers add text to the expression. EvaluateExp first rewrites function names to single
' letters. It then splits the text into a numbered list of operands and the operators between
' them, evaluating each parenthesized part by calling itself. The list is then reduced in passes:
' powers and e-notation first, then products, quotients and functions, then sums and differences.
' Functions choose their formula from the trig field and from which of the radian, degree,
' hyperbolic and inverse labels are visible. The operator, function, constant and decimal-point
' handlers add their text through AddExpM.
Partial Public Class MainForm
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Inside EvaluateExp this field is hidden by the optional parameter of the same name.
    ''' </summary>
    Dim z As Double

    ''' <summary>
    ''' These three menu items are made visible by the lstmusicplay hover and click handlers.
    ''' </summary>
    Friend WithEvents PlaySelectedToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem5 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents statsStripMenuItem11 As System.Windows.Forms.ToolStripMenuItem
    ''' <summary>
    ''' EvaluateExp reads only the Visible state of this label: when it is shown, the inverse form
    ''' of each function is used.
    ''' </summary>
    Public WithEvents inv As System.Windows.Forms.Label
    ''' <summary>
    ''' EvaluateExp computes a function only while its key's caption reads exactly 'sinx', 'cosx' or
    ''' 'Tanx'. The same captions supply the text that btnsinx_Click inserts.
    ''' </summary>
    Public WithEvents btntanx As System.Windows.Forms.Button
    Public WithEvents btncosx As System.Windows.Forms.Button
    Public WithEvents btnsinx As System.Windows.Forms.Button
    ''' <summary>
    ''' ToolStripButton1_Click appends empty rows to this grid.
    ''' </summary>
    Public WithEvents grddata As System.Windows.Forms.DataGridView

    'Evaluates the expression(Expression), with variable objects derived from the src(ObjSrc) and stores the variable objects in the des(ObjDes)
    Function EvaluateExp(ByVal Expression As String, ByRef Result As Double, ByVal OffSet As Short, ByVal ObjSrc As Object, ByVal ObjDes As Object, Optional ByVal z As Double = Nothing) As Boolean
        ' Returns True only when the whole text parses and reduces. Every syntax problem shows a
        ' message box and returns False. Any runtime error, such as a lone '.' that cannot convert
        ' to Double, jumps to ErrorMsg, which also returns False. Result is set to 0 before
        ' parsing and receives the value only at the very end.
        On Error GoTo ErrorMsg
        Dim Bracket, ExpLen, CurrPos, NumPropsStored As Short
        Dim BracketNum, Count, Paren As Byte
        Dim PointExists, SubExp_Eval, ChangeSign, Negative, PrevChar As Boolean
        Dim ExactExp, WrkStr, Exp2, CurrChar, Str0 As String
        ' NumPropsMul(i) is the i-th operand and ObjDet(i) the operator between operand i and i+1.
        ' Both arrays are 1-based and slot 0 is not read.
        Dim NumPropsMul() As Double
        Dim ExpRes, ans, degree As Double
        Dim ObjDet() As String
        Dim iColor As Integer

        'Checking the Expression against the case for trigonometric functions to convert them into uppercase to ensure that the necessary trignometric functions are being evaluated accordingly
        ExactExp = Trim(Expression)
        ExpLen = Len(ExactExp)
        Exp2 = ""

        ' While do_once is True, each s, c or t in either case is uppercased and the two
        ' characters after it are dropped, whatever they are. So 'sin(30)' becomes 'S(30)' and
        ' 'tan(1)' becomes 'T(1)'.
        For Bracket = 1 To ExpLen
            WrkStr = Mid(ExactExp, Bracket, 1)
            If do_once = True Then

                Select Case WrkStr
                    Case "S", "s"
                        WrkStr = UCase(WrkStr)
                        Bracket = Bracket + 2
                    Case "C", "c"
                        WrkStr = UCase(WrkStr)
                        Bracket = Bracket + 2
                    Case "T", "t"
                        WrkStr = UCase(WrkStr)
                        Bracket = Bracket + 2
                End Select
            End If
            Exp2 = Exp2 + WrkStr
        Next

        ' Cleared before any recursive call, so sub-expressions cut from the already rewritten
        ' text are not rewritten again. Until do_once is True again, later calls skip the rewrite.
        do_once = False

        WrkStr = Trim(Exp2)

        ExpLen = Len(WrkStr)

        EvaluateExp = False
        CurrPos = 0
        NumPropsStored = 0
        Str0 = ""
        Result = 0
        ' Negative is a pending unary minus. Each leading '-' toggles it, so '--3' gives 3.
        Negative = False
        SubExp_Eval = False
        PointExists = False
        ChangeSign = True

        If ExpLen = 0 Then
            MsgBox("No expression has been entered to be evaluated", MsgBoxStyle.Exclamation, "Error in Syntax")
            Exit Function
        End If

        ' Digits collect in Str0 and become an operand only when the next operator or the end of
        ' the text arrives.
        For CurrPos = 1 To ExpLen
            CurrChar = Mid(WrkStr, CurrPos, 1)
            Select Case CurrChar
                Case "0", "1", "2", "3", "4", "5", "6", "7", "8", "9", "."
                    'Checking for the point in expression and then checking for the stored property for number of decimal points
                    If CurrChar = "." Then
                        If PointExists Then
                            MsgBox("Invalid decimal point existing.", MsgBoxStyle.Exclamation, "Error in Syntax")
                            Exit Function
                        Else
                            PointExists = True '--------point completed
                        End If '---------exist condn completed
                    End If '------point condn completed

                    Str0 = Str0 + CurrChar '---------value is stored in Str0

                    ' A digit right after a closing parenthesis means implicit multiplication. The
                    ' parenthesis value is stored with '*' and the digit stays in Str0 as the
                    ' start of the next operand, so '(2)3' gives 6.
                    If SubExp_Eval Then
                        If ChangeSign Then
                            CurrChar = "*"
                            GoTo MultOperator
                        Else
                            MsgBox("Error in expression : Operation(*,-,+ etc) must exist after the Parenthesis.", MsgBoxStyle.Exclamation, "Error in Syntax")
                            Exit Function
                        End If
                    End If
                Case "("
                    ' When IsOperation rejects the character before '(', the pending number is
                    ' stored with a '*' operator. PrevChar then sends control back to ParentCheck
                    ' to evaluate the parenthesis, so '2(3)' gives 6.
                    If CurrPos > 1 Then
                        If Not IsOperation(Mid(WrkStr, CurrPos - 1, 1)) Then
                            If ChangeSign Then
                                CurrChar = "*"
                                PrevChar = True
                                GoTo MultOperator
                            Else
                                MsgBox("Error in expression : Operation(*,-,+ etc) must exist before the Parenthesis.", MsgBoxStyle.Exclamation, "Error in Syntax")
                                Exit Function
                            End If
                        End If
                    End If
ParentCheck:
                    ' BracketNum counts '(' from this one on and Count counts ')'. The first ')'
                    ' that makes them equal closes this parenthesis. For '(1+(2))' the match is at
                    ' position 7, and '1+(2)' goes to a recursive call with OffSet advanced by
                    ' CurrPos.
                    BracketNum = 1
                    Count = 0

                    ' Paren, BracketNum and Count are Byte, so a value past 255 overflows and is
                    ' reported through ErrorMsg.
                    For Paren = CurrPos + 1 To ExpLen
                        If Mid(WrkStr, Paren, 1) = "(" Then BracketNum = BracketNum + 1
                        If Mid(WrkStr, Paren, 1) = ")" Then Count = Count + 1
                        If Mid(WrkStr, Paren, 1) = ")" And Count = BracketNum Then
                            Exp2 = Mid(WrkStr, CurrPos + 1, Paren - 1 - CurrPos)
                            If Not EvaluateExp(Exp2, ExpRes, CurrPos + OffSet, ObjSrc, ObjDes) Then Exit Function
                            SubExp_Eval = True

                            Exit For
                        End If
                    Next Paren

                    ' A scan that reaches the end without a match produced no value, so the
                    ' opening parenthesis has no partner.
                    If Not SubExp_Eval Then
                        MsgBox("Missing parenthesis ')' .", MsgBoxStyle.Exclamation, "Error in Syntax")
                        Exit Function
                    End If

                    ' Jumping to the matching ')' skips the inner text already evaluated, and Next
                    ' moves past it. Because of this, any ')' that reaches the next case has no
                    ' opener.
                    CurrPos = Paren
                    PrevChar = False
                Case ")"
                    MsgBox("Missing parenthesis '(' .", MsgBoxStyle.Exclamation, "Error in Syntax")
                    Exit Function
                Case "*", "/", "+", "-", "^", "S", "s", "T", "C", "E", "e"
                    'checking for the number that comes in the beginning of an expression or after the operation
                    If Str0 = "" And SubExp_Eval = False Then
                        If CurrChar = "-" Or CurrChar = "+" Then
                            If CurrChar = "-" Then Negative = Not Negative
                            Continue For
                        ElseIf CurrChar = "S" Or CurrChar = "T" Or CurrChar = "C" Then
                            ' A function takes its operand from the right; a 0 stands in on its left.
                            Str0 = "0"
                        Else
                            MsgBox("A number must exist before the operation ( " & CurrChar & " ).", MsgBoxStyle.Exclamation, "Error in Syntax")
                            Exit Function
                        End If
                    End If
                    ' An operator or function letter as the last character has no right operand.
                    If CurrPos = ExpLen Then
                        MsgBox("A number must exist after the operation( " & CurrChar & " ).", MsgBoxStyle.Exclamation, "Error in Syntax")
                        Exit Function
                    End If
MultOperator:
                    ' When a pending minus meets "^" or a function, a separate -1 term joined by "*"
                    ' is stored first, so the sign applies to the whole power or function. Example:
                    ' "-2^2" stores -1 "*" 2 "^" 2 and gives -4, not 4.
                    Do
                        'Storing the generated array into the NumProps
                        NumPropsStored = NumPropsStored + 1
                        ' Each pass through the Do grows both arrays by one slot. The loop makes a
                        ' second pass only when a -1 factor was inserted.
                        ReDim Preserve NumPropsMul(0 To NumPropsStored)
                        ReDim Preserve ObjDet(0 To NumPropsStored)
                        'Changing the general format from a-x forms to (a)(-1)(x) form .ie; factoring the negative values by multiplying whenever the "^" operation is encountered
                        If Not (Negative And InStr("^STC", CurrChar) > 0) Then Exit Do
                        NumPropsMul(NumPropsStored) = "-1"
                        ObjDet(NumPropsStored) = "*"
                        Negative = False
                        ' The -1 factor copies a previous '/' or '^' so the sign stays in the same
                        ' chain. '8/-2^2' stores 8 '/' -1 '/' 2 '^' 2 and gives -2, where a '*'
                        ' would give 8/-1*4 = -32.
                        If NumPropsStored > 1 Then
                            Select Case ObjDet(NumPropsStored - 1) 'TO ACCESS THE PREVIOUS PROPERTY
                                Case "/"
                                    ObjDet(NumPropsStored) = "/" ' CHECKS IF THE PREV,00 IS / AND REPEATS SIGN FOR PREV,01
                                Case "^"
                                    ObjDet(NumPropsStored) = "^"
                            End Select
                        End If
                    Loop

                    ' A waiting parenthesis value is stored before Str0. Str0 may already hold the
                    ' first digit of the next operand after an implicit '*', so it is left
                    ' untouched here.
                    If SubExp_Eval Then
                        NumPropsMul(NumPropsStored) = ExpRes
                        If Negative Then NumPropsMul(NumPropsStored) = -NumPropsMul(NumPropsStored) 'CHECKING IF THE SIGN WAS CHANGED
                        Randomize()
                        iColor = RGB(50 + (Rnd() * 150), 50 + (Rnd() * 150), 50 + (Rnd() * 150))
                        SubExp_Eval = False
                    Else
                        'Changing of the variable assignment from numbers into the actual numbers that is derived from the numbers as characters
                        NumPropsMul(NumPropsStored) = CType(Str0, Double)
                        If Negative Then
                            NumPropsMul(NumPropsStored) = -NumPropsMul(NumPropsStored)
                        End If
                        Str0 = "" 'FOR NEW VALUE SCANNING
                        PointExists = False
                    End If

                    Negative = False

                    '(*,-,+,/,^,e or the regular trigonometric operation) after each loop occurs
                    ObjDet(NumPropsStored) = CurrChar
                    If PrevChar Then GoTo ParentCheck
                Case Else
                    MsgBox("Invalid input has been entered( " & CurrChar & " ).", MsgBoxStyle.Exclamation, "Error in Syntax")
                    Exit Function
            End Select
        Next CurrPos '---------reading the next character

        ' The last operand has no operator after it, so only NumPropsMul grows. The decrement
        ' below turns NumPropsStored into the operator count, one less than the operand count, so
        ' every later loop can read slot CurrPos + 1.
        NumPropsStored = NumPropsStored + 1
        ReDim Preserve NumPropsMul(0 To NumPropsStored)
        If SubExp_Eval Then
            NumPropsMul(NumPropsStored) = ExpRes
            If Negative Then NumPropsMul(NumPropsStored) = -NumPropsMul(NumPropsStored)
            Randomize()
            iColor = RGB(50 + (Rnd() * 150), 50 + (Rnd() * 150), 50 + (Rnd() * 150))
        ElseIf Str0 <> "" Then
            NumPropsMul(NumPropsStored) = CType(Str0, Double)
            If Negative Then NumPropsMul(NumPropsStored) = -NumPropsMul(NumPropsStored)
        Else
            ' No operand at the end: a lone minus gets its own message, and any other case the
            ' general one.
            If Negative Then
                MsgBox("Negative sign has been entered without a number, correct expression.", MsgBoxStyle.Exclamation, "Error in Syntax")
                Exit Function
            End If
            MsgBox("An Unknown Error has occurred, Recheck the expression.", MsgBoxStyle.Exclamation, "Error in Syntax")
            Exit Function
        End If
        NumPropsStored = NumPropsStored - 1

        ' Powers are applied left to right, each result replacing its right operand. So '2^3^2'
        ' becomes (2^3)^2 = 64.
        For CurrPos = 1 To NumPropsStored
            If ObjDet(CurrPos) = "^" Then
                NumPropsMul(CurrPos + 1) = NumPropsMul(CurrPos) ^ NumPropsMul(CurrPos + 1)
            End If
        Next

        For CurrPos = 1 To NumPropsStored
            ' Runs after powers. 'e' or 'E' scales the left operand by ten to the power of the
            ' right one: '1.5e-3' stores 1.5 'e' -3 and gives 0.0015.
            If ObjDet(CurrPos) = "e" Or ObjDet(CurrPos) = "E" Then
                NumPropsMul(CurrPos + 1) = NumPropsMul(CurrPos) * 10 ^ NumPropsMul(CurrPos + 1)
            End If
        Next

        ' Copies each power or e-notation result back onto its leftmost operand, so a '*' or '/'
        ' before it sees the finished value. For '3*2^2' slot 3 holds 4, this copies it into slot
        ' 2, and the next pass computes 3*4 = 12.
        For CurrPos = NumPropsStored To 1 Step -1
            If ObjDet(CurrPos) = "^" Then
                NumPropsMul(CurrPos) = NumPropsMul(CurrPos + 1)
            End If
        Next

        For CurrPos = NumPropsStored To 1 Step -1
            If ObjDet(CurrPos) = "e" Or ObjDet(CurrPos) = "E" Then
                NumPropsMul(CurrPos) = NumPropsMul(CurrPos + 1)
            End If
        Next

        ' Products and quotients accumulate left to right into the right operand, while '^' and
        ' 'e' slots just carry the running value across. Dividing by zero follows Double rules and
        ' gives infinity or NaN, not an error.
        For CurrPos = 1 To NumPropsStored
            Select Case ObjDet(CurrPos)
                Case "^"
                    NumPropsMul(CurrPos + 1) = NumPropsMul(CurrPos)
                Case "e", "E"
                    NumPropsMul(CurrPos + 1) = NumPropsMul(CurrPos)
                Case "*"
                    NumPropsMul(CurrPos + 1) = NumPropsMul(CurrPos) * NumPropsMul(CurrPos + 1)
                Case "/"
                    NumPropsMul(CurrPos + 1) = NumPropsMul(CurrPos) / NumPropsMul(CurrPos + 1)
                Case "S"
                    ' trig, the lrad/ldeg labels and the key caption together pick the formula. If
                    ' no branch matches, ans keeps its earlier value, which is 0 for the first
                    ' function in this call.
                    Select Case trig
                        Case "normal"
                            If lrad.Visible And btnsinx.Text = "sinx" Then
                                If Not inv.Visible Then
                                    ans = Math.Sin(NumPropsMul(CurrPos + 1))
                                Else
                                    ' Inverse sine computed as atan(x / sqrt(1 - x^2)). At x = 1
                                    ' or -1 the Double division gives an infinity whose arctangent
                                    ' is ±π/2, and beyond that range the root of a negative number
                                    ' gives NaN.
                                    ans = Math.Atan(NumPropsMul(CurrPos + 1) / (-1 * NumPropsMul(CurrPos + 1) * NumPropsMul(CurrPos + 1) + 1) ^ 0.5)
                                End If
                            ElseIf ldeg.Visible And btnsinx.Text = "sinx" Then
                                If Not inv.Visible Then
                                    ' Degree mode converts the argument to radians before the
                                    ' call. The inverse branches convert their result back with
                                    ' 180/pi.
                                    degree = NumPropsMul(CurrPos + 1) * pi / 180
                                    ans = Math.Sin(degree)
                                Else
                                    degree = NumPropsMul(CurrPos + 1) * (pi / 180)
                                    degree = Math.Atan(NumPropsMul(CurrPos + 1) / (-1 * NumPropsMul(CurrPos + 1) * NumPropsMul(CurrPos + 1) + 1) ^ 0.5)
                                    ans = degree * 180 / pi
                                End If
                            End If
                        Case "hype"
                            ' Hyperbolic branches use the same formula in radian and degree mode,
                            ' with no angle conversion. Here sinh is (e^x - e^-x)/2 and its
                            ' inverse is ln(x + sqrt(x^2 + 1)).
                            If lrad.Visible And hyp.Visible Then
                                If Not inv.Visible Then
                                    ans = (Math.Exp(NumPropsMul(CurrPos + 1)) - Math.Exp(-1 * NumPropsMul(CurrPos + 1))) / 2
                                Else
                                    ans = Math.Log(NumPropsMul(CurrPos + 1) + (NumPropsMul(CurrPos + 1) * 1 * NumPropsMul(CurrPos + 1) + 1) ^ 0.5)
                                End If
                            ElseIf ldeg.Visible And hyp.Visible Then
                                If Not inv.Visible Then
                                    degree = NumPropsMul(CurrPos + 1)
                                    ans = (Math.Exp(degree) - Math.Exp(-degree)) / 2
                                Else
                                    degree = NumPropsMul(CurrPos + 1)
                                    ans = Math.Log(degree + (degree * degree + 1) ^ 0.5)
                                End If
                            End If
                    End Select
                    ' Joins the function to what precedes it. At slot 1 the argument slot simply
                    ' takes ans. Otherwise the operator before the 0 placeholder decides: '*' or
                    ' '/' applies ans to the operand before the placeholder, while '+' or '-'
                    ' leave ans alone for the final sum. With 2 '*' 0 'S' x, slot 3 becomes
                    ' 2*sin(x).
                    Select Case CurrPos - 1
                        Case Is <= 0
                            NumPropsMul(CurrPos + 1) = ans
                        Case Is >= 1
                            Select Case ObjDet(CurrPos - 1)
                                Case "*"
                                    NumPropsMul(CurrPos + 1) = NumPropsMul(CurrPos - 1) * ans
                                Case "/"
                                    NumPropsMul(CurrPos + 1) = NumPropsMul(CurrPos - 1) / ans
                                Case "+", "-"
                                    NumPropsMul(CurrPos + 1) = ans
                            End Select
                    End Select
                Case "C"
                    Select Case trig
                        Case "normal"
                            If lrad.Visible And btncosx.Text = "cosx" Then
                                If Not inv.Visible Then
                                    ans = Math.Cos(NumPropsMul(CurrPos + 1))
                                Else
                                    ' Inverse cosine computed as atan(-x / sqrt(1 - x^2)) +
                                    ' 1.5708, where 1.5708 is π/2 to four decimal places.
                                    ans = Math.Atan(-1 * NumPropsMul(CurrPos + 1) / (-1 * NumPropsMul(CurrPos + 1) * NumPropsMul(CurrPos + 1) + 1) ^ 0.5) + 1.5708
                                End If
                            ElseIf ldeg.Visible And btncosx.Text = "cosx" Then
                                If Not inv.Visible Then
                                    degree = NumPropsMul(CurrPos + 1) * pi / 180
                                    ans = Math.Cos(degree)
                                Else
                                    degree = NumPropsMul(CurrPos + 1) * 180 / pi
                                    degree = Math.Atan(-1 * NumPropsMul(CurrPos + 1) / (-1 * NumPropsMul(CurrPos + 1) * NumPropsMul(CurrPos + 1) + 1) ^ 0.5) + 1.5708
                                    ans = degree * 180 / pi
                                End If
                            End If
                        Case "hype"
                            If lrad.Visible And hyp.Visible Then
                                If Not inv.Visible Then
                                    ' cosh, and its inverse ln(x + sqrt(x^2 - 1)). For x below 1
                                    ' that root is of a negative number and gives NaN.
                                    ans = (Math.Exp(NumPropsMul(CurrPos + 1)) + Math.Exp(-1 * NumPropsMul(CurrPos + 1))) / 2
                                Else
                                    ans = Math.Log(NumPropsMul(CurrPos + 1) + (NumPropsMul(CurrPos + 1) * 1 * NumPropsMul(CurrPos + 1) - 1) ^ 0.5)
                                End If
                            ElseIf ldeg.Visible And hyp.Visible Then
                                If Not inv.Visible Then
                                    degree = NumPropsMul(CurrPos + 1)
                                    ans = (Math.Exp(degree) + Math.Exp(-degree)) / 2
                                Else
                                    degree = NumPropsMul(CurrPos + 1)
                                    ans = Math.Log(degree + (degree * degree - 1) ^ 0.5)
                                End If
                            End If
                    End Select
                    ' Same placement rule as after S.
                    Select Case CurrPos - 1
                        Case Is <= 0
                            NumPropsMul(CurrPos + 1) = ans
                        Case Is >= 1
                            Select Case ObjDet(CurrPos - 1)
                                Case "*"
                                    NumPropsMul(CurrPos + 1) = NumPropsMul(CurrPos - 1) * ans
                                Case "/"
                                    NumPropsMul(CurrPos + 1) = NumPropsMul(CurrPos - 1) / ans
                                Case "+", "-"
                                    NumPropsMul(CurrPos + 1) = ans
                            End Select
                    End Select
                Case "T"
                    Select Case trig
                        Case "normal"
                            If lrad.Visible And btntanx.Text = "Tanx" Then
                                If Not inv.Visible Then
                                    ans = Math.Tan(NumPropsMul(CurrPos + 1))
                                Else
                                    ans = Math.Atan(NumPropsMul(CurrPos + 1))
                                End If
                            ElseIf ldeg.Visible And btntanx.Text = "Tanx" Then
                                If Not inv.Visible Then
                                    degree = NumPropsMul(CurrPos + 1) * pi / 180
                                    ans = Math.Tan(degree)
                                Else
                                    degree = Math.Atan(NumPropsMul(CurrPos + 1))
                                    ans = degree * 180 / pi
                                End If
                            End If
                        Case "hype"
                            If lrad.Visible And hyp.Visible Then
                                If Not inv.Visible Then
                                    ans = (Math.Exp(NumPropsMul(CurrPos + 1)) - Math.Exp(-1 * NumPropsMul(CurrPos + 1))) / (Math.Exp(NumPropsMul(CurrPos + 1)) + Math.Exp(-NumPropsMul(CurrPos + 1)))
                                Else
                                    ' Inverse tanh computed as ln((1 + x)/(1 - x))/2. At x = 1 the
                                    ' division by zero gives infinity.
                                    ans = Math.Log((1 + NumPropsMul(CurrPos + 1)) / (1 - NumPropsMul(CurrPos + 1))) / 2
                                End If
                            ElseIf ldeg.Visible And hyp.Visible Then
                                If Not inv.Visible Then
                                    degree = NumPropsMul(CurrPos + 1)
                                    ans = (Math.Exp(degree) - Math.Exp(-1 * degree)) / (Math.Exp(degree) + Math.Exp(-degree))
                                Else
                                    degree = NumPropsMul(CurrPos + 1)
                                    ans = Math.Log((1 + degree) / (1 - degree)) / 2
                                End If
                            End If
                    End Select
                    Select Case CurrPos - 1
                        Case Is <= 0
                            NumPropsMul(CurrPos + 1) = ans
                        Case Is >= 1
                            Select Case ObjDet(CurrPos - 1)
                                Case "*"
                                    NumPropsMul(CurrPos + 1) = NumPropsMul(CurrPos - 1) * ans
                                Case "/"
                                    NumPropsMul(CurrPos + 1) = NumPropsMul(CurrPos - 1) / ans
                                Case "+", "-"
                                    NumPropsMul(CurrPos + 1) = ans
                            End Select
                    End Select
            End Select
        Next

        ' Right to left, every slot joined by '^', 'e', '*', '/' or a function takes its right
        ' neighbour's value. This moves each finished term to its first operand: slot 1 or the
        ' slot right after a '+' or '-'. For '2+3*4' slot 2 becomes 12.
        For CurrPos = NumPropsStored To 1 Step -1
            Select Case ObjDet(CurrPos)
                Case "^", "e", "E"
                    NumPropsMul(CurrPos) = NumPropsMul(CurrPos + 1)
                Case "*"
                    NumPropsMul(CurrPos) = NumPropsMul(CurrPos + 1)
                Case "/"
                    NumPropsMul(CurrPos) = NumPropsMul(CurrPos + 1)
                Case "S", "C", "T", "X"
                    NumPropsMul(CurrPos) = NumPropsMul(CurrPos + 1)
            End Select
        Next

        ' Only '+' and '-' remain. Each adds or subtracts the term that starts after it, so the
        ' example above gives 2 + 12 = 14.
        Result = NumPropsMul(1)
        For CurrPos = 1 To NumPropsStored
            Select Case ObjDet(CurrPos)
                Case "+"
                    Result = Result + NumPropsMul(CurrPos + 1)
                Case "-"
                    Result = Result - NumPropsMul(CurrPos + 1)
            End Select
        Next

        EvaluateExp = True
        Exit Function

ErrorMsg:
        ' The description is padded with 20 spaces. Arriving here leaves the function's return
        ' value False.
        MsgBox(Err.Description & New String(" "c, 20), MsgBoxStyle.Critical, "Error!")
    End Function

    ''' <summary>
    ''' Maps an operator code to its text: 0 '/', 1 '+', 2 '*', 3 '-', 5 '(' and 6 ')' are appended
    ''' through AddExpM. Code 4 calls prom_solve instead, and any other code does nothing.
    ''' </summary>
    Public Sub OperatorM_Click(ByVal op_option As Integer)

        Select Case op_option
            Case 0 'DIVIDE
                AddExpM("/")
            Case 1 'ADD
                AddExpM("+")
            Case 2 'MULTIPLY
                AddExpM("*")
            Case 3 'SUBTRACT
                AddExpM("-")
            Case 4
                prom_solve()
            Case 5 '(
                AddExpM("(")
            Case 6
                AddExpM(")")
        End Select
    End Sub


    ''' <summary>
    ''' Shared by the sine, cosine and tangent keys. The caption 'Tanx' gives 'tan(', which
    ''' EvaluateExp's rewrite loop turns into 'T('.
    ''' </summary>
    Private Sub btnsinx_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnsinx.Click, btncosx.Click, btntanx.Click
        ' The key's caption names the function, e.g. "sinx" inserts "sin(".
        AddExpM(LCase(Mid(CType(sender, Button).Text, 1, 3)) & "(")
    End Sub

    ''' <summary>
    ''' The menu item and the button share this handler. The label names the constant, and the value
    ''' is appended as power-of-ten text.
    ''' </summary>
    Private Sub mprocon_Click(ByVal sender As System.Object, _
ByVal e As System.EventArgs) Handles ProtonMassToolStripMenuItem.Click, mprocon.Click

        nlabel.Text = "Proton mass (kg)"
        AddExpM("1.672623 * 10 ^ -27")
    End Sub

    ''' <summary>
    ''' Hovering over or clicking the list shows the same three menu items.
    ''' </summary>
    Private Sub lstmusicplay_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles lstmusicplay.MouseHover
        ToolStripMenuItem5.Visible = True
        PlaySelectedToolStripMenuItem.Visible = True
        statsStripMenuItem11.Visible = True
    End Sub

    Private Sub lstmusicplay_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles lstmusicplay.MouseClick
        ToolStripMenuItem5.Visible = True
        PlaySelectedToolStripMenuItem.Visible = True
        statsStripMenuItem11.Visible = True
    End Sub

    ''' <summary>
    ''' Only appends the point. EvaluateExp rejects a second point within one number.
    ''' </summary>
    Private Sub Decimal_Renamed_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Decimal_Renamed.Click
        AddExpM(".")
    End Sub

    ''' <summary>
    ''' Has no Handles clause. Each call appends one empty row to grddata.
    ''' </summary>
    Private Sub ToolStripButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        grddata.Rows.Add()
    End Sub

    ''' <summary>
    ''' Switches the mDrawRect flag off when it is on.
    ''' </summary>
    Private Sub tabprosim_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        If mDrawRect Then
            mDrawRect = False
        End If
    End Sub

End Class
