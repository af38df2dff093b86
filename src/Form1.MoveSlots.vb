' Nine click handlers let the user reorder rows of three labels (title, scale and value) by
' swapping the texts of slot n with those of slot n+1, where button n handles slots n and n+1.
' Each handler exchanges the three Text pairs through one temporary string and then hands focus
' back to L_digit. Only the texts move; the label controls stay where they are. Chaining clicks
' carries a row further, e.g. B_move01 then B_move02 moves slot 01's contents to slot 03.
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    'スケール１移動をクリック
    Private Sub B_move01_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles B_move01.Click
        ' dom holds one label's text while its partner's text is copied over it; without it the
        ' first assignment would lose the original text.
        Dim dom As String

        'ラベルの入れ替え
        dom = L_title01.Text
        ' All three pairs are swapped, so a slot's title, scale and value stay together; leaving
        ' one pair out would mix two rows.
        L_title01.Text = L_title02.Text
        L_title02.Text = dom
        dom = L_scale01.Text
        L_scale01.Text = L_scale02.Text
        L_scale02.Text = dom
        dom = L_value01.Text
        ' Example: if slot 01 shows value "5" and slot 02 shows "12", after the click slot 01
        ' shows "12" and slot 02 shows "5"; a second click restores them.
        L_value01.Text = L_value02.Text
        L_value02.Text = dom

        'デジットに継続入力信号を送る
        L_digit.Focus()
    End Sub

    'スケール２移動をクリック
    Private Sub B_move02_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles B_move02.Click
        ' Same three swaps as B_move01, shifted to slots 02 and 03.
        Dim dom As String

        'ラベルの入れ替え
        dom = L_title02.Text
        L_title02.Text = L_title03.Text
        L_title03.Text = dom
        dom = L_scale02.Text
        L_scale02.Text = L_scale03.Text
        L_scale03.Text = dom
        dom = L_value02.Text
        L_value02.Text = L_value03.Text
        L_value03.Text = dom

        'デジットに継続入力信号を送る
        L_digit.Focus()
    End Sub

    'スケール３移動をクリック
    Private Sub B_move03_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles B_move03.Click
        ' Slot 03 can move up with B_move02 or down with B_move03, so each middle slot is
        ' reachable from both sides.
        Dim dom As String

        'ラベルの入れ替え
        dom = L_title03.Text
        L_title03.Text = L_title04.Text
        L_title04.Text = dom
        dom = L_scale03.Text
        L_scale03.Text = L_scale04.Text
        L_scale04.Text = dom
        dom = L_value03.Text
        L_value03.Text = L_value04.Text
        L_value04.Text = dom

        'デジットに継続入力信号を送る
        L_digit.Focus()
    End Sub

    'スケール４移動をクリック
    Private Sub B_move04_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles B_move04.Click
        ' dom is reused for each pair, so the order matters: each assignment from dom must come
        ' before dom is reloaded.
        Dim dom As String

        'ラベルの入れ替え
        dom = L_title04.Text
        L_title04.Text = L_title05.Text
        L_title05.Text = dom
        dom = L_scale04.Text
        L_scale04.Text = L_scale05.Text
        L_scale05.Text = dom
        dom = L_value04.Text
        L_value04.Text = L_value05.Text
        L_value05.Text = dom

        'デジットに継続入力信号を送る
        L_digit.Focus()
    End Sub

    'スケール５移動をクリック
    Private Sub B_move05_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles B_move05.Click
        ' Slots 05 and 06 follow the same title, scale, value order as every other handler.
        Dim dom As String

        'ラベルの入れ替え
        dom = L_title05.Text
        L_title05.Text = L_title06.Text
        L_title06.Text = dom
        dom = L_scale05.Text
        L_scale05.Text = L_scale06.Text
        L_scale06.Text = dom
        dom = L_value05.Text
        L_value05.Text = L_value06.Text
        L_value06.Text = dom

        'デジットに継続入力信号を送る
        L_digit.Focus()
    End Sub

    'スケール６移動をクリック
    Private Sub B_move06_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles B_move06.Click
        Dim dom As String

        'ラベルの入れ替え
        dom = L_title06.Text
        L_title06.Text = L_title07.Text
        L_title07.Text = dom
        dom = L_scale06.Text
        L_scale06.Text = L_scale07.Text
        L_scale07.Text = dom
        dom = L_value06.Text
        L_value06.Text = L_value07.Text
        L_value07.Text = dom

        'デジットに継続入力信号を送る
        L_digit.Focus()
    End Sub

    'スケール７移動をクリック
    Private Sub B_move07_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles B_move07.Click
        ' Slots 07 and 08 are exchanged here; no check is made on the texts, so empty labels swap
        ' like any other.
        Dim dom As String

        'ラベルの入れ替え
        dom = L_title07.Text
        L_title07.Text = L_title08.Text
        L_title08.Text = dom
        dom = L_scale07.Text
        L_scale07.Text = L_scale08.Text
        L_scale08.Text = dom
        dom = L_value07.Text
        L_value07.Text = L_value08.Text
        L_value08.Text = dom

        'デジットに継続入力信号を送る
        L_digit.Focus()
    End Sub

    'スケール８移動をクリック
    Private Sub B_move08_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles B_move08.Click
        Dim dom As String

        'ラベルの入れ替え
        dom = L_title08.Text
        L_title08.Text = L_title09.Text
        L_title09.Text = dom
        dom = L_scale08.Text
        L_scale08.Text = L_scale09.Text
        L_scale09.Text = dom
        dom = L_value08.Text
        L_value08.Text = L_value09.Text
        L_value09.Text = dom

        'デジットに継続入力信号を送る
        L_digit.Focus()
    End Sub

    'スケール９移動をクリック
    Private Sub B_move09_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles B_move09.Click
        Dim dom As String

        'ラベルの入れ替え
        dom = L_title09.Text
        ' Slot 10 appears in these handlers only as the second of a pair, so its contents reach
        ' other slots through this button.
        L_title09.Text = L_title10.Text
        L_title10.Text = dom
        dom = L_scale09.Text
        L_scale09.Text = L_scale10.Text
        L_scale10.Text = dom
        ' Values move as plain text, so nothing is parsed or rounded during the swap.
        dom = L_value09.Text
        L_value09.Text = L_value10.Text
        L_value10.Text = dom

        'デジットに継続入力信号を送る
        L_digit.Focus()
    End Sub

End Class
