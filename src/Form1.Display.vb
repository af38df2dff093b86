' Runs the calculator's main entry display. Digit entry builds up L_main according to the current
' base (numbase) and the entry state (before_input). After each change, evbefen_dispdigit shows
' the digit counts and an optional grouped copy, and evbefen_basechangedisplay refreshes the hex,
' decimal, octal and binary labels from that same text. Base switching first reinterprets the
' current text in the old base, and only then changes numbase and reloads L_main from the matching
' label. numbase, periodflag, before_input, data_first and enzanshi are class-wide state, and
' Option Compare Text makes the "=" string tests here case-insensitive.
Option Compare Text

Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Writes "integer digits,fraction digits" to L_digit. When env_arrange is set, it also writes
    ''' a grouped copy of L_main to L_main2: spaces every four characters in HEX, OCT and BIN, and
    ''' commas every three integer digits in DEC.
    ''' </summary>
    Private Sub evbefen_dispdigit()

        ' With a period at index p, the integer count becomes p and the fraction count becomes the
        ' number of characters after the period. For example, "-123.45" has length 7 and p=4, so
        ' wk_int3=6-4=2 and wk_int1=4, and the minus sign then lowers wk_int1 to 3.
        wk_int1 = L_main.Text.Length
        wk_int2 = L_main.Text.IndexOf(".")
        wk_int3 = 0
        If wk_int2 >= 0 Then
            wk_int1 = wk_int1 - 1
            wk_int3 = wk_int1 - wk_int2
            wk_int1 = wk_int1 - wk_int3
        End If
        ' A leading minus is not a digit, so it is taken off the integer count. Text without a
        ' period keeps a fraction count of 0.
        wk_int2 = L_main.Text.IndexOf("-")
        If wk_int2 >= 0 Then
            wk_int1 = wk_int1 - 1
        End If
        ' For "-123.45" this shows "3,2"; for hex "FF" it shows "2,0".
        L_digit.Text = wk_int1 & "," & wk_int3

        If env_arrange = True Then
            ' All three buffers are cleared because each base case below builds its result by
            ' prepending to an empty string.
            wk_str1 = ""
            wk_str2 = ""
            wk_str3 = ""
            Select Case numbase
                Case 16
                    'HEX
                    wk_int1 = L_main.Text.Length - 1
                    wk_int2 = 0
                    ' The text is walked from its last character to its first, so groups are
                    ' counted from the right. A short group is left at the front, so "12345"
                    ' becomes "1 2345".
                    For wk_int1_a = wk_int1 To 0 Step -1
                        ' 4字ごとにスペースを挿入
                        If wk_str1.Length - wk_int2 > 0 And (wk_str1.Length - wk_int2) Mod 4 = 0 Then
                            wk_str1 = " " + wk_str1
                            wk_int2 = wk_int2 + 1
                        End If
                        wk_str2 = L_main.Text.Substring(wk_int1_a, 1)
                        wk_str1 = wk_str2 + wk_str1
                    Next
                    L_main2.Text = wk_str1
                Case 10
                    'DEC
                    wk_int1 = L_main.Text.IndexOf(".")
                    wk_str1 = L_main.Text.Substring(0, wk_int1)
                    wk_str2 = L_main.Text.Substring(wk_int1, L_main.Text.Length - wk_int1)
                    wk_int1 = wk_str1.Length - 1
                    ' wk_int3 is reused here as the loop's lower bound. Its digit count was
                    ' already written to L_digit.
                    If wk_str1.StartsWith("-") Then
                        wk_int3 = 1
                    Else
                        wk_int3 = 0
                    End If
                    wk_int2 = 0
                    ' The loop stops at index 1 when there is a sign, so the minus is never
                    ' grouped; it is put back in front afterwards.
                    For wk_int1_a = wk_int1 To wk_int3 Step -1
                        ' 3桁ごとにコンマを挿入
                        If wk_str3.Length - wk_int2 > 0 And (wk_str3.Length - wk_int2) Mod 3 = 0 Then
                            wk_str3 = "," + wk_str3
                            wk_int2 = wk_int2 + 1
                        End If
                        wk_str4 = wk_str1.Substring(wk_int1_a, 1)
                        wk_str3 = wk_str4 + wk_str3
                    Next
                    ' For example, "-1234567.5" gives an integer part of "1,234,567", then ".5" is
                    ' appended, and the sign is added to give "-1,234,567.5".
                    L_main2.Text = wk_str3 + wk_str2
                    If wk_str1.StartsWith("-") Then
                        L_main2.Text = "-" + L_main2.Text
                    End If
                Case 8
                    'OCT
                    wk_int1 = L_main.Text.Length - 1
                    wk_int2 = 0
                    For wk_int1_a = wk_int1 To 0 Step -1
                        ' 4字ごとにスペースを挿入
                        If wk_str1.Length - wk_int2 > 0 And (wk_str1.Length - wk_int2) Mod 4 = 0 Then
                            wk_str1 = " " + wk_str1
                            wk_int2 = wk_int2 + 1
                        End If
                        wk_str2 = L_main.Text.Substring(wk_int1_a, 1)
                        wk_str1 = wk_str2 + wk_str1
                    Next
                    L_main2.Text = wk_str1
                Case 2
                    'BIN
                    wk_int1 = L_main.Text.Length - 1
                    wk_int2 = 0
                    For wk_int1_a = wk_int1 To 0 Step -1
                        ' 4字ごとにスペースを挿入
                        If wk_str1.Length - wk_int2 > 0 And (wk_str1.Length - wk_int2) Mod 4 = 0 Then
                            wk_str1 = " " + wk_str1
                            wk_int2 = wk_int2 + 1
                        End If
                        wk_str2 = L_main.Text.Substring(wk_int1_a, 1)
                        wk_str1 = wk_str2 + wk_str1
                    Next
                    L_main2.Text = wk_str1
            End Select
        End If

    End Sub

    ''' <summary>
    ''' Takes indata as a number in the current base and sets all four base labels from it. The hex
    ''' and binary forms are the pivots between bases. Callers pass L_main.Text, so in decimal the
    ''' trailing period and any fraction are present and are handled below.
    ''' </summary>
    Private Sub evbefen_basechangedisplay(ByVal indata As String)

        Try

            Select Case numbase
                Case 16
                    ' 基底数 = 16
                    L_hex.Text = indata
                    ' Convert.ToInt64 with base 16 reads sixteen digits as a 64-bit
                    ' two's-complement pattern, so a value with the top bit set, such as
                    ' "FFFFFFFFFFFFFFFF", shows as -1 in L_dec.
                    L_dec.Text = Convert.ToInt64(indata, 16)
                    L_bin.Text = evbefen_hextobin(L_hex.Text)
                    L_oct.Text = evbefen_bintooct(L_bin.Text)
                Case 10
                    ' 基底数 = 10
                    wk_int1 = indata.IndexOf(".")
                    wk_str1 = indata.Substring(0, wk_int1)
                    L_dec.Text = wk_str1
                    If L_dec.Text.StartsWith("-") Then
                        L_hex.Text = Hex(L_dec.Text)
                        wk_int1 = L_hex.Text.Length
                        ' When the hex text of a negative value has at most eight digits, eight
                        ' F's are prefixed so that it reads as a sixteen-digit, 64-bit
                        ' two's-complement pattern.
                        If wk_int1 <= 8 Then
                            L_hex.Text = "FFFFFFFF" + L_hex.Text
                        End If
                    Else
                        L_hex.Text = Hex(L_dec.Text)
                    End If
                    L_bin.Text = evbefen_hextobin(L_hex.Text)
                    L_oct.Text = evbefen_bintooct(L_bin.Text)
                Case 8
                    'OCT
                    L_oct.Text = indata
                    ' Octal input is read directly into L_dec. L_oct keeps indata as typed, and
                    ' only the hex and binary labels are derived from it.
                    L_dec.Text = Convert.ToInt64(indata, 8)
                    If L_dec.Text.StartsWith("-") Then
                        L_hex.Text = Hex(L_dec.Text)
                        wk_int1 = L_hex.Text.Length
                        If wk_int1 <= 8 Then
                            L_hex.Text = "FFFFFFFF" + L_hex.Text
                        End If
                    Else
                        L_hex.Text = Hex(L_dec.Text)
                    End If
                    L_bin.Text = evbefen_hextobin(L_hex.Text)
                Case 2
                    ' 基底数 = 2
                    L_bin.Text = indata
                    ' Binary is converted to octal first, and the octal text is then read as a
                    ' 64-bit integer. So L_dec depends on evbefen_bintooct keeping the same bit
                    ' pattern.
                    L_oct.Text = evbefen_bintooct(L_bin.Text)
                    L_dec.Text = Convert.ToInt64(L_oct.Text, 8)
                    If L_dec.Text.StartsWith("-") Then
                        L_hex.Text = Hex(L_dec.Text)
                        wk_int1 = L_hex.Text.Length
                        If wk_int1 <= 8 Then
                            L_hex.Text = "FFFFFFFF" + L_hex.Text
                        End If
                    Else
                        L_hex.Text = Hex(L_dec.Text)
                    End If
            End Select

        Catch ex As OverflowException
            ' Labels assigned before the exception keep their new values. Only this branch calls
            ' evbefen_can.
            MessageBox.Show("オーバフローが発生しました。入力データをクリアします。", "PelneRa Message", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Call evbefen_can()
        Catch ex2 As Exception
            MessageBox.Show("ご迷惑をお掛けします。システムエラーが発生しました。", "PelneRa Message", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try

    End Sub

    ''' <summary>
    ''' Applies one key press to L_main according to before_input. State 1 means digits are being
    ''' added. States 2, 3 and 6 clear the display before taking the digit. States 4 and 5 add to
    ''' the existing text without the usual first-digit handling. After the Select, it always runs
    ''' evbefen_dispdigit and then evbefen_basechangedisplay on the new text, even when a length
    ''' limit refused the digit.
    ''' </summary>
    Private Sub evbefen_display(ByVal adddisp As String)

        Select Case before_input
            Case Is = 0
                ' 入力済 = 0
                ' ※ 初回クリック（文字列追加）
                If numbase = 10 Then
                    If L_main.Text = "0." Then
                        If periodflag = True Then
                            L_main.Text = L_main.Text + adddisp
                        Else
                            L_main.Text = adddisp + "."
                        End If
                    Else
                        If periodflag = True Then
                            L_main.Text = L_main.Text + adddisp
                        Else
                            ' Inserting at Length - 1 keeps the period last, so "12." plus "3"
                            ' becomes "123.".
                            L_main.Text = L_main.Text.Insert(L_main.Text.Length - 1, adddisp)
                        End If
                    End If
                Else
                    ' In the other bases a lone "0" is replaced rather than extended, so typing
                    ' "7" gives "7" and not "07".
                    If L_main.Text = "0" Then
                        L_main.Text = adddisp
                    Else
                        L_main.Text = L_main.Text.Insert(L_main.Text.Length, adddisp)
                    End If
                End If
                ' Any later digit takes the length-limited path in case 1.
                before_input = 1
            Case Is = 1
                ' 入力済 = 1
                ' ※ ２回目以降のクリック（文字列追加）
                Select Case numbase
                    Case Is = 10
                        ' 基底数 = 10
                        If L_main.Text.StartsWith("-") Then
                            ' 符号を考慮し、マックス20字
                            If L_main.Text.Length >= 20 Then
                                ' Exit Select leaves only the inner numbase Select. The digit is
                                ' dropped, but the display refresh after the outer Select still
                                ' runs.
                                Exit Select
                            End If
                        Else
                            If L_main.Text.Length >= 19 Then
                                Exit Select
                            End If
                        End If
                        If L_main.Text = "0." Then
                            If periodflag = True Then
                                L_main.Text = L_main.Text + adddisp
                            Else
                                L_main.Text = adddisp + "."
                            End If
                        Else
                            If periodflag = True Then
                                L_main.Text = L_main.Text + adddisp
                            Else
                                L_main.Text = L_main.Text.Insert(L_main.Text.Length - 1, adddisp)
                            End If
                        End If
                    Case Is = 16
                        ' 基底数 = 16
                        If L_main.Text.Length < 16 Then
                            If L_main.Text = "0" Then
                                L_main.Text = adddisp
                            Else
                                L_main.Text = L_main.Text.Insert(L_main.Text.Length, adddisp)
                            End If
                        End If
                    Case Is = 8
                        ' 基底数 = 8
                        If L_main.Text.Length >= 21 Then
                            If L_main.Text.StartsWith("1") And L_main.Text.Length = 21 Then
                                ' OK
                            Else
                                Exit Select
                            End If
                        End If
                        If L_main.Text = "0" Then
                            L_main.Text = adddisp
                        Else
                            L_main.Text = L_main.Text.Insert(L_main.Text.Length, adddisp)
                        End If
                    Case Is = 2
                        ' 基底数 = 2
                        If L_main.Text.Length < 64 Then
                            If L_main.Text = "0" Then
                                L_main.Text = adddisp
                            Else
                                L_main.Text = L_main.Text.Insert(L_main.Text.Length, adddisp)
                            End If
                        End If
                End Select
            Case Is = 2
                ' 入計済 = 2
                ' ※ クリック（強制画面クリア）
                data_first = L_main.Text
                If numbase = 10 Then
                    L_main.Text = "0."
                Else
                    L_main.Text = "0"
                End If
                periodflag = False
                ' Right after the reset, decimal mode always lands in the "0." branch with
                ' periodflag False, so typing "7" gives "7.".
                If numbase = 10 Then
                    If L_main.Text = "0." Then
                        If periodflag = True Then
                            L_main.Text = L_main.Text + adddisp
                        Else
                            L_main.Text = adddisp + "."
                        End If
                    Else
                        If periodflag = True Then
                            L_main.Text = L_main.Text + adddisp
                        Else
                            L_main.Text = L_main.Text.Insert(L_main.Text.Length - 1, adddisp)
                        End If
                    End If
                Else
                    If L_main.Text = "0" Then
                        L_main.Text = adddisp
                    Else
                        L_main.Text = L_main.Text.Insert(L_main.Text.Length, adddisp)
                    End If
                End If
                before_input = 1
            Case Is = 3
                ' 入力済 = 3
                ' ※ クリック（強制画面クリア）
                data_first = ""
                If numbase = 10 Then
                    L_main.Text = "0."
                Else
                    L_main.Text = "0"
                End If
                enzanshi = 0
                periodflag = False
                If numbase = 10 Then
                    If L_main.Text = "0." Then
                        If periodflag = True Then
                            L_main.Text = L_main.Text + adddisp
                        Else
                            L_main.Text = adddisp + "."
                        End If
                    Else
                        If periodflag = True Then
                            L_main.Text = L_main.Text + adddisp
                        Else
                            L_main.Text = L_main.Text.Insert(L_main.Text.Length - 1, adddisp)
                        End If
                    End If
                Else
                    If L_main.Text = "0" Then
                        L_main.Text = adddisp
                    Else
                        L_main.Text = L_main.Text.Insert(L_main.Text.Length, adddisp)
                    End If
                End If
                before_input = 1
            Case Is = 4
                ' 入力済 = 4
                ' ※ クリック（１回目）
                If numbase = 10 Then
                    If L_main.Text.Length >= 20 Then
                        ' Here Exit Select leaves the outer Select, so at 20 characters
                        ' before_input stays 4 and the next key is judged in the same state.
                        Exit Select
                    End If
                    L_main.Text = L_main.Text + adddisp
                Else
                    If L_main.Text = "0" Then
                        L_main.Text = adddisp
                    Else
                        L_main.Text = L_main.Text.Insert(L_main.Text.Length, adddisp)
                    End If
                End If
                before_input = 1
            ' In decimal, this allows up to 21 characters, then uses the usual first-digit rules.
            ' A refused digit leaves before_input at 5.
            Case Is = 5
                If numbase = 10 Then
                    If L_main.Text.Length >= 21 Then
                        Exit Select
                    End If
                    If L_main.Text = "0." Then
                        If periodflag = True Then
                            L_main.Text = L_main.Text + adddisp
                        Else
                            L_main.Text = adddisp + "."
                        End If
                    Else
                        If periodflag = True Then
                            L_main.Text = L_main.Text + adddisp
                        Else
                            L_main.Text = L_main.Text.Insert(L_main.Text.Length - 1, adddisp)
                        End If
                    End If
                Else
                    If L_main.Text = "0" Then
                        L_main.Text = adddisp
                    Else
                        L_main.Text = L_main.Text.Insert(L_main.Text.Length, adddisp)
                    End If
                End If
                before_input = 1
            ' Resets the display like state 2 but leaves data_first and enzanshi as they are.
            Case Is = 6
                If numbase = 10 Then
                    L_main.Text = "0."
                Else
                    L_main.Text = "0"
                End If
                periodflag = False
                If numbase = 10 Then
                    If L_main.Text = "0." Then
                        If periodflag = True Then
                            L_main.Text = L_main.Text + adddisp
                        Else
                            L_main.Text = adddisp + "."
                        End If
                    Else
                        If periodflag = True Then
                            L_main.Text = L_main.Text + adddisp
                        Else
                            L_main.Text = L_main.Text.Insert(L_main.Text.Length - 1, adddisp)
                        End If
                    End If
                Else
                    If L_main.Text = "0" Then
                        L_main.Text = adddisp
                    Else
                        L_main.Text = L_main.Text.Insert(L_main.Text.Length, adddisp)
                    End If
                End If
                before_input = 1
        End Select
        ' 設定項目：桁数を表示する場合
        Call evbefen_dispdigit()
        ' 表示を切り替える
        Call evbefen_basechangedisplay(L_main.Text)

    End Sub

    ''' <summary>
    ''' Clears memory slot 1's title, scale and value. When env_memclear is False, it first asks for
    ''' confirmation with Cancel as the default button. The DialogResult from MessageBox.Show is
    ''' converted to MsgBoxResult, and their OK values are numerically equal.
    ''' </summary>
    Private Sub B_delete01_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles B_delete01.Click

        ' When env_memclear is True, the slot is cleared at once without asking.
        If env_memclear = False Then
            Dim res As MsgBoxResult = MessageBox.Show("コメントおよびメモリを削除します。" + vbCr + vbCr + "よろしいですか？", "PelneRa Message", MessageBoxButtons.OKCancel, MessageBoxIcon.Information, MessageBoxDefaultButton.Button2)
            If res = MsgBoxResult.Ok Then
                L_title01.Text = ""
                L_scale01.Text = ""
                L_value01.Text = ""
            End If
        Else
            L_title01.Text = ""
            L_scale01.Text = ""
            L_value01.Text = ""
        End If
        ' フォーカス対応 20160525
        L_digit.Focus()

    End Sub

    ''' <summary>
    ''' Slot 2 is cleared by the same confirm-then-clear rule as slot 1.
    ''' </summary>
    Private Sub B_delete02_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles B_delete02.Click

        If env_memclear = False Then
            Dim res As MsgBoxResult = MessageBox.Show("コメントおよびメモリを削除します。" + vbCr + vbCr + "よろしいですか？", "PelneRa Message", MessageBoxButtons.OKCancel, MessageBoxIcon.Information, MessageBoxDefaultButton.Button2)
            If res = MsgBoxResult.Ok Then
                L_title02.Text = ""
                L_scale02.Text = ""
                L_value02.Text = ""
            End If
        Else
            L_title02.Text = ""
            L_scale02.Text = ""
            L_value02.Text = ""
        End If
        ' フォーカス対応 20160525
        L_digit.Focus()

    End Sub

    ''' <summary>
    ''' Slot 3 uses the same confirmation rule. Cancel leaves all three labels untouched.
    ''' </summary>
    Private Sub B_delete03_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles B_delete03.Click

        If env_memclear = False Then
            Dim res As MsgBoxResult = MessageBox.Show("コメントおよびメモリを削除します。" + vbCr + vbCr + "よろしいですか？", "PelneRa Message", MessageBoxButtons.OKCancel, MessageBoxIcon.Information, MessageBoxDefaultButton.Button2)
            If res = MsgBoxResult.Ok Then
                L_title03.Text = ""
                L_scale03.Text = ""
                L_value03.Text = ""
            End If
        Else
            L_title03.Text = ""
            L_scale03.Text = ""
            L_value03.Text = ""
        End If
        ' フォーカス対応 20160525
        L_digit.Focus()

    End Sub

    ''' <summary>
    ''' Slot 4 uses the same confirmation rule as slot 1.
    ''' </summary>
    Private Sub B_delete04_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles B_delete04.Click

        If env_memclear = False Then
            Dim res As MsgBoxResult = MessageBox.Show("コメントおよびメモリを削除します。" + vbCr + vbCr + "よろしいですか？", "PelneRa Message", MessageBoxButtons.OKCancel, MessageBoxIcon.Information, MessageBoxDefaultButton.Button2)
            If res = MsgBoxResult.Ok Then
                L_title04.Text = ""
                L_scale04.Text = ""
                L_value04.Text = ""
            End If
        Else
            L_title04.Text = ""
            L_scale04.Text = ""
            L_value04.Text = ""
        End If
        ' フォーカス対応 20160525
        L_digit.Focus()

    End Sub

    ''' <summary>
    ''' Slot 5 uses the same confirmation rule. It clears the title, scale and value labels
    ''' together.
    ''' </summary>
    Private Sub B_delete05_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles B_delete05.Click

        If env_memclear = False Then
            Dim res As MsgBoxResult = MessageBox.Show("コメントおよびメモリを削除します。" + vbCr + vbCr + "よろしいですか？", "PelneRa Message", MessageBoxButtons.OKCancel, MessageBoxIcon.Information, MessageBoxDefaultButton.Button2)
            If res = MsgBoxResult.Ok Then
                L_title05.Text = ""
                L_scale05.Text = ""
                L_value05.Text = ""
            End If
        Else
            L_title05.Text = ""
            L_scale05.Text = ""
            L_value05.Text = ""
        End If
        ' フォーカス対応 20160525
        L_digit.Focus()

    End Sub

    ''' <summary>
    ''' Slot 6 uses the same confirmation rule as slot 1.
    ''' </summary>
    Private Sub B_delete06_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles B_delete06.Click

        If env_memclear = False Then

            Dim res As MsgBoxResult = MessageBox.Show("コメントおよびメモリを削除します。" + vbCr + vbCr + "よろしいですか？", "PelneRa Message", MessageBoxButtons.OKCancel, MessageBoxIcon.Information, MessageBoxDefaultButton.Button2)
            If res = MsgBoxResult.Ok Then
                L_title06.Text = ""
                L_scale06.Text = ""
                L_value06.Text = ""
            End If
        Else
            L_title06.Text = ""
            L_scale06.Text = ""
            L_value06.Text = ""
        End If
        ' フォーカス対応 20160525
        L_digit.Focus()

    End Sub

    ''' <summary>
    ''' Slot 7 uses the same confirmation rule as slot 1.
    ''' </summary>
    Private Sub B_delete07_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles B_delete07.Click

        If env_memclear = False Then
            Dim res As MsgBoxResult = MessageBox.Show("コメントおよびメモリを削除します。" + vbCr + vbCr + "よろしいですか？", "PelneRa Message", MessageBoxButtons.OKCancel, MessageBoxIcon.Information, MessageBoxDefaultButton.Button2)
            If res = MsgBoxResult.Ok Then
                L_title07.Text = ""
                L_scale07.Text = ""
                L_value07.Text = ""
            End If
        Else
            L_title07.Text = ""
            L_scale07.Text = ""
            L_value07.Text = ""
        End If
        ' フォーカス対応 20160525
        L_digit.Focus()

    End Sub

    ''' <summary>
    ''' Slot 8 uses the same confirmation rule as slot 1.
    ''' </summary>
    Private Sub B_delete08_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles B_delete08.Click

        If env_memclear = False Then
            Dim res As MsgBoxResult = MessageBox.Show("コメントおよびメモリを削除します。" + vbCr + vbCr + "よろしいですか？", "PelneRa Message", MessageBoxButtons.OKCancel, MessageBoxIcon.Information, MessageBoxDefaultButton.Button2)
            If res = MsgBoxResult.Ok Then
                L_title08.Text = ""
                L_scale08.Text = ""
                L_value08.Text = ""
            End If
        Else
            L_title08.Text = ""
            L_scale08.Text = ""
            L_value08.Text = ""
        End If
        ' フォーカス対応 20160525
        L_digit.Focus()

    End Sub

    ''' <summary>
    ''' Slot 9 uses the same confirmation rule as slot 1.
    ''' </summary>
    Private Sub B_delete09_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles B_delete09.Click

        If env_memclear = False Then
            Dim res As MsgBoxResult = MessageBox.Show("コメントおよびメモリを削除します。" + vbCr + vbCr + "よろしいですか？", "PelneRa Message", MessageBoxButtons.OKCancel, MessageBoxIcon.Information, MessageBoxDefaultButton.Button2)
            If res = MsgBoxResult.Ok Then
                L_title09.Text = ""
                L_scale09.Text = ""
                L_value09.Text = ""
            End If
        Else
            L_title09.Text = ""
            L_scale09.Text = ""
            L_value09.Text = ""
        End If
        ' フォーカス対応 20160525
        L_digit.Focus()
    End Sub

    ''' <summary>
    ''' Slot 10 uses the same confirmation rule as slot 1.
    ''' </summary>
    Private Sub B_delete10_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles B_delete10.Click
        If env_memclear = False Then
            Dim res As MsgBoxResult = MessageBox.Show("コメントおよびメモリを削除します。" + vbCr + vbCr + "よろしいですか？", "PelneRa Message", MessageBoxButtons.OKCancel, MessageBoxIcon.Information, MessageBoxDefaultButton.Button2)
            If res = MsgBoxResult.Ok Then
                L_title10.Text = ""
                L_scale10.Text = ""
                L_value10.Text = ""
            End If
        Else
            L_title10.Text = ""
            L_scale10.Text = ""
            L_value10.Text = ""
        End If
        ' フォーカス対応 20160525
        L_digit.Focus()
    End Sub

    Private Sub バージョン情報ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles バージョン情報ToolStripMenuItem.Click
        ' Shows the about box modally, so the main form waits until it is closed.
        AboutBox1.ShowDialog()
    End Sub

    ''' <summary>
    ''' Opens the shared Dialog1 instance with slot 1's title already filled in and num set to 1.
    ''' ShowDialog blocks until the dialog closes.
    ''' </summary>
    Private Sub L_title01_DoubleClick1(ByVal sender As Object, ByVal e As System.EventArgs) Handles L_title01.DoubleClick
        Dialog1.T_title.Text = L_title01.Text
        Dialog1.num = 1
        Dialog1.ShowDialog()
    End Sub

    ''' <summary>
    ''' Same as slot 1, but tagged with num 2.
    ''' </summary>
    Private Sub L_title02_DoubleClick1(ByVal sender As Object, ByVal e As System.EventArgs) Handles L_title02.DoubleClick
        Dialog1.T_title.Text = L_title02.Text
        Dialog1.num = 2
        Dialog1.ShowDialog()
    End Sub

    ''' <summary>
    ''' Same as slot 1, but with slot 3's title and num 3.
    ''' </summary>
    Private Sub L_title03_DoubleClick1(ByVal sender As Object, ByVal e As System.EventArgs) Handles L_title03.DoubleClick
        Dialog1.T_title.Text = L_title03.Text
        Dialog1.num = 3
        Dialog1.ShowDialog()
    End Sub

    ''' <summary>
    ''' Same pattern, with slot 4's title and num 4.
    ''' </summary>
    Private Sub L_title04_DoubleClick1(ByVal sender As Object, ByVal e As System.EventArgs) Handles L_title04.DoubleClick
        Dialog1.T_title.Text = L_title04.Text
        Dialog1.num = 4
        Dialog1.ShowDialog()
    End Sub

    ''' <summary>
    ''' Same pattern, with slot 5's title and num 5.
    ''' </summary>
    Private Sub L_title05_DoubleClick1(ByVal sender As Object, ByVal e As System.EventArgs) Handles L_title05.DoubleClick
        Dialog1.T_title.Text = L_title05.Text
        Dialog1.num = 5
        Dialog1.ShowDialog()
    End Sub

    ''' <summary>
    ''' Same pattern, with slot 6's title and num 6.
    ''' </summary>
    Private Sub L_title06_DoubleClick1(ByVal sender As Object, ByVal e As System.EventArgs) Handles L_title06.DoubleClick
        Dialog1.T_title.Text = L_title06.Text
        Dialog1.num = 6
        Dialog1.ShowDialog()
    End Sub

    ''' <summary>
    ''' Same pattern, with slot 7's title and num 7.
    ''' </summary>
    Private Sub L_title07_DoubleClick1(ByVal sender As Object, ByVal e As System.EventArgs) Handles L_title07.DoubleClick
        Dialog1.T_title.Text = L_title07.Text
        Dialog1.num = 7
        Dialog1.ShowDialog()
    End Sub

    ''' <summary>
    ''' Same pattern, with slot 8's title and num 8.
    ''' </summary>
    Private Sub L_title08_DoubleClick1(ByVal sender As Object, ByVal e As System.EventArgs) Handles L_title08.DoubleClick
        Dialog1.T_title.Text = L_title08.Text
        Dialog1.num = 8
        Dialog1.ShowDialog()
    End Sub

    ''' <summary>
    ''' Same pattern, with slot 9's title and num 9.
    ''' </summary>
    Private Sub L_title09_DoubleClick1(ByVal sender As Object, ByVal e As System.EventArgs) Handles L_title09.DoubleClick
        Dialog1.T_title.Text = L_title09.Text
        Dialog1.num = 9
        Dialog1.ShowDialog()
    End Sub

    ''' <summary>
    ''' Same pattern, with slot 10's title and num 10.
    ''' </summary>
    Private Sub L_title10_DoubleClick1(ByVal sender As Object, ByVal e As System.EventArgs) Handles L_title10.DoubleClick
        Dialog1.T_title.Text = L_title10.Text
        Dialog1.num = 10
        Dialog1.ShowDialog()
    End Sub

    Private Sub B_dec_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles B_dec.Click

        Call evbefen_change10()
    End Sub


    ''' <summary>
    ''' Switches the calculator to decimal. It highlights the DEC button, enables digits 0–9 and the
    ''' period, and disables A–F. It converts the current text while numbase still holds the old
    ''' base, then reloads L_main in decimal form.
    ''' </summary>
    Private Sub evbefen_change10()

            B_hex.BackColor = basebackcoloroff
            B_oct.BackColor = basebackcoloroff
            B_bin.BackColor = basebackcoloroff
            B_dec.BackColor = basebackcoloron
            B_hex.ForeColor = baseforecoloroff
            B_oct.ForeColor = baseforecoloroff
            B_bin.ForeColor = baseforecoloroff
            B_dec.ForeColor = baseforecoloron
            B_num0.Enabled = True
            B_num1.Enabled = True
            B_num2.Enabled = True
            B_num3.Enabled = True
            B_num4.Enabled = True
            B_num5.Enabled = True
            B_num6.Enabled = True
            B_num7.Enabled = True
            B_num8.Enabled = True
            B_num9.Enabled = True
            B_numA.Enabled = False
            B_numB.Enabled = False
            B_numC.Enabled = False
            B_numD.Enabled = False
            B_numE.Enabled = False
            B_numF.Enabled = False
            B_period.Enabled = True
            B_paste01.Enabled = True
            B_paste02.Enabled = True
            B_paste03.Enabled = True
            B_paste04.Enabled = True
            B_paste05.Enabled = True
            B_paste06.Enabled = True
            B_paste07.Enabled = True
            B_paste08.Enabled = True
            B_paste09.Enabled = True
            B_paste10.Enabled = True

            ' 旧基底数クリック時の表示を、新基底数で置き換える
            Call evbefen_basechangedisplay(L_main.Text)

            numbase = 10
            numbase_c = "DEC"
            periodflag = False
            L_sign.Text = ""

            ' メイン表示を更新
            enzanshi = 0
            ' L_main is given decimal entry's trailing period. For example, hex "FF" becomes L_dec
            ' "255", so L_main is "255.".
            L_main.Text = L_dec.Text + "."
            data_first = ""
            ' State 3 makes the next digit clear the converted value, data_first and the operator
            ' rather than extend the value.
            before_input = 3
            ' 設定項目：桁数を表示する場合
            Call evbefen_dispdigit()
            ' フォーカス対応 20160525
            L_digit.Focus()

    End Sub

    Private Sub B_hex_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles B_hex.Click

        Call evbefen_change16()
    End Sub


    ''' <summary>
    ''' Switches to hexadecimal. It enables all sixteen digit keys and disables the period, since
    ''' hex entry is integer-only. As with decimal, it converts in the old base before changing
    ''' numbase.
    ''' </summary>
    Private Sub evbefen_change16()

            B_hex.BackColor = basebackcoloron
            B_oct.BackColor = basebackcoloroff
            B_bin.BackColor = basebackcoloroff
            B_dec.BackColor = basebackcoloroff
            B_hex.ForeColor = baseforecoloron
            B_oct.ForeColor = baseforecoloroff
            B_bin.ForeColor = baseforecoloroff
            B_dec.ForeColor = baseforecoloroff
            B_num0.Enabled = True
            B_num1.Enabled = True
            B_num2.Enabled = True
            B_num3.Enabled = True
            B_num4.Enabled = True
            B_num5.Enabled = True
            B_num6.Enabled = True
            B_num7.Enabled = True
            B_num8.Enabled = True
            B_num9.Enabled = True
            B_numA.Enabled = True
            B_numB.Enabled = True
            B_numC.Enabled = True
            B_numD.Enabled = True
            B_numE.Enabled = True
            B_numF.Enabled = True
            B_period.Enabled = False
            B_paste01.Enabled = True
            B_paste02.Enabled = True
            B_paste03.Enabled = True
            B_paste04.Enabled = True
            B_paste05.Enabled = True
            B_paste06.Enabled = True
            B_paste07.Enabled = True
            B_paste08.Enabled = True
            B_paste09.Enabled = True
            B_paste10.Enabled = True

            ' 旧基底数クリック時の表示を、新基底数で置き換える
            Call evbefen_basechangedisplay(L_main.Text)

            numbase = 16
            numbase_c = "HEX"
            periodflag = False
            L_sign.Text = ""

            ' メイン表示を更新
            enzanshi = 0
            ' L_main takes the hex label's text as it is. A negative decimal shows as its
            ' sixteen-digit two's-complement form.
            L_main.Text = L_hex.Text
            data_first = ""
            ' The first digit typed after the switch starts a new number through state 3.
            before_input = 3
            ' 設定項目：桁数を表示する場合
            Call evbefen_dispdigit()
            ' フォーカス対応 20160525
            L_digit.Focus()

    End Sub

    Private Sub B_num1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles B_num1.Click

        ' Each digit key sends its character to evbefen_display, which applies the length limits
        ' of the current base.
        evbefen_display("1")
        ' フォーカス対応 20160525
        L_digit.Focus()

    End Sub

    Private Sub B_num2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles B_num2.Click

        ' This follows the same path as the "1" key. The key is enabled in every base except
        ' binary, where it is disabled outside this code.
        evbefen_display("2")
        ' フォーカス対応 20160525
        L_digit.Focus()

    End Sub

End Class
