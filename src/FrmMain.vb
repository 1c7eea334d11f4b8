Imports System.Management
Imports CyberCabinet.IOUtility
Partial Public Class FrmMain
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Point is a structure, so this starts at X = 0, Y = 0. Assigning it to or from another
    ''' variable copies both coordinates rather than sharing one object. Dim at class level makes
    ''' the field Private to FrmMain.
    ''' </summary>
    Dim Newpoint As New Point

#Region " IBS Serial Port "

    ''' <summary>
    ''' This Synccom.Port is built by a field initializer. That runs after the base Form constructor
    ''' and before the body of New, so the port exists before InitializeComponent is called. If its
    ''' constructor throws, the exception escapes FrmMain's constructor and no form is returned.
    ''' Every FrmMain instance builds its own Port with the same argument 0, so a second form means
    ''' a second Port object.
    ''' </summary>
    Dim port As New Synccom.Port(0)

#End Region

    ''' <summary>
    ''' Every control from here on is created by its own As New initializer when FrmMain is
    ''' constructed, whether or not its panel is ever shown. Friend makes each one reachable from
    ''' any code in the same assembly. WithEvents turns each field into a property. Assigning a new
    ''' object to it moves every Handles-clause handler from the old object to the new one.
    ''' Assigning Nothing detaches those handlers from everything.
    ''' </summary>
    Friend WithEvents pnlTfBiu2 As New System.Windows.Forms.Panel
    ''' <summary>
    ''' Group box names differ only by letter case between units: grpTfbiu2, grpTfBiu3, grpTfBIU4.
    ''' Visual Basic identifiers ignore case, so two fields may never differ only in case; the unit
    ''' number is what keeps these names apart.
    ''' </summary>
    Friend WithEvents grpTfbiu2 As New System.Windows.Forms.GroupBox
    ''' <summary>
    ''' Unit 2 is the only unit here with a second group box, grpTfMiscIO2.
    ''' </summary>
    Friend WithEvents grpTfMiscIO2 As New System.Windows.Forms.GroupBox
    ''' <summary>
    ''' Each unit declares its own btnHideBiuN next to its panel: units 2, 3, 4, 9, 10, 11 and 12. A
    ''' handler whose Handles clause names one of these buttons does not run for another unless that
    ''' clause lists both.
    ''' </summary>
    Friend WithEvents btnHideBiu2 As New System.Windows.Forms.Button
    ''' <summary>
    ''' Unit 2 inputs I2_1 to I2_8 each have a check box and a text box, paired by the number after
    ''' the underscore. Because case is ignored, chkbiuI2_7 and chkBiuI2_7 would be the same
    ''' identifier. Declaring the other spelling as a new field is therefore a duplicate-declaration
    ''' error.
    ''' </summary>
    Friend WithEvents chkbiuI2_7 As New System.Windows.Forms.CheckBox
    ''' <summary>
    ''' The field name txtbiuI2_7 exists only in source. The control's Name property is a separate
    ''' string that holds whatever code assigns to it. Controls.Find, Controls(key) and
    ''' Controls.ContainsKey match Name, not the field name. A lookup by string therefore finds this
    ''' text box only if its Name was set and only in the collection it was actually added to.
    ''' Declaring the field adds it to no collection.
    ''' </summary>
    Friend WithEvents txtbiuI2_7 As New System.Windows.Forms.TextBox
    ''' <summary>
    ''' Checked reads True both when CheckState is Checked and when it is Indeterminate, so code
    ''' that must tell those two apart has to read CheckState. Indeterminate can be set from code
    ''' even while ThreeState is False. ThreeState only decides whether a user's clicks cycle
    ''' through the third state.
    ''' </summary>
    Friend WithEvents chkbiuI2_8 As New System.Windows.Forms.CheckBox
    ''' <summary>
    ''' TextChanged is raised when Text changes from code as well as from typing. A handler on this
    ''' box that writes a different string back into the same box runs again for its own write. Such
    ''' a handler needs a guard, or it keeps re-entering until the text settles.
    ''' </summary>
    Friend WithEvents txtbiuI2_8 As New System.Windows.Forms.TextBox
    ''' <summary>
    ''' Setting Checked from code raises CheckedChanged just as a click does. Setting it to the
    ''' value it already holds raises nothing: assigning True twice in a row to an unchecked box
    ''' gives one event, not two. A handler cannot count its calls to learn how many assignments
    ''' were made.
    ''' </summary>
    Friend WithEvents chkbiuI2_6 As New System.Windows.Forms.CheckBox
    Friend WithEvents txtbiuI2_6 As New System.Windows.Forms.TextBox
    Friend WithEvents chkbiuI2_2 As New System.Windows.Forms.CheckBox
    Friend WithEvents txtbiuI2_2 As New System.Windows.Forms.TextBox
    ''' <summary>
    ''' A case-sensitive StartsWith("chkbiuI2_") matches the eight I2 names and none of the fifteen
    ''' IO2 names. The character after "chkbiuI" is "2" in one family and "O" in the other.
    ''' StartsWith("chkbiuI") with nothing after it matches all twenty-three.
    ''' </summary>
    Friend WithEvents chkbiuI2_4 As New System.Windows.Forms.CheckBox
    Friend WithEvents txtbiuI2_4 As New System.Windows.Forms.TextBox
    Friend WithEvents chkbiuI2_3 As New System.Windows.Forms.CheckBox
    Friend WithEvents txtbiuI2_3 As New System.Windows.Forms.TextBox
    ''' <summary>
    ''' Unit 2's inputs stop at 8, so the prefix "chkbiuI2_1" picks out this one name. The same kind
    ''' of prefix, "chkbiuIO2_1", matches ten names, IO2_10 through IO2_19, because every two-digit
    ''' point starting with 1 shares it. Comparing the whole text after the underscore avoids that
    ''' overlap.
    ''' </summary>
    Friend WithEvents chkbiuI2_1 As New System.Windows.Forms.CheckBox
    Friend WithEvents txtbiuI2_1 As New System.Windows.Forms.TextBox
    ''' <summary>
    ''' Unit 2's IO points are numbered 10 through 24, fifteen in all, each with a check box and a
    ''' text box. The fields are not in point order (21, 23, 22, 20, ...). Pair them by the number
    ''' after the underscore, never by position in this list.
    ''' </summary>
    Friend WithEvents chkbiuIO2_21 As New System.Windows.Forms.CheckBox
    ''' <summary>
    ''' To recover a point number, split the name at its underscore. "txtbiuIO2_21" gives
    ''' "txtbiuIO2" and "21", and Integer.Parse("21") is 21. Unit 2's IO numbers run from 10 to 24,
    ''' so a parsed value outside that range matches no unit 2 IO field.
    ''' </summary>
    Friend WithEvents txtbiuIO2_21 As New System.Windows.Forms.TextBox
    Friend WithEvents chkbiuIO2_23 As New System.Windows.Forms.CheckBox
    Friend WithEvents txtbiuIO2_23 As New System.Windows.Forms.TextBox
    Friend WithEvents chkbiuIO2_22 As New System.Windows.Forms.CheckBox
    Friend WithEvents txtbiuIO2_22 As New System.Windows.Forms.TextBox
    Friend WithEvents chkbiuIO2_20 As New System.Windows.Forms.CheckBox
    Friend WithEvents txtbiuIO2_20 As New System.Windows.Forms.TextBox
    ''' <summary>
    ''' chkbiuI2_5 and txtbiuI2_5 sit among the IO2 declarations. Their place in the list decides
    ''' only when their initializers run. It does not decide which panel or group box shows them,
    ''' since a field declaration puts a control into no Controls collection.
    ''' </summary>
    Friend WithEvents chkbiuI2_5 As New System.Windows.Forms.CheckBox
    Friend WithEvents txtbiuI2_5 As New System.Windows.Forms.TextBox
    Friend WithEvents chkbiuIO2_24 As New System.Windows.Forms.CheckBox
    Friend WithEvents txtbiuIO2_24 As New System.Windows.Forms.TextBox
    ''' <summary>
    ''' Field initializers in this list run in the order written. chkbiuIO2_19 is therefore
    ''' constructed after chkbiuIO2_24 and before chkbiuIO2_16. Creation follows textual order, not
    ''' point order, and nothing about creation order implies tab order or layout.
    ''' </summary>
    Friend WithEvents chkbiuIO2_19 As New System.Windows.Forms.CheckBox
    Friend WithEvents txtbiuIO2_19 As New System.Windows.Forms.TextBox
    Friend WithEvents chkbiuIO2_16 As New System.Windows.Forms.CheckBox
    Friend WithEvents txtbiuIO2_16 As New System.Windows.Forms.TextBox
    Friend WithEvents chkbiuIO2_18 As New System.Windows.Forms.CheckBox
    Friend WithEvents txtbiuIO2_18 As New System.Windows.Forms.TextBox
    Friend WithEvents chkbiuIO2_17 As New System.Windows.Forms.CheckBox
    Friend WithEvents txtbiuIO2_17 As New System.Windows.Forms.TextBox
    ''' <summary>
    ''' Unit 2's IO check boxes appear in the order 21, 23, 22, 20, 24, 19, 16, 18, 17, 15, 14, 13,
    ''' 12, 11, 10, which is fifteen numbers with none repeated. The text boxes cover the same
    ''' fifteen. Checking a new point against this list is the quickest way to spot a name that
    ''' would clash.
    ''' </summary>
    Friend WithEvents chkbiuIO2_15 As New System.Windows.Forms.CheckBox
    Friend WithEvents chkbiuIO2_14 As New System.Windows.Forms.CheckBox
    Friend WithEvents chkbiuIO2_13 As New System.Windows.Forms.CheckBox
    Friend WithEvents txtbiuIO2_15 As New System.Windows.Forms.TextBox
    Friend WithEvents txtbiuIO2_14 As New System.Windows.Forms.TextBox
    Friend WithEvents txtbiuIO2_13 As New System.Windows.Forms.TextBox
    Friend WithEvents chkbiuIO2_12 As New System.Windows.Forms.CheckBox
    Friend WithEvents chkbiuIO2_11 As New System.Windows.Forms.CheckBox
    Friend WithEvents txtbiuIO2_12 As New System.Windows.Forms.TextBox
    Friend WithEvents txtbiuIO2_11 As New System.Windows.Forms.TextBox
    ''' <summary>
    ''' IO2_10 is the lowest IO point of unit 2, and no IO2 field numbered 1 to 9 is declared. A
    ''' pass over unit 2's IO points runs For n = 10 To 24. That is 24 − 10 + 1 = 15 passes, one per
    ''' check box, text box and lamp.
    ''' </summary>
    Friend WithEvents chkbiuIO2_10 As New System.Windows.Forms.CheckBox
    Friend WithEvents txtbiuIO2_10 As New System.Windows.Forms.TextBox
    ''' <summary>
    ''' OvalShape is a PowerPacks shape, not a Windows Forms control. It is drawn only through a
    ''' ShapeContainer's Shapes collection and never appears in a Controls collection, so a loop
    ''' over Controls can never reach a lamp.
    ''' </summary>
    Friend WithEvents ShapeContainer150a As New Microsoft.VisualBasic.PowerPacks.ShapeContainer
    ''' <summary>
    ''' There are twenty-three lamps for unit 2: eight for I2_1 to I2_8 and fifteen for IO2_10 to
    ''' IO2_24. Each carries the same suffix as its check box and text box.
    ''' </summary>
    Friend WithEvents shpbiuI2_8 As New Microsoft.VisualBasic.PowerPacks.OvalShape
    ''' <summary>
    ''' A lamp's Parent property returns the ShapeContainer that holds it, and the container lists
    ''' it in Shapes. The ShapeContainer is itself a Control, so it is the object that shows up in a
    ''' panel's or group box's Controls collection in place of the lamps inside it.
    ''' </summary>
    Friend WithEvents shpbiuI2_7 As New Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents shpbiuI2_6 As New Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents shpbiuI2_4 As New Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents shpbiuI2_3 As New Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents shpbiuI2_2 As New Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents shpbiuI2_1 As New Microsoft.VisualBasic.PowerPacks.OvalShape
    ''' <summary>
    ''' An OvalShape's interior shows BackColor only while BackStyle is Opaque. It shows FillColor
    ''' only while FillStyle is something other than Transparent. Changing a colour property alone
    ''' on a lamp whose style is transparent leaves it looking the same.
    ''' </summary>
    Friend WithEvents shpbiuIO2_23 As New Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents shpbiuIO2_22 As New Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents shpbiuIO2_21 As New Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents shpbiuIO2_20 As New Microsoft.VisualBasic.PowerPacks.OvalShape
    ''' <summary>
    ''' OvalShape is not a Control, so it has no Invoke or InvokeRequired. Code running on a worker
    ''' thread that wants to change a lamp must marshal through a control owned by the UI thread,
    ''' such as the form or the lamp's ShapeContainer. It then sets the shape's properties inside
    ''' that call.
    ''' </summary>
    Friend WithEvents shpbiuI2_5 As New Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents shpbiuIO2_24 As New Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents shpbiuIO2_19 As New Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents shpbiuIO2_16 As New Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents shpbiuIO2_18 As New Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents shpbiuIO2_17 As New Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents shpbiuIO2_14 As New Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents shpbiuIO2_13 As New Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents shpbiuIO2_12 As New Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents shpbiuIO2_11 As New Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents shpbiuIO2_10 As New Microsoft.VisualBasic.PowerPacks.OvalShape
    ''' <summary>
    ''' shpbiuIO2_15 closes the run of twenty-three unit 2 lamps even though 15 falls mid-range. The
    ''' IO2 lamps run 23, 22, 21, 20, 24, 19, 16, 18, 17, 14, 13, 12, 11, 10, then 15. Count by
    ''' suffix, not by position, when checking that every IO2 point has its lamp.
    ''' </summary>
    Friend WithEvents shpbiuIO2_15 As New Microsoft.VisualBasic.PowerPacks.OvalShape
    ''' <summary>
    ''' Channels 9 to 16 are declared here in the order 15, 12, 14, 16, 10, 13, 11, 9. Each channel
    ''' adds one group box, three labels, three check boxes (red, yellow, green), one text box and
    ''' six picture boxes. That is 14 controls per channel and 112 for all eight.
    ''' </summary>
    Friend WithEvents grpTfChann15 As New System.Windows.Forms.GroupBox
    ''' <summary>
    ''' A Label cannot take focus and is skipped by Tab, so it never becomes ActiveControl. Within a
    ''' channel, keyboard focus can land only on its three check boxes and its text box. Eight
    ''' channels with three labels each give twenty-four labels.
    ''' </summary>
    Friend WithEvents lblTfG15 As New System.Windows.Forms.Label
    Friend WithEvents lblTfY15 As New System.Windows.Forms.Label
    ''' <summary>
    ''' The colour letter maps onto two spellings: R to Red, Y to Yel and G to Grn. For channel 15
    ''' and letter R, that gives lblTfR15, picTfSignalOnR15, picTfSignalOffR15 and chkTfRed15.
    ''' Pasting the letter into "chkTf" would give "chkTfR15", which is not declared, so
    ''' name-building code needs both maps.
    ''' </summary>
    Friend WithEvents lblTfR15 As New System.Windows.Forms.Label
    ''' <summary>
    ''' Each colour of a channel has an On and an Off picture box with the same channel number and
    ''' colour letter, e.g. picTfSignalOnR15 and picTfSignalOffR15. The partner of either is named
    ''' by swapping On and Off.
    ''' </summary>
    Friend WithEvents picTfSignalOffR15 As New System.Windows.Forms.PictureBox
    ''' <summary>
    ''' A newly constructed PictureBox has Image set to Nothing and draws only its BackColor. With
    ''' SizeMode left at Normal, an assigned image is drawn at full size from the top-left corner,
    ''' and whatever overflows the box is clipped.
    ''' </summary>
    Friend WithEvents picTfSignalOffY15 As New System.Windows.Forms.PictureBox
    Friend WithEvents chkTfGrn15 As New System.Windows.Forms.CheckBox
    Friend WithEvents picTfSignalOffG15 As New System.Windows.Forms.PictureBox
    Friend WithEvents chkTfYel15 As New System.Windows.Forms.CheckBox
    ''' <summary>
    ''' The On and Off picture boxes for one colour are separate controls. Each has its own Visible,
    ''' Image and Location, and nothing in their declarations links them. Code that shows one and
    ''' hides the other has to set both, or the pair can end up both visible or both hidden.
    ''' </summary>
    Friend WithEvents picTfSignalOnG15 As New System.Windows.Forms.PictureBox
    ''' <summary>
    ''' The three colour check boxes are independent CheckBox controls, not a RadioButton group.
    ''' Checking chkTfRed15 does not uncheck chkTfYel15 or chkTfGrn15. Any rule of one colour at a
    ''' time lies outside these controls.
    ''' </summary>
    Friend WithEvents chkTfRed15 As New System.Windows.Forms.CheckBox
    Friend WithEvents picTfSignalOnY15 As New System.Windows.Forms.PictureBox
    ''' <summary>
    ''' Six picture boxes per channel over eight channels give forty-eight picture boxes,
    ''' twenty-four On and twenty-four Off. The three colours times the two states account for the
    ''' six.
    ''' </summary>
    Friend WithEvents picTfSignalOnR15 As New System.Windows.Forms.PictureBox
    ''' <summary>
    ''' The channel number follows "txtTfCh" with no underscore. "txtTfCh" has 7 characters, so
    ''' Mid("txtTfCh15", 8) is "15". Unit point names carry an underscore instead, so one parsing
    ''' routine cannot treat both families the same way.
    ''' </summary>
    Friend WithEvents txtTfCh15 As New System.Windows.Forms.TextBox
    ''' <summary>
    ''' Group box names use the longer "Chann". "grpTfChann" has 10 characters, so
    ''' Mid("grpTfChann12", 11) gives "12". Using the text box prefix length, 7, on a group box name
    ''' would give "nn12" and fail to parse.
    ''' </summary>
    Friend WithEvents grpTfChann12 As New System.Windows.Forms.GroupBox
    Friend WithEvents lblTfG13 As New System.Windows.Forms.Label
    Friend WithEvents lblTfY13 As New System.Windows.Forms.Label
    Friend WithEvents lblTfR12 As New System.Windows.Forms.Label
    Friend WithEvents picTfSignalOffR12 As New System.Windows.Forms.PictureBox
    Friend WithEvents picTfSignalOffY12 As New System.Windows.Forms.PictureBox
    Friend WithEvents chkTfGrn12 As New System.Windows.Forms.CheckBox
    Friend WithEvents picTfSignalOffG12 As New System.Windows.Forms.PictureBox
    Friend WithEvents chkTfYel12 As New System.Windows.Forms.CheckBox
    Friend WithEvents picTfSignalOnG12 As New System.Windows.Forms.PictureBox
    Friend WithEvents chkTfRed12 As New System.Windows.Forms.CheckBox
    Friend WithEvents picTfSignalOnY12 As New System.Windows.Forms.PictureBox
    Friend WithEvents picTfSignalOnR12 As New System.Windows.Forms.PictureBox
    ''' <summary>
    ''' Prefix trap: StartsWith("txtTfCh1") matches txtTfCh10 through txtTfCh16, seven names, and
    ''' misses txtTfCh9. Reading the whole number after the seven-character prefix gives the values
    ''' 9 to 16 with no overlap.
    ''' </summary>
    Friend WithEvents txtTfCh12 As New System.Windows.Forms.TextBox
    ''' <summary>
    ''' Unit 2's four opto points each get a check box, a text box and a lamp, but they are declared
    ''' apart from the rest of unit 2. Text boxes 3 and 4 sit here, text boxes 1 and 2 after channel
    ''' 14, and the lamps after channel 9 next to ShapeContainer151a.
    ''' </summary>
    Friend WithEvents chkBiuOpto2_4 As New System.Windows.Forms.CheckBox
    Friend WithEvents chkBiuOpto2_3 As New System.Windows.Forms.CheckBox
    Friend WithEvents chkBiuOpto2_2 As New System.Windows.Forms.CheckBox
    Friend WithEvents chkBiuOpto2_1 As New System.Windows.Forms.CheckBox
    ''' <summary>
    ''' "txtBiuO" is a prefix of "txtBiuOpto", so StartsWith("txtBiuO") matches both the opto text
    ''' boxes and the O-point text boxes of units 3 to 12. Adding the unit number separates them.
    ''' "txtBiuO3" cannot match "txtBiuOpto3_1", because the character after "txtBiuO" is "3" in one
    ''' name and "p" in the other.
    ''' </summary>
    Friend WithEvents txtBiuOpto2_4 As New System.Windows.Forms.TextBox
    Friend WithEvents txtBiuOpto2_3 As New System.Windows.Forms.TextBox
    ''' <summary>
    ''' While a container such as this group box has Enabled set to False, every control inside it
    ''' reads Enabled as False and takes no user input, though none of their own settings changed.
    ''' Setting the container back to True restores them all at once.
    ''' </summary>
    Friend WithEvents grpTfChann14 As New System.Windows.Forms.GroupBox
    Friend WithEvents lblTfG14 As New System.Windows.Forms.Label
    Friend WithEvents lblTfY14 As New System.Windows.Forms.Label
    Friend WithEvents lblTfR14 As New System.Windows.Forms.Label
    Friend WithEvents picTfSignalOffR14 As New System.Windows.Forms.PictureBox
    Friend WithEvents picTfSignalOffY14 As New System.Windows.Forms.PictureBox
    Friend WithEvents chkTfGrn14 As New System.Windows.Forms.CheckBox
    Friend WithEvents picTfSignalOffG14 As New System.Windows.Forms.PictureBox
    Friend WithEvents chkTfYel14 As New System.Windows.Forms.CheckBox
    Friend WithEvents picTfSignalOnG14 As New System.Windows.Forms.PictureBox
    Friend WithEvents chkTfRed14 As New System.Windows.Forms.CheckBox
    Friend WithEvents picTfSignalOnY14 As New System.Windows.Forms.PictureBox
    Friend WithEvents picTfSignalOnR14 As New System.Windows.Forms.PictureBox
    Friend WithEvents txtTfCh14 As New System.Windows.Forms.TextBox
    Friend WithEvents txtBiuOpto2_2 As New System.Windows.Forms.TextBox
    Friend WithEvents txtBiuOpto2_1 As New System.Windows.Forms.TextBox
    ''' <summary>
    ''' Channel 16 is the highest channel declared. A pass over the channels runs For n = 9 To 16,
    ''' eight iterations. Starting at 1 would build names for channels 1 to 8, and no such fields
    ''' exist.
    ''' </summary>
    Friend WithEvents grpTfChann16 As New System.Windows.Forms.GroupBox
    Friend WithEvents lblTfG16 As New System.Windows.Forms.Label
    Friend WithEvents lblTfY16 As New System.Windows.Forms.Label
    Friend WithEvents lblTfR16 As New System.Windows.Forms.Label
    Friend WithEvents picTfSignalOffR16 As New System.Windows.Forms.PictureBox
    Friend WithEvents picTfSignalOffY16 As New System.Windows.Forms.PictureBox
    Friend WithEvents chkTfGrn16 As New System.Windows.Forms.CheckBox
    Friend WithEvents picTfSignalOffG16 As New System.Windows.Forms.PictureBox
    Friend WithEvents chkTfYel16 As New System.Windows.Forms.CheckBox
    Friend WithEvents picTfSignalOnG16 As New System.Windows.Forms.PictureBox
    Friend WithEvents chkTfRed16 As New System.Windows.Forms.CheckBox
    Friend WithEvents picTfSignalOnY16 As New System.Windows.Forms.PictureBox
    Friend WithEvents picTfSignalOnR16 As New System.Windows.Forms.PictureBox
    Friend WithEvents txtTfCh16 As New System.Windows.Forms.TextBox
    ''' <summary>
    ''' While a group box is hidden, every control inside it reads Visible as False, even though its
    ''' own setting is kept. Showing the group box again makes those controls read True, with no
    ''' need to touch them one by one.
    ''' </summary>
    Friend WithEvents grpTfChann10 As New System.Windows.Forms.GroupBox
    Friend WithEvents lblTfG10 As New System.Windows.Forms.Label
    Friend WithEvents lblTfY10 As New System.Windows.Forms.Label
    Friend WithEvents lblTfR10 As New System.Windows.Forms.Label
    Friend WithEvents picTfSignalOffR10 As New System.Windows.Forms.PictureBox
    Friend WithEvents picTfSignalOffY10 As New System.Windows.Forms.PictureBox
    Friend WithEvents chkTfGrn10 As New System.Windows.Forms.CheckBox
    Friend WithEvents picTfSignalOffG10 As New System.Windows.Forms.PictureBox
    Friend WithEvents chkTfYel10 As New System.Windows.Forms.CheckBox
    Friend WithEvents picTfSignalOnG10 As New System.Windows.Forms.PictureBox
    Friend WithEvents chkTfRed10 As New System.Windows.Forms.CheckBox
    Friend WithEvents picTfSignalOnY10 As New System.Windows.Forms.PictureBox
    Friend WithEvents picTfSignalOnR10 As New System.Windows.Forms.PictureBox
    Friend WithEvents txtTfCh10 As New System.Windows.Forms.TextBox
    Friend WithEvents grpTfChann13 As New System.Windows.Forms.GroupBox
    Friend WithEvents lblTfG12 As New System.Windows.Forms.Label
    Friend WithEvents lblTfY12 As New System.Windows.Forms.Label
    Friend WithEvents lblTfR13 As New System.Windows.Forms.Label
    Friend WithEvents picTfSignalOffR13 As New System.Windows.Forms.PictureBox
    Friend WithEvents picTfSignalOffY13 As New System.Windows.Forms.PictureBox
    Friend WithEvents chkTfGrn13 As New System.Windows.Forms.CheckBox
    Friend WithEvents picTfSignalOffG13 As New System.Windows.Forms.PictureBox
    Friend WithEvents chkTfYel13 As New System.Windows.Forms.CheckBox
    Friend WithEvents picTfSignalOnG13 As New System.Windows.Forms.PictureBox
    Friend WithEvents chkTfRed13 As New System.Windows.Forms.CheckBox
    Friend WithEvents picTfSignalOnY13 As New System.Windows.Forms.PictureBox
    Friend WithEvents picTfSignalOnR13 As New System.Windows.Forms.PictureBox
    Friend WithEvents txtTfCh13 As New System.Windows.Forms.TextBox
    Friend WithEvents grpTfChann11 As New System.Windows.Forms.GroupBox
    Friend WithEvents lblTfG11 As New System.Windows.Forms.Label
    Friend WithEvents lblTfY11 As New System.Windows.Forms.Label
    Friend WithEvents lblTfR11 As New System.Windows.Forms.Label
    Friend WithEvents picTfSignalOffR11 As New System.Windows.Forms.PictureBox
    Friend WithEvents picTfSignalOffY11 As New System.Windows.Forms.PictureBox
    Friend WithEvents chkTfGrn11 As New System.Windows.Forms.CheckBox
    Friend WithEvents picTfSignalOffG11 As New System.Windows.Forms.PictureBox
    Friend WithEvents chkTfYel11 As New System.Windows.Forms.CheckBox
    Friend WithEvents picTfSignalOnG11 As New System.Windows.Forms.PictureBox
    Friend WithEvents chkTfRed11 As New System.Windows.Forms.CheckBox
    Friend WithEvents picTfSignalOnY11 As New System.Windows.Forms.PictureBox
    Friend WithEvents picTfSignalOnR11 As New System.Windows.Forms.PictureBox
    Friend WithEvents txtTfCh11 As New System.Windows.Forms.TextBox
    ''' <summary>
    ''' Channel 9 is the only single-digit channel, so its names are one character shorter.
    ''' "txtTfCh9" has 8 characters against 9 for "txtTfCh15". Taking a fixed two characters from
    ''' the right would give "h9". Reading everything after the fixed prefix gives "9".
    ''' </summary>
    Friend WithEvents grpTfChann9 As New System.Windows.Forms.GroupBox
    Friend WithEvents lblTfG9 As New System.Windows.Forms.Label
    Friend WithEvents lblTfY9 As New System.Windows.Forms.Label
    Friend WithEvents lblTfR9 As New System.Windows.Forms.Label
    Friend WithEvents picTfSignalOffR9 As New System.Windows.Forms.PictureBox
    Friend WithEvents picTfSignalOffY9 As New System.Windows.Forms.PictureBox
    Friend WithEvents chkTfGrn9 As New System.Windows.Forms.CheckBox
    Friend WithEvents picTfSignalOffG9 As New System.Windows.Forms.PictureBox
    Friend WithEvents chkTfYel9 As New System.Windows.Forms.CheckBox
    Friend WithEvents picTfSignalOnG9 As New System.Windows.Forms.PictureBox
    Friend WithEvents chkTfRed9 As New System.Windows.Forms.CheckBox
    Friend WithEvents picTfSignalOnY9 As New System.Windows.Forms.PictureBox
    Friend WithEvents picTfSignalOnR9 As New System.Windows.Forms.PictureBox
    ''' <summary>
    ''' MaxLength, 32767 by default, limits only what a user types into a text box. A string
    ''' assigned to Text from code may be longer. A length rule on channel text therefore has to be
    ''' checked wherever code writes it.
    ''' </summary>
    Friend WithEvents txtTfCh9 As New System.Windows.Forms.TextBox
    ''' <summary>
    ''' A second shape container, separate from ShapeContainer150a, is declared just before the unit
    ''' 2 opto lamps.
    ''' </summary>
    Friend WithEvents ShapeContainer151a As New Microsoft.VisualBasic.PowerPacks.ShapeContainer
    ''' <summary>
    ''' These lamp names use uppercase "BIUOpto". Since case is ignored, shpBIUOpto2_4 and
    ''' shpBiuOpto2_4 are one name.
    ''' </summary>
    Friend WithEvents shpBIUOpto2_4 As New Microsoft.VisualBasic.PowerPacks.OvalShape
    ''' <summary>
    ''' A case-sensitive StartsWith("shpBiuOpto") matches the opto lamps of units 3, 4 and 9 to 12,
    ''' twenty-four in all. It matches none of unit 2's four, whose names spell "BIU". A
    ''' case-insensitive test returns all twenty-eight.
    ''' </summary>
    Friend WithEvents shpBIUOpto2_3 As New Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents shpBIUOpto2_2 As New Microsoft.VisualBasic.PowerPacks.OvalShape
    ''' <summary>
    ''' Swapping the "chk" prefix of chkBiuOpto2_1 for "shp" gives "shpBiuOpto2_1". That names this
    ''' lamp to the language, but it is not equal to "shpBIUOpto2_1" under a case-sensitive string
    ''' comparison.
    ''' </summary>
    Friend WithEvents shpBIUOpto2_1 As New Microsoft.VisualBasic.PowerPacks.OvalShape
    ''' <summary>
    ''' Unit 3 has sixty points, each with a check box, a text box and a lamp. They are O3_1 to
    ''' O3_15, IO3_1 to IO3_24, I3_1 to I3_8, opto 1 to 4 and NotUsed 1 to 9. 15 + 24 + 8 + 4 + 9 =
    ''' 60, giving 60 check boxes, 60 text boxes and 60 lamps. Units 3 and 4 declare no fault combo
    ''' boxes and no clear-faults button.
    ''' </summary>
    Friend WithEvents pnlTfBiu3 As New System.Windows.Forms.Panel
    ''' <summary>
    ''' A child's Visible property reads False while any container above it is hidden, and True
    ''' again once that container is shown. It does not echo what was last assigned to the child. On
    ''' a point control, Visible tells whether the control can be seen, not what its own setting is.
    ''' </summary>
    Friend WithEvents grpTfBiu3 As New System.Windows.Forms.GroupBox
    ''' <summary>
    ''' Click on a Button is raised by a mouse click, by Space or Enter while the button has focus,
    ''' and by PerformClick from code. PerformClick does nothing while the button cannot be
    ''' selected, for example when it or its panel is hidden or disabled.
    ''' </summary>
    Friend WithEvents btnHideBiu3 As New System.Windows.Forms.Button
    ''' <summary>
    ''' NotUsed points are declared like every other point, with a check box, a text box and a lamp,
    ''' numbered 1 to 9 per unit.
    ''' </summary>
    Friend WithEvents txtNotUsed3_9 As New System.Windows.Forms.TextBox
    Friend WithEvents chkNotUsed3_9 As New System.Windows.Forms.CheckBox
    ''' <summary>
    ''' Opto points run from 1 to 4 in all seven units declared here: 2, 3, 4, 9, 10, 11 and 12.
    ''' That gives 28 opto check boxes, 28 text boxes and 28 lamps. Unit 2's four are spelled with
    ''' "Biu" and "BIU" as shown above.
    ''' </summary>
    Friend WithEvents chkBiuOpto3_4 As New System.Windows.Forms.CheckBox
    Friend WithEvents chkBiuOpto3_3 As New System.Windows.Forms.CheckBox
    Friend WithEvents chkBiuOpto3_2 As New System.Windows.Forms.CheckBox
    Friend WithEvents chkBiuOpto3_1 As New System.Windows.Forms.CheckBox
    Friend WithEvents txtNotUsed3_8 As New System.Windows.Forms.TextBox
    Friend WithEvents chkNotUsed3_8 As New System.Windows.Forms.CheckBox
    ''' <summary>
    ''' The text boxes for IO3_12, IO3_14 and IO3_16 are declared here, well away from their check
    ''' boxes further down. As everywhere, the suffix is what ties a text box to its check box and
    ''' lamp.
    ''' </summary>
    Friend WithEvents txtBiuIO3_12 As New System.Windows.Forms.TextBox
    ''' <summary>
    ''' A prefix test on "chkBiuO3_1" matches chkBiuO3_1 and chkBiuO3_10 to chkBiuO3_15, seven
    ''' fields in all, because O points go up to 15. An exact comparison of the text after the
    ''' underscore picks out O3_1 alone.
    ''' </summary>
    Friend WithEvents chkBiuO3_5 As New System.Windows.Forms.CheckBox
    Friend WithEvents chkBiuO3_2 As New System.Windows.Forms.CheckBox
    Friend WithEvents chkBiuO3_4 As New System.Windows.Forms.CheckBox
    Friend WithEvents chkBiuO3_3 As New System.Windows.Forms.CheckBox
    Friend WithEvents txtBiuO3_5 As New System.Windows.Forms.TextBox
    Friend WithEvents txtBiuO3_2 As New System.Windows.Forms.TextBox
    Friend WithEvents txtBiuO3_3 As New System.Windows.Forms.TextBox
    Friend WithEvents txtBiuO3_4 As New System.Windows.Forms.TextBox
    ''' <summary>
    ''' In units 3 and 4, every one of the sixty points has a check box, a text box and a lamp.
    ''' Swapping a leading "chk" for "txt" or "shp" always lands on a declared field:
    ''' "chkNotUsed3_4" gives "txtNotUsed3_4" and "shpNotUsed3_4", and "chkBiuO3_1" gives this text
    ''' box.
    ''' </summary>
    Friend WithEvents txtBiuO3_1 As New System.Windows.Forms.TextBox
    Friend WithEvents txtBiuOpto3_4 As New System.Windows.Forms.TextBox
    Friend WithEvents txtBiuOpto3_3 As New System.Windows.Forms.TextBox
    Friend WithEvents txtBiuOpto3_2 As New System.Windows.Forms.TextBox
    Friend WithEvents txtBiuOpto3_1 As New System.Windows.Forms.TextBox
    Friend WithEvents txtBiuIO3_14 As New System.Windows.Forms.TextBox
    Friend WithEvents txtBiuIO3_16 As New System.Windows.Forms.TextBox
    ''' <summary>
    ''' One handler can serve many check boxes by naming them all in its Handles clause, or by
    ''' attaching it with AddHandler at run time. Inside the handler, sender is the box that raised
    ''' the event. It must be cast, for example with DirectCast(sender, CheckBox), before Checked
    ''' can be read.
    ''' </summary>
    Friend WithEvents chkNotUsed3_7 As New System.Windows.Forms.CheckBox
    Friend WithEvents txtNotUsed3_7 As New System.Windows.Forms.TextBox
    Friend WithEvents chkNotUsed3_6 As New System.Windows.Forms.CheckBox
    Friend WithEvents txtNotUsed3_6 As New System.Windows.Forms.TextBox
    Friend WithEvents chkNotUsed3_5 As New System.Windows.Forms.CheckBox
    Friend WithEvents chkNotUsed3_4 As New System.Windows.Forms.CheckBox
    Friend WithEvents txtNotUsed3_5 As New System.Windows.Forms.TextBox
    Friend WithEvents txtNotUsed3_4 As New System.Windows.Forms.TextBox
    Friend WithEvents chkNotUsed3_3 As New System.Windows.Forms.CheckBox
    Friend WithEvents chkNotUsed3_2 As New System.Windows.Forms.CheckBox
    Friend WithEvents chkNotUsed3_1 As New System.Windows.Forms.CheckBox
    Friend WithEvents txtNotUsed3_3 As New System.Windows.Forms.TextBox
    Friend WithEvents txtNotUsed3_2 As New System.Windows.Forms.TextBox
    Friend WithEvents txtNotUsed3_1 As New System.Windows.Forms.TextBox
    Friend WithEvents chkBiuI3_8 As New System.Windows.Forms.CheckBox
    Friend WithEvents chkBiuI3_7 As New System.Windows.Forms.CheckBox
    Friend WithEvents txtBiuI3_8 As New System.Windows.Forms.TextBox
    Friend WithEvents txtBiuI3_7 As New System.Windows.Forms.TextBox
    Friend WithEvents chkBiuI3_6 As New System.Windows.Forms.CheckBox
    Friend WithEvents chkBiuI3_5 As New System.Windows.Forms.CheckBox
    Friend WithEvents chkBiuI3_4 As New System.Windows.Forms.CheckBox
    Friend WithEvents txtBiuI3_6 As New System.Windows.Forms.TextBox
    Friend WithEvents txtBiuI3_5 As New System.Windows.Forms.TextBox
    Friend WithEvents txtBiuI3_4 As New System.Windows.Forms.TextBox
    Friend WithEvents chkBiuI3_3 As New System.Windows.Forms.CheckBox
    Friend WithEvents chkBiuI3_2 As New System.Windows.Forms.CheckBox
    Friend WithEvents txtBiuI3_3 As New System.Windows.Forms.TextBox
    Friend WithEvents txtBiuI3_2 As New System.Windows.Forms.TextBox
    Friend WithEvents chkBiuI3_1 As New System.Windows.Forms.CheckBox
    ''' <summary>
    ''' IO numbering differs by unit. Unit 2 runs from 10 to 24, fifteen points, while units 3 and 4
    ''' run from 1 to 24, twenty-four points. IO_12 exists in both, but IO_5 exists in unit 3 and
    ''' not in unit 2, so a range that suits one unit cannot be reused for the other.
    ''' </summary>
    Friend WithEvents chkBiuIO3_24 As New System.Windows.Forms.CheckBox
    Friend WithEvents chkBiuIO3_23 As New System.Windows.Forms.CheckBox
    Friend WithEvents txtBiuI3_1 As New System.Windows.Forms.TextBox
    Friend WithEvents txtBiuIO3_24 As New System.Windows.Forms.TextBox
    Friend WithEvents txtBiuIO3_23 As New System.Windows.Forms.TextBox
    Friend WithEvents chkBiuIO3_22 As New System.Windows.Forms.CheckBox
    Friend WithEvents chkBiuIO3_21 As New System.Windows.Forms.CheckBox
    Friend WithEvents txtBiuIO3_22 As New System.Windows.Forms.TextBox
    Friend WithEvents txtBiuIO3_21 As New System.Windows.Forms.TextBox
    Friend WithEvents chkBiuIO3_20 As New System.Windows.Forms.CheckBox
    Friend WithEvents chkBiuIO3_19 As New System.Windows.Forms.CheckBox
    Friend WithEvents chkBiuIO3_18 As New System.Windows.Forms.CheckBox
    Friend WithEvents txtBiuIO3_20 As New System.Windows.Forms.TextBox
    Friend WithEvents txtBiuIO3_19 As New System.Windows.Forms.TextBox
    Friend WithEvents txtBiuIO3_18 As New System.Windows.Forms.TextBox
    Friend WithEvents chkBiuIO3_17 As New System.Windows.Forms.CheckBox
    Friend WithEvents chkBiuIO3_16 As New System.Windows.Forms.CheckBox
    Friend WithEvents txtBiuIO3_17 As New System.Windows.Forms.TextBox
    Friend WithEvents chkBiuIO3_15 As New System.Windows.Forms.CheckBox
    Friend WithEvents chkBiuIO3_14 As New System.Windows.Forms.CheckBox
    Friend WithEvents chkBiuIO3_13 As New System.Windows.Forms.CheckBox
    Friend WithEvents txtBiuIO3_15 As New System.Windows.Forms.TextBox
    Friend WithEvents txtBiuIO3_13 As New System.Windows.Forms.TextBox
    Friend WithEvents chkBiuIO3_12 As New System.Windows.Forms.CheckBox
    Friend WithEvents chkBiuIO3_11 As New System.Windows.Forms.CheckBox
    Friend WithEvents txtBiuIO3_11 As New System.Windows.Forms.TextBox
    Friend WithEvents chkBiuIO3_10 As New System.Windows.Forms.CheckBox
    Friend WithEvents chkBiuIO3_9 As New System.Windows.Forms.CheckBox
    Friend WithEvents chkBiuIO3_8 As New System.Windows.Forms.CheckBox
    Friend WithEvents txtBiuIO3_10 As New System.Windows.Forms.TextBox
    Friend WithEvents txtBiuIO3_9 As New System.Windows.Forms.TextBox
    Friend WithEvents txtBiuIO3_8 As New System.Windows.Forms.TextBox
    Friend WithEvents chkBiuIO3_7 As New System.Windows.Forms.CheckBox
    Friend WithEvents chkBiuIO3_6 As New System.Windows.Forms.CheckBox
    Friend WithEvents txtBiuIO3_7 As New System.Windows.Forms.TextBox
    Friend WithEvents txtBiuIO3_6 As New System.Windows.Forms.TextBox
    Friend WithEvents chkBiuIO3_5 As New System.Windows.Forms.CheckBox
    Friend WithEvents chkBiuIO3_4 As New System.Windows.Forms.CheckBox
    Friend WithEvents chkBiuIO3_3 As New System.Windows.Forms.CheckBox
    Friend WithEvents txtBiuIO3_5 As New System.Windows.Forms.TextBox
    Friend WithEvents txtBiuIO3_4 As New System.Windows.Forms.TextBox
    Friend WithEvents txtBiuIO3_3 As New System.Windows.Forms.TextBox
    Friend WithEvents chkBiuIO3_2 As New System.Windows.Forms.CheckBox
    Friend WithEvents chkBiuIO3_1 As New System.Windows.Forms.CheckBox
    Friend WithEvents txtBiuIO3_2 As New System.Windows.Forms.TextBox
    Friend WithEvents txtBiuIO3_1 As New System.Windows.Forms.TextBox
    Friend WithEvents chkBiuO3_15 As New System.Windows.Forms.CheckBox
    Friend WithEvents chkBiuO3_14 As New System.Windows.Forms.CheckBox
    Friend WithEvents chkBiuO3_13 As New System.Windows.Forms.CheckBox
    Friend WithEvents txtBiuO3_15 As New System.Windows.Forms.TextBox
    Friend WithEvents txtBiuO3_14 As New System.Windows.Forms.TextBox
    Friend WithEvents txtBiuO3_13 As New System.Windows.Forms.TextBox
    Friend WithEvents chkBiuO3_12 As New System.Windows.Forms.CheckBox
    Friend WithEvents chkBiuO3_11 As New System.Windows.Forms.CheckBox
    Friend WithEvents txtBiuO3_12 As New System.Windows.Forms.TextBox
    Friend WithEvents txtBiuO3_11 As New System.Windows.Forms.TextBox
    Friend WithEvents chkBiuO3_10 As New System.Windows.Forms.CheckBox
    Friend WithEvents chkBiuO3_9 As New System.Windows.Forms.CheckBox
    Friend WithEvents chkBiuO3_8 As New System.Windows.Forms.CheckBox
    Friend WithEvents txtBiuO3_10 As New System.Windows.Forms.TextBox
    Friend WithEvents txtBiuO3_9 As New System.Windows.Forms.TextBox
    Friend WithEvents txtBiuO3_8 As New System.Windows.Forms.TextBox
    Friend WithEvents chkBiuO3_7 As New System.Windows.Forms.CheckBox
    Friend WithEvents chkBiuO3_6 As New System.Windows.Forms.CheckBox
    Friend WithEvents txtBiuO3_7 As New System.Windows.Forms.TextBox
    Friend WithEvents txtBiuO3_6 As New System.Windows.Forms.TextBox
    ''' <summary>
    ''' chkBiuO3_1 is the last of unit 3's check boxes and text boxes in the list. By textual
    ''' initializer order, it is constructed after the other 119 of those 120 fields.
    ''' </summary>
    Friend WithEvents chkBiuO3_1 As New System.Windows.Forms.CheckBox
    ''' <summary>
    ''' Sixty lamps follow, one per unit 3 point, in a different order again from the check boxes
    ''' and text boxes.
    ''' </summary>
    Friend WithEvents ShapeContainer5a As New Microsoft.VisualBasic.PowerPacks.ShapeContainer
    ''' <summary>
    ''' ShapeContainer5a is declared immediately before these sixty lamps. Because a ShapeContainer
    ''' is a Control, it can sit in a panel's or group box's Controls collection. The lamps it holds
    ''' live in its Shapes collection instead.
    ''' </summary>
    Friend WithEvents shpNotUsed3_9 As New Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents shpNotUsed3_8 As New Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents shpBiuO3_5 As New Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents shpBiuO3_4 As New Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents shpBiuO3_3 As New Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents shpBiuO3_2 As New Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents shpBiuOpto3_4 As New Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents shpBiuOpto3_3 As New Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents shpBiuOpto3_2 As New Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents shpBiuOpto3_1 As New Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents shpNotUsed3_3 As New Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents shpNotUsed3_4 As New Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents shpNotUsed3_5 As New Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents shpNotUsed3_6 As New Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents shpNotUsed3_7 As New Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents shpNotUsed3_2 As New Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents shpNotUsed3_1 As New Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents shpBiuI3_8 As New Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents shpBiuI3_7 As New Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents shpBiuI3_6 As New Microsoft.VisualBasic.PowerPacks.OvalShape
    ''' <summary>
    ''' Unit 3's lamps run NotUsed, O and opto first, then I3_8 to I3_6, IO3_20 up to IO3_24, I3_1
    ''' to I3_5, IO3_19 down to IO3_1, and the O lamps last. Field order carries no meaning, so
    ''' iterate by family and point number, not by position in the list.
    ''' </summary>
    Friend WithEvents shpBiuIO3_20 As New Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents shpBiuIO3_21 As New Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents shpBiuIO3_22 As New Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents shpBiuIO3_23 As New Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents shpBiuIO3_24 As New Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents shpBiuI3_1 As New Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents shpBiuI3_2 As New Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents shpBiuI3_3 As New Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents shpBiuI3_4 As New Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents shpBiuI3_5 As New Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents shpBiuIO3_19 As New Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents shpBiuIO3_18 As New Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents shpBiuIO3_17 As New Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents shpBiuIO3_16 As New Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents shpBiuIO3_15 As New Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents shpBiuIO3_14 As New Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents shpBiuIO3_13 As New Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents shpBiuIO3_12 As New Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents shpBiuIO3_11 As New Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents shpBiuIO3_10 As New Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents shpBiuIO3_9 As New Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents shpBiuIO3_8 As New Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents shpBiuIO3_7 As New Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents shpBiuIO3_6 As New Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents shpBiuIO3_5 As New Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents shpBiuIO3_4 As New Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents shpBiuIO3_3 As New Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents shpBiuIO3_2 As New Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents shpBiuIO3_1 As New Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents shpBiuO3_15 As New Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents shpBiuO3_14 As New Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents shpBiuO3_13 As New Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents shpBiuO3_12 As New Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents shpBiuO3_11 As New Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents shpBiuO3_10 As New Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents shpBiuO3_9 As New Microsoft.VisualBasic.PowerPacks.OvalShape
    ''' <summary>
    ''' The O lamps count down 15 to 9, then give 7, 8 and 6, with O3_1 after them. That is still
    ''' fifteen O lamps with no gap or repeat. Reordering these lines changes only the order of
    ''' construction.
    ''' </summary>
    Friend WithEvents shpBiuO3_7 As New Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents shpBiuO3_8 As New Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents shpBiuO3_6 As New Microsoft.VisualBasic.PowerPacks.OvalShape
    ''' <summary>
    ''' With this lamp, unit 3 comes to 184 fields. They are the panel, the group box and the hide
    ''' button, then 60 check boxes, 60 text boxes, ShapeContainer5a and 60 lamps.
    ''' </summary>
    Friend WithEvents shpBiuO3_1 As New Microsoft.VisualBasic.PowerPacks.OvalShape
    ''' <summary>
    ''' Unit 4 repeats the unit 3 set point for point, with 4 in place of 3: again 60 check boxes,
    ''' 60 text boxes and 60 lamps. Its group box is spelled grpTfBIU4, and only the number
    ''' separates it from grpTfBiu3.
    ''' </summary>
    Friend WithEvents pnlTfBiu4 As New System.Windows.Forms.Panel
    ''' <summary>
    ''' A case-sensitive StartsWith("grpTfBiu") matches grpTfBiu3 only, because grpTfbiu2 and
    ''' grpTfBIU4 differ in case. A case-insensitive test matches all three and none of units 9 to
    ''' 12, whose group boxes start with "grpBIU".
    ''' </summary>
    Friend WithEvents grpTfBIU4 As New System.Windows.Forms.GroupBox
    ''' <summary>
    ''' A handler that serves several hide buttons can tell which one was pressed by comparing
    ''' sender with the fields using Is, for example sender Is btnHideBiu4. Is compares object
    ''' references, so the test keeps working however the buttons' Text or Name is changed.
    ''' </summary>
    Friend WithEvents btnHideBiu4 As New System.Windows.Forms.Button
    ''' <summary>
    ''' Within a name, the unit number lies between the family prefix and the underscore.
    ''' "txtNotUsed" has 10 characters, so for "txtNotUsed4_9" the text from position 11 up to "_"
    ''' is "4" and the text after "_" is "9".
    ''' </summary>
    Friend WithEvents txtNotUsed4_9 As New System.Windows.Forms.TextBox
    Friend WithEvents chkNotUsed4_9 As New System.Windows.Forms.CheckBox
    Friend WithEvents chkBiuOpto4_4 As New System.Windows.Forms.CheckBox
    Friend WithEvents chkBiuOpto4_3 As New System.Windows.Forms.CheckBox
    Friend WithEvents chkBiuOpto4_2 As New System.Windows.Forms.CheckBox
    Friend WithEvents chkBiuOpto4_1 As New System.Windows.Forms.CheckBox
    Friend WithEvents txtNotUsed4_8 As New System.Windows.Forms.TextBox
    Friend WithEvents chkNotUsed4_8 As New System.Windows.Forms.CheckBox
    Friend WithEvents txtBiuIO4_12 As New System.Windows.Forms.TextBox
    Friend WithEvents chkBiuO4_5 As New System.Windows.Forms.CheckBox
    Friend WithEvents chkBiuO4_2 As New System.Windows.Forms.CheckBox
    Friend WithEvents chkBiuO4_4 As New System.Windows.Forms.CheckBox
    Friend WithEvents chkBiuO4_3 As New System.Windows.Forms.CheckBox
    Friend WithEvents txtBiuO4_5 As New System.Windows.Forms.TextBox
    Friend WithEvents txtBiuO4_2 As New System.Windows.Forms.TextBox
    Friend WithEvents txtBiuO4_3 As New System.Windows.Forms.TextBox
    Friend WithEvents txtBiuO4_4 As New System.Windows.Forms.TextBox
    Friend WithEvents txtBiuO4_1 As New System.Windows.Forms.TextBox
    Friend WithEvents txtBiuOpto4_4 As New System.Windows.Forms.TextBox
    Friend WithEvents txtBiuOpto4_3 As New System.Windows.Forms.TextBox
    Friend WithEvents txtBiuOpto4_2 As New System.Windows.Forms.TextBox
    Friend WithEvents txtBiuOpto4_1 As New System.Windows.Forms.TextBox
    Friend WithEvents txtBiuIO4_14 As New System.Windows.Forms.TextBox
    Friend WithEvents txtBiuIO4_16 As New System.Windows.Forms.TextBox
    Friend WithEvents chkNotUsed4_7 As New System.Windows.Forms.CheckBox
    Friend WithEvents txtNotUsed4_7 As New System.Windows.Forms.TextBox
    Friend WithEvents chkNotUsed4_6 As New System.Windows.Forms.CheckBox
    Friend WithEvents txtNotUsed4_6 As New System.Windows.Forms.TextBox
    Friend WithEvents chkNotUsed4_5 As New System.Windows.Forms.CheckBox
    Friend WithEvents chkNotUsed4_4 As New System.Windows.Forms.CheckBox
    Friend WithEvents txtNotUsed4_5 As New System.Windows.Forms.TextBox
    Friend WithEvents txtNotUsed4_4 As New System.Windows.Forms.TextBox
    Friend WithEvents chkNotUsed4_3 As New System.Windows.Forms.CheckBox
    Friend WithEvents chkNotUsed4_2 As New System.Windows.Forms.CheckBox
    Friend WithEvents chkNotUsed4_1 As New System.Windows.Forms.CheckBox
    Friend WithEvents txtNotUsed4_3 As New System.Windows.Forms.TextBox
    Friend WithEvents txtNotUsed4_2 As New System.Windows.Forms.TextBox
    Friend WithEvents txtNotUsed4_1 As New System.Windows.Forms.TextBox
    Friend WithEvents chkBiuI4_8 As New System.Windows.Forms.CheckBox
    Friend WithEvents chkBiuI4_7 As New System.Windows.Forms.CheckBox
    Friend WithEvents txtBiuI4_8 As New System.Windows.Forms.TextBox
    Friend WithEvents txtBiuI4_7 As New System.Windows.Forms.TextBox
    Friend WithEvents chkBiuI4_6 As New System.Windows.Forms.CheckBox
    Friend WithEvents chkBiuI4_5 As New System.Windows.Forms.CheckBox
    Friend WithEvents chkBiuI4_4 As New System.Windows.Forms.CheckBox
    Friend WithEvents txtBiuI4_6 As New System.Windows.Forms.TextBox
    Friend WithEvents txtBiuI4_5 As New System.Windows.Forms.TextBox
    Friend WithEvents txtBiuI4_4 As New System.Windows.Forms.TextBox
    Friend WithEvents chkBiuI4_3 As New System.Windows.Forms.CheckBox
    Friend WithEvents chkBiuI4_2 As New System.Windows.Forms.CheckBox
    Friend WithEvents txtBiuI4_3 As New System.Windows.Forms.TextBox
    Friend WithEvents txtBiuI4_2 As New System.Windows.Forms.TextBox
    Friend WithEvents chkBiuI4_1 As New System.Windows.Forms.CheckBox
    ''' <summary>
    ''' A new CheckBox starts with Checked False and CheckState Unchecked. Until something sets
    ''' them, every point here reads off, and no CheckedChanged has been raised at construction.
    ''' </summary>
    Friend WithEvents chkBiuIO4_24 As New System.Windows.Forms.CheckBox
    Friend WithEvents chkBiuIO4_23 As New System.Windows.Forms.CheckBox
    Friend WithEvents txtBiuI4_1 As New System.Windows.Forms.TextBox
    Friend WithEvents txtBiuIO4_24 As New System.Windows.Forms.TextBox
    Friend WithEvents txtBiuIO4_23 As New System.Windows.Forms.TextBox
    Friend WithEvents chkBiuIO4_22 As New System.Windows.Forms.CheckBox
    Friend WithEvents chkBiuIO4_21 As New System.Windows.Forms.CheckBox
    Friend WithEvents txtBiuIO4_22 As New System.Windows.Forms.TextBox
    Friend WithEvents txtBiuIO4_21 As New System.Windows.Forms.TextBox
    Friend WithEvents chkBiuIO4_20 As New System.Windows.Forms.CheckBox
    Friend WithEvents chkBiuIO4_19 As New System.Windows.Forms.CheckBox
    Friend WithEvents chkBiuIO4_18 As New System.Windows.Forms.CheckBox
    Friend WithEvents txtBiuIO4_20 As New System.Windows.Forms.TextBox
    Friend WithEvents txtBiuIO4_19 As New System.Windows.Forms.TextBox
    Friend WithEvents txtBiuIO4_18 As New System.Windows.Forms.TextBox
    Friend WithEvents chkBiuIO4_17 As New System.Windows.Forms.CheckBox
    Friend WithEvents chkBiuIO4_16 As New System.Windows.Forms.CheckBox
    Friend WithEvents txtBiuIO4_17 As New System.Windows.Forms.TextBox
    Friend WithEvents chkBiuIO4_15 As New System.Windows.Forms.CheckBox
    Friend WithEvents chkBiuIO4_14 As New System.Windows.Forms.CheckBox
    Friend WithEvents chkBiuIO4_13 As New System.Windows.Forms.CheckBox
    Friend WithEvents txtBiuIO4_15 As New System.Windows.Forms.TextBox
    Friend WithEvents txtBiuIO4_13 As New System.Windows.Forms.TextBox
    Friend WithEvents chkBiuIO4_12 As New System.Windows.Forms.CheckBox
    Friend WithEvents chkBiuIO4_11 As New System.Windows.Forms.CheckBox
    Friend WithEvents txtBiuIO4_11 As New System.Windows.Forms.TextBox
    Friend WithEvents chkBiuIO4_10 As New System.Windows.Forms.CheckBox
    Friend WithEvents chkBiuIO4_9 As New System.Windows.Forms.CheckBox
    Friend WithEvents chkBiuIO4_8 As New System.Windows.Forms.CheckBox
    Friend WithEvents txtBiuIO4_10 As New System.Windows.Forms.TextBox
    Friend WithEvents txtBiuIO4_9 As New System.Windows.Forms.TextBox
    Friend WithEvents txtBiuIO4_8 As New System.Windows.Forms.TextBox
    Friend WithEvents chkBiuIO4_7 As New System.Windows.Forms.CheckBox
    Friend WithEvents chkBiuIO4_6 As New System.Windows.Forms.CheckBox
    Friend WithEvents txtBiuIO4_7 As New System.Windows.Forms.TextBox
    Friend WithEvents txtBiuIO4_6 As New System.Windows.Forms.TextBox
    Friend WithEvents chkBiuIO4_5 As New System.Windows.Forms.CheckBox
    Friend WithEvents chkBiuIO4_4 As New System.Windows.Forms.CheckBox
    Friend WithEvents chkBiuIO4_3 As New System.Windows.Forms.CheckBox
    Friend WithEvents txtBiuIO4_5 As New System.Windows.Forms.TextBox
    Friend WithEvents txtBiuIO4_4 As New System.Windows.Forms.TextBox
    Friend WithEvents txtBiuIO4_3 As New System.Windows.Forms.TextBox
    Friend WithEvents chkBiuIO4_2 As New System.Windows.Forms.CheckBox
    Friend WithEvents chkBiuIO4_1 As New System.Windows.Forms.CheckBox
    Friend WithEvents txtBiuIO4_2 As New System.Windows.Forms.TextBox
    Friend WithEvents txtBiuIO4_1 As New System.Windows.Forms.TextBox
    Friend WithEvents chkBiuO4_15 As New System.Windows.Forms.CheckBox
    Friend WithEvents chkBiuO4_14 As New System.Windows.Forms.CheckBox
    Friend WithEvents chkBiuO4_13 As New System.Windows.Forms.CheckBox
    Friend WithEvents txtBiuO4_15 As New System.Windows.Forms.TextBox
    Friend WithEvents txtBiuO4_14 As New System.Windows.Forms.TextBox
    Friend WithEvents txtBiuO4_13 As New System.Windows.Forms.TextBox
    Friend WithEvents chkBiuO4_12 As New System.Windows.Forms.CheckBox
    Friend WithEvents chkBiuO4_11 As New System.Windows.Forms.CheckBox
    Friend WithEvents txtBiuO4_12 As New System.Windows.Forms.TextBox
    Friend WithEvents txtBiuO4_11 As New System.Windows.Forms.TextBox
    Friend WithEvents chkBiuO4_10 As New System.Windows.Forms.CheckBox
    Friend WithEvents chkBiuO4_9 As New System.Windows.Forms.CheckBox
    Friend WithEvents chkBiuO4_8 As New System.Windows.Forms.CheckBox
    Friend WithEvents txtBiuO4_10 As New System.Windows.Forms.TextBox
    Friend WithEvents txtBiuO4_9 As New System.Windows.Forms.TextBox
    Friend WithEvents txtBiuO4_8 As New System.Windows.Forms.TextBox
    Friend WithEvents chkBiuO4_7 As New System.Windows.Forms.CheckBox
    Friend WithEvents chkBiuO4_6 As New System.Windows.Forms.CheckBox
    Friend WithEvents txtBiuO4_7 As New System.Windows.Forms.TextBox
    Friend WithEvents txtBiuO4_6 As New System.Windows.Forms.TextBox
    ''' <summary>
    ''' Controls must be changed from the thread that owns their window handle. Code on any other
    ''' thread has to test InvokeRequired and call Invoke or BeginInvoke on a control or on the
    ''' form, rather than setting Checked or Text directly.
    ''' </summary>
    Friend WithEvents chkBiuO4_1 As New System.Windows.Forms.CheckBox
    ''' <summary>
    ''' This container is declared just before the sixty unit 4 lamps.
    ''' </summary>
    Friend WithEvents ShapeContainer5b As New Microsoft.VisualBasic.PowerPacks.ShapeContainer
    ''' <summary>
    ''' Constructing a control does not create its window handle. The handle is created the first
    ''' time it is needed, usually when the control is first shown. IsHandleCreated stays False for
    ''' controls on a panel that has never been displayed.
    ''' </summary>
    Friend WithEvents shpNotUsed4_9 As New Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents shpNotUsed4_8 As New Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents shpBiuO4_5 As New Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents shpBiuO4_4 As New Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents shpBiuO4_3 As New Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents shpBiuO4_2 As New Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents shpBiuOpto4_4 As New Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents shpBiuOpto4_3 As New Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents shpBiuOpto4_2 As New Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents shpBiuOpto4_1 As New Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents shpNotUsed4_3 As New Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents shpNotUsed4_4 As New Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents shpNotUsed4_5 As New Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents shpNotUsed4_6 As New Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents shpNotUsed4_7 As New Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents shpNotUsed4_2 As New Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents shpNotUsed4_1 As New Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents shpBiuI4_8 As New Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents shpBiuI4_7 As New Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents shpBiuI4_6 As New Microsoft.VisualBasic.PowerPacks.OvalShape
    ''' <summary>
    ''' OvalShape raises its own mouse events, such as Click and MouseDown. Because these fields are
    ''' WithEvents, a Handles clause can name a lamp just as it names a button.
    ''' </summary>
    Friend WithEvents shpBiuIO4_20 As New Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents shpBiuIO4_21 As New Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents shpBiuIO4_22 As New Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents shpBiuIO4_23 As New Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents shpBiuIO4_24 As New Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents shpBiuI4_1 As New Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents shpBiuI4_2 As New Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents shpBiuI4_3 As New Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents shpBiuI4_4 As New Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents shpBiuI4_5 As New Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents shpBiuIO4_19 As New Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents shpBiuIO4_18 As New Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents shpBiuIO4_17 As New Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents shpBiuIO4_16 As New Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents shpBiuIO4_15 As New Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents shpBiuIO4_14 As New Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents shpBiuIO4_13 As New Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents shpBiuIO4_12 As New Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents shpBiuIO4_11 As New Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents shpBiuIO4_10 As New Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents shpBiuIO4_9 As New Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents shpBiuIO4_8 As New Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents shpBiuIO4_7 As New Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents shpBiuIO4_6 As New Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents shpBiuIO4_5 As New Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents shpBiuIO4_4 As New Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents shpBiuIO4_3 As New Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents shpBiuIO4_2 As New Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents shpBiuIO4_1 As New Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents shpBiuO4_15 As New Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents shpBiuO4_14 As New Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents shpBiuO4_13 As New Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents shpBiuO4_12 As New Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents shpBiuO4_11 As New Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents shpBiuO4_10 As New Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents shpBiuO4_9 As New Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents shpBiuO4_7 As New Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents shpBiuO4_8 As New Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents shpBiuO4_6 As New Microsoft.VisualBasic.PowerPacks.OvalShape
    ''' <summary>
    ''' Unit 4 ends here with 184 fields, the same makeup as unit 3. Lamps declared so far number 23
    ''' + 4 for unit 2 plus 60 each for units 3 and 4, which is 147.
    ''' </summary>
    Friend WithEvents shpBiuO4_1 As New Microsoft.VisualBasic.PowerPacks.OvalShape
    ''' <summary>
    ''' Units 9 to 12 use pnlDetBiu and grpBIU names instead of pnlTfBiu. Each adds a
    ''' btnClearFaultsN and sixteen fault combo boxes, cmbFltN_1 to cmbFltN_16. Per unit that is 16
    ''' combo boxes, 2 buttons, 44 check boxes, 60 text boxes and 60 lamps.
    ''' </summary>
    Friend WithEvents pnlDetBiu9 As New System.Windows.Forms.Panel
    ''' <summary>
    ''' Units 9 to 12 use "grpBIU" with no "Tf". A case-sensitive StartsWith("grpTf") matches twelve
    ''' group boxes: grpTfbiu2, grpTfMiscIO2, grpTfBiu3, grpTfBIU4 and grpTfChann9 to grpTfChann16.
    ''' It matches none of units 9 to 12.
    ''' </summary>
    Friend WithEvents grpBIU9 As New System.Windows.Forms.GroupBox
    ''' <summary>
    ''' Disposing a control disposes the controls inside it, so a control is disposed along with the
    ''' form when it sits somewhere in the form's control tree. An object held in one of these
    ''' fields but never added to any Controls collection is not reached that way.
    ''' </summary>
    Friend WithEvents btnHideBiu9 As New System.Windows.Forms.Button
    ''' <summary>
    ''' Only units 9 to 12 declare a clear-faults button. No field named btnClearFaults2,
    ''' btnClearFaults3 or btnClearFaults4 exists.
    ''' </summary>
    Friend WithEvents btnClearFaults9 As New System.Windows.Forms.Button
    ''' <summary>
    ''' Combo boxes are numbered 1 to 16. No cmbFlt9_0 or cmbFlt9_17 is declared, so an index built
    ''' from zero or past sixteen names no field.
    ''' </summary>
    Friend WithEvents cmbFlt9_1 As New System.Windows.Forms.ComboBox
    ''' <summary>
    ''' A new ComboBox has an empty Items list, SelectedIndex −1 and SelectedItem Nothing. Calling
    ''' SelectedItem.ToString() before a selection exists throws NullReferenceException. Reading
    ''' Text does not throw.
    ''' </summary>
    Friend WithEvents cmbFlt9_2 As New System.Windows.Forms.ComboBox
    Friend WithEvents cmbFlt9_3 As New System.Windows.Forms.ComboBox
    Friend WithEvents cmbFlt9_4 As New System.Windows.Forms.ComboBox
    ''' <summary>
    ''' DropDownStyle starts as DropDown, which lets a user type text that is not in Items. In that
    ''' case Text holds the typed string while SelectedIndex stays −1. Code that reads only
    ''' SelectedIndex sees no choice at all.
    ''' </summary>
    Friend WithEvents cmbFlt9_5 As New System.Windows.Forms.ComboBox
    Friend WithEvents cmbFlt9_6 As New System.Windows.Forms.ComboBox
    Friend WithEvents cmbFlt9_7 As New System.Windows.Forms.ComboBox
    Friend WithEvents cmbFlt9_8 As New System.Windows.Forms.ComboBox
    Friend WithEvents cmbFlt9_9 As New System.Windows.Forms.ComboBox
    ''' <summary>
    ''' A prefix test on "cmbFlt9_1" matches cmbFlt9_1 and cmbFlt9_10 to cmbFlt9_16, eight names.
    ''' Comparing the whole number after the underscore picks out the first combo box alone.
    ''' </summary>
    Friend WithEvents cmbFlt9_10 As New System.Windows.Forms.ComboBox
    Friend WithEvents cmbFlt9_11 As New System.Windows.Forms.ComboBox
    Friend WithEvents cmbFlt9_12 As New System.Windows.Forms.ComboBox
    Friend WithEvents cmbFlt9_13 As New System.Windows.Forms.ComboBox
    Friend WithEvents cmbFlt9_14 As New System.Windows.Forms.ComboBox
    Friend WithEvents cmbFlt9_15 As New System.Windows.Forms.ComboBox
    ''' <summary>
    ''' SelectedIndexChanged is raised when code changes SelectedIndex as well as when a user picks
    ''' an item. A handler that resets this box itself, for example by setting SelectedIndex = −1 to
    ''' clear it, runs again for that reset.
    ''' </summary>
    Friend WithEvents cmbFlt9_16 As New System.Windows.Forms.ComboBox
    ''' <summary>
    ''' Unit 9's NotUsed points 1 to 9 each have a check box, a text box and a lamp, as in units 3
    ''' and 4.
    ''' </summary>
    Friend WithEvents txtNotUsed9_9 As New System.Windows.Forms.TextBox
    ''' <summary>
    ''' Unit 9's 44 check boxes break down as 9 NotUsed, 4 opto, 15 O (O9_1 to O9_15) and 16 IO
    ''' (IO9_1 to IO9_16). The same makeup repeats in units 10, 11 and 12.
    ''' </summary>
    Friend WithEvents chkNotUsed9_9 As New System.Windows.Forms.CheckBox
    Friend WithEvents chkBiuOpto9_4 As New System.Windows.Forms.CheckBox
    Friend WithEvents chkBiuOpto9_3 As New System.Windows.Forms.CheckBox
    Friend WithEvents chkBiuOpto9_2 As New System.Windows.Forms.CheckBox
    Friend WithEvents chkBiuOpto9_1 As New System.Windows.Forms.CheckBox
    Friend WithEvents txtNotUsed9_8 As New System.Windows.Forms.TextBox
    Friend WithEvents chkNotUsed9_8 As New System.Windows.Forms.CheckBox
    Friend WithEvents txtBiuIO9_12 As New System.Windows.Forms.TextBox
    Friend WithEvents chkBiuO9_5 As New System.Windows.Forms.CheckBox
    Friend WithEvents chkBiuO9_2 As New System.Windows.Forms.CheckBox
    Friend WithEvents chkBiuO9_4 As New System.Windows.Forms.CheckBox
    Friend WithEvents chkBiuO9_3 As New System.Windows.Forms.CheckBox
    Friend WithEvents txtBiuO9_5 As New System.Windows.Forms.TextBox
    Friend WithEvents txtBiuO9_2 As New System.Windows.Forms.TextBox
    Friend WithEvents txtBiuO9_3 As New System.Windows.Forms.TextBox
    Friend WithEvents txtBiuO9_4 As New System.Windows.Forms.TextBox
    ''' <summary>
    ''' Unit 9's 60 text boxes break down as 9 NotUsed, 4 opto, 15 O, 24 IO and 8 I. Adding them
    ''' gives 9 + 4 + 15 + 24 + 8 = 60.
    ''' </summary>
    Friend WithEvents txtBiuO9_1 As New System.Windows.Forms.TextBox
    Friend WithEvents txtBiuOpto9_4 As New System.Windows.Forms.TextBox
    Friend WithEvents txtBiuOpto9_3 As New System.Windows.Forms.TextBox
    Friend WithEvents txtBiuOpto9_2 As New System.Windows.Forms.TextBox
    Friend WithEvents txtBiuOpto9_1 As New System.Windows.Forms.TextBox
    Friend WithEvents txtBiuIO9_14 As New System.Windows.Forms.TextBox
    Friend WithEvents txtBiuIO9_16 As New System.Windows.Forms.TextBox
    Friend WithEvents chkNotUsed9_7 As New System.Windows.Forms.CheckBox
    Friend WithEvents txtNotUsed9_7 As New System.Windows.Forms.TextBox
    Friend WithEvents chkNotUsed9_6 As New System.Windows.Forms.CheckBox
    Friend WithEvents txtNotUsed9_6 As New System.Windows.Forms.TextBox
    Friend WithEvents chkNotUsed9_5 As New System.Windows.Forms.CheckBox
    Friend WithEvents chkNotUsed9_4 As New System.Windows.Forms.CheckBox
    Friend WithEvents txtNotUsed9_5 As New System.Windows.Forms.TextBox
    Friend WithEvents txtNotUsed9_4 As New System.Windows.Forms.TextBox
    Friend WithEvents chkNotUsed9_3 As New System.Windows.Forms.CheckBox
    Friend WithEvents chkNotUsed9_2 As New System.Windows.Forms.CheckBox
    Friend WithEvents chkNotUsed9_1 As New System.Windows.Forms.CheckBox
    Friend WithEvents txtNotUsed9_3 As New System.Windows.Forms.TextBox
    Friend WithEvents txtNotUsed9_2 As New System.Windows.Forms.TextBox
    Friend WithEvents txtNotUsed9_1 As New System.Windows.Forms.TextBox
    ''' <summary>
    ''' In units 9 to 12, inputs I_1 to I_8 and IO_17 to IO_24 have only a text box and a lamp, with
    ''' no check box. For example, txtBiuI9_3 and shpBiuI9_3 exist but chkBiuI9_3 does not, and
    ''' likewise there is no chkBiuIO9_20. These 8 + 8 = 16 points are why these units have 44 check
    ''' boxes against 60 text boxes.
    ''' </summary>
    Friend WithEvents txtBiuI9_8 As New System.Windows.Forms.TextBox
    ''' <summary>
    ''' In units 9 to 12, swapping a leading "txt" for "chk" fails for 16 of the 60 names. For
    ''' example, "txtBiuI9_7" gives "chkBiuI9_7", which is not declared. A pass driven by text boxes
    ''' must skip those sixteen when it looks for a check box.
    ''' </summary>
    Friend WithEvents txtBiuI9_7 As New System.Windows.Forms.TextBox
    Friend WithEvents txtBiuI9_6 As New System.Windows.Forms.TextBox
    Friend WithEvents txtBiuI9_5 As New System.Windows.Forms.TextBox
    Friend WithEvents txtBiuI9_4 As New System.Windows.Forms.TextBox
    Friend WithEvents txtBiuI9_3 As New System.Windows.Forms.TextBox
    Friend WithEvents txtBiuI9_2 As New System.Windows.Forms.TextBox
    Friend WithEvents txtBiuI9_1 As New System.Windows.Forms.TextBox
    Friend WithEvents txtBiuIO9_24 As New System.Windows.Forms.TextBox
    Friend WithEvents txtBiuIO9_23 As New System.Windows.Forms.TextBox
    Friend WithEvents txtBiuIO9_22 As New System.Windows.Forms.TextBox
    Friend WithEvents txtBiuIO9_21 As New System.Windows.Forms.TextBox
    Friend WithEvents txtBiuIO9_20 As New System.Windows.Forms.TextBox
    Friend WithEvents txtBiuIO9_19 As New System.Windows.Forms.TextBox
    Friend WithEvents txtBiuIO9_18 As New System.Windows.Forms.TextBox
    ''' <summary>
    ''' Unit 9's IO points 1 to 16 keep their check boxes, while 17 to 24 do not.
    ''' </summary>
    Friend WithEvents chkBiuIO9_16 As New System.Windows.Forms.CheckBox
    ''' <summary>
    ''' A check box pass over unit 9's IO points runs For n = 1 To 16. A text box or lamp pass over
    ''' the same unit runs For n = 1 To 24, because IO9_17 to IO9_24 keep their text boxes and
    ''' lamps.
    ''' </summary>
    Friend WithEvents txtBiuIO9_17 As New System.Windows.Forms.TextBox
    Friend WithEvents chkBiuIO9_15 As New System.Windows.Forms.CheckBox
    Friend WithEvents chkBiuIO9_14 As New System.Windows.Forms.CheckBox
    Friend WithEvents chkBiuIO9_13 As New System.Windows.Forms.CheckBox
    Friend WithEvents txtBiuIO9_15 As New System.Windows.Forms.TextBox
    Friend WithEvents txtBiuIO9_13 As New System.Windows.Forms.TextBox
    Friend WithEvents chkBiuIO9_12 As New System.Windows.Forms.CheckBox
    Friend WithEvents chkBiuIO9_11 As New System.Windows.Forms.CheckBox
    Friend WithEvents txtBiuIO9_11 As New System.Windows.Forms.TextBox
    Friend WithEvents chkBiuIO9_10 As New System.Windows.Forms.CheckBox
    Friend WithEvents chkBiuIO9_9 As New System.Windows.Forms.CheckBox
    Friend WithEvents chkBiuIO9_8 As New System.Windows.Forms.CheckBox
    Friend WithEvents txtBiuIO9_10 As New System.Windows.Forms.TextBox
    Friend WithEvents txtBiuIO9_9 As New System.Windows.Forms.TextBox
    Friend WithEvents txtBiuIO9_8 As New System.Windows.Forms.TextBox
    Friend WithEvents chkBiuIO9_7 As New System.Windows.Forms.CheckBox
    Friend WithEvents chkBiuIO9_6 As New System.Windows.Forms.CheckBox
    Friend WithEvents txtBiuIO9_7 As New System.Windows.Forms.TextBox
    Friend WithEvents txtBiuIO9_6 As New System.Windows.Forms.TextBox
    Friend WithEvents chkBiuIO9_5 As New System.Windows.Forms.CheckBox
    Friend WithEvents chkBiuIO9_4 As New System.Windows.Forms.CheckBox
    Friend WithEvents chkBiuIO9_3 As New System.Windows.Forms.CheckBox
    Friend WithEvents txtBiuIO9_5 As New System.Windows.Forms.TextBox
    Friend WithEvents txtBiuIO9_4 As New System.Windows.Forms.TextBox
    Friend WithEvents txtBiuIO9_3 As New System.Windows.Forms.TextBox
    Friend WithEvents chkBiuIO9_2 As New System.Windows.Forms.CheckBox
    Friend WithEvents chkBiuIO9_1 As New System.Windows.Forms.CheckBox
    Friend WithEvents txtBiuIO9_2 As New System.Windows.Forms.TextBox
    Friend WithEvents txtBiuIO9_1 As New System.Windows.Forms.TextBox
    Friend WithEvents chkBiuO9_15 As New System.Windows.Forms.CheckBox
    Friend WithEvents chkBiuO9_14 As New System.Windows.Forms.CheckBox
    Friend WithEvents chkBiuO9_13 As New System.Windows.Forms.CheckBox
    Friend WithEvents txtBiuO9_15 As New System.Windows.Forms.TextBox
    Friend WithEvents txtBiuO9_14 As New System.Windows.Forms.TextBox
    Friend WithEvents txtBiuO9_13 As New System.Windows.Forms.TextBox
    Friend WithEvents chkBiuO9_12 As New System.Windows.Forms.CheckBox
    Friend WithEvents chkBiuO9_11 As New System.Windows.Forms.CheckBox
    Friend WithEvents txtBiuO9_12 As New System.Windows.Forms.TextBox
    Friend WithEvents txtBiuO9_11 As New System.Windows.Forms.TextBox
    Friend WithEvents chkBiuO9_10 As New System.Windows.Forms.CheckBox
    Friend WithEvents chkBiuO9_9 As New System.Windows.Forms.CheckBox
    Friend WithEvents chkBiuO9_8 As New System.Windows.Forms.CheckBox
    Friend WithEvents txtBiuO9_10 As New System.Windows.Forms.TextBox
    Friend WithEvents txtBiuO9_9 As New System.Windows.Forms.TextBox
    Friend WithEvents txtBiuO9_8 As New System.Windows.Forms.TextBox
    Friend WithEvents chkBiuO9_7 As New System.Windows.Forms.CheckBox
    Friend WithEvents chkBiuO9_6 As New System.Windows.Forms.CheckBox
    Friend WithEvents txtBiuO9_7 As New System.Windows.Forms.TextBox
    Friend WithEvents txtBiuO9_6 As New System.Windows.Forms.TextBox
    ''' <summary>
    ''' Disabling a check box stops user clicks but not code. Setting Checked while Enabled is False
    ''' still changes the state and still raises CheckedChanged.
    ''' </summary>
    Friend WithEvents chkBiuO9_1 As New System.Windows.Forms.CheckBox
    ''' <summary>
    ''' This container is declared with unit 9's lamps.
    ''' </summary>
    Friend WithEvents ShapeContainer5d As New Microsoft.VisualBasic.PowerPacks.ShapeContainer
    ''' <summary>
    ''' Unit 9 still has a lamp for all sixty points, including the sixteen without a check box.
    ''' </summary>
    Friend WithEvents shpNotUsed9_9 As New Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents shpNotUsed9_8 As New Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents shpBiuO9_5 As New Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents shpBiuO9_4 As New Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents shpBiuO9_3 As New Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents shpBiuO9_2 As New Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents shpBiuOpto9_4 As New Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents shpBiuOpto9_3 As New Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents shpBiuOpto9_2 As New Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents shpBiuOpto9_1 As New Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents shpNotUsed9_3 As New Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents shpNotUsed9_4 As New Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents shpNotUsed9_5 As New Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents shpNotUsed9_6 As New Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents shpNotUsed9_7 As New Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents shpNotUsed9_2 As New Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents shpNotUsed9_1 As New Microsoft.VisualBasic.PowerPacks.OvalShape
    ''' <summary>
    ''' Swapping "txt" for "shp" works for all sixty points of units 3 to 12. "txtBiuI9_8" gives
    ''' shpBiuI9_8 even though no check box exists for that point.
    ''' </summary>
    Friend WithEvents shpBiuI9_8 As New Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents shpBiuI9_7 As New Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents shpBiuI9_6 As New Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents shpBiuIO9_20 As New Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents shpBiuIO9_21 As New Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents shpBiuIO9_22 As New Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents shpBiuIO9_23 As New Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents shpBiuIO9_24 As New Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents shpBiuI9_1 As New Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents shpBiuI9_2 As New Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents shpBiuI9_3 As New Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents shpBiuI9_4 As New Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents shpBiuI9_5 As New Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents shpBiuIO9_19 As New Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents shpBiuIO9_18 As New Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents shpBiuIO9_17 As New Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents shpBiuIO9_16 As New Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents shpBiuIO9_15 As New Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents shpBiuIO9_14 As New Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents shpBiuIO9_13 As New Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents shpBiuIO9_12 As New Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents shpBiuIO9_11 As New Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents shpBiuIO9_10 As New Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents shpBiuIO9_9 As New Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents shpBiuIO9_8 As New Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents shpBiuIO9_7 As New Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents shpBiuIO9_6 As New Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents shpBiuIO9_5 As New Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents shpBiuIO9_4 As New Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents shpBiuIO9_3 As New Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents shpBiuIO9_2 As New Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents shpBiuIO9_1 As New Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents shpBiuO9_15 As New Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents shpBiuO9_14 As New Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents shpBiuO9_13 As New Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents shpBiuO9_12 As New Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents shpBiuO9_11 As New Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents shpBiuO9_10 As New Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents shpBiuO9_9 As New Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents shpBiuO9_7 As New Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents shpBiuO9_8 As New Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents shpBiuO9_6 As New Microsoft.VisualBasic.PowerPacks.OvalShape
    ''' <summary>
    ''' Unit 9 ends here with 185 fields. They are the panel, the group box, the hide and
    ''' clear-faults buttons, 16 combo boxes, 44 check boxes, 60 text boxes, ShapeContainer5d and 60
    ''' lamps.
    ''' </summary>
    Friend WithEvents shpBiuO9_1 As New Microsoft.VisualBasic.PowerPacks.OvalShape
    ''' <summary>
    ''' Unit 10 repeats unit 9 with 10 in place of 9. It has 16 fault combo boxes, a clear-faults
    ''' button, a hide button, 44 check boxes, 60 text boxes and 60 lamps.
    ''' </summary>
    Friend WithEvents pnlDetBiu10 As New System.Windows.Forms.Panel
    ''' <summary>
    ''' Two-digit unit numbers change the parsing. "grpBIU" has 6 characters, so Mid("grpBIU10", 7)
    ''' is "10". A case-sensitive StartsWith("grpBIU1") matches grpBIU10, grpBIU11 and grpBIU12 but
    ''' not grpBIU9.
    ''' </summary>
    Friend WithEvents grpBIU10 As New System.Windows.Forms.GroupBox
    Friend WithEvents btnHideBiu10 As New System.Windows.Forms.Button
    ''' <summary>
    ''' Each clear-faults button is its own WithEvents field. A handler whose Handles clause names
    ''' btnClearFaults9 does not run for this button unless the clause names both.
    ''' </summary>
    Friend WithEvents btnClearFaults10 As New System.Windows.Forms.Button
    ''' <summary>
    ''' Unit 10 has sixteen fault combo boxes, numbered 1 to 16.
    ''' </summary>
    Friend WithEvents cmbFlt10_1 As New System.Windows.Forms.ComboBox
    ''' <summary>
    ''' Combo boxes bound to the same list object on one form share the current position through the
    ''' form's BindingContext. Selecting in one of them then moves the others. Giving each box its
    ''' own list, or its own BindingContext, keeps the sixteen fault selections of a unit apart.
    ''' </summary>
    Friend WithEvents cmbFlt10_2 As New System.Windows.Forms.ComboBox
    Friend WithEvents cmbFlt10_3 As New System.Windows.Forms.ComboBox
    Friend WithEvents cmbFlt10_4 As New System.Windows.Forms.ComboBox
    Friend WithEvents cmbFlt10_5 As New System.Windows.Forms.ComboBox
    Friend WithEvents cmbFlt10_6 As New System.Windows.Forms.ComboBox
    Friend WithEvents cmbFlt10_7 As New System.Windows.Forms.ComboBox
    Friend WithEvents cmbFlt10_8 As New System.Windows.Forms.ComboBox
    Friend WithEvents cmbFlt10_9 As New System.Windows.Forms.ComboBox
    Friend WithEvents cmbFlt10_10 As New System.Windows.Forms.ComboBox
    Friend WithEvents cmbFlt10_11 As New System.Windows.Forms.ComboBox
    Friend WithEvents cmbFlt10_12 As New System.Windows.Forms.ComboBox
    Friend WithEvents cmbFlt10_13 As New System.Windows.Forms.ComboBox
    Friend WithEvents cmbFlt10_14 As New System.Windows.Forms.ComboBox
    Friend WithEvents cmbFlt10_15 As New System.Windows.Forms.ComboBox
    Friend WithEvents cmbFlt10_16 As New System.Windows.Forms.ComboBox
    ''' <summary>
    ''' A prefix test on "txtNotUsed1" matches the nine NotUsed text boxes of each of units 10, 11
    ''' and 12, twenty-seven names. It matches none of unit 9, and no unit 1 exists.
    ''' </summary>
    Friend WithEvents txtNotUsed10_9 As New System.Windows.Forms.TextBox
    Friend WithEvents chkNotUsed10_9 As New System.Windows.Forms.CheckBox
    Friend WithEvents chkBiuOpto10_4 As New System.Windows.Forms.CheckBox
    Friend WithEvents chkBiuOpto10_3 As New System.Windows.Forms.CheckBox
    Friend WithEvents chkBiuOpto10_2 As New System.Windows.Forms.CheckBox
    Friend WithEvents chkBiuOpto10_1 As New System.Windows.Forms.CheckBox
    Friend WithEvents txtNotUsed10_8 As New System.Windows.Forms.TextBox
    Friend WithEvents chkNotUsed10_8 As New System.Windows.Forms.CheckBox
    Friend WithEvents txtBiuIO10_12 As New System.Windows.Forms.TextBox
    Friend WithEvents chkBiuO10_5 As New System.Windows.Forms.CheckBox
    Friend WithEvents chkBiuO10_2 As New System.Windows.Forms.CheckBox
    Friend WithEvents chkBiuO10_4 As New System.Windows.Forms.CheckBox
    Friend WithEvents chkBiuO10_3 As New System.Windows.Forms.CheckBox
    Friend WithEvents txtBiuO10_5 As New System.Windows.Forms.TextBox
    Friend WithEvents txtBiuO10_2 As New System.Windows.Forms.TextBox
    Friend WithEvents txtBiuO10_3 As New System.Windows.Forms.TextBox
    Friend WithEvents txtBiuO10_4 As New System.Windows.Forms.TextBox
    Friend WithEvents txtBiuO10_1 As New System.Windows.Forms.TextBox
    Friend WithEvents txtBiuOpto10_4 As New System.Windows.Forms.TextBox
    Friend WithEvents txtBiuOpto10_3 As New System.Windows.Forms.TextBox
    Friend WithEvents txtBiuOpto10_2 As New System.Windows.Forms.TextBox
    Friend WithEvents txtBiuOpto10_1 As New System.Windows.Forms.TextBox
    Friend WithEvents txtBiuIO10_14 As New System.Windows.Forms.TextBox
    Friend WithEvents txtBiuIO10_16 As New System.Windows.Forms.TextBox
    Friend WithEvents chkNotUsed10_7 As New System.Windows.Forms.CheckBox
    Friend WithEvents txtNotUsed10_7 As New System.Windows.Forms.TextBox
    Friend WithEvents chkNotUsed10_6 As New System.Windows.Forms.CheckBox
    Friend WithEvents txtNotUsed10_6 As New System.Windows.Forms.TextBox
    Friend WithEvents chkNotUsed10_5 As New System.Windows.Forms.CheckBox
    Friend WithEvents chkNotUsed10_4 As New System.Windows.Forms.CheckBox
    Friend WithEvents txtNotUsed10_5 As New System.Windows.Forms.TextBox
    Friend WithEvents txtNotUsed10_4 As New System.Windows.Forms.TextBox
    Friend WithEvents chkNotUsed10_3 As New System.Windows.Forms.CheckBox
    Friend WithEvents chkNotUsed10_2 As New System.Windows.Forms.CheckBox
    Friend WithEvents chkNotUsed10_1 As New System.Windows.Forms.CheckBox
    Friend WithEvents txtNotUsed10_3 As New System.Windows.Forms.TextBox
    Friend WithEvents txtNotUsed10_2 As New System.Windows.Forms.TextBox
    Friend WithEvents txtNotUsed10_1 As New System.Windows.Forms.TextBox
    ''' <summary>
    ''' As in unit 9, I10_1 to I10_8 and IO10_17 to IO10_24 have a text box and a lamp but no check
    ''' box.
    ''' </summary>
    Friend WithEvents txtBiuI10_8 As New System.Windows.Forms.TextBox
    ''' <summary>
    ''' Across units 9 to 12, 16 points per unit have no check box, which is 64 points in all. For
    ''' these points the text box and the lamp are the only fields.
    ''' </summary>
    Friend WithEvents txtBiuI10_7 As New System.Windows.Forms.TextBox
    Friend WithEvents txtBiuI10_6 As New System.Windows.Forms.TextBox
    Friend WithEvents txtBiuI10_5 As New System.Windows.Forms.TextBox
    Friend WithEvents txtBiuI10_4 As New System.Windows.Forms.TextBox
    Friend WithEvents txtBiuI10_3 As New System.Windows.Forms.TextBox
    Friend WithEvents txtBiuI10_2 As New System.Windows.Forms.TextBox
    Friend WithEvents txtBiuI10_1 As New System.Windows.Forms.TextBox
    Friend WithEvents txtBiuIO10_24 As New System.Windows.Forms.TextBox
    Friend WithEvents txtBiuIO10_23 As New System.Windows.Forms.TextBox
    Friend WithEvents txtBiuIO10_22 As New System.Windows.Forms.TextBox
    Friend WithEvents txtBiuIO10_21 As New System.Windows.Forms.TextBox
    Friend WithEvents txtBiuIO10_20 As New System.Windows.Forms.TextBox
    Friend WithEvents txtBiuIO10_19 As New System.Windows.Forms.TextBox
    Friend WithEvents txtBiuIO10_18 As New System.Windows.Forms.TextBox
    ''' <summary>
    ''' AutoCheck is True on a new CheckBox. If it is set to False, a click still raises Click but
    ''' no longer toggles Checked, so CheckedChanged then comes only from code.
    ''' </summary>
    Friend WithEvents chkBiuIO10_16 As New System.Windows.Forms.CheckBox
    Friend WithEvents txtBiuIO10_17 As New System.Windows.Forms.TextBox
    Friend WithEvents chkBiuIO10_15 As New System.Windows.Forms.CheckBox
    Friend WithEvents chkBiuIO10_14 As New System.Windows.Forms.CheckBox
    Friend WithEvents chkBiuIO10_13 As New System.Windows.Forms.CheckBox
    Friend WithEvents txtBiuIO10_15 As New System.Windows.Forms.TextBox
    Friend WithEvents txtBiuIO10_13 As New System.Windows.Forms.TextBox
    Friend WithEvents chkBiuIO10_12 As New System.Windows.Forms.CheckBox
    Friend WithEvents chkBiuIO10_11 As New System.Windows.Forms.CheckBox
    Friend WithEvents txtBiuIO10_11 As New System.Windows.Forms.TextBox
    Friend WithEvents chkBiuIO10_10 As New System.Windows.Forms.CheckBox
    Friend WithEvents chkBiuIO10_9 As New System.Windows.Forms.CheckBox
    Friend WithEvents chkBiuIO10_8 As New System.Windows.Forms.CheckBox
    Friend WithEvents txtBiuIO10_10 As New System.Windows.Forms.TextBox
    Friend WithEvents txtBiuIO10_9 As New System.Windows.Forms.TextBox
    Friend WithEvents txtBiuIO10_8 As New System.Windows.Forms.TextBox
    Friend WithEvents chkBiuIO10_7 As New System.Windows.Forms.CheckBox
    Friend WithEvents chkBiuIO10_6 As New System.Windows.Forms.CheckBox
    Friend WithEvents txtBiuIO10_7 As New System.Windows.Forms.TextBox
    Friend WithEvents txtBiuIO10_6 As New System.Windows.Forms.TextBox
    Friend WithEvents chkBiuIO10_5 As New System.Windows.Forms.CheckBox
    Friend WithEvents chkBiuIO10_4 As New System.Windows.Forms.CheckBox
    Friend WithEvents chkBiuIO10_3 As New System.Windows.Forms.CheckBox
    Friend WithEvents txtBiuIO10_5 As New System.Windows.Forms.TextBox
    Friend WithEvents txtBiuIO10_4 As New System.Windows.Forms.TextBox
    Friend WithEvents txtBiuIO10_3 As New System.Windows.Forms.TextBox
    Friend WithEvents chkBiuIO10_2 As New System.Windows.Forms.CheckBox
    Friend WithEvents chkBiuIO10_1 As New System.Windows.Forms.CheckBox
    Friend WithEvents txtBiuIO10_2 As New System.Windows.Forms.TextBox
    Friend WithEvents txtBiuIO10_1 As New System.Windows.Forms.TextBox
    Friend WithEvents chkBiuO10_15 As New System.Windows.Forms.CheckBox
    Friend WithEvents chkBiuO10_14 As New System.Windows.Forms.CheckBox
    Friend WithEvents chkBiuO10_13 As New System.Windows.Forms.CheckBox
    Friend WithEvents txtBiuO10_15 As New System.Windows.Forms.TextBox
    Friend WithEvents txtBiuO10_14 As New System.Windows.Forms.TextBox
    Friend WithEvents txtBiuO10_13 As New System.Windows.Forms.TextBox
    Friend WithEvents chkBiuO10_12 As New System.Windows.Forms.CheckBox
    Friend WithEvents chkBiuO10_11 As New System.Windows.Forms.CheckBox
    Friend WithEvents txtBiuO10_12 As New System.Windows.Forms.TextBox
    Friend WithEvents txtBiuO10_11 As New System.Windows.Forms.TextBox
    Friend WithEvents chkBiuO10_10 As New System.Windows.Forms.CheckBox
    Friend WithEvents chkBiuO10_9 As New System.Windows.Forms.CheckBox
    Friend WithEvents chkBiuO10_8 As New System.Windows.Forms.CheckBox
    Friend WithEvents txtBiuO10_10 As New System.Windows.Forms.TextBox
    Friend WithEvents txtBiuO10_9 As New System.Windows.Forms.TextBox
    Friend WithEvents txtBiuO10_8 As New System.Windows.Forms.TextBox
    Friend WithEvents chkBiuO10_7 As New System.Windows.Forms.CheckBox
    Friend WithEvents chkBiuO10_6 As New System.Windows.Forms.CheckBox
    Friend WithEvents txtBiuO10_7 As New System.Windows.Forms.TextBox
    Friend WithEvents txtBiuO10_6 As New System.Windows.Forms.TextBox
    ''' <summary>
    ''' Unit 10 ends its check boxes and text boxes here. Like unit 9, it has 44 check boxes and 60
    ''' text boxes, and the text-only points are I10_1 to I10_8 and IO10_17 to IO10_24.
    ''' </summary>
    Friend WithEvents chkBiuO10_1 As New System.Windows.Forms.CheckBox
    ''' <summary>
    ''' This container is declared with unit 10's sixty lamps.
    ''' </summary>
    Friend WithEvents ShapeContainer5e As New Microsoft.VisualBasic.PowerPacks.ShapeContainer
    Friend WithEvents shpNotUsed10_9 As New Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents shpNotUsed10_8 As New Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents shpBiuO10_5 As New Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents shpBiuO10_4 As New Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents shpBiuO10_3 As New Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents shpBiuO10_2 As New Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents shpBiuOpto10_4 As New Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents shpBiuOpto10_3 As New Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents shpBiuOpto10_2 As New Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents shpBiuOpto10_1 As New Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents shpNotUsed10_3 As New Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents shpNotUsed10_4 As New Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents shpNotUsed10_5 As New Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents shpNotUsed10_6 As New Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents shpNotUsed10_7 As New Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents shpNotUsed10_2 As New Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents shpNotUsed10_1 As New Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents shpBiuI10_8 As New Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents shpBiuI10_7 As New Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents shpBiuI10_6 As New Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents shpBiuIO10_20 As New Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents shpBiuIO10_21 As New Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents shpBiuIO10_22 As New Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents shpBiuIO10_23 As New Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents shpBiuIO10_24 As New Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents shpBiuI10_1 As New Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents shpBiuI10_2 As New Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents shpBiuI10_3 As New Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents shpBiuI10_4 As New Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents shpBiuI10_5 As New Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents shpBiuIO10_19 As New Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents shpBiuIO10_18 As New Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents shpBiuIO10_17 As New Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents shpBiuIO10_16 As New Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents shpBiuIO10_15 As New Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents shpBiuIO10_14 As New Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents shpBiuIO10_13 As New Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents shpBiuIO10_12 As New Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents shpBiuIO10_11 As New Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents shpBiuIO10_10 As New Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents shpBiuIO10_9 As New Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents shpBiuIO10_8 As New Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents shpBiuIO10_7 As New Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents shpBiuIO10_6 As New Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents shpBiuIO10_5 As New Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents shpBiuIO10_4 As New Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents shpBiuIO10_3 As New Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents shpBiuIO10_2 As New Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents shpBiuIO10_1 As New Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents shpBiuO10_15 As New Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents shpBiuO10_14 As New Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents shpBiuO10_13 As New Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents shpBiuO10_12 As New Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents shpBiuO10_11 As New Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents shpBiuO10_10 As New Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents shpBiuO10_9 As New Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents shpBiuO10_7 As New Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents shpBiuO10_8 As New Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents shpBiuO10_6 As New Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents shpBiuO10_1 As New Microsoft.VisualBasic.PowerPacks.OvalShape
    ''' <summary>
    ''' Unit 11 repeats unit 9 with 11 in place of 9: the same 16 combo boxes, 2 buttons, 44 check
    ''' boxes, 60 text boxes and 60 lamps.
    ''' </summary>
    Friend WithEvents pnlDetBiu11 As New System.Windows.Forms.Panel
    Friend WithEvents grpBIU11 As New System.Windows.Forms.GroupBox
    Friend WithEvents btnHideBiu11 As New System.Windows.Forms.Button
    Friend WithEvents btnClearFaults11 As New System.Windows.Forms.Button
    ''' <summary>
    ''' Unit 11 has sixteen fault combo boxes, numbered 1 to 16.
    ''' </summary>
    Friend WithEvents cmbFlt11_1 As New System.Windows.Forms.ComboBox
    ''' <summary>
    ''' Sorted is False on a new ComboBox, so items keep the order they were added in. Turning
    ''' Sorted on reorders them. Any index saved before that point to a different item afterwards.
    ''' </summary>
    Friend WithEvents cmbFlt11_2 As New System.Windows.Forms.ComboBox
    Friend WithEvents cmbFlt11_3 As New System.Windows.Forms.ComboBox
    Friend WithEvents cmbFlt11_4 As New System.Windows.Forms.ComboBox
    Friend WithEvents cmbFlt11_5 As New System.Windows.Forms.ComboBox
    Friend WithEvents cmbFlt11_6 As New System.Windows.Forms.ComboBox
    Friend WithEvents cmbFlt11_7 As New System.Windows.Forms.ComboBox
    Friend WithEvents cmbFlt11_8 As New System.Windows.Forms.ComboBox
    Friend WithEvents cmbFlt11_9 As New System.Windows.Forms.ComboBox
    Friend WithEvents cmbFlt11_10 As New System.Windows.Forms.ComboBox
    Friend WithEvents cmbFlt11_11 As New System.Windows.Forms.ComboBox
    Friend WithEvents cmbFlt11_12 As New System.Windows.Forms.ComboBox
    Friend WithEvents cmbFlt11_13 As New System.Windows.Forms.ComboBox
    Friend WithEvents cmbFlt11_14 As New System.Windows.Forms.ComboBox
    Friend WithEvents cmbFlt11_15 As New System.Windows.Forms.ComboBox
    Friend WithEvents cmbFlt11_16 As New System.Windows.Forms.ComboBox
    Friend WithEvents txtNotUsed11_9 As New System.Windows.Forms.TextBox
    Friend WithEvents chkNotUsed11_9 As New System.Windows.Forms.CheckBox
    Friend WithEvents chkBiuOpto11_4 As New System.Windows.Forms.CheckBox
    Friend WithEvents chkBiuOpto11_3 As New System.Windows.Forms.CheckBox
    Friend WithEvents chkBiuOpto11_2 As New System.Windows.Forms.CheckBox
    Friend WithEvents chkBiuOpto11_1 As New System.Windows.Forms.CheckBox
    Friend WithEvents txtNotUsed11_8 As New System.Windows.Forms.TextBox
    Friend WithEvents chkNotUsed11_8 As New System.Windows.Forms.CheckBox
    Friend WithEvents txtBiuIO11_12 As New System.Windows.Forms.TextBox
    Friend WithEvents chkBiuO11_5 As New System.Windows.Forms.CheckBox
    Friend WithEvents chkBiuO11_2 As New System.Windows.Forms.CheckBox
    Friend WithEvents chkBiuO11_4 As New System.Windows.Forms.CheckBox
    Friend WithEvents chkBiuO11_3 As New System.Windows.Forms.CheckBox
    Friend WithEvents txtBiuO11_5 As New System.Windows.Forms.TextBox
    Friend WithEvents txtBiuO11_2 As New System.Windows.Forms.TextBox
    Friend WithEvents txtBiuO11_3 As New System.Windows.Forms.TextBox
    Friend WithEvents txtBiuO11_4 As New System.Windows.Forms.TextBox
    Friend WithEvents txtBiuO11_1 As New System.Windows.Forms.TextBox
    Friend WithEvents txtBiuOpto11_4 As New System.Windows.Forms.TextBox
    Friend WithEvents txtBiuOpto11_3 As New System.Windows.Forms.TextBox
    Friend WithEvents txtBiuOpto11_2 As New System.Windows.Forms.TextBox
    Friend WithEvents txtBiuOpto11_1 As New System.Windows.Forms.TextBox
    Friend WithEvents txtBiuIO11_14 As New System.Windows.Forms.TextBox
    Friend WithEvents txtBiuIO11_16 As New System.Windows.Forms.TextBox
    Friend WithEvents chkNotUsed11_7 As New System.Windows.Forms.CheckBox
    Friend WithEvents txtNotUsed11_7 As New System.Windows.Forms.TextBox
    Friend WithEvents chkNotUsed11_6 As New System.Windows.Forms.CheckBox
    Friend WithEvents txtNotUsed11_6 As New System.Windows.Forms.TextBox
    Friend WithEvents chkNotUsed11_5 As New System.Windows.Forms.CheckBox
    Friend WithEvents chkNotUsed11_4 As New System.Windows.Forms.CheckBox
    Friend WithEvents txtNotUsed11_5 As New System.Windows.Forms.TextBox
    Friend WithEvents txtNotUsed11_4 As New System.Windows.Forms.TextBox
    Friend WithEvents chkNotUsed11_3 As New System.Windows.Forms.CheckBox
    Friend WithEvents chkNotUsed11_2 As New System.Windows.Forms.CheckBox
    Friend WithEvents chkNotUsed11_1 As New System.Windows.Forms.CheckBox
    Friend WithEvents txtNotUsed11_3 As New System.Windows.Forms.TextBox
    Friend WithEvents txtNotUsed11_2 As New System.Windows.Forms.TextBox
    Friend WithEvents txtNotUsed11_1 As New System.Windows.Forms.TextBox
    ''' <summary>
    ''' I11_1 to I11_8 and IO11_17 to IO11_24 have a text box and a lamp but no check box.
    ''' </summary>
    Friend WithEvents txtBiuI11_8 As New System.Windows.Forms.TextBox
    ''' <summary>
    ''' ReadOnly stops only the user. Code can still assign Text to a read-only text box, and
    ''' TextChanged is still raised when it does.
    ''' </summary>
    Friend WithEvents txtBiuI11_7 As New System.Windows.Forms.TextBox
    Friend WithEvents txtBiuI11_6 As New System.Windows.Forms.TextBox
    Friend WithEvents txtBiuI11_5 As New System.Windows.Forms.TextBox
    Friend WithEvents txtBiuI11_4 As New System.Windows.Forms.TextBox
    Friend WithEvents txtBiuI11_3 As New System.Windows.Forms.TextBox
    Friend WithEvents txtBiuI11_2 As New System.Windows.Forms.TextBox
    Friend WithEvents txtBiuI11_1 As New System.Windows.Forms.TextBox
    Friend WithEvents txtBiuIO11_24 As New System.Windows.Forms.TextBox
    Friend WithEvents txtBiuIO11_23 As New System.Windows.Forms.TextBox
    Friend WithEvents txtBiuIO11_22 As New System.Windows.Forms.TextBox
    Friend WithEvents txtBiuIO11_21 As New System.Windows.Forms.TextBox
    Friend WithEvents txtBiuIO11_20 As New System.Windows.Forms.TextBox
    Friend WithEvents txtBiuIO11_19 As New System.Windows.Forms.TextBox
    Friend WithEvents txtBiuIO11_18 As New System.Windows.Forms.TextBox
    Friend WithEvents chkBiuIO11_16 As New System.Windows.Forms.CheckBox
    Friend WithEvents txtBiuIO11_17 As New System.Windows.Forms.TextBox
    Friend WithEvents chkBiuIO11_15 As New System.Windows.Forms.CheckBox
    Friend WithEvents chkBiuIO11_14 As New System.Windows.Forms.CheckBox
    Friend WithEvents chkBiuIO11_13 As New System.Windows.Forms.CheckBox
    Friend WithEvents txtBiuIO11_15 As New System.Windows.Forms.TextBox
    Friend WithEvents txtBiuIO11_13 As New System.Windows.Forms.TextBox
    Friend WithEvents chkBiuIO11_12 As New System.Windows.Forms.CheckBox
    Friend WithEvents chkBiuIO11_11 As New System.Windows.Forms.CheckBox
    Friend WithEvents txtBiuIO11_11 As New System.Windows.Forms.TextBox
    Friend WithEvents chkBiuIO11_10 As New System.Windows.Forms.CheckBox
    Friend WithEvents chkBiuIO11_9 As New System.Windows.Forms.CheckBox
    Friend WithEvents chkBiuIO11_8 As New System.Windows.Forms.CheckBox
    Friend WithEvents txtBiuIO11_10 As New System.Windows.Forms.TextBox
    Friend WithEvents txtBiuIO11_9 As New System.Windows.Forms.TextBox
    Friend WithEvents txtBiuIO11_8 As New System.Windows.Forms.TextBox
    Friend WithEvents chkBiuIO11_7 As New System.Windows.Forms.CheckBox
    Friend WithEvents chkBiuIO11_6 As New System.Windows.Forms.CheckBox
    Friend WithEvents txtBiuIO11_7 As New System.Windows.Forms.TextBox
    Friend WithEvents txtBiuIO11_6 As New System.Windows.Forms.TextBox
    Friend WithEvents chkBiuIO11_5 As New System.Windows.Forms.CheckBox
    Friend WithEvents chkBiuIO11_4 As New System.Windows.Forms.CheckBox
    Friend WithEvents chkBiuIO11_3 As New System.Windows.Forms.CheckBox
    Friend WithEvents txtBiuIO11_5 As New System.Windows.Forms.TextBox
    Friend WithEvents txtBiuIO11_4 As New System.Windows.Forms.TextBox
    Friend WithEvents txtBiuIO11_3 As New System.Windows.Forms.TextBox
    Friend WithEvents chkBiuIO11_2 As New System.Windows.Forms.CheckBox
    Friend WithEvents chkBiuIO11_1 As New System.Windows.Forms.CheckBox
    Friend WithEvents txtBiuIO11_2 As New System.Windows.Forms.TextBox
    Friend WithEvents txtBiuIO11_1 As New System.Windows.Forms.TextBox
    Friend WithEvents chkBiuO11_15 As New System.Windows.Forms.CheckBox
    Friend WithEvents chkBiuO11_14 As New System.Windows.Forms.CheckBox
    Friend WithEvents chkBiuO11_13 As New System.Windows.Forms.CheckBox
    Friend WithEvents txtBiuO11_15 As New System.Windows.Forms.TextBox
    Friend WithEvents txtBiuO11_14 As New System.Windows.Forms.TextBox
    Friend WithEvents txtBiuO11_13 As New System.Windows.Forms.TextBox
    Friend WithEvents chkBiuO11_12 As New System.Windows.Forms.CheckBox
    Friend WithEvents chkBiuO11_11 As New System.Windows.Forms.CheckBox
    Friend WithEvents txtBiuO11_12 As New System.Windows.Forms.TextBox
    Friend WithEvents txtBiuO11_11 As New System.Windows.Forms.TextBox
    Friend WithEvents chkBiuO11_10 As New System.Windows.Forms.CheckBox
    Friend WithEvents chkBiuO11_9 As New System.Windows.Forms.CheckBox
    Friend WithEvents chkBiuO11_8 As New System.Windows.Forms.CheckBox
    Friend WithEvents txtBiuO11_10 As New System.Windows.Forms.TextBox
    Friend WithEvents txtBiuO11_9 As New System.Windows.Forms.TextBox
    Friend WithEvents txtBiuO11_8 As New System.Windows.Forms.TextBox
    Friend WithEvents chkBiuO11_7 As New System.Windows.Forms.CheckBox
    Friend WithEvents chkBiuO11_6 As New System.Windows.Forms.CheckBox
    Friend WithEvents txtBiuO11_7 As New System.Windows.Forms.TextBox
    Friend WithEvents txtBiuO11_6 As New System.Windows.Forms.TextBox
    Friend WithEvents chkBiuO11_1 As New System.Windows.Forms.CheckBox
    ''' <summary>
    ''' This container is declared with unit 11's sixty lamps.
    ''' </summary>
    Friend WithEvents ShapeContainer5f As New Microsoft.VisualBasic.PowerPacks.ShapeContainer
    Friend WithEvents shpNotUsed11_9 As New Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents shpNotUsed11_8 As New Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents shpBiuO11_5 As New Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents shpBiuO11_4 As New Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents shpBiuO11_3 As New Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents shpBiuO11_2 As New Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents shpBiuOpto11_4 As New Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents shpBiuOpto11_3 As New Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents shpBiuOpto11_2 As New Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents shpBiuOpto11_1 As New Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents shpNotUsed11_3 As New Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents shpNotUsed11_4 As New Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents shpNotUsed11_5 As New Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents shpNotUsed11_6 As New Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents shpNotUsed11_7 As New Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents shpNotUsed11_2 As New Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents shpNotUsed11_1 As New Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents shpBiuI11_8 As New Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents shpBiuI11_7 As New Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents shpBiuI11_6 As New Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents shpBiuIO11_20 As New Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents shpBiuIO11_21 As New Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents shpBiuIO11_22 As New Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents shpBiuIO11_23 As New Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents shpBiuIO11_24 As New Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents shpBiuI11_1 As New Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents shpBiuI11_2 As New Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents shpBiuI11_3 As New Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents shpBiuI11_4 As New Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents shpBiuI11_5 As New Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents shpBiuIO11_19 As New Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents shpBiuIO11_18 As New Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents shpBiuIO11_17 As New Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents shpBiuIO11_16 As New Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents shpBiuIO11_15 As New Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents shpBiuIO11_14 As New Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents shpBiuIO11_13 As New Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents shpBiuIO11_12 As New Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents shpBiuIO11_11 As New Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents shpBiuIO11_10 As New Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents shpBiuIO11_9 As New Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents shpBiuIO11_8 As New Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents shpBiuIO11_7 As New Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents shpBiuIO11_6 As New Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents shpBiuIO11_5 As New Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents shpBiuIO11_4 As New Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents shpBiuIO11_3 As New Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents shpBiuIO11_2 As New Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents shpBiuIO11_1 As New Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents shpBiuO11_15 As New Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents shpBiuO11_14 As New Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents shpBiuO11_13 As New Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents shpBiuO11_12 As New Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents shpBiuO11_11 As New Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents shpBiuO11_10 As New Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents shpBiuO11_9 As New Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents shpBiuO11_7 As New Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents shpBiuO11_8 As New Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents shpBiuO11_6 As New Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents shpBiuO11_1 As New Microsoft.VisualBasic.PowerPacks.OvalShape
    ''' <summary>
    ''' Unit 12 repeats unit 9 with 12 in place of 9: the same 16 combo boxes, 2 buttons, 44 check
    ''' boxes, 60 text boxes and 60 lamps.
    ''' </summary>
    Friend WithEvents pnlDetBiu12 As New System.Windows.Forms.Panel
    ''' <summary>
    ''' Units 9 to 12 together declare 64 fault combo boxes, 176 check boxes, 240 text boxes and 240
    ''' lamps. They also declare four hide buttons and four clear-faults buttons, btnClearFaults9 to
    ''' btnClearFaults12.
    ''' </summary>
    Friend WithEvents grpBIU12 As New System.Windows.Forms.GroupBox
    Friend WithEvents btnHideBiu12 As New System.Windows.Forms.Button
    ''' <summary>
    ''' Clear-faults buttons cover units 9 to 12, so a pass over them runs For u = 9 To 12, four
    ''' iterations. Each of those units pairs its button with the sixteen combo boxes cmbFltU_1 to
    ''' cmbFltU_16.
    ''' </summary>
    Friend WithEvents btnClearFaults12 As New System.Windows.Forms.Button
    ''' <summary>
    ''' Unit 12 has sixteen fault combo boxes, numbered 1 to 16.
    ''' </summary>
    Friend WithEvents cmbFlt12_1 As New System.Windows.Forms.ComboBox
    ''' <summary>
    ''' FindStringExact on a ComboBox returns the index of an item whose text matches, ignoring
    ''' case, or −1 when none does. A result of −1 must be checked before it is used as
    ''' SelectedIndex or as an index into Items.
    ''' </summary>
    Friend WithEvents cmbFlt12_2 As New System.Windows.Forms.ComboBox
    Friend WithEvents cmbFlt12_3 As New System.Windows.Forms.ComboBox
    Friend WithEvents cmbFlt12_4 As New System.Windows.Forms.ComboBox
    Friend WithEvents cmbFlt12_5 As New System.Windows.Forms.ComboBox
    Friend WithEvents cmbFlt12_6 As New System.Windows.Forms.ComboBox
    Friend WithEvents cmbFlt12_7 As New System.Windows.Forms.ComboBox
    Friend WithEvents cmbFlt12_8 As New System.Windows.Forms.ComboBox
    Friend WithEvents cmbFlt12_9 As New System.Windows.Forms.ComboBox
    Friend WithEvents cmbFlt12_10 As New System.Windows.Forms.ComboBox
    Friend WithEvents cmbFlt12_11 As New System.Windows.Forms.ComboBox
    Friend WithEvents cmbFlt12_12 As New System.Windows.Forms.ComboBox
    Friend WithEvents cmbFlt12_13 As New System.Windows.Forms.ComboBox
    Friend WithEvents cmbFlt12_14 As New System.Windows.Forms.ComboBox
    Friend WithEvents cmbFlt12_15 As New System.Windows.Forms.ComboBox
    ''' <summary>
    ''' This is the last fault combo box. Sixteen per unit over units 9 to 12 makes 64 combo boxes,
    ''' and all of them are numbered 1 to 16 after the underscore.
    ''' </summary>
    Friend WithEvents cmbFlt12_16 As New System.Windows.Forms.ComboBox
    Friend WithEvents txtNotUsed12_9 As New System.Windows.Forms.TextBox
    Friend WithEvents chkNotUsed12_9 As New System.Windows.Forms.CheckBox
    Friend WithEvents chkBiuOpto12_4 As New System.Windows.Forms.CheckBox
    Friend WithEvents chkBiuOpto12_3 As New System.Windows.Forms.CheckBox
    Friend WithEvents chkBiuOpto12_2 As New System.Windows.Forms.CheckBox
    Friend WithEvents chkBiuOpto12_1 As New System.Windows.Forms.CheckBox
    Friend WithEvents txtNotUsed12_8 As New System.Windows.Forms.TextBox
    Friend WithEvents chkNotUsed12_8 As New System.Windows.Forms.CheckBox
    Friend WithEvents txtBiuIO12_12 As New System.Windows.Forms.TextBox
    Friend WithEvents chkBiuO12_5 As New System.Windows.Forms.CheckBox
    Friend WithEvents chkBiuO12_2 As New System.Windows.Forms.CheckBox
    Friend WithEvents chkBiuO12_4 As New System.Windows.Forms.CheckBox
    Friend WithEvents chkBiuO12_3 As New System.Windows.Forms.CheckBox
    Friend WithEvents txtBiuO12_5 As New System.Windows.Forms.TextBox
    Friend WithEvents txtBiuO12_2 As New System.Windows.Forms.TextBox
    Friend WithEvents txtBiuO12_3 As New System.Windows.Forms.TextBox
    Friend WithEvents txtBiuO12_4 As New System.Windows.Forms.TextBox
    Friend WithEvents txtBiuO12_1 As New System.Windows.Forms.TextBox
    Friend WithEvents txtBiuOpto12_4 As New System.Windows.Forms.TextBox
    Friend WithEvents txtBiuOpto12_3 As New System.Windows.Forms.TextBox
    Friend WithEvents txtBiuOpto12_2 As New System.Windows.Forms.TextBox
    Friend WithEvents txtBiuOpto12_1 As New System.Windows.Forms.TextBox
    Friend WithEvents txtBiuIO12_14 As New System.Windows.Forms.TextBox
    Friend WithEvents txtBiuIO12_16 As New System.Windows.Forms.TextBox
    Friend WithEvents chkNotUsed12_7 As New System.Windows.Forms.CheckBox
    Friend WithEvents txtNotUsed12_7 As New System.Windows.Forms.TextBox
    Friend WithEvents chkNotUsed12_6 As New System.Windows.Forms.CheckBox
    Friend WithEvents txtNotUsed12_6 As New System.Windows.Forms.TextBox
    Friend WithEvents chkNotUsed12_5 As New System.Windows.Forms.CheckBox
    Friend WithEvents chkNotUsed12_4 As New System.Windows.Forms.CheckBox
    Friend WithEvents txtNotUsed12_5 As New System.Windows.Forms.TextBox
    Friend WithEvents txtNotUsed12_4 As New System.Windows.Forms.TextBox
    Friend WithEvents chkNotUsed12_3 As New System.Windows.Forms.CheckBox
    Friend WithEvents chkNotUsed12_2 As New System.Windows.Forms.CheckBox
    Friend WithEvents chkNotUsed12_1 As New System.Windows.Forms.CheckBox
    Friend WithEvents txtNotUsed12_3 As New System.Windows.Forms.TextBox
    Friend WithEvents txtNotUsed12_2 As New System.Windows.Forms.TextBox
    Friend WithEvents txtNotUsed12_1 As New System.Windows.Forms.TextBox
    ''' <summary>
    ''' I12_1 to I12_8 and IO12_17 to IO12_24 have a text box and a lamp but no check box.
    ''' </summary>
    Friend WithEvents txtBiuI12_8 As New System.Windows.Forms.TextBox
    Friend WithEvents txtBiuI12_7 As New System.Windows.Forms.TextBox
    Friend WithEvents txtBiuI12_6 As New System.Windows.Forms.TextBox
    Friend WithEvents txtBiuI12_5 As New System.Windows.Forms.TextBox
    Friend WithEvents txtBiuI12_4 As New System.Windows.Forms.TextBox
    Friend WithEvents txtBiuI12_3 As New System.Windows.Forms.TextBox
    Friend WithEvents txtBiuI12_2 As New System.Windows.Forms.TextBox
    Friend WithEvents txtBiuI12_1 As New System.Windows.Forms.TextBox
    Friend WithEvents txtBiuIO12_24 As New System.Windows.Forms.TextBox
    Friend WithEvents txtBiuIO12_23 As New System.Windows.Forms.TextBox
    Friend WithEvents txtBiuIO12_22 As New System.Windows.Forms.TextBox
    Friend WithEvents txtBiuIO12_21 As New System.Windows.Forms.TextBox
    Friend WithEvents txtBiuIO12_20 As New System.Windows.Forms.TextBox
    Friend WithEvents txtBiuIO12_19 As New System.Windows.Forms.TextBox
    Friend WithEvents txtBiuIO12_18 As New System.Windows.Forms.TextBox
    Friend WithEvents chkBiuIO12_16 As New System.Windows.Forms.CheckBox
    Friend WithEvents txtBiuIO12_17 As New System.Windows.Forms.TextBox
    Friend WithEvents chkBiuIO12_15 As New System.Windows.Forms.CheckBox
    Friend WithEvents chkBiuIO12_14 As New System.Windows.Forms.CheckBox
    Friend WithEvents chkBiuIO12_13 As New System.Windows.Forms.CheckBox
    Friend WithEvents txtBiuIO12_15 As New System.Windows.Forms.TextBox
    Friend WithEvents txtBiuIO12_13 As New System.Windows.Forms.TextBox
    Friend WithEvents chkBiuIO12_12 As New System.Windows.Forms.CheckBox
    Friend WithEvents chkBiuIO12_11 As New System.Windows.Forms.CheckBox
    Friend WithEvents txtBiuIO12_11 As New System.Windows.Forms.TextBox
    Friend WithEvents chkBiuIO12_10 As New System.Windows.Forms.CheckBox
    Friend WithEvents chkBiuIO12_9 As New System.Windows.Forms.CheckBox
    Friend WithEvents chkBiuIO12_8 As New System.Windows.Forms.CheckBox
    Friend WithEvents txtBiuIO12_10 As New System.Windows.Forms.TextBox
    Friend WithEvents txtBiuIO12_9 As New System.Windows.Forms.TextBox
    Friend WithEvents txtBiuIO12_8 As New System.Windows.Forms.TextBox
    Friend WithEvents chkBiuIO12_7 As New System.Windows.Forms.CheckBox
    Friend WithEvents chkBiuIO12_6 As New System.Windows.Forms.CheckBox
    Friend WithEvents txtBiuIO12_7 As New System.Windows.Forms.TextBox
    Friend WithEvents txtBiuIO12_6 As New System.Windows.Forms.TextBox
    Friend WithEvents chkBiuIO12_5 As New System.Windows.Forms.CheckBox
    Friend WithEvents chkBiuIO12_4 As New System.Windows.Forms.CheckBox
    Friend WithEvents chkBiuIO12_3 As New System.Windows.Forms.CheckBox
    Friend WithEvents txtBiuIO12_5 As New System.Windows.Forms.TextBox
    Friend WithEvents txtBiuIO12_4 As New System.Windows.Forms.TextBox
    Friend WithEvents txtBiuIO12_3 As New System.Windows.Forms.TextBox
    Friend WithEvents chkBiuIO12_2 As New System.Windows.Forms.CheckBox
    Friend WithEvents chkBiuIO12_1 As New System.Windows.Forms.CheckBox
    Friend WithEvents txtBiuIO12_2 As New System.Windows.Forms.TextBox
    Friend WithEvents txtBiuIO12_1 As New System.Windows.Forms.TextBox
    Friend WithEvents chkBiuO12_15 As New System.Windows.Forms.CheckBox
    Friend WithEvents chkBiuO12_14 As New System.Windows.Forms.CheckBox
    Friend WithEvents chkBiuO12_13 As New System.Windows.Forms.CheckBox
    Friend WithEvents txtBiuO12_15 As New System.Windows.Forms.TextBox
    Friend WithEvents txtBiuO12_14 As New System.Windows.Forms.TextBox
    Friend WithEvents txtBiuO12_13 As New System.Windows.Forms.TextBox
    Friend WithEvents chkBiuO12_12 As New System.Windows.Forms.CheckBox
    Friend WithEvents chkBiuO12_11 As New System.Windows.Forms.CheckBox
    Friend WithEvents txtBiuO12_12 As New System.Windows.Forms.TextBox
    Friend WithEvents txtBiuO12_11 As New System.Windows.Forms.TextBox
    Friend WithEvents chkBiuO12_10 As New System.Windows.Forms.CheckBox
    Friend WithEvents chkBiuO12_9 As New System.Windows.Forms.CheckBox
    Friend WithEvents chkBiuO12_8 As New System.Windows.Forms.CheckBox
    Friend WithEvents txtBiuO12_10 As New System.Windows.Forms.TextBox
    Friend WithEvents txtBiuO12_9 As New System.Windows.Forms.TextBox
    Friend WithEvents txtBiuO12_8 As New System.Windows.Forms.TextBox
    Friend WithEvents chkBiuO12_7 As New System.Windows.Forms.CheckBox
    Friend WithEvents chkBiuO12_6 As New System.Windows.Forms.CheckBox
    Friend WithEvents txtBiuO12_7 As New System.Windows.Forms.TextBox
    Friend WithEvents txtBiuO12_6 As New System.Windows.Forms.TextBox
    ''' <summary>
    ''' This is the last check box declared in the class. Check boxes total 347: 27 for unit 2, 60
    ''' each for units 3 and 4, 44 each for units 9 to 12, and 24 for the channels.
    ''' </summary>
    Friend WithEvents chkBiuO12_1 As New System.Windows.Forms.CheckBox
    ''' <summary>
    ''' This container is declared with unit 12's sixty lamps.
    ''' </summary>
    Friend WithEvents ShapeContainer5g As New Microsoft.VisualBasic.PowerPacks.ShapeContainer
    ''' <summary>
    ''' ShapeContainer5g is the eighth shape container declared. The others are ShapeContainer150a,
    ''' ShapeContainer151a, ShapeContainer5a, ShapeContainer5b, ShapeContainer5d, ShapeContainer5e
    ''' and ShapeContainer5f. A sweep over every lamp has to visit the Shapes of all eight.
    ''' </summary>
    Friend WithEvents shpNotUsed12_9 As New Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents shpNotUsed12_8 As New Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents shpBiuO12_5 As New Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents shpBiuO12_4 As New Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents shpBiuO12_3 As New Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents shpBiuO12_2 As New Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents shpBiuOpto12_4 As New Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents shpBiuOpto12_3 As New Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents shpBiuOpto12_2 As New Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents shpBiuOpto12_1 As New Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents shpNotUsed12_3 As New Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents shpNotUsed12_4 As New Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents shpNotUsed12_5 As New Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents shpNotUsed12_6 As New Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents shpNotUsed12_7 As New Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents shpNotUsed12_2 As New Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents shpNotUsed12_1 As New Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents shpBiuI12_8 As New Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents shpBiuI12_7 As New Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents shpBiuI12_6 As New Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents shpBiuIO12_20 As New Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents shpBiuIO12_21 As New Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents shpBiuIO12_22 As New Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents shpBiuIO12_23 As New Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents shpBiuIO12_24 As New Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents shpBiuI12_1 As New Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents shpBiuI12_2 As New Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents shpBiuI12_3 As New Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents shpBiuI12_4 As New Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents shpBiuI12_5 As New Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents shpBiuIO12_19 As New Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents shpBiuIO12_18 As New Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents shpBiuIO12_17 As New Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents shpBiuIO12_16 As New Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents shpBiuIO12_15 As New Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents shpBiuIO12_14 As New Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents shpBiuIO12_13 As New Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents shpBiuIO12_12 As New Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents shpBiuIO12_11 As New Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents shpBiuIO12_10 As New Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents shpBiuIO12_9 As New Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents shpBiuIO12_8 As New Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents shpBiuIO12_7 As New Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents shpBiuIO12_6 As New Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents shpBiuIO12_5 As New Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents shpBiuIO12_4 As New Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents shpBiuIO12_3 As New Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents shpBiuIO12_2 As New Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents shpBiuIO12_1 As New Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents shpBiuO12_15 As New Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents shpBiuO12_14 As New Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents shpBiuO12_13 As New Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents shpBiuO12_12 As New Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents shpBiuO12_11 As New Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents shpBiuO12_10 As New Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents shpBiuO12_9 As New Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents shpBiuO12_7 As New Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents shpBiuO12_8 As New Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents shpBiuO12_6 As New Microsoft.VisualBasic.PowerPacks.OvalShape
    ''' <summary>
    ''' This is the final field, so its initializer is the last to run before the body of New. Text
    ''' boxes total 395: 27 for unit 2, 60 each for units 3, 4 and 9 to 12, and 8 for the channels.
    ''' </summary>
    Friend WithEvents shpBiuO12_1 As New Microsoft.VisualBasic.PowerPacks.OvalShape

    ''' <summary>
    ''' By the time this body runs, the base Form constructor and every field initializer above have
    ''' finished, so port and all the controls already exist when InitializeComponent is called. An
    ''' exception from any initializer or from InitializeComponent escapes New, and no form is
    ''' created.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

End Class
