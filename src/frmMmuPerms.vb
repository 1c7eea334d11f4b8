Partial Public Class frmMmuPerms
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Writes the triangle back into FrmCMU.ConflictMap, the inverse of FrmMmuPerms_Load: bit N-1 of
    ''' word M-1 is cleared when chkPermM_N is ticked (permissive) and set when it is not.
    ''' </summary>
    Private Sub btnSet_Click(sender As Object, e As EventArgs) Handles btnSet.Click
        For M As Integer = 1 To 15
            For N As Integer = M + 1 To 16
                Dim Box As CheckBox = CType(Me.Controls.Find("chkPerm" & M & "_" & N, True)(0), CheckBox)
                If Box.Checked Then
                    FrmCMU.ConflictMap(M - 1) = FrmCMU.ConflictMap(M - 1) And Not (1UL << (N - 1))
                Else
                    FrmCMU.ConflictMap(M - 1) = FrmCMU.ConflictMap(M - 1) Or (1UL << (N - 1))
                End If
            Next
        Next
        ' The TS2 reply 131 carries the permissives.
        If CabinetModel = CabinetType.TS2 Then FrmCMU.GenerateResponse131()
        Me.Close()
    End Sub

    Private Sub btnCancel_Click(sender As Object, e As EventArgs) Handles btnCancel.Click
        Me.Close()
    End Sub

#Region "Shared by the MMU2 programming pages"
    ''' <summary>
    ''' Places an MMU2 page as FrmMmuPerms_Load does: centred on the screen that holds FrmCMU's menu.
    ''' </summary>
    Friend Shared Sub CentreOnCmu(ByVal Page As Form)
        Dim ownerScreen As Screen = Screen.FromControl(FrmCMU.MenuStripCMU)
        Dim xPos As Double = ownerScreen.Bounds.Left + ((ownerScreen.Bounds.Right - ownerScreen.Bounds.Left) / 2 - Page.Width / 2)
        Dim yPos As Double = ownerScreen.Bounds.Top + ((ownerScreen.Bounds.Bottom - ownerScreen.Bounds.Top) / 2 - Page.Height / 2)
        Page.StartPosition = FormStartPosition.Manual
        Page.Location = New Point(xPos, yPos)
    End Sub

    ''' <summary>
    ''' Creates Count check boxes in a row inside Grp, numbered 1 to Count; box i stands for bit i.
    ''' </summary>
    Friend Shared Function ChannelBoxes(ByVal Grp As GroupBox, ByVal Count As Integer) As CheckBox()
        Dim Boxes(Count - 1) As CheckBox
        For i As Integer = 0 To Count - 1
            Boxes(i) = New CheckBox With {.Text = CStr(i + 1), .Location = New Point(10 + i * 48, 18), .Size = New Size(44, 20),
                .BackColor = SystemColors.ControlLight, .FlatStyle = FlatStyle.Popup,
                .CheckAlign = ContentAlignment.MiddleRight, .TextAlign = ContentAlignment.MiddleCenter}
            AddHandler Boxes(i).CheckedChanged, AddressOf ChannelBox_CheckedChanged
            Grp.Controls.Add(Boxes(i))
        Next
        Return Boxes
    End Function

    ''' <summary>
    ''' Colours a box as the chkPerm handlers do: ActiveCaption when ticked, ControlLight when not.
    ''' </summary>
    Private Shared Sub ChannelBox_CheckedChanged(sender As Object, e As EventArgs)
        Dim Box As CheckBox = CType(sender, CheckBox)
        If Box.Checked Then
            Box.BackColor = SystemColors.ActiveCaption
        Else
            Box.BackColor = SystemColors.ControlLight
        End If
    End Sub

    ''' <summary>
    ''' Ticks box i when bit i of Bits is set.
    ''' </summary>
    Friend Shared Sub BitsToBoxes(ByVal Bits As ULong, ByVal Boxes() As CheckBox)
        For i As Integer = 0 To UBound(Boxes)
            Boxes(i).Checked = ((Bits >> i) And 1UL) <> 0
        Next
    End Sub

    ''' <summary>
    ''' Returns Bits with bit i set for each ticked box i and cleared for each other box; bits
    ''' without a box are kept.
    ''' </summary>
    Friend Shared Function BoxesToBits(ByVal Boxes() As CheckBox, ByVal Bits As ULong) As ULong
        For i As Integer = 0 To UBound(Boxes)
            If Boxes(i).Checked Then
                Bits = Bits Or (1UL << i)
            Else
                Bits = Bits And Not (1UL << i)
            End If
        Next
        Return Bits
    End Function
#End Region

End Class
