Imports System.IO
Imports System.Runtime.Serialization.Formatters.Binary

Partial Public Class D4156
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Runs once at form load. It opens the DC590B link, reads two register values, writes them
    ''' back with 0x40 ORed into the second, and restores saved values from the data file. It then
    ''' does one full read and display before starting the timer. End on a failed open stops the
    ''' process, so nothing below runs without a link.
    ''' </summary>
    Public Sub MainForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' FTDIopenbyname reports its result as text, and only the exact string "Open failed"
        ' counts as failure.
        If DC590B.FTDIopenbyname("USB SERIAL CONTROLLER") = "Open failed" Then
            MessageBox.Show("OBDEREN4156 GUI: DC590 board not found!", "Error", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            End
        End If

        Dim OBDEREN4156SubAddress0 As Byte
        Dim OBDEREN4156SubAddress5 As Byte

        DC590B.FTDIsend("MX") ' Clear out Buffer just in case

        DC590B.FTDIsend("sSC1QRp") ' Issue a quick read to get the subaddress limits
        DC590B.FTDIreceive(4)
        ' QR command will read back 4 bytes
        ' Will read back Subaddress 0 first
        ' and Subaddress 5 last
        OBDEREN4156SubAddress0 = Val("&H" & Strings.Left(DC590B.strReadBuffer, 2))
        ' Right(…, 2) takes the final two characters of the reply as the second value.
        OBDEREN4156SubAddress5 = Val("&H" & Strings.Right(DC590B.strReadBuffer, 2))
        OBDEREN4156SubAddress5 = OBDEREN4156SubAddress5 Or &H40 ' Force OTG enable 1

        ' Each value goes into the command as two hex digits, so the four branches add a "0"
        ' before whichever value is below 16. For example, 0x0A and 0x45 take the second branch
        ' and send sSC0S0AS45p.
        If OBDEREN4156SubAddress0 < 16 And OBDEREN4156SubAddress5 < 16 Then
            DC590B.FTDIsend("sSC0S0" & Hex(OBDEREN4156SubAddress0) & "S0" & Hex(OBDEREN4156SubAddress5) & "p")
        ElseIf OBDEREN4156SubAddress0 < 16 Then
            DC590B.FTDIsend("sSC0S0" & Hex(OBDEREN4156SubAddress0) & "S" & Hex(OBDEREN4156SubAddress5) & "p")
        ElseIf OBDEREN4156SubAddress5 < 16 Then
            DC590B.FTDIsend("sSC0S" & Hex(OBDEREN4156SubAddress0) & "S0" & Hex(OBDEREN4156SubAddress5) & "p")
        Else
            DC590B.FTDIsend("sSC0S" & Hex(OBDEREN4156SubAddress0) & "S" & Hex(OBDEREN4156SubAddress5) & "p")
        End If

        DC590B.FTDIsend("MI") ' Set up for ASCII output display

        ' The path is relative, so the file is looked up in the current working directory. Without
        ' it, beta and the Rclprog1, Rclprog2 and Rprog fields keep their current values, and beta
        ' feeds the temperature formula in Updateknobs.
        If File.Exists("OBDEREN4156Data.dat") Then

            Dim OBDEREN4155NewData As New OBDEREN4155PersistentData

            Using inputstream As New FileStream("OBDEREN4156Data.dat", FileMode.Open)
                Dim formatter As New BinaryFormatter
                ' Deserialize returns Object, and the assignment converts it at run time. A file
                ' holding another type therefore throws inside Load.
                OBDEREN4155NewData = formatter.Deserialize(inputstream)
                beta = OBDEREN4155NewData.Beta
                Rclprog1 = OBDEREN4155NewData.RCLPROG1
                Rclprog2 = OBDEREN4155NewData.RCLPROG2
                Rprog = OBDEREN4155NewData.RPROG
            End Using
        End If

        updatecurrentlabels()
        Readall() 'Read all OBDEREN4156 registers and update the GUI
        ReadIRQb() 'Read OBDEREN4156 INTbar pin and update the GUI
        Updateknobs() ' Display HEX readback values in binary controls
        ' Tick events run on the UI thread, so none can fire until Load returns, and the
        ' assignment below lands before the first tick.
        Timer1.Enabled = True ' Enable the GUI timer to update STAT values and INTbar status
        ' 8 lies outside the 0 to 7 range of the three status bits, so the next Updateknobs copies
        ' the live status instead of comparing with it.
        PreviousChargerStatus = 8 ' Force a full update on the first run

    End Sub

    ''' <summary>
    ''' Reads registers 0 to 6 in one batch and copies each two-character hex reply into its
    ''' textbox, where Updateknobs decodes it. The boxes are overwritten only on a clean read, so
    ''' after a failure they keep the last good values.
    ''' </summary>
    Private Sub Readall()
        ' This routine reads all OBDEREN4156 registers and updates the register controls
        Dim LoopCounter As Integer
        Dim exitcode As DialogResult
        Dim readsuccess As Boolean = False
        ' MessageBox.Show below pumps messages. A running timer could then start a second Readall
        ' on the same link while the first waits for the user.
        Timer1.Enabled = False    ' First turn override the timer

        ' The seven commands differ only in the 00 to 06 field, and only the last ends with p. The
        ' textbox mapping below takes the replies in that register order.
        DC590B.FTDIsend("sS12S00sS13Q")
        DC590B.FTDIsend("sS12S01sS13Q")
        DC590B.FTDIsend("sS12S02sS13Q")
        DC590B.FTDIsend("sS12S03sS13Q")
        DC590B.FTDIsend("sS12S04sS13Q")
        DC590B.FTDIsend("sS12S05sS13Q")
        DC590B.FTDIsend("sS12S06sS13Qp")

        ' 14 is seven registers times two hex characters. For any other return text, readsuccess
        ' stays False and no textbox changes.
        If DC590B.FTDIreceive(14) = "Read success" Then readsuccess = True

        ' Every character is scanned, because a failure can appear at any register's position, and
        ' "X" and "N" are not hex digits. Cancel ends the process. Retry leaves the loop with
        ' readsuccess False, so the boxes stay as they were until the next call reads again.
        For LoopCounter = 1 To 14
            If Mid(DC590B.strReadBuffer, LoopCounter, 1) = "X" Then
                exitcode = MessageBox.Show("Communication with OBDEREN4156 target board lost", "Error", MessageBoxButtons.RetryCancel, MessageBoxIcon.Exclamation)
                If exitcode = DialogResult.Cancel Then
                    End
                ElseIf exitcode = DialogResult.Retry Then
                    readsuccess = False
                    Exit For
                End If
            ElseIf Mid(DC590B.strReadBuffer, LoopCounter, 1) = "N" Then
                exitcode = MessageBox.Show("OBDEREN4156 is not ACKing I2C transactions", "Warning", MessageBoxButtons.RetryCancel, MessageBoxIcon.Information)
                If exitcode = DialogResult.Cancel Then
                    End
                ElseIf exitcode = DialogResult.Retry Then
                    readsuccess = False
                    Exit For
                End If
            End If
        Next LoopCounter

        If readsuccess = True Then
            ' Characters 1-2 are register 0, 3-4 register 1, and so on up to 13-14 for register 6.
            ' A reply starting "9A05" puts 9A in textboxSubaddress0 and 05 in textboxSubaddress1.
            textboxSubaddress0.Text = Strings.Left(DC590B.strReadBuffer, 2)
            textboxSubaddress1.Text = Mid(DC590B.strReadBuffer, 3, 2)
            textboxSubaddress2.Text = Mid(DC590B.strReadBuffer, 5, 2)
            textboxSubaddress3.Text = Mid(DC590B.strReadBuffer, 7, 2)
            textboxSubaddress4.Text = Mid(DC590B.strReadBuffer, 9, 2)
            textboxSubaddress5.Text = Mid(DC590B.strReadBuffer, 11, 2)
            textboxSubaddress6.Text = Strings.Right(DC590B.strReadBuffer, 2)
        End If

        ' This runs on every path except End, including after a failed read.
        Timer1.Enabled = True

    End Sub

    ''' <summary>
    ''' Each SendSubaddress routine writes one register with its textbox text pasted in verbatim, so
    ''' the text must already be exactly two hex digits. The input handlers pad it before calling.
    ''' No reply is read.
    ''' </summary>
    Private Sub SendSubaddress0()
        DC590B.FTDIsend("sS12S00S" & textboxSubaddress0.Text & "p")
    End Sub
    Private Sub SendSubaddress1()
        DC590B.FTDIsend("sS12S01S" & textboxSubaddress1.Text & "p")
    End Sub
    Private Sub SendSubaddress2()
        DC590B.FTDIsend("sS12S02S" & textboxSubaddress2.Text & "p")
    End Sub
    Private Sub SendSubaddress3()
        DC590B.FTDIsend("sS12S03S" & textboxSubaddress3.Text & "p")
    End Sub
    Private Sub SendSubaddress4()
        DC590B.FTDIsend("sS12S04S" & textboxSubaddress4.Text & "p")
    End Sub
    Private Sub SendSubaddress5()
        DC590B.FTDIsend("sS12S05S" & textboxSubaddress5.Text & "p")
    End Sub
    Private Sub SendSubaddress6()
        DC590B.FTDIsend("sS12S06S" & textboxSubaddress6.Text & "p")
    End Sub
    ''' <summary>
    ''' Decodes the seven register textboxes into control states and status labels without talking
    ''' to the board, so it shows whatever the last Readall left. Setting Checked here does not
    ''' raise Click, so the input handlers do not write the values back.
    ''' </summary>
    Private Sub Updateknobs()
        ' Update the analogous controls for the registers
        Dim hexdata As Byte
        Dim VTemp As Single

        ' Subaddress 0
        hexdata = Val("&H" & textboxSubaddress0.Text)
        ' Bits 4-0 of Subaddress 0 are the same as the radio controls
        ' Bit 7 is the UVCL enable, Bit 5 is the lockout ID_EN
        If (hexdata And DisableUVCLMask) Then
            checkboxInputUVCL.Checked = True
        Else
            checkboxInputUVCL.Checked = False
        End If

        ' Bit 5 maps to two buttons: set checks radioLockoutID, and clear checks radioEnOTGwID.
        If (hexdata And LockoutIDMask) Then
            radioLockoutID.Checked = True
        Else
            radioEnOTGwID.Checked = True
        End If

        hexdata = hexdata And ILIMbitsMask ' Drop the high bits, as we've already pulled this data

        ' CLPROG1 is tested first. A masked value that matches no constant falls through to
        ' radioU100mA, so an unknown code is shown as 100 mA.
        If hexdata = ILIMCLPROG1Mask Then
            radioUCLPROG1.Checked = True
        ElseIf hexdata = ILIM100mAMask Then
            radioU100mA.Checked = True
        ElseIf hexdata = ILIM25mAMask Then
            radioU25mA.Checked = True
        ElseIf hexdata = ILIM500mAMask Then
            radioU500mA.Checked = True
        ElseIf hexdata = ILIM600mAMask Then
            radioU600mA.Checked = True
        ElseIf hexdata = ILIM700mAMask Then
            radioU700mA.Checked = True
        ElseIf hexdata = ILIM800mAMask Then
            radioU800mA.Checked = True
        ElseIf hexdata = ILIM900mAMask Then
            radioU900mA.Checked = True
        ElseIf hexdata = ILIM1000mAMask Then
            radioU1000mA.Checked = True
        ElseIf hexdata = ILIM1250mAMask Then
            radioU1250mA.Checked = True
        ElseIf hexdata = ILIM1500mAMask Then
            radioU1500mA.Checked = True
        ElseIf hexdata = ILIM1750mAMask Then
            radioU1750mA.Checked = True
        ElseIf hexdata = ILIM2000mAMask Then
            radioU2000mA.Checked = True
        ElseIf hexdata = ILIM2250mAMask Then
            radioU2250mA.Checked = True
        ElseIf hexdata = ILIM2500mAMask Then
            radioU2500mA.Checked = True
        ElseIf hexdata = ILIM2750mAMask Then
            radioU2750mA.Checked = True
        ElseIf hexdata = ILIM3000mAMask Then
            radioU3000mA.Checked = True
        Else
            radioU100mA.Checked = True
        End If


        ' Subaddress 1
        hexdata = Val("&H" & textboxSubaddress1.Text)
        ' Bits 4-0 of Subaddress 1 are the same as the radio controls
        ' Bit 7 is the Switch, Bit 6:5 Timer Preload

        If (hexdata And PriorityMask) Then
            radioUSBInput.Checked = True
        Else
            radioWALLInput.Checked = True
        End If

        ' Testing the full TimerbitsMask first keeps code 11 from matching the single-bit tests
        ' below, since each of those would also pass with both bits set.
        If ((hexdata And TimerbitsMask) = TimerbitsMask) Then
            radioTimer2.Checked = True
        ElseIf (hexdata And Timer8HourMask) = Timer8HourMask Then
            radioTimer8.Checked = True
        ElseIf (hexdata And Timer1HourMask) = Timer1HourMask Then
            radioTimer1.Checked = True
        Else
            radioTimer4.Checked = True
        End If


        hexdata = hexdata And ILIMbitsMask ' Drop the high bits, as we've already pulled this data

        If hexdata = ILIMCLPROG1Mask Then
            radioWCLPROG1.Checked = True
        ElseIf hexdata = ILIM100mAMask Then
            radioW100mA.Checked = True
        ElseIf hexdata = ILIM25mAMask Then
            radioW25mA.Checked = True
        ElseIf hexdata = ILIM500mAMask Then
            radioW500mA.Checked = True
        ElseIf hexdata = ILIM600mAMask Then
            radioW600mA.Checked = True
        ElseIf hexdata = ILIM700mAMask Then
            radioW700mA.Checked = True
        ElseIf hexdata = ILIM800mAMask Then
            radioW800mA.Checked = True
        ElseIf hexdata = ILIM900mAMask Then
            radioW900mA.Checked = True
        ElseIf hexdata = ILIM1000mAMask Then
            radioW1000mA.Checked = True
        ElseIf hexdata = ILIM1250mAMask Then
            radioW1250mA.Checked = True
        ElseIf hexdata = ILIM1500mAMask Then
            radioW1500mA.Checked = True
        ElseIf hexdata = ILIM1750mAMask Then
            radioW1750mA.Checked = True
        ElseIf hexdata = ILIM2000mAMask Then
            radioW2000mA.Checked = True
        ElseIf hexdata = ILIM2250mAMask Then
            radioW2250mA.Checked = True
        ElseIf hexdata = ILIM2500mAMask Then
            radioW2500mA.Checked = True
        ElseIf hexdata = ILIM2750mAMask Then
            radioW2750mA.Checked = True
        ElseIf hexdata = ILIM3000mAMask Then
            radioW3000mA.Checked = True
        Else
            radioW100mA.Checked = True
        End If

        ' Subaddress 2
        hexdata = Val("&H" & textboxSubaddress2.Text)
        ' Bits 3:2 of Subaddress 2 are the same as the radio controls
        ' Bits 1:0 are Cx Setting

        If ((hexdata And VfloatMask) = VfloatMask) Then
            ' This branch is reached only when both VfloatMask bits are set. As with the timer
            ' bits, the two-bit mask comes first so that 11 is not read as a single-bit code.
            radioVFLOAT420.Checked = True
        ElseIf (hexdata And Vfloat410Mask) = Vfloat410Mask Then
            radioVFLOAT410.Checked = True
        ElseIf (hexdata And Vfloat415Mask) = Vfloat415Mask Then
            radioVFLOAT415.Checked = True
        Else
            radioVFLOAT405.Checked = True
        End If

        ' The same ordering applies to CoverXMask and its two single-bit codes.
        If ((hexdata And CoverXMask) = CoverXMask) Then
            radioCXSET5.Checked = True
        ElseIf (hexdata And CoverX20Mask) = CoverX20Mask Then
            radioCXSET20.Checked = True
        ElseIf (hexdata And CoverX02Mask) = CoverX02Mask Then
            radioCXSET2.Checked = True
        Else
            radioCXSET10.Checked = True
        End If

        hexdata = hexdata And ICHARGEMask ' Drop the low bits, as we've already pulled this data

        ' There is no Else, so a value that matches none of the charge masks leaves the current
        ' radio choice unchanged.
        If hexdata = ICHARGEMask Then
            radioIcharge100.Checked = True
        ElseIf hexdata = ICHARGE9375Mask Then
            radioIcharge9375.Checked = True
        ElseIf hexdata = ICHARGE8750Mask Then
            radioIcharge8750.Checked = True
        ElseIf hexdata = ICHARGE8125Mask Then
            radioIcharge8125.Checked = True
        ElseIf hexdata = ICHARGE7500Mask Then
            radioIcharge7500.Checked = True
        ElseIf hexdata = ICHARGE6875Mask Then
            radioIcharge6875.Checked = True
        ElseIf hexdata = ICHARGE6250Mask Then
            radioIcharge6250.Checked = True
        ElseIf hexdata = ICHARGE5625Mask Then
            radioIcharge5625.Checked = True
        ElseIf hexdata = ICHARGE5000Mask Then
            radioIcharge5000.Checked = True
        ElseIf hexdata = ICHARGE4375Mask Then
            radioIcharge4375.Checked = True
        ElseIf hexdata = ICHARGE3750Mask Then
            radioIcharge3750.Checked = True
        ElseIf hexdata = ICHARGE3125Mask Then
            radioIcharge3125.Checked = True
        ElseIf hexdata = ICHARGE2500Mask Then
            radioIcharge2500.Checked = True
        ElseIf hexdata = ICHARGE1875Mask Then
            radioIcharge1875.Checked = True
        ElseIf hexdata = ICHARGE1250Mask Then
            radioIcharge1250.Checked = True
        ElseIf hexdata = &H0 Then
            radioIcharge0000.Checked = True
        End If

        ' Subaddress 3
        hexdata = Val("&H" & textboxSubaddress3.Text)
        ' Digest some of the flag bits and update associated checkboxes
        ' Bit 4 = ID Detect
        ' Bit 3 = EN_OTG_BOOST

        If (hexdata And IDDetectMask) = IDDetectMask Then
            checkboxIDDETECT.Checked = True
            checkboxIDDETECT.BackColor = System.Drawing.Color.Green
            checkboxIDDETECT.Text = "ID Detect = Enable OTG Boost Regulator"
        Else
            checkboxIDDETECT.Checked = False
            checkboxIDDETECT.BackColor = System.Drawing.Color.Yellow
            checkboxIDDETECT.Text = "ID Detect = Do Not Enable OTG Boost Regulator"
        End If

        If (hexdata And EnBoostMask) = EnBoostMask Then
            checkboxENBOOST.Checked = True
            checkboxENBOOST.BackColor = System.Drawing.Color.Green
            checkboxENBOOST.Text = "OTG Boost Regulator Enabled"
        Else
            checkboxENBOOST.Checked = False
            checkboxENBOOST.BackColor = System.Drawing.Color.Yellow
            checkboxENBOOST.Text = "OTG Boost Regulator Not Enabled"
        End If

        ' NTCSTATMask is checked before the cold and hot codes, so it wins if its bits are also
        ' present.
        If (hexdata And NTCSTATMask) = NTCSTATMask Then
            textboxNTCStatus.Text = "Overtemperature"
            checkboxNTCSTAT.Checked = True
            checkboxNTCSTAT.BackColor = System.Drawing.Color.Red
            checkboxNTCSTAT.Text = "NTC Temperature Over 60°C"
        ElseIf (hexdata And NTCSTATColdMask) = NTCSTATColdMask Then
            textboxNTCStatus.Text = "NTC too cold to charge"
            checkboxNTCSTAT.Checked = False
            checkboxNTCSTAT.BackColor = System.Drawing.Color.Yellow
            checkboxNTCSTAT.Text = "NTC Temperature Below 0°C"
        ElseIf (hexdata And NTCSTATHotMask) = NTCSTATHotMask Then
            textboxNTCStatus.Text = "NTC too hot to charge"
            checkboxNTCSTAT.Checked = False
            checkboxNTCSTAT.BackColor = System.Drawing.Color.Yellow
            checkboxNTCSTAT.Text = "NTC Temperature Above 40°C"
        Else
            textboxNTCStatus.Text = "NTC is Normal"
            checkboxNTCSTAT.Checked = False
            checkboxNTCSTAT.BackColor = System.Drawing.Color.Green
            checkboxNTCSTAT.Text = "NTC Temperature Between 0°C and 40°C"
        End If

        ' We now have bits 7:5 left which can only be data bits
        ' Update Status bits
        hexdata = (hexdata And ChargerStatusMask) >> 5 ' Drop the low bits, as we've already pulled this data
        ' PreviousChargerStatus follows the live status only while no interrupt is pending. While
        ' InterruptFlag reads "Interrupt Pending" it stays frozen, so textboxPreviousChargerStatus
        ' keeps the state from before the change. This depends on ReadIRQb having set
        ' InterruptFlag first.
        If PreviousChargerStatus = 8 Then
            PreviousChargerStatus = hexdata
        ElseIf (PreviousChargerStatus <> hexdata) And (InterruptFlag.Text <> "Interrupt Pending") Then
            PreviousChargerStatus = hexdata
        End If

        If PreviousChargerStatus = 0 Then
            textboxPreviousChargerStatus.Text = "Charger Off"
        ElseIf PreviousChargerStatus = 1 Then
            textboxPreviousChargerStatus.Text = "Low Battery voltage -- trickle charging"
        ElseIf PreviousChargerStatus = 2 Then
            textboxPreviousChargerStatus.Text = "Charging battery at Constant Current"
        ElseIf PreviousChargerStatus = 3 Then
            textboxPreviousChargerStatus.Text = "Charging battery at Constant Voltage, I(BAT) > C/x"
        ElseIf PreviousChargerStatus = 4 Then
            textboxPreviousChargerStatus.Text = "Charging battery at Constant Voltage, I(BAT) < C/x"
        ElseIf PreviousChargerStatus = 5 Then
            textboxPreviousChargerStatus.Text = "NTC Too Hot To Charge"
        ElseIf PreviousChargerStatus = 6 Then
            textboxPreviousChargerStatus.Text = "NTC Too Cold To Charge"
        ElseIf PreviousChargerStatus = 7 Then
            textboxPreviousChargerStatus.Text = "NTC Critically Hot"
        End If

        ' For example, register 3 at 0x6C has bits 7 to 5 equal to 011, which the shift turns into
        ' 3.
        If hexdata = 0 Then
            textboxChargerStatus.Text = "Charger Off"
        ElseIf hexdata = 1 Then
            textboxChargerStatus.Text = "Low Battery voltage -- trickle charging"
        ElseIf hexdata = 2 Then
            textboxChargerStatus.Text = "Charging battery at Constant Current"
        ElseIf hexdata = 3 Then
            textboxChargerStatus.Text = "Charging battery at Constant Voltage, I(BAT) > C/x"
        ElseIf hexdata = 4 Then
            textboxChargerStatus.Text = "Charging battery at Constant Voltage, I(BAT) < C/x"
        ElseIf hexdata = 5 Then
            textboxChargerStatus.Text = "NTC Too Hot To Charge"
        ElseIf hexdata = 6 Then
            textboxChargerStatus.Text = "NTC Too Cold To Charge"
        ElseIf hexdata = 7 Then
            textboxChargerStatus.Text = "NTC Critically Hot"
        End If

        ' Subaddress 4
        hexdata = Val("&H" & textboxSubaddress4.Text)
        ' Digest the flag bits and update associated checkboxes
        ' Bit 7 = Power Present
        ' Bit 6 = USB Sense 
        ' Bit 5 = Wall Sense
        ' Bit 4 = Input Current Limit Active
        ' Bit 3 = Input UVCL Active

        If (hexdata And EXTPWRGDMask) = EXTPWRGDMask Then
            checkboxEXTPWRGD.Checked = True
            checkboxEXTPWRGD.BackColor = System.Drawing.Color.Green
            checkboxEXTPWRGD.Text = "External Power Available"
        Else
            checkboxEXTPWRGD.Checked = False
            checkboxEXTPWRGD.BackColor = System.Drawing.Color.Red
            checkboxEXTPWRGD.Text = "External Power Not Available"
        End If

        If (hexdata And USBSENSGDMask) = USBSENSGDMask Then
            checkboxUSBSENSGD.Checked = True
            checkboxUSBSENSGD.BackColor = System.Drawing.Color.Green
            checkboxUSBSENSGD.Text = "USB Input Power Available"
        Else
            checkboxUSBSENSGD.Checked = False
            checkboxUSBSENSGD.BackColor = System.Drawing.Color.Red
            checkboxUSBSENSGD.Text = "USB Input Power Not Available"
        End If

        If (hexdata And WALLSENSGDMask) = WALLSENSGDMask Then
            checkboxWALLSENSGD.Checked = True
            checkboxWALLSENSGD.BackColor = System.Drawing.Color.Green
            checkboxWALLSENSGD.Text = "WALL Power Available"
        Else
            checkboxWALLSENSGD.Checked = False
            checkboxWALLSENSGD.BackColor = System.Drawing.Color.Red
            checkboxWALLSENSGD.Text = "WALL Power Not Available"
        End If

        If (hexdata And AtILIMMask) = AtILIMMask Then ' Input Current Limit?
            checkboxATILIM.Checked = True
            checkboxATILIM.BackColor = System.Drawing.Color.Red
            checkboxATILIM.Text = "Input Current Limit Detected"
        Else
            checkboxATILIM.Checked = False
            checkboxATILIM.BackColor = System.Drawing.Color.Green
            checkboxATILIM.Text = "Input Current Limit Not Detected"
        End If

        If (hexdata And AtUVCLMask) = AtUVCLMask Then ' Input UVCL Active?
            checkboxINPUTUVCLACTIVE.Checked = True
            checkboxINPUTUVCLACTIVE.BackColor = System.Drawing.Color.Red
            checkboxINPUTUVCLACTIVE.Text = "Input UV Current Limit Detected"
        Else
            checkboxINPUTUVCLACTIVE.Checked = False
            checkboxINPUTUVCLACTIVE.BackColor = System.Drawing.Color.Green
            checkboxINPUTUVCLACTIVE.Text = "Input UV Current Limit Not Detected"
        End If

        If (hexdata And OVPActiveMask) = OVPActiveMask Then ' Input OVP?
            checkboxOVPACTIVE.Checked = True
            checkboxOVPACTIVE.BackColor = System.Drawing.Color.Red
            checkboxOVPACTIVE.Text = "Input OverVoltage Detected"
        Else
            checkboxOVPACTIVE.Checked = False
            checkboxOVPACTIVE.BackColor = System.Drawing.Color.Green
            checkboxOVPACTIVE.Text = "Input OverVoltage Not Detected"
        End If

        ' A fault bit takes priority. Otherwise the enable bit is read again from
        ' textboxSubaddress3, because hexdata now holds register 4. With no fault and boost off,
        ' Checked is still set but shown yellow.
        If (hexdata And OTGFaultMask) = OTGFaultMask Then
            checkboxOTGFAULT.Checked = True
            checkboxOTGFAULT.BackColor = System.Drawing.Color.Red
            checkboxOTGFAULT.Text = "OTG Boost Regulator Fault Detected"
        ElseIf (Val("&H" & textboxSubaddress3.Text) And EnBoostMask) Then
            checkboxOTGFAULT.Checked = False
            checkboxOTGFAULT.BackColor = System.Drawing.Color.Green
            checkboxOTGFAULT.Text = "OTG Boost Regulator Operating Normally"
        Else
            checkboxOTGFAULT.Checked = True
            checkboxOTGFAULT.BackColor = System.Drawing.Color.Yellow
            checkboxOTGFAULT.Text = "OTG Regulator Not On"
        End If

        If (hexdata And BadCellMask) = BadCellMask Then
            checkboxBADCELL.Checked = True
            checkboxBADCELL.BackColor = System.Drawing.Color.Red
            checkboxBADCELL.Text = "Bad Battery Cell Detected"
        Else
            checkboxBADCELL.Checked = False
            checkboxBADCELL.BackColor = System.Drawing.Color.Green
            checkboxBADCELL.Text = "Bad Battery Cell Not Detected"
        End If

        ' Subaddress 5
        hexdata = Val("&H" & textboxSubaddress5.Text)
        ' Bits 7:1 are ADCINVAL

        hexdata = hexdata >> 1

        ' With x = Kspan·code + Koffset, this is the beta equation T = beta / (ln(x/(1−x)) +
        ' beta/T0), with x/(1−x) taken as the resistance ratio. After the shift, code runs 0 to
        ' 127. x must lie strictly between 0 and 1, or the log is NaN or infinite and that value
        ' reaches the box.
        VTemp = beta / (Math.Log((Kspan * hexdata + Koffset) / (1 - Kspan * hexdata - Koffset)) + beta / T0)
        ' Subtracting 273.15 converts kelvin to °C, and rounding keeps one decimal, so 298.15 K
        ' shows as 25.
        VTemp = Math.Round(VTemp - 273.15F, 1)
        textboxTemperature.Text = VTemp.ToString

        ' Subaddress 6
        hexdata = Val("&H" & textboxSubaddress6.Text)
        ' Bit 7 is The UNMASK_CHARGER bit
        ' Bit 6 is The UNMASK_FAULTS bit
        ' Bit 5 is The UNMASK_EXT_PWR bit
        ' Bit 4 is The UNMASK_OTG bit
        ' Bit 3 is The UNMASK_IILIM bit
        ' Bit 2 is The UNMASK_INPUT_UVCL bit
        ' Bit 1 is the user force OTG bit

        If (hexdata And ChargerInterruptMask) = ChargerInterruptMask Then
            ' Each register 6 bit is tested on its own, so any combination of the checkboxes can
            ' be set.
            checkboxUNMASKCHARGER.Checked = True
        Else
            checkboxUNMASKCHARGER.Checked = False
        End If
        If (hexdata And FaultsInterruptMask) = FaultsInterruptMask Then
            checkboxUNMASKFAULTS.Checked = True
        Else
            checkboxUNMASKFAULTS.Checked = False
        End If
        If (hexdata And ExtpowerInterruptMask) = ExtpowerInterruptMask Then
            checkboxUNMASKEXTPOWER.Checked = True
        Else
            checkboxUNMASKEXTPOWER.Checked = False
        End If
        If (hexdata And OTGInterruptMask) = OTGInterruptMask Then
            checkboxUNMASKOTG.Checked = True
        Else
            checkboxUNMASKOTG.Checked = False
        End If
        If (hexdata And AtILIMInterruptMask) = AtILIMInterruptMask Then
            checkboxUNMASKATILIM.Checked = True
        Else
            checkboxUNMASKATILIM.Checked = False
        End If
        If (hexdata And InputUVCLInterruptMask) = InputUVCLInterruptMask Then
            checkboxUNMASKINPUTUVCL.Checked = True
        Else
            checkboxUNMASKINPUTUVCL.Checked = False
        End If
        If (hexdata And ForceOTGBoostMask) = ForceOTGBoostMask Then
            checkboxUSERFORCEOTG.Checked = True
        Else
            checkboxUSERFORCEOTG.Checked = False
        End If

        ' First, we need to calculate if the charger is trying to charge:
        hexdata = Val("&H" & textboxSubaddress3.Text)

        ' True when a nonzero charge current is set, external power is good, and a usable input
        ' exists. That means the selected input is present with a limit other than 25 mA, or the
        ' selected input is absent and the other one is present with a limit other than 25 mA.
        TryingToCharge = Not radioIcharge0000.Checked And _
            checkboxEXTPWRGD.Checked And _
            ((checkboxUSBSENSGD.Checked And Not radioU25mA.Checked And radioUSBInput.Checked) Or
            (checkboxUSBSENSGD.Checked And Not radioU25mA.Checked And Not checkboxWALLSENSGD.Checked And radioWALLInput.Checked) Or
            (checkboxWALLSENSGD.Checked And Not radioW25mA.Checked And radioWALLInput.Checked) Or
            (checkboxWALLSENSGD.Checked And Not radioW25mA.Checked And Not checkboxUSBSENSGD.Checked And radioUSBInput.Checked))

        ' OTG is requested by the user-force bit, or by ID detect while radioLockoutID is
        ' unchecked.
        OTGRequest = checkboxUSERFORCEOTG.Checked Or (radioLockoutID.Checked = False And checkboxIDDETECT.Checked = True)

        'Output to Labels as well
        If Not TryingToCharge And Not OTGRequest Then
            ' With neither charging nor OTG requested, the low-battery bit is reported as not
            ' valid, shown yellow although Checked is set.
            checkboxLOWBAT.Checked = True
            checkboxLOWBAT.BackColor = System.Drawing.Color.Yellow
            checkboxLOWBAT.Text = "Low Battery Detect Not Valid"
        ElseIf (hexdata And LowBatMask) = LowBatMask Then
            checkboxLOWBAT.Checked = True
            checkboxLOWBAT.BackColor = System.Drawing.Color.Red
            checkboxLOWBAT.Text = "Low Battery Detected"
        Else
            checkboxLOWBAT.Checked = False
            checkboxLOWBAT.BackColor = System.Drawing.Color.Green
            checkboxLOWBAT.Text = "Low Battery Voltage Not Detected"
        End If
    End Sub

    ''' <summary>
    ''' Reads one status byte, returned as two hex characters, outside the Readall batch. The line
    ''' is active low, so a clear GPIO1StatusMask bit shows as Interrupt Pending.
    ''' </summary>
    Private Sub ReadIRQb()
        ' Update the INTbar control

        DC590B.FTDIsend("MX") ' Clear out Buffer just in case
        DC590B.FTDIsend("sSC1Rp")
        DC590B.FTDIreceive(2)
        Dim hexdata As Byte = Val("&H" & Strings.Left(DC590B.strReadBuffer, 2))
        ' Puts the link back into the mode MainForm_Load leaves it in after the MX above.
        DC590B.FTDIsend("MI") ' Set up for ASCII output display

        If (hexdata And GPIO1StatusMask) = 0 Then
            InterruptFlag.Text = "Interrupt Pending"
            InterruptFlag.BackColor = System.Drawing.Color.Red
        Else
            InterruptFlag.Text = "No Interrupt Pending"
            InterruptFlag.BackColor = System.Drawing.Color.Green
        End If

    End Sub

    ''' <summary>
    ''' This checks the reply to the last DC590B receive. A read failure ends the whole application
    ''' at once through End. Otherwise the first character of strReadBuffer tells a missing board
    ''' ("X") apart from no acknowledge ("N").
    ''' </summary>
    Private Sub TestDC590BStatus()
        If DC590B.FTDIreceive(0) = "Read failed" Then
            MsgBox("I/O error: DC590 board not responding", , "Error!")
            End
        ElseIf Strings.Left(DC590B.strReadBuffer, 1) = "X" Then
            ' Unlike the N case, X only shows a message and returns, so the caller carries on.
            MsgBox("OBDEREN4155 demo board not found!", , "Error!")
        ElseIf Strings.Left(DC590B.strReadBuffer, 1) = "N" Then
            If MsgBox("OBDEREN4155 demo board did not ACK!" + vbCr + vbLf + "Check device address ad click OK or Cancel to quit", MsgBoxStyle.OkCancel, "Error!") = MsgBoxResult.Cancel Then End
        End If
    End Sub

    ''' <summary>
    ''' The board is polled on every tick, with the two reads run before Updateknobs.
    ''' </summary>
    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        Readall()
        ' ReadIRQb must run before Updateknobs, because Updateknobs reads InterruptFlag.Text to
        ' decide whether PreviousChargerStatus may change.
        ReadIRQb()
        Updateknobs()
    End Sub
End Class
