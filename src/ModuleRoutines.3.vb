' Sizes the SIU output areas of the main form for the current cabinet model, and keeps the
' indicator shapes in step with their checkboxes. SetOuputDeviceView picks widths, positions and
' visible misc entries from the device, a format flag and the module-level CabinetModel. Each
' CheckedChanged routine takes an index from its caller and copies one checkbox's state onto the
' shape at the same index of a paired control array. It either switches the shape's fill between
' solid and transparent or shows and hides a "signal off" shape. Because the index goes straight
' into several arrays, every array in a pair must be at least as long as the checkbox array.
Option Strict Off
Option Explicit On

Imports Microsoft.VisualBasic.PowerPacks
Imports System.IO.Ports
Imports System.Management
Imports VB = Microsoft.VisualBasic

Partial Module ModuleRoutines

#Region "Output Device View"

    'SWITCH OUTPUT DEVICE VIEW
    Public Sub SetOuputDeviceView(ByVal SiuDevice As ModuleGlobals.SiuDevice, ByVal SiuFormat As Boolean)

        ' Loop counter reused by every loop that hides or shows misc entries 0 to 7 below.
        Dim LoopCnt As Integer = 0

        ' Without the format flag the misc group is left out of the width, so the group, panel and
        ' label shrink to the base channel area.
        If SiuFormat = False Then
            Select Case SiuDevice
                Case ModuleGlobals.SiuDevice.SiuOutput1
                    With FrmMain
                        ' LA337, TEES332_Aux, C25 and CX17 get the narrower 680 base width here;
                        ' every other model gets 775.
                        Select Case CabinetModel
                            Case CabinetType.LA337, CabinetType.TEES332_Aux
                                .grpOutputSIU1.Width = 680
                            Case CabinetType.C25, CabinetType.CX17
                                .grpOutputSIU1.Width = 680
                            Case Else : .grpOutputSIU1.Width = 775
                        End Select
                        ' The order matters: the panel is sized from the group (10 wider) and the
                        ' label from the panel, so setting the group width later would leave the
                        ' panel and label stale.
                        .pnlOutputSIU1.Width = .grpOutputSIU1.Width + 10
                        .lblOutputSiu1.Width = .pnlOutputSIU1.Width
                        .grpMiscIO1.Visible = False
                    End With
                ' Only widths change for output 2 in this branch; unlike output 1, grpMiscIO2
                ' keeps whatever visibility it already had.
                Case ModuleGlobals.SiuDevice.SiuOutput2
                    With FrmMain
                        .grpOutputSIU2.Width = 775
                        .pnlOutputSIU2.Width = .grpOutputSIU2.Width + 10
                        .lblOutputSiu2.Width = .pnlOutputSIU2.Width
                    End With
            End Select
        Else
            ' With the format flag the misc group is placed just right of the channel area, and
            ' the outer group grows by the misc group's width plus a 10 px margin.
            Select Case SiuDevice
                Case ModuleGlobals.SiuDevice.SiuOutput1
                    Select Case CabinetModel
                        Case CabinetType.LA332, CabinetType.LA332_Aux, CabinetType.TEES332
                            With FrmMain
                                ' Example: with grpMiscIO1.Width 100 the group becomes 680 + 100 +
                                ' 10 = 790, the panel 800 and the label 800.
                                .grpOutputSIU1.Width = 680 + .grpMiscIO1.Width + 10
                                .pnlOutputSIU1.Width = .grpOutputSIU1.Width + 10
                                .lblOutputSiu1.Width = .pnlOutputSIU1.Width
                                ' Left 680 puts the misc group at the end of the 680 base area,
                                ' inside the extra width added above.
                                .grpMiscIO1.Left = 680
                                .grpMiscIO1.Height = 226
                                .grpMiscIO1.Visible = True

                                ' For these models only entries 8, 9 and 10 are used, so the first
                                ' eight are hidden before those three are laid out.
                                For LoopCnt = 0 To 7
                                    txtSIU1OutMisc(LoopCnt).Visible = False
                                    chkSIU1OutMisc(LoopCnt).Visible = False
                                    Siu1OutMiscLed(LoopCnt).Visible = False
                                Next

                                ' Entry 9 goes in the top row. Each row sets the label at Top, the
                                ' checkbox 2 px lower and the LED 15 px higher, and rows are
                                ' spaced 19 px apart (15, 34, 53).
                                txtSIU1OutMisc(9).Visible = True
                                chkSIU1OutMisc(9).Visible = True
                                Siu1OutMiscLed(9).Visible = True
                                txtSIU1OutMisc(9).Text = "DET Reset"
                                txtSIU1OutMisc(9).Top = 15
                                chkSIU1OutMisc(9).Top = 17
                                Siu1OutMiscLed(9).Top = 0


                                ' Entry 10 takes the second row: label 34, checkbox 36, LED 19.
                                txtSIU1OutMisc(10).Visible = True
                                chkSIU1OutMisc(10).Visible = True
                                Siu1OutMiscLed(10).Visible = True
                                txtSIU1OutMisc(10).Text = "WDT"
                                txtSIU1OutMisc(10).Top = 34
                                chkSIU1OutMisc(10).Top = 36
                                Siu1OutMiscLed(10).Top = 19

                                ' Entry 8 goes in the third row, below 10, so the on-screen order
                                ' is 9, 10, 8 and not index order.
                                txtSIU1OutMisc(8).Visible = True
                                chkSIU1OutMisc(8).Visible = True
                                Siu1OutMiscLed(8).Visible = True
                                txtSIU1OutMisc(8).Text = "CMU Reset"
                                txtSIU1OutMisc(8).Top = 53
                                chkSIU1OutMisc(8).Top = 55
                                Siu1OutMiscLed(8).Top = 38

                            End With

                        ' TEES332_Aux loses one channel column. The base width drops by
                        ' grpChannel(8).Width, the margin is 5 instead of 10, and the misc group
                        ' starts at 585.
                        Case CabinetType.TEES332_Aux
                            With FrmMain

                                ' Example: with grpChannel(8).Width 95 and grpMiscIO1.Width 100
                                ' the group is 680 - 95 + 100 + 5 = 690 wide.
                                .grpOutputSIU1.Width = 680 - grpChannel(8).Width + .grpMiscIO1.Width + 5
                                .pnlOutputSIU1.Width = .grpOutputSIU1.Width + 10
                                .lblOutputSiu1.Width = .pnlOutputSIU1.Width
                                .grpMiscIO1.Left = 585
                                .grpMiscIO1.Height = 226
                                .grpMiscIO1.Visible = True

                                ' Hides the same first eight entries as the LA332 branch before
                                ' reusing the three-row layout.
                                For LoopCnt = 0 To 7
                                    txtSIU1OutMisc(LoopCnt).Visible = False
                                    chkSIU1OutMisc(LoopCnt).Visible = False
                                    Siu1OutMiscLed(LoopCnt).Visible = False
                                Next

                                ' Same three rows as above (9, 10, then 8) at identical offsets,
                                ' since the misc group's own coordinates are unaffected by its new
                                ' Left.
                                txtSIU1OutMisc(9).Visible = True
                                chkSIU1OutMisc(9).Visible = True
                                Siu1OutMiscLed(9).Visible = True
                                txtSIU1OutMisc(9).Text = "DET Reset"
                                txtSIU1OutMisc(9).Top = 15
                                chkSIU1OutMisc(9).Top = 17
                                Siu1OutMiscLed(9).Top = 0


                                ' Second row for entry 10, matching the other models.
                                txtSIU1OutMisc(10).Visible = True
                                chkSIU1OutMisc(10).Visible = True
                                Siu1OutMiscLed(10).Visible = True
                                txtSIU1OutMisc(10).Text = "WDT"
                                txtSIU1OutMisc(10).Top = 34
                                chkSIU1OutMisc(10).Top = 36
                                Siu1OutMiscLed(10).Top = 19

                                ' Third row for entry 8, matching the other models.
                                txtSIU1OutMisc(8).Visible = True
                                chkSIU1OutMisc(8).Visible = True
                                Siu1OutMiscLed(8).Visible = True
                                txtSIU1OutMisc(8).Text = "CMU Reset"
                                txtSIU1OutMisc(8).Top = 53
                                chkSIU1OutMisc(8).Top = 55
                                Siu1OutMiscLed(8).Top = 38

                            End With

                        ' LA337 uses the 680 layout but a 110 px tall misc group instead of 226,
                        ' enough for the three rows whose LEDs start at 0, 19 and 38.
                        Case CabinetType.LA337

                            With FrmMain
                                .grpOutputSIU1.Width = 680 + .grpMiscIO1.Width + 10
                                .pnlOutputSIU1.Width = .grpOutputSIU1.Width + 10
                                .lblOutputSiu1.Width = .pnlOutputSIU1.Width
                                .grpMiscIO1.Left = 680


                                ' Height is the only difference from the LA332 layout; the three
                                ' rows are placed exactly as there.
                                .grpMiscIO1.Height = 110

                                .grpMiscIO1.Visible = True

                                For LoopCnt = 0 To 7
                                    txtSIU1OutMisc(LoopCnt).Visible = False
                                    chkSIU1OutMisc(LoopCnt).Visible = False
                                    Siu1OutMiscLed(LoopCnt).Visible = False
                                Next

                                ' First row for entry 9, as in the other three-row layouts.
                                txtSIU1OutMisc(9).Visible = True
                                chkSIU1OutMisc(9).Visible = True
                                Siu1OutMiscLed(9).Visible = True
                                txtSIU1OutMisc(9).Text = "DET Reset"
                                txtSIU1OutMisc(9).Top = 15
                                chkSIU1OutMisc(9).Top = 17
                                Siu1OutMiscLed(9).Top = 0


                                ' Second row for entry 10.
                                txtSIU1OutMisc(10).Visible = True
                                chkSIU1OutMisc(10).Visible = True
                                Siu1OutMiscLed(10).Visible = True
                                txtSIU1OutMisc(10).Text = "WDT"
                                txtSIU1OutMisc(10).Top = 34
                                chkSIU1OutMisc(10).Top = 36
                                Siu1OutMiscLed(10).Top = 19

                                ' Third row for entry 8.
                                txtSIU1OutMisc(8).Visible = True
                                chkSIU1OutMisc(8).Visible = True
                                Siu1OutMiscLed(8).Visible = True
                                txtSIU1OutMisc(8).Text = "CMU Reset"
                                txtSIU1OutMisc(8).Top = 53
                                chkSIU1OutMisc(8).Top = 55
                                Siu1OutMiscLed(8).Top = 38
                            End With
                        ' All other models use the 775 base width with the misc group at 775 and
                        ' show entries 0 to 6.
                        Case Else
                            With FrmMain
                                ' Example: with grpMiscIO1.Width 100 this gives 775 + 100 + 10 =
                                ' 885, a panel of 895 and a label of 895.
                                .grpOutputSIU1.Width = 775 + .grpMiscIO1.Width + 10
                                .pnlOutputSIU1.Width = .grpOutputSIU1.Width + 10
                                .lblOutputSiu1.Width = .pnlOutputSIU1.Width
                                .grpMiscIO1.Left = 775
                                .grpMiscIO1.Height = 226
                                .grpMiscIO1.Visible = True

                                ' Text and Top are not reset in this branch, so any values an
                                ' earlier call wrote for entries 8 to 10 remain; entries 9 and 10
                                ' also keep their previous visibility.
                                For LoopCnt = 0 To 7
                                    txtSIU1OutMisc(LoopCnt).Visible = True
                                    chkSIU1OutMisc(LoopCnt).Visible = True
                                    Siu1OutMiscLed(LoopCnt).Visible = True
                                Next
                                ' Entries 7 and 8 are hidden after the loop shows 0 to 7, so only
                                ' 0 to 6 remain visible from that range.
                                txtSIU1OutMisc(7).Visible = False
                                chkSIU1OutMisc(7).Visible = False
                                Siu1OutMiscLed(7).Visible = False
                                txtSIU1OutMisc(8).Visible = False
                                chkSIU1OutMisc(8).Visible = False
                                Siu1OutMiscLed(8).Visible = False

                            End With
                    End Select

                ' Output 2 always uses the 775 base width plus its own misc group; grpMiscIO2's
                ' position and entries are not changed here.
                Case ModuleGlobals.SiuDevice.SiuOutput2
                    With FrmMain
                        .grpOutputSIU2.Width = 775 + .grpMiscIO2.Width + 10
                        .pnlOutputSIU2.Width = .grpOutputSIU2.Width + 10
                        .lblOutputSiu2.Width = .pnlOutputSIU2.Width
                        .grpMiscIO2.Visible = True
                    End With
            End Select
        End If

    End Sub

