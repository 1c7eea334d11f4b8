Option Strict Off
Option Explicit On
Imports System.Reflection
Imports Microsoft.VisualBasic.PowerPacks
''' <summary>
''' Gathers the designer-made check boxes, text boxes, labels, pictures, group boxes, combo boxes
''' and PowerPacks oval shapes of FrmMain and FrmCMU into public arrays and lists addressed by
''' number. InitFrmMainArrays and InitFrmCmuArrays build ordered name lists with Seq, Ryg, Ios and
''' BiuMisc and hand them to Pick, which looks each name up on the form by reflection. The order of
''' the names fixes each control's index. A name the form lacks leaves Nothing in its slot instead
''' of shifting later elements. The control arrays stay Nothing until the init routine for their
''' form runs, and calling it again replaces them with the new form's controls.
''' </summary>
Module Module_ControlArray1

    Public Const bConfigChange = 1

    ''' <summary>
    ''' Each recent-file list below keeps at most five entries.
    ''' </summary>
    Public Const cRecentProjectFilesMax As Integer = 5
    Public Const cRecentDatakeyFilesMax As Integer = 5
    Public Const cRecentMapFilesMax As Integer = 5

    ' SIU1-5 inputs 0-59: element i is chkSIUn_i, txtSIUn_i, shpInputLEDn_i and shpDetLEDn_i.
    Public chkSIU1(), chkSIU2(), chkSIU3(), chkSIU4(), chkSIU5() As CheckBox
    Public txtSIU1(), txtSIU2(), txtSIU3(), txtSIU4(), txtSIU5() As TextBox
    Public SIU1led(), SIU2led(), SIU3led(), SIU4led(), SIU5led() As OvalShape
    Public Det1led(), Det2led(), Det3led(), Det4led(), Det5led() As OvalShape

    ' Signal channels: element 3(c-1)+k is channel c, k = 0 red, 1 yellow, 2 green.
    Public SignalOn(), SignalOff(), TfSignalOn(), TfSignalOff() As PictureBox
    ''' <summary>
    ''' These check boxes use the same 3(c-1)+k layout as SignalOn, so channel 5 green is at index
    ''' 3*4+2 = 14.
    ''' </summary>
    Public chkSiuCh(), chkTfBiuCh() As CheckBox
    ''' <summary>
    ''' These arrays and the label and group box arrays have one element per channel, so channel c
    ''' is at index c-1.
    ''' </summary>
    Public txtCh(), txtTfBiuCh() As TextBox
    Public lblR(), lblY(), lblG(), lblTfBiuR(), lblTfBiuY(), lblTfBiuG() As Label
    Public grpChannel() As GroupBox

    ' SIU output misc slots (IO 45, 46, 50-54, 55, 56, 38, 39) and opto outputs 56-59.
    Public chkSIU1OutMisc(), chkSIU2OutMisc(), chkSIU3OutMisc() As CheckBox
    Public txtSIU1OutMisc(), txtSIU2OutMisc() As TextBox
    ''' <summary>
    ''' Index i is IO misc(i) of the table in InitFrmMainArrays, so Siu1OutMiscLed(2) is the shape
    ''' for IO 50.
    ''' </summary>
    Public Siu1OutMiscLed, Siu2OutMiscLed As List(Of OvalShape)
    Public Siu3OutMiscLed() As OvalShape
    Public chkSIU1OutOpto(), chkSIU2OutOpto(), chkSIU3OutOpto() As CheckBox
    Public txtSIU1OutOpto(), txtSIU2OutOpto(), txtSIU3OutOpto() As TextBox
    ''' <summary>
    ''' Index 0 is the LED for output 56, while the matching opto check box and text box at index 0
    ''' carry suffix 1.
    ''' </summary>
    Public SIU1OutOptoled, SIU2OutOptoled, SIU3OutOptoled As List(Of OvalShape)
    Public lblSIU1opto(), lblSIU1OutOpto() As Label

    ' BIU misc and opto points.
    Public chkBIU1Misc(), chkBIU2Misc(), chkBIU3Misc(), chkBIU4Misc(), chkBIU9Misc(), chkBIU10Misc(), chkBIU11Misc(), chkBIU12Misc() As CheckBox
    Public shpBIU1Misc(), shpBIU2Misc(), shpBIU3Misc(), shpBIU4Misc(), shpBIU9Misc(), shpBIU10Misc(), shpBIU11Misc(), shpBIU12Misc() As OvalShape
    Public txtBIU1Misc(), txtBIU2Misc(), txtBIU3Misc(), txtBIU4Misc(), txtBIU9Misc(), txtBIU10Misc(), txtBIU11Misc(), txtBIU12Misc() As TextBox
    Public chkBIU1Opto(), chkBIU2Opto(), chkBIU3Opto(), chkBIU4Opto(), chkBIU9Opto(), chkBIU10Opto(), chkBIU11Opto(), chkBIU12Opto() As CheckBox
    Public shpBIU1Opto(), shpBIU2Opto(), shpBIU3Opto(), shpBIU4Opto(), shpBIU9Opto(), shpBIU10Opto(), shpBIU11Opto(), shpBIU12Opto() As OvalShape
    Public txtBIU1Opto(), txtBIU2Opto(), txtBIU3Opto(), txtBIU4Opto(), txtBIU9Opto(), txtBIU10Opto(), txtBIU11Opto(), txtBIU12Opto() As TextBox
    ''' <summary>
    ''' Index i is the combo box cmbFltn_(i+1), with 16 per BIU.
    ''' </summary>
    Public cmbBIU9Misc(), cmbBIU10Misc(), cmbBIU11Misc(), cmbBIU12Misc() As ComboBox

    ' FrmCMU signal channels (same 3(c-1)+k layout) and channel labels.
    Public CmuSignalOn(), CmuSignalOff() As PictureBox
    ''' <summary>
    ''' Index c-1 is the label for channel c.
    ''' </summary>
    Public lblCmuChannel() As Label

    ' Call and MMU logic flags of the SIU inputs and BIU points.
    Public CallSIU1(59), CallSIU2(59), CallSIU3(59), CallSIU4(59), CallSIU5(59) As Boolean
    ''' <summary>
    ''' Upper bounds 26, 35 and 19 give 27, 36 and 20 flags, which is not the length of the BIU misc
    ''' control arrays built below.
    ''' </summary>
    Public CallBiu1(26), CallBiu2(26), CallBiu3(35), CallBiu4(35) As Boolean
    Public CallBiu9(19), CallBiu10(19), CallBiu11(19), CallBiu12(19) As Boolean
    Public MMULogicBiu1(26), MMULogicBiu2(26), MMULogicBiu3(35), MMULogicBiu4(35) As Boolean
    Public MMULogicBiu9(19), MMULogicBiu10(19), MMULogicBiu11(19), MMULogicBiu12(19) As Boolean

    ''' <summary>
    ''' Fills the FrmMain control arrays from the controls of f. Call it first in FrmMain_Load.
    ''' </summary>
    Public Sub InitFrmMainArrays(ByVal f As FrmMain)
        ' Position i here becomes index i of the SIU misc arrays. Ios takes only the first count
        ' entries, so a count of 7 stops at IO 54 and a count above 11 would run past the table.
        Dim misc() As Integer = {45, 46, 50, 51, 52, 53, 54, 55, 56, 38, 39}

        ' Seq 0 to 59 gives 60 names, so chkSIU1(i) is the control named chkSIU1_i.
        chkSIU1 = Pick(Of CheckBox)(f, Seq("chkSIU1_", 0, 59))
        chkSIU2 = Pick(Of CheckBox)(f, Seq("chkSIU2_", 0, 59))
        chkSIU3 = Pick(Of CheckBox)(f, Seq("chkSIU3_", 0, 59))
        chkSIU4 = Pick(Of CheckBox)(f, Seq("chkSIU4_", 0, 59))
        chkSIU5 = Pick(Of CheckBox)(f, Seq("chkSIU5_", 0, 59))
        txtSIU1 = Pick(Of TextBox)(f, Seq("txtSIU1_", 0, 59))
        txtSIU2 = Pick(Of TextBox)(f, Seq("txtSIU2_", 0, 59))
        txtSIU3 = Pick(Of TextBox)(f, Seq("txtSIU3_", 0, 59))
        txtSIU4 = Pick(Of TextBox)(f, Seq("txtSIU4_", 0, 59))
        txtSIU5 = Pick(Of TextBox)(f, Seq("txtSIU5_", 0, 59))
        SIU1led = Pick(Of OvalShape)(f, Seq("shpInputLED1_", 0, 59))
        SIU2led = Pick(Of OvalShape)(f, Seq("shpInputLED2_", 0, 59))
        SIU3led = Pick(Of OvalShape)(f, Seq("shpInputLED3_", 0, 59))
        SIU4led = Pick(Of OvalShape)(f, Seq("shpInputLED4_", 0, 59))
        SIU5led = Pick(Of OvalShape)(f, Seq("shpInputLED5_", 0, 59))
        Det1led = Pick(Of OvalShape)(f, Seq("shpDetLED1_", 0, 59))
        Det2led = Pick(Of OvalShape)(f, Seq("shpDetLED2_", 0, 59))
        Det3led = Pick(Of OvalShape)(f, Seq("shpDetLED3_", 0, 59))
        Det4led = Pick(Of OvalShape)(f, Seq("shpDetLED4_", 0, 59))
        Det5led = Pick(Of OvalShape)(f, Seq("shpDetLED5_", 0, 59))

        ' Ryg over 32 channels yields 96 names: picSignalOnR1, picSignalOnY1, picSignalOnG1,
        ' picSignalOnR2 and so on. Channel 2 yellow therefore lands at index 4.
        SignalOn = Pick(Of PictureBox)(f, Ryg("picSignalOn", "R", "Y", "G", 32))
        SignalOff = Pick(Of PictureBox)(f, Ryg("picSignalOff", "R", "Y", "G", 32))
        ' The colour parts here are Red, Yel and Grn, giving chkRed1, chkYel1, chkGrn1 and so on.
        chkSiuCh = Pick(Of CheckBox)(f, Ryg("chk", "Red", "Yel", "Grn", 32))
        txtCh = Pick(Of TextBox)(f, Seq("txtCh", 1, 32))
        lblR = Pick(Of Label)(f, Seq("lblR", 1, 32))
        lblY = Pick(Of Label)(f, Seq("lblY", 1, 32))
        lblG = Pick(Of Label)(f, Seq("lblG", 1, 32))
        grpChannel = Pick(Of GroupBox)(f, Seq("grpChannel", 1, 32))
        ' The Tf arrays cover 16 channels, so they hold 48 pictures or check boxes and 16 of each
        ' other control.
        TfSignalOn = Pick(Of PictureBox)(f, Ryg("picTfSignalOn", "R", "Y", "G", 16))
        TfSignalOff = Pick(Of PictureBox)(f, Ryg("picTfSignalOff", "R", "Y", "G", 16))
        chkTfBiuCh = Pick(Of CheckBox)(f, Ryg("chkTf", "Red", "Yel", "Grn", 16))
        txtTfBiuCh = Pick(Of TextBox)(f, Seq("txtTfCh", 1, 16))
        lblTfBiuR = Pick(Of Label)(f, Seq("lblTfR", 1, 16))
        lblTfBiuY = Pick(Of Label)(f, Seq("lblTfY", 1, 16))
        lblTfBiuG = Pick(Of Label)(f, Seq("lblTfG", 1, 16))

        ' SIU2 and SIU3 have the first seven misc slots only; SIU3 has just IO 54 (slot 6).
        chkSIU1OutMisc = Pick(Of CheckBox)(f, Ios("chkSIUOut1_", misc, 11))
        txtSIU1OutMisc = Pick(Of TextBox)(f, Ios("txtSIUOut1_", misc, 11))
        ' The array from Pick is copied into a new List, so these LED sets can be handled as lists
        ' while the check boxes stay arrays.
        Siu1OutMiscLed = New List(Of OvalShape)(Pick(Of OvalShape)(f, Ios("shpSIUOut1_", misc, 11)))
        chkSIU2OutMisc = Pick(Of CheckBox)(f, Ios("chkSIUOut2_", misc, 7))
        txtSIU2OutMisc = Pick(Of TextBox)(f, Ios("txtSIUOut2_", misc, 7))
        Siu2OutMiscLed = New List(Of OvalShape)(Pick(Of OvalShape)(f, Ios("shpSIUOut2_", misc, 7)))
        chkSIU3OutMisc = Pick(Of CheckBox)(f, Ios("chkSIUOut3_", misc, 7))
        Siu3OutMiscLed = Pick(Of OvalShape)(f, Ios("shpSIUOut3_", misc, 7))
        ' Opto check boxes, text boxes and labels use suffixes 1-4, so index 0 is suffix 1.
        chkSIU1OutOpto = Pick(Of CheckBox)(f, Seq("chkSIUoptoOut1_", 1, 4))
        chkSIU2OutOpto = Pick(Of CheckBox)(f, Seq("chkSIUoptoOut2_", 1, 4))
        chkSIU3OutOpto = Pick(Of CheckBox)(f, Seq("chkSIUoptoOut3_", 1, 4))
        txtSIU1OutOpto = Pick(Of TextBox)(f, Seq("txtSIUoptoOut1_", 1, 4))
        txtSIU2OutOpto = Pick(Of TextBox)(f, Seq("txtSIUoptoOut2_", 1, 4))
        txtSIU3OutOpto = Pick(Of TextBox)(f, Seq("txtSIUoptoOut3_", 1, 4))
        ' The LED names carry IO numbers 56-59, so SIU1OutOptoled(0) is shpOutputLED1_56.
        SIU1OutOptoled = New List(Of OvalShape)(Pick(Of OvalShape)(f, Seq("shpOutputLED1_", 56, 59)))
        SIU2OutOptoled = New List(Of OvalShape)(Pick(Of OvalShape)(f, Seq("shpOutputLED2_", 56, 59)))
        SIU3OutOptoled = New List(Of OvalShape)(Pick(Of OvalShape)(f, Seq("shpOutputLED3_", 56, 59)))
        lblSIU1opto = Pick(Of Label)(f, Seq("lblSIUopto1_", 1, 4))
        lblSIU1OutOpto = Pick(Of Label)(f, Seq("lblSIUoptoOut1_", 1, 4))

        ' BiuMisc returns several name lists, which fill Pick's ParamArray and are concatenated in
        ' order. For BIU1, index 0 is chkBiuIO1_10 and index 15 is chkBiuI1_1, for 23 elements.
        chkBIU1Misc = Pick(Of CheckBox)(f, BiuMisc("chkBiu", 1))
        chkBIU2Misc = Pick(Of CheckBox)(f, BiuMisc("chkBiu", 2))
        chkBIU3Misc = Pick(Of CheckBox)(f, BiuMisc("chkBiu", 3))
        chkBIU4Misc = Pick(Of CheckBox)(f, BiuMisc("chkBiu", 4))
        ' BIU3 and up get 47 names. Index 15 is chkBiuIO9_1 and index 39 is chkBiuI9_1, and any IO
        ' name the form lacks stays as a Nothing slot, so the input indexes do not move.
        chkBIU9Misc = Pick(Of CheckBox)(f, BiuMisc("chkBiu", 9))
        chkBIU10Misc = Pick(Of CheckBox)(f, BiuMisc("chkBiu", 10))
        chkBIU11Misc = Pick(Of CheckBox)(f, BiuMisc("chkBiu", 11))
        chkBIU12Misc = Pick(Of CheckBox)(f, BiuMisc("chkBiu", 12))
        shpBIU1Misc = Pick(Of OvalShape)(f, BiuMisc("shpBiu", 1))
        shpBIU2Misc = Pick(Of OvalShape)(f, BiuMisc("shpBiu", 2))
        shpBIU3Misc = Pick(Of OvalShape)(f, BiuMisc("shpBiu", 3))
        shpBIU4Misc = Pick(Of OvalShape)(f, BiuMisc("shpBiu", 4))
        shpBIU9Misc = Pick(Of OvalShape)(f, BiuMisc("shpBiu", 9))
        shpBIU10Misc = Pick(Of OvalShape)(f, BiuMisc("shpBiu", 10))
        shpBIU11Misc = Pick(Of OvalShape)(f, BiuMisc("shpBiu", 11))
        shpBIU12Misc = Pick(Of OvalShape)(f, BiuMisc("shpBiu", 12))
        txtBIU1Misc = Pick(Of TextBox)(f, BiuMisc("txtBiu", 1))
        txtBIU2Misc = Pick(Of TextBox)(f, BiuMisc("txtBiu", 2))
        txtBIU3Misc = Pick(Of TextBox)(f, BiuMisc("txtBiu", 3))
        txtBIU4Misc = Pick(Of TextBox)(f, BiuMisc("txtBiu", 4))
        txtBIU9Misc = Pick(Of TextBox)(f, BiuMisc("txtBiu", 9))
        txtBIU10Misc = Pick(Of TextBox)(f, BiuMisc("txtBiu", 10))
        txtBIU11Misc = Pick(Of TextBox)(f, BiuMisc("txtBiu", 11))
        txtBIU12Misc = Pick(Of TextBox)(f, BiuMisc("txtBiu", 12))
        ' Each BIU has four opto points with suffixes 1-4.
        chkBIU1Opto = Pick(Of CheckBox)(f, Seq("chkBiuOpto1_", 1, 4))
        chkBIU2Opto = Pick(Of CheckBox)(f, Seq("chkBiuOpto2_", 1, 4))
        chkBIU3Opto = Pick(Of CheckBox)(f, Seq("chkBiuOpto3_", 1, 4))
        chkBIU4Opto = Pick(Of CheckBox)(f, Seq("chkBiuOpto4_", 1, 4))
        chkBIU9Opto = Pick(Of CheckBox)(f, Seq("chkBiuOpto9_", 1, 4))
        chkBIU10Opto = Pick(Of CheckBox)(f, Seq("chkBiuOpto10_", 1, 4))
        chkBIU11Opto = Pick(Of CheckBox)(f, Seq("chkBiuOpto11_", 1, 4))
        chkBIU12Opto = Pick(Of CheckBox)(f, Seq("chkBiuOpto12_", 1, 4))
        shpBIU1Opto = Pick(Of OvalShape)(f, Seq("shpBiuOpto1_", 1, 4))
        shpBIU2Opto = Pick(Of OvalShape)(f, Seq("shpBiuOpto2_", 1, 4))
        shpBIU3Opto = Pick(Of OvalShape)(f, Seq("shpBiuOpto3_", 1, 4))
        shpBIU4Opto = Pick(Of OvalShape)(f, Seq("shpBiuOpto4_", 1, 4))
        shpBIU9Opto = Pick(Of OvalShape)(f, Seq("shpBiuOpto9_", 1, 4))
        shpBIU10Opto = Pick(Of OvalShape)(f, Seq("shpBiuOpto10_", 1, 4))
        shpBIU11Opto = Pick(Of OvalShape)(f, Seq("shpBiuOpto11_", 1, 4))
        shpBIU12Opto = Pick(Of OvalShape)(f, Seq("shpBiuOpto12_", 1, 4))
        txtBIU1Opto = Pick(Of TextBox)(f, Seq("txtBiuOpto1_", 1, 4))
        txtBIU2Opto = Pick(Of TextBox)(f, Seq("txtBiuOpto2_", 1, 4))
        txtBIU3Opto = Pick(Of TextBox)(f, Seq("txtBiuOpto3_", 1, 4))
        txtBIU4Opto = Pick(Of TextBox)(f, Seq("txtBiuOpto4_", 1, 4))
        txtBIU9Opto = Pick(Of TextBox)(f, Seq("txtBiuOpto9_", 1, 4))
        txtBIU10Opto = Pick(Of TextBox)(f, Seq("txtBiuOpto10_", 1, 4))
        txtBIU11Opto = Pick(Of TextBox)(f, Seq("txtBiuOpto11_", 1, 4))
        txtBIU12Opto = Pick(Of TextBox)(f, Seq("txtBiuOpto12_", 1, 4))
        ' Sixteen combo boxes per BIU, from suffix 1 at index 0.
        cmbBIU9Misc = Pick(Of ComboBox)(f, Seq("cmbFlt9_", 1, 16))
        cmbBIU10Misc = Pick(Of ComboBox)(f, Seq("cmbFlt10_", 1, 16))
        cmbBIU11Misc = Pick(Of ComboBox)(f, Seq("cmbFlt11_", 1, 16))
        cmbBIU12Misc = Pick(Of ComboBox)(f, Seq("cmbFlt12_", 1, 16))
    End Sub

    ''' <summary>
    ''' Fills the FrmCMU control arrays from the controls of f. Call it whenever FrmCMU is built.
    ''' </summary>
    Public Sub InitFrmCmuArrays(ByVal f As FrmCMU)
        ' The control names match FrmMain's signal pictures, but they are looked up on FrmCMU and
        ' kept in separate arrays. Rebuilding the form and calling this again points the arrays at
        ' the new instance.
        CmuSignalOn = Pick(Of PictureBox)(f, Ryg("picSignalOn", "R", "Y", "G", 32))
        CmuSignalOff = Pick(Of PictureBox)(f, Ryg("picSignalOff", "R", "Y", "G", 32))
        lblCmuChannel = Pick(Of Label)(f, Seq("lblCh", 1, 32))
    End Sub

    ''' <summary>
    ''' The WithEvents controls or shapes of form f with the given names, in order (names ignore
    ''' case); Nothing where the form has no such member.
    ''' </summary>
    Private Function Pick(Of T As Class)(ByVal f As Object, ByVal ParamArray parts() As List(Of String)) As T()
        ' IgnoreCase lets a name differ in case from the designer's. Instance with Public and
        ' NonPublic reaches the properties that back WithEvents fields, so a control declared
        ' without WithEvents would not be found.
        Const flags As BindingFlags = BindingFlags.Instance Or BindingFlags.Public Or BindingFlags.NonPublic Or BindingFlags.IgnoreCase
        Dim items As New List(Of T)
        For Each part As List(Of String) In parts
            For Each name As String In part
                ' A name that matches two properties differing only by case would make GetProperty
                ' throw AmbiguousMatchException.
                Dim p As PropertyInfo = f.GetType().GetProperty(name, flags)
                ' Adding Nothing for a missing name keeps every later control at its planned
                ' index. A property holding a different type makes DirectCast throw
                ' InvalidCastException.
                items.Add(If(p Is Nothing, Nothing, DirectCast(p.GetValue(f, Nothing), T)))
            Next
        Next
        ' The array length always equals the total number of names passed in.
        Return items.ToArray()
    End Function

    ''' <summary>prefix &amp; first … prefix &amp; last.</summary>
    Private Function Seq(ByVal prefix As String, ByVal first As Integer, ByVal last As Integer) As List(Of String)
        Dim names As New List(Of String)
        ' If last is below first the list is empty and Pick returns a zero-length array.
        For n As Integer = first To last
            ' The number is appended as plain decimal text with no padding, so prefix chkSIU1_ and
            ' n = 5 give chkSIU1_5.
            names.Add(prefix & n)
        Next
        Return names
    End Function

    ''' <summary>Channel by channel, red, yellow, green: prefix &amp; r &amp; 1, prefix &amp; y &amp; 1, prefix &amp; g &amp; 1, prefix &amp; r &amp; 2 …</summary>
    Private Function Ryg(ByVal prefix As String, ByVal r As String, ByVal y As String, ByVal g As String, ByVal channels As Integer) As List(Of String)
        Dim names As New List(Of String)
        ' Three names per channel put channel c, colour k (0 red, 1 yellow, 2 green) at index
        ' 3(c-1)+k.
        For c As Integer = 1 To channels
            names.Add(prefix & r & c)
            names.Add(prefix & y & c)
            names.Add(prefix & g & c)
        Next
        Return names
    End Function

    ''' <summary>prefix &amp; each of the first count IO numbers of io.</summary>
    Private Function Ios(ByVal prefix As String, ByVal io() As Integer, ByVal count As Integer) As List(Of String)
        Dim names As New List(Of String)
        ' A count larger than the length of io throws IndexOutOfRangeException.
        For i As Integer = 0 To count - 1
            names.Add(prefix & io(i))
        Next
        Return names
    End Function

    ''' <summary>
    ''' A BIU misc set: BIU1 and BIU2 hold IO 10-24 then inputs 1-8; the others hold outputs 1-15,
    ''' IO 1-24 and inputs 1-8 (BIU9-12 have no check box after IO 16).
    ''' </summary>
    Private Function BiuMisc(ByVal prefix As String, ByVal biu As Integer) As List(Of String)()
        ' Any biu of 2 or less takes the two-part layout: 15 IO names plus 8 inputs.
        If biu <= 2 Then
            Return {Seq(prefix & "IO" & biu & "_", 10, 24), Seq(prefix & "I" & biu & "_", 1, 8)}
        End If
        ' Outputs, IO and inputs give 15 + 24 + 8 = 47 names, all with the same prefix and the BIU
        ' number before the underscore.
        Return {Seq(prefix & "O" & biu & "_", 1, 15), Seq(prefix & "IO" & biu & "_", 1, 24), Seq(prefix & "I" & biu & "_", 1, 8)}
    End Function

End Module
