Option Strict Off
Option Explicit On
''' <summary>
''' メモリスロットのコメント入力ダイアログ。Form1 が T_title に現在のコメントを、num にスロット番号
''' 1 から 10 を入れてから開く。OK でそのスロットのタイトルへ書き戻し、キャンセルでは何も変えない。
''' </summary>
Public Class Dialog1
    'コメントを書き戻すスロット番号(1-10)
    Public num As Integer

    '[OK]
    Private Sub OK_Button_Click( _
    ByVal sender As System.Object, _
    ByVal e As System.EventArgs) Handles OK_Button.Click
        ' Form1 here is the form's default instance, so the title goes to that instance's label
        ' for slot num. A num outside 1 to 10 matches no case, and the dialog closes without
        ' writing anything.
        With Form1
            Select Case num
                Case 1
                    .L_title01.Text = T_title.Text
                Case 2
                    .L_title02.Text = T_title.Text
                Case 3
                    .L_title03.Text = T_title.Text
                Case 4
                    .L_title04.Text = T_title.Text
                Case 5
                    .L_title05.Text = T_title.Text
                Case 6
                    .L_title06.Text = T_title.Text
                Case 7
                    .L_title07.Text = T_title.Text
                Case 8
                    .L_title08.Text = T_title.Text
                Case 9
                    .L_title09.Text = T_title.Text
                Case 10
                    .L_title10.Text = T_title.Text
            End Select
        End With
        ' Closing a dialog shown with ShowDialog hides it rather than disposing it, so the same
        ' default instance and its fields are reused the next time Form1 opens it.
        Me.Close()
    End Sub

    '[キャンセル]
    Private Sub Cancel_Button_Click( _
    ByVal sender As System.Object, _
    ByVal e As System.EventArgs) Handles Cancel_Button.Click
        ' Cancel leaves every title as it was.
        Me.Close()
    End Sub

End Class
