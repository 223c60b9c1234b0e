' Holds the declarations for one editing form. These are single TextBox, ComboBox, Label and
' GroupBox controls, plus arrays of controls, graphics and images that stay Nothing until assigned
' elsewhere in the class. Fields marked WithEvents let methods with Handles clauses receive those
' controls' events. Fields declared with Dim are private to the class, while the Public ones can
' be read or replaced by any code holding the form instance.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class FrmM_SelnovoHri
    Inherits System.Windows.Forms.Form

    'Windows フォーム デザイナで必要です。
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Because these fields are WithEvents, assigning a different control to one moves any
    ''' Handles-bound event wiring from the old control to the new one.
    ''' </summary>
    Friend WithEvents Txt_gm0327 As System.Windows.Forms.TextBox
    Friend WithEvents Label157 As System.Windows.Forms.Label
    Friend WithEvents Label73 As System.Windows.Forms.Label
    Friend WithEvents Label71 As System.Windows.Forms.Label
    Friend WithEvents Cmb_gm0302 As System.Windows.Forms.ComboBox
    Friend WithEvents Txt_gm0325 As System.Windows.Forms.TextBox
    Friend WithEvents Txt_gm0323 As System.Windows.Forms.TextBox
    Friend WithEvents Label67 As System.Windows.Forms.Label
    Friend WithEvents Label65 As System.Windows.Forms.Label
    Friend WithEvents Label63 As System.Windows.Forms.Label
    Friend WithEvents Gpb_gm0310 As System.Windows.Forms.GroupBox
    Friend WithEvents Lbl_gm0310 As System.Windows.Forms.Label
    Friend WithEvents Label82 As System.Windows.Forms.Label
    Friend WithEvents Txt_gm0349 As System.Windows.Forms.TextBox
    Friend WithEvents Gpb_gm0309 As System.Windows.Forms.GroupBox
    Friend WithEvents Label90 As System.Windows.Forms.Label
    Friend WithEvents Label91 As System.Windows.Forms.Label
    Friend WithEvents Label97 As System.Windows.Forms.Label
    Friend WithEvents Txt_gm0347 As System.Windows.Forms.TextBox
    Friend WithEvents Txt_gm0345 As System.Windows.Forms.TextBox
    Friend WithEvents Txt_gm0343 As System.Windows.Forms.TextBox
    Friend WithEvents Txt_gm0341 As System.Windows.Forms.TextBox
    Friend WithEvents Label85 As System.Windows.Forms.Label
    Friend WithEvents Txt_gm0342 As System.Windows.Forms.TextBox
    Friend WithEvents Label87 As System.Windows.Forms.Label
    Friend WithEvents Label86 As System.Windows.Forms.Label
    Friend WithEvents Txt_gm0346 As System.Windows.Forms.TextBox
    Friend WithEvents Txt_gm0344 As System.Windows.Forms.TextBox
    Friend WithEvents Label83 As System.Windows.Forms.Label
    Friend WithEvents Txt_gm0340 As System.Windows.Forms.TextBox
    Friend WithEvents OpenFileDialog1 As System.Windows.Forms.OpenFileDialog
    Friend WithEvents ImageList4 As System.Windows.Forms.ImageList

    ''' <summary>
    ''' This field is Public and lacks WithEvents, so outside code holding the form can read or
    ''' replace it, but no Handles clause in this class can bind to its events.
    ''' </summary>
    Public ToolStripStatusLabel1 As System.Windows.Forms.ToolStripStatusLabel

    ''' <summary>
    ''' These arrays are declared without bounds, so each is Nothing until a ReDim or assignment,
    ''' and indexing one before that throws NullReferenceException.
    ''' </summary>
    Dim Cmb_TKK() As System.Windows.Forms.ComboBox
    Dim Cmb_HTK() As System.Windows.Forms.ComboBox
    Dim GridofTKNm_Syk() As AEC_GRID

    Dim GridofSdnHky_S() As AEC_GRID
    Dim Cmb_Hr As System.Windows.Forms.ComboBox
    Dim Chk_Hr As System.Windows.Forms.CheckBox
    Dim Txt_gm030() As System.Windows.Forms.TextBox
    Dim Txt_gm031() As System.Windows.Forms.TextBox
    Dim Txt_gm032() As System.Windows.Forms.TextBox
    Dim Cmb_gm03() As System.Windows.Forms.ComboBox
    Dim Pnl_gm03() As System.Windows.Forms.Panel
    Dim Lbl_gm03() As System.Windows.Forms.Label

    ''' <summary>
    ''' GridofHoro, Pic_bm and Pic_gm are Public, so other code can fill or index them directly, and
    ''' like the private arrays they start as Nothing.
    ''' </summary>
    Public GridofHoro() As AEC_GRID
    Public Pic_bm() As Graphics
    Public Pic_gm() As System.Windows.Forms.PictureBox
    Dim ImgLst As System.Windows.Forms.ImageList
    Dim GcImg() As System.Drawing.Bitmap


    ''' <summary>
    ''' These are instance fields, so each open FrmM_SelnovoHri has its own pair. Both start at 0 until
    ''' assigned.
    ''' </summary>
    Public TGyo As Integer
    Public TRet As Integer

End Class
