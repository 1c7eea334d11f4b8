' Mirrors a checkbox's state onto two LED shapes at the same index: checked fills the SIU and Det
' LEDs solid, unchecked makes them transparent, with one handler each for the 4 and 5 groups.
Option Strict Off
Option Explicit On
Imports VB = Microsoft.VisualBasic
Imports System.Management

Partial Module ModuleRoutines

    ''' <summary>
    ''' cIndex indexes chkSIU4, SIU4led and Det4led alike, so it must be in range for all three
    ''' arrays.
    ''' </summary>
    Public Sub ChkSIU4_CheckedChanged(ByVal cIndex As Integer)
        If Module_ControlArray1.chkSIU4(cIndex).Checked = True Then
            ' The CType cast requires each LED element to be a PowerPacks SimpleShape; any other
            ' type throws InvalidCastException.
            CType(Module_ControlArray1.SIU4led(cIndex), Microsoft.VisualBasic.PowerPacks.SimpleShape).FillStyle = Microsoft.VisualBasic.PowerPacks.FillStyle.Solid
            CType(Module_ControlArray1.Det4led(cIndex), Microsoft.VisualBasic.PowerPacks.SimpleShape).FillStyle = Microsoft.VisualBasic.PowerPacks.FillStyle.Solid
        Else
            ' Both fills are cleared together, so the pair always matches the checkbox.
            CType(Module_ControlArray1.SIU4led(cIndex), Microsoft.VisualBasic.PowerPacks.SimpleShape).FillStyle = Microsoft.VisualBasic.PowerPacks.FillStyle.Transparent
            CType(Module_ControlArray1.Det4led(cIndex), Microsoft.VisualBasic.PowerPacks.SimpleShape).FillStyle = Microsoft.VisualBasic.PowerPacks.FillStyle.Transparent
        End If
    End Sub

    ''' <summary>
    ''' Same logic as the SIU4 handler, using chkSIU5, SIU5led and Det5led.
    ''' </summary>
    Public Sub ChkSIU5_CheckedChanged(ByVal cIndex As Integer)
        If Module_ControlArray1.chkSIU5(cIndex).Checked = True Then
            CType(Module_ControlArray1.SIU5led(cIndex), Microsoft.VisualBasic.PowerPacks.SimpleShape).FillStyle = Microsoft.VisualBasic.PowerPacks.FillStyle.Solid
            CType(Module_ControlArray1.Det5led(cIndex), Microsoft.VisualBasic.PowerPacks.SimpleShape).FillStyle = Microsoft.VisualBasic.PowerPacks.FillStyle.Solid
        Else
            CType(Module_ControlArray1.SIU5led(cIndex), Microsoft.VisualBasic.PowerPacks.SimpleShape).FillStyle = Microsoft.VisualBasic.PowerPacks.FillStyle.Transparent
            CType(Module_ControlArray1.Det5led(cIndex), Microsoft.VisualBasic.PowerPacks.SimpleShape).FillStyle = Microsoft.VisualBasic.PowerPacks.FillStyle.Transparent
        End If
    End Sub

End Module
