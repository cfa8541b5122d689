' Declares the state of a Windows Forms window: Integer fields for the chosen grade, class,
' student number, month, day, period, illness and treatment, Label arrays, a SoundPlayer, a
' component container, and the labels and radio buttons it reacts to through WithEvents. All the
' Integer fields are Public, so any code holding this form can read or overwrite the current
' selection. Being Integers, they start at 0 until something is chosen.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    '-----------------------------変数定義-------------------------------
    'クラスの最後の出席番号
    Public stsu As Integer
    '学年数
    Public gnsu As Integer
    '選択した学年
    Public gnbg As Integer
    '選択したクラス
    Public kmbg As Integer
    '選択した生徒の出席番号
    Public stbg As Integer
    '選択した月
    Public tkbg As Integer
    '選択した日
    Public hibg As Integer
    '選択した時限
    Public jibg As Integer
    '選択した疾病
    Public skbg As Integer
    '選択した処置
    Public sybg As Integer
    '削除する来室データの行
    Public idx As Integer
    ''' <summary>
    ''' clp and smp are Public Integers like the selection fields above, so they also read as 0
    ''' until assigned.
    ''' </summary>
    Public clp As Integer
    Public smp As Integer

    '--------------------------------名前・月・日のラベル--------------------------
    Private stname() As Label
    ''' <summary>
    ''' Declared without bounds, tkname and hiname stay Nothing until an array is assigned or
    ''' ReDim'd, so indexing them before that throws NullReferenceException.
    ''' </summary>
    Private tkname() As Label
    Private hiname() As Label

    '----------------------------効果音用変数------------------------
    Private player As System.Media.SoundPlayer

    'components
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets methods attach to these labels' events through Handles clauses, and Friend
    ''' makes them reachable from the whole assembly. Hi1 to Hi11 are each declared once, though not
    ''' in numeric order.
    ''' </summary>
    Friend WithEvents Hi11 As System.Windows.Forms.Label
    Friend WithEvents Hi9 As System.Windows.Forms.Label
    Friend WithEvents Hi8 As System.Windows.Forms.Label
    Friend WithEvents Hi7 As System.Windows.Forms.Label
    Friend WithEvents Hi6 As System.Windows.Forms.Label
    Friend WithEvents Hi5 As System.Windows.Forms.Label
    Friend WithEvents Hi4 As System.Windows.Forms.Label
    Friend WithEvents Hi3 As System.Windows.Forms.Label
    Friend WithEvents Hi2 As System.Windows.Forms.Label
    Friend WithEvents Hi10 As System.Windows.Forms.Label
    Friend WithEvents Hi1 As System.Windows.Forms.Label
    Friend WithEvents Label64 As System.Windows.Forms.Label
    Friend WithEvents Label65 As System.Windows.Forms.Label
    ''' <summary>
    ''' RadioButtons that share one container with AutoCheck on uncheck each other, so Gakunen1 to
    ''' Gakunen5 then yield at most one checked grade.
    ''' </summary>
    Friend WithEvents Gakunen5 As System.Windows.Forms.RadioButton
    Friend WithEvents Gakunen4 As System.Windows.Forms.RadioButton
    Friend WithEvents Gakunen3 As System.Windows.Forms.RadioButton
    Friend WithEvents Gakunen2 As System.Windows.Forms.RadioButton
    Friend WithEvents Gakunen1 As System.Windows.Forms.RadioButton
    ''' <summary>
    ''' Skan1 through Skan29 are each declared exactly once, in scattered order. Declaration order
    ''' has no effect on layout or tab order, which come from each control's own properties.
    ''' </summary>
    Friend WithEvents Skan24 As System.Windows.Forms.RadioButton
    Friend WithEvents Skan16 As System.Windows.Forms.RadioButton
    Friend WithEvents Skan23 As System.Windows.Forms.RadioButton
    Friend WithEvents Skan29 As System.Windows.Forms.RadioButton
    Friend WithEvents Skan27 As System.Windows.Forms.RadioButton
    Friend WithEvents Skan28 As System.Windows.Forms.RadioButton
    Friend WithEvents Skan25 As System.Windows.Forms.RadioButton
    Friend WithEvents Skan26 As System.Windows.Forms.RadioButton
    Friend WithEvents Skan22 As System.Windows.Forms.RadioButton
    Friend WithEvents Skan21 As System.Windows.Forms.RadioButton
    Friend WithEvents Skan20 As System.Windows.Forms.RadioButton
    Friend WithEvents Skan19 As System.Windows.Forms.RadioButton
    Friend WithEvents Skan17 As System.Windows.Forms.RadioButton
    Friend WithEvents Skan18 As System.Windows.Forms.RadioButton
    Friend WithEvents Skan15 As System.Windows.Forms.RadioButton
    Friend WithEvents Skan13 As System.Windows.Forms.RadioButton
    Friend WithEvents Skan14 As System.Windows.Forms.RadioButton
    Friend WithEvents Skan11 As System.Windows.Forms.RadioButton
    Friend WithEvents Skan10 As System.Windows.Forms.RadioButton
    Friend WithEvents Skan9 As System.Windows.Forms.RadioButton
    Friend WithEvents Skan8 As System.Windows.Forms.RadioButton
    Friend WithEvents Skan12 As System.Windows.Forms.RadioButton
    Friend WithEvents Skan7 As System.Windows.Forms.RadioButton
    Friend WithEvents Skan5 As System.Windows.Forms.RadioButton
    Friend WithEvents Skan6 As System.Windows.Forms.RadioButton
    Friend WithEvents Skan4 As System.Windows.Forms.RadioButton
    Friend WithEvents Skan2 As System.Windows.Forms.RadioButton
    Friend WithEvents Skan3 As System.Windows.Forms.RadioButton
    Friend WithEvents Skan1 As System.Windows.Forms.RadioButton
    ''' <summary>
    ''' Syoti14 is the only RadioButton here with this prefix, declared WithEvents like the rest so
    ''' its events can be handled.
    ''' </summary>
    Friend WithEvents Syoti14 As System.Windows.Forms.RadioButton
End Class
