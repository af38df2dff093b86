Partial Public Class Form1
    Inherits System.Windows.Forms.Form

'メインプロジェクト
    Public Shared numbase As Short = 10 '10:DEC=, 16:HEX, 8:OCT, 2:BIN

    'バージョン情報
    Dim apl_version As String = "Ver3_3_0_0"
    ''' <summary>
    ''' This is Shared, unlike apl_version, so other forms can read it without a Form1 instance, and
    ''' every instance sees one value.
    ''' </summary>
    Public Shared env_version As String = "Ver"
    'プログラムの設定項目初期値
    Public Shared env_arrange As Boolean = False '配列表示
    ''' <summary>
    ''' These settings are Shared, so a change made from any form applies to every Form1 in the
    ''' process. False is only the value before the first change.
    ''' </summary>
    Public Shared env_memclear As Boolean = False '新規起動時にメモリを初期化
    Public Shared env_defbase As Boolean = False '新規起動時にベース指定
    Public Shared env_funckey As Boolean = False 'ファンクションキー
    Public Shared env_scale As Boolean = False '目盛り表示
    Dim numbase_c As String = "DEC" 'DECS, DEC, HEX, OCT, BIN, デフォルトの表示方法
    'コンテキストメニューの色情報を格納
    Public Shared baseforecoloron As System.Drawing.Color = Color.FromArgb(0, 0, 0) 'クリック時、On時の文字色
    ''' <summary>
    ''' The four colours are Shared, so setting one from another form changes it for every Form1 in
    ''' the process at once.
    ''' </summary>
    Public Shared baseforecoloroff As System.Drawing.Color = Color.FromArgb(0, 0, 0) '通常時の文字色
    Public Shared basebackcoloron As System.Drawing.Color = Color.FromArgb(0, 255, 0) 'クリック時、On時の背景色
    Public Shared basebackcoloroff As System.Drawing.Color = Color.FromArgb(210, 105, 30) '通常時の背景色


    ''' <summary>
    ''' The input and operand fields are per instance, unlike the Shared settings above, so each
    ''' Form1 keeps its own calculation state.
    ''' </summary>
    Dim periodflag As Boolean = False ''.'が一時的に入力されている時のフラグ
    Dim enzanshi As Integer = 0 '演算子の格納 0:未入力、-1,1:演算子
    Dim before_input As Integer = 0 'before_input=0:直前の入力なし if(before_input = 0)
    Dim data_first As String = "" '1番目の数値
    Dim data_second As String = "" '2番目の数値
    Dim data_answer As String = "" '答え

    ''' <summary>
    ''' InitializeComponent must run before anything else here. Until it does, the WithEvents
    ''' controls are Nothing, and any member access on them throws NullReferenceException.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

End Class
