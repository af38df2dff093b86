' Declares the designer half of Form1, a calculator window: digit buttons 0–9 and A–F, operator
' and radix buttons, copy and paste buttons, ten numbered slots of copy, paste, delete, title,
' value and scale controls, and a menu bar. Dispose frees the designer's component container
' before handing off to the base form. The class-level working fields at the end are per-instance
' state that event handlers in other partial parts of Form1 can share. Option Compare Text makes
' the = and Like string comparisons in this file alone case-insensitive.
Option Compare Text

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Try/Finally makes MyBase.Dispose run even when disposing the component container throws,
        ' so the form's handle and child controls are still released.
        Try
            ' disposing is False when the call comes from the finalizer, where other managed
            ' objects must not be touched. components stays Nothing if the designer never created
            ' a container, so the check avoids a NullReferenceException.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' The base Form disposes its child controls and window handle, so the button and label
            ' fields below need no separate Dispose calls.
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Windows フォーム デザイナで必要です。
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Each Friend WithEvents field lets handler methods bind with a Handles clause. Assigning a
    ''' new control to the field moves those handlers to the new instance.
    ''' </summary>
    Friend WithEvents B_num0 As System.Windows.Forms.Button
    Friend WithEvents B_back As System.Windows.Forms.Button
    ''' <summary>
    ''' B_hex, B_dec, B_oct and B_bin share their suffixes with the display labels L_hex, L_dec,
    ''' L_oct and L_bin declared further down.
    ''' </summary>
    Friend WithEvents B_hex As System.Windows.Forms.Button
    Friend WithEvents B_num1 As System.Windows.Forms.Button
    Friend WithEvents B_num2 As System.Windows.Forms.Button
    Friend WithEvents B_num3 As System.Windows.Forms.Button
    Friend WithEvents B_num4 As System.Windows.Forms.Button
    Friend WithEvents B_num5 As System.Windows.Forms.Button
    Friend WithEvents B_num6 As System.Windows.Forms.Button
    Friend WithEvents B_num7 As System.Windows.Forms.Button
    Friend WithEvents B_num8 As System.Windows.Forms.Button
    Friend WithEvents B_num9 As System.Windows.Forms.Button
    ''' <summary>
    ''' B_numA through B_numF complete the sixteen digit buttons. The class comment maps these six
    ''' to 10–15, and the period to 16, when the dec suffix is active.
    ''' </summary>
    Friend WithEvents B_numA As System.Windows.Forms.Button
    Friend WithEvents B_numB As System.Windows.Forms.Button
    Friend WithEvents B_numC As System.Windows.Forms.Button
    Friend WithEvents B_numD As System.Windows.Forms.Button
    Friend WithEvents B_numE As System.Windows.Forms.Button
    Friend WithEvents B_numF As System.Windows.Forms.Button
    Friend WithEvents B_ce As System.Windows.Forms.Button
    Friend WithEvents B_ca As System.Windows.Forms.Button
    Friend WithEvents B_period As System.Windows.Forms.Button
    Friend WithEvents B_add As System.Windows.Forms.Button
    Friend WithEvents B_equale As System.Windows.Forms.Button
    Friend WithEvents B_dec As System.Windows.Forms.Button
    Friend WithEvents B_oct As System.Windows.Forms.Button
    Friend WithEvents B_bin As System.Windows.Forms.Button
    Friend WithEvents B_divide As System.Windows.Forms.Button
    Friend WithEvents B_multiply As System.Windows.Forms.Button
    Friend WithEvents B_subtract As System.Windows.Forms.Button
    Friend WithEvents B_plusminus As System.Windows.Forms.Button
    ''' <summary>
    ''' B_copy and B_paste carry no suffix and stand apart from the radix-specific copy buttons that
    ''' follow and from the numbered slot buttons.
    ''' </summary>
    Friend WithEvents B_copy As System.Windows.Forms.Button
    Friend WithEvents B_paste As System.Windows.Forms.Button
    Friend WithEvents B_copyhex As System.Windows.Forms.Button
    Friend WithEvents B_copydec As System.Windows.Forms.Button
    Friend WithEvents B_copyoct As System.Windows.Forms.Button
    Friend WithEvents B_copybin As System.Windows.Forms.Button
    ''' <summary>
    ''' The numbered suffixes 01 to 10 form parallel sets (copy, paste, delete, value, title and
    ''' scale), so adding or removing a slot means changing each set together.
    ''' </summary>
    Friend WithEvents B_copy01 As System.Windows.Forms.Button
    Friend WithEvents B_copy02 As System.Windows.Forms.Button
    Friend WithEvents B_copy03 As System.Windows.Forms.Button
    Friend WithEvents B_copy04 As System.Windows.Forms.Button
    Friend WithEvents B_copy05 As System.Windows.Forms.Button
    Friend WithEvents B_copy06 As System.Windows.Forms.Button
    Friend WithEvents B_copy07 As System.Windows.Forms.Button
    Friend WithEvents B_copy08 As System.Windows.Forms.Button
    Friend WithEvents B_copy09 As System.Windows.Forms.Button
    Friend WithEvents B_copy10 As System.Windows.Forms.Button
    Friend WithEvents B_paste01 As System.Windows.Forms.Button
    Friend WithEvents B_paste02 As System.Windows.Forms.Button
    Friend WithEvents B_paste03 As System.Windows.Forms.Button
    Friend WithEvents B_paste04 As System.Windows.Forms.Button
    Friend WithEvents B_paste05 As System.Windows.Forms.Button
    Friend WithEvents B_paste06 As System.Windows.Forms.Button
    Friend WithEvents B_paste07 As System.Windows.Forms.Button
    Friend WithEvents B_paste08 As System.Windows.Forms.Button
    Friend WithEvents B_paste09 As System.Windows.Forms.Button
    Friend WithEvents B_paste10 As System.Windows.Forms.Button
    Friend WithEvents B_load As System.Windows.Forms.Button
    Friend WithEvents B_save As System.Windows.Forms.Button
    ''' <summary>
    ''' The menu item fields keep their Japanese captions as identifiers, which VB allows. Renaming
    ''' one must also update any Handles clause that names it.
    ''' </summary>
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents ファイルToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 読み込みToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 保存ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 終了ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 編集EToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents コピーToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 貼り付けToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents メモリ初期化ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 設定ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents カスタマイズToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ヘルプToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents バージョン情報ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    ''' <summary>
    ''' B_delete03 is declared before B_delete02. Field declaration order has no effect on how the
    ''' controls behave.
    ''' </summary>
    Friend WithEvents B_delete01 As System.Windows.Forms.Button
    Friend WithEvents B_delete03 As System.Windows.Forms.Button
    Friend WithEvents B_delete02 As System.Windows.Forms.Button
    Friend WithEvents B_delete04 As System.Windows.Forms.Button
    Friend WithEvents B_delete05 As System.Windows.Forms.Button
    Friend WithEvents B_delete06 As System.Windows.Forms.Button
    Friend WithEvents B_delete07 As System.Windows.Forms.Button
    Friend WithEvents B_delete08 As System.Windows.Forms.Button
    Friend WithEvents B_delete09 As System.Windows.Forms.Button
    Friend WithEvents B_delete10 As System.Windows.Forms.Button
    ''' <summary>
    ''' B_alldelete has no number and sits outside the ten-slot sets.
    ''' </summary>
    Friend WithEvents B_alldelete As System.Windows.Forms.Button
    ''' <summary>
    ''' L_main, L_sign and L_digit, together with L_main2 below, are the only labels outside the
    ''' radix and numbered-slot groups.
    ''' </summary>
    Friend WithEvents L_main As System.Windows.Forms.Label
    Friend WithEvents L_sign As System.Windows.Forms.Label
    Friend WithEvents L_digit As System.Windows.Forms.Label
    Friend WithEvents L_bin As System.Windows.Forms.Label
    Friend WithEvents L_oct As System.Windows.Forms.Label
    Friend WithEvents L_dec As System.Windows.Forms.Label
    Friend WithEvents L_hex As System.Windows.Forms.Label
    Friend WithEvents L_value01 As System.Windows.Forms.Label
    Friend WithEvents L_value02 As System.Windows.Forms.Label
    Friend WithEvents L_value03 As System.Windows.Forms.Label
    Friend WithEvents L_value04 As System.Windows.Forms.Label
    Friend WithEvents L_value05 As System.Windows.Forms.Label
    Friend WithEvents L_value06 As System.Windows.Forms.Label
    Friend WithEvents L_value07 As System.Windows.Forms.Label
    Friend WithEvents L_value08 As System.Windows.Forms.Label
    Friend WithEvents L_value09 As System.Windows.Forms.Label
    Friend WithEvents L_value10 As System.Windows.Forms.Label
    Friend WithEvents L_title01 As System.Windows.Forms.Label
    Friend WithEvents L_title02 As System.Windows.Forms.Label
    Friend WithEvents L_title03 As System.Windows.Forms.Label
    Friend WithEvents L_title04 As System.Windows.Forms.Label
    Friend WithEvents L_title05 As System.Windows.Forms.Label
    Friend WithEvents L_title06 As System.Windows.Forms.Label
    Friend WithEvents L_title07 As System.Windows.Forms.Label
    Friend WithEvents L_title08 As System.Windows.Forms.Label
    Friend WithEvents L_title09 As System.Windows.Forms.Label
    Friend WithEvents L_title10 As System.Windows.Forms.Label
    Friend WithEvents L_scale01 As System.Windows.Forms.Label
    Friend WithEvents L_scale02 As System.Windows.Forms.Label
    Friend WithEvents L_scale03 As System.Windows.Forms.Label
    Friend WithEvents L_scale04 As System.Windows.Forms.Label
    Friend WithEvents L_scale05 As System.Windows.Forms.Label
    Friend WithEvents L_scale06 As System.Windows.Forms.Label
    Friend WithEvents L_scale07 As System.Windows.Forms.Label
    Friend WithEvents L_scale08 As System.Windows.Forms.Label
    Friend WithEvents L_scale09 As System.Windows.Forms.Label
    Friend WithEvents L_scale10 As System.Windows.Forms.Label
    Friend WithEvents L_main2 As System.Windows.Forms.Label
    ''' <summary>
    ''' The trailing 1 is required because ヘルプToolStripMenuItem is already a field name, and two
    ''' fields of one class cannot share a name.
    ''' </summary>
    Friend WithEvents ヘルプToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    ''' <summary>
    ''' The move buttons run only from 01 to 09, one short of the other slot sets, so code that
    ''' loops over slot numbers cannot assume a B_move10 exists.
    ''' </summary>
    Friend WithEvents B_move01 As System.Windows.Forms.Button
    Friend WithEvents B_move02 As System.Windows.Forms.Button
    Friend WithEvents B_move03 As System.Windows.Forms.Button
    Friend WithEvents B_move04 As System.Windows.Forms.Button
    Friend WithEvents B_move05 As System.Windows.Forms.Button
    Friend WithEvents B_move06 As System.Windows.Forms.Button
    Friend WithEvents B_move07 As System.Windows.Forms.Button
    Friend WithEvents B_move08 As System.Windows.Forms.Button
    Friend WithEvents B_move09 As System.Windows.Forms.Button

    '-------------------------------------------------------------------
    'バージョン情報
    '-------------------------------------------------------------------
    '-------------------------------------------------------------------
    '演算子：0なし,1加算,2減算,3除算,4乗算
    '直前の入力：0なし,1数値入力,2演算子入力,3抽出,4演算
    'カレント, メモリ呼び出し"M1","M2",薄い"M"正の数"+/-",符号反転"CSG"
    '10進数の場合、0-9,A-F:1-16,"."
    '-------------------------------------------------------------------
    Dim wk_str1 As String
    ''' <summary>
    ''' Fields declared with Dim at class level are Private to Form1 but shared by every method of
    ''' the same instance. Each String starts as Nothing, which VB's = operator treats as equal to
    ''' "".
    ''' </summary>
    Dim wk_str2 As String
    Dim wk_str3 As String
    Dim wk_str4 As String
    ''' <summary>
    ''' Decimal holds 28 to 29 significant digits in base ten, so a value such as 0.1 is stored
    ''' exactly rather than as a binary fraction. Its range is about ±7.9 × 10^28, and exceeding it
    ''' raises an OverflowException.
    ''' </summary>
    Dim wk_dec1 As Decimal
    Dim wk_dec2 As Decimal
    Dim wk_dec3 As Decimal
    Dim wk_dec4 As Decimal
    ''' <summary>
    ''' Long is a signed 64-bit integer ranging from −9,223,372,036,854,775,808 to
    ''' 9,223,372,036,854,775,807.
    ''' </summary>
    Dim wk_int64 As Long
    ''' <summary>
    ''' The Integer fields are 32-bit and start at 0. The class comment uses 0 to mean "none" for
    ''' both the operator code and the previous-input code.
    ''' </summary>
    Dim wk_int1 As Integer
    Dim wk_int2 As Integer
    Dim wk_int3 As Integer
    Dim wk_int4 As Integer
    '-------------------------------------------------------------------

End Class
