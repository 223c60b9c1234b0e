Imports System.Drawing.Drawing2D
Imports AS_MSGBOX.MYMSG
Imports AECLicense2
Imports System.IO.Compression

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmMain
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Holds Graphics objects rather than bitmaps. Like every bounded-less array here down to
    ''' GridofPile, it stays Nothing until it is given a size or assigned, and indexing it before
    ''' then throws NullReferenceException. Graphics is IDisposable, so whoever creates an element
    ''' also owns its disposal.
    ''' </summary>
    Public Pic_bm() As Graphics                 ' 描画用 BitMap
    Public Pic_gm() As PictureBox               ' 描画用　ピクチャーボックス
    Public Tab_gm() As TabControl
    ''' <summary>
    ''' Plain array fields carry no WithEvents wiring. An element's events reach a handler only
    ''' through AddHandler or through a WithEvents field that refers to the same control object.
    ''' </summary>
    Public ToolBt() As ToolStripButton          ' ツールバー　ボタン用
    Public ToolSt() As ToolStripMenuItem        ' 見出時トリガー　メニューバー　表示状態送り用
    ''' <summary>
    ''' When this array is sized, every element starts as False.
    ''' </summary>
    Public ToolBL() As Boolean                  ' 開閉SW
    Public Dsp_KuiPos_Dt() As ToolStripMenuItem ' 凡例表示メニュー
    Public Dsp_Mosiki_Dt() As ToolStripMenuItem ' 計算モデル
    ''' <summary>
    ''' Private, so other forms and modules can only reach these buttons through the individual
    ''' WithEvents fields below.
    ''' </summary>
    Private Bt_Help() As Windows.Forms.Button   'Helpボタン
    Private Txt_gm00() As TextBox               'テキストボックス
    Private Txt_Pil() As TextBox                '杭周面積用テキスト
    ''' <summary>
    ''' RadioButtons exclude each other only within their own parent container. Buttons gathered
    ''' into this array from different group boxes can be checked at the same time.
    ''' </summary>
    Private Opt_gm00() As RadioButton           'ラジオボタンコントロール
    Public Chk_gm00() As CheckBox               'チェックボックス　コントロール
    Public Cmb_gm00() As ComboBox               '変数コンボボックス
    Private Cmb_gmWK() As ComboBox              'テンプレート用配列
    Public GridofPile() As AEC_GRID             'その他入力用
    ''' <summary>
    ''' A single Integer, not an array. It starts at 0.
    ''' </summary>
    Public TGyo As Integer                      'TextBox00配列
    Public TRet As Integer
    ''' <summary>
    ''' Starts at 0, which is neither of the two listed values, until code sets it.
    ''' </summary>
    Public FILE_NEW_FLG As Integer              '1=REC読込 2=NEW

    ''' <summary>
    ''' Dim at class level makes these Private. Size and Point are structures, so changing Szt or
    ''' Pnt does not move or resize the form until the value is assigned back.
    ''' </summary>
    Dim Szt As Size                             'メインフォームサイズ
    Dim Pnt As Point                            'メインフォーム座標

    ''' <summary>
    ''' Starts at 0, as do the pointer coordinates below, until a mouse event sets them.
    ''' </summary>
    Public Mouse_sw As Integer                  'ポインターイベント用
    Public Mouse_xa As Integer                  'ポインタ座標a
    Public Mouse_ya As Integer                  'ポインタ座標a
    Public Mouse_xb As Integer                  'ポインタ座標b
    Public Mouse_yb As Integer                  'ポインタ座標b
    ''' <summary>
    ''' Both scale factors start at 0.0 until assigned.
    ''' </summary>
    Public Mouse_kx As Double                   'Ｘ方向拡大率　
    Public Mouse_ky As Double                   'Ｙ方向拡大率　
    Public Disp_mode As Integer                 '表示モード

    Public UKeP_Flg As Integer                  '浮き上がり判定


    'Windows フォーム デザイナーで必要です。
    Private components As System.ComponentModel.IContainer
End Class
