' Lets the user edit five on/off options and the back and fore colours of Form1's control groups,
' and applies them only when OK is pressed. On load it copies Form1's env_ flags into check boxes
' and samples one control from each group into the preview controls exp01 to exp24. The bc and fc
' buttons, and the reset button, change only those previews, through the shared picker in colorset
' or through fixed values. OK writes the flags back and spreads each preview colour over every
' control in its group. Cancel closes without writing, so edits are dropped. Form1.numbase decides
' which base-selection button is treated as the selected one, both when reading and when writing.
Option Strict Off
Option Explicit On
''' <summary>
''' Each expNN control only holds colours: its BackColor and ForeColor are the working copy for one
''' group of Form1 controls. The bcNN and fcNN buttons with the same number edit them. exp07 holds
''' the colours of the selected base button and exp08 those of the other three base buttons. exp24
''' is used only for the form background, and its ForeColor is neither read nor written here. Load
''' and OK must keep the same expNN-to-group pairing, or a colour read from one group would be
''' written to another.
''' </summary>
Public Class Dialog2
    '[OK]
    Private Sub OK_Button_Click( _
    ByVal sender As System.Object, _
    ByVal e As System.EventArgs) Handles OK_Button.Click
        '環境設定データ作成
        If CB_arrange.Checked = True Then
            ' Writes the five check box states back to Form1's env_ flags before any colour work.
            ' Each If/Else sets its flag to exactly the box's Checked value, so unchecking a box
            ' clears a flag that was True when the dialog opened.
            Form1.env_arrange = True
        Else
            Form1.env_arrange = False
        End If
        If CB_memclear.Checked = True Then
            Form1.env_memclear = True
        Else
            Form1.env_memclear = False
        End If
        If CB_defbase.Checked = True Then
            Form1.env_defbase = True
        Else
            Form1.env_defbase = False
        End If
        If CB_funckey.Checked = True Then
            Form1.env_funckey = True
        Else
            Form1.env_funckey = False
        End If
        If CB_scale.Checked = True Then
            Form1.env_scale = True
        Else
            Form1.env_scale = False
        End If

        ' Applies the previews to Form1 in two passes: back colours first, then fore colours. In
        ' each group only the first control is set from its preview, and the rest copy that first
        ' control. The lines inside a group must therefore stay in this order, because a copy
        ' moved above the line it reads from would pick up the old colour. Example: if exp02 is
        ' red, L_title01 turns red first, and L_title02 to L_title10 then read red from it.
        With Form1
            '環境設定

            'メイン(トップ)
            .L_main.BackColor = exp01.BackColor
            .L_main2.BackColor = .L_main.BackColor

            'タイトル
            .L_title01.BackColor = exp02.BackColor
            ' The nine remaining title labels read L_title01, which now holds exp02's back colour.
            .L_title02.BackColor = .L_title01.BackColor
            .L_title03.BackColor = .L_title01.BackColor
            .L_title04.BackColor = .L_title01.BackColor
            .L_title05.BackColor = .L_title01.BackColor
            .L_title06.BackColor = .L_title01.BackColor
            .L_title07.BackColor = .L_title01.BackColor
            .L_title08.BackColor = .L_title01.BackColor
            .L_title09.BackColor = .L_title01.BackColor
            .L_title10.BackColor = .L_title01.BackColor

            'SET
            .B_paste01.BackColor = exp03.BackColor
            ' All ten SET buttons end up with exp03's colour.
            .B_paste02.BackColor = .B_paste01.BackColor
            .B_paste03.BackColor = .B_paste01.BackColor
            .B_paste04.BackColor = .B_paste01.BackColor
            .B_paste05.BackColor = .B_paste01.BackColor
            .B_paste06.BackColor = .B_paste01.BackColor
            .B_paste07.BackColor = .B_paste01.BackColor
            .B_paste08.BackColor = .B_paste01.BackColor
            .B_paste09.BackColor = .B_paste01.BackColor
            .B_paste10.BackColor = .B_paste01.BackColor

            'GET
            .L_scale01.BackColor = exp04.BackColor
            .L_scale02.BackColor = .L_scale01.BackColor
            .L_scale03.BackColor = .L_scale01.BackColor
            .L_scale04.BackColor = .L_scale01.BackColor
            .L_scale05.BackColor = .L_scale01.BackColor
            .L_scale06.BackColor = .L_scale01.BackColor
            .L_scale07.BackColor = .L_scale01.BackColor
            .L_scale08.BackColor = .L_scale01.BackColor
            .L_scale09.BackColor = .L_scale01.BackColor
            .L_scale10.BackColor = .L_scale01.BackColor

            '数値表示
            .L_value01.BackColor = exp05.BackColor
            .L_value02.BackColor = .L_value01.BackColor
            .L_value03.BackColor = .L_value01.BackColor
            .L_value04.BackColor = .L_value01.BackColor
            .L_value05.BackColor = .L_value01.BackColor
            .L_value06.BackColor = .L_value01.BackColor
            .L_value07.BackColor = .L_value01.BackColor
            .L_value08.BackColor = .L_value01.BackColor
            .L_value09.BackColor = .L_value01.BackColor
            .L_value10.BackColor = .L_value01.BackColor

            'COPY
            .B_copy01.BackColor = exp06.BackColor
            ' All ten per-row COPY buttons end up with exp06's colour.
            .B_copy02.BackColor = .B_copy01.BackColor
            .B_copy03.BackColor = .B_copy01.BackColor
            .B_copy04.BackColor = .B_copy01.BackColor
            .B_copy05.BackColor = .B_copy01.BackColor
            .B_copy06.BackColor = .B_copy01.BackColor
            .B_copy07.BackColor = .B_copy01.BackColor
            .B_copy08.BackColor = .B_copy01.BackColor
            .B_copy09.BackColor = .B_copy01.BackColor
            .B_copy10.BackColor = .B_copy01.BackColor

            '進数選択ボタン
            Select Case Form1.numbase
                ' The button for the selected base gets exp07's colour and the other three get
                ' exp08's. The cases for 10, 8 and 2 repeat this with the roles swapped. If
                ' numbase is none of 16, 10, 8 or 2, no case runs and all four base buttons keep
                ' their current back colours.
                Case 16
                    .B_hex.BackColor = exp07.BackColor
                    .B_dec.BackColor = exp08.BackColor
                    ' B_oct and B_bin copy B_dec, so B_dec must already hold exp08's colour from
                    ' the line above.
                    .B_oct.BackColor = .B_dec.BackColor
                    .B_bin.BackColor = .B_dec.BackColor
                Case 10
                    .B_dec.BackColor = exp07.BackColor
                    .B_hex.BackColor = exp08.BackColor
                    ' With decimal selected, B_hex is the source that the other unselected buttons
                    ' copy.
                    .B_oct.BackColor = .B_hex.BackColor
                    .B_bin.BackColor = .B_hex.BackColor
                Case 8
                    .B_oct.BackColor = exp07.BackColor
                    .B_hex.BackColor = exp08.BackColor
                    .B_dec.BackColor = .B_hex.BackColor
                    .B_bin.BackColor = .B_hex.BackColor
                Case 2
                    .B_bin.BackColor = exp07.BackColor
                    .B_hex.BackColor = exp08.BackColor
                    .B_dec.BackColor = .B_hex.BackColor
                    .B_oct.BackColor = .B_hex.BackColor
            End Select
            ' The on/off pair is also stored in Form1 fields, apart from the buttons' own colours.
            ' These two lines run even when numbase matched no case above.
            Form1.basebackcoloron = exp07.BackColor
            Form1.basebackcoloroff = exp08.BackColor

            'アルファベットボタン
            .B_numA.BackColor = exp09.BackColor
            ' The letter buttons B through F copy B_numA, so all six share exp09.
            .B_numB.BackColor = .B_numA.BackColor
            .B_numC.BackColor = .B_numA.BackColor
            .B_numD.BackColor = .B_numA.BackColor
            .B_numE.BackColor = .B_numA.BackColor
            .B_numF.BackColor = .B_numA.BackColor

            '数字ボタン
            .B_num0.BackColor = exp10.BackColor
            ' Digits 1 to 9 and the period copy B_num0, so all eleven share exp10. Load samples
            ' B_num1 instead, which matches B_num0 after any OK.
            .B_num1.BackColor = .B_num0.BackColor
            .B_num2.BackColor = .B_num0.BackColor
            .B_num3.BackColor = .B_num0.BackColor
            .B_num4.BackColor = .B_num0.BackColor
            .B_num5.BackColor = .B_num0.BackColor
            .B_num6.BackColor = .B_num0.BackColor
            .B_num7.BackColor = .B_num0.BackColor
            .B_num8.BackColor = .B_num0.BackColor
            .B_num9.BackColor = .B_num0.BackColor
            .B_period.BackColor = .B_num0.BackColor

            '演算子ボタン
            .B_add.BackColor = exp11.BackColor
            ' The five other operator buttons copy B_add and share exp11.
            .B_subtract.BackColor = .B_add.BackColor
            .B_multiply.BackColor = .B_add.BackColor
            .B_divide.BackColor = .B_add.BackColor
            .B_plusminus.BackColor = .B_add.BackColor
            .B_equale.BackColor = .B_add.BackColor
            '選択進数表示
            .L_sign.BackColor = exp12.BackColor
            'COPY
            .B_copy.BackColor = exp13.BackColor
            'PASTE
            .B_paste.BackColor = exp14.BackColor
            'LOAD
            .B_load.BackColor = exp15.BackColor
            'SAVE
            .B_save.BackColor = exp16.BackColor
            'DELALL
            .B_alldelete.BackColor = exp17.BackColor
            '進数選択ボタン削除
            .B_delete01.BackColor = exp18.BackColor
            ' All ten delete buttons share exp18 through B_delete01.
            .B_delete02.BackColor = .B_delete01.BackColor
            .B_delete03.BackColor = .B_delete01.BackColor
            .B_delete04.BackColor = .B_delete01.BackColor
            .B_delete05.BackColor = .B_delete01.BackColor
            .B_delete06.BackColor = .B_delete01.BackColor
            .B_delete07.BackColor = .B_delete01.BackColor
            .B_delete08.BackColor = .B_delete01.BackColor
            .B_delete09.BackColor = .B_delete01.BackColor
            .B_delete10.BackColor = .B_delete01.BackColor
            '各進数数値表示
            .L_hex.BackColor = exp19.BackColor
            ' The four per-base value labels share exp19 through L_hex.
            .L_dec.BackColor = .L_hex.BackColor
            .L_oct.BackColor = .L_hex.BackColor
            .L_bin.BackColor = .L_hex.BackColor
            '各進数COPY
            .B_copyhex.BackColor = exp20.BackColor
            ' The four per-base copy buttons share exp20 through B_copyhex.
            .B_copydec.BackColor = .B_copyhex.BackColor
            .B_copyoct.BackColor = .B_copyhex.BackColor
            .B_copybin.BackColor = .B_copyhex.BackColor
            '桁数
            .L_digit.BackColor = exp21.BackColor

            'CA
            .B_ca.BackColor = exp22.BackColor
            'CE/BACK
            .B_ce.BackColor = exp23.BackColor
            ' B_back copies B_ce, so CE and BACK share the single preview exp23. The form's own
            ' BackColor just below is the only place exp24 is applied.
            .B_back.BackColor = .B_ce.BackColor
            'フォーム背景
            .BackColor = exp24.BackColor

            '環境設定

            'メイン(トップ)
            .L_main.ForeColor = exp01.ForeColor
            ' The fore colour pass mirrors the back colour pass group by group, with the same
            ' set-first-then-copy order. The form itself gets no fore colour.
            .L_main2.ForeColor = .L_main.ForeColor

            'タイトル
            .L_title01.ForeColor = exp02.ForeColor
            .L_title02.ForeColor = .L_title01.ForeColor
            .L_title03.ForeColor = .L_title01.ForeColor
            .L_title04.ForeColor = .L_title01.ForeColor
            .L_title05.ForeColor = .L_title01.ForeColor
            .L_title06.ForeColor = .L_title01.ForeColor
            .L_title07.ForeColor = .L_title01.ForeColor
            .L_title08.ForeColor = .L_title01.ForeColor
            .L_title09.ForeColor = .L_title01.ForeColor
            .L_title10.ForeColor = .L_title01.ForeColor

            'SET
            .B_paste01.ForeColor = exp03.ForeColor
            .B_paste02.ForeColor = .B_paste01.ForeColor
            .B_paste03.ForeColor = .B_paste01.ForeColor
            .B_paste04.ForeColor = .B_paste01.ForeColor
            .B_paste05.ForeColor = .B_paste01.ForeColor
            .B_paste06.ForeColor = .B_paste01.ForeColor
            .B_paste07.ForeColor = .B_paste01.ForeColor
            .B_paste08.ForeColor = .B_paste01.ForeColor
            .B_paste09.ForeColor = .B_paste01.ForeColor
            .B_paste10.ForeColor = .B_paste01.ForeColor

            'GET
            .L_scale01.ForeColor = exp04.ForeColor
            .L_scale02.ForeColor = .L_scale01.ForeColor
            .L_scale03.ForeColor = .L_scale01.ForeColor
            .L_scale04.ForeColor = .L_scale01.ForeColor
            .L_scale05.ForeColor = .L_scale01.ForeColor
            .L_scale06.ForeColor = .L_scale01.ForeColor
            .L_scale07.ForeColor = .L_scale01.ForeColor
            .L_scale08.ForeColor = .L_scale01.ForeColor
            .L_scale09.ForeColor = .L_scale01.ForeColor
            .L_scale10.ForeColor = .L_scale01.ForeColor

            '数値表示
            .L_value01.ForeColor = exp05.ForeColor
            .L_value02.ForeColor = .L_value01.ForeColor
            .L_value03.ForeColor = .L_value01.ForeColor
            .L_value04.ForeColor = .L_value01.ForeColor
            .L_value05.ForeColor = .L_value01.ForeColor
            .L_value06.ForeColor = .L_value01.ForeColor
            .L_value07.ForeColor = .L_value01.ForeColor
            .L_value08.ForeColor = .L_value01.ForeColor
            .L_value09.ForeColor = .L_value01.ForeColor
            .L_value10.ForeColor = .L_value01.ForeColor

            'COPY
            .B_copy01.ForeColor = exp06.ForeColor
            .B_copy02.ForeColor = .B_copy01.ForeColor
            .B_copy03.ForeColor = .B_copy01.ForeColor
            .B_copy04.ForeColor = .B_copy01.ForeColor
            .B_copy05.ForeColor = .B_copy01.ForeColor
            .B_copy06.ForeColor = .B_copy01.ForeColor
            .B_copy07.ForeColor = .B_copy01.ForeColor
            .B_copy08.ForeColor = .B_copy01.ForeColor
            .B_copy09.ForeColor = .B_copy01.ForeColor
            .B_copy10.ForeColor = .B_copy01.ForeColor

            '進数選択ボタン
            Select Case Form1.numbase
                ' Same base-button selection as in the back colour pass, now for text: exp07 for
                ' the selected base and exp08 for the rest. A numbase outside the four values
                ' again leaves the buttons unchanged.
                Case 16
                    .B_hex.ForeColor = exp07.ForeColor
                    .B_dec.ForeColor = exp08.ForeColor
                    .B_oct.ForeColor = .B_dec.ForeColor
                    .B_bin.ForeColor = .B_dec.ForeColor
                Case 10
                    .B_dec.ForeColor = exp07.ForeColor
                    .B_hex.ForeColor = exp08.ForeColor
                    .B_oct.ForeColor = .B_hex.ForeColor
                    .B_bin.ForeColor = .B_hex.ForeColor
                Case 8
                    .B_oct.ForeColor = exp07.ForeColor
                    .B_hex.ForeColor = exp08.ForeColor
                    .B_dec.ForeColor = .B_hex.ForeColor
                    .B_bin.ForeColor = .B_hex.ForeColor
                Case 2
                    .B_bin.ForeColor = exp07.ForeColor
                    .B_hex.ForeColor = exp08.ForeColor
                    .B_dec.ForeColor = .B_hex.ForeColor
                    .B_oct.ForeColor = .B_hex.ForeColor
            End Select
            ' Like the back colour pair, these are stored whether or not a case above ran.
            Form1.baseforecoloron = exp07.ForeColor
            Form1.baseforecoloroff = exp08.ForeColor

            'アルファベットボタン
            .B_numA.ForeColor = exp09.ForeColor
            .B_numB.ForeColor = .B_numA.ForeColor
            .B_numC.ForeColor = .B_numA.ForeColor
            .B_numD.ForeColor = .B_numA.ForeColor
            .B_numE.ForeColor = .B_numA.ForeColor
            .B_numF.ForeColor = .B_numA.ForeColor

            '数字ボタン
            .B_num0.ForeColor = exp10.ForeColor
            ' The fore colour follows the same sharing as the back colour: every digit and the
            ' period read B_num0.
            .B_num1.ForeColor = .B_num0.ForeColor
            .B_num2.ForeColor = .B_num0.ForeColor
            .B_num3.ForeColor = .B_num0.ForeColor
            .B_num4.ForeColor = .B_num0.ForeColor
            .B_num5.ForeColor = .B_num0.ForeColor
            .B_num6.ForeColor = .B_num0.ForeColor
            .B_num7.ForeColor = .B_num0.ForeColor
            .B_num8.ForeColor = .B_num0.ForeColor
            .B_num9.ForeColor = .B_num0.ForeColor
            .B_period.ForeColor = .B_num0.ForeColor

            '演算子ボタン
            .B_add.ForeColor = exp11.ForeColor
            .B_subtract.ForeColor = .B_add.ForeColor
            .B_multiply.ForeColor = .B_add.ForeColor
            .B_divide.ForeColor = .B_add.ForeColor
            .B_plusminus.ForeColor = .B_add.ForeColor
            .B_equale.ForeColor = .B_add.ForeColor
            '選択進数表示
            .L_sign.ForeColor = exp12.ForeColor
            'COPY
            .B_copy.ForeColor = exp13.ForeColor
            'PASTE
            .B_paste.ForeColor = exp14.ForeColor
            'LOAD
            .B_load.ForeColor = exp15.ForeColor
            'SAVE
            .B_save.ForeColor = exp16.ForeColor
            'DELALL
            .B_alldelete.ForeColor = exp17.ForeColor
            '進数選択ボタン削除
            .B_delete01.ForeColor = exp18.ForeColor
            ' The other nine delete buttons copy B_delete01's text colour.
            .B_delete02.ForeColor = .B_delete01.ForeColor
            .B_delete03.ForeColor = .B_delete01.ForeColor
            .B_delete04.ForeColor = .B_delete01.ForeColor
            .B_delete05.ForeColor = .B_delete01.ForeColor
            .B_delete06.ForeColor = .B_delete01.ForeColor
            .B_delete07.ForeColor = .B_delete01.ForeColor
            .B_delete08.ForeColor = .B_delete01.ForeColor
            .B_delete09.ForeColor = .B_delete01.ForeColor
            .B_delete10.ForeColor = .B_delete01.ForeColor
            '各進数数値表示
            .L_hex.ForeColor = exp19.ForeColor
            .L_dec.ForeColor = .L_hex.ForeColor
            .L_oct.ForeColor = .L_hex.ForeColor
            .L_bin.ForeColor = .L_hex.ForeColor
            '各進数COPY
            .B_copyhex.ForeColor = exp20.ForeColor
            .B_copydec.ForeColor = .B_copyhex.ForeColor
            .B_copyoct.ForeColor = .B_copyhex.ForeColor
            .B_copybin.ForeColor = .B_copyhex.ForeColor
            '桁数
            .L_digit.ForeColor = exp21.ForeColor

            'CA
            .B_ca.ForeColor = exp22.ForeColor
            'CE/BACK
            .B_ce.ForeColor = exp23.ForeColor
            ' This is the last colour write. After it every group on Form1 reflects the preview it
            ' is paired with.
            .B_back.ForeColor = .B_ce.ForeColor

        End With
        ' Close runs only after all writes to Form1, so the new flags and colours are in place
        ' before the dialog goes away.
        Me.Close()
    End Sub

    '[キャンセル]
    Private Sub Cancel_Button_Click( _
    ByVal sender As System.Object, _
    ByVal e As System.EventArgs) Handles Cancel_Button.Click
        ' Closes without touching Form1. Check box changes and preview colours made in the dialog
        ' are dropped, because only OK_Button_Click copies them back.
        Me.Close()
    End Sub

    '[カスタマイズ]初期設定
    Private Sub Dialog2_Load( _
    ByVal sender As System.Object, _
    ByVal e As System.EventArgs) Handles MyBase.Load

        '環境設定の初期設定
        If Form1.env_arrange = True Then
            ' On load, each check box is set to mirror one env_ flag exactly, so the boxes start
            ' from Form1's current options rather than from the designer defaults.
            CB_arrange.Checked = True
        Else
            CB_arrange.Checked = False
        End If
        If Form1.env_memclear = True Then
            CB_memclear.Checked = True
        Else
            CB_memclear.Checked = False
        End If
        If Form1.env_defbase = True Then
            CB_defbase.Checked = True
        Else
            CB_defbase.Checked = False
        End If
        If Form1.env_funckey = True Then
            CB_funckey.Checked = True
        Else
            CB_funckey.Checked = False
        End If
        If Form1.env_scale = True Then
            CB_scale.Checked = True
        Else
            CB_scale.Checked = False
        End If

        ' Samples one control per group as that group's colour, relying on the rest matching it.
        ' That holds after OK, because OK copies the first member to the others. exp10 is read
        ' from B_num1 while OK writes through B_num0; the two agree once OK has run.
        With Form1
            '背景色の初期設定
            exp01.BackColor = .L_main.BackColor
            exp02.BackColor = .L_title01.BackColor
            exp03.BackColor = .B_paste01.BackColor
            exp04.BackColor = .L_scale01.BackColor
            exp05.BackColor = .L_value01.BackColor
            exp06.BackColor = .B_copy01.BackColor
            ' Which button is read depends on numbase. The selected base's button gives exp07, and
            ' B_dec (when hex is selected) or B_hex (otherwise) gives exp08. With numbase 8, exp07
            ' comes from B_oct and exp08 from B_hex. For any other value, both previews keep the
            ' colours they already had on the dialog.
            Select Case Form1.numbase
                Case 16
                    exp07.BackColor = .B_hex.BackColor
                    exp08.BackColor = .B_dec.BackColor
                Case 10
                    exp07.BackColor = .B_dec.BackColor
                    exp08.BackColor = .B_hex.BackColor
                Case 8
                    exp07.BackColor = .B_oct.BackColor
                    exp08.BackColor = .B_hex.BackColor
                Case 2
                    exp07.BackColor = .B_bin.BackColor
                    exp08.BackColor = .B_hex.BackColor
            End Select
            exp09.BackColor = .B_numA.BackColor
            ' Reads B_num1 where OK writes B_num0, which is the same colour after OK's group copy.
            exp10.BackColor = .B_num1.BackColor
            exp11.BackColor = .B_add.BackColor
            exp12.BackColor = .L_sign.BackColor
            exp13.BackColor = .B_copy.BackColor
            exp14.BackColor = .B_paste.BackColor
            exp15.BackColor = .B_load.BackColor
            exp16.BackColor = .B_save.BackColor
            exp17.BackColor = .B_alldelete.BackColor
            exp18.BackColor = .B_delete01.BackColor
            exp19.BackColor = .L_hex.BackColor
            exp20.BackColor = .B_copyhex.BackColor
            exp21.BackColor = .L_digit.BackColor
            exp22.BackColor = .B_ca.BackColor
            exp23.BackColor = .B_ce.BackColor
            ' The form background has only a back colour preview; no fore colour is sampled for
            ' exp24.
            exp24.BackColor = .BackColor

            '文字色の初期設定
            exp01.ForeColor = .L_main.ForeColor
            exp02.ForeColor = .L_title01.ForeColor
            exp03.ForeColor = .B_paste01.ForeColor
            exp04.ForeColor = .L_scale01.ForeColor
            exp05.ForeColor = .L_value01.ForeColor
            exp06.ForeColor = .B_copy01.ForeColor
            ' Same selection as for back colours, so exp07 and exp08 each hold a matched back and
            ' fore colour pair for the selected and unselected states.
            Select Case Form1.numbase
                Case 16
                    exp07.ForeColor = .B_hex.ForeColor
                    exp08.ForeColor = .B_dec.ForeColor
                Case 10
                    exp07.ForeColor = .B_dec.ForeColor
                    exp08.ForeColor = .B_hex.ForeColor
                Case 8
                    exp07.ForeColor = .B_oct.ForeColor
                    exp08.ForeColor = .B_hex.ForeColor
                Case 2
                    exp07.ForeColor = .B_bin.ForeColor
                    exp08.ForeColor = .B_hex.ForeColor
            End Select
            exp09.ForeColor = .B_numA.ForeColor
            exp10.ForeColor = .B_num1.ForeColor
            exp11.ForeColor = .B_add.ForeColor
            exp12.ForeColor = .L_sign.ForeColor
            exp13.ForeColor = .B_copy.ForeColor
            exp14.ForeColor = .B_paste.ForeColor
            exp15.ForeColor = .B_load.ForeColor
            exp16.ForeColor = .B_save.ForeColor
            exp17.ForeColor = .B_alldelete.ForeColor
            exp18.ForeColor = .B_delete01.ForeColor
            exp19.ForeColor = .L_hex.ForeColor
            exp20.ForeColor = .B_copyhex.ForeColor
            exp21.ForeColor = .L_digit.ForeColor
            exp22.ForeColor = .B_ca.ForeColor
            exp23.ForeColor = .B_ce.ForeColor

        End With
    End Sub

    '色設定
    Public Function colorset( _
    ByVal col As Color) As Color
        ' Opens the shared ColorDialog1 modally. It returns the chosen colour, or col unchanged
        ' when the picker is dismissed any other way, so callers can always assign the result back
        ' to the property they passed in. ColorDialog1.Color is not set from col first, so the
        ' picker opens on whatever colour it last held rather than on the current preview colour.
        With ColorDialog1
            If .ShowDialog() <> DialogResult.OK Then
                Return col
            End If
            Return .Color
        End With
    End Function

    ''' <summary>
    ''' Each bcNN handler edits the back colour of the expNN preview with the same number through
    ''' colorset. A cancelled picker reassigns the existing colour, leaving the preview as it was.
    ''' Nothing on Form1 changes until OK.
    ''' </summary>
    Private Sub bc01_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bc01.Click
        exp01.BackColor = colorset(exp01.BackColor)
    End Sub

    Private Sub bc02_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bc02.Click
        exp02.BackColor = colorset(exp02.BackColor)
    End Sub

    Private Sub bc03_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bc03.Click
        exp03.BackColor = colorset(exp03.BackColor)
    End Sub

    Private Sub bc04_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bc04.Click
        exp04.BackColor = colorset(exp04.BackColor)
    End Sub

    Private Sub bc05_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bc05.Click
        exp05.BackColor = colorset(exp05.BackColor)
    End Sub

    Private Sub bc06_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bc06.Click
        exp06.BackColor = colorset(exp06.BackColor)
    End Sub

    ''' <summary>
    ''' exp07 is the selected-base colour. Form1's matching base button picks it up only through
    ''' OK's numbase selection.
    ''' </summary>
    Private Sub bc07_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bc07.Click
        exp07.BackColor = colorset(exp07.BackColor)
    End Sub

    ''' <summary>
    ''' exp08 is the colour that OK gives to the three unselected base buttons.
    ''' </summary>
    Private Sub bc08_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bc08.Click
        exp08.BackColor = colorset(exp08.BackColor)
    End Sub

    Private Sub bc09_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bc09.Click
        exp09.BackColor = colorset(exp09.BackColor)
    End Sub

    Private Sub bc10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bc10.Click
        exp10.BackColor = colorset(exp10.BackColor)
    End Sub

    Private Sub bc11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bc11.Click
        exp11.BackColor = colorset(exp11.BackColor)
    End Sub

    Private Sub bc12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bc12.Click
        exp12.BackColor = colorset(exp12.BackColor)
    End Sub

    Private Sub bc13_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bc13.Click
        exp13.BackColor = colorset(exp13.BackColor)
    End Sub

    Private Sub bc14_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bc14.Click
        exp14.BackColor = colorset(exp14.BackColor)
    End Sub

    Private Sub bc15_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bc15.Click
        exp15.BackColor = colorset(exp15.BackColor)
    End Sub

    Private Sub bc16_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bc16.Click
        exp16.BackColor = colorset(exp16.BackColor)
    End Sub

    Private Sub bc17_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bc17.Click
        exp17.BackColor = colorset(exp17.BackColor)
    End Sub

    Private Sub bc18_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bc18.Click
        exp18.BackColor = colorset(exp18.BackColor)
    End Sub

    Private Sub bc19_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bc19.Click
        exp19.BackColor = colorset(exp19.BackColor)
    End Sub

    Private Sub bc20_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bc20.Click
        exp20.BackColor = colorset(exp20.BackColor)
    End Sub

    Private Sub bc21_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bc21.Click
        exp21.BackColor = colorset(exp21.BackColor)
    End Sub

    Private Sub bc22_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bc22.Click
        exp22.BackColor = colorset(exp22.BackColor)
    End Sub

    Private Sub bc23_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bc23.Click
        exp23.BackColor = colorset(exp23.BackColor)
    End Sub

    ''' <summary>
    ''' exp24 is the form background, and only its back colour can be edited.
    ''' </summary>
    Private Sub bc24_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bc24.Click
        exp24.BackColor = colorset(exp24.BackColor)
    End Sub

    ''' <summary>
    ''' The fcNN handlers do for fore colours what the bcNN handlers do for back colours, numbered
    ''' 01 to 23 to match exp01 to exp23.
    ''' </summary>
    Private Sub fc01_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles fc01.Click
        exp01.ForeColor = colorset(exp01.ForeColor)
    End Sub

    Private Sub fc02_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles fc02.Click
        exp02.ForeColor = colorset(exp02.ForeColor)
    End Sub

    Private Sub fc03_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles fc03.Click
        exp03.ForeColor = colorset(exp03.ForeColor)
    End Sub

    Private Sub fc04_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles fc04.Click
        exp04.ForeColor = colorset(exp04.ForeColor)
    End Sub

    Private Sub fc05_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles fc05.Click
        exp05.ForeColor = colorset(exp05.ForeColor)
    End Sub

    Private Sub fc06_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles fc06.Click
        exp06.ForeColor = colorset(exp06.ForeColor)
    End Sub

    ''' <summary>
    ''' Edits the text colour that OK gives the selected base button.
    ''' </summary>
    Private Sub fc07_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles fc07.Click
        exp07.ForeColor = colorset(exp07.ForeColor)
    End Sub

    Private Sub fc08_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles fc08.Click
        exp08.ForeColor = colorset(exp08.ForeColor)
    End Sub

    Private Sub fc09_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles fc09.Click
        exp09.ForeColor = colorset(exp09.ForeColor)
    End Sub

    Private Sub fc10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles fc10.Click
        exp10.ForeColor = colorset(exp10.ForeColor)
    End Sub

    Private Sub fc11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles fc11.Click
        exp11.ForeColor = colorset(exp11.ForeColor)
    End Sub

    Private Sub fc12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles fc12.Click
        exp12.ForeColor = colorset(exp12.ForeColor)
    End Sub

    Private Sub fc13_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles fc13.Click
        exp13.ForeColor = colorset(exp13.ForeColor)
    End Sub

    Private Sub fc14_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles fc14.Click
        exp14.ForeColor = colorset(exp14.ForeColor)
    End Sub

    Private Sub fc15_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles fc15.Click
        exp15.ForeColor = colorset(exp15.ForeColor)
    End Sub

    Private Sub fc16_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles fc16.Click
        exp16.ForeColor = colorset(exp16.ForeColor)
    End Sub

    Private Sub fc17_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles fc17.Click
        exp17.ForeColor = colorset(exp17.ForeColor)
    End Sub

    Private Sub fc18_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles fc18.Click
        exp18.ForeColor = colorset(exp18.ForeColor)
    End Sub

    Private Sub fc19_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles fc19.Click
        exp19.ForeColor = colorset(exp19.ForeColor)
    End Sub

    Private Sub fc20_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles fc20.Click
        exp20.ForeColor = colorset(exp20.ForeColor)
    End Sub

    Private Sub fc21_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles fc21.Click
        exp21.ForeColor = colorset(exp21.ForeColor)
    End Sub

    Private Sub fc22_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles fc22.Click
        exp22.ForeColor = colorset(exp22.ForeColor)
    End Sub

    Private Sub fc23_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles fc23.Click
        exp23.ForeColor = colorset(exp23.ForeColor)
    End Sub

    ''' <summary>
    ''' Resets every preview to fixed RGB values without touching Form1 or the check boxes. The
    ''' defaults take effect only if OK is pressed afterwards, and Cancel still discards them.
    ''' FromArgb with three arguments gives fully opaque colours.
    ''' </summary>
    Private Sub rdef_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rdef.Click

        exp01.BackColor = System.Drawing.Color.FromArgb(255, 255, 255)
        exp02.BackColor = System.Drawing.Color.FromArgb(255, 255, 255)
        exp03.BackColor = System.Drawing.Color.FromArgb(192, 255, 192)
        exp04.BackColor = System.Drawing.Color.FromArgb(255, 255, 192)
        exp05.BackColor = System.Drawing.Color.FromArgb(255, 255, 255)
        exp06.BackColor = System.Drawing.Color.FromArgb(192, 255, 255)
        ' All four branches assign the same pair of values, so the default does not depend on the
        ' selected base. Only a numbase outside 16, 10, 8 and 2 skips the reset and leaves exp07
        ' and exp08 as they were.
        Select Case Form1.numbase
            Case 16
                exp07.BackColor = System.Drawing.Color.FromArgb(0, 255, 0)
                exp08.BackColor = System.Drawing.Color.FromArgb(210, 105, 30)
            Case 10
                exp07.BackColor = System.Drawing.Color.FromArgb(0, 255, 0)
                exp08.BackColor = System.Drawing.Color.FromArgb(210, 105, 30)
            Case 8
                exp07.BackColor = System.Drawing.Color.FromArgb(0, 255, 0)
                exp08.BackColor = System.Drawing.Color.FromArgb(210, 105, 30)
            Case 2
                exp07.BackColor = System.Drawing.Color.FromArgb(0, 255, 0)
                exp08.BackColor = System.Drawing.Color.FromArgb(210, 105, 30)
        End Select
        exp09.BackColor = System.Drawing.Color.FromArgb(255, 192, 192)
        exp10.BackColor = System.Drawing.Color.FromArgb(211, 211, 211)
        exp11.BackColor = System.Drawing.Color.FromArgb(255, 224, 192)
        exp12.BackColor = System.Drawing.Color.FromArgb(255, 255, 255)
        exp13.BackColor = System.Drawing.Color.FromArgb(192, 255, 255)
        exp14.BackColor = System.Drawing.Color.FromArgb(192, 255, 192)
        exp15.BackColor = System.Drawing.Color.FromArgb(192, 192, 255)
        exp16.BackColor = System.Drawing.Color.FromArgb(192, 192, 255)
        ' The delete-all preview defaults to a saturated red background, paired with the white
        ' text set further down.
        exp17.BackColor = System.Drawing.Color.FromArgb(255, 0, 0)
        exp18.BackColor = System.Drawing.Color.FromArgb(255, 192, 192)
        exp19.BackColor = System.Drawing.Color.FromArgb(255, 255, 255)
        exp20.BackColor = System.Drawing.Color.FromArgb(192, 255, 255)
        exp21.BackColor = System.Drawing.Color.FromArgb(255, 255, 255)
        exp22.BackColor = System.Drawing.Color.FromArgb(255, 128, 128)
        exp23.BackColor = System.Drawing.Color.FromArgb(255, 255, 192)
        exp24.BackColor = System.Drawing.Color.FromArgb(211, 211, 211)
        exp01.ForeColor = System.Drawing.Color.FromArgb(0, 0, 0)
        exp02.ForeColor = System.Drawing.Color.FromArgb(0, 0, 0)
        exp03.ForeColor = System.Drawing.Color.FromArgb(0, 0, 0)
        exp04.ForeColor = System.Drawing.Color.FromArgb(0, 0, 0)
        exp05.ForeColor = System.Drawing.Color.FromArgb(0, 0, 0)
        exp06.ForeColor = System.Drawing.Color.FromArgb(0, 0, 0)
        ' As with the back colours, every branch sets black text for both base previews. A numbase
        ' outside the four values leaves them unchanged.
        Select Case Form1.numbase
            Case 16
                exp07.ForeColor = System.Drawing.Color.FromArgb(0, 0, 0)
                exp08.ForeColor = System.Drawing.Color.FromArgb(0, 0, 0)
            Case 10
                exp07.ForeColor = System.Drawing.Color.FromArgb(0, 0, 0)
                exp08.ForeColor = System.Drawing.Color.FromArgb(0, 0, 0)
            Case 8
                exp07.ForeColor = System.Drawing.Color.FromArgb(0, 0, 0)
                exp08.ForeColor = System.Drawing.Color.FromArgb(0, 0, 0)
            Case 2
                exp07.ForeColor = System.Drawing.Color.FromArgb(0, 0, 0)
                exp08.ForeColor = System.Drawing.Color.FromArgb(0, 0, 0)
        End Select
        exp09.ForeColor = System.Drawing.Color.FromArgb(0, 0, 0)
        exp10.ForeColor = System.Drawing.Color.FromArgb(0, 0, 0)
        exp11.ForeColor = System.Drawing.Color.FromArgb(0, 0, 0)
        exp12.ForeColor = System.Drawing.Color.FromArgb(0, 0, 0)
        exp13.ForeColor = System.Drawing.Color.FromArgb(0, 0, 0)
        exp14.ForeColor = System.Drawing.Color.FromArgb(0, 0, 0)
        exp15.ForeColor = System.Drawing.Color.FromArgb(0, 0, 0)
        exp16.ForeColor = System.Drawing.Color.FromArgb(0, 0, 0)
        ' This is the only default fore colour that is not black, giving white text against
        ' exp17's red default background.
        exp17.ForeColor = System.Drawing.Color.FromArgb(255, 255, 255)
        exp18.ForeColor = System.Drawing.Color.FromArgb(0, 0, 0)
        exp19.ForeColor = System.Drawing.Color.FromArgb(0, 0, 0)
        exp20.ForeColor = System.Drawing.Color.FromArgb(0, 0, 0)
        exp21.ForeColor = System.Drawing.Color.FromArgb(0, 0, 0)
        exp22.ForeColor = System.Drawing.Color.FromArgb(0, 0, 0)
        exp23.ForeColor = System.Drawing.Color.FromArgb(0, 0, 0)
    End Sub

End Class
