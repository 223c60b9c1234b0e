' Declares the controls of a Windows Forms form as fields, including labels, panels, buttons, text
' boxes, group boxes, a tab page, an image list and three TALLALOR.AEC_GRID grids. Nearly all are
' Friend WithEvents, so methods elsewhere in the partial class can attach to their events with
' Handles clauses. Private arrays of the same control types, plus a bitmap array, are declared
' beside them without bounds, so each one is Nothing until some other code allocates and fills it.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Public Class FrmM_KMSkju
    Inherits System.Windows.Forms.Form

#Region "デザイナー"
    ''' <summary>
    ''' Only declared here and never created, so it stays Nothing until assigned; any code that
    ''' disposes it must allow for that.
    ''' </summary>
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Because these fields are WithEvents, assigning a different control to one moves every
    ''' Handles-bound handler for that field to the new control and detaches it from the old one.
    ''' </summary>
    Friend WithEvents Label270 As System.Windows.Forms.Label
    Friend WithEvents Label273 As System.Windows.Forms.Label
    Friend WithEvents Label274 As System.Windows.Forms.Label
    Friend WithEvents Panel9 As System.Windows.Forms.Panel
    ''' <summary>
    ''' These 19 labels cover the numbers 0960 through 0978 with none skipped, listed here out of
    ''' numeric order; the order of declaration has no effect on how they are used.
    ''' </summary>
    Friend WithEvents Lbl_gm0974 As System.Windows.Forms.Label
    Friend WithEvents Lbl_gm0973 As System.Windows.Forms.Label
    Friend WithEvents Lbl_gm0961 As System.Windows.Forms.Label
    Friend WithEvents Lbl_gm0972 As System.Windows.Forms.Label
    Friend WithEvents Lbl_gm0971 As System.Windows.Forms.Label
    Friend WithEvents Lbl_gm0963 As System.Windows.Forms.Label
    Friend WithEvents Lbl_gm0962 As System.Windows.Forms.Label
    Friend WithEvents Lbl_gm0966 As System.Windows.Forms.Label
    Friend WithEvents Lbl_gm0965 As System.Windows.Forms.Label
    Friend WithEvents Lbl_gm0978 As System.Windows.Forms.Label
    Friend WithEvents Lbl_gm0977 As System.Windows.Forms.Label
    Friend WithEvents Lbl_gm0976 As System.Windows.Forms.Label
    Friend WithEvents Lbl_gm0975 As System.Windows.Forms.Label
    Friend WithEvents Lbl_gm0970 As System.Windows.Forms.Label
    Friend WithEvents Lbl_gm0969 As System.Windows.Forms.Label
    Friend WithEvents Lbl_gm0968 As System.Windows.Forms.Label
    Friend WithEvents Lbl_gm0967 As System.Windows.Forms.Label
    Friend WithEvents Lbl_gm0964 As System.Windows.Forms.Label
    Friend WithEvents Lbl_gm0960 As System.Windows.Forms.Label
    Friend WithEvents Pnl_gm0979 As System.Windows.Forms.Panel
    Friend WithEvents Label527 As System.Windows.Forms.Label
    ''' <summary>
    ''' The six buttons 110 through 115 can raise events to any Handles clause that names these
    ''' fields.
    ''' </summary>
    Friend WithEvents Btn_gmH115 As System.Windows.Forms.Button
    Friend WithEvents Btn_gmH114 As System.Windows.Forms.Button
    Friend WithEvents Btn_gmH113 As System.Windows.Forms.Button
    Friend WithEvents Btn_gmH112 As System.Windows.Forms.Button
    Friend WithEvents Btn_gmH111 As System.Windows.Forms.Button
    Friend WithEvents Btn_gmH110 As System.Windows.Forms.Button
    ''' <summary>
    ''' This grid field and the two below it share the TALLALOR.AEC_GRID type with the private grid
    ''' arrays declared later, so any of them can be stored in those arrays.
    ''' </summary>
    Friend WithEvents GridofCombi11 As TALLALOR.AEC_GRID
    Friend WithEvents Gpb_gm0905 As System.Windows.Forms.GroupBox
    Friend WithEvents Txt_gm0907 As System.Windows.Forms.TextBox
    Friend WithEvents Label306 As System.Windows.Forms.Label
    Friend WithEvents Txt_gm0906 As System.Windows.Forms.TextBox
    Friend WithEvents Label307 As System.Windows.Forms.Label
    Friend WithEvents Txt_gm0905 As System.Windows.Forms.TextBox
    Friend WithEvents Label308 As System.Windows.Forms.Label
    Friend WithEvents Txt_gm0904 As System.Windows.Forms.TextBox
    Friend WithEvents Label309 As System.Windows.Forms.Label
    Friend WithEvents Tab_P092 As System.Windows.Forms.TabPage
    Friend WithEvents Bt_Help0902 As System.Windows.Forms.Button
    Friend WithEvents Gpb_gm0907 As System.Windows.Forms.GroupBox
    Friend WithEvents Panel14 As System.Windows.Forms.Panel
    Friend WithEvents Label184 As System.Windows.Forms.Label
    Friend WithEvents Label251 As System.Windows.Forms.Label
    Friend WithEvents Label280 As System.Windows.Forms.Label
    Friend WithEvents Label282 As System.Windows.Forms.Label
    Friend WithEvents Panel15 As System.Windows.Forms.Panel
    Friend WithEvents Label283 As System.Windows.Forms.Label
    Friend WithEvents Label284 As System.Windows.Forms.Label
    Friend WithEvents Label285 As System.Windows.Forms.Label
    Friend WithEvents Panel45 As System.Windows.Forms.Panel
    Friend WithEvents Label302 As System.Windows.Forms.Label
    Friend WithEvents GridofCmby1 As TALLALOR.AEC_GRID
    Friend WithEvents Gpb_gm0906 As System.Windows.Forms.GroupBox
    Friend WithEvents Panel13 As System.Windows.Forms.Panel
    Friend WithEvents Label347 As System.Windows.Forms.Label
    Friend WithEvents Label343 As System.Windows.Forms.Label
    Friend WithEvents Label346 As System.Windows.Forms.Label
    Friend WithEvents Label345 As System.Windows.Forms.Label
    Friend WithEvents Panel12 As System.Windows.Forms.Panel
    Friend WithEvents Label341 As System.Windows.Forms.Label
    Friend WithEvents Label342 As System.Windows.Forms.Label
    Friend WithEvents Label344 As System.Windows.Forms.Label
    Friend WithEvents GridofCmby0 As TALLALOR.AEC_GRID
    ''' <summary>
    ''' This designer-declared image list is separate from the private ImgLst field below; the two
    ''' refer to the same list only if some code assigns one to the other.
    ''' </summary>
    Friend WithEvents ImageList1 As System.Windows.Forms.ImageList
#End Region

    'テキストボックス
    Private Txt_gm09() As TextBox

    '指定応力度の欄
    Private GridofCombi(,) As TALLALOR.AEC_GRID

    ' 結果のMAX, MIN
    Private GridofCmbY() As TALLALOR.AEC_GRID

    '許容応力度の各項目表題
    Private Lbl_gm09(,) As Label

    'タイトル 項目
    Private Pnl_gm09() As Panel

    '工種選択のイメージリスト
    Private ImgLst As System.Windows.Forms.ImageList
    ''' <summary>
    ''' Declared without bounds, so the array must be allocated before any element is read or
    ''' written; Bitmap holds GDI resources and implements IDisposable.
    ''' </summary>
    Private GcImg() As System.Drawing.Bitmap

    ''' <summary>
    ''' Public and not WithEvents, so other classes can read or replace it directly, but no Handles
    ''' clause can bind to its events, and it is Nothing until set.
    ''' </summary>
    Public ToolStripStatusLabel1 As ToolStripStatusLabel

End Class
