Partial Public Class FormKintoBarai
    Inherits System.Windows.Forms.Form
    ''' <summary>
    ''' Every control here is declared WithEvents. Any Handles clause in this partial class binds to
    ''' whatever instance the field holds at that moment. Assigning a new control moves those
    ''' handlers to it, and assigning Nothing detaches them. Friend lets any code in the same
    ''' assembly read or replace these fields.
    ''' </summary>
    Friend WithEvents pPurple As System.Windows.Forms.Panel
    ''' <summary>
    ''' The order in which these fields are declared has no effect on the form. A control's
    ''' position, z-order and tab order come from its own properties and from the order in which it
    ''' is added to its parent's Controls collection. Reordering these declarations changes nothing
    ''' on screen, but reordering the additions does.
    ''' </summary>
    Friend WithEvents TBGas26 As System.Windows.Forms.TextBox
    Friend WithEvents TBGas28 As System.Windows.Forms.TextBox
    Friend WithEvents TBGas27 As System.Windows.Forms.TextBox
    Friend WithEvents TBGas24 As System.Windows.Forms.TextBox
    ''' <summary>
    ''' LSui2_52 is declared among the TBGas text boxes, but its place in this list says nothing
    ''' about where it appears. The tab page that shows a control is the one it is added to as a
    ''' child, whatever the field's name or position here.
    ''' </summary>
    Friend WithEvents LSui2_52 As System.Windows.Forms.Label
    Friend WithEvents TBGas23 As System.Windows.Forms.TextBox
    Friend WithEvents TBGas25 As System.Windows.Forms.TextBox
    Friend WithEvents TBGas32 As System.Windows.Forms.TextBox
    Friend WithEvents TBGas31 As System.Windows.Forms.TextBox
    Friend WithEvents TBGas29 As System.Windows.Forms.TextBox
    ''' <summary>
    ''' Label controls display text only and cannot take focus. They raise no key events, and the
    ''' Tab key skips them when moving between inputs, so LSui2_51 and the other labels never
    ''' receive typed input.
    ''' </summary>
    Friend WithEvents LSui2_51 As System.Windows.Forms.Label
    Friend WithEvents TBGas30 As System.Windows.Forms.TextBox
    Friend WithEvents TBGas21 As System.Windows.Forms.TextBox
    Friend WithEvents LGas27 As System.Windows.Forms.Label
    ''' <summary>
    ''' A TabPage appears only after it is added to a TabControl's TabPages collection. Its index in
    ''' that collection, not its name, decides where its tab sits and which SelectedIndex value
    ''' shows it. Inserting a page earlier in the collection therefore shifts the index of every
    ''' page after it.
    ''' </summary>
    Friend WithEvents TPSui2 As System.Windows.Forms.TabPage
    ''' <summary>
    ''' TBSuiNN and TBSui2_NN are separate controls because the underscore is part of the name. For
    ''' example, TBSui31 and TBSui2_31 both exist, so edits must pick the right one.
    ''' </summary>
    Friend WithEvents TBSui33 As System.Windows.Forms.TextBox
    Friend WithEvents TBSui34 As System.Windows.Forms.TextBox
    Friend WithEvents TBSui2_53 As System.Windows.Forms.TextBox
    Friend WithEvents TBSui35 As System.Windows.Forms.TextBox
    Friend WithEvents TBSui32 As System.Windows.Forms.TextBox
    Friend WithEvents TBSui31 As System.Windows.Forms.TextBox
    Friend WithEvents TBSui2_52 As System.Windows.Forms.TextBox
    ''' <summary>
    ''' RBSui2_51 and RBSui2_52 are separate controls from the TBSui2_51 and TBSui2_52 text boxes
    ''' that share their number suffixes. Nothing in these declarations ties a button to its
    ''' same-numbered text box, so any pairing between them exists only in the code that reads them.
    ''' </summary>
    Friend WithEvents RBSui2_51 As System.Windows.Forms.RadioButton
    Friend WithEvents RBSui2_52 As System.Windows.Forms.RadioButton
    Friend WithEvents TBSui2_51 As System.Windows.Forms.TextBox
    ''' <summary>
    ''' LSui2_11 through LSui2_18 are eight labels declared out of numeric order, and LSui2_31
    ''' through LSui2_38 are another eight. Fields cannot be indexed like an array, so code that
    ''' walks either run has to name each label individually.
    ''' </summary>
    Friend WithEvents LSui2_18 As System.Windows.Forms.Label
    Friend WithEvents LSui2_17 As System.Windows.Forms.Label
    Friend WithEvents LSui2_16 As System.Windows.Forms.Label
    Friend WithEvents LSui2_15 As System.Windows.Forms.Label
    Friend WithEvents TBSui2_31 As System.Windows.Forms.TextBox
    Friend WithEvents LSui2_14 As System.Windows.Forms.Label
    Friend WithEvents LSui2_12 As System.Windows.Forms.Label
    Friend WithEvents LSui2_11 As System.Windows.Forms.Label
    Friend WithEvents LSui2_13 As System.Windows.Forms.Label
    Friend WithEvents TBSui2_21 As System.Windows.Forms.TextBox
    Friend WithEvents TBSui2_22 As System.Windows.Forms.TextBox
    Friend WithEvents TBSui2_20 As System.Windows.Forms.TextBox
    Friend WithEvents LSui2_31 As System.Windows.Forms.Label
    Friend WithEvents LSui2_38 As System.Windows.Forms.Label
    Friend WithEvents TBSui2_34 As System.Windows.Forms.TextBox
    Friend WithEvents LSui2_37 As System.Windows.Forms.Label
    Friend WithEvents LSui2_36 As System.Windows.Forms.Label
    Friend WithEvents LSui2_35 As System.Windows.Forms.Label
    Friend WithEvents LSui2_34 As System.Windows.Forms.Label
    Friend WithEvents LSui2_32 As System.Windows.Forms.Label
    Friend WithEvents LSui2_33 As System.Windows.Forms.Label
    ''' <summary>
    ''' A MenuItem's Checked property only draws a check mark. Setting it on one item leaves its
    ''' sibling items unchanged. Any one-of-many behaviour among MIIdo, MIKinto, MIDen, MIGas, MISui
    ''' and MIList has to be kept by whatever code sets those marks.
    ''' </summary>
    Friend WithEvents MIIdo As System.Windows.Forms.MenuItem
    Friend WithEvents MIKinto As System.Windows.Forms.MenuItem
    Friend WithEvents MIDen As System.Windows.Forms.MenuItem
    Friend WithEvents MIGas As System.Windows.Forms.MenuItem
    Friend WithEvents MISui As System.Windows.Forms.MenuItem
    Friend WithEvents MIList As System.Windows.Forms.MenuItem
    Friend WithEvents TBSui2_32 As System.Windows.Forms.TextBox
    Friend WithEvents TPKinto As System.Windows.Forms.TabPage
    ''' <summary>
    ''' TBDenDat21 through TBDenDat30 are ten text boxes declared out of numeric order. A loop over
    ''' them by number cannot index these fields directly and must name each one or collect them
    ''' into an array first.
    ''' </summary>
    Friend WithEvents TBDenDat21 As System.Windows.Forms.TextBox
    Friend WithEvents TBDenDat22 As System.Windows.Forms.TextBox
    Friend WithEvents TBDenDat24 As System.Windows.Forms.TextBox
    Friend WithEvents TBDenDat23 As System.Windows.Forms.TextBox
    Friend WithEvents TBDenDat28 As System.Windows.Forms.TextBox
    Friend WithEvents TBDenDat27 As System.Windows.Forms.TextBox
    Friend WithEvents TBDenDat26 As System.Windows.Forms.TextBox
    Friend WithEvents TBDenDat25 As System.Windows.Forms.TextBox
    Friend WithEvents TBDenDat30 As System.Windows.Forms.TextBox
    Friend WithEvents TBDenDat29 As System.Windows.Forms.TextBox
    Friend WithEvents TPDenDat As System.Windows.Forms.TabPage
    Friend WithEvents TBSui2_33 As System.Windows.Forms.TextBox
    Friend WithEvents LKin11 As System.Windows.Forms.Label
    Friend WithEvents LKin12 As System.Windows.Forms.Label
    Friend WithEvents LKin14 As System.Windows.Forms.Label
    ''' <summary>
    ''' Radio buttons that share a parent container uncheck each other automatically. Buttons on
    ''' different panels form independent groups, so moving a button to another parent changes which
    ''' choices exclude each other.
    ''' </summary>
    Friend WithEvents RBKin1 As System.Windows.Forms.RadioButton
    Friend WithEvents RBKin2 As System.Windows.Forms.RadioButton
    Friend WithEvents LKin13 As System.Windows.Forms.Label
    Friend WithEvents LKin15 As System.Windows.Forms.Label
    ''' <summary>
    ''' A TextBox's Text is a String, so numeric use needs a conversion, and empty or partly numeric
    ''' input behaves differently per function. In VB, Val("") returns 0 and Val("12a") returns 12,
    ''' while CInt("") and CInt("12a") throw InvalidCastException.
    ''' </summary>
    Friend WithEvents TBKin11 As System.Windows.Forms.TextBox
    Friend WithEvents TBKin12 As System.Windows.Forms.TextBox
    Friend WithEvents TBKin13 As System.Windows.Forms.TextBox
    Friend WithEvents LKin1 As System.Windows.Forms.Label
    Friend WithEvents LKin2 As System.Windows.Forms.Label
    Friend WithEvents TBSui2_36 As System.Windows.Forms.TextBox
    ''' <summary>
    ''' A Button raises Click once per press and release over it. Setting Enabled to False stops
    ''' Click from being raised while the button stays visible. Setting Visible to False hides it
    ''' and also prevents any click.
    ''' </summary>
    Friend WithEvents BKin1 As System.Windows.Forms.Button
    ''' <summary>
    ''' Setting a Panel's Visible to False hides every child control placed on it, and Enabled =
    ''' False disables them all. PKin1 and PKin2 can therefore switch whole groups of inputs at
    ''' once, without touching each child.
    ''' </summary>
    Friend WithEvents PKin2 As System.Windows.Forms.Panel
    Friend WithEvents LKin32 As System.Windows.Forms.Label
    Friend WithEvents TBKin32 As System.Windows.Forms.TextBox
    Friend WithEvents LKin31 As System.Windows.Forms.Label
    Friend WithEvents TBKin31 As System.Windows.Forms.TextBox
    Friend WithEvents PKin1 As System.Windows.Forms.Panel
    Friend WithEvents LKin21 As System.Windows.Forms.Label
    Friend WithEvents TBKin21 As System.Windows.Forms.TextBox
    Friend WithEvents LKin22 As System.Windows.Forms.Label
    Friend WithEvents LKin24 As System.Windows.Forms.Label
    Friend WithEvents TBKin23 As System.Windows.Forms.TextBox
    Friend WithEvents TBSui2_35 As System.Windows.Forms.TextBox
    Friend WithEvents LKin23 As System.Windows.Forms.Label
    Friend WithEvents TBKin22 As System.Windows.Forms.TextBox
    Friend WithEvents TPTyo As System.Windows.Forms.TabPage
    Friend WithEvents TPSou As System.Windows.Forms.TabPage
    Friend WithEvents TBDenDat1 As System.Windows.Forms.TextBox
    Friend WithEvents TBDenDat2 As System.Windows.Forms.TextBox
    ''' <summary>
    ''' BDenDat1, BDen1 and ButtonDen1 are three distinct Button fields. A method bound by Handles
    ''' to one of them runs only for that button's events, not for the others, even though their
    ''' names look alike.
    ''' </summary>
    Friend WithEvents BDenDat1 As System.Windows.Forms.Button
    Friend WithEvents TPDenCo2 As System.Windows.Forms.TabPage
    Friend WithEvents TBSui2_37 As System.Windows.Forms.TextBox
    Friend WithEvents LabelDen15 As System.Windows.Forms.Label
    Friend WithEvents LabelDen11 As System.Windows.Forms.Label
    Friend WithEvents LabelDen8 As System.Windows.Forms.Label
    Friend WithEvents LabelDen6 As System.Windows.Forms.Label
    Friend WithEvents LabelDen3 As System.Windows.Forms.Label
    Friend WithEvents LabelDen2 As System.Windows.Forms.Label
    Friend WithEvents LabelDen5 As System.Windows.Forms.Label
    Friend WithEvents LabelDen4 As System.Windows.Forms.Label
    Friend WithEvents LabelDen1 As System.Windows.Forms.Label
    Friend WithEvents LabelDen7 As System.Windows.Forms.Label
    Friend WithEvents LabelDen13 As System.Windows.Forms.Label
    Friend WithEvents LabelDen12 As System.Windows.Forms.Label
    Friend WithEvents TBSui2_39 As System.Windows.Forms.TextBox
    Friend WithEvents LabelDen10 As System.Windows.Forms.Label
    Friend WithEvents LabelDen9 As System.Windows.Forms.Label
    Friend WithEvents ButtonDen1 As System.Windows.Forms.Button
    Friend WithEvents LabelDen14 As System.Windows.Forms.Label
    Friend WithEvents MIDenDat As System.Windows.Forms.MenuItem
    Friend WithEvents MISui2 As System.Windows.Forms.MenuItem
    Friend WithEvents MIDenCo2 As System.Windows.Forms.MenuItem
    ''' <summary>
    ''' TBDenCo2_1 through TBDenCo2_8 and TBDenCo2_11 are separate fields with no link between them.
    ''' Changing one text box's Text has no effect on another unless an event handler copies the
    ''' value across.
    ''' </summary>
    Friend WithEvents TBDenCo2_1 As System.Windows.Forms.TextBox
    Friend WithEvents TBDenCo2_2 As System.Windows.Forms.TextBox
    Friend WithEvents TBDenCo2_3 As System.Windows.Forms.TextBox
    Friend WithEvents TBDenCo2_4 As System.Windows.Forms.TextBox
    Friend WithEvents TBSui2_38 As System.Windows.Forms.TextBox
    Friend WithEvents TBDenCo2_5 As System.Windows.Forms.TextBox
    Friend WithEvents TBDenCo2_6 As System.Windows.Forms.TextBox
    Friend WithEvents TBDenCo2_7 As System.Windows.Forms.TextBox
    Friend WithEvents TBDenCo2_8 As System.Windows.Forms.TextBox
    Friend WithEvents TBDenCo2_11 As System.Windows.Forms.TextBox
    Friend WithEvents MIHelp As System.Windows.Forms.MenuItem
    Friend WithEvents MISou As System.Windows.Forms.MenuItem
    Friend WithEvents MITyo As System.Windows.Forms.MenuItem
    Friend WithEvents MIFile As System.Windows.Forms.MenuItem
    Friend WithEvents TBSui2_40 As System.Windows.Forms.TextBox
    Friend WithEvents MIEnd As System.Windows.Forms.MenuItem
    Friend WithEvents MIVer As System.Windows.Forms.MenuItem
    Friend WithEvents MIKinTuiHoz As System.Windows.Forms.MenuItem
    Friend WithEvents MI1 As System.Windows.Forms.MenuItem
    Friend WithEvents MI2 As System.Windows.Forms.MenuItem
    Friend WithEvents MI3 As System.Windows.Forms.MenuItem
    Friend WithEvents MI11 As System.Windows.Forms.MenuItem
    Friend WithEvents MI12 As System.Windows.Forms.MenuItem
    Friend WithEvents MI13 As System.Windows.Forms.MenuItem
    Friend WithEvents MI51 As System.Windows.Forms.MenuItem
    Friend WithEvents MI52 As System.Windows.Forms.MenuItem
    Friend WithEvents MIKinKouYom As System.Windows.Forms.MenuItem
    Friend WithEvents TBSui2_42 As System.Windows.Forms.TextBox
    Friend WithEvents MIKinKouHoz As System.Windows.Forms.MenuItem
    Friend WithEvents MISet As System.Windows.Forms.MenuItem
    Friend WithEvents TPSet As System.Windows.Forms.TabPage
    Friend WithEvents TPKouKir As System.Windows.Forms.TabPage
    ''' <summary>
    ''' DGTS1 shapes a grid's columns only after it has been added to that grid's TableStyles and
    ''' its MappingName matches the name of the bound data source. A mismatch silently falls back to
    ''' the default column layout.
    ''' </summary>
    Friend WithEvents DGKouKir As System.Windows.Forms.DataGrid
    ''' <summary>
    ''' TBKouKir1 follows the same conversion rules as the other text boxes. Its Text is always a
    ''' String, and converting it with CInt or CDbl throws on empty or non-numeric input, while Val
    ''' returns 0 for an empty string.
    ''' </summary>
    Friend WithEvents TBKouKir1 As System.Windows.Forms.TextBox
    Friend WithEvents LKouKir1 As System.Windows.Forms.Label
    Friend WithEvents BKouKir1 As System.Windows.Forms.Button
    Friend WithEvents LKouKir2 As System.Windows.Forms.Label
    Friend WithEvents MIKouYom As System.Windows.Forms.MenuItem
    Friend WithEvents MIKouHoz As System.Windows.Forms.MenuItem
    Friend WithEvents MIKouKir As System.Windows.Forms.MenuItem
    Friend WithEvents TBSui2_41 As System.Windows.Forms.TextBox
    Friend WithEvents MI14 As System.Windows.Forms.MenuItem
    Friend WithEvents TPPen As System.Windows.Forms.TabPage
    ''' <summary>
    ''' currentColorPanel is typed as Panel, so any Panel field here can be stored in it, including
    ''' pGreen, pBlue, pYellow, pRed, pBlack, pBrown and pPurple. BackColor is an ordinary property
    ''' of each panel, so reading it through that field gives whatever color the stored panel has at
    ''' that moment.
    ''' </summary>
    Friend WithEvents pGreen As System.Windows.Forms.Panel
    Friend WithEvents pBlue As System.Windows.Forms.Panel
    Friend WithEvents pYellow As System.Windows.Forms.Panel
    Friend WithEvents pRed As System.Windows.Forms.Panel
    ''' <summary>
    ''' Like every Button here, bClear raises Click only while Enabled is True. Any handler attached
    ''' through Handles bClear.Click runs once for each press-and-release.
    ''' </summary>
    Friend WithEvents bClear As System.Windows.Forms.Button
    Friend WithEvents pBlack As System.Windows.Forms.Panel
    ''' <summary>
    ''' A Panel raises MouseDown, MouseMove and MouseUp with X and Y measured from its own client
    ''' area. For example, a point 10 pixels into pDrawWindow reads 10 however far the panel sits
    ''' from the form's corner. hasCapture, oldX and oldY are plain fields that hold False and 0
    ''' until code assigns them.
    ''' </summary>
    Friend WithEvents pDrawWindow As System.Windows.Forms.Panel
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents MI15 As System.Windows.Forms.MenuItem
    Friend WithEvents MIPen As System.Windows.Forms.MenuItem
    ''' <summary>
    ''' Label37, Label1 and Label2 are ordinary labels. Their Text can be reassigned at run time,
    ''' and a label shows the new value on its next repaint.
    ''' </summary>
    Friend WithEvents Label37 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents pBrown As System.Windows.Forms.Panel
    Friend WithEvents TBGas22 As System.Windows.Forms.TextBox
    ''' <summary>
    ''' On Windows CE a MainMenu is shown only while it is assigned to the form's Menu property.
    ''' Menu items declared but not added to it never appear.
    ''' </summary>
    Friend WithEvents MainMenu As System.Windows.Forms.MainMenu
    ''' <summary>
    ''' When the checked button in a group changes, CheckedChanged fires twice: once for the button
    ''' being cleared and once for the one being set. A handler shared by RadioButtonSyoki31 through
    ''' RadioButtonSyoki39, nine buttons, must read Checked to tell the two calls apart. Setting
    ''' Checked from code raises the same events.
    ''' </summary>
    Friend WithEvents RadioButtonSyoki34 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButtonSyoki37 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButtonSyoki39 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButtonSyoki38 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButtonSyoki36 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButtonSyoki35 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButtonSyoki31 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButtonSyoki33 As System.Windows.Forms.RadioButton
    Friend WithEvents TBSui2_11 As System.Windows.Forms.TextBox
    Friend WithEvents RadioButtonSyoki32 As System.Windows.Forms.RadioButton
    Friend WithEvents PanelSyoki2 As System.Windows.Forms.Panel
    ''' <summary>
    ''' Assigning Checked = True to a radio button from code clears the other buttons in its group
    ''' in the same way a tap does. Initializing RadioButtonSyoki11 through RadioButtonSyoki13 one
    ''' after another therefore leaves only the last one checked if they share a parent.
    ''' </summary>
    Friend WithEvents RadioButtonSyoki11 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButtonSyoki13 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButtonSyoki12 As System.Windows.Forms.RadioButton
    Friend WithEvents LabelSyoki4 As System.Windows.Forms.Label
    Friend WithEvents LabelSyoki3 As System.Windows.Forms.Label
    Friend WithEvents PanelSyoki1 As System.Windows.Forms.Panel
    Friend WithEvents RadioButtonSyoki3 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButtonSyoki2 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButtonSyoki1 As System.Windows.Forms.RadioButton
    Friend WithEvents LabelSyoki2 As System.Windows.Forms.Label
    Friend WithEvents TBSui2_14 As System.Windows.Forms.TextBox
    Friend WithEvents LabelSyoki1 As System.Windows.Forms.Label
    Friend WithEvents RadioButtonSyoki4 As System.Windows.Forms.RadioButton
    ''' <summary>
    ''' A TextBox shows a single line unless Multiline is True. In single-line mode, line breaks in
    ''' assigned text do not appear as separate lines, and ScrollBars has no effect.
    ''' </summary>
    Friend WithEvents TextBoxTyo As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxSou As System.Windows.Forms.TextBox
    ''' <summary>
    ''' SelectedIndex is -1 while TabControlKinKou has no pages. Assigning SelectedIndex from code
    ''' raises SelectedIndexChanged just as a user's tap does, so a handler on that event also runs
    ''' during programmatic page switches.
    ''' </summary>
    Friend WithEvents TabControlKinKou As System.Windows.Forms.TabControl
    Friend WithEvents LabelSyoki5 As System.Windows.Forms.Label
    Friend WithEvents PanelSyoki3 As System.Windows.Forms.Panel
    Friend WithEvents LDen16 As System.Windows.Forms.Label
    Friend WithEvents TBDen14 As System.Windows.Forms.TextBox
    Friend WithEvents LDen15 As System.Windows.Forms.Label
    Friend WithEvents LDen21 As System.Windows.Forms.Label
    Friend WithEvents TBDen21 As System.Windows.Forms.TextBox
    Friend WithEvents TBSui2_12 As System.Windows.Forms.TextBox
    Friend WithEvents RBDen22 As System.Windows.Forms.RadioButton
    Friend WithEvents RBDen21 As System.Windows.Forms.RadioButton
    Friend WithEvents LDen28 As System.Windows.Forms.Label
    Friend WithEvents TBDen32 As System.Windows.Forms.TextBox
    Friend WithEvents LDen25 As System.Windows.Forms.Label
    Friend WithEvents LDen23 As System.Windows.Forms.Label
    Friend WithEvents LDen22 As System.Windows.Forms.Label
    Friend WithEvents LDen27 As System.Windows.Forms.Label
    Friend WithEvents LDen24 As System.Windows.Forms.Label
    Friend WithEvents LDen26 As System.Windows.Forms.Label
    Friend WithEvents TBSui2_13 As System.Windows.Forms.TextBox
    Friend WithEvents TBDen22 As System.Windows.Forms.TextBox
    ''' <summary>
    ''' PSui1, PSui2, PSui2_1, PSui2_2 and PSui2_3 are five distinct panels. A child control belongs
    ''' to exactly one parent at a time, so adding a control to one of them removes it from
    ''' whichever panel held it before.
    ''' </summary>
    Friend WithEvents PSui2 As System.Windows.Forms.Panel
    Friend WithEvents TBDen30 As System.Windows.Forms.TextBox
    Friend WithEvents TBDen25 As System.Windows.Forms.TextBox
    Friend WithEvents TBDen28 As System.Windows.Forms.TextBox
    Friend WithEvents TBDen27 As System.Windows.Forms.TextBox
    Friend WithEvents TBDen24 As System.Windows.Forms.TextBox
    Friend WithEvents TBDen26 As System.Windows.Forms.TextBox
    Friend WithEvents TBDen29 As System.Windows.Forms.TextBox
    Friend WithEvents TBSui2_16 As System.Windows.Forms.TextBox
    Friend WithEvents TBDen23 As System.Windows.Forms.TextBox
    Friend WithEvents TBDen31 As System.Windows.Forms.TextBox
    Friend WithEvents TBDen13 As System.Windows.Forms.TextBox
    Friend WithEvents LDen11 As System.Windows.Forms.Label
    Friend WithEvents BDen1 As System.Windows.Forms.Button
    Friend WithEvents LDen12 As System.Windows.Forms.Label
    Friend WithEvents TBDen11 As System.Windows.Forms.TextBox
    Friend WithEvents LDen13 As System.Windows.Forms.Label
    Friend WithEvents PSui1 As System.Windows.Forms.Panel
    Friend WithEvents TBDen12 As System.Windows.Forms.TextBox
    Friend WithEvents LDen14 As System.Windows.Forms.Label
    Friend WithEvents LDen2 As System.Windows.Forms.Label
    Friend WithEvents TBSui2_15 As System.Windows.Forms.TextBox
    Friend WithEvents LDen1 As System.Windows.Forms.Label
    Friend WithEvents TPDen As System.Windows.Forms.TabPage
    ''' <summary>
    ''' A DataGridTableStyle is a component, not a control, so it never appears in any Controls
    ''' collection. Its columns come from its GridColumnStyles, and each column style applies only
    ''' when its MappingName matches a column name in the bound table.
    ''' </summary>
    Friend WithEvents DGTS1 As System.Windows.Forms.DataGridTableStyle
    Friend WithEvents TPGas As System.Windows.Forms.TabPage
    Friend WithEvents TPSui As System.Windows.Forms.TabPage
    ''' <summary>
    ''' A ListBox's SelectedIndex is -1 when no item is selected, and indexing Items with -1 throws
    ''' ArgumentOutOfRangeException. The same holds for LBGas1 and LBSui1. An item added as an
    ''' object is shown by its ToString result, and SelectedItem returns that same object.
    ''' </summary>
    Friend WithEvents LBDen1 As System.Windows.Forms.ListBox
    Friend WithEvents PDen1 As System.Windows.Forms.Panel
    Friend WithEvents LDenDat1 As System.Windows.Forms.Label
    Friend WithEvents LDenDat2 As System.Windows.Forms.Label
    ''' <summary>
    ''' RBDenDat11 through RBDenDat20 are ten radio buttons, and TBDenDat11 through TBDenDat20 are
    ''' ten text boxes with matching suffixes. The suffixes line up, but nothing in the declarations
    ''' links a button to its text box. RBDenDat1 is a separate button outside that run.
    ''' </summary>
    Friend WithEvents RBDenDat1 As System.Windows.Forms.RadioButton
    Friend WithEvents RBDenDat11 As System.Windows.Forms.RadioButton
    Friend WithEvents RBDenDat12 As System.Windows.Forms.RadioButton
    Friend WithEvents TBSui2_17 As System.Windows.Forms.TextBox
    Friend WithEvents RBDenDat13 As System.Windows.Forms.RadioButton
    Friend WithEvents RBDenDat14 As System.Windows.Forms.RadioButton
    Friend WithEvents RBDenDat15 As System.Windows.Forms.RadioButton
    Friend WithEvents RBDenDat16 As System.Windows.Forms.RadioButton
    Friend WithEvents RBDenDat20 As System.Windows.Forms.RadioButton
    Friend WithEvents RBDenDat19 As System.Windows.Forms.RadioButton
    Friend WithEvents RBDenDat18 As System.Windows.Forms.RadioButton
    Friend WithEvents RBDenDat17 As System.Windows.Forms.RadioButton
    Friend WithEvents TBSui2_19 As System.Windows.Forms.TextBox
    Friend WithEvents TBDenDat11 As System.Windows.Forms.TextBox
    Friend WithEvents TBDenDat12 As System.Windows.Forms.TextBox
    Friend WithEvents TBDenDat13 As System.Windows.Forms.TextBox
    Friend WithEvents TBDenDat14 As System.Windows.Forms.TextBox
    Friend WithEvents TBDenDat15 As System.Windows.Forms.TextBox
    Friend WithEvents TBDenDat16 As System.Windows.Forms.TextBox
    Friend WithEvents TBDenDat20 As System.Windows.Forms.TextBox
    Friend WithEvents TBDenDat19 As System.Windows.Forms.TextBox
    Friend WithEvents TBSui2_18 As System.Windows.Forms.TextBox
    Friend WithEvents TBDenDat18 As System.Windows.Forms.TextBox
    Friend WithEvents TBDenDat17 As System.Windows.Forms.TextBox
    Friend WithEvents LGas2 As System.Windows.Forms.Label
    Friend WithEvents LGas1 As System.Windows.Forms.Label
    Friend WithEvents LGas11 As System.Windows.Forms.Label
    Friend WithEvents LGas16 As System.Windows.Forms.Label
    Friend WithEvents LGas15 As System.Windows.Forms.Label
    Friend WithEvents LGas12 As System.Windows.Forms.Label
    Friend WithEvents LGas13 As System.Windows.Forms.Label
    Friend WithEvents LGas14 As System.Windows.Forms.Label
    ''' <summary>
    ''' Adding items to LBGas1 one at a time repaints the list after each addition. Calling
    ''' BeginUpdate first and EndUpdate afterwards batches those repaints into one.
    ''' </summary>
    Friend WithEvents LBGas1 As System.Windows.Forms.ListBox
    Friend WithEvents TBGas14 As System.Windows.Forms.TextBox
    Friend WithEvents PSui2_3 As System.Windows.Forms.Panel
    Friend WithEvents PGas1 As System.Windows.Forms.Panel
    Friend WithEvents LGas21 As System.Windows.Forms.Label
    Friend WithEvents LGas26 As System.Windows.Forms.Label
    Friend WithEvents LGas25 As System.Windows.Forms.Label
    Friend WithEvents LGas23 As System.Windows.Forms.Label
    Friend WithEvents LGas24 As System.Windows.Forms.Label
    Friend WithEvents LGas22 As System.Windows.Forms.Label
    Friend WithEvents TBGas13 As System.Windows.Forms.TextBox
    ''' <summary>
    ''' BGas1 and BSui1 are independent buttons. Each one's Click event reaches only the methods
    ''' that name that exact field in a Handles clause.
    ''' </summary>
    Friend WithEvents BGas1 As System.Windows.Forms.Button
    Friend WithEvents TBGas11 As System.Windows.Forms.TextBox
    Friend WithEvents TBGas12 As System.Windows.Forms.TextBox
    Friend WithEvents LSui21 As System.Windows.Forms.Label
    Friend WithEvents PSui2_2 As System.Windows.Forms.Panel
    Friend WithEvents LSui22 As System.Windows.Forms.Label
    Friend WithEvents LSui24 As System.Windows.Forms.Label
    Friend WithEvents LSui23 As System.Windows.Forms.Label
    Friend WithEvents LSui16 As System.Windows.Forms.Label
    Friend WithEvents LSui15 As System.Windows.Forms.Label
    Friend WithEvents LSui11 As System.Windows.Forms.Label
    Friend WithEvents LSui12 As System.Windows.Forms.Label
    Friend WithEvents TBSui23 As System.Windows.Forms.TextBox
    Friend WithEvents LSui13 As System.Windows.Forms.Label
    Friend WithEvents LSui14 As System.Windows.Forms.Label
    Friend WithEvents LSui2 As System.Windows.Forms.Label
    Friend WithEvents LSui1 As System.Windows.Forms.Label
    Friend WithEvents PSui2_1 As System.Windows.Forms.Panel
    Friend WithEvents LSui31 As System.Windows.Forms.Label
    Friend WithEvents LSui32 As System.Windows.Forms.Label
    Friend WithEvents LSui34 As System.Windows.Forms.Label
    Friend WithEvents LSui33 As System.Windows.Forms.Label
    Friend WithEvents BSui1 As System.Windows.Forms.Button
    Friend WithEvents LBSui1 As System.Windows.Forms.ListBox
    ''' <summary>
    ''' TBSui11 through TBSui14 are four text boxes, and TBSui21 through TBSui25 and TBSui31 through
    ''' TBSui35 are five each. With ReadOnly True, a text box still shows and returns its Text but
    ''' ignores typing, while code can still assign to it.
    ''' </summary>
    Friend WithEvents TBSui11 As System.Windows.Forms.TextBox
    Friend WithEvents TBSui14 As System.Windows.Forms.TextBox
    Friend WithEvents TBSui13 As System.Windows.Forms.TextBox
    Friend WithEvents TBSui12 As System.Windows.Forms.TextBox
    Friend WithEvents TBSui21 As System.Windows.Forms.TextBox
    Friend WithEvents TBSui22 As System.Windows.Forms.TextBox
    Friend WithEvents LSui2_1 As System.Windows.Forms.Label
    Friend WithEvents TBSui25 As System.Windows.Forms.TextBox
    Friend WithEvents TBSui24 As System.Windows.Forms.TextBox

#Region " Windows フォーム デザイナーで生成されたコード "
    ''' <summary>
    ''' Fields with no initializer start at their type's default. UpDoFg and Disply start at 0 and
    ''' DisplyFg at False. Code that reads them before the first assignment sees those values.
    ''' UpDoFg is a Short, so it holds only -32768 to 32767, and assigning an Integer outside that
    ''' range throws OverflowException.
    ''' </summary>
    Private UpDoFg As Short
    ''' <summary>
    ''' An Integer holds -2147483648 to 2147483647. Arithmetic that passes either end throws
    ''' OverflowException in VB unless integer overflow checking is switched off for the project.
    ''' </summary>
    Private Disply As Integer

    ''' <summary>
    ''' In VB, CInt(True) is -1, not 1, and CBool turns any nonzero number into True. If this flag
    ''' is stored or compared as a number, True reads -1 and False reads 0.
    ''' </summary>
    Private DisplyFg As Boolean

    ''' <summary>
    ''' SyoSet is declared without bounds, so it is Nothing rather than an empty array until it is
    ''' ReDim'd or assigned. Indexing it or reading Length before then throws
    ''' NullReferenceException. ReDim without Preserve resets every element to 0.
    ''' </summary>
    Private SyoSet() As Integer

    ''' <summary>
    ''' FullFileName is also Nothing until ReDim'd or assigned. After a ReDim each String element
    ''' starts as Nothing, so calling a String method on an unset element throws.
    ''' </summary>
    Private FullFileName() As String

    ''' <summary>
    ''' DenHozStr starts as Nothing. VB's = comparison and Len treat Nothing like an empty string,
    ''' but calling an instance method such as Length or Substring on it throws
    ''' NullReferenceException.
    ''' </summary>
    Private DenHozStr As String

    '調整
    Private DenDatFg As Short

    'ペン描画
    Private graphics As System.Drawing.Graphics
    ''' <summary>
    ''' VB names are case-insensitive, so inside this class the simple names Graphics and Bitmap
    ''' resolve to these fields rather than to the System.Drawing types. Any use of those types in
    ''' this class therefore has to spell out System.Drawing, as these declarations do. Both types
    ''' are IDisposable, so replacing either field without disposing the old object leaves its
    ''' native drawing resources held until finalization.
    ''' </summary>
    Private bitmap As System.Drawing.Bitmap

    ' ボタンの押下を記憶する
    Private hasCapture As Boolean

    ' マウス座標を記憶する(前回の値を記憶)
    Private oldX As Integer, oldY As Integer

    ''' <summary>
    ''' currentColorPanel starts as Nothing. Reading BackColor or any other member before a panel is
    ''' first assigned throws NullReferenceException.
    ''' </summary>
    Private currentColorPanel As Panel

#End Region
End Class
