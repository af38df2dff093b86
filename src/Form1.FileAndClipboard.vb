' Loads a saved state from a text file into thirty labels, moves the main display value to and
' from the clipboard, and handles the exit, save, load, copy, paste, memory clear and settings
' menu items. Loading reads the file line by line in a fixed order and validates each line through
' evbefen_loadcheck before it reaches its label; any rejection falls into one Catch that calls
' evbefen_allmemclear(False) and shows an error. Pasting filters clipboard text character by
' character against Form1.numbase, writes the result into L_main, updates periodflag and
' before_input, then refreshes through evbefen_basechangedisplay and evbefen_dispdigit. Save,
' load, paste and copy end by returning focus to L_digit.
Option Compare Text
Option Explicit On
Imports System.IO

Partial Public Class Form1
    Inherits System.Windows.Forms.Form

#Region "グローバル変数"

#End Region

#Region "ファイル操作"

#Region "ファイル読み込み"
    ''' <summary>
    ''' Shows an open dialog and, on OK, reads the file as code page 932 text in this order: one
    ''' discarded first line, ten title lines, ten scale lines, then ten value lines, each into its
    ''' label. Cancelling the dialog changes nothing.
    ''' </summary>
    Private Sub evbefen_fload()
        Dim fname As String

        Dim OFD As OpenFileDialog = New OpenFileDialog()
        OFD.Filter = "PelneRa files (*.mnc)|*.mnc|All files (*.*)|*.*"
        ' FilterIndex 1 selects the first pair, "*.mnc", as the default filter, and
        ' RestoreDirectory puts the working directory back after the dialog closes.
        OFD.FilterIndex = 1
        OFD.RestoreDirectory = True

        If OFD.ShowDialog() = DialogResult.OK Then
            Try
                fname = OFD.FileName

                ' The reader is closed before each Error 1. Error 1 raises a run-time error, so
                ' any line that fails evbefen_loadcheck sends control to the Catch below.
                Dim sr As StreamReader = New StreamReader(fname, System.Text.Encoding.GetEncoding(932))
                'Const文字
                sr.ReadLine()

                'タイトル10個
                wk_str1 = sr.ReadLine
                ' Title lines are checked with mode 1 and no scale text; a True result means the
                ' line is rejected.
                If evbefen_loadcheck(wk_str1, 1, "") = True Then
                    sr.Close()
                    Error 1
                Else
                    L_title01.Text = wk_str1
                End If
                wk_str1 = sr.ReadLine
                If evbefen_loadcheck(wk_str1, 1, "") = True Then
                    sr.Close()
                    Error 1
                Else
                    L_title02.Text = wk_str1
                End If
                wk_str1 = sr.ReadLine
                If evbefen_loadcheck(wk_str1, 1, "") = True Then
                    sr.Close()
                    Error 1
                Else
                    L_title03.Text = wk_str1
                End If
                wk_str1 = sr.ReadLine
                If evbefen_loadcheck(wk_str1, 1, "") = True Then
                    sr.Close()
                    Error 1
                Else
                    L_title04.Text = wk_str1
                End If
                wk_str1 = sr.ReadLine
                If evbefen_loadcheck(wk_str1, 1, "") = True Then
                    sr.Close()
                    Error 1
                Else
                    L_title05.Text = wk_str1
                End If
                wk_str1 = sr.ReadLine
                If evbefen_loadcheck(wk_str1, 1, "") = True Then
                    sr.Close()
                    Error 1
                Else
                    L_title06.Text = wk_str1
                End If
                wk_str1 = sr.ReadLine
                If evbefen_loadcheck(wk_str1, 1, "") = True Then
                    sr.Close()
                    Error 1
                Else
                    L_title07.Text = wk_str1
                End If
                wk_str1 = sr.ReadLine
                If evbefen_loadcheck(wk_str1, 1, "") = True Then
                    sr.Close()
                    Error 1
                Else
                    L_title08.Text = wk_str1
                End If
                wk_str1 = sr.ReadLine
                If evbefen_loadcheck(wk_str1, 1, "") = True Then
                    sr.Close()
                    Error 1
                Else
                    L_title09.Text = wk_str1
                End If
                wk_str1 = sr.ReadLine
                If evbefen_loadcheck(wk_str1, 1, "") = True Then
                    sr.Close()
                    Error 1
                Else
                    L_title10.Text = wk_str1
                End If


                '備考10個
                wk_str1 = sr.ReadLine
                ' Scale lines use mode 2. Labels filled from earlier lines keep their new text
                ' when a later line fails, so what the Catch's evbefen_allmemclear(False) does to
                ' them decides the final state.
                If evbefen_loadcheck(wk_str1, 2, "") = True Then
                    sr.Close()
                    Error 1
                Else
                    L_scale01.Text = wk_str1
                End If
                wk_str1 = sr.ReadLine
                If evbefen_loadcheck(wk_str1, 2, "") = True Then
                    sr.Close()
                    Error 1
                Else
                    L_scale02.Text = wk_str1
                End If
                wk_str1 = sr.ReadLine
                If evbefen_loadcheck(wk_str1, 2, "") = True Then
                    sr.Close()
                    Error 1
                Else
                    L_scale03.Text = wk_str1
                End If
                wk_str1 = sr.ReadLine
                If evbefen_loadcheck(wk_str1, 2, "") = True Then
                    sr.Close()
                    Error 1
                Else
                    L_scale04.Text = wk_str1
                End If
                wk_str1 = sr.ReadLine
                If evbefen_loadcheck(wk_str1, 2, "") = True Then
                    sr.Close()
                    Error 1
                Else
                    L_scale05.Text = wk_str1
                End If
                wk_str1 = sr.ReadLine
                If evbefen_loadcheck(wk_str1, 2, "") = True Then
                    sr.Close()
                    Error 1
                Else
                    L_scale06.Text = wk_str1
                End If
                wk_str1 = sr.ReadLine
                If evbefen_loadcheck(wk_str1, 2, "") = True Then
                    sr.Close()
                    Error 1
                Else
                    L_scale07.Text = wk_str1
                End If
                wk_str1 = sr.ReadLine
                If evbefen_loadcheck(wk_str1, 2, "") = True Then
                    sr.Close()
                    Error 1
                Else
                    L_scale08.Text = wk_str1
                End If
                wk_str1 = sr.ReadLine
                If evbefen_loadcheck(wk_str1, 2, "") = True Then
                    sr.Close()
                    Error 1
                Else
                    L_scale09.Text = wk_str1
                End If
                wk_str1 = sr.ReadLine
                If evbefen_loadcheck(wk_str1, 2, "") = True Then
                    sr.Close()
                    Error 1
                Else
                    L_scale10.Text = wk_str1
                End If

                '値10個
                wk_str1 = sr.ReadLine
                If evbefen_loadcheck(wk_str1, 3, L_scale01.Text) = True Then
                    sr.Close()
                    Error 1
                Else
                    L_value01.Text = wk_str1
                End If
                wk_str1 = sr.ReadLine
                If evbefen_loadcheck(wk_str1, 3, L_scale02.Text) = True Then
                    sr.Close()
                    Error 1
                Else
                    L_value02.Text = wk_str1
                End If
                wk_str1 = sr.ReadLine
                If evbefen_loadcheck(wk_str1, 3, L_scale03.Text) = True Then
                    sr.Close()
                    Error 1
                Else
                    L_value03.Text = wk_str1
                End If
                wk_str1 = sr.ReadLine
                If evbefen_loadcheck(wk_str1, 3, L_scale04.Text) = True Then
                    sr.Close()
                    Error 1
                Else
                    L_value04.Text = wk_str1
                End If
                wk_str1 = sr.ReadLine
                If evbefen_loadcheck(wk_str1, 3, L_scale05.Text) = True Then
                    sr.Close()
                    Error 1
                Else
                    L_value05.Text = wk_str1
                End If
                wk_str1 = sr.ReadLine
                If evbefen_loadcheck(wk_str1, 3, L_scale06.Text) = True Then
                    sr.Close()
                    Error 1
                Else
                    L_value06.Text = wk_str1
                End If
                wk_str1 = sr.ReadLine
                If evbefen_loadcheck(wk_str1, 3, L_scale07.Text) = True Then
                    sr.Close()
                    Error 1
                Else
                    L_value07.Text = wk_str1
                End If
                wk_str1 = sr.ReadLine
                If evbefen_loadcheck(wk_str1, 3, L_scale08.Text) = True Then
                    sr.Close()
                    Error 1
                Else
                    L_value08.Text = wk_str1
                End If
                wk_str1 = sr.ReadLine
                If evbefen_loadcheck(wk_str1, 3, L_scale09.Text) = True Then
                    sr.Close()
                    Error 1
                Else
                    L_value09.Text = wk_str1
                End If
                wk_str1 = sr.ReadLine
                If evbefen_loadcheck(wk_str1, 3, L_scale10.Text) = True Then
                    sr.Close()
                    Error 1
                Else
                    L_value10.Text = wk_str1
                End If

                ' Reached only when all thirty lines pass.
                sr.Close()
            Catch ex As Exception
                ' Any exception lands here, whether from opening or decoding the file or from
                ' Error 1, and ex.Message is shown between the fixed lines of the message.
                evbefen_allmemclear(False)
                MessageBox.Show("ファイルの読み込みに失敗しました。" & vbCr & ex.Message & vbCr & "ファイルのデータが壊れている可能性もあります。", "PelneRa Message", MessageBoxButtons.OK, MessageBoxIcon.Error)
            End Try
        End If
    End Sub
#End Region

#Region "終了"
    Private Sub 終了ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 終了ToolStripMenuItem.Click
        ' Application.Exit closes all forms of the application's message loop.
        Application.Exit()
    End Sub
#End Region

#Region "保存"
    Private Sub 保存ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 保存ToolStripMenuItem.Click
        evbefen_fsave()
        L_digit.Focus()
    End Sub
#End Region

#Region "読み込み"
    Private Sub 読み込みToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 読み込みToolStripMenuItem.Click
        evbefen_fload()
        L_digit.Focus()
    End Sub
#End Region

#End Region

#Region "編集メニュー"

#Region "コピー"
    Private Sub コピーToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles コピーToolStripMenuItem.Click
        evbefen_copy()
    End Sub
#End Region

#Region "貼り付け"
    Private Sub 貼り付けToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 貼り付けToolStripMenuItem.Click
        evbefen_paste()
    End Sub
#End Region

#Region "メモリ初期化"
    Private Sub メモリ初期化ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles メモリ初期化ToolStripMenuItem.Click
        ' The menu passes True to evbefen_allmemclear, while a failed load passes False.
        evbefen_allmemclear(True)
    End Sub
#End Region

#End Region

#Region "貼り付け"
    ''' <summary>
    ''' Replaces L_main with a number filtered from clipboard text. Each character is tested alone,
    ''' and characters not valid for Form1.numbase are dropped rather than rejected, so "1x2" in
    ''' base 10 gives "12". wk_str1 to wk_str3 are form-level fields, so their values persist after
    ''' this method returns.
    ''' </summary>
    Private Sub evbefen_paste()
        Dim pastlen As Integer
        ' tagetpoint indexes the clipboard text; digitpoint counts kept characters, including a
        ' period; digited records whether any digit was kept; periodinput and minusflag allow each
        ' of those signs only once.
        Dim tagetpoint As Integer = 0
        Dim digitpoint As Integer = 0
        Dim digited As Boolean = False
        Dim periodinput As Boolean = False
        Dim minusflag As Boolean = False

        'ペースト
        If My.Computer.Clipboard.ContainsText(TextDataFormat.Text) = True Then
            'クリップボードがテキストかどうか
            wk_str3 = ""
            wk_str1 = My.Computer.Clipboard.GetText()
            pastlen = wk_str1.Length()

            Do Until tagetpoint >= pastlen
                wk_str2 = wk_str1.Substring(tagetpoint, 1)

                ' StrComp with Binary makes each test case-sensitive despite Option Compare Text,
                ' which is why the hex letters test both cases and always append the uppercase
                ' form. "1" is valid in every base; the thresholds below admit 2 to 7 from base 8,
                ' 8 and 9 from base 10, and A to F from base 16.
                If StrComp(wk_str2, "1", CompareMethod.Binary) = 0 Then
                    wk_str3 = wk_str3 & wk_str2
                    digited = True
                    digitpoint = digitpoint + 1
                ElseIf StrComp(wk_str2, "2", CompareMethod.Binary) = 0 And Form1.numbase >= 8 Then
                    wk_str3 = wk_str3 & wk_str2
                    digited = True
                    digitpoint = digitpoint + 1
                ElseIf StrComp(wk_str2, "3", CompareMethod.Binary) = 0 And Form1.numbase >= 8 Then
                    wk_str3 = wk_str3 & wk_str2
                    digited = True
                    digitpoint = digitpoint + 1
                ElseIf StrComp(wk_str2, "4", CompareMethod.Binary) = 0 And Form1.numbase >= 8 Then
                    wk_str3 = wk_str3 & wk_str2
                    digited = True
                    digitpoint = digitpoint + 1
                ElseIf StrComp(wk_str2, "5", CompareMethod.Binary) = 0 And Form1.numbase >= 8 Then
                    wk_str3 = wk_str3 & wk_str2
                    digited = True
                    digitpoint = digitpoint + 1
                ElseIf StrComp(wk_str2, "6", CompareMethod.Binary) = 0 And Form1.numbase >= 8 Then
                    wk_str3 = wk_str3 & wk_str2
                    digited = True
                    digitpoint = digitpoint + 1
                ElseIf StrComp(wk_str2, "7", CompareMethod.Binary) = 0 And Form1.numbase >= 8 Then
                    wk_str3 = wk_str3 & wk_str2
                    digited = True
                    digitpoint = digitpoint + 1
                ElseIf StrComp(wk_str2, "8", CompareMethod.Binary) = 0 And Form1.numbase >= 10 Then
                    wk_str3 = wk_str3 & wk_str2
                    digited = True
                    digitpoint = digitpoint + 1
                ElseIf StrComp(wk_str2, "9", CompareMethod.Binary) = 0 And Form1.numbase >= 10 Then
                    wk_str3 = wk_str3 & wk_str2
                    digited = True
                    digitpoint = digitpoint + 1
                ElseIf StrComp(wk_str2, "0", CompareMethod.Binary) = 0 And digitpoint <> 0 Then
                    wk_str3 = wk_str3 & wk_str2
                    digited = True
                    digitpoint = digitpoint + 1
                ElseIf (StrComp(wk_str2, "A", CompareMethod.Binary) = 0 Or StrComp(wk_str2, "a", CompareMethod.Binary) = 0) And Form1.numbase >= 16 Then
                    wk_str3 = wk_str3 & "A"
                    digited = True
                    digitpoint = digitpoint + 1
                ElseIf (StrComp(wk_str2, "B", CompareMethod.Binary) = 0 Or StrComp(wk_str2, "b", CompareMethod.Binary) = 0) And Form1.numbase >= 16 Then
                    wk_str3 = wk_str3 & "B"
                    digited = True
                    digitpoint = digitpoint + 1
                ElseIf (StrComp(wk_str2, "C", CompareMethod.Binary) = 0 Or StrComp(wk_str2, "c", CompareMethod.Binary) = 0) And Form1.numbase >= 16 Then
                    wk_str3 = wk_str3 & "C"
                    digited = True
                    digitpoint = digitpoint + 1
                ElseIf (StrComp(wk_str2, "D", CompareMethod.Binary) = 0 Or StrComp(wk_str2, "d", CompareMethod.Binary) = 0) And Form1.numbase >= 16 Then
                    wk_str3 = wk_str3 & "D"
                    digited = True
                    digitpoint = digitpoint + 1
                ElseIf (StrComp(wk_str2, "E", CompareMethod.Binary) = 0 Or StrComp(wk_str2, "e", CompareMethod.Binary) = 0) And Form1.numbase >= 16 Then
                    wk_str3 = wk_str3 & "E"
                    digited = True
                    digitpoint = digitpoint + 1
                ElseIf (StrComp(wk_str2, "F", CompareMethod.Binary) = 0 Or StrComp(wk_str2, "f", CompareMethod.Binary) = 0) And Form1.numbase >= 16 Then
                    wk_str3 = wk_str3 & "F"
                    digited = True
                    digitpoint = digitpoint + 1
                ElseIf StrComp(wk_str2, ".", CompareMethod.Binary) = 0 And Form1.numbase = 10 And periodinput = False Then
                    If digitpoint = 0 Then
                        wk_str3 = wk_str3 & "0."
                        digited = True
                        digitpoint = digitpoint + 1
                    Else
                        wk_str3 = wk_str3 & wk_str2
                        digited = True
                        digitpoint = digitpoint + 1
                    End If
                    periodinput = True
                ElseIf digited = False And StrComp(wk_str2, "-", CompareMethod.Binary) = 0 And Form1.numbase = 10 And minusflag = False Then
                    '10進数で、かつ数字入力ない状態でマイナスなら
                    wk_str3 = wk_str3 & wk_str2
                    ' A minus is kept only in base 10, only before any digit or period, and only
                    ' once; it does not count toward digitpoint. Trace: "-00.5x3" gives "-", skips
                    ' both zeros, writes "0." for the period, then "5", drops "x", and ends as
                    ' "-0.53".
                    minusflag = True
                End If
                tagetpoint = tagetpoint + 1
                ' Scanning stops once digitpoint reaches the limit for the base: 16 in hex, 19 in
                ' decimal, 21 in octal, 64 in binary. The rest of the clipboard text is ignored.
                If (Form1.numbase = 16 And digitpoint >= 16) Or (Form1.numbase = 10 And digitpoint >= 19) Or (Form1.numbase = 8 And digitpoint >= 21) Or (Form1.numbase = 2 And digitpoint >= 64) Then
                    ' In octal, a 21-digit string that starts with "1" does not stop here, so one
                    ' more digit is accepted; at 22 digits the test digitpoint = 21 fails and the
                    ' loop exits.
                    If Not (Form1.numbase = 8 And wk_str3.StartsWith("1") And digitpoint = 21) Then
                        Exit Do
                    End If
                End If
            Loop
            ' Empty text, text of zeros only, or text holding only a minus becomes "0".
            If wk_str3 = "" Or digited = False Then
                wk_str3 = "0"
            End If
            ' periodflag is False for non-decimal bases and for a trailing period, and True only
            ' when a period has something after it.
            If Form1.numbase <> 10 Then
                periodflag = False
            ElseIf wk_str3.EndsWith(".") Then
                periodflag = False
            Else
                ' digitpoint is reused here as the period's index. "-0.53" gives 2, so periodflag
                ' is True; "13" gives -1, so "." is appended to make "13." with periodflag False.
                ' A leading period was already turned into "0.", so the index is never 0.
                digitpoint = wk_str3.IndexOf(".")
                If digitpoint > 0 Then
                    periodflag = True
                Else '-1ならピリオドなし
                    periodflag = False
                    wk_str3 = wk_str3 & "." '13.の様な状態か0.

                End If
            End If

            ' Every listed state moves to 1. State 2 first saves the current L_main text into
            ' data_first before it is overwritten. State 6, after CE mid-calculation, keeps
            ' data_first. A value outside 0 to 6 leaves before_input as it was.
            Select Case before_input
                Case 0
                    before_input = 1
                Case 1
                    before_input = 1
                Case 2
                    data_first = L_main.Text
                    before_input = 1
                Case 3
                    before_input = 1
                Case 4
                    before_input = 1
                Case 5
                    before_input = 1
                Case 6
                    before_input = 1
            End Select

            ' The filtered text replaces L_main only when the clipboard held text.
            L_main.Text = wk_str3
        End If
        ' Runs even when the clipboard held no text, refreshing the displays from the unchanged
        ' L_main.
        evbefen_basechangedisplay(L_main.Text)
        evbefen_dispdigit()

        L_digit.Focus()
    End Sub
#End Region

#Region "コピー"
    ''' <summary>
    ''' Copies L_main to the clipboard. A text that ends with a period is cut at its first period,
    ''' so "13." is copied as "13", while "-0.53" is copied whole.
    ''' </summary>
    Private Sub evbefen_copy()
        If L_main.Text.EndsWith(".") Then
            Dim pasttagetpoint As Integer = L_main.Text.IndexOf(".")
            wk_str1 = L_main.Text.Substring(0, pasttagetpoint)
            Clipboard.SetDataObject(wk_str1)
        Else
            Clipboard.SetDataObject(L_main.Text)
        End If

        L_digit.Focus()
    End Sub
#End Region

#Region "環境設定"
    Private Sub カスタマイズToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles カスタマイズToolStripMenuItem.Click
        ' ShowDialog blocks until Dialog2 closes, so env_arrange is read only afterwards. When it
        ' is True, L_main2 is shown and L_main hidden, otherwise the reverse, so exactly one of
        ' the two is visible.
        Dialog2.ShowDialog()
        If env_arrange = True Then
            'ワードタイトルの変更と配置
            L_main.Visible = False
            L_main2.Visible = True
        Else
            L_main.Visible = True
            L_main2.Visible = False
        End If
        ' The scale and digit displays are refreshed after every settings dialog, whether or not
        ' anything changed.
        evbefen_scale()
        evbefen_dispdigit()
    End Sub
#End Region

#Region "変数"

#End Region

End Class
