<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmRslt
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Private holder for non-control components, reachable only from this class. The class is
    ''' marked DesignerGenerated, so when no Sub New is written, the default constructor Visual
    ''' Basic supplies calls InitializeComponent. A hand-written Sub New has to make that call
    ''' itself, because the control fields below are only declared here and none of them is created.
    ''' </summary>
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Each Friend WithEvents field is a property over a hidden backing field. Assigning a new
    ''' Label moves every Handles-clause handler from the old object to the new one, and assigning
    ''' Nothing unhooks them. Friend lets any code in the same assembly read or replace the control.
    ''' </summary>
    Friend WithEvents Label52 As System.Windows.Forms.Label
    ''' <summary>
    ''' Field order here has no effect on layout or painting. Stacking and parentage come from each
    ''' control's place in a Controls collection. A control has at most one parent, so adding it to
    ''' another panel's Controls takes it out of the first.
    ''' </summary>
    Friend WithEvents Panel32 As System.Windows.Forms.Panel
    ''' <summary>
    ''' A Label shows an ampersand in its Text as an underline on the next character and drops the
    ''' ampersand, unless UseMnemonic is False. So "A&amp;B" would appear as AB. Text that can hold
    ''' that sign needs UseMnemonic off or the sign doubled.
    ''' </summary>
    Friend WithEvents Label54 As System.Windows.Forms.Label
    Friend WithEvents Label57 As System.Windows.Forms.Label
    Friend WithEvents Label59 As System.Windows.Forms.Label
    ''' <summary>
    ''' A child's Location is measured from its parent's client area, not from the form. For
    ''' example, a label at (10, 5) inside a borderless, unscrolled panel at (200, 40) is drawn at
    ''' form point (210, 45).
    ''' </summary>
    Friend WithEvents Panel35 As System.Windows.Forms.Panel
    Friend WithEvents Label60 As System.Windows.Forms.Label
    Friend WithEvents Label61 As System.Windows.Forms.Label
    Friend WithEvents Label62 As System.Windows.Forms.Label
    ''' <summary>
    ''' Visible on a child reflects the whole parent chain. After Label.Visible = True, reading it
    ''' back still gives False while the containing panel or the form is hidden.
    ''' </summary>
    Friend WithEvents Panel36 As System.Windows.Forms.Panel
    Friend WithEvents Label64 As System.Windows.Forms.Label
    ''' <summary>
    ''' Enabled works the same way. A disabled panel makes each control inside it read Enabled =
    ''' False and draw greyed. The child's own setting is kept and returns when the panel is enabled
    ''' again.
    ''' </summary>
    Friend WithEvents Panel39 As System.Windows.Forms.Panel
    Friend WithEvents Label63 As System.Windows.Forms.Label
    Friend WithEvents Label67 As System.Windows.Forms.Label
    Friend WithEvents Label68 As System.Windows.Forms.Label
    Friend WithEvents Label69 As System.Windows.Forms.Label
    ''' <summary>
    ''' Font, ForeColor and BackColor are ambient. A label that never had its own value set takes
    ''' the current one from its parent, so changing a panel's ForeColor also recolours those
    ''' labels, while a label given its own colour keeps it.
    ''' </summary>
    Friend WithEvents Panel40 As System.Windows.Forms.Panel
    Friend WithEvents Label70 As System.Windows.Forms.Label
    Friend WithEvents Label71 As System.Windows.Forms.Label
    Friend WithEvents Label72 As System.Windows.Forms.Label
    ''' <summary>
    ''' A mouse click on a label raises Click on that label only, not on the panel under it. For the
    ''' whole panel area to react, the event must be handled on each child as well.
    ''' </summary>
    Friend WithEvents Panel41 As System.Windows.Forms.Panel
    Friend WithEvents Label73 As System.Windows.Forms.Label
    Friend WithEvents Label74 As System.Windows.Forms.Label
    Friend WithEvents Label75 As System.Windows.Forms.Label
    Friend WithEvents Label76 As System.Windows.Forms.Label
    ''' <summary>
    ''' Properties of these controls must be set on the thread that created the form's handle; from
    ''' another thread, use Invoke or BeginInvoke. A direct set raises InvalidOperationException
    ''' when Control.CheckForIllegalCrossThreadCalls is True, as it is under the debugger.
    ''' </summary>
    Friend WithEvents Panel42 As System.Windows.Forms.Panel
    Friend WithEvents Label77 As System.Windows.Forms.Label
    Friend WithEvents Label78 As System.Windows.Forms.Label
    Friend WithEvents Label79 As System.Windows.Forms.Label
    ''' <summary>
    ''' Controls.Remove and Controls.Clear take a control out of its parent without disposing it. A
    ''' removed label is no longer disposed with the form, so controls dropped at run time need
    ''' their own Dispose call.
    ''' </summary>
    Friend WithEvents Panel43 As System.Windows.Forms.Panel
    Friend WithEvents Label80 As System.Windows.Forms.Label
    Friend WithEvents Label81 As System.Windows.Forms.Label
    Friend WithEvents Label82 As System.Windows.Forms.Label
    ''' <summary>
    ''' Docked controls are laid out from the highest Controls index down, so the control at the
    ''' highest index is docked first. A hidden docked control takes no space and the others close
    ''' the gap.
    ''' </summary>
    Friend WithEvents Panel44 As System.Windows.Forms.Panel
    Friend WithEvents Label83 As System.Windows.Forms.Label
    Friend WithEvents Label84 As System.Windows.Forms.Label
    Friend WithEvents Label85 As System.Windows.Forms.Label
    ''' <summary>
    ''' A Label with AutoSize True resizes to its text whenever Text or Font changes. With the
    ''' default top-left anchoring it grows to the right from its Location, so a longer value can
    ''' run past the panel's edge and be clipped there.
    ''' </summary>
    Friend WithEvents Panel45 As System.Windows.Forms.Panel
    Friend WithEvents Label86 As System.Windows.Forms.Label
    Friend WithEvents Label87 As System.Windows.Forms.Label
    Friend WithEvents Label88 As System.Windows.Forms.Label
    ''' <summary>
    ''' TextAlign only moves text inside the label's own bounds. With AutoSize True the bounds hug
    ''' the text, so centring or right-aligning within a fixed column needs AutoSize False and a set
    ''' Width.
    ''' </summary>
    Friend WithEvents Panel46 As System.Windows.Forms.Panel
    Friend WithEvents Label89 As System.Windows.Forms.Label
    ''' <summary>
    ''' BackColor may be Color.Transparent on a Label or Panel. The control then paints its parent's
    ''' background behind its text, not siblings, so overlapping sibling labels still hide each
    ''' other.
    ''' </summary>
    Friend WithEvents Panel14 As System.Windows.Forms.Panel
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents Label21 As System.Windows.Forms.Label
    ''' <summary>
    ''' A WithEvents field named in a Handles clause cannot be renamed or removed without changing
    ''' that clause. Because the field is Friend, other classes in the assembly may also refer to it
    ''' by this name.
    ''' </summary>
    Friend WithEvents Panel16 As System.Windows.Forms.Panel
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents Panel17 As System.Windows.Forms.Panel
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents Label26 As System.Windows.Forms.Label
    ''' <summary>
    ''' A Panel's BorderStyle draws inside its bounds and shrinks the client area. With FixedSingle,
    ''' a child at (0, 0) starts just inside the line, not at the panel's outer corner.
    ''' </summary>
    Friend WithEvents Panel18 As System.Windows.Forms.Panel
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents Label28 As System.Windows.Forms.Label
    ''' <summary>
    ''' With AutoScroll True, a panel shows scroll bars once a child lies past its client edge. The
    ''' Location a child reports is already shifted by the scroll position, so a label placed at Y =
    ''' 300 reports Y = 200 after scrolling down 100 pixels.
    ''' </summary>
    Friend WithEvents Panel20 As System.Windows.Forms.Panel
    Friend WithEvents Label30 As System.Windows.Forms.Label
    Friend WithEvents Label31 As System.Windows.Forms.Label
    ''' <summary>
    ''' Setting Text only invalidates a label, and the new text is painted when the UI thread next
    ''' handles paint messages. A long loop that sets many labels shows nothing until it returns,
    ''' unless it calls Refresh.
    ''' </summary>
    Friend WithEvents Panel21 As System.Windows.Forms.Panel
    Friend WithEvents Label32 As System.Windows.Forms.Label
    Friend WithEvents Label33 As System.Windows.Forms.Label
    ''' <summary>
    ''' Layout runs each time a child's size or position changes. When many children move at once,
    ''' SuspendLayout on their parent before and ResumeLayout after runs layout once instead of once
    ''' per change.
    ''' </summary>
    Friend WithEvents Panel22 As System.Windows.Forms.Panel
    Friend WithEvents Label34 As System.Windows.Forms.Label
    Friend WithEvents Label35 As System.Windows.Forms.Label
    Friend WithEvents Panel38 As System.Windows.Forms.Panel
    Friend WithEvents Label65 As System.Windows.Forms.Label
    Friend WithEvents Label66 As System.Windows.Forms.Label
    ''' <summary>
    ''' BringToFront and SendToBack change a control's index in its parent's Controls collection.
    ''' That changes which sibling is drawn on top and, for docked controls, the docking order.
    ''' </summary>
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Panel4 As System.Windows.Forms.Panel
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Label19 As System.Windows.Forms.Label
    ''' <summary>
    ''' A control's window handle is created only when it is first shown or its Handle is read.
    ''' Calling Invoke or BeginInvoke on a label before then raises InvalidOperationException.
    ''' </summary>
    Friend WithEvents Panel88 As System.Windows.Forms.Panel
    Friend WithEvents Label202 As System.Windows.Forms.Label
    Friend WithEvents Label203 As System.Windows.Forms.Label
    Friend WithEvents Label204 As System.Windows.Forms.Label
    Friend WithEvents Label205 As System.Windows.Forms.Label
    Friend WithEvents Panel89 As System.Windows.Forms.Panel
    Friend WithEvents Label206 As System.Windows.Forms.Label
    Friend WithEvents Label207 As System.Windows.Forms.Label
    Friend WithEvents Label208 As System.Windows.Forms.Label
    ''' <summary>
    ''' Anchor keeps a child's edges at fixed distances from the matching edges of its parent. A
    ''' label anchored Left and Right stretches when the panel widens, while the default Top, Left
    ''' keeps its size and position.
    ''' </summary>
    Friend WithEvents Panel92 As System.Windows.Forms.Panel
    Friend WithEvents Label213 As System.Windows.Forms.Label
    Friend WithEvents Label214 As System.Windows.Forms.Label
    Friend WithEvents Label215 As System.Windows.Forms.Label
    Friend WithEvents Panel93 As System.Windows.Forms.Panel
    Friend WithEvents Label216 As System.Windows.Forms.Label
    ''' <summary>
    ''' Disposing a Panel disposes every control still in its Controls collection, yet the field
    ''' here keeps its reference. IsDisposed tells a live label from one that went with its panel.
    ''' </summary>
    Friend WithEvents Panel95 As System.Windows.Forms.Panel
    Friend WithEvents Label217 As System.Windows.Forms.Label
    Friend WithEvents Label218 As System.Windows.Forms.Label
    Friend WithEvents Label219 As System.Windows.Forms.Label
    Friend WithEvents Label220 As System.Windows.Forms.Label
    Friend WithEvents Panel96 As System.Windows.Forms.Panel
    Friend WithEvents Label221 As System.Windows.Forms.Label
    Friend WithEvents Label222 As System.Windows.Forms.Label
    Friend WithEvents Label223 As System.Windows.Forms.Label
    Friend WithEvents Panel97 As System.Windows.Forms.Panel
    Friend WithEvents Label224 As System.Windows.Forms.Label
    Friend WithEvents Label225 As System.Windows.Forms.Label
    Friend WithEvents Label226 As System.Windows.Forms.Label
    Friend WithEvents Label227 As System.Windows.Forms.Label
    ''' <summary>
    ''' With AutoSize False, a Label wraps its text at word breaks within its width and cuts off
    ''' lines that do not fit its height. AutoEllipsis True marks where the text is cut.
    ''' </summary>
    Friend WithEvents Panel98 As System.Windows.Forms.Panel
    Friend WithEvents Label228 As System.Windows.Forms.Label
    Friend WithEvents Label229 As System.Windows.Forms.Label
    Friend WithEvents Label230 As System.Windows.Forms.Label
    Friend WithEvents Panel99 As System.Windows.Forms.Panel
    Friend WithEvents Label231 As System.Windows.Forms.Label
    Friend WithEvents Label232 As System.Windows.Forms.Label
    Friend WithEvents Label233 As System.Windows.Forms.Label
    Friend WithEvents Panel100 As System.Windows.Forms.Panel
    Friend WithEvents Label234 As System.Windows.Forms.Label
    Friend WithEvents Label235 As System.Windows.Forms.Label
    Friend WithEvents Label236 As System.Windows.Forms.Label
    Friend WithEvents Panel101 As System.Windows.Forms.Panel
    Friend WithEvents Label237 As System.Windows.Forms.Label
    Friend WithEvents Label238 As System.Windows.Forms.Label
    Friend WithEvents Label239 As System.Windows.Forms.Label
    ''' <summary>
    ''' Every Label and Panel holds its own window handle once created, and Windows caps how many
    ''' such objects a process may hold. Adding many more controls at run time can fail with a
    ''' Win32Exception once that cap is reached.
    ''' </summary>
    Friend WithEvents Panel102 As System.Windows.Forms.Panel
    Friend WithEvents Label240 As System.Windows.Forms.Label
    Friend WithEvents Panel104 As System.Windows.Forms.Panel
    Friend WithEvents Label241 As System.Windows.Forms.Label
    Friend WithEvents Label242 As System.Windows.Forms.Label
    Friend WithEvents Panel105 As System.Windows.Forms.Panel
    Friend WithEvents Label243 As System.Windows.Forms.Label
    Friend WithEvents Label244 As System.Windows.Forms.Label
    Friend WithEvents Panel106 As System.Windows.Forms.Panel
    Friend WithEvents Label245 As System.Windows.Forms.Label
    Friend WithEvents Label246 As System.Windows.Forms.Label
    Friend WithEvents Panel107 As System.Windows.Forms.Panel
    Friend WithEvents Label247 As System.Windows.Forms.Label
    Friend WithEvents Label248 As System.Windows.Forms.Label
    Friend WithEvents Panel108 As System.Windows.Forms.Panel
    Friend WithEvents Label249 As System.Windows.Forms.Label
    Friend WithEvents Label250 As System.Windows.Forms.Label
    Friend WithEvents Panel109 As System.Windows.Forms.Panel
    Friend WithEvents Label251 As System.Windows.Forms.Label
    Friend WithEvents Label252 As System.Windows.Forms.Label
    Friend WithEvents Panel110 As System.Windows.Forms.Panel
    Friend WithEvents Label253 As System.Windows.Forms.Label
    Friend WithEvents Label254 As System.Windows.Forms.Label
    Friend WithEvents Panel111 As System.Windows.Forms.Panel
    Friend WithEvents Label255 As System.Windows.Forms.Label
    Friend WithEvents Label256 As System.Windows.Forms.Label
    ''' <summary>
    ''' Hide and Show only set Visible; the control stays in its parent's Controls collection and
    ''' keeps its Location. A hidden label therefore reappears where it was.
    ''' </summary>
    Friend WithEvents Panel474 As System.Windows.Forms.Panel
    Friend WithEvents Label903 As System.Windows.Forms.Label
    Friend WithEvents Label904 As System.Windows.Forms.Label
    Friend WithEvents Label905 As System.Windows.Forms.Label
    Friend WithEvents Label906 As System.Windows.Forms.Label
    Friend WithEvents Panel475 As System.Windows.Forms.Panel
    Friend WithEvents Label907 As System.Windows.Forms.Label
    Friend WithEvents Label908 As System.Windows.Forms.Label
    Friend WithEvents Label638 As System.Windows.Forms.Label
    Friend WithEvents Label639 As System.Windows.Forms.Label
    Friend WithEvents Label640 As System.Windows.Forms.Label
    Friend WithEvents Panel231 As System.Windows.Forms.Panel
    Friend WithEvents Label641 As System.Windows.Forms.Label
    ''' <summary>
    ''' The Controls collection's string indexer and Controls.Find look up a child by its Name
    ''' property, not by the field name here. Find with searchAllChildren True also searches nested
    ''' panels.
    ''' </summary>
    Friend WithEvents Panel243 As System.Windows.Forms.Panel
    Friend WithEvents Label496 As System.Windows.Forms.Label
    Friend WithEvents Label497 As System.Windows.Forms.Label
    Friend WithEvents Panel244 As System.Windows.Forms.Panel
    Friend WithEvents Label498 As System.Windows.Forms.Label
    Friend WithEvents Label499 As System.Windows.Forms.Label
    Friend WithEvents Panel245 As System.Windows.Forms.Panel
    Friend WithEvents Label500 As System.Windows.Forms.Label
    Friend WithEvents Label501 As System.Windows.Forms.Label
    Friend WithEvents Label502 As System.Windows.Forms.Label
    Friend WithEvents Panel246 As System.Windows.Forms.Panel
    Friend WithEvents Label503 As System.Windows.Forms.Label
    Friend WithEvents Panel237 As System.Windows.Forms.Panel
    Friend WithEvents Label484 As System.Windows.Forms.Label
    Friend WithEvents Label485 As System.Windows.Forms.Label
    Friend WithEvents Label486 As System.Windows.Forms.Label
    Friend WithEvents Panel238 As System.Windows.Forms.Panel
    Friend WithEvents Label487 As System.Windows.Forms.Label
    Friend WithEvents Label488 As System.Windows.Forms.Label
    Friend WithEvents Panel239 As System.Windows.Forms.Panel
    Friend WithEvents Label489 As System.Windows.Forms.Label
    Friend WithEvents Label490 As System.Windows.Forms.Label
    Friend WithEvents Panel240 As System.Windows.Forms.Panel
    Friend WithEvents Label491 As System.Windows.Forms.Label
    Friend WithEvents Panel232 As System.Windows.Forms.Panel
    Friend WithEvents Label504 As System.Windows.Forms.Label
    Friend WithEvents Label505 As System.Windows.Forms.Label
    Friend WithEvents Label506 As System.Windows.Forms.Label
    Friend WithEvents Label507 As System.Windows.Forms.Label
    Friend WithEvents Label508 As System.Windows.Forms.Label
    Friend WithEvents Panel233 As System.Windows.Forms.Panel
    Friend WithEvents Label509 As System.Windows.Forms.Label
    Friend WithEvents Label510 As System.Windows.Forms.Label
    Friend WithEvents Panel235 As System.Windows.Forms.Panel
    Friend WithEvents Label511 As System.Windows.Forms.Label
    Friend WithEvents Panel248 As System.Windows.Forms.Panel
    Friend WithEvents Label557 As System.Windows.Forms.Label
    Friend WithEvents Label558 As System.Windows.Forms.Label
    Friend WithEvents Label559 As System.Windows.Forms.Label
    Friend WithEvents Label560 As System.Windows.Forms.Label
    Friend WithEvents Panel249 As System.Windows.Forms.Panel
    Friend WithEvents Label561 As System.Windows.Forms.Label
    Friend WithEvents Label562 As System.Windows.Forms.Label
    Friend WithEvents Label563 As System.Windows.Forms.Label
    Friend WithEvents Panel250 As System.Windows.Forms.Panel
    Friend WithEvents Label564 As System.Windows.Forms.Label
    Friend WithEvents Label565 As System.Windows.Forms.Label
    Friend WithEvents Label566 As System.Windows.Forms.Label
    Friend WithEvents Panel251 As System.Windows.Forms.Panel
    Friend WithEvents Label567 As System.Windows.Forms.Label
    ''' <summary>
    ''' Setting Width on an AutoSize label has no lasting effect, because the next layout sizes it
    ''' back to its text. A MaximumSize with a non-zero width makes such a label wrap at that width.
    ''' </summary>
    Friend WithEvents Panel257 As System.Windows.Forms.Panel
    Friend WithEvents Label480 As System.Windows.Forms.Label
    Friend WithEvents Label481 As System.Windows.Forms.Label
    Friend WithEvents Label616 As System.Windows.Forms.Label
    Friend WithEvents Label478 As System.Windows.Forms.Label
    Friend WithEvents Label479 As System.Windows.Forms.Label
    Friend WithEvents Label583 As System.Windows.Forms.Label
    Friend WithEvents Label584 As System.Windows.Forms.Label
    Friend WithEvents Label579 As System.Windows.Forms.Label
    Friend WithEvents Label581 As System.Windows.Forms.Label
    Friend WithEvents Label617 As System.Windows.Forms.Label
    Friend WithEvents Label618 As System.Windows.Forms.Label
    Friend WithEvents Label619 As System.Windows.Forms.Label
    Friend WithEvents Label620 As System.Windows.Forms.Label
    ''' <summary>
    ''' Nested panels each keep their own coordinate space and clip children to their own client
    ''' area. A label partly outside a small inner panel is cut off at that panel's edge even when
    ''' the outer panel has room.
    ''' </summary>
    Friend WithEvents Panel253 As System.Windows.Forms.Panel
    Friend WithEvents Panel252 As System.Windows.Forms.Panel
    Friend WithEvents Panel254 As System.Windows.Forms.Panel
    Friend WithEvents Label621 As System.Windows.Forms.Label
    Friend WithEvents Label622 As System.Windows.Forms.Label
    Friend WithEvents Label627 As System.Windows.Forms.Label
    Friend WithEvents Label628 As System.Windows.Forms.Label
    Friend WithEvents Panel255 As System.Windows.Forms.Panel
    Friend WithEvents Label629 As System.Windows.Forms.Label
    Friend WithEvents Label630 As System.Windows.Forms.Label
    Friend WithEvents Label631 As System.Windows.Forms.Label
    Friend WithEvents Panel256 As System.Windows.Forms.Panel
    Friend WithEvents Label642 As System.Windows.Forms.Label
    Friend WithEvents Label643 As System.Windows.Forms.Label
    Friend WithEvents Label644 As System.Windows.Forms.Label
    Friend WithEvents Label983 As System.Windows.Forms.Label
    Friend WithEvents Label984 As System.Windows.Forms.Label
    Friend WithEvents Label985 As System.Windows.Forms.Label
    Friend WithEvents Label986 As System.Windows.Forms.Label
    Friend WithEvents Label569 As System.Windows.Forms.Label
    Friend WithEvents Label570 As System.Windows.Forms.Label
    Friend WithEvents Label576 As System.Windows.Forms.Label
    Friend WithEvents Label577 As System.Windows.Forms.Label
    Friend WithEvents Label585 As System.Windows.Forms.Label
    ''' <summary>
    ''' When UseCompatibleTextRendering is False, a Label draws its text with TextRenderer.
    ''' TextRenderer.MeasureText then matches the drawn width, while Graphics.MeasureString can give
    ''' a different one.
    ''' </summary>
    Friend WithEvents Panel272 As System.Windows.Forms.Panel
    Friend WithEvents Label586 As System.Windows.Forms.Label
    Friend WithEvents Label587 As System.Windows.Forms.Label
    Friend WithEvents Label588 As System.Windows.Forms.Label
    Friend WithEvents Label589 As System.Windows.Forms.Label
    Friend WithEvents Label590 As System.Windows.Forms.Label
    Friend WithEvents Label591 As System.Windows.Forms.Label
    Friend WithEvents Label592 As System.Windows.Forms.Label
    Friend WithEvents Label593 As System.Windows.Forms.Label
    Friend WithEvents Label982 As System.Windows.Forms.Label
    Friend WithEvents Label980 As System.Windows.Forms.Label
    Friend WithEvents Label981 As System.Windows.Forms.Label
    ''' <summary>
    ''' A disabled Label gets no mouse input, and neither does any control inside a disabled panel.
    ''' Handlers for their Click events will not run then.
    ''' </summary>
    Friend WithEvents Panel268 As System.Windows.Forms.Panel
    Friend WithEvents Label763 As System.Windows.Forms.Label
    Friend WithEvents Label764 As System.Windows.Forms.Label
    Friend WithEvents Label848 As System.Windows.Forms.Label
    Friend WithEvents Label849 As System.Windows.Forms.Label
    Friend WithEvents Panel270 As System.Windows.Forms.Panel
    Friend WithEvents Label973 As System.Windows.Forms.Label
    Friend WithEvents Label974 As System.Windows.Forms.Label
    Friend WithEvents Label975 As System.Windows.Forms.Label
    Friend WithEvents Panel271 As System.Windows.Forms.Panel
    Friend WithEvents Label976 As System.Windows.Forms.Label
    Friend WithEvents Label977 As System.Windows.Forms.Label
    Friend WithEvents Label978 As System.Windows.Forms.Label
    Friend WithEvents Label979 As System.Windows.Forms.Label
    Friend WithEvents Label594 As System.Windows.Forms.Label
    ''' <summary>
    ''' Assigning Color.Empty to BackColor or ForeColor does not paint a colour. The control goes
    ''' back to the ambient value from its parent, so an unset Color field passed on this way leaves
    ''' the parent's colour showing.
    ''' </summary>
    Friend WithEvents Panel263 As System.Windows.Forms.Panel
    Friend WithEvents Label595 As System.Windows.Forms.Label
    Friend WithEvents Label596 As System.Windows.Forms.Label
    Friend WithEvents Label597 As System.Windows.Forms.Label
    Friend WithEvents Label598 As System.Windows.Forms.Label
    Friend WithEvents Panel265 As System.Windows.Forms.Panel
    Friend WithEvents Label599 As System.Windows.Forms.Label
    Friend WithEvents Label600 As System.Windows.Forms.Label
    Friend WithEvents Label601 As System.Windows.Forms.Label
    Friend WithEvents Panel266 As System.Windows.Forms.Panel
    Friend WithEvents Label602 As System.Windows.Forms.Label
    Friend WithEvents Label603 As System.Windows.Forms.Label
    Friend WithEvents Label604 As System.Windows.Forms.Label
    Friend WithEvents Panel267 As System.Windows.Forms.Panel
    Friend WithEvents Label645 As System.Windows.Forms.Label
    Friend WithEvents Label605 As System.Windows.Forms.Label
    Friend WithEvents Label606 As System.Windows.Forms.Label
    ''' <summary>
    ''' Cursor is ambient as well. A panel's Cursor shows over each label inside it unless that
    ''' label sets its own.
    ''' </summary>
    Friend WithEvents Panel258 As System.Windows.Forms.Panel
    Friend WithEvents Label607 As System.Windows.Forms.Label
    Friend WithEvents Label608 As System.Windows.Forms.Label
    Friend WithEvents Panel259 As System.Windows.Forms.Panel
    Friend WithEvents Label609 As System.Windows.Forms.Label
    Friend WithEvents Label610 As System.Windows.Forms.Label
    Friend WithEvents Panel261 As System.Windows.Forms.Panel
    Friend WithEvents Label611 As System.Windows.Forms.Label
    Friend WithEvents Label612 As System.Windows.Forms.Label
    Friend WithEvents Panel262 As System.Windows.Forms.Panel
    Friend WithEvents Label623 As System.Windows.Forms.Label
    ''' <summary>
    ''' A new control here needs a Friend WithEvents field like these and a parent Controls
    ''' collection. A control in no Controls collection is never shown.
    ''' </summary>
    Friend WithEvents Label626 As System.Windows.Forms.Label

    '----< ŚėČÓ>----
    Public Rslt_Num As Integer
    '----< SƐ, FɐL, ԕFɐł`, ORFɐł`>----
    Private NG_Color As Color, OK_Color As Color
    ''' <summary>
    ''' Colour fields are structures, so each one is Color.Empty until assigned, not black. Colour
    ''' equality also compares the known-colour name, so Color.Red = Color.FromArgb(255, 0, 0) is
    ''' False. Compare ToArgb() values instead (both give -65536) when matching one of these fields
    ''' against a colour read back from a control.
    ''' </summary>
    Private Mj_Color As Color, Rs_Color As Color
    '----<^robNZ，ړêR[h>----
    Private Tab_gm() As TabControl 'O[vp^Cv[W|C^z
    ''' <summary>
    ''' Declared without bounds, so it is Nothing until created with New or ReDim. Indexing it
    ''' before then throws NullReferenceException.
    ''' </summary>
    Private ToolBt() As ToolStripButton 'c[oNX{^|C^z
    ''' <summary>
    ''' Boolean elements start False when the array is created. Nothing ties its length to ToolBt(),
    ''' so code that walks both with one index must size them alike.
    ''' </summary>
    Private ToolBL() As Boolean 'c[oNX{^Rc[ŏԕz
    ''' <summary>
    ''' This Panel array is Nothing until it is created, like the other bare arrays here.
    ''' </summary>
    Private Pnl_Bt() As Panel 'c[oNXC{^̔wiparlppl
    ''' <summary>
    ''' A 1-D ComboBox array, Nothing until created. WithEvents cannot apply to an array, so
    ''' controls reached only through it need AddHandler for their events and RemoveHandler before
    ''' being replaced. ReDim Preserve keeps existing elements and leaves new slots Nothing. ReDim
    ''' without Preserve drops the old references but neither disposes those ComboBoxes nor takes
    ''' them out of their parents.
    ''' </summary>
    Private Cmb_Edt() As ComboBox 'sǓ`lXgiO[vjp{bNX|C^z
    ''' <summary>
    ''' Rank two is fixed by the declaration. ReDim may change the bounds but never the rank, and
    ''' ReDim Preserve may only change the second bound. For example, going from (3, 3) to (3, 5)
    ''' keeps the contents, but going to (5, 3) throws ArrayTypeMismatchException.
    ''' </summary>
    Private Cmb_HR_gm(,) As ComboBox 'HR_gm|C^z
    ''' <summary>
    ''' One As clause types all four names, so each is a 1-D AEC_GRID array, Nothing until
    ''' created.
    ''' </summary>
    Private GridofTK_Uk(), GridofTK_Rn(), GridofTK_Sr(), GridofTK_Sk() As AEC_GRID
    '^[vkOX|C^z(I120, 130, 220, 230)
    Private GridofTK_Yk(,) As AEC_GRID '^[vkOX|C^z(110, 180, 240, 290)
    ''' <summary>
    ''' These are four H-grid arrays, 1-D and sharing one As clause. There is no Yk member.
    ''' </summary>
    Private GridofHTK_Uk(), GridofHTK_Rn(), GridofHTK_Sr(), GridofHTK_Sk() As AEC_GRID
    '^[vkO(H)Q|C^z(130, 18, 22, 26)
    Private GridofGnk_Uk(,), GridofGnk_Rn(,), GridofGnk_Sr(,), GridofGnk_Sk(,) As AEC_GRID
    '^[vkO(s)Q|C^zi108, 1013, 1017, 1021j
    Private GridofGnk_Yk(,,) As AEC_GRID '^[vkO(y)Q|C^zi10, 17, 111, 124)
    ''' <summary>
    ''' These are 1-D TextBox arrays for Uk, Rn, Sr and Sk only, typed by one shared As clause.
    ''' </summary>
    Private Txt_EdtUk(), Txt_EdtRn(), Txt_EdtSr(), Txt_EdtSk() As TextBox
    'sǗpeLXg{bNX|C^^[vkOzԁj(19, 15, 21, 25)
    Private Cmb_EdtUk(,), Cmb_EdtRn(,), Cmb_EdtSr(,), Cmb_EdtSk(,) As AEC_ComboBox
    'sǗpR{{bNX|C^^[vkOzs̏z(19, 15, 21, 25)
    Private Lbl_Hr(,), Lbl_Cn(,) As Label, Pic_Hr(,) As PictureBox
    'L\XxɁAPictureBox|C^(1xɕ1)(1)
    Private Pic_Hg(,) As Graphics, Pnl_Cl(,) As Panel
    ''' <summary>
    ''' Elements are 0 once the array is created, so a stored 0 cannot be told apart from an element
    ''' never written.
    ''' </summary>
    Private Rn_Cmb_nm() As Integer
    '===< ПXV}E[Ɏg p玞Xe[uiԌj>=
    Private Gpb_Uke(,), Gpb_Rnt(,), Gpb_Syk(,), Gpb_Ykk(,) As GroupBox
    ''' <summary>
    ''' Both names are Integer, because one As clause at the end types every name before it. Both
    ''' start at 0, and as fields they keep their values from one call to the next until something
    ''' resets them.
    ''' </summary>
    Private HGyo, HRet As Integer
End Class
