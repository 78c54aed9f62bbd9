' Converts between a 24-word configuration image and the form's controls. parseEepromData unpacks
' each word's bit fields into radio buttons, check boxes, sliders and numeric inputs. The
' eepromWordN functions pack the controls back into words 8 through 15, and each update_shadowN
' handler repacks its word and sends it to writeShadow whenever one of that word's controls is
' clicked or changes value. ManualToUser and UserToManual move the image between the hex text
' boxes in tbRegSet and the controls. The write button fills those boxes before writing, because
' displayWrote later reads them to list what was written.
Partial Public Class MainForm

    ''' <summary>
    ''' Reads indexes 0 to 23, each as a 16-bit word. For a one-bit field, 0 checks the first button
    ''' of its pair and 1 checks the second. A multi-bit code checks one of several buttons by
    ''' number. Assigning Value on a control whose ValueChanged is handled below raises that event,
    ''' so update_shadow handlers run part way through this parse. They pack from whatever the other
    ''' controls hold at that moment. Assigning Checked on a radio button does not raise Click.
    ''' </summary>
    Sub parseEepromData(eedata() As Integer)

        ' Words 0 to 7 are kept as read in these fields and are not mapped to any control here.
        _ee0 = eedata(0)
        _ee1 = eedata(1)
        _ee2 = eedata(2)
        _ee3 = eedata(3)
        _ee4 = eedata(4)
        _ee5 = eedata(5)
        _ee6 = eedata(6)
        _ee7 = eedata(7)

        ' Each bN holds bit N of the word being read. They are reused below for the same bits of
        ' other words.
        Dim value, b11, b12, b13, b14, b15 As Integer

        'EE8
        RatedSpeed.Value = (eedata(8)) And &H7FF
        ' Bits 0 to 10 go to RatedSpeed (0 to 2047), and each of bits 11 to 15 drives one pair of
        ' buttons. Example: &H8123 gives RatedSpeed 291 (&H123), b15 = 1, and the other bits 0.
        b11 = (eedata(8) >> 11) And &H1
        b12 = (eedata(8) >> 12) And &H1
        b13 = (eedata(8) >> 13) And &H1
        b14 = (eedata(8) >> 14) And &H1
        b15 = (eedata(8) >> 15) And &H1

        ' Both buttons of every pair are assigned, so the pair stays consistent without relying on
        ' grouping. eepromWord8 reads only the first button of each pair.
        SpeedControl_OpenLoop.Checked = b11 = 0
        DigitalSpeedMode_PWM.Checked = b12 = 0
        AccelRange_Low.Checked = b13 = 0
        Direction_ACB.Checked = b14 = 0
        PwmInputFreq_High.Checked = b15 = 0
        SpeedControl_ClosedLoop.Checked = b11 <> 0
        DigitalSpeedMode_Clock.Checked = b12 <> 0
        AccelRange_High.Checked = b13 <> 0
        Direction_ABC.Checked = b14 <> 0
        PwmInputFreq_Low.Checked = b15 <> 0

        'EE9
        AccelerationAtStartup.Value = (eedata(9)) And &HFF
        ' Word 9 is two bytes. Example: &H1A05 gives AccelerationAtStartup 5 and MotorResistance
        ' 26.
        MotorResistance.Value = (eedata(9) >> 8) And &HFF

        'EE10
        ' Word 10 layout: bits 13-15 hold the startup current limit code (0..7), bit 12 (b12) the
        ' RadioButtonA11/A12 pair, bit 11 (b11) the speed mode, and bits 0-10 the rated current.
        value = (eedata(10) >> 13) And &H7
        b12 = (eedata(10) >> 12) And &H1
        b11 = (eedata(10) >> 11) And &H1

        ' Code 0 checks StartupCurrentLimit_2, and codes 1 to 7 check the fraction buttons in
        ' ascending order. Example: &H49F4 >> 13 = 2 checks StartupCurrentLimit_3_8. The mask
        ' limits the code to 0 to 7, so every value has a branch.
        If value = 0 Then
            StartupCurrentLimit_2.Checked = True
        ElseIf value = 1 Then
            StartupCurrentLimit_1_4.Checked = True
        ElseIf value = 2 Then
            StartupCurrentLimit_3_8.Checked = True
        ElseIf value = 3 Then
            StartupCurrentLimit_1_2.Checked = True
        ElseIf value = 4 Then
            StartupCurrentLimit_5_8.Checked = True
        ElseIf value = 5 Then
            StartupCurrentLimit_3_4.Checked = True
        ElseIf value = 6 Then
            StartupCurrentLimit_7_8.Checked = True
        ElseIf value = 7 Then
            StartupCurrentLimit_1.Checked = True
        End If

        ' update_shadow10 writes b12 and b11 back to the same positions.
        RadioButtonA11.Checked = (b12 = 0)
        RadioButtonA12.Checked = (b12 <> 0)
        SpdMode_Digital.Checked = (b11 = 0)
        SpdMode_Analog.Checked = (b11 <> 0)

        'EE10
        RatedCurrent.Value = (eedata(10)) And &H7FF

        'EE11
        Dim b0, b1, b2, b3, b4, b5, b6, b7, b8, b9 As Integer
        ' The bit locals from word 8 are reused here. Bits 0 to 9 are ten separate flags, bits 10
        ' and 11 form the two-bit startup mode code held in value, and bits 12 to 15 are four more
        ' flags.
        b0 = (eedata(11) >> 0) And &H1
        b1 = (eedata(11) >> 1) And &H1
        b2 = (eedata(11) >> 2) And &H1
        b3 = (eedata(11) >> 3) And &H1
        b4 = (eedata(11) >> 4) And &H1
        b5 = (eedata(11) >> 5) And &H1
        b6 = (eedata(11) >> 6) And &H1
        b7 = (eedata(11) >> 7) And &H1
        b8 = (eedata(11) >> 8) And &H1
        b9 = (eedata(11) >> 9) And &H1
        value = (eedata(11) >> 10) And &H3
        b12 = (eedata(11) >> 12) And &H1
        b13 = (eedata(11) >> 13) And &H1
        b14 = (eedata(11) >> 14) And &H1
        b15 = (eedata(11) >> 15) And &H1


        ' This block checks the first button of each flag pair, and the block below checks its
        ' partner. eepromWord11 reads only the buttons in this block.
        RadioButton35.Checked = b0 = 0
        RadioButton27.Checked = b1 = 0
        RadioButton10.Checked = b2 = 0
        OpedDriveTestmode_Disabled.Checked = b3 = 0
        RadioButton61.Checked = b4 = 0
        DirectDriveAngle_Disabled.Checked = b5 = 0
        MaxStartCurrent_Disabled.Checked = b6 = 0
        CurrentControl_Disabled.Checked = b7 = 0
        RadioButton77.Checked = b8 = 0
        RadioButton79.Checked = b9 = 0

        RadioButton34.Checked = b0 <> 0
        RadioButton26.Checked = b1 <> 0
        RadioButton9.Checked = b2 <> 0
        OpedDriveTestmode_Enabled.Checked = b3 <> 0
        RadioButton60.Checked = b4 <> 0
        DirectDriveAngle_Enabled.Checked = b5 <> 0
        MaxStartCurrent_Enabled.Checked = b6 <> 0
        CurrentControl_Enabled.Checked = b7 <> 0
        RadioButton76.Checked = b8 <> 0
        RadioButton78.Checked = b9 <> 0

        ' value holds bits 10 and 11 (0 to 3). Example: &H0800 >> 10 = 2 checks
        ' StartupMode_SlightMove.
        If value = 0 Then
            StartupMode_6pulseIpd.Checked = True
        ElseIf value = 1 Then
            StartupMode_2pulseIpd.Checked = True
        ElseIf value = 2 Then
            StartupMode_SlightMove.Checked = True
        ElseIf value = 3 Then
            StartupMode_AlignGo.Checked = True
        End If

        DelayStandbyUntilStationary_Disabled.Checked = b12 = 0
        RadioButton75.Checked = b13 = 0
        ExtendLockDetectMask_Disabled.Checked = b14 = 0
        RadioButton69.Checked = b15 = 0

        DelayStandbyUntilStationary_Enabled.Checked = b12 <> 0
        RadioButton74.Checked = b13 <> 0
        ExtendLockDetectMask_Enabled.Checked = b14 <> 0
        RadioButton68.Checked = b15 <> 0

        'EE12
        '*******************************************************************
        PositionObserverP.Value = (eedata(12)) And &HFF
        ' Word 12 layout: bits 0 to 7 PositionObserverP, bits 8 to 12 MotorInductance (mask &H1F,
        ' 0 to 31), bit 13 over-speed fault, bit 15 open-window test mode. Bit 14 is not read.
        MotorInductance.Value = (eedata(12) >> 8) And &H1F
        b13 = ((eedata(12) >> 13) And &H1)
        If b13 = 0 Then
            OverSpeedFault_Disabled.Checked = True
        Else
            OverSpeedFault_Enabled.Checked = True
        End If

        b15 = (eedata(12) >> 15) And &H1
        OpenWindowTestmode_Disabled.Checked = b15 = 0
        OpenWindowTestmode_Enabled.Checked = b15 <> 0

        'EE13
        Dim b13_12, b14_delayStart, b15_startUpLockDetect_cycle As Integer

        PositionObserverI.Value = eedata(13) And &HFF
        TrackBar13_DS.Value = (eedata(13) >> 8) And &HF
        ' Bits 12-13 are a code 0..3. Bits 8-11 belong to TrackBar13_DS.
        b13_12 = (eedata(13) >> 12) And &H3
        ' Codes 0 to 3 check RadioButton154 down to RadioButton151. eepromWord13 uses the same
        ' mapping and packs 0 when none of 153, 152 or 151 is checked.
        If b13_12 = 0 Then
            RadioButton154.Checked = True
        ElseIf b13_12 = 1 Then
            RadioButton153.Checked = True
        ElseIf b13_12 = 2 Then
            RadioButton152.Checked = True
        ElseIf b13_12 = 3 Then
            RadioButton151.Checked = True
        End If

        ' Bit 14 feeds the DelayStart pair and bit 15 the RadioButton158/157 pair. In each pair, 0
        ' checks the first button.
        b14_delayStart = (eedata(13) >> 14) And &H1
        DelayStart_Disabled.Checked = b14_delayStart = 0
        DelayStart_Enabled.Checked = b14_delayStart <> 0
        b15_startUpLockDetect_cycle = (eedata(13) >> 15) And &H1
        RadioButton158.Checked = b15_startUpLockDetect_cycle = 0
        RadioButton157.Checked = b15_startUpLockDetect_cycle <> 0

        'EE14
        Dim b4_fgMode, b5_singleOrDouble, b6_lockup_cycle, b7_BemfLockRestartCnt As Integer
        ' Word 14 layout: bits 0 to 3 TrackBar34_DS, bits 4 to 7 four flags, and bit 8 upward
        ' TrackBar8_DS.
        TrackBar34_DS.Value = eedata(14) And &HF
        b4_fgMode = (eedata(14) >> 4) And &H1
        ' A 0 checks FgPinMode_Enabled and a 1 checks FgPinMode_Disabled. eepromWord14 writes 1
        ' only when FgPinMode_Disabled is checked, so a parse followed by a pack returns the same
        ' bit.
        If b4_fgMode = 0 Then
            FgPinMode_Enabled.Checked = True
        Else
            FgPinMode_Disabled.Checked = True
        End If

        b5_singleOrDouble = (eedata(14) >> 5) And &H1
        If b5_singleOrDouble = 0 Then
            RadioButton228.Checked = True
        Else
            RadioButton227.Checked = True
        End If

        b6_lockup_cycle = (eedata(14) >> 6) And &H1
        If b6_lockup_cycle = 0 Then
            RadioButton224.Checked = True
        Else
            RadioButton223.Checked = True
        End If

        b7_BemfLockRestartCnt = (eedata(14) >> 7) And &H1
        If b7_BemfLockRestartCnt = 0 Then
            RadioButton222.Checked = True
        Else
            RadioButton221.Checked = True
        End If

        ' The high part is shifted but not masked, so any bits above 15 also reach it. A value
        ' above TrackBar8_DS.Maximum is clamped to the maximum, because a standard TrackBar or
        ' NumericUpDown rejects an out-of-range Value with an exception.
        If ((eedata(14) >> 8)) > TrackBar8_DS.Maximum Then
            TrackBar8_DS.Value = TrackBar8_DS.Maximum
        Else
            TrackBar8_DS.Value = (eedata(14) >> 8)
        End If

        'EE15
        Dim b3_2_lockDetectMask, b15_14_safeBraking As Integer
        ' Word 15 layout: bits 0 and 1 flags, bits 2 and 3 lock detect code, bits 4 to 7 flags,
        ' bits 8 to 11 DeadTime, bits 12 and 13 flags, bits 14 and 15 safe braking code.
        b3_2_lockDetectMask = ((eedata(15) >> 2) And &H3)
        b15_14_safeBraking = (eedata(15) >> 14) And &H3

        ' Bits 0 and 1 are tested with the masks &H1 and &H2 instead of a shift. A clear bit
        ' checks RadioButton28 or RadioButton30, and a set bit checks RadioButton4 or
        ' RadioButton29.
        RadioButton28.Checked = (eedata(15) And &H1) = 0
        RadioButton30.Checked = (eedata(15) And &H2) = 0
        RadioButton4.Checked = (eedata(15) And &H1) <> 0
        RadioButton29.Checked = (eedata(15) And &H2) <> 0

        If b3_2_lockDetectMask = 0 Then
            StartupLockDetect_Disabled.Checked = True
        ElseIf b3_2_lockDetectMask = 1 Then
            StartupLockDetect_5deg.Checked = True
        ElseIf b3_2_lockDetectMask = 2 Then
            StartupLockDetect_9deg.Checked = True
        ElseIf b3_2_lockDetectMask = 3 Then
            StartupLockDetect_13deg.Checked = True
        End If

        RadioButton54.Checked = ((eedata(15) >> 4) And &H1) = 0
        RadioButton84.Checked = ((eedata(15) >> 5) And &H1) = 0
        RadioButton53.Checked = ((eedata(15) >> 4) And &H1) <> 0
        RadioButton83.Checked = ((eedata(15) >> 5) And &H1) <> 0
        ' For soft-off a 0 means Enabled, but for soft-on a 0 means Disabled. eepromWord15 packs
        ' from SoftOff_Enabled and SoftOn_Disabled, which matches these meanings.
        SoftOff_Enabled.Checked = ((eedata(15) >> 6) And &H1) = 0
        SoftOn_Disabled.Checked = ((eedata(15) >> 7) And &H1) = 0
        SoftOff_Disabled.Checked = ((eedata(15) >> 6) And &H1) <> 0
        SoftOn_Enabled.Checked = ((eedata(15) >> 7) And &H1) <> 0
        ' The 4-bit field (0 to 15) is raised to DeadTime.Minimum when it is below it. Example: if
        ' the minimum were 1, a stored 0 would display as 1, and eepromWord15 would then pack 1.
        If ((eedata(15) >> 8) And &HF) < (DeadTime.Minimum) Then
            DeadTime.Value = (DeadTime.Minimum)
        Else
            DeadTime.Value = ((eedata(15) >> 8) And &HF)
        End If

        RadioButton52.Checked = ((eedata(15) >> 12) And &H1) = 0
        RadioButton82.Checked = ((eedata(15) >> 13) And &H1) = 0
        RadioButton51.Checked = ((eedata(15) >> 12) And &H1) <> 0
        RadioButton55.Checked = ((eedata(15) >> 13) And &H1) <> 0

        ' Bits 14 and 15 select SafeBraking_1x, 2x, 4x or 8x for codes 0 to 3.
        If b15_14_safeBraking = 0 Then
            SafeBraking_1x.Checked = True
        ElseIf b15_14_safeBraking = 1 Then
            SafeBraking_2x.Checked = True
        ElseIf b15_14_safeBraking = 2 Then
            SafeBraking_4x.Checked = True
        ElseIf b15_14_safeBraking = 3 Then
            SafeBraking_8x.Checked = True
        End If

        'EE16
        Dim ocpFilter, ocpResetMode, ocpMaskingControl, firstCycleSpeed, closeLoopAcc, openLoopAcc, bemfLockDetFilter As Integer
        Dim closedLoopDampFactor, startupPositionCapture As Integer

        ' Word 16 fields together cover bits 0 to 15. Open-loop acceleration is bits 8 and 9, and
        ' closed-loop acceleration is bits 10 and 11, although they are extracted in the opposite
        ' order here.
        ocpFilter = (eedata(16)) And &H7
        ocpResetMode = (eedata(16) >> 3) And &H1
        ocpMaskingControl = (eedata(16) >> 4) And &H3
        firstCycleSpeed = (eedata(16) >> 6) And &H3
        closeLoopAcc = (eedata(16) >> 10) And &H3
        openLoopAcc = (eedata(16) >> 8) And &H3
        bemfLockDetFilter = (eedata(16) >> 12) And &H3
        closedLoopDampFactor = (eedata(16) >> 14) And &H1
        startupPositionCapture = (eedata(16) >> 15) And &H1


        ' Codes 0 to 4 select no filter and then the growing filter times. Codes 5 to 7 select the
        ' three disable options. Every 3-bit value has a branch.
        If ocpFilter = 0 Then
            OcpFilter_NoFilter.Checked = True
        ElseIf ocpFilter = 1 Then
            OcpFilter_120ns.Checked = True
        ElseIf ocpFilter = 2 Then
            OcpFilter_240ns.Checked = True
        ElseIf ocpFilter = 3 Then
            OcpFilter_360ns.Checked = True
        ElseIf ocpFilter = 4 Then
            OcpFilter_480ns.Checked = True
        ElseIf ocpFilter = 5 Then
            OcpFilter_DisableHsOcp.Checked = True
        ElseIf ocpFilter = 6 Then
            OcpFilter_DisableLsOcp.Checked = True
        ElseIf ocpFilter = 7 Then
            OcpFilter_DisableOcp.Checked = True
        End If

        If ocpResetMode = 0 Then
            OcpResetMode_MotorRestart.Checked = True
        ElseIf ocpResetMode = 1 Then
            OcpResetMode_5econds.Checked = True
        End If

        If ocpMaskingControl = 0 Then
            OcpMasking_NoMasking.Checked = True
        ElseIf ocpMaskingControl = 1 Then
            OcpMasking_320ns.Checked = True
        ElseIf ocpMaskingControl = 2 Then
            OcpMasking_640ns.Checked = True
        ElseIf ocpMaskingControl = 3 Then
            OcpMasking_1280ns.Checked = True
        End If

        If firstCycleSpeed = 0 Then
            FirstCycleSpeed_p55Hz.Checked = True
        ElseIf firstCycleSpeed = 1 Then
            FirstCycleSpeed_1p1Hz.Checked = True
        ElseIf firstCycleSpeed = 2 Then
            FirstCycleSpeed_2p2Hz.Checked = True
        ElseIf firstCycleSpeed = 3 Then
            FirstCycleSpeed_4p4Hz.Checked = True
        End If

        If closeLoopAcc = 0 Then
            ClosedLoopAccelBuffer_None.Checked = True
        ElseIf closeLoopAcc = 1 Then
            ClosedLoopAccelBuffer_Fast.Checked = True
        ElseIf closeLoopAcc = 2 Then
            ClosedLoopAccelBuffer_Medium.Checked = True
        ElseIf closeLoopAcc = 3 Then
            ClosedLoopAccelBuffer_Slow.Checked = True
        End If

        If openLoopAcc = 0 Then
            OpenLoopAccelBuffer_None.Checked = True
        ElseIf openLoopAcc = 1 Then
            OpenLoopAccelBuffer_Fast.Checked = True
        ElseIf openLoopAcc = 2 Then
            OpenLoopAccelBuffer_Medium.Checked = True
        ElseIf openLoopAcc = 3 Then
            OpenLoopAccelBuffer_Slow.Checked = True
        End If

        If bemfLockDetFilter = 0 Then
            BemfLockDetectFilter_LockDisabled.Checked = True
        ElseIf bemfLockDetFilter = 1 Then
            BemfLockDetectFilter_Robust.Checked = True
        ElseIf bemfLockDetFilter = 2 Then
            BemfLockDetectFilter_Medium.Checked = True
        ElseIf bemfLockDetFilter = 3 Then
            BemfLockDetectFilter_Sensitive.Checked = True
        End If


        ' Bits 14 and 15 are single flags. A 0 checks the higher-numbered button of each pair.
        If closedLoopDampFactor = 0 Then
            RadioButton132.Checked = True
        ElseIf closedLoopDampFactor = 1 Then
            RadioButton131.Checked = True
        End If

        If startupPositionCapture = 0 Then
            RadioButton134.Checked = True
        ElseIf startupPositionCapture = 1 Then
            RadioButton133.Checked = True
        End If
        '*************** EE17 ***********************************************
        Dim _9_setDemandViaI2C, _11_12_applyPositionForceIpdEndAlign, _15_13_holdEndAlign As Integer

        ' Word 17 layout: bits 0 to 8 I2CDemandValue (0 to 511), bit 9 the SetDemandViaI2C check
        ' box, bit 10 the RadioButton196/195 pair, bits 11 and 12 a 2-bit code, and bits 13 to 15
        ' a 3-bit code.
        I2CDemandValue.Value = (eedata(17)) And &H1FF
        _9_setDemandViaI2C = (eedata(17) >> 9) And &H1
        ' In VB, >> binds tighter than And, so this reads as ((eedata(17) >> 10) And 1) = 0.
        If (eedata(17) >> 10 And &H1) = 0 Then
            RadioButton196.Checked = True
        Else
            RadioButton195.Checked = True
        End If

        _11_12_applyPositionForceIpdEndAlign = (eedata(17) >> 11) And &H3
        _15_13_holdEndAlign = (eedata(17) >> 13) And &H7

        If _9_setDemandViaI2C = 0 Then
            SetDemandViaI2C.Checked = False
        Else
            SetDemandViaI2C.Checked = True
        End If

        If _11_12_applyPositionForceIpdEndAlign = 0 Then
            RadioButton194.Checked = True
        ElseIf _11_12_applyPositionForceIpdEndAlign = 1 Then
            RadioButton192.Checked = True
        ElseIf _11_12_applyPositionForceIpdEndAlign = 2 Then
            RadioButton190.Checked = True
        ElseIf _11_12_applyPositionForceIpdEndAlign = 3 Then
            RadioButton188.Checked = True
        End If

        ' The 3-bit code does not follow button numbering. Codes 0 to 3 check the even buttons
        ' 186, 184, 182 and 180, and codes 4 to 7 check the odd buttons 185, 183, 181 and 179.
        If _15_13_holdEndAlign = 0 Then
            RadioButton186.Checked = True
        ElseIf _15_13_holdEndAlign = 1 Then
            RadioButton184.Checked = True
        ElseIf _15_13_holdEndAlign = 2 Then
            RadioButton182.Checked = True
        ElseIf _15_13_holdEndAlign = 3 Then
            RadioButton180.Checked = True
        ElseIf _15_13_holdEndAlign = 4 Then
            RadioButton185.Checked = True
        ElseIf _15_13_holdEndAlign = 5 Then
            RadioButton183.Checked = True
        ElseIf _15_13_holdEndAlign = 6 Then
            RadioButton181.Checked = True
        ElseIf _15_13_holdEndAlign = 7 Then
            RadioButton179.Checked = True
        End If

        ' Word 18 layout: bits 0 to 3 TrackBar36, bits 4 and 5 TrackBar35_DS, bits 6 and 7 an
        ' acquisition code, bits 8 to 13 IpdCurrentThreshold (0 to 63), bits 14 and 15 gate slew
        ' rate. Setting these TrackBar values raises the ValueChanged handlers that refresh their
        ' labels.
        TrackBar36.Value = ((eedata(18) >> 0) And &HF)
        TrackBar35_DS.Value = ((eedata(18) >> 4) And &H3)

        Dim _7_6_acqDuration As Integer
        _7_6_acqDuration = (eedata(18) >> 6) And &H3
        If _7_6_acqDuration = 0 Then
            RadioButton144.Checked = True
        ElseIf _7_6_acqDuration = 1 Then
            RadioButton143.Checked = True
        ElseIf _7_6_acqDuration = 2 Then
            RadioButton142.Checked = True
        ElseIf _7_6_acqDuration = 3 Then
            RadioButton141.Checked = True
        End If

        IpdCurrentThreshold.Value = ((eedata(18) >> 8) And &H3F)

        Dim _15_14_gateSlewRate As Integer
        _15_14_gateSlewRate = (eedata(18) >> 14) And &H3
        If _15_14_gateSlewRate = 0 Then
            GateSlewRate_0.Checked = True
        ElseIf _15_14_gateSlewRate = 1 Then
            GateSlewRate_1.Checked = True
        ElseIf _15_14_gateSlewRate = 2 Then
            GateSlewRate_2.Checked = True
        End If


        '***********************************************************************

        'EEPROM Address 19
        TrackBar27_DS.Value = ((eedata(19)) >> 0) And &HFF

        'EEPROM Address 19
        CissFalling.Value = ((eedata(19) >> 8) And &HF)
        ' Word 19 is split into bits 0 to 7, 8 to 11 and 12 to 15. Example: &HA3FF gives
        ' TrackBar27_DS 255, CissFalling 3 and CissRising 10.
        CissRising.Value = ((eedata(19) >> 12) And &HF)

        ' Both bytes of word 20 are raised to their control's Minimum when they are below it.
        ' Neither byte can exceed 255, and only the lower bound is enforced.
        If ((eedata(20) >> 0) And &HFF) < RatedVoltage.Minimum Then
            RatedVoltage.Value = RatedVoltage.Minimum
        Else
            RatedVoltage.Value = ((eedata(20) >> 0) And &HFF)
        End If

        If ((eedata(20) >> 8) And &HFF) < SenseResistor.Minimum Then
            SenseResistor.Value = SenseResistor.Minimum
        Else
            SenseResistor.Value = ((eedata(20) >> 8) And &HFF)
        End If


        'EEPROM address 21

        Dim _1_0_supplyTime, _9_8_speedInputOffTimeout, _11_10_acceptSpeedInputDelay, _12_slightMoveApplyAlign As Integer
        Dim _13_triggerOnPwmOnly, _14_braking, _15_minStandbywhenBrakecycleDone, _7_5_slightMoveControlDemand As Integer

        ' Word 21 layout: bits 0 and 1 supply time code, bits 5 to 7 slight-move demand, bits 8
        ' and 9 speed-input timeout, bits 10 and 11 accept delay, and bits 12 to 15 four flags.
        ' Bits 2 to 4 are not read.
        _1_0_supplyTime = (eedata(21) >> 0) And &H3
        _7_5_slightMoveControlDemand = (eedata(21) >> 5) And &H7
        _9_8_speedInputOffTimeout = (eedata(21) >> 8) And &H3
        _11_10_acceptSpeedInputDelay = (eedata(21) >> 10) And &H3
        _12_slightMoveApplyAlign = (eedata(21) >> 12) And &H1
        _13_triggerOnPwmOnly = (eedata(21) >> 13) And &H1
        _14_braking = (eedata(21) >> 14) And &H1
        _15_minStandbywhenBrakecycleDone = (eedata(21) >> 15) And &H1

        If _1_0_supplyTime = 0 Then
            RadioButton148.Checked = True
        ElseIf _1_0_supplyTime = 1 Then
            RadioButton147.Checked = True
        ElseIf _1_0_supplyTime = 2 Then
            RadioButton146.Checked = True
        ElseIf _1_0_supplyTime = 3 Then
            RadioButton145.Checked = True
        End If

        ' The 3-bit code (0 to 7) is assigned directly, so SlightMoveControlDemand's range must
        ' admit it or the assignment throws.
        SlightMoveControlDemand.Value = _7_5_slightMoveControlDemand

        If _11_10_acceptSpeedInputDelay = 0 Then
            RadioButton170.Checked = True
        ElseIf _11_10_acceptSpeedInputDelay = 1 Then
            RadioButton169.Checked = True
        ElseIf _11_10_acceptSpeedInputDelay = 2 Then
            RadioButton168.Checked = True
        ElseIf _11_10_acceptSpeedInputDelay = 3 Then
            RadioButton167.Checked = True
        End If


        ' The timeout codes do not rise with the times in the button names. Code 1 is the shortest
        ' and code 3 the longest.
        If _9_8_speedInputOffTimeout = 0 Then
            SpeedInputOff_9p7.Checked = True
        ElseIf _9_8_speedInputOffTimeout = 1 Then
            SpeedInputOff_5p8.Checked = True
        ElseIf _9_8_speedInputOffTimeout = 2 Then
            SpeedInputOff_12p8.Checked = True
        ElseIf _9_8_speedInputOffTimeout = 3 Then
            SpeedInputOff_19p5.Checked = True
        End If

        If _12_slightMoveApplyAlign = 0 Then
            RadioButton172.Checked = True
        ElseIf _12_slightMoveApplyAlign = 1 Then
            RadioButton171.Checked = True
        End If

        If _13_triggerOnPwmOnly = 0 Then
            RadioButton174.Checked = True
        ElseIf _13_triggerOnPwmOnly = 1 Then
            RadioButton173.Checked = True
        End If

        If _14_braking = 0 Then
            RadioButton178.Checked = True
        ElseIf _14_braking = 1 Then
            RadioButton177.Checked = True
        End If

        ' A 0 checks Standby_Enabled and a 1 checks Standby_Disabled.
        If _15_minStandbywhenBrakecycleDone = 0 Then
            Standby_Enabled.Checked = True
        ElseIf _15_minStandbywhenBrakecycleDone = 1 Then
            Standby_Disabled.Checked = True
        End If

        'EEPROM address 22
        If ((eedata(22) >> 0) And &H3F) < SpeedResponseTimeConstant_FreqToRPM.Minimum Then
            ' The 6-bit field (0 to 63) is clamped on both sides into the control's
            ' Minimum..Maximum range before it is assigned. Example: with a maximum of 40, a
            ' stored 63 displays as 40.
            SpeedResponseTimeConstant_FreqToRPM.Value = SpeedResponseTimeConstant_FreqToRPM.Minimum
        ElseIf ((eedata(22) >> 0) And &H3F) > SpeedResponseTimeConstant_FreqToRPM.Maximum Then
            SpeedResponseTimeConstant_FreqToRPM.Value = SpeedResponseTimeConstant_FreqToRPM.Maximum
        Else
            SpeedResponseTimeConstant_FreqToRPM.Value = ((eedata(22) >> 0) And &H3F)
        End If

        Dim b7_6_lockDetRestartCycle, _8_brakeMode, _9_softOffTime As Integer
        Dim _10_VibrationLockDetect, _11_lockDetReset, _12_dtCompensation, _13_OnTheFlyBrakeEntry, _14_standbyOnTheFlytrigger, _15_OcpThreshold As Integer
        ' Word 22 layout: bits 0 to 5 handled above, bits 6 and 7 the restart-attempt code, and
        ' bits 8 to 15 eight one-bit options, each driving one pair of buttons.
        b7_6_lockDetRestartCycle = (eedata(22) >> 6) And &H3
        If b7_6_lockDetRestartCycle = 0 Then
            LockDetectRestartAttempt_Always.Checked = True
        ElseIf b7_6_lockDetRestartCycle = 1 Then
            LockDetectRestartAttempt_3x.Checked = True
        ElseIf b7_6_lockDetRestartCycle = 2 Then
            LockDetectRestartAttempt_5x.Checked = True
        ElseIf b7_6_lockDetRestartCycle = 3 Then
            LockDetectRestartAttempt_10x.Checked = True
        End If

        _8_brakeMode = (eedata(22) >> 8) And &H1
        If _8_brakeMode = 0 Then
            BrakeMode_WhenSafe.Checked = True
        ElseIf _8_brakeMode = 1 Then
            BrakeMode_Uncontrolled.Checked = True
        End If

        _9_softOffTime = (eedata(22) >> 9) And &H1
        If _9_softOffTime = 0 Then
            SoftOffTime_1s.Checked = True
        ElseIf _9_softOffTime = 1 Then
            SoftOffTime_4s.Checked = True
        End If

        _10_VibrationLockDetect = (eedata(22) >> 10) And &H1
        If _10_VibrationLockDetect = 0 Then
            VibrationLockDetect_Disabled.Checked = True
        ElseIf _10_VibrationLockDetect = 1 Then
            VibrationLockDetect_Enabled.Checked = True
        End If

        _11_lockDetReset = (eedata(22) >> 11) And &H1
        If _11_lockDetReset = 0 Then
            LockDetectReset_5s.Checked = True
        ElseIf _11_lockDetReset = 1 Then
            LockDetectReset_10s.Checked = True
        End If

        _12_dtCompensation = (eedata(22) >> 12) And &H1
        If _12_dtCompensation = 0 Then
            DeadtimeCompensation_Disabled.Checked = True
        ElseIf _12_dtCompensation = 1 Then
            DeadtimeCompensation_Enabled.Checked = True
        End If

        _13_OnTheFlyBrakeEntry = (eedata(22) >> 13) And &H1

        If _13_OnTheFlyBrakeEntry = 0 Then
            RadioButton214.Checked = True
        ElseIf _13_OnTheFlyBrakeEntry = 1 Then
            RadioButton213.Checked = True
        End If

        _14_standbyOnTheFlytrigger = (eedata(22) >> 14) And &H1
        If _14_standbyOnTheFlytrigger = 0 Then
            RadioButton218.Checked = True
        ElseIf _14_standbyOnTheFlytrigger = 1 Then
            RadioButton217.Checked = True
        End If

        _15_OcpThreshold = (eedata(22) >> 15) And &H1
        If _15_OcpThreshold = 0 Then
            OcpVdsThreshold_1V.Checked = True
        ElseIf _15_OcpThreshold = 1 Then
            OcpVdsThreshold_2V.Checked = True
        End If

        ' Word 23 is kept as read. The write path checks the trim by passing the word read back
        ' from address 23 to checkTrim.
        _ee23 = eedata(23)

    End Sub

    ''' <summary>
    ''' Packs all controls through generateEepromData and writes the 24 words into tbRegSet as four
    ''' uppercase hex digits, for example 18932 becomes 49F4. The array returned by
    ''' generateEepromData replaces the one created on the declaration. Any exception from packing
    ''' reaches the caller.
    ''' </summary>
    Sub UserToManual()
        Dim eedata(24) As Integer
        eedata = generateEepromData()
        For i = 0 To 23
            tbRegSet(i).Text = eedata(i).ToString("X4")
        Next
    End Sub

    ''' <summary>
    ''' Converts the 24 hex boxes with HexToDecimal and parses the result into the controls. Index
    ''' 24 of the 25-slot array stays 0, and parseEepromData does not read it.
    ''' </summary>
    Sub ManualToUser()
        Dim eedata(24) As Integer

        For i = 0 To 23
            eedata(i) = HexToDecimal(tbRegSet(i).Text)
        Next

        parseEepromData(eedata)
    End Sub


    ''' <summary>
    ''' Runs on ValueChanged, so the label also updates when parseEepromData sets the value, not
    ''' only when the user scrolls.
    ''' </summary>
    Private Sub TrackBar36_Scroll(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TrackBar36.ValueChanged
        Label236.Text = "= " + TrackBar36.Value.ToString
    End Sub

    Private Sub TrackBar35_Scroll(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TrackBar35_DS.ValueChanged
        Label234.Text = "= " + TrackBar35_DS.Value.ToString
    End Sub

    ''' <summary>
    ''' Logs the packed image as hex followed by its index, between blank lines. If packing throws,
    ''' only "Invalid configuration" is logged and nothing is listed.
    ''' </summary>
    Private Sub configToConsole_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles configToConsole.Click
        Dim n As String
        Dim v As String
        Dim eedata(24) As Integer
        Try
            eedata = generateEepromData()
        Catch x As Exception
            v = "Invalid configuration"
            Add(v, False)
            Exit Sub
        End Try

        v = ""
        Add(v, False)


        For i = 0 To 23

            n = eedata(i).ToString("X4")
            n = n + "   " + i.ToString
            Add(n, False)
        Next

        v = ""
        Add(v, False)
    End Sub

    ''' <summary>
    ''' Lists the words from loadDefault with the index first and the hex value second, the reverse
    ''' of configToConsole's order.
    ''' </summary>
    Private Sub Button32_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim v As String
        Dim eedata(24) As Integer
        eedata = loadDefault()

        For i = 0 To 23
            v = i.ToString + " " + eedata(i).ToString("X4")
            Add(v, False)
        Next

        v = ""
        Add(v, False)

    End Sub

    ''' <summary>
    ''' UserToManual must run first because displayWrote reads the hex boxes it fills. Any exception
    ''' from packing or from the write sequence is reported through inputError. If packing fails,
    ''' nothing is written.
    ''' </summary>
    Private Sub WriteEEPROM_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles WriteEEPROM.Click
        Try
            UserToManual()
            writeVerifyEepromWriteShadow()
        Catch x As Exception
            inputError()
        End Try
    End Sub

    Sub inputError()
        Dim v As String
        v = ""
        Add(v, False)
        v = "Input settings error"
        Add(v, False)
        v = "Please check configuration"
        Add(v, False)
    End Sub


    ''' <summary>
    ''' The steps run in a fixed order: clear eeCheckFailed, write every word, stop quietly if
    ''' noAckRecived reports no acknowledgement, write the shadow registers, check trim against word
    ''' 23 read back, list what was written, and report the result. The outcome reported depends on
    ''' whether any step in between set eeCheckFailed.
    ''' </summary>
    Sub writeVerifyEepromWriteShadow()
        Dim v As String

        eeCheckFailed = False
        writeEEAll()

        If noAckRecived() Then
            Exit Sub
        End If

        v = ""
        Add(v, False)

        writeShadowAll()

        v = ""
        Add(v, False)
        v = "Checking trim data"
        Add(v, False)

        checkTrim(readEE(23))

        displayWrote()

        If eeCheckFailed Then
            v = "EEPROM data verification FAILED"
            Add(v, False)
            Exit Sub
        End If

        v = "EEPROM data was verified OK"
        Add(v, False)

    End Sub


    ''' <summary>
    ''' Prints addresses 0 to &amp;H17 (0 to 23) from the hex boxes, each with its decimal value,
    ''' for example "10 : 0x49F4   (18932)". An address where dontSkip is false prints as skipped.
    ''' The listing stops as soon as adapterOK is false.
    ''' </summary>
    Sub displayWrote()
        Dim v As String
        v = ""
        Add(v, False)

        v = ""
        Add(v, False)

        v = ""
        Add(v, False)
        v = "Wrote to " + appName + " EEPROM:"
        Add(v, False)
        v = "Address : Data (Decimal Data)"
        Add(v, False)

        For i = 0 To &H17
            If Not adapterOK Then Exit Sub
            If dontSkip(i) Then
                v = i.ToString("00") + " : 0x" + tbRegSet(i).Text + "   (" + HexToDecimal(tbRegSet(i).Text).ToString + ")"
                Add(v, False)
            Else
                v = i.ToString("00") + " : (skipped)"
                Add(v, False)
            End If
        Next
        v = ""
        Add(v, False)
    End Sub


    ''' <summary>
    ''' Every control that feeds word 8 routes here, so any change repacks the whole word and sends
    ''' it to writeShadow for address 8.
    ''' </summary>
    Private Sub update_shadow8(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AccelRange_Low.Click, AccelRange_High.Click, Direction_ACB.Click, Direction_ABC.Click, PwmInputFreq_High.Click, PwmInputFreq_Low.Click, SpeedControl_OpenLoop.Click, SpeedControl_ClosedLoop.Click, DigitalSpeedMode_PWM.Click, DigitalSpeedMode_Clock.Click, RatedSpeed.ValueChanged
        writeShadow(8, 2, eepromWord8())
    End Sub

    ''' <summary>
    ''' Mirrors the word 8 parse: a checked first button of a pair gives 0. IIf returns Object,
    ''' which is converted on assignment to the Integer locals. Adding fields equals OR-ing them
    ''' only while RatedSpeed stays within 11 bits. Example: RatedSpeed 291 with PwmInputFreq_Low
    ''' checked gives 291 + 32768 = 33059 (&amp;H8123).
    ''' </summary>
    Function eepromWord8() As Integer
        Dim bit8_11, bit8_12, bit8_13, bit8_14, bit8_15 As Integer

        bit8_11 = IIf(SpeedControl_OpenLoop.Checked, 0, 1)
        bit8_12 = IIf(DigitalSpeedMode_PWM.Checked, 0, 1)
        bit8_13 = IIf(AccelRange_Low.Checked, 0, 1)
        bit8_14 = IIf(Direction_ACB.Checked, 0, 1)
        bit8_15 = IIf(PwmInputFreq_High.Checked, 0, 1)

        Return RatedSpeed.Value + (bit8_11 << 11) + (bit8_12 << 12) + (bit8_13 << 13) + (bit8_14 << 14) + (bit8_15 << 15)
    End Function

    Private Sub update_shadow9(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AccelerationAtStartup.ValueChanged, MotorResistance.ValueChanged
        writeShadow(9, 2, eepromWord9())
    End Sub

    ''' <summary>
    ''' Low byte plus high byte. Example: 5 and 26 give 5 + 6656 = 6661 (&amp;H1A05), which parses
    ''' back to the same two values.
    ''' </summary>
    Function eepromWord9() As Integer
        Return AccelerationAtStartup.Value + (MotorResistance.Value << 8)
    End Function

    Private Sub update_shadow10(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButtonA11.Click, RadioButtonA12.Click, StartupCurrentLimit_2.Click, StartupCurrentLimit_1_4.Click, StartupCurrentLimit_3_8.Click, StartupCurrentLimit_1_2.Click, StartupCurrentLimit_5_8.Click, StartupCurrentLimit_3_4.Click, StartupCurrentLimit_7_8.Click, StartupCurrentLimit_1.Click, SpdMode_Digital.Click, SpdMode_Analog.Click, RatedCurrent.ValueChanged
        writeShadow(10, 2, eepromWord10())
    End Sub

    Function eepromWord10() As Integer
        Dim bit10_13_14_15, bit10_11, bit10_12 As Integer

        bit10_12 = IIf(RadioButtonA11.Checked, 0, 1)

        ' StartupCurrentLimit_2 is not tested. It falls to the Else and packs code 0, matching the
        ' parse, and the same happens when no limit button is checked.
        If StartupCurrentLimit_1_4.Checked = True Then
            bit10_13_14_15 = 1
        ElseIf StartupCurrentLimit_3_8.Checked = True Then
            bit10_13_14_15 = 2
        ElseIf StartupCurrentLimit_1_2.Checked = True Then
            bit10_13_14_15 = 3
        ElseIf StartupCurrentLimit_5_8.Checked = True Then
            bit10_13_14_15 = 4
        ElseIf StartupCurrentLimit_3_4.Checked = True Then
            bit10_13_14_15 = 5
        ElseIf StartupCurrentLimit_7_8.Checked = True Then
            bit10_13_14_15 = 6
        ElseIf StartupCurrentLimit_1.Checked = True Then
            bit10_13_14_15 = 7
        Else
            bit10_13_14_15 = 0
        End If

        bit10_11 = IIf(SpdMode_Digital.Checked, 0, 1)
        ' Bits 11 and 12 match parseEepromData. Example: rated current 500, limit code 2 and the
        ' second speed mode give 500 + (1 << 11) + (2 << 13) = 18932, shown as 49F4.
        Return RatedCurrent.Value + (bit10_11 << 11) + (bit10_12 << 12) + (bit10_13_14_15 << 13)

    End Function

    Private Sub update_shadow11(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton35.Click, RadioButton34.Click, RadioButton27.Click, RadioButton26.Click, RadioButton9.Click, RadioButton10.Click, OpedDriveTestmode_Disabled.Click, OpedDriveTestmode_Enabled.Click, RadioButton61.Click, RadioButton60.Click, DirectDriveAngle_Disabled.Click, DirectDriveAngle_Enabled.Click, MaxStartCurrent_Disabled.Click, MaxStartCurrent_Enabled.Click, CurrentControl_Disabled.Click, CurrentControl_Enabled.Click, RadioButton77.Click, RadioButton76.Click, RadioButton79.Click, RadioButton78.Click, StartupMode_6pulseIpd.Click, StartupMode_2pulseIpd.Click, StartupMode_SlightMove.Click, StartupMode_AlignGo.Click, DelayStandbyUntilStationary_Disabled.Click, DelayStandbyUntilStationary_Enabled.Click, RadioButton75.Click, RadioButton74.Click, ExtendLockDetectMask_Disabled.Click, ExtendLockDetectMask_Enabled.Click, RadioButton69.Click, RadioButton68.Click
        writeShadow(11, 2, eepromWord11())
    End Sub

    ''' <summary>
    ''' Uses the typed If operator instead of IIf. Example: with every flag at 0 except
    ''' OpedDriveTestmode_Enabled, and StartupMode_AlignGo selected, the result is 8 + (3 &lt;&lt;
    ''' 10) = 3080 (&amp;H0C08).
    ''' </summary>
    Function eepromWord11() As Integer

        Dim bit11_0, bit11_1, bit11_2, bit11_3, bit11_4, bit11_5, bit11_6, bit11_7, bit11_8 As Integer
        Dim bit11_9, bit11_10_11, bit11_12, bit11_13, bit11_14, bit11_15 As Integer

        bit11_0 = If(RadioButton35.Checked, 0, 1)
        bit11_1 = If(RadioButton27.Checked, 0, 1)
        bit11_2 = If(RadioButton10.Checked, 0, 1)
        bit11_3 = If(OpedDriveTestmode_Disabled.Checked, 0, 1)
        bit11_4 = If(RadioButton61.Checked, 0, 1)
        bit11_5 = If(DirectDriveAngle_Disabled.Checked, 0, 1)
        bit11_6 = If(MaxStartCurrent_Disabled.Checked, 0, 1)
        bit11_7 = If(CurrentControl_Disabled.Checked, 0, 1)
        bit11_8 = If(RadioButton77.Checked, 0, 1)
        bit11_9 = If(RadioButton79.Checked, 0, 1)

        ' If no startup mode button is checked, bit11_10_11 keeps the default Integer value 0, the
        ' same code as 6-pulse IPD.
        If StartupMode_6pulseIpd.Checked = True Then
            bit11_10_11 = 0
        ElseIf StartupMode_2pulseIpd.Checked = True Then
            bit11_10_11 = 1
        ElseIf StartupMode_SlightMove.Checked = True Then
            bit11_10_11 = 2
        ElseIf StartupMode_AlignGo.Checked = True Then
            bit11_10_11 = 3
        End If

        bit11_12 = If(DelayStandbyUntilStationary_Disabled.Checked, 0, 1)
        bit11_13 = If(RadioButton75.Checked, 0, 1)
        bit11_14 = If(ExtendLockDetectMask_Disabled.Checked, 0, 1)
        bit11_15 = If(RadioButton69.Checked, 0, 1)

        Return bit11_0 + (bit11_1 << 1) + (bit11_2 << 2) + (bit11_3 << 3) + (bit11_4 << 4) + (bit11_5 << 5) + (bit11_6 << 6) + (bit11_7 << 7) + (bit11_8 << 8) + (bit11_9 << 9) + (bit11_10_11 << 10) + (bit11_12 << 12) + (bit11_13 << 13) + (bit11_14 << 14) + (bit11_15 << 15)

    End Function
    Private Sub update_shadow12(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PositionObserverP.ValueChanged, MotorInductance.ValueChanged, OverSpeedFault_Disabled.Click, OverSpeedFault_Enabled.Click, OpenWindowTestmode_Disabled.Click, OpenWindowTestmode_Enabled.Click
        writeShadow(12, 2, eepromWord12())
    End Sub

    ''' <summary>
    ''' MotorInductance goes to bits 8 to 12 and must stay below 32 to keep clear of bit 13. No term
    ''' is placed at bit 14.
    ''' </summary>
    Function eepromWord12() As Integer

        Dim bit12_13, bit12_15 As Integer

        bit12_13 = IIf(OverSpeedFault_Disabled.Checked, 0, 1)
        bit12_15 = IIf(OpenWindowTestmode_Disabled.Checked, 0, 1)

        Return PositionObserverP.Value + (MotorInductance.Value << 8) + (bit12_13 << 13) + (bit12_15 << 15)
    End Function

    Private Sub update_shadow13(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PositionObserverI.ValueChanged, TrackBar13_DS.ValueChanged, RadioButton153.Click, RadioButton152.Click, RadioButton151.Click, RadioButton154.Click, DelayStart_Disabled.Click, DelayStart_Enabled.Click, RadioButton158.Click, RadioButton157.Click
        writeShadow(13, 2, eepromWord13())
    End Sub

    ''' <summary>
    ''' bit13_13_12 uses the same button order as the parse. TrackBar13_DS must stay within 0 to 15
    ''' so that it does not run into bit 12.
    ''' </summary>
    Function eepromWord13() As Integer

        Dim bit13_13_12, bit13_14, bit13_15 As Integer
        If RadioButton153.Checked = True Then
            bit13_13_12 = 1
        ElseIf RadioButton152.Checked = True Then
            bit13_13_12 = 2
        ElseIf RadioButton151.Checked = True Then
            bit13_13_12 = 3
        Else
            bit13_13_12 = 0
        End If

        bit13_14 = IIf(DelayStart_Disabled.Checked, 0, 1)
        bit13_15 = If(RadioButton158.Checked, 0, 1)
        ' Fields go to bits 0-7, 8-11, 12-13, 14 and 15, matching the parse.
        Return PositionObserverI.Value + (TrackBar13_DS.Value << 8) + (bit13_13_12 << 12) + (bit13_14 << 14) + (bit13_15 << 15)

    End Function


    Private Sub update_shadow14(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TrackBar34_DS.ValueChanged, TrackBar8_DS.ValueChanged, FgPinMode_Enabled.Click, FgPinMode_Disabled.Click, RadioButton228.Click, RadioButton227.Click, RadioButton224.Click, RadioButton223.Click, RadioButton222.Click, RadioButton221.Click
        writeShadow(14, 2, eepromWord14())
    End Sub

    ''' <summary>
    ''' Each If tests the second button of a pair and yields 1, the reverse of the other pack
    ''' functions. The result is the same while exactly one button of each pair is checked.
    ''' TrackBar8_DS is placed from bit 8 upward without a mask.
    ''' </summary>
    Function eepromWord14() As Integer
        Dim bit14_4, bit14_5, bit14_6, bit14_7 As Integer
        bit14_4 = If(FgPinMode_Disabled.Checked, 1, 0)
        bit14_5 = If(RadioButton227.Checked, 1, 0)
        bit14_6 = If(RadioButton223.Checked, 1, 0)
        bit14_7 = If(RadioButton221.Checked, 1, 0)
        Return TrackBar34_DS.Value + (bit14_4 << 4) + (bit14_5 << 5) + (bit14_6 << 6) + (bit14_7 << 7) + (TrackBar8_DS.Value << 8)
    End Function

    Private Sub update_shadow15(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SoftOff_Enabled.Click, SoftOff_Disabled.Click, RadioButton28.Click, RadioButton4.Click, RadioButton30.Click, RadioButton29.Click, DeadTime.ValueChanged, StartupLockDetect_Disabled.Click, StartupLockDetect_5deg.Click, StartupLockDetect_9deg.Click, StartupLockDetect_13deg.Click, RadioButton54.Click, RadioButton53.Click, RadioButton84.Click, RadioButton83.Click, SoftOn_Enabled.Click, SoftOn_Disabled.Click, RadioButton52.Click, RadioButton51.Click, RadioButton55.Click, RadioButton82.Click, SafeBraking_1x.Click, SafeBraking_2x.Click, SafeBraking_4x.Click, SafeBraking_8x.Click
        writeShadow(15, 2, eepromWord15())
    End Sub

    ''' <summary>
    ''' DeadTime goes to bits 8 to 11 without a mask, so it must stay within 0 to 15. Example: every
    ''' one-bit option at 0, StartupLockDetect_9deg, DeadTime 5 and SafeBraking_4x give 8 + 1280 +
    ''' 32768 = 34056 (&amp;H8508).
    ''' </summary>
    Function eepromWord15() As Integer

        Dim bit15_0, bit15_1, bit15_3_2, bit15_4, bit15_5, bit15_6, bit15_7, bit15_11_8, bit15_12, bit15_13 As Integer
        Dim bit15_15_14 As Integer
        bit15_0 = If(RadioButton28.Checked, 0, 1)
        bit15_1 = If(RadioButton30.Checked, 0, 1)
        ' If no lock detect button is checked, bit15_3_2 stays 0. bit15_15_14 below behaves the
        ' same way when no safe-braking button is checked.
        If StartupLockDetect_Disabled.Checked = True Then
            bit15_3_2 = 0
        ElseIf StartupLockDetect_5deg.Checked = True Then
            bit15_3_2 = 1
        ElseIf StartupLockDetect_9deg.Checked = True Then
            bit15_3_2 = 2
        ElseIf StartupLockDetect_13deg.Checked = True Then
            bit15_3_2 = 3
        End If

        bit15_4 = If(RadioButton54.Checked, 0, 1)
        bit15_5 = If(RadioButton84.Checked, 0, 1)
        bit15_6 = If(SoftOff_Enabled.Checked, 0, 1)
        bit15_7 = If(SoftOn_Disabled.Checked, 0, 1)
        bit15_11_8 = DeadTime.Value
        bit15_12 = If(RadioButton52.Checked, 0, 1)
        bit15_13 = If(RadioButton82.Checked, 0, 1)

        If SafeBraking_1x.Checked Then
            bit15_15_14 = 0
        ElseIf SafeBraking_2x.Checked Then
            bit15_15_14 = 1
        ElseIf SafeBraking_4x.Checked Then
            bit15_15_14 = 2
        ElseIf SafeBraking_8x.Checked Then
            bit15_15_14 = 3
        End If

        Return bit15_0 + (bit15_1 << 1) + (bit15_3_2 << 2) + (bit15_4 << 4) + (bit15_5 << 5) + (bit15_6 << 6) + (bit15_7 << 7) + (bit15_11_8 << 8) + (bit15_12 << 12) + (bit15_13 << 13) + (bit15_15_14 << 14)
    End Function


End Class
