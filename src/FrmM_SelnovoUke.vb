' Holds the control fields of a designer-generated Windows Forms partial class: text boxes, radio
' buttons, group boxes, panels, labels and a picture box, plus arrays of controls and AEC_GRID
' objects, Graphics and PictureBox arrays, two integers and a status label.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> Partial Public Class FrmM_SelnovoUke
    Inherits System.Windows.Forms.Form

    'Windows フォーム デザイナーで必要です。
    Private components As System.ComponentModel.IContainer
    ''' <summary>
    ''' Declared WithEvents, so a method with a Handles clause on one of these stays attached when
    ''' the field is given a new instance; Friend lets any code in the same assembly reach them.
    ''' </summary>
    Friend WithEvents Txt_gm0216 As System.Windows.Forms.TextBox
    Friend WithEvents Gpb_gm0210 As System.Windows.Forms.GroupBox
    Friend WithEvents Opt_gm0208 As System.Windows.Forms.RadioButton
    Friend WithEvents Opt_gm0207 As System.Windows.Forms.RadioButton
    Friend WithEvents Opt_gm0206 As System.Windows.Forms.RadioButton
    Friend WithEvents Gpb_gm0207 As System.Windows.Forms.GroupBox
    Friend WithEvents Pnl_gm0203 As System.Windows.Forms.Panel
    Friend WithEvents Label215 As System.Windows.Forms.Label
    Friend WithEvents Label267 As System.Windows.Forms.Label
    Friend WithEvents Txt_gm0211 As System.Windows.Forms.TextBox
    Friend WithEvents Pnl_gm0202 As System.Windows.Forms.Panel
    Friend WithEvents Label59 As System.Windows.Forms.Label
    Friend WithEvents Label112 As System.Windows.Forms.Label
    Friend WithEvents Txt_gm0215 As System.Windows.Forms.TextBox
    Friend WithEvents Gpb_gm0209 As System.Windows.Forms.GroupBox
    Friend WithEvents Opt_gm0205 As System.Windows.Forms.RadioButton
    Friend WithEvents Opt_gm0204 As System.Windows.Forms.RadioButton
    Friend WithEvents Opt_gm0203 As System.Windows.Forms.RadioButton
    Friend WithEvents Gpb_gm0211 As System.Windows.Forms.GroupBox
    Friend WithEvents Label551 As System.Windows.Forms.Label
    Friend WithEvents Txt_gm0223 As System.Windows.Forms.TextBox
    Friend WithEvents Label552 As System.Windows.Forms.Label
    Friend WithEvents Label222 As System.Windows.Forms.Label
    Friend WithEvents Txt_gm0214 As System.Windows.Forms.TextBox
    Friend WithEvents Label223 As System.Windows.Forms.Label
    Friend WithEvents Label219 As System.Windows.Forms.Label
    Friend WithEvents Txt_gm0213 As System.Windows.Forms.TextBox
    Friend WithEvents Label218 As System.Windows.Forms.Label
    Friend WithEvents Pic_gm0202 As System.Windows.Forms.PictureBox

    ''' <summary>
    ''' Array fields start as Nothing, so indexing any of these before an array is assigned throws
    ''' NullReferenceException.
    ''' </summary>
    Private Txt_gm02() As TextBox
    Private Opt_gm02() As RadioButton
    Private Cmb_gm02() As ComboBox
    Private Chk_gm02() As CheckBox
    Private Lbl_gm02() As Label
    Private GridofTKN_uk() As AEC_GRID
    Private GridofTKNm_Uke() As AEC_GRID
    Private GridofSdnHky_U() As AEC_GRID
    ''' <summary>
    ''' Not WithEvents, so no Handles clause can bind to this field; its events need AddHandler.
    ''' </summary>
    Private Cmb_Hr As System.Windows.Forms.ComboBox
    Private Chk_Hr As System.Windows.Forms.CheckBox
    Private Cmb_TKK() As ComboBox
    Private Cmb_HTK() As ComboBox


    ''' <summary>
    ''' Public and Nothing until assigned, so outside callers must check before indexing.
    ''' </summary>
    Public Pic_bm() As System.Drawing.Graphics
    Public Pic_gm() As PictureBox
    ''' <summary>
    ''' Both integers start at 0.
    ''' </summary>
    Public TGyo As Integer
    Public TRet As Integer

    ''' <summary>
    ''' A plain public field, not WithEvents, and Nothing until set.
    ''' </summary>
    Public ToolStripStatusLabel1 As ToolStripStatusLabel
End Class
