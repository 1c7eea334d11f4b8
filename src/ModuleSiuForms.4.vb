' Turns incoming status bytes into what the main form shows, and packs form state back into
' outgoing bytes. PaintFioOutputBalls reads single bits of Inbuffer and, with a bit map chosen by
' CabinetModel, shows or hides FrmMain's picSignalOff pictures and sets the fill of three
' Siu1OutMiscLed shapes. A lamp or shape changes only while its paired checkbox is unchecked.
' BIU1InputsToFrame and BIU2InputsToFrame go the other way. They read TfSignalOff visibility,
' shape FillStyle and checkbox states from the Module_ControlArray1 arrays and pack them, least
' significant bit first, into Outbuffer and into the shared CheckBiu1 or CheckBiu2 arrays.
Imports Microsoft.VisualBasic.PowerPacks

Module ModuleSiuForms
    ''' <summary>
    ''' Each picture is driven by one Inbuffer bit unless its checkbox is checked, in which case its
    ''' current visibility is left alone. A set bit hides the picSignalOff picture, and a clear bit
    ''' shows it. Inbuffer must hold at least 11 bytes, because index 10 is read on every call after
    ''' the With block whatever the cabinet. A shorter array raises IndexOutOfRangeException partway
    ''' through, leaving the pictures updated before that point as they were set.
    ''' </summary>
    Public Sub PaintFioOutputBalls(ByVal Inbuffer() As Byte)
        With FrmMain

            ' In the LA337 layout, bytes 3 and 4 hold two three-colour groups each plus one
            ' two-colour group, and byte 7 supplies group 7. No other branch below runs for this
            ' model.
            If (CabinetModel = CabinetType.LA337) Then


                ' Byte 4 bits 5, 6 and 7 (values 32, 64, 128) map to red, yellow and green of
                ' group 1. For example, Inbuffer(4) = 160 sets 128 + 32, so R1 and G1 are hidden
                ' and Y1 is shown.
                If .chkRed1.Checked = False Then
                    If (Inbuffer(4) And 32) <> 0 Then
                        .picSignalOffR1.Visible = False
                    Else
                        .picSignalOffR1.Visible = True
                    End If
                End If
                If .chkYel1.Checked = False Then
                    If (Inbuffer(4) And 64) <> 0 Then
                        .picSignalOffY1.Visible = False
                    Else
                        .picSignalOffY1.Visible = True
                    End If
                End If
                If .chkGrn1.Checked = False Then
                    If (Inbuffer(4) And 128) <> 0 Then
                        .picSignalOffG1.Visible = False
                    Else
                        .picSignalOffG1.Visible = True
                    End If
                End If

                ' Bits 2, 3 and 4 (values 4, 8, 16) of the same byte carry red, yellow and green
                ' for group 2. This is the same three-bit pattern shifted down by three places.
                If .chkRed2.Checked = False Then
                    If (Inbuffer(4) And 4) <> 0 Then
                        .picSignalOffR2.Visible = False
                    Else
                        .picSignalOffR2.Visible = True
                    End If
                End If
                If .chkYel2.Checked = False Then
                    If (Inbuffer(4) And 8) <> 0 Then
                        .picSignalOffY2.Visible = False
                    Else
                        .picSignalOffY2.Visible = True
                    End If
                End If
                If .chkGrn2.Checked = False Then
                    If (Inbuffer(4) And 16) <> 0 Then
                        .picSignalOffG2.Visible = False
                    Else
                        .picSignalOffG2.Visible = True
                    End If
                End If

                ' Byte 3 repeats byte 4's layout: bits 5 to 7 for group 3 and bits 2 to 4 for
                ' group 4.
                If .chkRed3.Checked = False Then
                    If (Inbuffer(3) And 32) <> 0 Then
                        .picSignalOffR3.Visible = False
                    Else
                        .picSignalOffR3.Visible = True
                    End If
                End If
                If .chkYel3.Checked = False Then
                    If (Inbuffer(3) And 64) <> 0 Then
                        .picSignalOffY3.Visible = False
                    Else
                        .picSignalOffY3.Visible = True
                    End If
                End If
                If .chkGrn3.Checked = False Then
                    If (Inbuffer(3) And 128) <> 0 Then
                        .picSignalOffG3.Visible = False
                    Else
                        .picSignalOffG3.Visible = True
                    End If
                End If

                If .chkRed4.Checked = False Then
                    If (Inbuffer(3) And 4) <> 0 Then
                        .picSignalOffR4.Visible = False
                    Else
                        .picSignalOffR4.Visible = True
                    End If
                End If
                If .chkYel4.Checked = False Then
                    If (Inbuffer(3) And 8) <> 0 Then
                        .picSignalOffY4.Visible = False
                    Else
                        .picSignalOffY4.Visible = True
                    End If
                End If
                If .chkGrn4.Checked = False Then
                    If (Inbuffer(3) And 16) <> 0 Then
                        .picSignalOffG4.Visible = False
                    Else
                        .picSignalOffG4.Visible = True
                    End If
                End If

                ' Group 5 here has only red and green, taken from the two lowest bits of byte 4
                ' (values 1 and 2). In the non-LA337 branch these same bits drive group 13
                ' instead.
                If .chkRed5.Checked = False Then
                    If (Inbuffer(4) And 1) <> 0 Then
                        .picSignalOffR5.Visible = False
                    Else
                        .picSignalOffR5.Visible = True
                    End If
                End If
                If .chkGrn5.Checked = False Then
                    If (Inbuffer(4) And 2) <> 0 Then
                        .picSignalOffG5.Visible = False
                    Else
                        .picSignalOffG5.Visible = True
                    End If
                End If

                ' The two lowest bits of byte 3 give red and green of group 6. They move to group
                ' 14 in the other branch.
                If .chkRed6.Checked = False Then
                    If (Inbuffer(3) And 1) <> 0 Then
                        .picSignalOffR6.Visible = False
                    Else
                        .picSignalOffR6.Visible = True
                    End If
                End If
                If .chkGrn6.Checked = False Then
                    If (Inbuffer(3) And 2) <> 0 Then
                        .picSignalOffG6.Visible = False
                    Else
                        .picSignalOffG6.Visible = True
                    End If
                End If

                ' Group 7 takes red from byte 7 value 4 and green from byte 7 value 1. These are
                ' the same two bits that set Y9 and G9 in the non-LA337 branch.
                If .chkRed7.Checked = False Then
                    If (Inbuffer(7) And 4) <> 0 Then
                        .picSignalOffR7.Visible = False
                    Else
                        .picSignalOffR7.Visible = True
                    End If
                End If
                If .chkGrn7.Checked = False Then
                    If (Inbuffer(7) And 1) <> 0 Then
                        .picSignalOffG7.Visible = False
                    Else
                        .picSignalOffG7.Visible = True
                    End If
                End If

            Else

                ' Every CabinetModel other than LA337 comes through here, including LA332_Aux and
                ' TEES332_Aux. Bytes 3 and 4 keep their three-colour positions for groups 1 to 4,
                ' but their low two bits go to groups 13 and 14. Groups 5 to 8 move to bytes 5 and
                ' 6.
                If .chkRed1.Checked = False Then
                    If (Inbuffer(4) And 32) <> 0 Then
                        .picSignalOffR1.Visible = False
                    Else
                        .picSignalOffR1.Visible = True
                    End If
                End If
                If .chkYel1.Checked = False Then
                    If (Inbuffer(4) And 64) <> 0 Then
                        .picSignalOffY1.Visible = False
                    Else
                        .picSignalOffY1.Visible = True
                    End If
                End If
                If .chkGrn1.Checked = False Then
                    If (Inbuffer(4) And 128) <> 0 Then
                        .picSignalOffG1.Visible = False
                    Else
                        .picSignalOffG1.Visible = True
                    End If
                End If

                If .chkRed2.Checked = False Then
                    If (Inbuffer(4) And 4) <> 0 Then
                        .picSignalOffR2.Visible = False
                    Else
                        .picSignalOffR2.Visible = True
                    End If
                End If
                If .chkYel2.Checked = False Then
                    If (Inbuffer(4) And 8) <> 0 Then
                        .picSignalOffY2.Visible = False
                    Else
                        .picSignalOffY2.Visible = True
                    End If
                End If
                If .chkGrn2.Checked = False Then
                    If (Inbuffer(4) And 16) <> 0 Then
                        .picSignalOffG2.Visible = False
                    Else
                        .picSignalOffG2.Visible = True
                    End If
                End If

                ' Bits 0 and 1 of byte 4 give red and green of group 13, which has no yellow
                ' checkbox or picture here.
                If .chkRed13.Checked = False Then
                    If (Inbuffer(4) And 1) <> 0 Then
                        .picSignalOffR13.Visible = False
                    Else
                        .picSignalOffR13.Visible = True
                    End If
                End If
                If .chkGrn13.Checked = False Then
                    If (Inbuffer(4) And 2) <> 0 Then
                        .picSignalOffG13.Visible = False
                    Else
                        .picSignalOffG13.Visible = True
                    End If
                End If

                If .chkRed3.Checked = False Then
                    If (Inbuffer(3) And 32) <> 0 Then
                        .picSignalOffR3.Visible = False
                    Else
                        .picSignalOffR3.Visible = True
                    End If
                End If
                If .chkYel3.Checked = False Then
                    If (Inbuffer(3) And 64) <> 0 Then
                        .picSignalOffY3.Visible = False
                    Else
                        .picSignalOffY3.Visible = True
                    End If
                End If
                If .chkGrn3.Checked = False Then
                    If (Inbuffer(3) And 128) <> 0 Then
                        .picSignalOffG3.Visible = False
                    Else
                        .picSignalOffG3.Visible = True
                    End If
                End If

                If .chkRed4.Checked = False Then
                    If (Inbuffer(3) And 4) <> 0 Then
                        .picSignalOffR4.Visible = False
                    Else
                        .picSignalOffR4.Visible = True
                    End If
                End If
                If .chkYel4.Checked = False Then
                    If (Inbuffer(3) And 8) <> 0 Then
                        .picSignalOffY4.Visible = False
                    Else
                        .picSignalOffY4.Visible = True
                    End If
                End If
                If .chkGrn4.Checked = False Then
                    If (Inbuffer(3) And 16) <> 0 Then
                        .picSignalOffG4.Visible = False
                    Else
                        .picSignalOffG4.Visible = True
                    End If
                End If

                ' Group 14 takes red and green from bits 0 and 1 of byte 3, in the same way as
                ' group 13 uses byte 4.
                If .chkRed14.Checked = False Then
                    If (Inbuffer(3) And 1) <> 0 Then
                        .picSignalOffR14.Visible = False
                    Else
                        .picSignalOffR14.Visible = True
                    End If
                End If
                If .chkGrn14.Checked = False Then
                    If (Inbuffer(3) And 2) <> 0 Then
                        .picSignalOffG14.Visible = False
                    Else
                        .picSignalOffG14.Visible = True
                    End If
                End If

                ' Y9 and G9 come from byte 7 values 4 and 1. For TEES332_Aux, the block after this
                ' If/Else runs later in the same call and sets both again from byte 9, so the byte
                ' 9 value is the one left.
                If .chkYel9.Checked = False Then
                    If (Inbuffer(7) And 4) <> 0 Then
                        .picSignalOffY9.Visible = False
                    Else
                        .picSignalOffY9.Visible = True
                    End If
                End If
                If .chkGrn9.Checked = False Then
                    If (Inbuffer(7) And 1) <> 0 Then
                        .picSignalOffG9.Visible = False
                    Else
                        .picSignalOffG9.Visible = True
                    End If
                End If

                ' Byte 6 follows the byte 3 and 4 layout: bits 5 to 7 for group 5, bits 2 to 4 for
                ' group 6, and bits 0 and 1 for red and green of group 15.
                If .chkRed5.Checked = False Then
                    If (Inbuffer(6) And 32) <> 0 Then
                        .picSignalOffR5.Visible = False
                    Else
                        .picSignalOffR5.Visible = True
                    End If
                End If
                If .chkYel5.Checked = False Then
                    If (Inbuffer(6) And 64) <> 0 Then
                        .picSignalOffY5.Visible = False
                    Else
                        .picSignalOffY5.Visible = True
                    End If
                End If
                If .chkGrn5.Checked = False Then
                    If (Inbuffer(6) And 128) <> 0 Then
                        .picSignalOffG5.Visible = False
                    Else
                        .picSignalOffG5.Visible = True
                    End If
                End If

                If .chkRed6.Checked = False Then
                    If (Inbuffer(6) And 4) <> 0 Then
                        .picSignalOffR6.Visible = False
                    Else
                        .picSignalOffR6.Visible = True
                    End If
                End If
                If .chkYel6.Checked = False Then
                    If (Inbuffer(6) And 8) <> 0 Then
                        .picSignalOffY6.Visible = False
                    Else
                        .picSignalOffY6.Visible = True
                    End If
                End If
                If .chkGrn6.Checked = False Then
                    If (Inbuffer(6) And 16) <> 0 Then
                        .picSignalOffG6.Visible = False
                    Else
                        .picSignalOffG6.Visible = True
                    End If
                End If

                If .chkRed15.Checked = False Then
                    If (Inbuffer(6) And 1) <> 0 Then
                        .picSignalOffR15.Visible = False
                    Else
                        .picSignalOffR15.Visible = True
                    End If
                End If
                If .chkGrn15.Checked = False Then
                    If (Inbuffer(6) And 2) <> 0 Then
                        .picSignalOffG15.Visible = False
                    Else
                        .picSignalOffG15.Visible = True
                    End If
                End If

                ' Byte 5 uses the same layout for group 7 (bits 5 to 7), group 8 (bits 2 to 4) and
                ' group 16 (bits 0 and 1).
                If .chkRed7.Checked = False Then
                    If (Inbuffer(5) And 32) <> 0 Then
                        .picSignalOffR7.Visible = False
                    Else
                        .picSignalOffR7.Visible = True
                    End If
                End If
                If .chkYel7.Checked = False Then
                    If (Inbuffer(5) And 64) <> 0 Then
                        .picSignalOffY7.Visible = False
                    Else
                        .picSignalOffY7.Visible = True
                    End If
                End If
                If .chkGrn7.Checked = False Then
                    If (Inbuffer(5) And 128) <> 0 Then
                        .picSignalOffG7.Visible = False
                    Else
                        .picSignalOffG7.Visible = True
                    End If
                End If

                If .chkRed8.Checked = False Then
                    If (Inbuffer(5) And 4) <> 0 Then
                        .picSignalOffR8.Visible = False
                    Else
                        .picSignalOffR8.Visible = True
                    End If
                End If
                If .chkYel8.Checked = False Then
                    If (Inbuffer(5) And 8) <> 0 Then
                        .picSignalOffY8.Visible = False
                    Else
                        .picSignalOffY8.Visible = True
                    End If
                End If
                If .chkGrn8.Checked = False Then
                    If (Inbuffer(5) And 16) <> 0 Then
                        .picSignalOffG8.Visible = False
                    Else
                        .picSignalOffG8.Visible = True
                    End If
                End If

                If .chkRed16.Checked = False Then
                    If (Inbuffer(5) And 1) <> 0 Then
                        .picSignalOffR16.Visible = False
                    Else
                        .picSignalOffR16.Visible = True
                    End If
                End If
                If .chkGrn16.Checked = False Then
                    If (Inbuffer(5) And 2) <> 0 Then
                        .picSignalOffG16.Visible = False
                    Else
                        .picSignalOffG16.Visible = True
                    End If
                End If

                ' Y10 and G10 come from byte 7 values 8 and 2, the neighbours of the bits used for
                ' Y9 and G9. TEES332_Aux also replaces these from byte 9 below.
                If .chkYel10.Checked = False Then
                    If (Inbuffer(7) And 8) <> 0 Then
                        .picSignalOffY10.Visible = False
                    Else
                        .picSignalOffY10.Visible = True
                    End If
                End If
                If .chkGrn10.Checked = False Then
                    If (Inbuffer(7) And 2) <> 0 Then
                        .picSignalOffG10.Visible = False
                    Else
                        .picSignalOffG10.Visible = True
                    End If
                End If

                ' Only LA332_Aux reads bytes 8 and 9 inside this branch. TEES332_Aux reads them in
                ' its own block after the If/Else, with a different assignment of groups.
                If (CabinetModel = CabinetType.LA332_Aux) Then
                    ' Byte 9 bits 5 to 7 give group 17, bits 2 to 4 give group 18, and bits 0 and
                    ' 1 give red and green of group 19.
                    If .chkRed17.Checked = False Then
                        If (Inbuffer(9) And 32) <> 0 Then
                            .picSignalOffR17.Visible = False
                        Else
                            .picSignalOffR17.Visible = True
                        End If
                    End If
                    If .chkYel17.Checked = False Then
                        If (Inbuffer(9) And 64) <> 0 Then
                            .picSignalOffY17.Visible = False
                        Else
                            .picSignalOffY17.Visible = True
                        End If
                    End If
                    If .chkGrn17.Checked = False Then
                        If (Inbuffer(9) And 128) <> 0 Then
                            .picSignalOffG17.Visible = False
                        Else
                            .picSignalOffG17.Visible = True
                        End If
                    End If

                    If .chkRed18.Checked = False Then
                        If (Inbuffer(9) And 4) <> 0 Then
                            .picSignalOffR18.Visible = False
                        Else
                            .picSignalOffR18.Visible = True
                        End If
                    End If
                    If .chkYel18.Checked = False Then
                        If (Inbuffer(9) And 8) <> 0 Then
                            .picSignalOffY18.Visible = False
                        Else
                            .picSignalOffY18.Visible = True
                        End If
                    End If
                    If .chkGrn18.Checked = False Then
                        If (Inbuffer(9) And 16) <> 0 Then
                            .picSignalOffG18.Visible = False
                        Else
                            .picSignalOffG18.Visible = True
                        End If
                    End If

                    If .chkRed19.Checked = False Then
                        If (Inbuffer(9) And 1) <> 0 Then
                            .picSignalOffR19.Visible = False
                        Else
                            .picSignalOffR19.Visible = True
                        End If
                    End If
                    ' Byte 9 has no spare bit for a third colour of group 19, so Y19 is taken from
                    ' byte 7 value 32. For example, Inbuffer(7) = 32 hides Y19 whatever byte 9
                    ' holds.
                    If .chkYel19.Checked = False Then
                        If (Inbuffer(7) And 32) <> 0 Then
                            .picSignalOffY19.Visible = False
                        Else
                            .picSignalOffY19.Visible = True
                        End If
                    End If
                    If .chkGrn19.Checked = False Then
                        If (Inbuffer(9) And 2) <> 0 Then
                            .picSignalOffG19.Visible = False
                        Else
                            .picSignalOffG19.Visible = True
                        End If
                    End If

                    ' Byte 8 gives groups 11 and 12 in its upper six bits and red and green of
                    ' group 20 in bits 0 and 1, the same layout as byte 9.
                    If .chkRed11.Checked = False Then
                        If (Inbuffer(8) And 32) <> 0 Then
                            .picSignalOffR11.Visible = False
                        Else
                            .picSignalOffR11.Visible = True
                        End If
                    End If
                    If .chkYel11.Checked = False Then
                        If (Inbuffer(8) And 64) <> 0 Then
                            .picSignalOffY11.Visible = False
                        Else
                            .picSignalOffY11.Visible = True
                        End If
                    End If
                    If .chkGrn11.Checked = False Then
                        If (Inbuffer(8) And 128) <> 0 Then
                            .picSignalOffG11.Visible = False
                        Else
                            .picSignalOffG11.Visible = True
                        End If
                    End If

                    If .chkRed12.Checked = False Then
                        If (Inbuffer(8) And 4) <> 0 Then
                            .picSignalOffR12.Visible = False
                        Else
                            .picSignalOffR12.Visible = True
                        End If
                    End If
                    If .chkYel12.Checked = False Then
                        If (Inbuffer(8) And 8) <> 0 Then
                            .picSignalOffY12.Visible = False
                        Else
                            .picSignalOffY12.Visible = True
                        End If
                    End If
                    If .chkGrn12.Checked = False Then
                        If (Inbuffer(8) And 16) <> 0 Then
                            .picSignalOffG12.Visible = False
                        Else
                            .picSignalOffG12.Visible = True
                        End If
                    End If

                    If .chkRed20.Checked = False Then
                        If (Inbuffer(8) And 1) <> 0 Then
                            .picSignalOffR20.Visible = False
                        Else
                            .picSignalOffR20.Visible = True
                        End If
                    End If
                    ' Y20 comes from byte 7 value 16, next to the bit used for Y19. Together they
                    ' take bits 4 and 5 of byte 7.
                    If .chkYel20.Checked = False Then
                        If (Inbuffer(7) And 16) <> 0 Then
                            .picSignalOffY20.Visible = False
                        Else
                            .picSignalOffY20.Visible = True
                        End If
                    End If
                    If .chkGrn20.Checked = False Then
                        If (Inbuffer(8) And 2) <> 0 Then
                            .picSignalOffG20.Visible = False
                        Else
                            .picSignalOffG20.Visible = True
                        End If
                    End If

                End If
            End If

            ' This test sits outside the LA337 If/Else, so it runs after the Else branch for the
            ' same call. The pictures it sets overwrite anything the Else branch wrote for groups
            ' 9 to 12, 17 and 18. LA332_Aux never reaches it, and it does not read CabinetModel
            ' again to undo anything.
            If CabinetModel = CabinetType.TEES332_Aux Then

                ' Byte 9 here drives groups 9 and 10 through bits 5 to 7 and bits 2 to 4. Red and
                ' green of group 17 come from bits 0 and 1. This is the positions LA332_Aux gives
                ' to groups 17, 18 and 19.
                If .chkRed9.Checked = False Then
                    If (Inbuffer(9) And 32) <> 0 Then
                        .picSignalOffR9.Visible = False
                    Else
                        .picSignalOffR9.Visible = True
                    End If
                End If
                If .chkYel9.Checked = False Then
                    If (Inbuffer(9) And 64) <> 0 Then
                        .picSignalOffY9.Visible = False
                    Else
                        .picSignalOffY9.Visible = True
                    End If
                End If
                If .chkGrn9.Checked = False Then
                    If (Inbuffer(9) And 128) <> 0 Then
                        .picSignalOffG9.Visible = False
                    Else
                        .picSignalOffG9.Visible = True
                    End If
                End If

                If .chkRed10.Checked = False Then
                    If (Inbuffer(9) And 4) <> 0 Then
                        .picSignalOffR10.Visible = False
                    Else
                        .picSignalOffR10.Visible = True
                    End If
                End If
                If .chkYel10.Checked = False Then
                    If (Inbuffer(9) And 8) <> 0 Then
                        .picSignalOffY10.Visible = False
                    Else
                        .picSignalOffY10.Visible = True
                    End If
                End If
                If .chkGrn10.Checked = False Then
                    If (Inbuffer(9) And 16) <> 0 Then
                        .picSignalOffG10.Visible = False
                    Else
                        .picSignalOffG10.Visible = True
                    End If
                End If

                If .chkRed17.Checked = False Then
                    If (Inbuffer(9) And 1) <> 0 Then
                        .picSignalOffR17.Visible = False
                    Else
                        .picSignalOffR17.Visible = True
                    End If
                End If
                ' Y17 takes byte 7 value 32, the same bit LA332_Aux uses for Y19. This fits the
                ' fact that group 17 here occupies the low-bit slot of byte 9.
                If .chkYel17.Checked = False Then
                    If (Inbuffer(7) And 32) <> 0 Then
                        .picSignalOffY17.Visible = False
                    Else
                        .picSignalOffY17.Visible = True
                    End If
                End If
                If .chkGrn17.Checked = False Then
                    If (Inbuffer(9) And 2) <> 0 Then
                        .picSignalOffG17.Visible = False
                    Else
                        .picSignalOffG17.Visible = True
                    End If
                End If

                ' Byte 8 is read as in the LA332_Aux block for groups 11 and 12. Its low two bits
                ' and byte 7 value 16 go to group 18 instead of group 20.
                If .chkRed11.Checked = False Then
                    If (Inbuffer(8) And 32) <> 0 Then
                        .picSignalOffR11.Visible = False
                    Else
                        .picSignalOffR11.Visible = True
                    End If
                End If
                If .chkYel11.Checked = False Then
                    If (Inbuffer(8) And 64) <> 0 Then
                        .picSignalOffY11.Visible = False
                    Else
                        .picSignalOffY11.Visible = True
                    End If
                End If
                If .chkGrn11.Checked = False Then
                    If (Inbuffer(8) And 128) <> 0 Then
                        .picSignalOffG11.Visible = False
                    Else
                        .picSignalOffG11.Visible = True
                    End If
                End If

                If .chkRed12.Checked = False Then
                    If (Inbuffer(8) And 4) <> 0 Then
                        .picSignalOffR12.Visible = False
                    Else
                        .picSignalOffR12.Visible = True
                    End If
                End If
                If .chkYel12.Checked = False Then
                    If (Inbuffer(8) And 8) <> 0 Then
                        .picSignalOffY12.Visible = False
                    Else
                        .picSignalOffY12.Visible = True
                    End If
                End If
                If .chkGrn12.Checked = False Then
                    If (Inbuffer(8) And 16) <> 0 Then
                        .picSignalOffG12.Visible = False
                    Else
                        .picSignalOffG12.Visible = True
                    End If
                End If

                If .chkRed18.Checked = False Then
                    If (Inbuffer(8) And 1) <> 0 Then
                        .picSignalOffR18.Visible = False
                    Else
                        .picSignalOffR18.Visible = True
                    End If
                End If
                If .chkYel18.Checked = False Then
                    If (Inbuffer(7) And 16) <> 0 Then
                        .picSignalOffY18.Visible = False
                    Else
                        .picSignalOffY18.Visible = True
                    End If
                End If
                If .chkGrn18.Checked = False Then
                    If (Inbuffer(8) And 2) <> 0 Then
                        .picSignalOffG18.Visible = False
                    Else
                        .picSignalOffG18.Visible = True
                    End If
                End If

            End If

        End With
        ' These three shapes are updated for every cabinet model. FillStyle.Solid marks a set bit
        ' and Transparent a clear one. chkSiuCh(56) gates Siu1OutMiscLed(8), which takes bit 0 of
        ' Inbuffer(10).
        If Module_ControlArray1.chkSiuCh(56).Checked = False Then
            If (Inbuffer(10) And 1) <> 0 Then
                DirectCast(Siu1OutMiscLed(8), SimpleShape).FillStyle = FillStyle.Solid
            Else
                DirectCast(Siu1OutMiscLed(8), SimpleShape).FillStyle = FillStyle.Transparent
            End If
        End If
        ' Byte 7 values 64 and 128 are the two top bits that none of the lamp mappings above read.
        ' They feed Siu1OutMiscLed(9) and (10), gated by chkSiuCh(38) and (39).
        If Module_ControlArray1.chkSiuCh(38).Checked = False Then
            If (Inbuffer(7) And 64) <> 0 Then
                DirectCast(Siu1OutMiscLed(9), SimpleShape).FillStyle = FillStyle.Solid
            Else
                DirectCast(Siu1OutMiscLed(9), SimpleShape).FillStyle = FillStyle.Transparent
            End If
        End If
        If Module_ControlArray1.chkSiuCh(39).Checked = False Then
            If (Inbuffer(7) And 128) <> 0 Then
                DirectCast(Siu1OutMiscLed(10), SimpleShape).FillStyle = FillStyle.Solid
            Else
                DirectCast(Siu1OutMiscLed(10), SimpleShape).FillStyle = FillStyle.Transparent
            End If
        End If

    End Sub
    ''' <summary>
    ''' Fills Outbuffer bytes 3 to 7 from control state and CheckBiu1 bytes 3 to 9 from checkbox
    ''' states. Other bytes are left untouched. Arrays are reference types, so writes through the
    ''' ByVal parameter reach the caller's array. Outbuffer needs at least 8 elements and CheckBiu1
    ''' at least 10. Every byte is built least significant bit first, with BitValue doubling on each
    ''' pass.
    ''' </summary>
    Public Sub BIU1InputsToFrame(ByVal Outbuffer As Byte())
        Dim temp As Integer
        Dim bits As Integer = 0
        Dim BitValue As Integer = 1
        ' Bit n of Outbuffer(3) is set when TfSignalOff(15 + n) is hidden. BitValue takes the values 1,
        ' 2, 4 … 128 across the passes. For example, if only TfSignalOff(15) and TfSignalOff(17)
        ' are hidden, the byte is 1 + 4 = 5.
        For temp = 0 To 7
            If Module_ControlArray1.TfSignalOff(temp + 15).Visible = False Then
                bits += BitValue
            End If
            BitValue = BitValue * 2
        Next

        ' Eight one-bit flags sum to at most 255, so the mask leaves the value unchanged and keeps
        ' it within Byte range for the store.
        Outbuffer(3) = bits And 255
        bits = 0

        ' TfSignalOff(23), the ninth signal after the eight in byte 3, takes bit 0 of byte 4. This
        ' is why the shape loop below starts at BitValue 2.
        If Module_ControlArray1.TfSignalOff(23).Visible = False Then
            bits = 1
        End If

        ' shpBIU1Misc(0) to (6) fill bits 1 to 7. For example, with TfSignalOff(23) hidden and
        ' shapes 0 and 2 solid, byte 4 = 1 + 2 + 8 = 11.
        BitValue = 2
        For temp = 0 To 6
            If DirectCast(Module_ControlArray1.shpBIU1Misc(temp), SimpleShape).FillStyle = FillStyle.Solid Then
                bits += BitValue
            End If
            BitValue = BitValue * 2
        Next

        Outbuffer(4) = bits And 255
        bits = 0

        ' Byte 5 continues the shape numbering with shpBIU1Misc(7) to (14) in bits 0 to 7.
        BitValue = 1
        For temp = 0 To 7
            If DirectCast(Module_ControlArray1.shpBIU1Misc(temp + 7), SimpleShape).FillStyle = FillStyle.Solid Then
                bits += BitValue
            End If
            BitValue = BitValue * 2
        Next

        Outbuffer(5) = bits And 255
        bits = 0

        ' Byte 6 takes shpBIU1Misc(15) to (22). Across bytes 4 to 6, shapes 0 to 22 are each
        ' packed once.
        BitValue = 1
        For temp = 0 To 7
            If DirectCast(Module_ControlArray1.shpBIU1Misc(temp + 15), SimpleShape).FillStyle = FillStyle.Solid Then
                bits += BitValue
            End If
            BitValue = BitValue * 2
        Next

        Outbuffer(6) = bits And 255
        bits = 0

        BitValue = 1
        ' Only four opto shapes are read, so bits 4 to 7 of Outbuffer(7) are always zero.
        For temp = 0 To 3
            If DirectCast(Module_ControlArray1.shpBIU1Opto(temp), SimpleShape).FillStyle = FillStyle.Solid Then
                bits += BitValue
            End If
            BitValue = BitValue * 2
        Next

        Outbuffer(7) = bits And 255
        bits = 0

        BitValue = 1

        ' CheckBiu1 bytes are built from Checked states rather than display states. Byte 3 holds
        ' chkTfBiuCh(0) to (7).
        For temp = 0 To 7
            If Module_ControlArray1.chkTfBiuCh(temp).Checked = True Then
                bits += BitValue
            End If
            BitValue = BitValue * 2
        Next

        CheckBiu1(3) = bits And 255
        bits = 0

        BitValue = 1
        ' Only seven boxes, chkTfBiuCh(8) to (14), go into byte 4, so its bit 7 is always clear.
        ' Numbering resumes at 15 in the next byte; for example, boxes 8 and 14 checked give 1 +
        ' 64 = 65.
        For temp = 0 To 6
            If Module_ControlArray1.chkTfBiuCh(temp + 8).Checked = True Then
                bits += BitValue
            End If
            BitValue = BitValue * 2
        Next

        CheckBiu1(4) = bits And 255
        bits = 0

        BitValue = 1
        ' Byte 5 holds chkTfBiuCh(15) to (22). The box after them is read next, once the loop has
        ' finished.
        For temp = 0 To 7
            If Module_ControlArray1.chkTfBiuCh(temp + 15).Checked = True Then
                bits += BitValue
            End If
            BitValue = BitValue * 2
        Next

        CheckBiu1(5) = bits And 255
        bits = 0

        ' When For temp = 0 To 7 finishes, temp is 8, so this reads chkTfBiuCh(23) into bit 0 of
        ' CheckBiu1(6).
        If Module_ControlArray1.chkTfBiuCh(temp + 15).Checked = True Then
            bits = 1
        End If

        ' Starting BitValue at 2 places chkBIU1Misc(0) to (6) in bits 1 to 7. This matches where
        ' the shapes sit in Outbuffer(4).
        BitValue = 2
        For temp = 0 To 6
            If Module_ControlArray1.chkBIU1Misc(temp).Checked = True Then
                bits += BitValue
            End If
            BitValue = BitValue * 2
        Next

        CheckBiu1(6) = bits And 255
        bits = 0

        BitValue = 1
        ' chkBIU1Misc(7) to (14) fill CheckBiu1(7) and (15) to (22) fill CheckBiu1(8). This
        ' mirrors the shape packing of Outbuffer(5) and (6).
        For temp = 0 To 7
            If Module_ControlArray1.chkBIU1Misc(temp + 7).Checked = True Then
                bits += BitValue
            End If
            BitValue = BitValue * 2
        Next

        CheckBiu1(7) = bits And 255
        bits = 0
        BitValue = 1
        For temp = 0 To 7
            If Module_ControlArray1.chkBIU1Misc(temp + 15).Checked = True Then
                bits += BitValue
            End If
            BitValue = BitValue * 2
        Next

        CheckBiu1(8) = bits And 255
        bits = 0

        BitValue = 1
        For temp = 0 To 3
            ' Four opto checkboxes fill bits 0 to 3 of CheckBiu1(9). The upper four bits stay
            ' clear.
            If Module_ControlArray1.chkBIU1Opto(temp).Checked = True Then
                bits += BitValue
            End If
            BitValue = BitValue * 2
        Next

        CheckBiu1(9) = bits And 255


    End Sub
    ''' <summary>
    ''' Mirrors BIU1InputsToFrame byte for byte. The signal and channel-checkbox indices are shifted
    ''' by 24, and the BIU2 shape and checkbox arrays are read. Results go to Outbuffer bytes 3 to 7
    ''' and to CheckBiu2 bytes 3 to 9, so CheckBiu2 needs at least 10 elements.
    ''' </summary>
    Public Sub BIU2InputsToFrame(ByVal Outbuffer As Byte())
        Dim temp As Integer
        Dim bits As Integer = 0
        Dim BitValue As Integer = 1
        For temp = 0 To 7
            ' Signals 39 to 46 (15 + 24 onward) fill byte 3, one bit each, when hidden.
            If Module_ControlArray1.TfSignalOff(temp + 39).Visible = False Then
                bits += BitValue
            End If
            BitValue = BitValue * 2
        Next

        Outbuffer(3) = bits And 255
        bits = 0

        ' Index 23 + 24 = 47 is the ninth signal of this set. It takes bit 0 of byte 4, as
        ' TfSignalOff(23) does for BIU1.
        If Module_ControlArray1.TfSignalOff(23 + 24).Visible = False Then
            bits = 1
        End If

        BitValue = 2
        For temp = 0 To 6
            ' shpBIU2Misc(0) to (6) occupy bits 1 to 7 of byte 4. The next two loops pack shapes 7
            ' to 14 and 15 to 22 into bytes 5 and 6.
            If DirectCast(Module_ControlArray1.shpBIU2Misc(temp), SimpleShape).FillStyle = FillStyle.Solid Then
                bits += BitValue
            End If
            BitValue = BitValue * 2
        Next

        Outbuffer(4) = bits And 255
        bits = 0

        BitValue = 1
        For temp = 0 To 7
            If DirectCast(Module_ControlArray1.shpBIU2Misc(temp + 7), SimpleShape).FillStyle = FillStyle.Solid Then
                bits += BitValue
            End If
            BitValue = BitValue * 2
        Next

        Outbuffer(5) = bits And 255
        bits = 0

        BitValue = 1
        For temp = 0 To 7
            If DirectCast(Module_ControlArray1.shpBIU2Misc(temp + 15), SimpleShape).FillStyle = FillStyle.Solid Then
                bits += BitValue
            End If
            BitValue = BitValue * 2
        Next

        Outbuffer(6) = bits And 255
        bits = 0

        BitValue = 1
        ' As with BIU1, only four opto shapes are packed, leaving bits 4 to 7 of Outbuffer(7)
        ' zero.
        For temp = 0 To 3
            If DirectCast(Module_ControlArray1.shpBIU2Opto(temp), SimpleShape).FillStyle = FillStyle.Solid Then
                bits += BitValue
            End If
            BitValue = BitValue * 2
        Next

        Outbuffer(7) = bits And 255
        bits = 0

        BitValue = 1

        For temp = 0 To 7
            ' chkTfBiuCh(24) to (31) fill CheckBiu2(3). The next loop takes the seven boxes 32 to
            ' 38, leaving bit 7 of CheckBiu2(4) clear.
            If Module_ControlArray1.chkTfBiuCh(temp + 24).Checked = True Then
                bits += BitValue
            End If
            BitValue = BitValue * 2
        Next

        CheckBiu2(3) = bits And 255
        bits = 0

        BitValue = 1
        For temp = 0 To 6
            If Module_ControlArray1.chkTfBiuCh(temp + 32).Checked = True Then
                bits += BitValue
            End If
            BitValue = BitValue * 2
        Next

        CheckBiu2(4) = bits And 255
        bits = 0

        BitValue = 1
        For temp = 0 To 7
            ' chkTfBiuCh(39) to (46) fill CheckBiu2(5).
            If Module_ControlArray1.chkTfBiuCh(temp + 39).Checked = True Then
                bits += BitValue
            End If
            BitValue = BitValue * 2
        Next

        CheckBiu2(5) = bits And 255
        bits = 0

        ' temp is 8 after the preceding loop, so this reads chkTfBiuCh(47) into bit 0 of
        ' CheckBiu2(6).
        If Module_ControlArray1.chkTfBiuCh(temp + 39).Checked = True Then
            bits = 1
        End If

        ' chkBIU2Misc(0) to (6) go into bits 1 to 7. The two loops after this fill CheckBiu2(7)
        ' and (8) from chkBIU2Misc(7) to (22).
        BitValue = 2
        For temp = 0 To 6
            If Module_ControlArray1.chkBIU2Misc(temp).Checked = True Then
                bits += BitValue
            End If
            BitValue = BitValue * 2
        Next

        CheckBiu2(6) = bits And 255
        bits = 0

        BitValue = 1
        For temp = 0 To 7
            If Module_ControlArray1.chkBIU2Misc(temp + 7).Checked = True Then
                bits += BitValue
            End If
            BitValue = BitValue * 2
        Next

        CheckBiu2(7) = bits And 255
        bits = 0
        BitValue = 1
        For temp = 0 To 7
            If Module_ControlArray1.chkBIU2Misc(temp + 15).Checked = True Then
                bits += BitValue
            End If
            BitValue = BitValue * 2
        Next

        CheckBiu2(8) = bits And 255
        bits = 0

        BitValue = 1
        For temp = 0 To 3
            ' chkBIU2Opto(0) to (3) fill the low four bits of CheckBiu2(9). For example, boxes 0
            ' and 3 checked give 1 + 8 = 9.
            If Module_ControlArray1.chkBIU2Opto(temp).Checked = True Then
                bits += BitValue
            End If
            BitValue = BitValue * 2
        Next

        CheckBiu2(9) = bits And 255


    End Sub

End Module
