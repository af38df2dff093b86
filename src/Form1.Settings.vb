' Saves the calculator's colour scheme and option flags to pelnera.ini, one value per line, and
' intercepts a few keys for the whole form. Form1_FormClosing writes one line per colour group and
' per flag. Form1_Load reads the same sequence back and copies each group's single colour to all
' of its controls. Both rely on numbase, the env_* flags and the base colour fields that the rest
' of Form1 also uses, and only a line's position ties its value to a control. ProcessCmdKey routes
' F10 and Shift+F10 to calculator actions while env_funckey is set, and the help menu item opens
' an HTML help file. Option Compare Text makes the comparisons with "True" and with the version
' names ignore case.
Option Compare Text
Option Explicit On
Imports System.Text
Imports System.IO

Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Restores the colour scheme and options from pelnera.ini, reading lines in exactly the order
    ''' Form1_FormClosing writes them. Adding, removing or moving a line on one side shifts every
    ''' later value on the other. Only FileNotFoundException is caught: with no file the form keeps
    ''' its designer colours and defaults, and any other read or conversion error leaves Load as an
    ''' exception.
    ''' </summary>
    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' sr is declared outside Try so that Finally can reach it. It stays Nothing when the
        ' StreamReader constructor throws, for example on a missing file, which is why Finally
        ' tests it before closing.
        Dim sr As System.IO.StreamReader = Nothing
        Try
            ' The name has no folder, so it resolves against the process's current directory,
            ' which need not be the executable's folder.
            Dim fileName As String = "pelnera.ini"
            ' Shift JISで読み込む
            sr = New System.IO.StreamReader(fileName, System.Text.Encoding.GetEncoding(932))
            '環境バージョン（旧バージョンの設定ファイルを判別するために必要）

            env_version = sr.ReadLine
            ' Each line is converted to Integer implicitly before Color.FromArgb takes it as a
            ' signed ARGB value, the form ToArgb writes. For example, "-1" is &HFFFFFFFF, which is
            ' opaque white.
            L_main.BackColor = Color.FromArgb(sr.ReadLine)
            ' L_main2 takes L_main's colours because env_arrange shows only one of the two. Only
            ' L_main's colours are saved, so the two labels always end up the same.
            L_main2.BackColor = L_main.BackColor
            ' From here on each group is stored through its first member only: one line is read
            ' and copied to the other nine title labels. A colour given elsewhere to L_title02
            ' through L_title10 alone would not survive a restart.
            L_title01.BackColor = Color.FromArgb(sr.ReadLine)
            L_title02.BackColor = L_title01.BackColor
            L_title03.BackColor = L_title01.BackColor
            L_title04.BackColor = L_title01.BackColor
            L_title05.BackColor = L_title01.BackColor
            L_title06.BackColor = L_title01.BackColor
            L_title07.BackColor = L_title01.BackColor
            L_title08.BackColor = L_title01.BackColor
            L_title09.BackColor = L_title01.BackColor
            L_title10.BackColor = L_title01.BackColor
            B_paste01.BackColor = Color.FromArgb(sr.ReadLine)
            B_paste02.BackColor = B_paste01.BackColor
            B_paste03.BackColor = B_paste01.BackColor
            B_paste04.BackColor = B_paste01.BackColor
            B_paste05.BackColor = B_paste01.BackColor
            B_paste06.BackColor = B_paste01.BackColor
            B_paste07.BackColor = B_paste01.BackColor
            B_paste08.BackColor = B_paste01.BackColor
            B_paste09.BackColor = B_paste01.BackColor
            B_paste10.BackColor = B_paste01.BackColor
            L_scale01.BackColor = Color.FromArgb(sr.ReadLine)
            L_scale02.BackColor = L_scale01.BackColor
            L_scale03.BackColor = L_scale01.BackColor
            L_scale04.BackColor = L_scale01.BackColor
            L_scale05.BackColor = L_scale01.BackColor
            L_scale06.BackColor = L_scale01.BackColor
            L_scale07.BackColor = L_scale01.BackColor
            L_scale08.BackColor = L_scale01.BackColor
            L_scale09.BackColor = L_scale01.BackColor
            L_scale10.BackColor = L_scale01.BackColor
            L_value01.BackColor = Color.FromArgb(sr.ReadLine)
            L_value02.BackColor = L_value01.BackColor
            L_value03.BackColor = L_value01.BackColor
            L_value04.BackColor = L_value01.BackColor
            L_value05.BackColor = L_value01.BackColor
            L_value06.BackColor = L_value01.BackColor
            L_value07.BackColor = L_value01.BackColor
            L_value08.BackColor = L_value01.BackColor
            L_value09.BackColor = L_value01.BackColor
            L_value10.BackColor = L_value01.BackColor
            B_copy01.BackColor = Color.FromArgb(sr.ReadLine)
            B_copy02.BackColor = B_copy01.BackColor
            B_copy03.BackColor = B_copy01.BackColor
            B_copy04.BackColor = B_copy01.BackColor
            B_copy05.BackColor = B_copy01.BackColor
            B_copy06.BackColor = B_copy01.BackColor
            B_copy07.BackColor = B_copy01.BackColor
            B_copy08.BackColor = B_copy01.BackColor
            B_copy09.BackColor = B_copy01.BackColor
            B_copy10.BackColor = B_copy01.BackColor
            ' The two lines here are the selected base button's colour, then the colour shared by
            ' the other three. FormClosing writes them in that order whatever numbase is at
            ' closing. For example, closing in octal writes B_oct's colour, then B_hex's; loading
            ' with numbase 16 puts the first on B_hex and the second on the rest. If numbase is
            ' not 16, 10, 8 or 2, neither side reads or writes these two lines.
            Select Case numbase
                Case 16
                    B_hex.BackColor = Color.FromArgb(sr.ReadLine)
                    ' The selected and unselected colours are also kept in basebackcoloron and
                    ' basebackcoloroff, because which button carries which colour depends on the
                    ' selected base.
                    basebackcoloron = B_hex.BackColor
                    B_dec.BackColor = Color.FromArgb(sr.ReadLine)
                    basebackcoloroff = B_dec.BackColor
                    B_oct.BackColor = B_dec.BackColor
                    B_bin.BackColor = B_dec.BackColor
                Case 10
                    B_dec.BackColor = Color.FromArgb(sr.ReadLine)
                    basebackcoloron = B_dec.BackColor
                    B_hex.BackColor = Color.FromArgb(sr.ReadLine)
                    basebackcoloroff = B_hex.BackColor
                    B_oct.BackColor = B_hex.BackColor
                    B_bin.BackColor = B_hex.BackColor
                Case 8
                    B_oct.BackColor = Color.FromArgb(sr.ReadLine)
                    basebackcoloron = B_oct.BackColor
                    B_hex.BackColor = Color.FromArgb(sr.ReadLine)
                    basebackcoloroff = B_hex.BackColor
                    B_dec.BackColor = B_hex.BackColor
                    B_bin.BackColor = B_hex.BackColor
                Case 2
                    B_bin.BackColor = Color.FromArgb(sr.ReadLine)
                    basebackcoloron = B_bin.BackColor
                    B_hex.BackColor = Color.FromArgb(sr.ReadLine)
                    basebackcoloroff = B_hex.BackColor
                    B_dec.BackColor = B_hex.BackColor
                    B_oct.BackColor = B_hex.BackColor
            End Select
            ' Keys A to F share one colour. Keys 0 to 9 and the decimal point share another. Each
            ' is taken from the first key of its set.
            B_numA.BackColor = Color.FromArgb(sr.ReadLine)
            B_numB.BackColor = B_numA.BackColor
            B_numC.BackColor = B_numA.BackColor
            B_numD.BackColor = B_numA.BackColor
            B_numE.BackColor = B_numA.BackColor
            B_numF.BackColor = B_numA.BackColor
            B_num0.BackColor = Color.FromArgb(sr.ReadLine)
            B_num1.BackColor = B_num0.BackColor
            B_num2.BackColor = B_num0.BackColor
            B_num3.BackColor = B_num0.BackColor
            B_num4.BackColor = B_num0.BackColor
            B_num5.BackColor = B_num0.BackColor
            B_num6.BackColor = B_num0.BackColor
            B_num7.BackColor = B_num0.BackColor
            B_num8.BackColor = B_num0.BackColor
            B_num9.BackColor = B_num0.BackColor
            B_period.BackColor = B_num0.BackColor
            ' All six operator keys, including plus-minus and equals, take B_add's colour.
            B_add.BackColor = Color.FromArgb(sr.ReadLine)
            B_subtract.BackColor = B_add.BackColor
            B_multiply.BackColor = B_add.BackColor
            B_divide.BackColor = B_add.BackColor
            B_plusminus.BackColor = B_add.BackColor
            B_equale.BackColor = B_add.BackColor

            L_sign.BackColor = Color.FromArgb(sr.ReadLine)
            B_copy.BackColor = Color.FromArgb(sr.ReadLine)
            B_paste.BackColor = Color.FromArgb(sr.ReadLine)
            B_load.BackColor = Color.FromArgb(sr.ReadLine)
            B_save.BackColor = Color.FromArgb(sr.ReadLine)
            B_alldelete.BackColor = Color.FromArgb(sr.ReadLine)
            ' The ten per-slot delete buttons share one line, while the single buttons above each
            ' have their own.
            B_delete01.BackColor = Color.FromArgb(sr.ReadLine)
            B_delete02.BackColor = B_delete01.BackColor
            B_delete03.BackColor = B_delete01.BackColor
            B_delete04.BackColor = B_delete01.BackColor
            B_delete05.BackColor = B_delete01.BackColor
            B_delete06.BackColor = B_delete01.BackColor
            B_delete07.BackColor = B_delete01.BackColor
            B_delete08.BackColor = B_delete01.BackColor
            B_delete09.BackColor = B_delete01.BackColor
            B_delete10.BackColor = B_delete01.BackColor
            ' The four radix display labels share L_hex's colour, and the four matching copy
            ' buttons share B_copyhex's.
            L_hex.BackColor = Color.FromArgb(sr.ReadLine)
            L_dec.BackColor = L_hex.BackColor
            L_oct.BackColor = L_hex.BackColor
            L_bin.BackColor = L_hex.BackColor
            B_copyhex.BackColor = Color.FromArgb(sr.ReadLine)
            B_copydec.BackColor = B_copyhex.BackColor
            B_copyoct.BackColor = B_copyhex.BackColor
            B_copybin.BackColor = B_copyhex.BackColor
            L_digit.BackColor = Color.FromArgb(sr.ReadLine)
            B_ca.BackColor = Color.FromArgb(sr.ReadLine)
            B_ce.BackColor = Color.FromArgb(sr.ReadLine)
            ' B_back has no line of its own and always matches B_ce.
            B_back.BackColor = B_ce.BackColor
            ' The form's back colour is the last back colour. It has no fore-colour counterpart,
            ' so the fore-colour block below is one line shorter.
            Me.BackColor = Color.FromArgb(sr.ReadLine)
            ' Fore colours follow the back-colour order and grouping exactly, without the form.
            L_main.ForeColor = Color.FromArgb(sr.ReadLine)
            L_main2.ForeColor = L_main.ForeColor
            L_title01.ForeColor = Color.FromArgb(sr.ReadLine)
            L_title02.ForeColor = L_title01.ForeColor
            L_title03.ForeColor = L_title01.ForeColor
            L_title04.ForeColor = L_title01.ForeColor
            L_title05.ForeColor = L_title01.ForeColor
            L_title06.ForeColor = L_title01.ForeColor
            L_title07.ForeColor = L_title01.ForeColor
            L_title08.ForeColor = L_title01.ForeColor
            L_title09.ForeColor = L_title01.ForeColor
            L_title10.ForeColor = L_title01.ForeColor
            B_paste01.ForeColor = Color.FromArgb(sr.ReadLine)
            B_paste02.ForeColor = B_paste01.ForeColor
            B_paste03.ForeColor = B_paste01.ForeColor
            B_paste04.ForeColor = B_paste01.ForeColor
            B_paste05.ForeColor = B_paste01.ForeColor
            B_paste06.ForeColor = B_paste01.ForeColor
            B_paste07.ForeColor = B_paste01.ForeColor
            B_paste08.ForeColor = B_paste01.ForeColor
            B_paste09.ForeColor = B_paste01.ForeColor
            B_paste10.ForeColor = B_paste01.ForeColor
            L_scale01.ForeColor = Color.FromArgb(sr.ReadLine)
            L_scale02.ForeColor = L_scale01.ForeColor
            L_scale03.ForeColor = L_scale01.ForeColor
            L_scale04.ForeColor = L_scale01.ForeColor
            L_scale05.ForeColor = L_scale01.ForeColor
            L_scale06.ForeColor = L_scale01.ForeColor
            L_scale07.ForeColor = L_scale01.ForeColor
            L_scale08.ForeColor = L_scale01.ForeColor
            L_scale09.ForeColor = L_scale01.ForeColor
            L_scale10.ForeColor = L_scale01.ForeColor
            L_value01.ForeColor = Color.FromArgb(sr.ReadLine)
            L_value02.ForeColor = L_value01.ForeColor
            L_value03.ForeColor = L_value01.ForeColor
            L_value04.ForeColor = L_value01.ForeColor
            L_value05.ForeColor = L_value01.ForeColor
            L_value06.ForeColor = L_value01.ForeColor
            L_value07.ForeColor = L_value01.ForeColor
            L_value08.ForeColor = L_value01.ForeColor
            L_value09.ForeColor = L_value01.ForeColor
            L_value10.ForeColor = L_value01.ForeColor
            B_copy01.ForeColor = Color.FromArgb(sr.ReadLine)
            B_copy02.ForeColor = B_copy01.ForeColor
            B_copy03.ForeColor = B_copy01.ForeColor
            B_copy04.ForeColor = B_copy01.ForeColor
            B_copy05.ForeColor = B_copy01.ForeColor
            B_copy06.ForeColor = B_copy01.ForeColor
            B_copy07.ForeColor = B_copy01.ForeColor
            B_copy08.ForeColor = B_copy01.ForeColor
            B_copy09.ForeColor = B_copy01.ForeColor
            B_copy10.ForeColor = B_copy01.ForeColor
            ' Same selected-then-unselected pair as the back colours, kept in baseforecoloron and
            ' baseforecoloroff.
            Select Case numbase
                Case 16
                    B_hex.ForeColor = Color.FromArgb(sr.ReadLine)
                    baseforecoloron = B_hex.ForeColor
                    B_dec.ForeColor = Color.FromArgb(sr.ReadLine)
                    baseforecoloroff = B_dec.ForeColor
                    B_oct.ForeColor = B_dec.ForeColor
                    B_bin.ForeColor = B_dec.ForeColor
                Case 10
                    B_dec.ForeColor = Color.FromArgb(sr.ReadLine)
                    baseforecoloron = B_dec.ForeColor
                    B_hex.ForeColor = Color.FromArgb(sr.ReadLine)
                    baseforecoloroff = B_hex.ForeColor
                    B_oct.ForeColor = B_hex.ForeColor
                    B_bin.ForeColor = B_hex.ForeColor
                Case 8
                    B_oct.ForeColor = Color.FromArgb(sr.ReadLine)
                    baseforecoloron = B_oct.ForeColor
                    B_hex.ForeColor = Color.FromArgb(sr.ReadLine)
                    baseforecoloroff = B_hex.ForeColor
                    B_dec.ForeColor = B_hex.ForeColor
                    B_bin.ForeColor = B_hex.ForeColor
                Case 2
                    B_bin.ForeColor = Color.FromArgb(sr.ReadLine)
                    baseforecoloron = B_bin.ForeColor
                    B_hex.ForeColor = Color.FromArgb(sr.ReadLine)
                    baseforecoloroff = B_hex.ForeColor
                    B_dec.ForeColor = B_hex.ForeColor
                    B_oct.ForeColor = B_hex.ForeColor
            End Select
            B_numA.ForeColor = Color.FromArgb(sr.ReadLine)
            B_numB.ForeColor = B_numA.ForeColor
            B_numC.ForeColor = B_numA.ForeColor
            B_numD.ForeColor = B_numA.ForeColor
            B_numE.ForeColor = B_numA.ForeColor
            B_numF.ForeColor = B_numA.ForeColor
            B_num0.ForeColor = Color.FromArgb(sr.ReadLine)
            B_num1.ForeColor = B_num0.ForeColor
            B_num2.ForeColor = B_num0.ForeColor
            B_num3.ForeColor = B_num0.ForeColor
            B_num4.ForeColor = B_num0.ForeColor
            B_num5.ForeColor = B_num0.ForeColor
            B_num6.ForeColor = B_num0.ForeColor
            B_num7.ForeColor = B_num0.ForeColor
            B_num8.ForeColor = B_num0.ForeColor
            B_num9.ForeColor = B_num0.ForeColor
            B_period.ForeColor = B_num0.ForeColor
            B_add.ForeColor = Color.FromArgb(sr.ReadLine)
            B_subtract.ForeColor = B_add.ForeColor
            B_multiply.ForeColor = B_add.ForeColor
            B_divide.ForeColor = B_add.ForeColor
            B_plusminus.ForeColor = B_add.ForeColor
            B_equale.ForeColor = B_add.ForeColor
            L_sign.ForeColor = Color.FromArgb(sr.ReadLine)
            B_copy.ForeColor = Color.FromArgb(sr.ReadLine)
            B_paste.ForeColor = Color.FromArgb(sr.ReadLine)
            B_load.ForeColor = Color.FromArgb(sr.ReadLine)
            B_save.ForeColor = Color.FromArgb(sr.ReadLine)
            B_alldelete.ForeColor = Color.FromArgb(sr.ReadLine)
            B_delete01.ForeColor = Color.FromArgb(sr.ReadLine)
            B_delete02.ForeColor = B_delete01.ForeColor
            B_delete03.ForeColor = B_delete01.ForeColor
            B_delete04.ForeColor = B_delete01.ForeColor
            B_delete05.ForeColor = B_delete01.ForeColor
            B_delete06.ForeColor = B_delete01.ForeColor
            B_delete07.ForeColor = B_delete01.ForeColor
            B_delete08.ForeColor = B_delete01.ForeColor
            B_delete09.ForeColor = B_delete01.ForeColor
            B_delete10.ForeColor = B_delete01.ForeColor
            L_hex.ForeColor = Color.FromArgb(sr.ReadLine)
            L_dec.ForeColor = L_hex.ForeColor
            L_oct.ForeColor = L_hex.ForeColor
            L_bin.ForeColor = L_hex.ForeColor
            B_copyhex.ForeColor = Color.FromArgb(sr.ReadLine)
            B_copydec.ForeColor = B_copyhex.ForeColor
            B_copyoct.ForeColor = B_copyhex.ForeColor
            B_copybin.ForeColor = B_copyhex.ForeColor
            L_digit.ForeColor = Color.FromArgb(sr.ReadLine)
            B_ca.ForeColor = Color.FromArgb(sr.ReadLine)
            B_ce.ForeColor = Color.FromArgb(sr.ReadLine)
            B_back.ForeColor = B_ce.ForeColor
            ' ReadLine returns Nothing past the end of the file, and Nothing = "True" is False, so
            ' a file that stops early sets the flag False instead of failing. Option Compare Text
            ' would also accept "true".
            If sr.ReadLine = "True" Then
                env_arrange = True
                ' env_arrange chooses which of the two main labels is visible. Both carry the same
                ' colours, so switching between them keeps the scheme.
                L_main.Visible = False
                L_main2.Visible = True
            Else
                env_arrange = False
                L_main.Visible = True
                L_main2.Visible = False
            End If
            If sr.ReadLine = "True" Then
                env_memclear = True
            Else
                env_memclear = False
            End If
            ' env_defbase True starts in hexadecimal, otherwise decimal. evbefen_change16 or
            ' evbefen_change10 runs only after every colour and all four base colour fields are in
            ' place.
            If sr.ReadLine = "True" Then
                env_defbase = True
                evbefen_change16()
            Else
                env_defbase = False
                evbefen_change10()
            End If
            If sr.ReadLine = "True" Then
                env_funckey = True
            Else
                env_funckey = False
            End If
            ' Only a file whose first line names one of these two versions is read for a fifth
            ' flag. For any other version string that line stays unread and env_scale keeps its
            ' previous value.
            If env_version = "Ver3_2_0_0" Or env_version = "Ver3_3_0_0" Then
                If sr.ReadLine = "True" Then
                    env_scale = True
                    ' evbefen_scale runs only for a True flag; False just clears env_scale.
                    evbefen_scale()
                Else
                    env_scale = False
                End If
            End If
        Catch ex As System.IO.FileNotFoundException
        Finally
            ' Closed after a failed read too, so FormClosing can still overwrite the file.
            If sr IsNot Nothing Then sr.Close()
        End Try
    End Sub

    ''' <summary>
    ''' Overwrites pelnera.ini completely. With numbase at 16, 10, 8 or 2 the file has 53 lines:
    ''' the version, 24 back colours including the form's, 23 fore colours and 5 flags. Errors while
    ''' writing are not caught here.
    ''' </summary>
    Private Sub Form1_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' Same relative name as in Form1_Load, so the file goes to the current directory at
        ' closing time. If that differs from the directory at startup, the next Load will not find
        ' the file and keeps the designer colours.
        Dim fileName As String = "pelnera.ini"
        ' Shift JISで書き込む
        Dim sw As System.IO.StreamWriter = New StreamWriter(fileName, False, System.Text.Encoding.GetEncoding(932))
        '環境バージョン（旧バージョンの設定ファイルを判別するために必要）

        sw.WriteLine(apl_version)
        ' ToArgb writes each colour as a signed decimal Int32. A known or system colour such as
        ' SystemColors.Control is saved as its ARGB number at that moment, so after a reload it no
        ' longer follows the system theme.
        sw.WriteLine(L_main.BackColor.ToArgb)
        ' Only the first member of each group is written; Form1_Load copies it to the rest.
        sw.WriteLine(L_title01.BackColor.ToArgb)
        sw.WriteLine(B_paste01.BackColor.ToArgb)
        sw.WriteLine(L_scale01.BackColor.ToArgb)
        sw.WriteLine(L_value01.BackColor.ToArgb)
        sw.WriteLine(B_copy01.BackColor.ToArgb)
        ' The selected base's colour comes first. The second line is B_hex's, or B_dec's when hex
        ' is selected, standing for the unselected buttons.
        Select Case numbase
            Case 16
                sw.WriteLine(B_hex.BackColor.ToArgb)
                sw.WriteLine(B_dec.BackColor.ToArgb)
            Case 10
                sw.WriteLine(B_dec.BackColor.ToArgb)
                sw.WriteLine(B_hex.BackColor.ToArgb)
            Case 8
                sw.WriteLine(B_oct.BackColor.ToArgb)
                sw.WriteLine(B_hex.BackColor.ToArgb)
            Case 2
                sw.WriteLine(B_bin.BackColor.ToArgb)
                sw.WriteLine(B_hex.BackColor.ToArgb)
        End Select
        sw.WriteLine(B_numA.BackColor.ToArgb)
        sw.WriteLine(B_num0.BackColor.ToArgb)
        sw.WriteLine(B_add.BackColor.ToArgb)

        sw.WriteLine(L_sign.BackColor.ToArgb)
        sw.WriteLine(B_copy.BackColor.ToArgb)
        sw.WriteLine(B_paste.BackColor.ToArgb)
        sw.WriteLine(B_load.BackColor.ToArgb)
        sw.WriteLine(B_save.BackColor.ToArgb)
        sw.WriteLine(B_alldelete.BackColor.ToArgb)
        sw.WriteLine(B_delete01.BackColor.ToArgb)
        sw.WriteLine(L_hex.BackColor.ToArgb)
        sw.WriteLine(B_copyhex.BackColor.ToArgb)
        sw.WriteLine(L_digit.BackColor.ToArgb)
        sw.WriteLine(B_ca.BackColor.ToArgb)
        sw.WriteLine(B_ce.BackColor.ToArgb)
        ' The form's back colour ends the back-colour block; Form1_Load expects it just before
        ' L_main's fore colour.
        sw.WriteLine(Me.BackColor.ToArgb)
        ' The fore-colour block has the same order and the same representatives, 23 lines in all.
        sw.WriteLine(L_main.ForeColor.ToArgb)
        sw.WriteLine(L_title01.ForeColor.ToArgb)
        sw.WriteLine(B_paste01.ForeColor.ToArgb)
        sw.WriteLine(L_scale01.ForeColor.ToArgb)
        sw.WriteLine(L_value01.ForeColor.ToArgb)
        sw.WriteLine(B_copy01.ForeColor.ToArgb)
        Select Case numbase
            Case 16
                sw.WriteLine(B_hex.ForeColor.ToArgb)
                sw.WriteLine(B_dec.ForeColor.ToArgb)
            Case 10
                sw.WriteLine(B_dec.ForeColor.ToArgb)
                sw.WriteLine(B_hex.ForeColor.ToArgb)
            Case 8
                sw.WriteLine(B_oct.ForeColor.ToArgb)
                sw.WriteLine(B_hex.ForeColor.ToArgb)
            Case 2
                sw.WriteLine(B_bin.ForeColor.ToArgb)
                sw.WriteLine(B_hex.ForeColor.ToArgb)
        End Select
        sw.WriteLine(B_numA.ForeColor.ToArgb)
        sw.WriteLine(B_num0.ForeColor.ToArgb)
        sw.WriteLine(B_add.ForeColor.ToArgb)
        sw.WriteLine(L_sign.ForeColor.ToArgb)
        sw.WriteLine(B_copy.ForeColor.ToArgb)
        sw.WriteLine(B_paste.ForeColor.ToArgb)
        sw.WriteLine(B_load.ForeColor.ToArgb)
        sw.WriteLine(B_save.ForeColor.ToArgb)
        sw.WriteLine(B_alldelete.ForeColor.ToArgb)
        sw.WriteLine(B_delete01.ForeColor.ToArgb)
        sw.WriteLine(L_hex.ForeColor.ToArgb)
        sw.WriteLine(B_copyhex.ForeColor.ToArgb)
        sw.WriteLine(L_digit.ForeColor.ToArgb)
        sw.WriteLine(B_ca.ForeColor.ToArgb)
        sw.WriteLine(B_ce.ForeColor.ToArgb)
        ' Each Boolean is written as "True" or "False", which is what Form1_Load compares against.
        sw.WriteLine(env_arrange)
        sw.WriteLine(env_memclear)
        sw.WriteLine(env_defbase)
        sw.WriteLine(env_funckey)
        ' env_scale is always written as the fifth flag, even though Form1_Load reads it back only
        ' for the two version names it checks.
        sw.WriteLine(env_scale)
        ' Close flushes the writer's buffered text to the file.
        sw.Close()
    End Sub

    ''' <summary>
    ''' Runs before the focused control sees the key. Returning True marks the key as handled, so
    ''' F10, Shift+F10 and the four arrow keys never get default processing, whether or not an
    ''' action ran. Message 260 is WM_SYSKEYDOWN, which Windows sends for F10 and Shift+F10, and 256
    ''' is WM_KEYDOWN, which Mono sends for them. The actions run only on a key-down message of
    ''' either kind and only while env_funckey is set, and Shift+F10 does nothing while numbase is 2.
    ''' </summary>
    Protected Overrides Function ProcessCmdKey(ByRef msg As Message, ByVal keyData As Keys) As Boolean
        'F10キーの処理を上書き
        If keyData = Keys.F10 Then
            'F10キーが押されたとき
            If (msg.Msg = 256 Or msg.Msg = 260) And env_funckey = True Then
                ' The tenth slot's value text goes through evbefen_cutcomma together with the
                ' tenth slot's scale text. evbefen_get then receives the result and that same
                ' scale text.
                evbefen_get(evbefen_cutcomma(L_value10.Text, L_scale10.Text), L_scale10.Text)
            End If
            'キーの動作を無効にする
            Return True
        End If

        'Shift+F10キーの処理を上書き
        If keyData = (Keys.F10 Or Keys.Shift) Then
            'Shift+F10キーが押されたとき
            '押されたキーが10進数変換発動キーのとき
            If (msg.Msg = 256 Or msg.Msg = 260) And env_funckey = True AndAlso numbase <> 2 Then
                '10進数へ変換
                evbefen_set(10)
            End If
            'キーの動作を無効にする
            Return True
        End If
        'カーソルキーの処理の上書き

        If keyData = Keys.Up Then
            'キーの動作を無効にする
            Return True
        End If
        ' Each arrow key is swallowed with no action, so it neither moves focus between the
        ' buttons nor reaches a control. keyData carries modifier bits, so Shift or Ctrl with an
        ' arrow does not match these tests.
        If keyData = Keys.Down Then
            'キーの動作を無効にする
            Return True
        End If
        If keyData = Keys.Left Then
            'キーの動作を無効にする
            Return True
        End If
        If keyData = Keys.Right Then
            'キーの動作を無効にする
            Return True
        End If

        ' Every other key returns False and so goes on to normal handling. That includes F10 with
        ' Ctrl or Alt, which does not equal either F10 test above.
        Return False
    End Function
    ''' <summary>
    ''' Opens minohelp.htm through the shell with the program associated with .htm files, or with
    ''' xdg-open on Linux. The name is resolved against the current directory.
    ''' </summary>
    Private Sub ヘルプToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ヘルプToolStripMenuItem1.Click
        Try
            ' On Windows a missing file or file association, and on Linux a missing xdg-open, raises
            ' an exception here, which is shown to the user instead of ending the program.
            ' Mono on Linux does not hand a document to the desktop's viewer by itself, so the help
            ' file goes to xdg-open there.
            If Environment.OSVersion.Platform = PlatformID.Unix Then
                ' xdg-open is found through PATH and gets the still relative file name as its
                ' argument.
                System.Diagnostics.Process.Start("xdg-open", "minohelp.htm")
            Else
                ' Given only a document name, Process.Start opens the file through its file
                ' association.
                System.Diagnostics.Process.Start("minohelp.htm")
            End If
        Catch ex As Exception
            ' The Japanese text says the help file could not be loaded. vbCr puts the exception's
            ' own message on the next line.
            MessageBox.Show("ヘルプファイル(minohelp.htm)の読み込みに失敗しました。" & vbCr & ex.Message, "PelneRa Message", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Sub
        End Try


    End Sub

End Class
