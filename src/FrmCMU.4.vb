Partial Friend Class FrmCMU
    Inherits System.Windows.Forms.Form




	Public Sub AdjustSB1Timeout()

		SB1Timer = 0
		'SB1 time rate is 1 hr, then SB1 wait change to 4 hr, improve Ethernet 7/20/2007
		If Fault = FaultType.cSerialBus1 Then
			If SB1FaultCount < 3 Then
				Dim Temp As Integer = SB1FaultCount
				Fault = 0
				Me.txtFault.Text = "- No Fault -"
				Me.txtFault.BackColor = Me.BackColor
				EnableStartUpCall = True
				SB1FaultCount = Temp
			Else
				' With three faults on record, the fault clears only if the oldest and newest of
				' the last three are more than 24 hours apart. Three faults within a day stay
				' latched.
				If SB1Date(2).Subtract(SB1Date(0)).TotalHours > 24 Then
					Dim Temp As Integer = SB1FaultCount
					Fault = 0
					Me.txtFault.Text = "- No Fault -"
					Me.txtFault.BackColor = Me.BackColor
					EnableStartUpCall = True
					SB1FaultCount = Temp
				End If
			End If
		End If


	End Sub

	Public Sub SB1TimeOut()
		If CmuEnable = True Then
			'SB1 time rate is 1 hr, then SB1 wait change to 4 hr, improve Ethernet 7/20/2007
			If Me.chkDisableSB1.Checked = True Then SB1Timer = 0
			SB1Timer += 1
			' The fault comes on the eighth tick without an AdjustSB1Timeout call to reset the
			' timer.
			If SB1Timer > 7 Then
				SetFault(FaultType.cSerialBus1, 0)
				StartMinFlash()
				' SB1Date keeps the last three fault times, oldest first. Once full, it shifts
				' left and appends the new time.
				If SB1FaultCount = 3 Then
					SB1Date(0) = SB1Date(1)
					SB1Date(1) = SB1Date(2)
					SB1Date(2) = Date.Now

				Else
					SB1Date(SB1FaultCount) = Date.Now
					SB1FaultCount += 1
				End If
			End If
		End If

	End Sub

	Public Sub Watchdog()
		Dim TOUT As Integer

		TOUT = 31
		If CmuEnable = True Then
			If Me.chkDisableSB1.Checked = True Then WdtTimer = 0
			' Every change of the flash bit restarts the count. The watchdog fault fires once, on
			' tick TOUT after the last change: 31, or 21 when DatakeyBuffer(74) bit 0 is set.
			If Command55_20(7) And cLsFlash Then
				If PrevWdtState = False Then
					WdtTimer = 0
				End If
				PrevWdtState = True
			Else
				If PrevWdtState = True Then
					WdtTimer = 0
				End If
				PrevWdtState = False
			End If


			If DatakeyBuffer(74) And &H1 Then

				TOUT = 21
			End If
			WdtTimer += 1
			If WdtTimer = TOUT Then SetFault(FaultType.cWdtTimeout, 0)
		End If
	End Sub

	Public Sub StartMinFlash()
		TimerMinFlash.Interval = 1000
		TimerMinFlash.Enabled = True
		Select Case MonitorModel
			Case MonitorType.ATCCMU
				' Models other than these three leave MinFlashCount as it was. The timer ticks
				' once a second.
				MinFlashCount = DatakeyBuffer(227)
			Case MonitorType.KCL2018
				MinFlashCount = DatakeyBuffer(73)
			Case MonitorType.MMU2
				MinFlashCount = MMUMinFlash
		End Select
	End Sub

	Public Sub ProcessType62(ByVal Param As Byte)
		If Fault = 0 Then								'if there is no fault
			' Bit 0, the low-priority call, wins over bit 1. Only a high-priority call starts
			' minimum flash.
			If Param And &H1 Then
				SetFault(FaultType.cType62LFSA, 0)						'set a low priority startup call fault
			Else													'else if there is no low priority
				If Param And &H2 Then									'if there is a high priority
					SetFault(FaultType.cType62NFSA, 0)
					StartMinFlash()
				End If
			End If
		Else														  'else if there is a fault
			' Only the high-priority fault clears here, once neither bit is set. Any other fault
			' stays latched.
			If Fault = FaultType.cType62NFSA Then
				If Param And &H1 Then
					SetFault(FaultType.cType62LFSA, 0)					'set a low priority startup call fault
				Else													'else if there is no low priority
					If (Param And &H2) = 0 Then							'if there is no high priority call
						Fault = 0
						Me.txtFault.Text = "- No Fault -"
						Me.txtFault.BackColor = Me.BackColor
						EnableStartUpCall = True
					End If
				End If
			End If
		End If
	End Sub

	Public Sub GenFyaMasks()
		Dim Channel As Integer        'Channel pointer
		Dim ChMap As Integer
		Dim Ch As ULong
		Select Case MonitorModel
			Case MonitorType.ATCCMU

				For Channel = 0 To 5      ' get the last flashing yellow params
					FyaOlpParam(Channel) = DatakeyBuffer(353 + Channel)
					FyaGaParam(Channel) = DatakeyBuffer(359 + Channel)
					FyaOppParam(Channel) = DatakeyBuffer(365 + Channel)
				Next Channel

				'Set up MMU style FYA in ATT CMU
				If DatakeyBuffer(510 - DatakeyBuffer(371)) = 13 AndAlso
				   DatakeyBuffer(510 - DatakeyBuffer(371) + 1) = 0 Then
					FyaOlpParam(6) = DatakeyBuffer(509)
					FyaGaParam(6) = DatakeyBuffer(508)
					FyaOppParam(6) = DatakeyBuffer(507)
					FyaOlpParam(7) = DatakeyBuffer(506)
					FyaGaParam(7) = DatakeyBuffer(505)
					FyaOppParam(7) = DatakeyBuffer(504)
				Else
					FyaOlpParam(6) = 0
					FyaGaParam(6) = 0
					FyaOppParam(6) = 0
					FyaOlpParam(7) = 0
					FyaGaParam(7) = 0
					FyaOppParam(7) = 0

				End If


				'Get the pluses for the FYA

				For Channel = 0 To FyaMaxChannel - 1 ' create the conflict enable masks
					FyaOLPMask(Channel) = 0      ' initialize the masks to zero
					FyaGaMask(Channel) = 0
					FyaOPPMask(Channel) = 0
					If FyaOlpParam(Channel) And &H20 Then
						' The OLP field's low five bits hold a zero-based channel, hence the +1;
						' the GA and OPP fields hold one-based channels, and 0 there leaves the
						' mask at zero. For example, OlpParam &H6A gives (&H0A)+1 = 11, which is
						' bit 10, and GaParam 3 gives bit 2. The &H20 bit marks the FYA as
						' assigned, and &H40 is a separate arming flag stripped by the mask.
						ChMap = (FyaOlpParam(Channel) And &H1F) + 1
						If (ChMap) <> 0 And (ChMap) < 33 Then FyaOLPMask(Channel) = Convert.ToUInt64(1) << (ChMap - 1)
						ChMap = FyaGaParam(Channel) And &H3F
						If (ChMap) <> 0 And (ChMap) < 33 Then FyaGaMask(Channel) = Convert.ToUInt64(1) << (ChMap - 1)
						ChMap = FyaOppParam(Channel) And &H3F
						If (ChMap) <> 0 And (ChMap) < 33 Then FyaOPPMask(Channel) = Convert.ToUInt64(1) << (ChMap - 1)
					End If
				Next Channel
			Case MonitorType.KCL2018
				Ch = &H1  '12/20/2010 added for KCL write eat address

				For Channel = 0 To FyaMaxChannel - 1 ' create the conflict enable masks
					FyaOLPMask(Channel) = 0      ' initialize the masks to zero
					FyaGaMask(Channel) = 0
					FyaOPPMask(Channel) = 0
					FyaOlpParam(Channel) = 0
					FyaGaParam(Channel) = 0
					FyaOppParam(Channel) = 0
					' Bit Ch of DatakeyBuffer(122) enables this FYA. Ch doubles each pass, so FYA
					' 0 uses &H1, FYA 1 uses &H2, and so on. The &H90 bits pick the channel layout
					' and &H40 selects strict mode.
					If (DatakeyBuffer(122) And Ch) <> 0 Then
						Select Case (DatakeyBuffer(122) And &H90)
							Case &H0 'FO
								' Example for FYA 0: OlpParam = &H28 gives onlap bit 8 (channel
								' 9), and GaParam = 1 gives channel 1.
								FyaOlpParam(Channel) = Channel + 8 + &H20
								If (DatakeyBuffer(122) And &H40) = 0 Then       'if not strict mode
									FyaOlpParam(Channel) += &H40         ' Assign a Flashing Yellow enable the MMU
								End If
								FyaGaParam(Channel) = Channel * 2 + 1
							Case &H80 '126
								FyaOlpParam(Channel) = Channel * 2 + &H20
								If (DatakeyBuffer(122) And &H40) = 0 Then       'if not strict mode
									FyaOlpParam(Channel) += &H40         ' Assign a Flashing Yellow enable the MMU
								End If
								FyaGaParam(Channel) = Channel + 9
							Case &H90 '7260
								FyaOlpParam(Channel) = Channel + 12 + &H20
								If (DatakeyBuffer(122) And &H40) = 0 Then       'if not strict mode
									FyaOlpParam(Channel) += &H40         ' Assign a Flashing Yellow enable the MMU
								End If
								FyaGaParam(Channel) = Channel * 2 + 1
						End Select

						ChMap = (FyaOlpParam(Channel) And &H1F) + 1
						If (ChMap) <> 0 And (ChMap) < 33 Then FyaOLPMask(Channel) = Convert.ToUInt64(1) << (ChMap - 1)
						ChMap = FyaGaParam(Channel) And &H3F
						If (ChMap) <> 0 And (ChMap) < 33 Then FyaGaMask(Channel) = Convert.ToUInt64(1) << (ChMap - 1)
						ChMap = FyaOppParam(Channel) And &H3F
						If (ChMap) <> 0 And (ChMap) < 33 Then FyaOPPMask(Channel) = Convert.ToUInt64(1) << (ChMap - 1)
					End If
					Ch *= 2

				Next Channel
			Case MonitorType.MMU2
				Ch = &H1  '12/20/2010 added for KCL write eat address

				For Channel = 0 To FyaMaxChannel - 1 ' create the conflict enable masks
					FyaOLPMask(Channel) = 0      ' initialize the masks to zero
					FyaGaMask(Channel) = 0
					FyaOPPMask(Channel) = 0
					FyaOlpParam(Channel) = 0
					FyaGaParam(Channel) = 0
					FyaOppParam(Channel) = 0
					If (MmuFyaEnable And Ch) <> 0 Then
						Select Case MmuFyaMode
							Case MmuFyaType.cModeA
								' Example for FYA 0 in mode A: onlap channel 9, GA channel 1,
								' opposing channel 2. FYA 1 gets channels 10, 3 and 4.
								FyaOlpParam(Channel) = Channel + 8 + &H20
								If MmuFyaRateDetect Then
									FyaOlpParam(Channel) += &H40  ' Assign a Flashing Yellow enable the MMU
								End If
								FyaGaParam(Channel) = Channel * 2 + 1
								FyaOppParam(Channel) = Channel * 2 + 2
								If MmuFyaTrapDetect Then
									FyaOppParam(Channel) += &H40  ' Assign a Flashing Yellow enable the MMU
								End If
							Case MmuFyaType.cModeB
								FyaOlpParam(Channel) = Channel + 12 + &H20
								If MmuFyaRateDetect Then
									FyaOlpParam(Channel) += &H40  ' Assign a Flashing Yellow enable the MMU
								End If
								FyaGaParam(Channel) = Channel * 2 + 1
								FyaOppParam(Channel) = Channel * 2 + 2
								If MmuFyaTrapDetect Then
									FyaOppParam(Channel) += &H40  ' Assign a Flashing Yellow enable the MMU
								End If
							Case MmuFyaType.cModeC
								FyaOlpParam(Channel) = Channel * 2 + &H20
								If MmuFyaRateDetect Then
									FyaOlpParam(Channel) += &H40  ' Assign a Flashing Yellow enable the MMU
								End If
								FyaGaParam(Channel) = Channel + 9
								FyaOppParam(Channel) = Channel * 2 + 2
								If MmuFyaTrapDetect Then
									FyaOppParam(Channel) += &H40  ' Assign a Flashing Yellow enable the MMU
								End If
							Case MmuFyaType.cModeD
								FyaOlpParam(Channel) = Channel * 2 + &H20
								If MmuFyaRateDetect Then
									FyaOlpParam(Channel) += &H40  ' Assign a Flashing Yellow enable the MMU
								End If
								FyaGaParam(Channel) = Channel + 13
								FyaOppParam(Channel) = Channel * 2 + 2
								If MmuFyaTrapDetect Then
									FyaOppParam(Channel) += &H40  ' Assign a Flashing Yellow enable the MMU
								End If
							Case MmuFyaType.cModeE
								FyaOlpParam(Channel) = Channel * 2 + &H20
								If MmuFyaRateDetect Then
									FyaOlpParam(Channel) += &H40  ' Assign a Flashing Yellow enable the MMU
								End If
								FyaGaParam(Channel) = Channel + 9
								FyaOppParam(Channel) = Channel * 2 + 2
								If MmuFyaTrapDetect Then
									FyaOppParam(Channel) += &H40  ' Assign a Flashing Yellow enable the MMU
								End If
							Case MmuFyaType.cModeF
								FyaOlpParam(Channel) = Channel * 2 + &H20
								If MmuFyaRateDetect Then
									FyaOlpParam(Channel) += &H40  ' Assign a Flashing Yellow enable the MMU
								End If
								FyaGaParam(Channel) = Channel + 13
								FyaOppParam(Channel) = Channel * 2 + 2
								If MmuFyaTrapDetect Then
									FyaOppParam(Channel) += &H40  ' Assign a Flashing Yellow enable the MMU
								End If
							Case MmuFyaType.cModeG
								FyaOlpParam(Channel) = Channel * 2 + &H20
								If MmuFyaRateDetect Then
									FyaOlpParam(Channel) += &H40  ' Assign a Flashing Yellow enable the MMU
								End If
								FyaGaParam(Channel) = Channel + 9
								FyaOppParam(Channel) = Channel * 2 + 2
								If MmuFyaTrapDetect Then
									FyaOppParam(Channel) += &H40  ' Assign a Flashing Yellow enable the MMU
								End If
							Case MmuFyaType.cModeH
								FyaOlpParam(Channel) = Channel * 2 + &H20
								If MmuFyaRateDetect Then
									FyaOlpParam(Channel) += &H40  ' Assign a Flashing Yellow enable the MMU
								End If
								FyaGaParam(Channel) = Channel + 13
								FyaOppParam(Channel) = Channel * 2 + 2
								If MmuFyaTrapDetect Then
									FyaOppParam(Channel) += &H40  ' Assign a Flashing Yellow enable the MMU
								End If
						End Select


						ChMap = (FyaOlpParam(Channel) And &H1F) + 1
						' MMU2 only maps channels 1 to 16. The other models accept channels up to
						' 32.
						If (ChMap) > 0 And (ChMap) < 17 Then FyaOLPMask(Channel) = Convert.ToUInt64(1) << (ChMap - 1)
						ChMap = FyaGaParam(Channel) And &H3F
						If (ChMap) > 0 And (ChMap) < 17 Then FyaGaMask(Channel) = Convert.ToUInt64(1) << (ChMap - 1)
						ChMap = FyaOppParam(Channel) And &H3F
						If (ChMap) > 0 And (ChMap) < 17 Then FyaOPPMask(Channel) = Convert.ToUInt64(1) << (ChMap - 1)
					End If
					Ch *= 2

				Next Channel
			Case MonitorType.ITSCMU
				For Channel = 0 To FyaMaxChannel - 1 ' create the conflict enable masks
					FyaOLPMask(Channel) = 0      ' initialize the masks to zero
					FyaGaMask(Channel) = 0
					FyaOPPMask(Channel) = 0
					FyaOlpParam(Channel) = 0
					FyaGaParam(Channel) = 0
					FyaOppParam(Channel) = 0
				Next Channel
		End Select

	End Sub


	Private Sub Multiple()

		Dim StartTime As Integer
		Dim QuadNSgreen As ULong
		Dim QuadNSyellow As ULong
		Dim PhNSgreen As ULong
		Dim TestChannel As Integer
		Dim Rchmask As ULong
		Dim MultipleMap As ULong
		MultipleMap = 0
		StartTime = 8
		' Each pair of lamps on together counts as a multiple indication only where its enable
		' word has the channel's bit set.
		QuadNSgreen = GrnChStatus And YelChStatus    'CMU channels green noninverted GYEnable
		QuadNSyellow = RedChStatus And YelChStatus   'CMU channels red noninverted GREnable
		PhNSgreen = GrnChStatus And RedChStatus      'CMU channels green and red regularly active for GY 3/2/16
		For TestChannel = 0 To FyaMaxChannel - 1      'Check FYA channels
			If (FyaOlpParam(TestChannel) And &H20) Then     'if channel is assigned
				If CabinetModel = CabinetType.TS2 And (MmuFyaMode = MmuFyaType.cModeG Or MmuFyaMode = MmuFyaType.cModeH) Then     'If TS2 type FYA
					' In TS2 mode G or H the GA is driven on the yellow output, so a green attempt
					' is read from the yellow status.
					If (FyaGaMask(TestChannel) And YelChStatus) Then 'If green attempted
						If (FyaOLPMask(TestChannel) And GrnChStatus) Then 'If OL channel is green, NS alternating
							MultipleMap = MultipleMap Or FyaGaMask(TestChannel) Or FyaOLPMask(TestChannel)
						End If
						If (FyaOLPMask(TestChannel) And YelChStatus And GYEnable) Then 'If OL channel is in the middle of a catch light
							MultipleMap = MultipleMap Or FyaGaMask(TestChannel) Or FyaOLPMask(TestChannel)
						End If
						If (FyaOLPMask(TestChannel) And RedChStatus And GREnable) Then  'If OL channel is in the middle of a catch light
							MultipleMap = MultipleMap Or FyaGaMask(TestChannel) Or FyaOLPMask(TestChannel)
						End If
					End If
				Else                                                       'Else not TS2 type FYA
					If (FyaGaMask(TestChannel) And GrnChStatus) Then      'if the FYA is attempting green for any reason
						If (FyaOLPMask(TestChannel) And GrnChStatus) Then 'If OL channel is green, NS alternating
							MultipleMap = MultipleMap Or FyaGaMask(TestChannel) Or FyaOLPMask(TestChannel)
						End If
						If (FyaOLPMask(TestChannel) And YelChStatus And GYEnable) Then 'If OL channel is in the middle of a catch light
							MultipleMap = MultipleMap Or FyaGaMask(TestChannel) Or FyaOLPMask(TestChannel)
						End If
						If (FyaOLPMask(TestChannel) And RedChStatus And GREnable) Then  'If OL channel is in the middle of a catch light
							MultipleMap = MultipleMap Or FyaGaMask(TestChannel) Or FyaOLPMask(TestChannel)
						End If
					End If
				End If
			End If
		Next TestChannel
		Rchmask = 1
		For TestChannel = 0 To CmuMaxChannel - 1
			If (QuadNSgreen And Rchmask) And (GYEnable And Rchmask) Then 'And channel is enabled for GY
				MultipleMap = MultipleMap Or Rchmask                   'start flagging this as a multiflash map.
			End If                                                   'GY Fix 2/10/09

			If (PhNSgreen And Rchmask) And (GREnable And Rchmask) Then
				MultipleMap = MultipleMap Or Rchmask                   'start flagging this as a multiflash map.
			End If

			If (QuadNSyellow And Rchmask) And (YREnable And Rchmask) Then
				MultipleMap = MultipleMap Or Rchmask                   'start flagging this as a multiflash map.
			End If                                                   'YR Fix 3/30/10

			' Any tick out of the map resets the count, so the overlap must hold without a break.
			If (MultipleMap And Rchmask) <> 0 Then                'increment the timer
				MultipleTimer(TestChannel) += 1
			Else
				MultipleTimer(TestChannel) = 0
			End If
			Rchmask *= 2
		Next TestChannel
		If MonitorModel = MonitorType.KCL2018 Then
			If (DatakeyBuffer(74) And cLsFlash) Then StartTime = 16
		End If
		Rchmask = 1                                           'reinitialize the bit map pointer
		For TestChannel = 0 To CmuMaxChannel - 1       'finally, scan each channel's timer
			If MultipleTimer(TestChannel) < StartTime Then
				' A channel keeps its bit only after StartTime ticks in a row in the map: 8 ticks,
				' or 16 on KCL2018 with the flash bit set. Shorter overlaps raise no fault.
				MultipleMap = MultipleMap And (Rchmask Xor &HFFFFFFFFL)  'clear the multiflash bit
			End If
			Rchmask *= 2
		Next TestChannel
		If MultipleMap Then SetFault(FaultType.cMultiple, MultipleMap)
	End Sub

	Private Sub LOS()

		Dim LosMap As ULong
		Dim ChanChk As Integer
		Dim VolWt As ULong
		Dim RmskChan As ULong
		Dim LosMapHoldOff As ULong
		Dim StartTime As Integer
		LosMap = 0
		StartTime = 27
		VolWt = RedChStatus Or YelChStatus Or GrnChStatus  ' Get all channel status
		LosMapHoldOff = LosEnable
		RmskChan = 1

		For ChanChk = 0 To FyaMaxChannel - 1           'Check FYA channels

			If FyaOlpParam(ChanChk) And &H20 Then                    'if channel is assigned
				If CabinetModel = CabinetType.TS2 And (MmuFyaMode = MmuFyaType.cModeG Or MmuFyaMode = MmuFyaType.cModeH) Then     'If TS2 type FYA

					If YelChStatus And FyaGaMask(ChanChk) Then  'If GA is presently yellow, add OLP to LOS check'(17-Dec-2015)
						VolWt = VolWt Or FyaOLPMask(ChanChk)
					End If

					If (MmuFyaRyEnable And RmskChan) = 0 Then		' if this FYA is not armed for red-yellow clearance
						' Without RY clearance armed, the GA counts as lit only while red or green
						' shows on it.
						If (RedChStatus Or GrnChStatus) And FyaGaMask(ChanChk) Then 'if red and yellow, assume red for LOS check
							VolWt = VolWt Or FyaGaMask(ChanChk)
						Else
							VolWt = VolWt And Not FyaGaMask(ChanChk)	'else ignore it for LOS check
						End If
					Else
						VolWt = VolWt Or FyaGaMask(ChanChk)			'Set GA to "on" to prevent false LOS
					End If

				Else    'else not a TS2 type FYA

					If (MmuFyaRyEnable And RmskChan) = 0 Then       '(10 Oct 2013)
						' A GA param with the &H40 dimmer bit set is left to its real lamp state.
						If ((FyaGaParam(ChanChk) And &H40) = 0) Then      ' If not a dimmer yellow
							VolWt = VolWt Or FyaGaMask(ChanChk)           ' To avoid unintended LOS
						End If
					End If

					' While the GA is green, the onlap must also show some lamp or it times toward
					' LOS.
					If GrnChStatus And FyaGaMask(ChanChk) Then    ' If green is present
						VolWt = VolWt Or FyaOLPMask(ChanChk)      ' Add onlap channel to the check
					End If

				End If
			End If
			RmskChan *= 2
		Next ChanChk
		If MonitorModel = MonitorType.ATCCMU Then
			If LosDarkMapPointer <= 3 Then
				' On ATC CMU, the channels in the LosDarkMap entry picked by the pointer (0 to 3)
				' are left out of LOS. A pointer above 3 keeps LosEnable as it is.
				LosMapHoldOff = LosEnable And (LosDarkMap(LosDarkMapPointer) Xor &HFFFFFFFFL)
			End If
		End If
		RmskChan = 1
		For ChanChk = 0 To CmuMaxChannel - 1                                'Check all channels
			' Channels outside the hold-off mask keep their timer as it was. Their timer is
			' neither counted nor reset.
			If LosMapHoldOff And RmskChan Then
				If (VolWt And RmskChan) = 0 Then
					LosTimer(ChanChk) += 1
				Else
					LosTimer(ChanChk) = 0
				End If
			End If
			RmskChan *= 2
		Next ChanChk
		If MonitorModel = MonitorType.KCL2018 Then
			If DatakeyBuffer(74) And &H20 Then StartTime = 16
		End If

		RmskChan = 1
		For ChanChk = 0 To CmuMaxChannel - 1
			' This is an equality test, so the LOS fault fires once, on the tick the dark count
			' reaches StartTime (27, or 16 on KCL2018 with bit &H20 set). The count then keeps
			' climbing.
			If LosTimer(ChanChk) = StartTime Then
				LosMap = LosMap + RmskChan
			End If
			RmskChan *= 2
		Next ChanChk
		For ChanChk = 0 To FyaMaxChannel - 1                'for each channel

			If FyaOlpParam(ChanChk) And &H20 Then                       'if channel is assigned
				' LOS on an onlap also flags its GA channel.
				If LosMap And FyaOLPMask(ChanChk) Then                'and LOS detected on onlap channel
					LosMap = LosMap Or FyaGaMask(ChanChk)              'su les not loss until the leader LOS is detected.
				End If
			End If
		Next ChanChk
		If LosMap Then SetFault(FaultType.cLOS, LosMap)
	End Sub

	Private Sub Conflict()
		Dim ChMask As Integer
		Dim ChMask2 As Integer
		Dim ChanChk As Integer
		Dim ConflictFaultMap As ULong
		Dim ConflictTrapMap As ULong
		Dim FyaTest As ULong
		Dim ConflictTimerHoldOff As Boolean
		Dim ConflictTrapTimerHoldOff As Boolean
		Dim Vstat As ULong

		ConflictFaultMap = 0
		ConflictTrapMap = 0
		ConflictTimerHoldOff = False
		ConflictTrapTimerHoldOff = False
		Vstat = GrnChStatus Or YelChStatus
		ChMask = 1
		For ChanChk = 0 To FyaMaxChannel - 1
			If FyaOlpParam(ChanChk) And &H20 Then							 'if this channel is enabled
				If CabinetModel = CabinetType.TS2 And (MmuFyaMode = MmuFyaType.cModeG Or MmuFyaMode = MmuFyaType.cModeH) Then     'If TS2 type FYA
					If YelChStatus And FyaGaMask(ChanChk) Then           'if GA is on
						' The GA timer stops at 6, so the flag for this FYA is set once, on the
						' sixth tick in a row that the GA is lit. FyaYflags is a Byte, so it holds
						' one flag bit for each of at most 8 FYA channels.
						If ConflictGaTimer(ChanChk) < 6 Then              ' increment the ga timer
							ConflictGaTimer(ChanChk) += 1
							If ConflictGaTimer(ChanChk) = 6 Then          ' if the time is excceeded
								FyaYflags = FyaYflags Or ChMask        ' set the flag
							End If
						End If
					Else
						ConflictGaTimer(ChanChk) = 0     'reset the ga timer
					End If
				Else
					If GrnChStatus And FyaGaMask(ChanChk) Then           'if GA is on
						If ConflictGaTimer(ChanChk) < 6 Then              ' increment the ga timer
							ConflictGaTimer(ChanChk) += 1
							If ConflictGaTimer(ChanChk) = 6 Then          ' if the time is excceeded
								FyaYflags = FyaYflags Or ChMask        ' set the flag
							End If
						End If
					Else
						ConflictGaTimer(ChanChk) = 0     'reset the ga timer
					End If
				End If
				' The flag clears when the onlap shows green, or red without yellow. Not binds
				' tighter than And here.
				If GrnChStatus And FyaOLPMask(ChanChk) Then         'if green is on, clear the conflict flags
					FyaYflags = FyaYflags And Not ChMask
				Else
					If RedChStatus And Not YelChStatus And FyaOLPMask(ChanChk) Then
						FyaYflags = FyaYflags And Not ChMask ' if red is on then clear the flag
					End If
				End If
				If YelChStatus And FyaOLPMask(ChanChk) Then            ' if the OL channel is yellow
					If FyaYflags And ChMask Then                     ' and the conflict falg is set
						' While the flag is set and the onlap is yellow, the conflict scan treats
						' the GA as lit and the onlap as dark. The swap before SetFault below
						' turns this back, so the reported map names the onlap channel.
						Vstat = (Vstat Or FyaGaMask(ChanChk)) And Not FyaOLPMask(ChanChk)       ' set the GA and clear the OL
					End If
				End If
			End If
			ChMask *= 2
		Next ChanChk
		FyaTest = 1
		For ChanChk = 0 To CmuMaxChannel - 1               'for each channel
			If Vstat And FyaTest Then                          'if g/y is on
				If Vstat And ConflictMap(ChanChk) Then         'if g/y and a conflict
					' And binds tighter than Or, so this reads ConflictFaultMap Or (Vstat And
					' ConflictMap(ChanChk)) Or FyaTest: the map gets every lit channel that
					' conflicts with this one, plus this channel's own bit.
					ConflictFaultMap = ConflictFaultMap Or Vstat And ConflictMap(ChanChk) Or FyaTest  'Add the conflicts
					ConflictTimerHoldOff = True
				End If
			End If
			FyaTest *= 2
		Next ChanChk

		If MonitorModel = MonitorType.ATCCMU Then
			For ChanChk = 0 To FyaMaxChannel - 1               'Bypass Test if FYA is enabled, and FYA sense bit is enabled
				' This check runs on ATC CMU only. It traps an onlap showing yellow while the
				' opposing channel is green, for an FYA whose OPP param has the &H40 bit set.
				If ((FyaOlpParam(ChanChk) And &H20) <> 0) And ((FyaOppParam(ChanChk) And &H40) <> 0) Then
					If (YelChStatus And FyaOLPMask(ChanChk)) <> 0 And (GrnChStatus And FyaOPPMask(ChanChk)) <> 0 Then
						ConflictTrapMap = ConflictTrapMap Or (YelChStatus And FyaOLPMask(ChanChk)) Or (GrnChStatus And FyaOPPMask(ChanChk))
						ConflictTrapTimerHoldOff = True
					End If
				End If
			Next
		End If

		For ChanChk = 0 To FyaMaxChannel - 1                  'process stuck fya conflicts
			If FyaOlpParam(ChanChk) And &H20 Then                    'if channel is assigned
				' Only FYAs with &H40 set in OLP run the stuck timer. The timers of other FYAs are
				' never changed here.
				If (FyaOlpParam(ChanChk) And &H40) <> 0 Then        ' if the channe is armed
					If CabinetModel = CabinetType.TS2 And (MmuFyaMode = MmuFyaType.cModeG Or MmuFyaMode = MmuFyaType.cModeH) Then     'If TS2 type FYA
						If (YelChStatus And FyaGaMask(ChanChk)) Then
							ConflictStuckTimer(ChanChk) += 1
						Else
							ConflictStuckTimer(ChanChk) = 0
						End If
					Else
						If (GrnChStatus And FyaOLPMask(ChanChk)) Then
							ConflictStuckTimer(ChanChk) += 1
						Else
							ConflictStuckTimer(ChanChk) = 0
						End If
					End If
				End If
			End If
		Next ChanChk
		If ConflictTimerHoldOff Then
			ConflictTimer += 1
			' The conflict fault fires once, on the seventh tick in a row with a conflict present.
			' Any tick without a conflict resets the count.
			If ConflictTimer = 7 Then              'if the conflict timer has expired

				ChMask = 1
				For ChMask2 = 0 To FyaMaxChannel - 1  'Setup voltage status for incoming flash pattern
					If FyaYflags And ChMask Then

						If ConflictFaultMap And FyaGaMask(ChMask2) Then    ' if the GA and OL channel must be flashed
							If YelChStatus And FyaOLPMask(ChMask2) Then
								ConflictFaultMap = ConflictFaultMap Or FyaOLPMask(ChMask2)
								ConflictFaultMap = ConflictFaultMap And Not FyaGaMask(ChMask2)
							End If
						End If
					End If
					ChMask *= 2
				Next ChMask2
				SetFault(FaultType.cConflict, ConflictFaultMap)
			End If
		Else
			ConflictTimer = 0
			ConflictFaultMap = 0
		End If
		' The trap timer counts only while no fault is latched. It fires on the eighth tick in a
		' row.
		If ConflictTrapTimerHoldOff AndAlso Fault = 0 Then
			ConflictTrapTimer += 1
			If ConflictTrapTimer = 8 Then              'if the trap timer has expired
				SetFault(FaultType.cConflictTrap, ConflictTrapMap)
			End If
		Else
			ConflictTrapTimer = 0
			ConflictTrapMap = 0
		End If

		If Fault = 0 Then
			ConflictFaultMap = 0
			For ChanChk = 0 To FyaMaxChannel - 1
				If CabinetModel = CabinetType.TS2 And (MmuFyaMode = MmuFyaType.cModeG Or MmuFyaMode = MmuFyaType.cModeH) Then     'If TS2 type FYA
					' The stuck fault is raised at exactly 30 ticks in a row, and only while no
					' other fault is latched.
					If ConflictStuckTimer(ChanChk) = 30 Then
						ConflictFaultMap = ConflictFaultMap Or (FyaGaMask(ChanChk))
					End If
				Else
					If ConflictStuckTimer(ChanChk) = 30 Then
						ConflictFaultMap = ConflictFaultMap Or (FyaOLPMask(ChanChk))
					End If
				End If
			Next ChanChk
			If ConflictFaultMap Then
				SetFault(FaultType.cConflictStuckFya, ConflictFaultMap)
			End If
		End If
	End Sub

End Class