#End Region

#Region "SIU Output Click"
    'SIU3 output opto channel click
    Public Sub ChkSIU3OutOpto_CheckedChanged(ByVal cIndex As Integer)

        ' Checked fills the LED solid and unchecked makes it transparent. The same index is used
        ' for both arrays, so cIndex must be valid for chkSIU3OutOpto and SIU3OutOptoled.
        If chkSIU3OutOpto(cIndex).Checked = True Then
            SIU3OutOptoled(cIndex).FillStyle = FillStyle.Solid
        Else
            SIU3OutOptoled(cIndex).FillStyle = FillStyle.Transparent
        End If

    End Sub

    'SIU1 output opto channel click
    Public Sub ChkSIU1OutOpto_CheckedChanged(ByVal cIndex As Integer)

        ' Same checkbox-to-LED mirroring as SIU3 opto, using the SIU1 opto arrays.
        If chkSIU1OutOpto(cIndex).Checked = True Then
            SIU1OutOptoled(cIndex).FillStyle = FillStyle.Solid
        Else
            SIU1OutOptoled(cIndex).FillStyle = FillStyle.Transparent
        End If

    End Sub

    'SIU2 output opto channel click
    Public Sub ChkSIU2OutOpto_CheckedChanged(ByVal cIndex As Integer)

        ' SIU2 opto uses its own arrays, so toggling it leaves the SIU1 and SIU3 LEDs unchanged.
        If chkSIU2OutOpto(cIndex).Checked = True Then
            SIU2OutOptoled(cIndex).FillStyle = FillStyle.Solid
        Else
            SIU2OutOptoled(cIndex).FillStyle = FillStyle.Transparent
        End If

    End Sub

    'SIU1 output Misc channel click
    Public Sub ChkSIU1Out_CheckedChanged(ByVal cIndex As Integer)

        ' Misc outputs use the same index space as the misc entries laid out in
        ' SetOuputDeviceView, such as 8 for CMU Reset and 9 for DET Reset; hiding an entry there
        ' does not stop this handler from updating its LED.
        If chkSIU1OutMisc(cIndex).Checked = True Then
            Siu1OutMiscLed(cIndex).FillStyle = FillStyle.Solid
        Else
            Siu1OutMiscLed(cIndex).FillStyle = FillStyle.Transparent
        End If

    End Sub

    'SIU2 output Misc channel click
    Public Sub ChkSIU2Out_CheckedChanged(ByVal cIndex As Integer)

        ' SIU2 misc mirroring; both SIU2 misc arrays must cover every index the caller passes.
        If chkSIU2OutMisc(cIndex).Checked = True Then
            Siu2OutMiscLed(cIndex).FillStyle = FillStyle.Solid
        Else
            Siu2OutMiscLed(cIndex).FillStyle = FillStyle.Transparent
        End If

    End Sub

    'SIU3 output Misc channel click
    Public Sub ChkSIU3Out_CheckedChanged(ByVal cIndex As Integer)

        ' SIU3 misc mirroring, with the same solid and transparent fills as the other misc
        ' handlers.
        If chkSIU3OutMisc(cIndex).Checked = True Then
            Siu3OutMiscLed(cIndex).FillStyle = FillStyle.Solid
        Else
            Siu3OutMiscLed(cIndex).FillStyle = FillStyle.Transparent
        End If

    End Sub
