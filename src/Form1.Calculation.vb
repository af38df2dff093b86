Option Compare Text
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

#Region " Windows フォーム デザイナで生成されたコード "

#End Region

    ''' <summary>
    ''' Converts binary text to octal by left-padding it with zeros to a multiple of three and
    ''' mapping each three-bit group to one digit, e.g. "1011" becomes "001011" and then "13". Input
    ''' "0" returns "0" at once, and a group not made of 0 and 1 adds nothing. The result is built
    ''' in the shared wk_str3.
    ''' </summary>
    Private Function evbefen_bintooct(ByVal indata As String) As String

        wk_str3 = ""
        If indata = "0" Then
            Return "0"
        End If
        With Me

            wk_int1 = indata.Length
            If indata.Length Mod 3 = 1 Then
                wk_str2 = "00" & indata
                wk_int1 += 2
            ElseIf indata.Length Mod 3 = 2 Then
                wk_str2 = "0" & indata
                wk_int1 += 1
            Else
                wk_str2 = indata
            End If

            ' wk_int1 is now the padded length minus one, so Step 3 visits 0, 3, 6 and so on and
            ' each Substring(di, 3) stays inside the padded string.
            wk_int1 -= 1
            For di As Integer = 0 To wk_int1 Step 3

                wk_str1 = wk_str2.Substring(di, 3)
                If wk_str1 = "111" Then
                    wk_str3 &= "7"
                ElseIf wk_str1 = "110" Then
                    wk_str3 &= "6"
                ElseIf wk_str1 = "101" Then
                    wk_str3 &= "5"
                ElseIf wk_str1 = "100" Then
                    wk_str3 &= "4"
                ElseIf wk_str1 = "011" Then
                    wk_str3 &= "3"
                ElseIf wk_str1 = "010" Then
                    wk_str3 &= "2"
                ElseIf wk_str1 = "001" Then
                    wk_str3 &= "1"
                ElseIf wk_str1 = "000" Then
                    wk_str3 &= "0"
                End If

            Next

            Return wk_str3

        End With

    End Function

    ''' <summary>
    ''' Converts hex text to binary, four bits per digit, except that the first digit is written
    ''' without leading zeros and a leading "0" is skipped, e.g. "1F" gives "1" then "1111", so
    ''' "11111". Lowercase a to f match too under Option Compare Text. The output chains into
    ''' evbefen_bintooct for hex-to-octal conversion.
    ''' </summary>
    Private Function evbefen_hextobin(ByVal indata As String) As String

        wk_str3 = ""
        If indata = "0" Then
            Return "0"
        End If
        With Me

            wk_int1 = indata.Length - 1

            For pos As Integer = 0 To wk_int1

                wk_str1 = indata.Substring(pos, 1)
                If wk_str1 = "F" Then
                    wk_str3 &= "1111"
                ElseIf wk_str1 = "E" Then
                    wk_str3 &= "1110"
                ElseIf wk_str1 = "D" Then
                    wk_str3 &= "1101"
                ElseIf wk_str1 = "C" Then
                    wk_str3 &= "1100"
                ElseIf wk_str1 = "B" Then
                    wk_str3 &= "1011"
                ElseIf wk_str1 = "A" Then
                    wk_str3 &= "1010"
                ElseIf wk_str1 = "9" Then
                    wk_str3 &= "1001"
                ElseIf wk_str1 = "8" Then
                    wk_str3 &= "1000"
                ElseIf wk_str1 = "7" Then
                    ' Only position 0 is shortened; digits 8 to F already start with a 1 bit and
                    ' need no special case.
                    If pos = 0 Then
                        wk_str3 &= "111"
                    Else
                        wk_str3 &= "0111"
                    End If
                ElseIf wk_str1 = "6" Then
                    If pos = 0 Then
                        wk_str3 &= "110"
                    Else
                        wk_str3 &= "0110"
                    End If
                ElseIf wk_str1 = "5" Then
                    If pos = 0 Then
                        wk_str3 &= "101"
                    Else
                        wk_str3 &= "0101"
                    End If
                ElseIf wk_str1 = "4" Then
                    If pos = 0 Then
                        wk_str3 &= "100"
                    Else
                        wk_str3 &= "0100"
                    End If
                ElseIf wk_str1 = "3" Then
                    If pos = 0 Then
                        wk_str3 &= "11"
                    Else
                        wk_str3 &= "0011"
                    End If
                ElseIf wk_str1 = "2" Then
                    If pos = 0 Then
                        wk_str3 &= "10"
                    Else
                        wk_str3 &= "0010"
                    End If
                ElseIf wk_str1 = "1" Then
                    If pos = 0 Then
                        wk_str3 &= "1"
                    Else
                        wk_str3 &= "0001"
                    End If
                ElseIf wk_str1 = "0" Then
                    ' A leading zero digit adds nothing, while a zero in any later position still
                    ' adds "0000".
                    If pos = 0 Then
                        Continue For
                    Else
                        wk_str3 &= "0000"
                    End If
                End If

            Next

            Return wk_str3

        End With

    End Function

    ''' <summary>
    ''' Stores the shown value in memory slot indata (1 to 10): the slot's scale label gets
    ''' numbase_c and its value label gets L_main2 when env_arrange is set, otherwise L_main. Any
    ''' other number changes nothing but still returns focus to L_digit.
    ''' </summary>
    Private Sub evbefen_set(ByVal indata As Integer)

        Select Case indata

            Case 1
                L_scale01.Text = numbase_c
                If env_arrange Then
                    L_value01.Text = L_main2.Text
                Else
                    L_value01.Text = L_main.Text
                End If

            Case 2
                L_scale02.Text = numbase_c
                If env_arrange Then
                    L_value02.Text = L_main2.Text
                Else
                    L_value02.Text = L_main.Text
                End If
            Case 3
                L_scale03.Text = numbase_c
                If env_arrange Then
                    L_value03.Text = L_main2.Text
                Else
                    L_value03.Text = L_main.Text
                End If

            Case 4
                L_scale04.Text = numbase_c
                If env_arrange Then
                    L_value04.Text = L_main2.Text
                Else
                    L_value04.Text = L_main.Text
                End If

            Case 5
                L_scale05.Text = numbase_c
                If env_arrange Then
                    L_value05.Text = L_main2.Text
                Else
                    L_value05.Text = L_main.Text
                End If


            Case 6
                L_scale06.Text = numbase_c
                If env_arrange Then
                    L_value06.Text = L_main2.Text
                Else
                    L_value06.Text = L_main.Text
                End If


            Case 7
                L_scale07.Text = numbase_c
                If env_arrange Then
                    L_value07.Text = L_main2.Text
                Else
                    L_value07.Text = L_main.Text
                End If


            Case 8
                L_scale08.Text = numbase_c
                If env_arrange Then
                    L_value08.Text = L_main2.Text
                Else
                    L_value08.Text = L_main.Text
                End If

            Case 9
                L_scale09.Text = numbase_c
                If env_arrange Then
                    L_value09.Text = L_main2.Text
                Else
                    L_value09.Text = L_main.Text
                End If

            Case 10
                L_scale10.Text = numbase_c
                If env_arrange Then
                    L_value10.Text = L_main2.Text
                Else
                    L_value10.Text = L_main.Text
                End If

        End Select

        L_digit.Focus()

    End Sub

    ''' <summary>
    ''' Recalls a stored value indata written in base inbase ("HEX", "DEC", "OCT" or "BIN"),
    ''' converts it to the current base, shows it in L_main and refreshes the other base displays.
    ''' An empty value only refocuses.
    ''' </summary>
    Private Sub evbefen_get(ByVal indata As String, _
                         ByVal inbase As String)

        If indata = "" Then
            L_digit.Focus()
            Exit Sub
        End If

        ' Recalling counts as typing a number: every state except 3 moves to 1.
        Select Case before_input
            Case 0
                before_input = 1
            Case 1
                before_input = 1
            Case 2
                ' After an operator, the shown result is saved as the first operand before the
                ' recalled value replaces it.
                data_first = L_main.Text
                before_input = 1
            ' After equals the operator is dropped and the state stays 3, so the recalled value
            ' starts a new calculation; L_main is overwritten further down.
            Case 3
                L_main.Text = ""
                enzanshi = 0
                before_input = 3
            Case 4
                before_input = 1
            Case 5
                before_input = 1
            ' After CE mid-calculation, the recalled value becomes the second operand.
            Case 6
                before_input = 1
        End Select

        If inbase = "HEX" Then
            Select Case Form1.numbase
                Case 16
                    wk_str1 = indata
                Case 10
                    ' Convert.ToInt64 with base 16 reads a 16-digit value with its top bit set as
                    ' a negative number; the Long becomes decimal text on assignment, and "." is
                    ' added because decimal text carries a period.
                    wk_str1 = Convert.ToInt64(indata, 16)
                    wk_str1 = wk_str1 & "."
                Case 8
                    wk_str1 = Me.evbefen_hextobin(indata)
                    wk_str1 = Me.evbefen_bintooct(wk_str1)
                Case 2
                    wk_str1 = Me.evbefen_hextobin(indata)
            End Select
        End If

        If inbase = "DEC" Then
            Select Case Form1.numbase
                Case 16
                    ' Only the integer part before the period is converted by Hex. When a negative
                    ' value comes back with 8 or fewer digits, "FFFFFFFF" goes in front, e.g.
                    ' "FFFFFFFE" becomes "FFFFFFFFFFFFFFFE".
                    wk_int1 = indata.IndexOf(".")
                    wk_str1 = indata.Substring(0, wk_int1)
                    If wk_str1.StartsWith("-") Then
                        wk_str1 = Hex(wk_str1)
                        wk_int1 = wk_str1.Length
                        ' This is the same widening to 16 hex digits as in evbefen_enzan.
                        If wk_int1 <= 8 Then
                            wk_str1 = "FFFFFFFF" & wk_str1
                        End If
                    Else
                        wk_str1 = Hex(wk_str1)
                    End If
                Case 10
                    wk_str1 = indata
                Case 8
                    wk_int1 = indata.IndexOf(".")
                    wk_str1 = indata.Substring(0, wk_int1)
                    If wk_str1.StartsWith("-") Then
                        wk_str1 = Hex(wk_str1)
                        wk_int1 = wk_str1.Length
                        If wk_int1 <= 8 Then
                            wk_str1 = "FFFFFFFF" & wk_str1
                        End If
                    Else
                        wk_str1 = Hex(wk_str1)
                    End If
                    ' Octal is reached through binary, hex to binary then binary to octal, so a
                    ' widened negative value comes out as the octal form of its 64-bit pattern.
                    wk_str1 = Me.evbefen_hextobin(wk_str1)
                    wk_str1 = Me.evbefen_bintooct(wk_str1)
                Case 2
                    wk_int1 = indata.IndexOf(".")
                    wk_str1 = indata.Substring(0, wk_int1)
                    If wk_str1.StartsWith("-") Then
                        wk_str1 = Hex(wk_str1)
                        wk_int1 = wk_str1.Length
                        If wk_int1 <= 8 Then
                            wk_str1 = "FFFFFFFF" & wk_str1
                        End If
                    Else
                        wk_str1 = Hex(wk_str1)
                    End If
                    wk_str1 = Me.evbefen_hextobin(wk_str1)
            End Select
        End If

        If inbase = "OCT" Then
            Select Case Form1.numbase
                Case 16
                    ' The octal value is read as an Int64 and held as decimal text, so the minus
                    ' test can see its sign before the same hex widening as in the DEC branch.
                    wk_str1 = Convert.ToInt64(indata, 8)
                    If wk_str1.StartsWith("-") Then
                        wk_str1 = Hex(wk_str1)
                        wk_int1 = wk_str1.Length
                        If wk_int1 <= 8 Then
                            wk_str1 = "FFFFFFFF" & wk_str1
                        End If
                    Else
                        wk_str1 = Hex(wk_str1)
                    End If
                Case 10
                    wk_str1 = Convert.ToInt64(indata, 8)
                    wk_str1 = wk_str1 & "."
                Case 8
                    wk_str1 = indata
                Case 2
                    wk_str1 = Convert.ToInt64(indata, 8)
                    If wk_str1.StartsWith("-") Then
                        wk_str1 = Hex(wk_str1)
                        wk_int1 = wk_str1.Length
                        If wk_int1 <= 8 Then
                            wk_str1 = "FFFFFFFF" & wk_str1
                        End If
                    Else
                        wk_str1 = Hex(wk_str1)
                    End If
                    wk_str1 = Me.evbefen_hextobin(wk_str1)
            End Select
        End If

        If inbase = "BIN" Then
            Select Case Form1.numbase
                Case 16
                Case 10
                Case 8
                ' Binary input is taken as it is only while the current base is 2.
                Case 2
                    wk_str1 = indata
            End Select
        End If

        L_main.Text = wk_str1
        Me.evbefen_basechangedisplay(wk_str1)

        ' periodflag is never set in other bases; in decimal it is set only when digits follow the
        ' period, e.g. "12." gives False and "1.5" gives True.
        If Form1.numbase <> 10 Then
            periodflag = False
        Else
            If L_main.Text.EndsWith(".") Then
                periodflag = False
            Else
                periodflag = True
            End If
        End If

        Me.evbefen_dispdigit()
        L_digit.Focus()

    End Sub

    ''' <summary>
    ''' Backspace: removes the last typed character from L_main, then refreshes the base displays
    ''' and the digit count. bs_flag records a leading minus so that a one-digit negative such as
    ''' "-5." resets to "0." instead of leaving "-.".
    ''' </summary>
    Private Sub evbefen_modoru()

        Dim bs_flag As Boolean

        bs_flag = L_main.Text.StartsWith("-")

        If Form1.numbase = 10 Then

            ' Text ending in "." has no fraction digits, so the digit to remove is the one before
            ' the period.
            If L_main.Text.EndsWith(".") Then

                ' The period was typed but no fraction digit yet, so backspace only undoes the
                ' period by clearing the flag.
                If periodflag Then
                    periodflag = False
                ElseIf L_main.Text.Length > 3 Or _
                    (L_main.Text.Length = 3 And Not bs_flag) Then
                    ' Removes the character before the period, e.g. "123." becomes "12.".
                    L_main.Text = L_main.Text.Remove(L_main.Text.Length - 2, 1)
                    periodflag = False
                ElseIf L_main.Text = "0." And periodflag Then
                    periodflag = False
                Else
                    L_main.Text = "0."
                End If
            Else
                ' Fraction digits exist, so the last one goes, e.g. "1.25" becomes "1.2";
                ' periodflag keeps its value.
                L_main.Text = L_main.Text.Remove(L_main.Text.Length - 1, 1)
            End If

        Else
            ' Other bases have no period; a single remaining digit becomes "0" rather than an
            ' empty display.
            If L_main.Text.Length >= 2 Then
                L_main.Text = L_main.Text.Remove(L_main.Text.Length - 1, 1)
            Else
                L_main.Text = "0"
            End If
        End If

        Me.evbefen_basechangedisplay(L_main.Text)
        Me.evbefen_dispdigit()
        L_digit.Focus()

    End Sub

    ''' <summary>
    ''' Removes grouping separators from text in base inbase: spaces for "HEX" and "OCT", commas for
    ''' "DEC", e.g. "1,234." becomes "1234.". Any other base name returns an empty string. The local
    ''' wk_int1 hides the shared field of that name, while wk_str2 and wk_str3 are the shared ones.
    ''' </summary>
    Private Function evbefen_cutcomma(ByVal indata As String, _
                                   ByVal inbase As String) As String

        Dim wk_int2 As Integer = 0
        wk_str3 = ""
        Dim wk_int1 As Integer = indata.Length

        Select Case inbase
            Case "HEX"
                While wk_int2 < wk_int1
                    wk_str2 = indata.Substring(wk_int2, 1)
                    If StrComp(wk_str2, " ") <> 0 Then
                        wk_str3 &= wk_str2
                    End If
                    wk_int2 += 1
                End While
            Case "DEC"
                While wk_int2 < wk_int1
                    wk_str2 = indata.Substring(wk_int2, 1)
                    If StrComp(wk_str2, ",") <> 0 Then
                        wk_str3 &= wk_str2
                    End If
                    wk_int2 += 1
                End While
            Case "OCT"
                While wk_int2 < wk_int1
                    wk_str2 = indata.Substring(wk_int2, 1)
                    If StrComp(wk_str2, " ") <> 0 Then
                        wk_str3 &= wk_str2
                    End If
                    wk_int2 += 1
                End While
        End Select
        Return wk_str3

    End Function

    ''' <summary>
    ''' Multiply key: evbefen_enzan first settles any pending operation, then code 1 is recorded.
    ''' before_input is 0 after evbefen_enzan only if it was 0 before, so the key does nothing after
    ''' a full clear. The divide, add and subtract keys below work the same with codes 2, 3 and 4.
    ''' </summary>
    Private Sub evbefen_kakeru()

        Me.evbefen_enzan()
        If before_input <> 0 Then
            enzanshi = 1
            L_sign.Text = "×"
        End If

    End Sub

    Private Sub evbefen_waru()

        Me.evbefen_enzan()
        If before_input <> 0 Then
            enzanshi = 2
            L_sign.Text = "÷"
        End If

    End Sub

    Private Sub evbefen_tasu()

        Me.evbefen_enzan()
        If before_input <> 0 Then
            enzanshi = 3
            L_sign.Text = "＋"
        End If
        L_digit.Focus()

    End Sub

    Private Sub evbefen_hiku()

        Me.evbefen_enzan()
        If before_input <> 0 Then
            enzanshi = 4
            L_sign.Text = "－"
        End If
        L_digit.Focus()

    End Sub

    ''' <summary>
    ''' Sign change: flips the leading minus of the decimal display, leaving "0." alone, and of
    ''' L_dec, then rebuilds the base displays from L_dec and, in other bases, copies L_main from
    ''' the label for the current base.
    ''' </summary>
    Private Sub evbefen_tasuhiku()

        If before_input <> 0 Then

            If Form1.numbase = 10 Then

                If L_main.Text <> "0." Then
                    If L_main.Text.StartsWith("-") Then
                        L_main.Text = L_main.Text.Remove(0, 1)
                    Else
                        L_main.Text = L_main.Text.Insert(0, "-")
                    End If
                End If

            End If

            ' L_dec is flipped in every base, so the rebuild below shows the new sign; a value of
            ' "0" gets no minus.
            If L_dec.Text <> "0" Then
                If L_dec.Text.StartsWith("-") Then
                    L_dec.Text = L_dec.Text.Remove(0, 1)
                Else
                    L_dec.Text = L_dec.Text.Insert(0, "-")
                End If
            End If

        End If

        ' numbase is 10 only around this call, so evbefen_basechangedisplay receives decimal text
        ' while base 10 is current; it is restored before the Select below chooses the label.
        Dim bk_int_numbase As Short = Form1.numbase
        Form1.numbase = 10
        Me.evbefen_basechangedisplay(L_dec.Text & ".")
        Form1.numbase = bk_int_numbase

        Select Case Form1.numbase
            Case 16
                L_main.Text = L_hex.Text
            Case 10
            Case 8
                L_main.Text = L_oct.Text
            Case 2
                L_main.Text = L_bin.Text
        End Select

        Me.evbefen_dispdigit()
        L_digit.Focus()

    End Sub

    ''' <summary>
    ''' Equals key: settles the pending operation, then clears the sign and the first operand and
    ''' sets state 3. An operator key next moves state 3 to 2 in evbefen_enzan, keeping the result
    ''' for chaining, while a period or a recalled value in state 3 starts a new calculation.
    ''' </summary>
    Private Sub evbefen_wa()

        Me.evbefen_enzan()
        If before_input <> 0 Then
            enzanshi = 5
            L_sign.Text = ""
            data_first = ""
            before_input = 3
        End If
        L_digit.Focus()

    End Sub

    ''' <summary>
    ''' Applies the pending operator. In states 1, 4 and 5 the first press only saves L_main as
    ''' data_first; a later press takes L_main as the second operand, computes with enzanshi, checks
    ''' the result and shows it in the current base. Any error shows a message and puts the first
    ''' operand back.
    ''' </summary>
    Private Sub evbefen_enzan()

        Dim data_num1 As Decimal
        Dim data_num2 As Decimal
        Dim data_num3 As Decimal

        If before_input = 1 Or before_input = 4 Or before_input = 5 Then

            If data_first = "" Then
                data_first = L_main.Text

            Else
                data_second = L_main.Text

                ' Both operands become Decimal: hex and octal text through Convert.ToInt64, binary
                ' by first turning it into octal. data_first and data_second are overwritten with
                ' their decimal text along the way.
                Select Case Form1.numbase
                    Case 16
                        data_first = Convert.ToInt64(data_first, 16)
                        data_num1 = CDec(data_first)
                        data_second = Convert.ToInt64(data_second, 16)
                        data_num2 = CDec(data_second)
                    Case 10
                        data_num1 = CDec(data_first)
                        data_num2 = CDec(data_second)
                    Case 8
                        data_first = Convert.ToInt64(data_first, 8)
                        data_num1 = CDec(data_first)
                        data_second = Convert.ToInt64(data_second, 8)
                        data_num2 = CDec(data_second)
                    Case 2
                        wk_str1 = evbefen_bintooct(data_first)
                        data_first = Convert.ToInt64(wk_str1, 8)
                        data_num1 = CDec(data_first)
                        wk_str1 = evbefen_bintooct(data_second)
                        data_second = Convert.ToInt64(wk_str1, 8)
                        data_num2 = CDec(data_second)
                End Select

                Try

                    Select Case enzanshi
                        Case 1
                            data_num3 = data_num1 * data_num2
                        Case 2
                            ' Decimal division by zero raises DivideByZeroException, which is
                            ' caught below.
                            data_num3 = data_num1 / data_num2

                            ' The quotient is rounded to 20 minus the length of its integer part
                            ' (sign included) decimal places, e.g. 10/3 has integer part "3" and
                            ' keeps 19 places. An integer part of 21 or more characters gives a
                            ' negative place count, which makes Decimal.Round throw into the
                            ' general handler.
                            wk_str2 = Decimal.Truncate(data_num3).ToString()
                            Dim wk_length As Integer = wk_str2.Length()
                            data_num3 = Decimal.Round(data_num3, _
                                                      20 - wk_length)

                        Case 3
                            data_num3 = data_num1 + data_num2

                        Case 4
                            data_num3 = data_num1 - data_num2

                    End Select

                    wk_str2 = data_num3.ToString()
                    Dim wk_len As Integer = wk_str2.Length()
                    ' wk_length_h is the allowed text length: 19 characters, one more for a
                    ' leading minus and one more below for a period.
                    Dim wk_length_h As Integer = 19

                    If wk_str2.StartsWith("-") Then
                        wk_length_h += 1
                    End If

                    If wk_str2.IndexOf(".") < 1 Then
                        If wk_len > wk_length_h Then
                            Throw New Exception
                        End If
                    Else
                        wk_length_h += 1
                        ' A fractional result that is too long is cut to the allowed length when
                        ' its integer part fits, e.g. 1/3 rounds to "0.3333333333333333333" (21
                        ' characters) and is cut to "0.333333333333333333"; an integer part past
                        ' 20 characters, 21 with a minus, counts as overflow.
                        If wk_len > wk_length_h Then
                            wk_int1 = wk_str2.IndexOf(".")
                            If wk_str2.StartsWith("-") Then
                                If wk_int1 > 21 Then
                                    Throw New Exception
                                End If
                            Else
                                If wk_int1 > 20 Then
                                    Throw New Exception
                                End If
                            End If
                            wk_str2 = wk_str2.Substring(0, wk_length_h)
                            data_num3 = Decimal.Parse(wk_str2)
                        End If

                    End If

                    ' For digit-only text of equal length, character order matches numeric order,
                    ' so these tests reject a 19-digit value above 9223372036854775807 or a
                    ' 20-character negative at or beyond -9223372036854775809, keeping the value
                    ' inside Int64 for the base conversions below.
                    If wk_str2.StartsWith("-") Then
                        If wk_str2.Length() = 20 And _
                            wk_str2 >= "-9223372036854775809" Then
                            Throw New Exception
                        End If
                    Else
                        If wk_str2.Length() = 19 And _
                            wk_str2 > "9223372036854775807" Then
                            Throw New Exception
                        End If
                    End If

                Catch ex As DivideByZeroException
                    ' Division by zero keeps the first operand as the result, so the calculation
                    ' continues from the value shown before the operator.
                    MessageBox.Show("ゼロ除算はできません。" & vbCr & vbCr & _
                                     "演算前の値に戻します。" _
                                     , "PelneRa Message", _
                                    MessageBoxButtons.OK, _
                                    MessageBoxIcon.Error)
                    data_num3 = data_num1
                Catch ex As Exception
                    MessageBox.Show("演算にてオーバフローまたは" & _
                                    "アンダーフローが発生しました。" & vbCr & vbCr & _
                                     "演算前の値に戻します。" _
                                     , "PelneRa Message", _
                                    MessageBoxButtons.OK, _
                                    MessageBoxIcon.Error)
                    data_num3 = data_num1
                End Try

                wk_str1 = data_num3.ToString()
                ' An integer result gets a trailing "." so decimal text keeps its period and the
                ' cuts at IndexOf(".") below find one; in decimal a fraction loses trailing zeros,
                ' e.g. "2.50" becomes "2.5" and "3.00" becomes "3.".
                If wk_str1.IndexOf(".") < 1 Then
                    wk_str1 = wk_str1 & "."
                Else
                    If Form1.numbase = 10 Then
                        wk_int1 = wk_str1.Length - 1
                        While wk_str1.Substring(wk_int1, 1) = "0"
                            wk_int1 -= 1
                        End While
                        wk_str1 = wk_str1.Substring(0, wk_int1 + 1)
                    End If
                End If

                ' Other bases keep only the integer part, so a fraction is dropped, e.g. hex 7
                ' divided by 2 gives "3.5" and shows "3"; the value then goes to hex and on to
                ' binary, or through binary to octal.
                Select Case Form1.numbase
                    Case 16
                        wk_int1 = wk_str1.IndexOf(".")
                        wk_str1 = wk_str1.Substring(0, wk_int1)
                        If wk_str1.StartsWith("-") Then
                            wk_str1 = Hex(wk_str1)
                            If wk_str1.Length <= 8 Then
                                wk_str1 = "FFFFFFFF" & wk_str1
                            End If
                        Else
                            wk_str1 = Hex(wk_str1)
                        End If
                    Case 10
                    Case 8
                        wk_int1 = wk_str1.IndexOf(".")
                        wk_str1 = wk_str1.Substring(0, wk_int1)
                        If wk_str1.StartsWith("-") Then
                            wk_str1 = Hex(wk_str1)
                            If wk_str1.Length <= 8 Then
                                wk_str1 = "FFFFFFFF" & wk_str1
                            End If
                        Else
                            wk_str1 = Hex(wk_str1)
                        End If
                        wk_str1 = evbefen_bintooct(evbefen_hextobin(wk_str1))
                    Case 2
                        wk_int1 = wk_str1.IndexOf(".")
                        wk_str1 = wk_str1.Substring(0, wk_int1)
                        If wk_str1.StartsWith("-") Then
                            wk_str1 = Hex(wk_str1)
                            If wk_str1.Length <= 8 Then
                                wk_str1 = "FFFFFFFF" & wk_str1
                            End If
                        Else
                            wk_str1 = Hex(wk_str1)
                        End If
                        wk_str1 = evbefen_hextobin(wk_str1)
                End Select

                L_main.Text = wk_str1
                Me.evbefen_basechangedisplay(L_main.Text)

            End If

            ' Both paths end in state 2. The shown result becomes the first operand once the next
            ' number starts (see state 2 in evbefen_get and evbefen_period).
            before_input = 2

        End If

        ' After equals no calculation runs; state 2 lets the next number take the shown result as
        ' the first operand.
        If before_input = 3 Then
            before_input = 2
        End If

        ' Each operator or equals press leaves the next number without a typed period.
        periodflag = False

        Me.evbefen_dispdigit()
        L_digit.Focus()

    End Sub

    ''' <summary>
    ''' Full clear: drops the operator, sign, first operand and display and returns to state 0,
    ''' where evbefen_enzan leaves the state alone and the operator keys record nothing.
    ''' </summary>
    Private Sub evbefen_can()

        periodflag = False
        enzanshi = 0
        L_sign.Text = ""
        If Form1.numbase = 10 Then
            L_main.Text = "0."
        Else
            L_main.Text = "0"
        End If
        Me.evbefen_basechangedisplay(L_main.Text)
        before_input = 0
        data_first = ""
        Me.evbefen_dispdigit()
        L_digit.Focus()

    End Sub

    ''' <summary>
    ''' Clear entry: with no first operand, or right after equals, it acts as the full clear;
    ''' otherwise only the display is zeroed, data_first and enzanshi are kept, and state 6 marks
    ''' that the pending operation still waits for its second operand.
    ''' </summary>
    Private Sub evbefen_canE()

        If data_first = "" Or before_input = 3 Then
            periodflag = False
            enzanshi = 0
            L_sign.Text = ""
            If Form1.numbase = 10 Then
                L_main.Text = "0."
            Else
                L_main.Text = "0"
            End If
            Me.evbefen_basechangedisplay(L_main.Text)
            data_first = ""
            before_input = 0
        Else
            periodflag = False
            If Form1.numbase = 10 Then
                L_main.Text = "0."
            Else
                L_main.Text = "0"
            End If
            Me.evbefen_basechangedisplay(L_main.Text)
            before_input = 6
        End If
        Me.evbefen_dispdigit()
        L_digit.Focus()

    End Sub

    ''' <summary>
    ''' Clears the title, scale and value labels of all ten memory slots. With outmsg set it asks
    ''' first, with Cancel as the default button; otherwise it clears at once. The DialogResult from
    ''' MessageBox.Show is compared with MsgBoxResult.Ok, and both OK values are 1.
    ''' </summary>
    Private Sub evbefen_allmemclear(ByVal outmsg As Boolean)

        Dim msg_ret As MsgBoxResult
        If outmsg Then
            msg_ret = MessageBox.Show("全てのコメントおよび全てのメモリを削除します。" & vbCr & vbCr & _
                                      "よろしいですか？" _
                                      , "PelneRa Message", _
                                    MessageBoxButtons.OKCancel, _
                                    MessageBoxIcon.Information, _
                                    MessageBoxDefaultButton.Button2)
        Else
            msg_ret = MsgBoxResult.Ok
        End If

        If msg_ret = MsgBoxResult.Ok Then

            L_title01.Text = ""
            L_title02.Text = ""
            L_title03.Text = ""
            L_title04.Text = ""
            L_title05.Text = ""
            L_title06.Text = ""
            L_title07.Text = ""
            L_title08.Text = ""
            L_title09.Text = ""
            L_title10.Text = ""

            L_scale01.Text = ""
            L_scale02.Text = ""
            L_scale03.Text = ""
            L_scale04.Text = ""
            L_scale05.Text = ""
            L_scale06.Text = ""
            L_scale07.Text = ""
            L_scale08.Text = ""
            L_scale09.Text = ""
            L_scale10.Text = ""

            L_value01.Text = ""
            L_value02.Text = ""
            L_value03.Text = ""
            L_value04.Text = ""
            L_value05.Text = ""
            L_value06.Text = ""
            L_value07.Text = ""
            L_value08.Text = ""
            L_value09.Text = ""
            L_value10.Text = ""

        End If

        L_digit.Focus()

    End Sub

    ''' <summary>
    ''' Period key: in states 0, 2, 3 and 6 it sets periodflag and state 4. In state 2 the shown
    ''' result becomes the first operand and the display restarts at zero; in state 3 the first
    ''' operand and operator are dropped for a new calculation. State 4 changes nothing, and in
    ''' states 1 and 5 a second period is ignored.
    ''' </summary>
    Private Sub evbefen_period()

        Select Case before_input

            Case 0
                periodflag = True
                before_input = 4
            Case 1
                If periodflag = False Then
                    periodflag = True
                    before_input = 4
                End If
            Case 2
                data_first = L_main.Text
                If Form1.numbase = 10 Then
                    L_main.Text = "0."
                Else
                    L_main.Text = "0"
                End If
                periodflag = True
                before_input = 4
            Case 3
                data_first = ""
                If Form1.numbase = 10 Then
                    L_main.Text = "0."
                Else
                    L_main.Text = "0"
                End If
                enzanshi = 0
                periodflag = True
                before_input = 4
            Case 4
            Case 5
                If periodflag = False Then
                    periodflag = True
                    before_input = 4
                End If
            Case 6
                periodflag = True
                before_input = 4
        End Select
        Me.evbefen_dispdigit()
        L_digit.Focus()

    End Sub

End Class
