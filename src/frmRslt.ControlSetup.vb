Partial Class frmRslt
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Groups the designer controls of the results screen into indexed arrays and gives them their
    ''' starting state; it must run after the designer controls exist and before anything reads
    ''' these arrays.
    ''' </summary>
    Public Sub Set_Control()

        Dim idx_a As Integer
        Dim idx_b As Integer

        ' buf_sz is the fixed outer size of the form; it is used both to set Me.Size and to centre
        ' the form, so the two stay consistent only while both read this one value.
        Dim buf_sz As Size
        ' Loc_buf is computed once from ToolStrip1.Bottom at this point, so a later change in
        ' toolbar height does not move the tab controls.
        Dim Loc_buf As Point
        '=============================================================================
        'ïœçXå„
        '=============================================================================
        buf_sz = New Size(960, 720)
        ' Every tab control is placed at x 4, directly under the toolbar.
        Loc_buf = New Point(4, ToolStrip1.Bottom)

        ' The size is set before the position, and the centring below uses buf_sz, not Me.Size.
        Me.Size = buf_sz
        ' Centres on the whole screen bounds using the fixed 960x720 size, not the working area.
        ' On a 1366x768 screen Left = 683 - 480 = 203 and Top = 384 - 360 = 24; a screen under
        ' 960x720 gives a negative offset.
        Me.Left = System.Windows.Forms.Screen.GetBounds(Me).Left + System.Windows.Forms.Screen.GetBounds(Me).Width / 2 - buf_sz.Width / 2
        ' Screen.GetBounds(Me) picks the screen holding the largest part of the form at its
        ' current location, so the form centres on that monitor; the / gives a Double that VB
        ' converts to Integer on assignment, rounding to the nearest pixel.
        Me.Top = System.Windows.Forms.Screen.GetBounds(Me).Top + System.Windows.Forms.Screen.GetBounds(Me).Height / 2 - buf_sz.Height / 2

        '-------------------------------------------------------------------
        'îwåiêF
        '-------------------------------------------------------------------
        OK_Color = System.Drawing.Color.LightCyan
        ' These four colour fields are only assigned within this file, never read here; LightCyan
        ' and MistyRose form one pair.
        NG_Color = System.Drawing.Color.MistyRose

        ' Rs_Color and Mj_Color are the plain white and black pair, separate from the LightCyan
        ' and MistyRose pair above.
        Rs_Color = System.Drawing.Color.White
        Mj_Color = System.Drawing.Color.Black

        '=============================================================================
        'âÊñ Remake
        'Å@Tab Setting
        '=============================================================================
        ReDim Tab_gm(3)
        ' Tab_gm, ToolBt, ToolBL and Pnl_Bt are parallel, indexed by page 0 to 3; the loops use
        ' Tab_gm.Length for all four, so they must keep the same length.
        ReDim ToolBt(3)
        ' ReDim without Preserve gives a fresh array, so ToolBL starts as four False values; the
        ' loop below also sets each one to False explicitly.
        ReDim ToolBL(3)
        ReDim Pnl_Bt(3)

        ' Page 0 is the only page with its own panel, Pnl_gm000; a page's tab control, button and
        ' panel share one index, so Set_Tool_Bt_Click can show them together by Index.
        idx_a = 0
        Tab_gm(idx_a) = Tab_C000
        ToolBt(idx_a) = Tool_Bt00
        Pnl_Bt(idx_a) = Pnl_gm000

        idx_a = idx_a + 1
        Tab_gm(idx_a) = Tab_C001
        ToolBt(idx_a) = Tool_Bt01
        Pnl_Bt(idx_a) = Pnl_gm001

        idx_a = idx_a + 1
        Tab_gm(idx_a) = Tab_C002
        ToolBt(idx_a) = Tool_Bt02
        ' Pages 1, 2 and 3 all use the same panel Pnl_gm001, so only pages 0 and 1 have distinct
        ' panels.
        Pnl_Bt(idx_a) = Pnl_gm001

        idx_a = idx_a + 1
        Tab_gm(idx_a) = Tab_C003
        ToolBt(idx_a) = Tool_Bt03
        Pnl_Bt(idx_a) = Pnl_gm001

        idx_a = idx_a + 1

        ' This pass turns every tab control on, and the loop that follows turns each one off
        ' again, so the state Set_Control leaves behind is set by the second loop.
        For idx_a = 0 To Tab_gm.Length - 1
            Tab_gm(idx_a).Enabled = True
            Tab_gm(idx_a).Visible = True
        Next idx_a

        ' After this loop every tab control and panel is hidden and disabled and every ToolBL is
        ' False, so no page shows until a toolbar button selects one.
        For idx_a = 0 To Tab_gm.Length - 1
            ' All four tab controls receive the same Location and so share one top-left corner;
            ' which page the user sees is decided only by Visible.
            Tab_gm(idx_a).Location = Loc_buf
            Tab_gm(idx_a).Enabled = False
            Tab_gm(idx_a).Visible = False
            ' With CheckOnClick a click toggles Checked by itself, and ToolBL records which page
            ' is really shown so Set_Tool_Bt_Click can tell a new press from an unpress.
            ToolBt(idx_a).CheckOnClick = True
            ToolBL(idx_a) = False

            ' UseVisualStyleBackColor must be False first; while it is True a tab page paints the
            ' visual-style background and its BackColor is not shown. Each page then takes the
            ' form's BackColor.
            For idx_b = 0 To Tab_gm(idx_a).TabCount - 1
                Tab_gm(idx_a).TabPages(idx_b).UseVisualStyleBackColor = False
                Tab_gm(idx_a).TabPages(idx_b).BackColor = Me.BackColor
            Next

            '===========================================================================
            'Panel
            '===========================================================================
            Pnl_Bt(idx_a).Left = 3
            Pnl_Bt(idx_a).Top = 1
            Pnl_Bt(idx_a).Enabled = False
            Pnl_Bt(idx_a).Visible = False
        Next idx_a

        '===========================================================================
        'Panel (List)
        '===========================================================================
        Pnl_gmBase.Left = 1
        ' This relies on Tab_gm(0) having been moved to Loc_buf in the loop above, so it must stay
        ' after that loop.
        Pnl_gmBase.Top = Tab_gm(0).Bottom + 1

        '=========================================================================
        'íPà ïœä∑
        '=========================================================================
        ReDim Cmb_HR_gm(4, 1)

        ' Cmb_HR_gm holds five rows of two combo boxes; rows 0 to 4 are filled in the order Uk,
        ' Rn, Sk, Yk, Sr, the same order as the kind numbers 0 to 4 passed to Set_Grid_TK_Hr
        ' below.
        idx_a = 0

        ' Within a row, idx_b 0 and 1 pick the controls ending in 000 and 001; for example
        ' Cmb_HR_gm(3, 1) is Cmb_Yk001.
        idx_b = 0
        Cmb_HR_gm(idx_a, idx_b) = Cmb_Uk000
        idx_b = idx_b + 1
        Cmb_HR_gm(idx_a, idx_b) = Cmb_Uk001

        idx_a = idx_a + 1

        idx_b = 0
        Cmb_HR_gm(idx_a, idx_b) = Cmb_Rn000
        idx_b = idx_b + 1
        Cmb_HR_gm(idx_a, idx_b) = Cmb_Rn001

        idx_a = idx_a + 1

        idx_b = 0
        Cmb_HR_gm(idx_a, idx_b) = Cmb_Sk000
        idx_b = idx_b + 1
        Cmb_HR_gm(idx_a, idx_b) = Cmb_Sk001

        idx_a = idx_a + 1

        idx_b = 0
        Cmb_HR_gm(idx_a, idx_b) = Cmb_Yk000
        idx_b = idx_b + 1
        Cmb_HR_gm(idx_a, idx_b) = Cmb_Yk001

        idx_a = idx_a + 1

        idx_b = 0
        Cmb_HR_gm(idx_a, idx_b) = Cmb_Sr000
        idx_b = idx_b + 1
        Cmb_HR_gm(idx_a, idx_b) = Cmb_Sr001

        '=========================================================================
        'íPàâÊñ, Grid Set
        '=========================================================================
        ReDim GridofTK_Uk(1)
        ' Each one-dimensional GridofTK array has two entries, indexes 0 and 1, filled from the
        ' controls whose names end in 00 and 01.
        ReDim GridofTK_Rn(1)
        ReDim GridofTK_Sk(1)
        ' GridofTK_Yk alone is two-dimensional, 2 by 2, so it holds four grids where each other
        ' kind holds two.
        ReDim GridofTK_Yk(1, 1)
        ReDim GridofTK_Sr(1)
        '-------------------------------------------------------------------------
        ReDim GridofHTK_Uk(1)
        ' The GridofHTK arrays cover Uk, Rn, Sk and Sr only; this set has no Yk array.
        ReDim GridofHTK_Rn(1)
        ReDim GridofHTK_Sk(1)
        ReDim GridofHTK_Sr(1)

        ' Each block fills entry idx_a of all nine arrays at once; for idx_a 0 these are the grids
        ' whose names end in 00, with the H-named ones going to the GridofHTK arrays.
        idx_a = 0
        GridofTK_Uk(idx_a) = GridofTK_Uk00
        GridofTK_Rn(idx_a) = GridofTK_Rn00
        GridofTK_Sk(idx_a) = GridofTK_Sk00
        ' In GridofTK_Yk the first index comes from the name's first digit and idx_a is the second
        ' index, so GridofTK_Yk10 lands at (1, 0) and GridofTK_Yk01 at (0, 1).
        GridofTK_Yk(0, idx_a) = GridofTK_Yk00
        GridofTK_Sr(idx_a) = GridofTK_Sr00
        GridofTK_Yk(1, idx_a) = GridofTK_Yk10
        '-----------------------------------------------
        GridofHTK_Uk(idx_a) = GridofTK_UkH00
        GridofHTK_Rn(idx_a) = GridofTK_RnH00
        GridofHTK_Sk(idx_a) = GridofTK_SkH00
        GridofHTK_Sr(idx_a) = GridofTK_SrH00

        ' The second block repeats the first for index 1, using the controls whose names end in 01
        ' and H01.
        idx_a = idx_a + 1
        GridofTK_Uk(idx_a) = GridofTK_Uk01
        GridofTK_Rn(idx_a) = GridofTK_Rn01
        GridofTK_Sk(idx_a) = GridofTK_Sk01
        GridofTK_Yk(0, idx_a) = GridofTK_Yk01
        GridofTK_Sr(idx_a) = GridofTK_Sr01
        GridofTK_Yk(1, idx_a) = GridofTK_Yk11
        '----------------------------------------------
        GridofHTK_Uk(idx_a) = GridofTK_UkH01
        GridofHTK_Rn(idx_a) = GridofTK_RnH01
        GridofHTK_Sk(idx_a) = GridofTK_SkH01
        GridofHTK_Sr(idx_a) = GridofTK_SrH01

        '===============================================================================
        'ëOå„íPàŸÇ›íl
        '===============================================================================
        For idx_a = 0 To 1
            ' The second argument is the kind number, and it is the same for idx_a 0 and 1, so
            ' both grids of one kind receive the same kind number.
            Set_Grid_TK_Hr(GridofTK_Uk(idx_a), 0)
            Set_Grid_TK_Hr(GridofTK_Rn(idx_a), 1)
            Set_Grid_TK_Hr(GridofTK_Sk(idx_a), 2)

            ' Both indexes run 0 to 1, so all four Yk grids are set up whichever index is the
            ' side.
            For idx_b = 0 To 1
                ' All four Yk grids receive kind 3, the Yk row of Cmb_HR_gm.
                Set_Grid_TK_Hr(GridofTK_Yk(idx_a, idx_b), 3)
            Next idx_b

            ' Sr takes kind 4, the last row of Cmb_HR_gm.
            Set_Grid_TK_Hr(GridofTK_Sr(idx_a), 4)

            '===============================================================================
            'çáåvíl
            '===============================================================================
            Set_Grid_TK_Hr_Hky(GridofHTK_Uk(idx_a))
            ' Set_Grid_TK_Hr_Hky takes only the grid, with no kind number; over both passes of the
            ' outer loop it runs on eight grids.
            Set_Grid_TK_Hr_Hky(GridofHTK_Rn(idx_a))
            Set_Grid_TK_Hr_Hky(GridofHTK_Sr(idx_a))
            Set_Grid_TK_Hr_Hky(GridofHTK_Sk(idx_a))
        Next idx_a

        '===============================================================================
        'TAB C001 Uke
        'GridofGnk_Uk(Idx_a, Idx_b)
        '===============================================================================
        ReDim GridofGnk_Uk(1, 8)
        '-------------------------------------------------------------------------------
        idx_a = 0
        ' Row 0 takes the nine grids GridofGnk_Uk000 to Uk008; in each name the last two digits
        ' equal idx_b and the first digit equals idx_a.
        idx_b = 0
        GridofGnk_Uk(idx_a, idx_b) = GridofGnk_Uk000
        idx_b = idx_b + 1
        GridofGnk_Uk(idx_a, idx_b) = GridofGnk_Uk001
        idx_b = idx_b + 1
        GridofGnk_Uk(idx_a, idx_b) = GridofGnk_Uk002
        idx_b = idx_b + 1
        GridofGnk_Uk(idx_a, idx_b) = GridofGnk_Uk003
        idx_b = idx_b + 1
        GridofGnk_Uk(idx_a, idx_b) = GridofGnk_Uk004
        idx_b = idx_b + 1
        GridofGnk_Uk(idx_a, idx_b) = GridofGnk_Uk005
        idx_b = idx_b + 1
        GridofGnk_Uk(idx_a, idx_b) = GridofGnk_Uk006
        idx_b = idx_b + 1
        GridofGnk_Uk(idx_a, idx_b) = GridofGnk_Uk007
        idx_b = idx_b + 1
        GridofGnk_Uk(idx_a, idx_b) = GridofGnk_Uk008
        '-------------------------------------------------------------------------------
        idx_a = 1
        ' Row 1 takes GridofGnk_Uk100 to Uk108 in the same column order.
        idx_b = 0
        GridofGnk_Uk(idx_a, idx_b) = GridofGnk_Uk100
        idx_b = idx_b + 1
        GridofGnk_Uk(idx_a, idx_b) = GridofGnk_Uk101
        idx_b = idx_b + 1
        GridofGnk_Uk(idx_a, idx_b) = GridofGnk_Uk102
        idx_b = idx_b + 1
        GridofGnk_Uk(idx_a, idx_b) = GridofGnk_Uk103
        idx_b = idx_b + 1
        GridofGnk_Uk(idx_a, idx_b) = GridofGnk_Uk104
        idx_b = idx_b + 1
        GridofGnk_Uk(idx_a, idx_b) = GridofGnk_Uk105
        idx_b = idx_b + 1
        GridofGnk_Uk(idx_a, idx_b) = GridofGnk_Uk106
        idx_b = idx_b + 1
        GridofGnk_Uk(idx_a, idx_b) = GridofGnk_Uk107
        idx_b = idx_b + 1
        GridofGnk_Uk(idx_a, idx_b) = GridofGnk_Uk108

        ' The ReDim bounds (1, 8) give two rows of nine, and these loop bounds must agree with
        ' them; adding a grid means raising both the array bound and the loop bound.
        For idx_a = 0 To 1
            For idx_b = 0 To 8
                ' Set_Grid_Gk_Uk receives the column idx_b, not the row, so GridofGnk_Uk005 and
                ' GridofGnk_Uk105 are both set up as position 5.
                Set_Grid_Gk_Uk(GridofGnk_Uk(idx_a, idx_b), idx_b)
            Next idx_b
        Next idx_a

        '===============================================================================
        'TAB C001 Runtou
        'GridofGnk_Rn(Idx_a, Idx_b)
        '===============================================================================
        ReDim GridofGnk_Rn(1, 8)
        '-------------------------------------------------------------------------------
        idx_a = 0
        ' This block has the same layout as the Uk block: row 0 takes GridofGnk_Rn000 to Rn008 and
        ' row 1 takes Rn100 to Rn108.
        idx_b = 0
        GridofGnk_Rn(idx_a, idx_b) = GridofGnk_Rn000
        idx_b = idx_b + 1
        GridofGnk_Rn(idx_a, idx_b) = GridofGnk_Rn001
        idx_b = idx_b + 1
        GridofGnk_Rn(idx_a, idx_b) = GridofGnk_Rn002
        idx_b = idx_b + 1
        GridofGnk_Rn(idx_a, idx_b) = GridofGnk_Rn003
        idx_b = idx_b + 1
        GridofGnk_Rn(idx_a, idx_b) = GridofGnk_Rn004
        idx_b = idx_b + 1
        GridofGnk_Rn(idx_a, idx_b) = GridofGnk_Rn005
        idx_b = idx_b + 1
        GridofGnk_Rn(idx_a, idx_b) = GridofGnk_Rn006
        idx_b = idx_b + 1
        GridofGnk_Rn(idx_a, idx_b) = GridofGnk_Rn007
        idx_b = idx_b + 1
        GridofGnk_Rn(idx_a, idx_b) = GridofGnk_Rn008
        '-------------------------------------------------------------------------------
        idx_a = 1
        idx_b = 0
        GridofGnk_Rn(idx_a, idx_b) = GridofGnk_Rn100
        idx_b = idx_b + 1
        GridofGnk_Rn(idx_a, idx_b) = GridofGnk_Rn101
        idx_b = idx_b + 1
        GridofGnk_Rn(idx_a, idx_b) = GridofGnk_Rn102
        idx_b = idx_b + 1
        GridofGnk_Rn(idx_a, idx_b) = GridofGnk_Rn103
        idx_b = idx_b + 1
        GridofGnk_Rn(idx_a, idx_b) = GridofGnk_Rn104
        idx_b = idx_b + 1
        GridofGnk_Rn(idx_a, idx_b) = GridofGnk_Rn105
        idx_b = idx_b + 1
        GridofGnk_Rn(idx_a, idx_b) = GridofGnk_Rn106
        idx_b = idx_b + 1
        GridofGnk_Rn(idx_a, idx_b) = GridofGnk_Rn107
        idx_b = idx_b + 1
        GridofGnk_Rn(idx_a, idx_b) = GridofGnk_Rn108

        For idx_a = 0 To 1
            For idx_b = 0 To 8
                ' Position idx_b again decides the setup, and both rows pass the same nine
                ' positions, 0 to 8.
                Set_Grid_Gk_Rn(GridofGnk_Rn(idx_a, idx_b), idx_b)
            Next idx_b
        Next idx_a

        '===============================================================================
        'TAB C001 Shikatu
        'GridofGnk_Sr(Idx_a, Idx_b)
        '===============================================================================
        ReDim GridofGnk_Sr(1, 8)
        '-------------------------------------------------------------------------------
        idx_a = 0
        ' Row 0 takes GridofGnk_Sr000 to Sr008 and row 1 takes Sr100 to Sr108, matching the
        ' two-by-nine shape of the Rn block.
        idx_b = 0
        GridofGnk_Sr(idx_a, idx_b) = GridofGnk_Sr000
        idx_b = idx_b + 1
        GridofGnk_Sr(idx_a, idx_b) = GridofGnk_Sr001
        idx_b = idx_b + 1
        GridofGnk_Sr(idx_a, idx_b) = GridofGnk_Sr002
        idx_b = idx_b + 1
        GridofGnk_Sr(idx_a, idx_b) = GridofGnk_Sr003
        idx_b = idx_b + 1
        GridofGnk_Sr(idx_a, idx_b) = GridofGnk_Sr004
        idx_b = idx_b + 1
        GridofGnk_Sr(idx_a, idx_b) = GridofGnk_Sr005
        idx_b = idx_b + 1
        GridofGnk_Sr(idx_a, idx_b) = GridofGnk_Sr006
        idx_b = idx_b + 1
        GridofGnk_Sr(idx_a, idx_b) = GridofGnk_Sr007
        idx_b = idx_b + 1
        GridofGnk_Sr(idx_a, idx_b) = GridofGnk_Sr008
        '-------------------------------------------------------------------------------
        idx_a = 1
        idx_b = 0
        GridofGnk_Sr(idx_a, idx_b) = GridofGnk_Sr100
        idx_b = idx_b + 1
        GridofGnk_Sr(idx_a, idx_b) = GridofGnk_Sr101
        idx_b = idx_b + 1
        GridofGnk_Sr(idx_a, idx_b) = GridofGnk_Sr102
        idx_b = idx_b + 1
        GridofGnk_Sr(idx_a, idx_b) = GridofGnk_Sr103
        idx_b = idx_b + 1
        GridofGnk_Sr(idx_a, idx_b) = GridofGnk_Sr104
        idx_b = idx_b + 1
        GridofGnk_Sr(idx_a, idx_b) = GridofGnk_Sr105
        idx_b = idx_b + 1
        GridofGnk_Sr(idx_a, idx_b) = GridofGnk_Sr106
        idx_b = idx_b + 1
        GridofGnk_Sr(idx_a, idx_b) = GridofGnk_Sr107
        idx_b = idx_b + 1
        GridofGnk_Sr(idx_a, idx_b) = GridofGnk_Sr108

        For idx_a = 0 To 1
            For idx_b = 0 To 8
                ' The Sr grids are set up with the same routine as the Rn grids, position 0 to 8.
                Set_Grid_Gk_Rn(GridofGnk_Sr(idx_a, idx_b), idx_b)
            Next idx_b
        Next idx_a

        '===============================================================================
        'TAB C001 Shikatu
        'GridofGnk_Sk(Idx_a, Idx_b) ÉÜÅ[ÉU-è∞äQ
        '===============================================================================
        ReDim GridofGnk_Sk(1, 10)
        '-------------------------------------------------------------------------------
        idx_a = 0
        ' The bounds (1, 10) give two rows of eleven, so this block runs to Sk010 and Sk110, two
        ' more grids per row than the Uk, Rn and Sr blocks.
        idx_b = 0
        GridofGnk_Sk(idx_a, idx_b) = GridofGnk_Sk000
        idx_b = idx_b + 1
        GridofGnk_Sk(idx_a, idx_b) = GridofGnk_Sk001
        idx_b = idx_b + 1
        GridofGnk_Sk(idx_a, idx_b) = GridofGnk_Sk002
        idx_b = idx_b + 1
        GridofGnk_Sk(idx_a, idx_b) = GridofGnk_Sk003
        idx_b = idx_b + 1
        GridofGnk_Sk(idx_a, idx_b) = GridofGnk_Sk004
        idx_b = idx_b + 1
        GridofGnk_Sk(idx_a, idx_b) = GridofGnk_Sk005
        idx_b = idx_b + 1
        GridofGnk_Sk(idx_a, idx_b) = GridofGnk_Sk006
        idx_b = idx_b + 1
        GridofGnk_Sk(idx_a, idx_b) = GridofGnk_Sk007
        idx_b = idx_b + 1
        GridofGnk_Sk(idx_a, idx_b) = GridofGnk_Sk008
        idx_b = idx_b + 1
        GridofGnk_Sk(idx_a, idx_b) = GridofGnk_Sk009
        idx_b = idx_b + 1
        GridofGnk_Sk(idx_a, idx_b) = GridofGnk_Sk010
        '-------------------------------------------------------------------------------
        idx_a = 1
        idx_b = 0
        GridofGnk_Sk(idx_a, idx_b) = GridofGnk_Sk100
        idx_b = idx_b + 1
        GridofGnk_Sk(idx_a, idx_b) = GridofGnk_Sk101
        idx_b = idx_b + 1
        GridofGnk_Sk(idx_a, idx_b) = GridofGnk_Sk102
        idx_b = idx_b + 1
        GridofGnk_Sk(idx_a, idx_b) = GridofGnk_Sk103
        idx_b = idx_b + 1
        GridofGnk_Sk(idx_a, idx_b) = GridofGnk_Sk104
        idx_b = idx_b + 1
        GridofGnk_Sk(idx_a, idx_b) = GridofGnk_Sk105
        idx_b = idx_b + 1
        GridofGnk_Sk(idx_a, idx_b) = GridofGnk_Sk106
        idx_b = idx_b + 1
        GridofGnk_Sk(idx_a, idx_b) = GridofGnk_Sk107
        idx_b = idx_b + 1
        GridofGnk_Sk(idx_a, idx_b) = GridofGnk_Sk108
        idx_b = idx_b + 1
        GridofGnk_Sk(idx_a, idx_b) = GridofGnk_Sk109
        idx_b = idx_b + 1
        GridofGnk_Sk(idx_a, idx_b) = GridofGnk_Sk110

        For idx_a = 0 To 1
            For idx_b = 0 To 10
                ' Positions here run 0 to 10, so Set_Grid_Gk_Sk receives the values 9 and 10,
                ' which the nine-column routines above never get.
                Set_Grid_Gk_Sk(GridofGnk_Sk(idx_a, idx_b), idx_b)
            Next idx_b
        Next idx_a

        '===============================================================================
        'TAB C001 Skn_Kyk
        'GridofGnk_Yk(Idx_a, Idx_b, Idx_C)
        '===============================================================================
        ReDim GridofGnk_Yk(1, 1, 1)
        '-------------------------------------------------------------------------------
        idx_a = 0
        ' In the filling below, the first index is written as a literal 0 or 1 and idx_a is the
        ' middle index; GridofGnk_Yk000 goes to (0, 0, 0) and GridofGnk_Yk001 to (0, 0, 1).
        idx_b = 0
        GridofGnk_Yk(0, idx_a, idx_b) = GridofGnk_Yk000
        idx_b = idx_b + 1
        GridofGnk_Yk(0, idx_a, idx_b) = GridofGnk_Yk001
        '------------------------------------------------------------------------------
        idx_b = idx_b + 1
        idx_b = 0
        ' This group uses first index 1, so GridofGnk_Yk010 lands at (1, 0, 0): the name's second
        ' digit gives the first index and its first digit gives the middle index.
        GridofGnk_Yk(1, idx_a, idx_b) = GridofGnk_Yk010
        idx_b = idx_b + 1
        GridofGnk_Yk(1, idx_a, idx_b) = GridofGnk_Yk011
        idx_b = idx_b + 1
        '------------------------------------------------------------------------------
        idx_a = 1
        idx_b = 0
        ' With idx_a 1 the middle index is 1, so GridofGnk_Yk100 goes to (0, 1, 0) and
        ' GridofGnk_Yk110 below goes to (1, 1, 0).
        GridofGnk_Yk(0, idx_a, idx_b) = GridofGnk_Yk100
        idx_b = idx_b + 1
        GridofGnk_Yk(0, idx_a, idx_b) = GridofGnk_Yk101
        '------------------------------------------------------------------------------
        idx_b = idx_b + 1
        idx_b = 0
        GridofGnk_Yk(1, idx_a, idx_b) = GridofGnk_Yk110
        idx_b = idx_b + 1
        GridofGnk_Yk(1, idx_a, idx_b) = GridofGnk_Yk111
        idx_b = idx_b + 1
        '------------------------------------------------------------------------------
        For idx_a = 0 To 1
            For idx_b = 0 To 1
                ' idx_c is declared inside the loop body, so its scope is this block only, and the
                ' For statement assigns it before each use.
                Dim idx_c As Integer

                For idx_c = 0 To 1
                    ' Only the last index is passed, so GridofGnk_Yk011, stored at (1, 0, 1), is
                    ' set up as position 1, like every grid whose name ends in 1.
                    Set_Grid_Gk_Yk(GridofGnk_Yk(idx_a, idx_b, idx_c), idx_c)
                Next idx_c
            Next idx_b
        Next idx_a

        '===============================================================================
        'TxtBox 
        '===============================================================================
        ReDim Txt_EdtUk(1)
        ' Each kind has one text box per index, 0 and 1, and a 2 by 2 block of combo boxes; all
        ' four kinds share these shapes, so the loop below handles them together.
        ReDim Cmb_EdtUk(1, 1)

        ReDim Txt_EdtRn(1)
        ReDim Cmb_EdtRn(1, 1)

        ReDim Txt_EdtSr(1)
        ReDim Cmb_EdtSr(1, 1)

        ReDim Txt_EdtSk(1)
        ReDim Cmb_EdtSk(1, 1)

        ' Index 0 takes the controls whose names end in 0; in the combo names the middle digit
        ' equals idx_b, so Cmb_EdU010 goes to (0, 1).
        idx_a = 0
        idx_b = 0

        Txt_EdtUk(idx_a) = Txt_EdU000
        Txt_EdtRn(idx_a) = Txt_EdR000
        Txt_EdtSk(idx_a) = Txt_EdS000
        ' Sr uses the EdR1xx controls while Rn uses EdR0xx.
        Txt_EdtSr(idx_a) = Txt_EdR100

        Cmb_EdtUk(idx_a, idx_b) = Cmb_EdU000
        Cmb_EdtRn(idx_a, idx_b) = Cmb_EdR000
        Cmb_EdtSk(idx_a, idx_b) = Cmb_EdS000
        ' The Sr combos are Cmb_EdR100 and Cmb_EdR110; the 1 right after EdR separates them from
        ' the Rn combos Cmb_EdR000 and Cmb_EdR010.
        Cmb_EdtSr(idx_a, idx_b) = Cmb_EdR100

        idx_b = idx_b + 1

        Cmb_EdtUk(idx_a, idx_b) = Cmb_EdU010
        Cmb_EdtRn(idx_a, idx_b) = Cmb_EdR010
        Cmb_EdtSk(idx_a, idx_b) = Cmb_EdS010
        Cmb_EdtSr(idx_a, idx_b) = Cmb_EdR110

        ' Index 1 takes the controls whose names end in 1, so a name's last digit equals idx_a;
        ' for example, Cmb_EdtSk(1, 1) is Cmb_EdS011.
        idx_a = 1
        idx_b = 0

        Txt_EdtUk(idx_a) = Txt_EdU001
        Txt_EdtRn(idx_a) = Txt_EdR001
        Txt_EdtSk(idx_a) = Txt_EdS001
        Txt_EdtSr(idx_a) = Txt_EdR101

        Cmb_EdtUk(idx_a, idx_b) = Cmb_EdU001
        Cmb_EdtRn(idx_a, idx_b) = Cmb_EdR001
        Cmb_EdtSk(idx_a, idx_b) = Cmb_EdS001
        Cmb_EdtSr(idx_a, idx_b) = Cmb_EdR101

        idx_b = idx_b + 1

        Cmb_EdtUk(idx_a, idx_b) = Cmb_EdU011
        Cmb_EdtRn(idx_a, idx_b) = Cmb_EdR011
        Cmb_EdtSk(idx_a, idx_b) = Cmb_EdS011
        Cmb_EdtSr(idx_a, idx_b) = Cmb_EdR111

        For idx_a = 0 To 1
            ' moFnt must already be assigned when Set_Control runs.
            Txt_EdtUk(idx_a).Font = moFnt
            Txt_EdtRn(idx_a).Font = moFnt
            Txt_EdtSr(idx_a).Font = moFnt
            Txt_EdtSk(idx_a).Font = moFnt

            ' All eight text boxes start hidden, and this method never shows them.
            Txt_EdtUk(idx_a).Visible = False
            Txt_EdtRn(idx_a).Visible = False
            Txt_EdtSr(idx_a).Visible = False
            Txt_EdtSk(idx_a).Visible = False

            For idx_b = 0 To 1
                ' DropDownList lets the user pick only an existing item, so no typed text reaches
                ' these lists.
                Cmb_EdtUk(idx_a, idx_b).DropDownStyle = ComboBoxStyle.DropDownList
                Cmb_EdtRn(idx_a, idx_b).DropDownStyle = ComboBoxStyle.DropDownList
                Cmb_EdtSr(idx_a, idx_b).DropDownStyle = ComboBoxStyle.DropDownList
                Cmb_EdtSk(idx_a, idx_b).DropDownStyle = ComboBoxStyle.DropDownList

                Cmb_EdtUk(idx_a, idx_b).Font = moFnt
                Cmb_EdtRn(idx_a, idx_b).Font = moFnt
                Cmb_EdtSr(idx_a, idx_b).Font = moFnt
                Cmb_EdtSk(idx_a, idx_b).Font = moFnt

                ' Each combo box also starts hidden; this method only sets its style, font and
                ' content.
                Cmb_EdtUk(idx_a, idx_b).Visible = False
                Cmb_EdtRn(idx_a, idx_b).Visible = False
                Cmb_EdtSr(idx_a, idx_b).Visible = False
                Cmb_EdtSk(idx_a, idx_b).Visible = False

                ' idx_b picks the content for the first or second unit list, the same for every
                ' side and kind.
                Set_Cmb_TK(Cmb_EdtUk(idx_a, idx_b), idx_b)
                ' Set_Cmb_TK runs after the style is set to DropDownList, once for each of the
                ' sixteen combo boxes, which are four kinds by two indexes by two lists.
                Set_Cmb_TK(Cmb_EdtRn(idx_a, idx_b), idx_b)
                Set_Cmb_TK(Cmb_EdtSr(idx_a, idx_b), idx_b)
                Set_Cmb_TK(Cmb_EdtSk(idx_a, idx_b), idx_b)
            Next idx_b
        Next idx_a

        '=========================================================================
        'ÉäÉXÉgÉ{ÉbÉNÉXÇÃèâä˙âª
        '=========================================================================
        ReDim Cmb_Edt(1)

        ' Cmb_Edt is separate from the per-kind arrays above and holds only Cmb_gm000 and
        ' Cmb_gm001.
        Cmb_Edt(0) = Cmb_gm000
        Cmb_Edt(1) = Cmb_gm001

        For idx_a = 0 To 1
            ' The array index is passed as the second argument, so Cmb_gm000 receives 0 and
            ' Cmb_gm001 receives 1.
            Set_Cmb_Edt(Cmb_Edt(idx_a), idx_a)
        Next

        '=========================================================================
        'ÉpÉâÉÅÅ[É^ÅÇÉAÉCÉRÉìè„
        '=========================================================================
        ReDim Pic_Hr(3, 1)
        ' These five arrays share the 4 by 2 shape; Pic_Hg gets no control here and is filled with
        ' Graphics objects in the last loop.
        ReDim Pic_Hg(3, 1)
        ReDim Lbl_Hr(3, 1)
        ReDim Lbl_Cn(3, 1)
        ReDim Pnl_Cl(3, 1)

        ' In these names the middle digit is idx_a and the last digit is idx_b; Lbl_Hr021, for
        ' instance, is stored at (2, 1).
        idx_a = 0
        idx_b = 0
        Lbl_Hr(idx_a, idx_b) = Lbl_Hr000
        Lbl_Cn(idx_a, idx_b) = Lbl_Cn000
        Pic_Hr(idx_a, idx_b) = Pic_Hr000
        Pnl_Cl(idx_a, idx_b) = Pnl_Cl000

        idx_b = idx_b + 1
        Lbl_Hr(idx_a, idx_b) = Lbl_Hr001
        Lbl_Cn(idx_a, idx_b) = Lbl_Cn001
        Pic_Hr(idx_a, idx_b) = Pic_Hr001
        Pnl_Cl(idx_a, idx_b) = Pnl_Cl001

        '-------------------------------------------------------------------------------
        idx_a = 1
        idx_b = 0
        Lbl_Hr(idx_a, idx_b) = Lbl_Hr010
        Lbl_Cn(idx_a, idx_b) = Lbl_Cn010
        Pic_Hr(idx_a, idx_b) = Pic_Hr010
        Pnl_Cl(idx_a, idx_b) = Pnl_Cl010

        idx_b = idx_b + 1
        Lbl_Hr(idx_a, idx_b) = Lbl_Hr011
        Lbl_Cn(idx_a, idx_b) = Lbl_Cn011
        Pic_Hr(idx_a, idx_b) = Pic_Hr011
        Pnl_Cl(idx_a, idx_b) = Pnl_Cl011

        '-------------------------------------------------------------------------------
        idx_a = 2
        idx_b = 0
        Lbl_Hr(idx_a, idx_b) = Lbl_Hr020
        Lbl_Cn(idx_a, idx_b) = Lbl_Cn020
        Pic_Hr(idx_a, idx_b) = Pic_Hr020
        Pnl_Cl(idx_a, idx_b) = Pnl_Cl020

        idx_b = idx_b + 1
        Lbl_Hr(idx_a, idx_b) = Lbl_Hr021
        Lbl_Cn(idx_a, idx_b) = Lbl_Cn021
        Pic_Hr(idx_a, idx_b) = Pic_Hr021
        Pnl_Cl(idx_a, idx_b) = Pnl_Cl021

        '-------------------------------------------------------------------------------
        idx_a = 3
        idx_b = 0
        Lbl_Hr(idx_a, idx_b) = Lbl_Hr030
        Lbl_Cn(idx_a, idx_b) = Lbl_Cn030
        Pic_Hr(idx_a, idx_b) = Pic_Hr030
        Pnl_Cl(idx_a, idx_b) = Pnl_Cl030

        idx_b = idx_b + 1
        Lbl_Hr(idx_a, idx_b) = Lbl_Hr031
        Lbl_Cn(idx_a, idx_b) = Lbl_Cn031
        Pic_Hr(idx_a, idx_b) = Pic_Hr031
        Pnl_Cl(idx_a, idx_b) = Pnl_Cl031

        '-------------------------------------------------------------------------------
        ReDim Gpb_Uke(1, 3)
        ' In the names Gpb_gmXYZ, X marks the array (0 Uke, 1 Rnt, 2 Syk, 3 Ykk), Y equals idx_a
        ' and Z equals idx_b; Gpb_Uke(1, 2) is Gpb_gm012.
        idx_a = 0
        idx_b = 0
        Gpb_Uke(idx_a, idx_b) = Gpb_gm000
        idx_b = idx_b + 1
        Gpb_Uke(idx_a, idx_b) = Gpb_gm001
        idx_b = idx_b + 1
        Gpb_Uke(idx_a, idx_b) = Gpb_gm002
        idx_b = idx_b + 1
        Gpb_Uke(idx_a, idx_b) = Gpb_gm003
        idx_b = idx_b + 1

        idx_a = 1
        idx_b = 0
        Gpb_Uke(idx_a, idx_b) = Gpb_gm010
        idx_b = idx_b + 1
        Gpb_Uke(idx_a, idx_b) = Gpb_gm011
        idx_b = idx_b + 1
        Gpb_Uke(idx_a, idx_b) = Gpb_gm012
        idx_b = idx_b + 1
        Gpb_Uke(idx_a, idx_b) = Gpb_gm013
        idx_b = idx_b + 1

        '-------------------------------------------------------------------------------
        ReDim Gpb_Rnt(1, 3)
        ' Gpb_Rnt has the same 2 by 4 shape as Gpb_Uke and is filled from the Gpb_gm1 controls.
        idx_a = 0
        idx_b = 0
        Gpb_Rnt(idx_a, idx_b) = Gpb_gm100
        idx_b = idx_b + 1
        Gpb_Rnt(idx_a, idx_b) = Gpb_gm101
        idx_b = idx_b + 1
        Gpb_Rnt(idx_a, idx_b) = Gpb_gm102
        idx_b = idx_b + 1
        Gpb_Rnt(idx_a, idx_b) = Gpb_gm103
        idx_b = idx_b + 1

        idx_a = 1
        idx_b = 0
        Gpb_Rnt(idx_a, idx_b) = Gpb_gm110
        idx_b = idx_b + 1
        Gpb_Rnt(idx_a, idx_b) = Gpb_gm111
        idx_b = idx_b + 1
        Gpb_Rnt(idx_a, idx_b) = Gpb_gm112
        idx_b = idx_b + 1
        Gpb_Rnt(idx_a, idx_b) = Gpb_gm113
        idx_b = idx_b + 1

        '-------------------------------------------------------------------------------
        ReDim Gpb_Syk(3, 3)
        ' Gpb_Syk alone has four rows, 0 to 3, so it holds sixteen group boxes, Gpb_gm200 to
        ' Gpb_gm233.
        idx_a = 0
        idx_b = 0
        Gpb_Syk(idx_a, idx_b) = Gpb_gm200
        idx_b = idx_b + 1
        Gpb_Syk(idx_a, idx_b) = Gpb_gm201
        idx_b = idx_b + 1
        Gpb_Syk(idx_a, idx_b) = Gpb_gm202
        idx_b = idx_b + 1
        Gpb_Syk(idx_a, idx_b) = Gpb_gm203
        idx_b = idx_b + 1

        idx_a = 1
        idx_b = 0
        Gpb_Syk(idx_a, idx_b) = Gpb_gm210
        idx_b = idx_b + 1
        Gpb_Syk(idx_a, idx_b) = Gpb_gm211
        idx_b = idx_b + 1
        Gpb_Syk(idx_a, idx_b) = Gpb_gm212
        idx_b = idx_b + 1
        Gpb_Syk(idx_a, idx_b) = Gpb_gm213
        idx_b = idx_b + 1

        idx_a = 2
        idx_b = 0
        Gpb_Syk(idx_a, idx_b) = Gpb_gm220
        idx_b = idx_b + 1
        Gpb_Syk(idx_a, idx_b) = Gpb_gm221
        idx_b = idx_b + 1
        Gpb_Syk(idx_a, idx_b) = Gpb_gm222
        idx_b = idx_b + 1
        Gpb_Syk(idx_a, idx_b) = Gpb_gm223
        idx_b = idx_b + 1

        idx_a = 3
        idx_b = 0
        Gpb_Syk(idx_a, idx_b) = Gpb_gm230
        idx_b = idx_b + 1
        Gpb_Syk(idx_a, idx_b) = Gpb_gm231
        idx_b = idx_b + 1
        Gpb_Syk(idx_a, idx_b) = Gpb_gm232
        idx_b = idx_b + 1
        Gpb_Syk(idx_a, idx_b) = Gpb_gm233
        idx_b = idx_b + 1

        '-------------------------------------------------------------------------------
        ReDim Gpb_Ykk(1, 1)
        ' Gpb_Ykk is the smallest of these arrays, 2 by 2, holding Gpb_gm300 to Gpb_gm311.
        idx_a = 0
        idx_b = 0
        Gpb_Ykk(idx_a, idx_b) = Gpb_gm300
        idx_b = idx_b + 1
        Gpb_Ykk(idx_a, idx_b) = Gpb_gm301
        idx_b = idx_b + 1

        idx_a = 1
        idx_b = 0
        Gpb_Ykk(idx_a, idx_b) = Gpb_gm310
        idx_b = idx_b + 1
        Gpb_Ykk(idx_a, idx_b) = Gpb_gm311
        idx_b = idx_b + 1

        '=========================================================================
        'Å°pictureå©ê¸
        '=========================================================================
        For idx_a = 0 To 3
            ' The bounds 0 to 3 and 0 to 1 match the Pic_Hr and Pic_Hg shape, so each picture box
            ' gets its own bitmap and Graphics.
            For idx_b = 0 To 1
                ' The bitmap is sized from the client area at this moment and stays that size if
                ' the picture box is resized later; a zero width or height here makes the Bitmap
                ' constructor throw ArgumentException.
                Pic_Hr(idx_a, idx_b).Image = New Bitmap(Pic_Hr(idx_a, idx_b).ClientRectangle.Width, Pic_Hr(idx_a, idx_b).ClientRectangle.Height)
                ' Drawing through Pic_Hg changes the bitmap only; the picture box shows it after
                ' it is invalidated or refreshed.
                Pic_Hg(idx_a, idx_b) = Graphics.FromImage(Pic_Hr(idx_a, idx_b).Image)
            Next idx_b
        Next idx_a

    End Sub

    ''' <summary>
    ''' Shows the tab control and panel for page Index and releases every other toolbar button;
    ''' Index must be 0 to 3.
    ''' </summary>
    Private Sub Set_Tool_Bt_Click(ByVal Index As Integer)

        Dim idx As Integer

        ' The page switches only when the button has just become checked while ToolBL still marks
        ' that page as not shown; VB's And evaluates both sides, which is harmless here.
        If ToolBt(Index).Checked = True And ToolBt(Index).Checked = Not (ToolBL(Index)) Then

            ' Setting ToolBL(Index) first records the page as shown, so if the routine runs again
            ' for the same button while it stays checked, the test above fails, the Else test
            ' fails too, and nothing happens.
            ToolBL(Index) = True

            ' The loop hides every tab control and panel, the chosen one included, and resets the
            ' other buttons; the chosen page is shown only after the loop ends.
            For idx = 0 To Tab_gm.Length - 1
                Tab_gm(idx).Enabled = False
                Tab_gm(idx).Visible = False

                ' Example: with page 0 on screen and Tool_Bt02 clicked, Index is 2, so buttons 0,
                ' 1 and 3 lose Checked and their ToolBL entries, while button 2 keeps both True.
                If Index <> idx Then
                    ' ToolBL is cleared before Checked is cleared, so if unchecking re-enters this
                    ' routine for that button it sees Checked False with ToolBL False and does
                    ' nothing.
                    ToolBL(idx) = False
                    ToolBt(idx).Checked = False
                End If
                ' Pages 1 to 3 share Pnl_gm001, so every panel must be hidden in this loop before
                ' the chosen one is shown below; hiding after showing would hide the shared panel
                ' again.
                Pnl_Bt(idx).Enabled = False
                Pnl_Bt(idx).Visible = False
            Next idx

            Tab_gm(Index).Enabled = True
            Tab_gm(Index).Visible = True
            ' Focus only takes effect on a visible, enabled control, so this must follow the two
            ' lines above.
            Tab_gm(Index).Focus()

            Tab_gm(Index).Enabled = True
            Tab_gm(Index).Visible = True
            ' The panel for Index is shown last; for Index 2 or 3 this is Pnl_gm001, the same
            ' panel page 1 uses.
            Pnl_Bt(Index).Enabled = True
            Pnl_Bt(Index).Visible = True
        Else
            ' Pressing the button of the page already on screen unchecks it; it is checked again
            ' so one button always stays pressed and the page stays shown.
            If ToolBt(Index).Checked = False And ToolBL(Index) = True Then
                ' If this assignment causes another call for the same Index, that call finds
                ' Checked True and ToolBL True, matches neither branch and returns without
                ' changing anything.
                ToolBt(Index).Checked = True
            End If
        End If

    End Sub

    ''' <summary>
    ''' Hides and disables all four toolbar buttons and then marks button 0 as checked; ToolBt must
    ''' already be filled by Set_Control.
    ''' </summary>
    Private Sub Chk_Btn_Data()

        Dim idx As Integer

        ' The bound 3 matches ReDim ToolBt(3).
        For idx = 0 To 3
            ' A hidden, disabled button takes no clicks, so no page change can start from these
            ' buttons while they stay in this state.
            ToolBt(idx).Visible = False
            ToolBt(idx).Enabled = False
        Next

        ' Checking button 0 does not set ToolBL(0), so a later Set_Tool_Bt_Click(0) with Checked
        ' True still sees ToolBL(0) as False and shows page 0.
        idx = 0
        ' Checked can be set on a hidden, disabled button, so page 0 is the one marked selected.
        ToolBt(idx).Checked = True

    End Sub
End Class