#End Region

#Region "BIU Input Click"
    'SIU 1 ch click
    Public Sub ChkSIU1_CheckedChanged(ByVal cIndex As Integer)

        ' One checkbox drives two shapes, so the SIU1 and Det1 LED arrays must both reach every
        ' index of chkSIU1.
        If chkSIU1(cIndex).Checked = True Then
            SIU1led(cIndex).FillStyle = FillStyle.Solid
            Det1led(cIndex).FillStyle = FillStyle.Solid            'following is to make DET1 to follow SIU1 status
        Else
            SIU1led(cIndex).FillStyle = FillStyle.Transparent
            Det1led(cIndex).FillStyle = FillStyle.Transparent            'following is to make DET1 to follow SIU1 status
        End If

    End Sub

#End Region

#Region "Input/Output Channel Click"

    'BIU1 Misc Control Click
    Public Sub ChkBIU1_CheckedChanged(ByVal cIndex As Integer)

        ' BIU1 misc shapes follow the checkbox read through Module_ControlArray1; later BIU units
        ' read their checkbox arrays by unqualified name.
        If Module_ControlArray1.chkBIU1Misc(cIndex).Checked = True Then
            shpBIU1Misc(cIndex).FillStyle = FillStyle.Solid
        Else
            shpBIU1Misc(cIndex).FillStyle = FillStyle.Transparent
        End If

    End Sub

    'BIU2 Misc Control Click
    Public Sub ChkBIU2_CheckedChanged(ByVal cIndex As Integer)

        ' BIU2 misc, with the same fill rule as BIU1.
        If Module_ControlArray1.chkBIU2Misc(cIndex).Checked = True Then
            shpBIU2Misc(cIndex).FillStyle = FillStyle.Solid
        Else
            shpBIU2Misc(cIndex).FillStyle = FillStyle.Transparent
        End If

    End Sub

    'BIU3 Misc Control Click
    Public Sub ChkBIU3_CheckedChanged(ByVal cIndex As Integer)

        ' BIU3 misc, with the same fill rule as BIU1.
        If Module_ControlArray1.chkBIU3Misc(cIndex).Checked = True Then
            shpBIU3Misc(cIndex).FillStyle = FillStyle.Solid
        Else
            shpBIU3Misc(cIndex).FillStyle = FillStyle.Transparent
        End If

    End Sub

    'BIU4 Misc Control Click
    Public Sub ChkBIU4_CheckedChanged(ByVal cIndex As Integer)

        ' BIU4 misc; from here on the checkbox arrays are referenced without the
        ' Module_ControlArray1 prefix.
        If chkBIU4Misc(cIndex).Checked = True Then
            shpBIU4Misc(cIndex).FillStyle = FillStyle.Solid
        Else
            shpBIU4Misc(cIndex).FillStyle = FillStyle.Transparent
        End If

    End Sub

    'BIU9 Misc Control Click
    Public Sub ChkBIU9_CheckedChanged(ByVal cIndex As Integer)

        ' BIU9 misc mirroring.
        If chkBIU9Misc(cIndex).Checked = True Then
            shpBIU9Misc(cIndex).FillStyle = FillStyle.Solid
        Else
            shpBIU9Misc(cIndex).FillStyle = FillStyle.Transparent
        End If

    End Sub

    'BIU10 Misc Control Click
    Public Sub ChkBIU10_CheckedChanged(ByVal cIndex As Integer)

        ' BIU10 misc mirroring.
        If chkBIU10Misc(cIndex).Checked = True Then
            shpBIU10Misc(cIndex).FillStyle = FillStyle.Solid
        Else
            shpBIU10Misc(cIndex).FillStyle = FillStyle.Transparent
        End If

    End Sub

    'BIU11 Misc Control Click
    Public Sub ChkBIU11_CheckedChanged(ByVal cIndex As Integer)

        ' BIU11 misc mirroring.
        If chkBIU11Misc(cIndex).Checked = True Then
            shpBIU11Misc(cIndex).FillStyle = FillStyle.Solid
        Else
            shpBIU11Misc(cIndex).FillStyle = FillStyle.Transparent
        End If

    End Sub

    'BIU12 Misc Control Click
    Public Sub ChkBIU12_CheckedChanged(ByVal cIndex As Integer)

        ' BIU12 misc mirroring.
        If chkBIU12Misc(cIndex).Checked = True Then
            shpBIU12Misc(cIndex).FillStyle = FillStyle.Solid
        Else
            shpBIU12Misc(cIndex).FillStyle = FillStyle.Transparent
        End If

    End Sub

