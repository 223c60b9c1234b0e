' Module-wide shared state: interface version numbers, the application and key names used for the
' recent-file lists, the menu items for those lists, form state, dirty flags and the fixed
' error-definition columns.
Option Strict Off
Option Explicit On

Imports System.IO.Compression
Imports Microsoft.VisualBasic


Partial Module FILE_IO
    '
    ' レジストリ処理を自作 file_io.vb の移動 2014/06/13
    '

    Public CAL_SYS_VER As Integer   '    0) ' 校正インターフェース変更履歴 CAL_SYS_VER
    Public CHK_SYS_VER As Integer   '    0) ' 試験プログラムインターフェース変更履歴 CHK_SYS_VER

#Region " レジストリ処理を自作　上位層 file_io.vb の移動 2014/06/13"
    Public Const ThisApp As String = "PCJ_SI3X"
    Public Const ThisApp_Web As String = "PCJ_SI"
    Public Const ThisKey As String = "Recent Files"
    Public Const ThisKey_Imp As String = "Recent ImpFiles"
    ''' <summary>
    ''' Declared without bounds, so this array is Nothing until it is allocated.
    ''' </summary>
    Public RecentFile() As ToolStripMenuItem  '       最近使ったファイル 2006/04/30
    '
    ' 最近読み込んで保存したインポートファイル 名称記憶
    '
    Public RecentImpFile() As ToolStripMenuItem  '最近使ったファイル 2006/04/30
#End Region

    Public FState As FormState ' メニュー制御里中状態

    Public Dirty_sw_PS As Integer       'プロジェクト
    Public Dirty_state As Integer       'シート更新中
    ''' <summary>
    ''' With ErPg_Ed_No, marks columns 96 through 110 (fifteen columns) where error definitions are
    ''' stored.
    ''' </summary>
    Public ErPg_St_No As Integer = 96   '固定（設変より最後時）エラー定義格納先頭列
    Public ErPg_Ed_No As Integer = 110  '固定（設変より最後時）エラー定義格納最終列


End Module
