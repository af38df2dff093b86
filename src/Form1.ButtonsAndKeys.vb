Option Strict On

Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    '定義変数

    ' LCDフォント、背景色のデフォルト値を定義

    '------------------------------------------------------------
    '機能　：	数字３のクリック時の処理
    '引数　：	sender	クリックした、コマンドボタン
    '戻り値：	無し
    Private Sub B_num3_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles B_num3.Click
        ' Each digit button hands its character to evbefen_display, the routine the matching digit
        ' key reaches in Form1_KeyDown, and then moves focus to L_digit so the clicked button does
        ' not keep it. Which buttons can be clicked depends on the base: evbefen_change8 and
        ' evbefen_change2 disable the digits their base lacks.
        evbefen_display("3")
        L_digit.Focus()
    End Sub

    Private Sub B_num4_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles B_num4.Click
        evbefen_display("4")
        L_digit.Focus()
    End Sub

    Private Sub B_num5_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles B_num5.Click
        evbefen_display("5")
        L_digit.Focus()
    End Sub

    Private Sub B_num6_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles B_num6.Click
        evbefen_display("6")
        L_digit.Focus()

    End Sub

    Private Sub B_num7_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles B_num7.Click
        evbefen_display("7")
        L_digit.Focus()

    End Sub

    Private Sub B_num8_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles B_num8.Click
        evbefen_display("8")
        L_digit.Focus()
    End Sub

    Private Sub B_num9_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles B_num9.Click
        evbefen_display("9")
        L_digit.Focus()

    End Sub

    ''' <summary>
    ''' 0 is valid in every base, and both evbefen_change8 and evbefen_change2 enable this button.
    ''' </summary>
    Private Sub B_num0_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles B_num0.Click
        evbefen_display("0")
        L_digit.Focus()

    End Sub

    ''' <summary>
    ''' The hex letter buttons are disabled by evbefen_change8 and evbefen_change2. On the keyboard,
    ''' the letters A to F enter digits only while numbase is 16.
    ''' </summary>
    Private Sub B_numA_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles B_numA.Click
        evbefen_display("A")
        L_digit.Focus()

    End Sub

    Private Sub B_numB_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles B_numB.Click
        evbefen_display("B")
        L_digit.Focus()

    End Sub

    Private Sub B_numC_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles B_numC.Click
        evbefen_display("C")
        L_digit.Focus()

    End Sub

    Private Sub B_numD_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles B_numD.Click
        evbefen_display("D")
        L_digit.Focus()

    End Sub

    Private Sub B_numE_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles B_numE.Click

        evbefen_display("E")
        L_digit.Focus()

    End Sub

    Private Sub B_numF_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles B_numF.Click
        evbefen_display("F")
        L_digit.Focus()

    End Sub

    Private Sub B_ca_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles B_ca.Click
        ' evbefen_can sets before_input to 0. While it stays 0, the operator routines set no
        ' operator, so an operator pressed straight after a clear has no effect. Escape reaches
        ' the same routine.
        evbefen_can()
        L_digit.Focus()
    End Sub

    Private Sub B_paste_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles B_paste.Click
        ' Paste and copy share their routines with Ctrl+V and Ctrl+C in Form1_KeyDown.
        evbefen_paste()
    End Sub

    Private Sub B_copy_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles B_copy.Click
        evbefen_copy()
		End Sub

    Private Sub B_alldelete_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles B_alldelete.Click
        ' True makes evbefen_allmemclear ask first, with Cancel as the default button. Only OK
        ' clears the ten titles, bases and values.
        evbefen_allmemclear(True)
    End Sub

    Private Sub B_copyhex_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles B_copyhex.Click
        ' The one-argument SetDataObject puts data on the clipboard that is removed when the
        ' application exits. This copies the label text exactly as it is displayed.
        Clipboard.SetDataObject(L_hex.Text)
        L_digit.Focus()

    End Sub

    Private Sub B_copydec_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles B_copydec.Click
        ' Like B_copyhex, this copies the label text exactly as shown, here for the decimal
        ' display.
        Clipboard.SetDataObject(L_dec.Text)
        L_digit.Focus()

    End Sub

    Private Sub B_copyoct_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles B_copyoct.Click
        Clipboard.SetDataObject(L_oct.Text)
        L_digit.Focus()

    End Sub

    Private Sub B_copybin_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles B_copybin.Click
        Clipboard.SetDataObject(L_bin.Text)
        L_digit.Focus()

    End Sub

    Private Sub B_paste01_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles B_paste01.Click
        ' Each store button passes its fixed slot number. evbefen_set writes numbase_c into the
        ' slot's base label and the current display into its value, which is what lets the recall
        ' buttons convert the value later. These buttons are turned off by evbefen_change2 and
        ' back on by evbefen_change8.
        evbefen_set(1)
    End Sub

    Private Sub B_paste02_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles B_paste02.Click
        evbefen_set(2)
    End Sub

    Private Sub B_paste03_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles B_paste03.Click
        evbefen_set(3)
    End Sub

    Private Sub B_paste04_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles B_paste04.Click
        evbefen_set(4)
    End Sub

    Private Sub B_paste05_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles B_paste05.Click
        evbefen_set(5)
    End Sub

    Private Sub B_paste06_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles B_paste06.Click
        evbefen_set(6)
    End Sub

    Private Sub B_paste07_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles B_paste07.Click
        evbefen_set(7)
    End Sub

    Private Sub B_paste08_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles B_paste08.Click
        evbefen_set(8)
    End Sub

    Private Sub B_paste09_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles B_paste09.Click
        evbefen_set(9)
    End Sub

    Private Sub B_paste10_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles B_paste10.Click
        ' Slot 10 is stored only through this button. Form1_KeyDown has Shift branches for F1 to
        ' F9 and none for F10.
        evbefen_set(10)
    End Sub

    Private Sub B_period_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles B_period.Click
        ' The point button is disabled by evbefen_change8 and evbefen_change2, so in those bases a
        ' click does not reach evbefen_period.
        evbefen_period()
    End Sub

    Private Sub B_ce_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles B_ce.Click
        ' CE and CA differ only mid-calculation. CE then leaves data_first and the operator in
        ' place and sets state 6, so the next value becomes the second operand.
        evbefen_canE()
    End Sub

    Private Sub B_add_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles B_add.Click
        ' evbefen_tasu first runs evbefen_enzan, so in 2+3+ the second plus shows 5 and then
        ' records the new addition.
        evbefen_tasu()
    End Sub

    Private Sub B_equale_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles B_equale.Click
        ' Pressing '=' again does not repeat the operation. After the first press the state is 3,
        ' which evbefen_enzan does not evaluate.
        evbefen_wa()
    End Sub

    Private Sub B_divide_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles B_divide.Click
        ' A zero divisor is handled inside evbefen_enzan, which shows a message and keeps the
        ' first operand as the result.
        evbefen_waru()
    End Sub

    Private Sub B_multiply_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles B_multiply.Click
        evbefen_kakeru()
    End Sub

    Private Sub B_back_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles B_back.Click
        ' The Back key in Form1_KeyDown calls the same routine.
        evbefen_modoru()
    End Sub

    Private Sub B_copy01_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles B_copy01.Click
        ' Each slot's scale label is passed to both calls together with its value text, so a slot
        ' is always recalled with its own scale.
        evbefen_get(evbefen_cutcomma(L_value01.Text, L_scale01.Text), L_scale01.Text)
    End Sub

    Private Sub B_copy02_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles B_copy02.Click
        evbefen_get(evbefen_cutcomma(L_value02.Text, L_scale02.Text), L_scale02.Text)
    End Sub

    Private Sub B_copy03_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles B_copy03.Click
        evbefen_get(evbefen_cutcomma(L_value03.Text, L_scale03.Text), L_scale03.Text)
    End Sub

    Private Sub B_copy04_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles B_copy04.Click
        evbefen_get(evbefen_cutcomma(L_value04.Text, L_scale04.Text), L_scale04.Text)
    End Sub

    Private Sub B_copy05_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles B_copy05.Click
        evbefen_get(evbefen_cutcomma(L_value05.Text, L_scale05.Text), L_scale05.Text)
    End Sub

    Private Sub B_copy06_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles B_copy06.Click
        evbefen_get(evbefen_cutcomma(L_value06.Text, L_scale06.Text), L_scale06.Text)
    End Sub

    Private Sub B_copy07_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles B_copy07.Click
        evbefen_get(evbefen_cutcomma(L_value07.Text, L_scale07.Text), L_scale07.Text)
    End Sub

    Private Sub B_copy08_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles B_copy08.Click
        evbefen_get(evbefen_cutcomma(L_value08.Text, L_scale08.Text), L_scale08.Text)
    End Sub

    Private Sub B_copy09_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles B_copy09.Click
        evbefen_get(evbefen_cutcomma(L_value09.Text, L_scale09.Text), L_scale09.Text)
    End Sub

    Private Sub B_copy10_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles B_copy10.Click
        evbefen_get(evbefen_cutcomma(L_value10.Text, L_scale10.Text), L_scale10.Text)
    End Sub

    Private Sub B_subtract_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles B_subtract.Click
        ' Subtract and add move focus themselves. Multiply and divide rely on the focus change at
        ' the end of evbefen_enzan.
        evbefen_hiku()
    End Sub

    Private Sub B_load_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles B_load.Click
        ' Focus goes back to L_digit after loading or saving, whether or not the file dialog was
        ' cancelled.
        evbefen_fload()
        L_digit.Focus()
    End Sub

    Private Sub B_save_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles B_save.Click
        evbefen_fsave()
        L_digit.Focus()
    End Sub

    Private Sub B_plusminus_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles B_plusminus.Click
        ' F12 reaches the same sign-change routine from the keyboard.
        evbefen_tasuhiku()
    End Sub

    Private Sub B_oct_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles B_oct.Click
        ' PageUp from binary and PageDown from base 10 also land in evbefen_change8.
        evbefen_change8()
    End Sub
	''' <summary>
	''' Switches to octal. The order of the steps matters; see the comments below.
	''' </summary>
	Private Sub evbefen_change8()
		'機能　：	基数を8進数にする
		B_hex.BackColor = basebackcoloroff
		B_dec.BackColor = basebackcoloroff
		B_bin.BackColor = basebackcoloroff
		' This routine sets all four base buttons, so only the octal button keeps the on colours
		' afterwards, whatever base was active before.
		B_oct.BackColor = basebackcoloron
		B_hex.ForeColor = baseforecoloroff
		B_dec.ForeColor = baseforecoloroff
		B_bin.ForeColor = baseforecoloroff
		B_oct.ForeColor = baseforecoloron
		' 0 to 7 are enabled explicitly because the base being left may be binary, where
		' evbefen_change2 disabled 2 to 7.
		B_num0.Enabled = True
		B_num1.Enabled = True
		B_num2.Enabled = True
		B_num3.Enabled = True
		B_num4.Enabled = True
		B_num5.Enabled = True
		B_num6.Enabled = True
		B_num7.Enabled = True
		' In octal only 0 to 7 are enabled. KeyDown applies the same limit to the 8 and 9 keys
		' through its numbase tests, so buttons and keys agree.
		B_num8.Enabled = False
		B_num9.Enabled = False
		B_numA.Enabled = False
		B_numB.Enabled = False
		B_numC.Enabled = False
		B_numD.Enabled = False
		B_numE.Enabled = False
		B_numF.Enabled = False
		' The decimal-point button is off in octal.
		B_period.Enabled = False
		' The memory-store buttons stay on in octal but are off in binary. The Shift+F1 to F9
		' shortcuts refuse binary in the same way, so change both together.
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
		' This runs before numbase is updated, so it still sees the base being left. Moving it
		' below the assignment would give it the new base instead.
		evbefen_basechangedisplay(L_main.Text)
		' Form1_KeyDown tests numbase to refuse 8 and 9. The calculation routines test it to
		' choose how to parse and format. It must therefore be set before any of them next runs.
		numbase = 8
		' numbase_c is copied into a slot's base label by evbefen_set, so a value stored from now
		' on is recalled as octal.
		numbase_c = "OCT"
		' Switching base discards the pending calculation: no decimal point, no sign text, no
		' operator and no first operand. The shown value is kept; it becomes the octal rendering
		' from L_oct.
		periodflag = False
		L_sign.Text = ""
		enzanshi = 0
		' L_oct is read only after evbefen_basechangedisplay has run on the old display text.
		L_main.Text = L_oct.Text
		data_first = ""
		' State 3 is the state '=' leaves behind. The next digit, point or memory recall therefore
		' starts a new entry instead of extending the converted value.
		before_input = 3
		' evbefen_dispdigit runs only after L_main holds its final text.
		evbefen_dispdigit()
		L_digit.Focus()
	End Sub
	Private Sub B_bin_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles B_bin.Click
        evbefen_change2()
	End Sub
	''' <summary>
	''' Switches to binary, in the same order of steps as evbefen_change8.
	''' </summary>
	Private Sub evbefen_change2()
		'機能　：	基数を2進数にする
		B_hex.BackColor = basebackcoloroff
		B_dec.BackColor = basebackcoloroff
		B_oct.BackColor = basebackcoloroff
		' As in evbefen_change8, all four buttons are recoloured so only B_bin is highlighted.
		B_bin.BackColor = basebackcoloron
		B_hex.ForeColor = baseforecoloroff
		B_dec.ForeColor = baseforecoloroff
		B_oct.ForeColor = baseforecoloroff
		B_bin.ForeColor = baseforecoloron
		B_num0.Enabled = True
		B_num1.Enabled = True
		' In binary only 0 and 1 are enabled. KeyDown mirrors this by rejecting 2 to 9 when
		' numbase is 2.
		B_num2.Enabled = False
		B_num3.Enabled = False
		B_num4.Enabled = False
		B_num5.Enabled = False
		B_num6.Enabled = False
		B_num7.Enabled = False
		B_num8.Enabled = False
		B_num9.Enabled = False
		B_numA.Enabled = False
		B_numB.Enabled = False
		B_numC.Enabled = False
		B_numD.Enabled = False
		B_numE.Enabled = False
		B_numF.Enabled = False
		B_period.Enabled = False
		' All ten memory-store buttons are off in binary. KeyDown also refuses Shift+F1 to F9 in
		' binary.
		B_paste01.Enabled = False
		B_paste02.Enabled = False
		B_paste03.Enabled = False
		B_paste04.Enabled = False
		B_paste05.Enabled = False
		B_paste06.Enabled = False
		B_paste07.Enabled = False
		B_paste08.Enabled = False
		B_paste09.Enabled = False
		B_paste10.Enabled = False
		' As in evbefen_change8, this call must come before numbase is changed.
		evbefen_basechangedisplay(L_main.Text)
		' With numbase 2, Form1_KeyDown refuses digit keys 2 to 9 and Shift+F stores.
		' evbefen_enzan then parses operands by regrouping the binary text into octal.
		numbase = 2
		numbase_c = "BIN"
		' Binary has no fraction, so periodflag is cleared along with the operator and first
		' operand.
		periodflag = False
		L_sign.Text = ""
		enzanshi = 0
		' L_bin is read after the old-base conversion above, just as evbefen_change8 reads L_oct.
		L_main.Text = L_bin.Text
		data_first = ""
		before_input = 3
		evbefen_dispdigit()
        L_digit.Focus()
    End Sub

    ''' <summary>
    ''' The ElseIf chain is matched top to bottom, and only the first match runs. Ctrl+F1 to F10
    ''' come first, so they never fall through to the plain F-key branches. Ctrl+C is tested before
    ''' the hex letter C, so in base 16 Ctrl+C copies instead of entering C. The Shift+F branches
    ''' come before the plain F branches, which do not test Shift.
    ''' </summary>
    Private Sub Form1_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        ' キーイベント記述
        '機能　：	シフト＋ファンクションキーのときは、右辺に代入する処理
        '機能　：	コントロール＋ファンクションキーのときは、記録処理
        If e.Control = True And e.KeyCode = Keys.F1 And env_funckey = True Then
            ' The title box is filled with the slot's current title, and num tells Dialog1 which
            ' slot (1 to 10) it is editing. ShowDialog blocks until the dialog closes.
            Dialog1.T_title.Text = L_title01.Text
            Dialog1.num = 1
            ' Dialog1 is reached through its default instance, so T_title and num must be set
            ' before every ShowDialog, or the dialog would still hold the previous slot's values.
            ' The dialog writes the edited title back itself when OK is pressed.
            Dialog1.ShowDialog()
        ElseIf e.Control = True And e.KeyCode = Keys.F2 And env_funckey = True Then
            Dialog1.T_title.Text = L_title02.Text
            Dialog1.num = 2
            Dialog1.ShowDialog()
        ElseIf e.Control = True And e.KeyCode = Keys.F3 And env_funckey = True Then
            Dialog1.T_title.Text = L_title03.Text
            Dialog1.num = 3
            Dialog1.ShowDialog()
        ElseIf e.Control = True And e.KeyCode = Keys.F4 And env_funckey = True Then
            Dialog1.T_title.Text = L_title04.Text
            Dialog1.num = 4
            Dialog1.ShowDialog()
        ElseIf e.Control = True And e.KeyCode = Keys.F5 And env_funckey = True Then
            Dialog1.T_title.Text = L_title05.Text
            Dialog1.num = 5
            Dialog1.ShowDialog()
        ElseIf e.Control = True And e.KeyCode = Keys.F6 And env_funckey = True Then
            Dialog1.T_title.Text = L_title06.Text
            Dialog1.num = 6
            Dialog1.ShowDialog()
        ElseIf e.Control = True And e.KeyCode = Keys.F7 And env_funckey = True Then
            Dialog1.T_title.Text = L_title07.Text
            Dialog1.num = 7
            Dialog1.ShowDialog()
        ElseIf e.Control = True And e.KeyCode = Keys.F8 And env_funckey = True Then
            Dialog1.T_title.Text = L_title08.Text
            Dialog1.num = 8
            Dialog1.ShowDialog()
        ElseIf e.Control = True And e.KeyCode = Keys.F9 And env_funckey = True Then
            Dialog1.T_title.Text = L_title09.Text
            Dialog1.num = 9
            Dialog1.ShowDialog()
        ElseIf e.Control = True And e.KeyCode = Keys.F10 And env_funckey = True Then
            ' Ctrl+F10 is the only key for slot 10. There is no plain F10 recall branch and no
            ' Shift+F10 store branch below.
            Dialog1.T_title.Text = L_title10.Text
            Dialog1.num = 10
            Dialog1.ShowDialog()
            '	数値キー
        ElseIf e.KeyCode = Keys.NumPad1 Or e.KeyCode = Keys.D1 Then
            ' 0 and 1 are valid in every base, so they carry no numbase test. 2 to 7 are refused
            ' only in binary, and 8 and 9 in binary and octal. A refused key matches none of the
            ' later branches, so it is ignored. Shift and Ctrl are not tested, so a shifted or
            ' Ctrl digit key still enters the digit.
            evbefen_display("1")
        ElseIf numbase <> 2 And (e.KeyCode = Keys.NumPad2 Or e.KeyCode = Keys.D2) Then
            evbefen_display("2")
        ElseIf numbase <> 2 And (e.KeyCode = Keys.NumPad3 Or e.KeyCode = Keys.D3) Then
            evbefen_display("3")
        ElseIf numbase <> 2 And (e.KeyCode = Keys.NumPad4 Or e.KeyCode = Keys.D4) Then
            evbefen_display("4")
        ElseIf numbase <> 2 And (e.KeyCode = Keys.NumPad5 Or e.KeyCode = Keys.D5) Then
            evbefen_display("5")
        ElseIf numbase <> 2 And (e.KeyCode = Keys.NumPad6 Or e.KeyCode = Keys.D6) Then
            evbefen_display("6")
        ElseIf numbase <> 2 And (e.KeyCode = Keys.NumPad7 Or e.KeyCode = Keys.D7) Then
            evbefen_display("7")
        ElseIf numbase <> 2 And numbase <> 8 And (e.KeyCode = Keys.NumPad8 Or e.KeyCode = Keys.D8) Then
            evbefen_display("8")
        ElseIf numbase <> 2 And numbase <> 8 And (e.KeyCode = Keys.NumPad9 Or e.KeyCode = Keys.D9) Then
            evbefen_display("9")
        ElseIf e.KeyCode = Keys.NumPad0 Or e.KeyCode = Keys.D0 Then
            evbefen_display("0")
            '	＋
        ElseIf e.KeyCode = Keys.Add Or (e.Shift = True And e.KeyCode = Keys.Oemplus) Then
            ' Add matches the numeric-keypad key, or OemPlus only with Shift held.
            evbefen_tasu()
            '	－
        ElseIf e.KeyCode = Keys.Subtract Or (e.Shift = False And e.KeyCode = Keys.OemMinus) Then
            ' OemMinus means subtract only without Shift. With Shift it skips this branch and
            ' reaches the final branch, where it acts as '='.
            evbefen_hiku()
            '	*
        ElseIf e.KeyCode = Keys.Multiply Or (e.Shift = True And e.KeyCode = Keys.OemSemicolon) Then
            evbefen_kakeru()
            '	/
        ElseIf e.KeyCode = Keys.Divide Or e.KeyCode = Keys.OemQuestion Then
            ' Divide accepts OemQuestion whether or not Shift is held.
            evbefen_waru()
            '	.
        ElseIf e.KeyCode = Keys.Decimal Or e.KeyCode = Keys.OemPeriod Then
            evbefen_period()
            'ctrl+c
        ElseIf e.Control And e.KeyCode = Keys.C Then
            evbefen_copy()
            'ctrl+v
        ElseIf e.Control And e.KeyCode = Keys.V Then
            evbefen_paste()
            'PageUp
        ElseIf e.KeyCode = Keys.PageUp Then
            ' PageUp steps up through 2, 8, 10 and 16. At 16 there is no case, so the key does
            ' nothing.
            Select Case numbase
                Case 2
                    evbefen_change8()
                Case 8
                    evbefen_change10()
                Case 10
                    evbefen_change16()
            End Select
            'PageDOWN
        ElseIf e.KeyCode = Keys.PageDown Then
            Select Case numbase
                ' The empty case for 2 makes PageDown stop at binary instead of wrapping round.
                Case 2
                ' From octal, PageDown goes to binary, which also disables the store buttons and
                ' every digit above 1.
                Case 8
                    evbefen_change2()
                Case 10
                    evbefen_change8()
                Case 16
                    evbefen_change10()
            End Select

            'Escape
        ElseIf e.KeyCode = Keys.Escape Then
            ' Escape performs the same full clear as the CA button, including resetting
            ' before_input to 0.
            evbefen_can()
            'BS
        ElseIf e.KeyCode = Keys.Back Then
            evbefen_modoru()
            '+/-
        ElseIf e.KeyCode = Keys.F12 Then
            ' Unlike F1 to F10, F12 does not depend on env_funckey.
            evbefen_tasuhiku()
            '16進数のとき
        ElseIf numbase = 16 And e.KeyCode = Keys.A Then
            ' The letters A to F enter digits only in base 16; in any other base they match no
            ' branch. Shift is not tested, and Ctrl is caught earlier only for C and V, so Ctrl+A
            ' or Shift+A still enters A.
            evbefen_display("A")
        ElseIf numbase = 16 And e.KeyCode = Keys.B Then
            evbefen_display("B")
        ElseIf numbase = 16 And e.KeyCode = Keys.C Then
            evbefen_display("C")
        ElseIf numbase = 16 And e.KeyCode = Keys.D Then
            evbefen_display("D")
        ElseIf numbase = 16 And e.KeyCode = Keys.E Then
            evbefen_display("E")
        ElseIf numbase = 16 And e.KeyCode = Keys.F Then
            ' Keys.F here is the letter key, separate from the function keys F1 to F12 tested
            ' elsewhere in this chain.
            evbefen_display("F")
            '右辺への代入処理
        ElseIf e.Shift = True And e.KeyCode = Keys.F1 And env_funckey = True Then
            ' In binary a Shift+F key is consumed without storing anything, matching the disabled
            ' memory-store buttons.
            If numbase = 2 Then
                Exit Sub
            End If
            ' Shift+F1 to F9 store into slots 1 to 9 through evbefen_set, the same call the store
            ' buttons make.
            evbefen_set(1)
        ElseIf e.Shift = True And e.KeyCode = Keys.F2 And env_funckey = True Then
            If numbase = 2 Then
                Exit Sub
            End If
            evbefen_set(2)
        ElseIf e.Shift = True And e.KeyCode = Keys.F3 And env_funckey = True Then
            If numbase = 2 Then
                Exit Sub
            End If
            evbefen_set(3)
        ElseIf e.Shift = True And e.KeyCode = Keys.F4 And env_funckey = True Then
            If numbase = 2 Then
                Exit Sub
            End If
            evbefen_set(4)
        ElseIf e.Shift = True And e.KeyCode = Keys.F5 And env_funckey = True Then
            If numbase = 2 Then
                Exit Sub
            End If
            evbefen_set(5)
        ElseIf e.Shift = True And e.KeyCode = Keys.F6 And env_funckey = True Then
            If numbase = 2 Then
                Exit Sub
            End If
            evbefen_set(6)
        ElseIf e.Shift = True And e.KeyCode = Keys.F7 And env_funckey = True Then
            If numbase = 2 Then
                Exit Sub
            End If
            evbefen_set(7)
        ElseIf e.Shift = True And e.KeyCode = Keys.F8 And env_funckey = True Then
            If numbase = 2 Then
                Exit Sub
            End If
            evbefen_set(8)
        ElseIf e.Shift = True And e.KeyCode = Keys.F9 And env_funckey = True Then
            If numbase = 2 Then
                Exit Sub
            End If
            evbefen_set(9)
            '左辺への代入処理
        ElseIf e.KeyCode = Keys.F1 And env_funckey = True Then
            ' F1 to F9 recall the slot with its own base label, exactly as the recall buttons do.
            ' With env_funckey false these branches fail too, and an F key then falls through to
            ' no action.
            evbefen_get(evbefen_cutcomma(L_value01.Text, L_scale01.Text), L_scale01.Text)
        ElseIf e.KeyCode = Keys.F2 And env_funckey = True Then
            evbefen_get(evbefen_cutcomma(L_value02.Text, L_scale02.Text), L_scale02.Text)
        ElseIf e.KeyCode = Keys.F3 And env_funckey = True Then
            evbefen_get(evbefen_cutcomma(L_value03.Text, L_scale03.Text), L_scale03.Text)
        ElseIf e.KeyCode = Keys.F4 And env_funckey = True Then
            evbefen_get(evbefen_cutcomma(L_value04.Text, L_scale04.Text), L_scale04.Text)
        ElseIf e.KeyCode = Keys.F5 And env_funckey = True Then
            evbefen_get(evbefen_cutcomma(L_value05.Text, L_scale05.Text), L_scale05.Text)
        ElseIf e.KeyCode = Keys.F6 And env_funckey = True Then
            evbefen_get(evbefen_cutcomma(L_value06.Text, L_scale06.Text), L_scale06.Text)
        ElseIf e.KeyCode = Keys.F7 And env_funckey = True Then
            evbefen_get(evbefen_cutcomma(L_value07.Text, L_scale07.Text), L_scale07.Text)
        ElseIf e.KeyCode = Keys.F8 And env_funckey = True Then
            evbefen_get(evbefen_cutcomma(L_value08.Text, L_scale08.Text), L_scale08.Text)
        ElseIf e.KeyCode = Keys.F9 And env_funckey = True Then
            evbefen_get(evbefen_cutcomma(L_value09.Text, L_scale09.Text), L_scale09.Text)
            '	=
        ElseIf e.KeyCode = Keys.Enter Or (e.Shift = True And e.KeyCode = Keys.OemMinus) Then
            ' Enter is the last test, so any key not matched above is ignored.
            evbefen_wa()
        End If
    End Sub

    ''' <summary>
    ''' KeyUp is wired but does nothing; all keyboard handling happens in KeyDown.
    ''' </summary>
    Private Sub Form1_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyUp
        ' キーイベント記述
    End Sub


    '------------------------------------------------------------
    '機能　：	現在表示している値を名前を付けて保存する
    '引数　：	無し
    '戻り値：	無し
	Private Sub evbefen_fsave()
		' The saved file is text. It has a Ver3 header line, then ten titles, ten base labels and
		' ten values, each group in slot order 01 to 10, so a slot's three fields sit ten lines
		' apart.
		Dim myStream As IO.StreamWriter
        Dim saveFileDialog1 As New SaveFileDialog()

		Dim fname As String

        ' FilterIndex is 1-based, so the .mnc filter is selected first. RestoreDirectory puts the
        ' process's current directory back after the dialog closes.
        saveFileDialog1.Filter = "PelneRa files (*.mnc)|*.mnc|All files (*.*)|*.*"
        saveFileDialog1.FilterIndex = 1
        saveFileDialog1.RestoreDirectory = True

        ' Cancelling the dialog writes nothing and shows no message.
        If saveFileDialog1.ShowDialog() = DialogResult.OK Then
            Try
				fname = saveFileDialog1.FileName
                ' False overwrites an existing file instead of appending. Code page 932 is
                ' Shift-JIS. Text that code page cannot represent is replaced on write, so a
                ' reader must use the same encoding.
                myStream = New IO.StreamWriter(fname, False, System.Text.Encoding.GetEncoding(932))

                'ファイルのヘッダ部分を書き込む
                myStream.WriteLine("Ver3")
                myStream.WriteLine(L_title01.Text)
                myStream.WriteLine(L_title02.Text)
                myStream.WriteLine(L_title03.Text)
                myStream.WriteLine(L_title04.Text)
                myStream.WriteLine(L_title05.Text)
                myStream.WriteLine(L_title06.Text)
                myStream.WriteLine(L_title07.Text)
                myStream.WriteLine(L_title08.Text)
                myStream.WriteLine(L_title09.Text)
                myStream.WriteLine(L_title10.Text)
                ' Base labels hold numbase_c as it was when evbefen_set stored the slot, or
                ' nothing for an unused slot. evbefen_get converts a recalled value only for HEX,
                ' DEC, OCT and BIN.
                myStream.WriteLine(L_scale01.Text)
                myStream.WriteLine(L_scale02.Text)
                myStream.WriteLine(L_scale03.Text)
                myStream.WriteLine(L_scale04.Text)
                myStream.WriteLine(L_scale05.Text)
                myStream.WriteLine(L_scale06.Text)
                myStream.WriteLine(L_scale07.Text)
                myStream.WriteLine(L_scale08.Text)
                myStream.WriteLine(L_scale09.Text)
                myStream.WriteLine(L_scale10.Text)
                ' Values are written as the labels show them, including any spaces or commas,
                ' which evbefen_cutcomma strips when a slot is recalled.
                myStream.WriteLine(L_value01.Text)
                myStream.WriteLine(L_value02.Text)
                myStream.WriteLine(L_value03.Text)
                myStream.WriteLine(L_value04.Text)
                myStream.WriteLine(L_value05.Text)
                myStream.WriteLine(L_value06.Text)
                myStream.WriteLine(L_value07.Text)
                myStream.WriteLine(L_value08.Text)
                myStream.WriteLine(L_value09.Text)
                myStream.WriteLine(L_value10.Text)
                ' Close flushes the buffered text to disk, so the file is complete only once this
                ' line has run.
                myStream.Close()
            Catch ex As Exception
                ' Any failure while opening or writing the file is reported here and then
                ' swallowed, so the caller continues either way.
                MessageBox.Show("ファイルの書き出しに失敗しました。" & vbCr & ex.Message, _
                                "PelneRa Message", _
                                MessageBoxButtons.OK, _
                                MessageBoxIcon.Error)
            End Try
        End If
    End Sub
End Class
