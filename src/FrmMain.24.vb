Option Strict Off
Option Explicit On

Imports System.Reflection
Imports Microsoft.VisualBasic.PowerPacks

Partial Public Class FrmMain
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Puts the As New controls of T&amp;F BIU 2-4, DET BIU 9-12 and channels 9-16 (FrmMain.vb) on
    ''' the form, laid out as the designer lays out T&amp;F BIU 1: panel under its caption label,
    ''' group box in the panel, each point's text box, check box or fault combo and lamp in point
    ''' order, the Hide button. FrmMain_Load calls it before it restores the panel positions.
    ''' </summary>
    Private Sub LayoutBius()
        Dim chLeft() As Integer = {10, 112, 213, 314, 415, 516, 617, 719}   ' grpTfChann1-8
        Dim k As Integer = 0

        ' T&F BIU 2 as unit 1: channels 9-16, Misc IO (IO 10-24, I 1-8, five rows) and the opto row.
        Dim grp As GroupBox = BiuMember("grpTfbiu2")
        Dim misc As GroupBox = BiuMember("grpTfMiscIO2")
        Dim shapes As ShapeContainer = BiuMember("ShapeContainer150a")
        Dim opto As ShapeContainer = BiuMember("ShapeContainer151a")
        BiuPanel(lblTfBiu2, BiuMember("pnlTfBiu2"), grp, 285)
        For c As Integer = 9 To 16
            TfChannel(grp, c, chLeft(c - 9))
        Next
        misc.Text = "Misc IO"
        misc.SetBounds(10, 130, 799, 118)
        grp.Controls.Add(misc)
        For n As Integer = 10 To 24
            BiuPoint(misc, shapes, "BiuIO2_" & n, "IO " & n, "", 5 + (k \ 5) * 160, 15 + (k Mod 5) * 19, 133)
            k += 1
        Next
        For n As Integer = 1 To 8
            BiuPoint(misc, shapes, "BiuI2_" & n, "I " & n, "", 5 + (k \ 5) * 160, 15 + (k Mod 5) * 19, 133)
            k += 1
        Next
        For n As Integer = 1 To 4
            BiuPoint(grp, opto, "BiuOpto2_" & n, "Opto " & n, "", 15 + (n - 1) * 160, 256, 143)
        Next
        BiuButtons(grp, 2)
        BiuLamps(misc, shapes)
        BiuLamps(grp, opto)

        ' The others by their unit number and the letter of their ShapeContainer5x.
        BiuUnit(3, "a")
        BiuUnit(4, "b")
        BiuUnit(9, "d")
        BiuUnit(10, "e")
        BiuUnit(11, "f")
        BiuUnit(12, "g")
    End Sub

    ''' <summary>
    ''' A unit of sixty points (O 1-15, IO 1-24, I 1-8, Opto 1-4, NotUsed 1-9) in five columns of
    ''' twelve. DET BIU IO 17-24 and I 1-8 have fault combos 1-8 and 9-16 in place of check boxes.
    ''' </summary>
    Private Sub BiuUnit(ByVal u As Integer, ByVal shapesLetter As String)
        Dim det As Boolean = u >= 9
        Dim grp As GroupBox = BiuMember(If(det, "grpBIU", "grpTfBiu") & u)
        Dim shapes As ShapeContainer = BiuMember("ShapeContainer5" & shapesLetter)
        Dim pts As New List(Of String())   ' name, label, fault combo
        For n As Integer = 1 To 15
            pts.Add({"BiuO" & u & "_" & n, "O " & n, ""})
        Next
        For n As Integer = 1 To 24
            pts.Add({"BiuIO" & u & "_" & n, "IO " & n, If(n > 16, "cmbFlt" & u & "_" & (n - 16), "")})
        Next
        For n As Integer = 1 To 8
            pts.Add({"BiuI" & u & "_" & n, "I " & n, "cmbFlt" & u & "_" & (n + 8)})
        Next
        For n As Integer = 1 To 4
            pts.Add({"BiuOpto" & u & "_" & n, "Opto " & n, ""})
        Next
        For n As Integer = 1 To 9
            pts.Add({"NotUsed" & u & "_" & n, "NU " & n, ""})
        Next

        BiuPanel(BiuMember(If(det, "lblDetBiu", "lblTfBiu") & u), BiuMember(If(det, "pnlDetBiu", "pnlTfBiu") & u), grp, 300)
        For k As Integer = 0 To pts.Count - 1
            BiuPoint(grp, shapes, pts(k)(0), pts(k)(1), pts(k)(2), 5 + (k \ 12) * 170, 16 + (k Mod 12) * 21, 143)
        Next
        BiuButtons(grp, u)
        BiuLamps(grp, shapes)
    End Sub

    ''' <summary>The panel (as wide as its label) on the form and the group box in it, as pnlTfBiu1.</summary>
    Private Sub BiuPanel(ByVal lbl As Label, ByVal pnl As Panel, ByVal grp As GroupBox, ByVal grpHeight As Integer)
        grp.BackColor = SystemColors.ControlDark
        grp.SetBounds(5, 5, lbl.Width - 12, grpHeight)
        pnl.BackColor = SystemColors.ControlDark
        pnl.BorderStyle = BorderStyle.FixedSingle
        pnl.Size = New Size(lbl.Width, grpHeight + 10)
        pnl.Controls.Add(grp)
        Controls.Add(pnl)
    End Sub

    ''' <summary>
    ''' One point of grp, e.g. name "BiuIO2_10": text box at (x, y), then its check box (or, where
    ''' the unit has none, the fault combo cmbName) and its lamp in shapes, lampDx right of x. A
    ''' point without a check box shows its label in the text box; a NotUsed point says so.
    ''' </summary>
    Private Sub BiuPoint(ByVal grp As GroupBox, ByVal shapes As ShapeContainer, ByVal name As String, ByVal label As String,
                         ByVal cmbName As String, ByVal x As Integer, ByVal y As Integer, ByVal lampDx As Integer)
        Dim txt As TextBox = BiuMember("txt" & name)
        Dim chk As CheckBox = BiuMember("chk" & name)
        Dim shp As OvalShape = BiuMember("shp" & name)

        txt.BackColor = SystemColors.ControlDark
        txt.MaxLength = 10
        txt.Multiline = True
        txt.SetBounds(x, y, 70, 17)
        grp.Controls.Add(txt)
        If chk IsNot Nothing Then
            chk.AutoSize = True
            chk.MinimumSize = New Size(52, 17)
            chk.RightToLeft = RightToLeft.Yes
            chk.Text = label
            chk.TextAlign = ContentAlignment.MiddleRight
            chk.Location = New Point(x + 73, y + 2)
            grp.Controls.Add(chk)
        ElseIf cmbName <> "" Then
            ' Item i is SimAnalogChanges value i, as BIU9InputsToFrame reads SelectedIndex; 0 = no fault.
            Dim cmb As ComboBox = BiuMember(cmbName)
            cmb.DropDownStyle = ComboBoxStyle.DropDownList
            cmb.Items.AddRange([Enum].GetNames(GetType(SimAnalogChanges)))
            cmb.DropDownWidth = 100
            cmb.SetBounds(x + 73, y - 2, 66, 21)
            grp.Controls.Add(cmb)
            cmb.SelectedIndex = 0
            txt.Text = label
        End If
        If name.StartsWith("NotUsed") Then txt.Text = "Not Used"
        shp.FillColor = Color.Blue
        shp.Size = New Size(15, 15)
        shp.Location = New Point(x + lampDx - 3, y + 1 - 16)   ' container at (3, 16)
        shapes.Shapes.Add(shp)
    End Sub

    ''' <summary>Hide (and, on DET BIUs, Clear Faults) at the bottom right of grp, as btnHideBiu1.</summary>
    Private Sub BiuButtons(ByVal grp As GroupBox, ByVal u As Integer)
        Dim btnHide As Button = BiuMember("btnHideBiu" & u)
        Dim btnClear As Button = BiuMember("btnClearFaults" & u)
        btnHide.Text = "Hide"
        btnHide.UseVisualStyleBackColor = True
        btnHide.SetBounds(grp.Width - 64, grp.Height - 30, 55, 23)
        grp.Controls.Add(btnHide)
        If btnClear IsNot Nothing Then
            btnClear.Text = "Clear Faults"
            btnClear.UseVisualStyleBackColor = True
            btnClear.SetBounds(grp.Width - 154, grp.Height - 30, 85, 23)
            grp.Controls.Add(btnClear)
        End If
    End Sub

    ''' <summary>The lamp container over grp's client area, added last so it lies behind the controls.</summary>
    Private Sub BiuLamps(ByVal grp As GroupBox, ByVal shapes As ShapeContainer)
        shapes.Margin = New Padding(0)
        shapes.SetBounds(3, 16, grp.Width - 6, grp.Height - 19)
        grp.Controls.Add(shapes)
    End Sub

    ''' <summary>
    ''' T&amp;F channel c (9-16) as grpTfChann1: name box, and per colour its output label, override
    ''' box and the off ball above the lit one. BIU 2's outputs are O 1-15 then IO 1-9.
    ''' </summary>
    Private Sub TfChannel(ByVal grp As GroupBox, ByVal c As Integer, ByVal x As Integer)
        Dim colour() As String = {"R", "Y", "G"}
        Dim box() As String = {"Red", "Yel", "Grn"}
        Dim lit() As Image = {My.Resources.Resources.RedBallsm, My.Resources.Resources.YellowBallsm, My.Resources.Resources.GreenBallsm}
        Dim ch As GroupBox = BiuMember("grpTfChann" & c)
        Dim txt As TextBox = BiuMember("txtTfCh" & c)

        ch.BackColor = SystemColors.ControlDark
        ch.ContextMenuStrip = ContextMenuStripSignals
        ch.Text = "Channel " & c
        ch.SetBounds(x, 20, 90, 110)
        txt.BackColor = SystemColors.ControlDark
        txt.MaxLength = 10
        txt.Multiline = True
        txt.Text = "<Name>"
        txt.TextAlign = HorizontalAlignment.Center
        txt.SetBounds(10, 15, 70, 20)
        ch.Controls.Add(txt)
        For i As Integer = 0 To 2
            Dim lbl As Label = BiuMember("lblTf" & colour(i) & c)
            Dim chk As CheckBox = BiuMember("chkTf" & box(i) & c)
            Dim picOff As PictureBox = BiuMember("picTfSignalOff" & colour(i) & c)
            Dim picOn As PictureBox = BiuMember("picTfSignalOn" & colour(i) & c)
            Dim p As Integer = 3 * (c - 9) + i + 1
            lbl.AutoSize = True
            lbl.Text = If(p <= 15, "O " & p, "IO " & (p - 15))
            lbl.Location = New Point(5, 43 + 23 * i)
            chk.AutoSize = True
            chk.RightToLeft = RightToLeft.Yes
            chk.Location = New Point(42, 43 + 23 * i)
            picOff.Image = My.Resources.Resources.BallOffsm
            picOn.Image = lit(i)
            picOff.SetBounds(63, 39 + 23 * i, 20, 20)
            picOn.SetBounds(63, 39 + 23 * i, 20, 20)
            ch.Controls.AddRange(New Control() {lbl, chk, picOff, picOn})
        Next
        grp.Controls.Add(ch)
    End Sub

    ''' <summary>
    ''' The FrmMain control or lamp of that name (case ignored, as chkbiuIO2_10 is declared), named
    ''' as declared, or Nothing where FrmMain has none (e.g. chkBiuI9_1).
    ''' </summary>
    Private Function BiuMember(ByVal name As String) As Object
        Dim p As PropertyInfo = GetType(FrmMain).GetProperty(name, BindingFlags.Instance Or BindingFlags.Public Or BindingFlags.NonPublic Or BindingFlags.IgnoreCase)
        If p Is Nothing Then Return Nothing
        Dim m As Object = p.GetValue(Me, Nothing)
        m.Name = p.Name
        Return m
    End Function

End Class