#End Region

    'MCB-2178 BIU Channel Group Box
    Public Sub ChkBiuCh_CheckedChanged(ByVal cIndex As Integer)

        ' The logic is inverted here: checking a channel hides its TfSignalOff shape, and
        ' unchecking shows it, instead of changing a fill style.
        If chkTfBiuCh(cIndex).Checked = True Then
            TfSignalOff(cIndex).Visible = False
        Else
            TfSignalOff(cIndex).Visible = True
        End If
    End Sub

    'BIU Opto Click
    Public Sub ChkBiu1OutOpto_CheckedChanged(ByVal cIndex As Integer)

        ' BIU opto shapes use the solid and transparent fill rule of the misc handlers, on
        ' separate Opto arrays.
        If chkBIU1Opto(cIndex).Checked = True Then
            shpBIU1Opto(cIndex).FillStyle = FillStyle.Solid
        Else
            shpBIU1Opto(cIndex).FillStyle = FillStyle.Transparent
        End If

    End Sub

    ''' <summary>
    ''' Each numbered BIU opto handler reads only its own checkbox and shape arrays, so one unit's
    ''' indicators never change another's.
    ''' </summary>
    Public Sub ChkBiu2OutOpto_CheckedChanged(ByVal cIndex As Integer)

        If chkBIU2Opto(cIndex).Checked = True Then
            shpBIU2Opto(cIndex).FillStyle = FillStyle.Solid
        Else
            shpBIU2Opto(cIndex).FillStyle = FillStyle.Transparent
        End If

    End Sub

    ''' <summary>
    ''' BIU3 opto mirroring.
    ''' </summary>
    Public Sub ChkBiu3OutOpto_CheckedChanged(ByVal cIndex As Integer)

        If chkBIU3Opto(cIndex).Checked = True Then
            shpBIU3Opto(cIndex).FillStyle = FillStyle.Solid
        Else
            shpBIU3Opto(cIndex).FillStyle = FillStyle.Transparent
        End If

    End Sub

    ''' <summary>
    ''' BIU4 opto mirroring.
    ''' </summary>
    Public Sub ChkBiu4OutOpto_CheckedChanged(ByVal cIndex As Integer)

        If chkBIU4Opto(cIndex).Checked = True Then
            shpBIU4Opto(cIndex).FillStyle = FillStyle.Solid
        Else
            shpBIU4Opto(cIndex).FillStyle = FillStyle.Transparent
        End If

    End Sub

    ''' <summary>
    ''' BIU9 opto mirroring.
    ''' </summary>
    Public Sub ChkBiu9OutOpto_CheckedChanged(ByVal cIndex As Integer)

        If chkBIU9Opto(cIndex).Checked = True Then
            shpBIU9Opto(cIndex).FillStyle = FillStyle.Solid
        Else
            shpBIU9Opto(cIndex).FillStyle = FillStyle.Transparent
        End If

    End Sub

    ''' <summary>
    ''' BIU10 opto mirroring.
    ''' </summary>
    Public Sub ChkBiu10OutOpto_CheckedChanged(ByVal cIndex As Integer)

        If chkBIU10Opto(cIndex).Checked = True Then
            shpBIU10Opto(cIndex).FillStyle = FillStyle.Solid
        Else
            shpBIU10Opto(cIndex).FillStyle = FillStyle.Transparent
        End If

    End Sub

    ''' <summary>
    ''' BIU11 opto mirroring.
    ''' </summary>
    Public Sub ChkBiu11OutOpto_CheckedChanged(ByVal cIndex As Integer)

        If chkBIU11Opto(cIndex).Checked = True Then
            shpBIU11Opto(cIndex).FillStyle = FillStyle.Solid
        Else
            shpBIU11Opto(cIndex).FillStyle = FillStyle.Transparent
        End If

    End Sub

    ''' <summary>
    ''' BIU12 opto mirroring.
    ''' </summary>
    Public Sub ChkBiu12OutOpto_CheckedChanged(ByVal cIndex As Integer)

        If chkBIU12Opto(cIndex).Checked = True Then
            shpBIU12Opto(cIndex).FillStyle = FillStyle.Solid
        Else
            shpBIU12Opto(cIndex).FillStyle = FillStyle.Transparent
        End If

    End Sub

    'SIU Channel Group Box
    Public Sub ChkCh_CheckedChanged(ByVal cIndex As Integer)

        ' As with the BIU channels, a checked SIU channel hides its SignalOff shape and an
        ' unchecked one shows it.
        If chkSiuCh(cIndex).Checked = True Then
            SignalOff(cIndex).Visible = False
        Else
            SignalOff(cIndex).Visible = True
        End If
    End Sub

    'SIU2 ch click
    Public Sub ChkSIU2_CheckedChanged(ByVal cIndex As Integer)

        ' SIU2 drives its channel LED and Det2 LED together, like SIU1, so both shapes always show
        ' the same fill.
        If chkSIU2(cIndex).Checked = True Then
            SIU2led(cIndex).FillStyle = FillStyle.Solid
            Det2led(cIndex).FillStyle = FillStyle.Solid
        Else
            SIU2led(cIndex).FillStyle = FillStyle.Transparent
            Det2led(cIndex).FillStyle = FillStyle.Transparent
        End If

    End Sub

    'SIU3 ch click
    Public Sub ChkSIU3_CheckedChanged(ByVal cIndex As Integer)

        ' SIU3 follows the same two-shape rule; chkSIU3, SIU3led and Det3led must all accept
        ' cIndex.
        If chkSIU3(cIndex).Checked = True Then
            SIU3led(cIndex).FillStyle = FillStyle.Solid
            Det3led(cIndex).FillStyle = FillStyle.Solid            'following is to make DET3 to follow SIU3 status
        Else
            SIU3led(cIndex).FillStyle = FillStyle.Transparent
            Det3led(cIndex).FillStyle = FillStyle.Transparent            'following is to make DET3 to follow SIU3 status
        End If

    End Sub

End Module
