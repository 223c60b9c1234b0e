' Designer-generated partial form class that declares the form's controls: text boxes, labels,
' group boxes, panels, two AEC_GRID grids and a context menu whose items are Menu_TK_Add,
' Menu_TK_Edt, Menu_TK_Del, Menu_TK_Cpy and Menu_TK_Pst. It also declares private arrays for
' labels, text boxes, grids and bitmaps, plus two integer flags that other parts of the class can
' share. Construction does nothing except call InitializeComponent.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class FrmM_OthGyk
    Inherits System.Windows.Forms.Form

    'Windows フォーム デザイナーで必要です。
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Because these fields are declared WithEvents, any Handles clause on them is attached when
    ''' the field is assigned and detached when it is replaced.
    ''' </summary>
    Friend WithEvents Txt_gm0620 As System.Windows.Forms.TextBox
    Friend WithEvents Txt_gm0619 As System.Windows.Forms.TextBox
    Friend WithEvents Label360 As System.Windows.Forms.Label
    Friend WithEvents Bt_Help0602 As System.Windows.Forms.Button
    Friend WithEvents Gpb_gm0610 As System.Windows.Forms.GroupBox
    Friend WithEvents Gpb_gm0612 As System.Windows.Forms.GroupBox
    Friend WithEvents Label211 As System.Windows.Forms.Label
    Friend WithEvents Label212 As System.Windows.Forms.Label
    Friend WithEvents Label213 As System.Windows.Forms.Label
    Friend WithEvents Label214 As System.Windows.Forms.Label
    Friend WithEvents Label232 As System.Windows.Forms.Label
    Friend WithEvents Label252 As System.Windows.Forms.Label
    Friend WithEvents Label253 As System.Windows.Forms.Label
    Friend WithEvents Label254 As System.Windows.Forms.Label
    Friend WithEvents Label255 As System.Windows.Forms.Label
    Friend WithEvents Label256 As System.Windows.Forms.Label
    Friend WithEvents Label257 As System.Windows.Forms.Label
    Friend WithEvents Label258 As System.Windows.Forms.Label
    Friend WithEvents Panel4 As System.Windows.Forms.Panel
    Friend WithEvents GridofDMN11 As TALLALOR.AEC_GRID
    Friend WithEvents Gpb_gm0611 As System.Windows.Forms.GroupBox
    Friend WithEvents Label134 As System.Windows.Forms.Label
    Friend WithEvents Label135 As System.Windows.Forms.Label
    Friend WithEvents Label136 As System.Windows.Forms.Label
    Friend WithEvents Label137 As System.Windows.Forms.Label
    Friend WithEvents Label138 As System.Windows.Forms.Label
    Friend WithEvents Label139 As System.Windows.Forms.Label
    Friend WithEvents Label140 As System.Windows.Forms.Label
    Friend WithEvents Label179 As System.Windows.Forms.Label
    Friend WithEvents Label180 As System.Windows.Forms.Label
    Friend WithEvents Label182 As System.Windows.Forms.Label
    Friend WithEvents Label187 As System.Windows.Forms.Label
    Friend WithEvents Label188 As System.Windows.Forms.Label
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents GridofDMN10 As TALLALOR.AEC_GRID
    ''' <summary>
    ''' The five ToolStripMenuItem fields that follow are the menu entries of this strip.
    ''' </summary>
    Friend WithEvents ContextMenuStrip1 As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents Menu_TK_Add As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Menu_TK_Edt As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Menu_TK_Del As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Menu_TK_Cpy As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Menu_TK_Pst As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ImageList1 As System.Windows.Forms.ImageList

    ''' <summary>
    ''' Two-dimensional array with no bounds given here, so it is Nothing until it is allocated, and
    ''' indexing it earlier throws a NullReferenceException.
    ''' </summary>
    Private Lbl_gm06(,) As Label                                ' ラベル配列
    Private Txt_gm06() As TextBox                               ' テキスト配列
    ''' <summary>
    ''' Separate from the GridofDMN10 and GridofDMN11 fields, and like the label array it starts as
    ''' Nothing.
    ''' </summary>
    Private GridofDMN(,) As AEC_GRID                            ' グリッド配列          'SUB_50*2009.04.17
    ''' <summary>
    ''' A second image list, distinct from the designer's ImageList1.
    ''' </summary>
    Private ImgLst As ImageList                                 'アイコン              '管理区分マスタ           'SUB_50*2009.04.20
    Private GcImg() As Bitmap                                   'GSSイメージ            '管理区分マスタ            'SUB_50*2009.04.17

    ''' <summary>
    ''' Integer field, so it reads 0 until it is assigned.
    ''' </summary>
    Private TK_FLG As Integer                                   '摘要区分                                       'SUB_52 2009.05.10
    Private CP_FLG As Integer                                   'ｺﾋﾟｰ有り無し                                   'SUB_52 2009.05.10

    ''' <summary>
    ''' Public and not WithEvents, so any holder of the form can replace it, and it starts as
    ''' Nothing.
    ''' </summary>
    Public ToolStripStatusLabel1 As ToolStripStatusLabel

    Public Sub New()
        InitializeComponent()
    End Sub
End Class
