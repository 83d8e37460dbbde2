Partial Public Class D4156
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Bound to Click rather than CheckedChanged, so it runs for user clicks and not when
    ''' Updateknobs sets Checked from a register read. A CheckBox toggles its state before it raises
    ''' Click, so Checked here already holds the new state.
    ''' </summary>
    Private Sub checkboxInputUVCL_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles checkboxInputUVCL.Click
        Dim byteTemp As Byte

        ' The other seven bits come from the text in textboxSubaddress0, not from the chip, so
        ' that text must hold the register's current value. Text above FF makes the conversion to
        ' Byte throw an OverflowException.
        byteTemp = Val("&H" & textboxSubaddress0.Text)
        If checkboxInputUVCL.Checked Then
            ' Bit 7 of register 0 follows the checkbox and bits 6 to 0 pass through unchanged. For
            ' example, 0x2A becomes 0xAA when checked.
            byteTemp = byteTemp Or DisableUVCLMask
        Else
            ' Clearing with 0x7F leaves bits 6 to 0 as they were, so unchecking turns 0xAA back
            ' into 0x2A.
            byteTemp = byteTemp And &H7F
        End If
        ' Hex$ gives a single digit below 16, so the leading zero keeps the box at two digits. For
        ' example, 0x0F shows as "0F".
        If byteTemp < 16 Then
            ' SendSubaddress0 puts this text into its command unchanged, so text "0A" goes out as
            ' sS12S00S0Ap.
            textboxSubaddress0.Text = "0" + Hex$(byteTemp)
        Else
            textboxSubaddress0.Text = Hex$(byteTemp)
        End If

        ' The send follows the text update, so the byte shown in textboxSubaddress0 is the one
        ' this click produced.
        SendSubaddress0()
    End Sub

    ''' <summary>
    ''' A RadioButton becomes checked before Click is raised, so a user click runs the OR below.
    ''' Click also fires on an already checked button, and then the same byte is written again.
    ''' </summary>
    Private Sub radioLockoutID_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles radioLockoutID.Click
        Dim byteTemp As Byte

        ' Val of a blank box gives 0, so in that case the written byte would carry only this
        ' button's bit.
        byteTemp = Val("&H" & textboxSubaddress0.Text)
        If radioLockoutID.Checked Then
            ' radioLockoutID and radioEnOTGwID share bit 5 of register 0. This one sets it and
            ' radioEnOTGwID clears it; neither touches the other bits.
            byteTemp = byteTemp Or LockoutIDMask
        End If
        If byteTemp < 16 Then
            textboxSubaddress0.Text = "0" + Hex$(byteTemp)
        Else
            textboxSubaddress0.Text = Hex$(byteTemp)
        End If

        ' The register is written on every click, even when the byte has not changed.
        SendSubaddress0()
    End Sub

    ''' <summary>
    ''' This is the counterpart of radioLockoutID. Clicking it after radioLockoutID returns bit 5 to
    ''' 0 and keeps the limit code in bits 4 to 0.
    ''' </summary>
    Private Sub radioEnOTGwID_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles radioEnOTGwID.Click
        Dim byteTemp As Byte

        ' This handler and radioLockoutID both start from the text, so the box must already hold
        ' the register's current value.
        byteTemp = Val("&H" & textboxSubaddress0.Text)
        If radioEnOTGwID.Checked Then
            ' Clearing bit 5 with 0xDF undoes radioLockoutID. For example, 0xAF becomes 0x8F.
            byteTemp = byteTemp And &HDF
        End If
        If byteTemp < 16 Then
            textboxSubaddress0.Text = "0" + Hex$(byteTemp)
        Else
            textboxSubaddress0.Text = Hex$(byteTemp)
        End If

        SendSubaddress0()
    End Sub

    ''' <summary>
    ''' The USB current limit buttons write a code into bits 4 to 0 of register 0. Bits 7 to 5,
    ''' which carry the UVCL and bit 5 options, are kept by the 0xE0 mask.
    ''' </summary>
    Private Sub radioU25mA_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles radioU25mA.Click
        Dim byteTemp As Byte

        If radioU25mA.Checked Then
            ' Val reads the lowercase "&h" prefix the same way as "&H".
            byteTemp = Val("&h" + textboxSubaddress0.Text)
            ' All five code bits must be cleared before the OR, because codes differ in more than
            ' one bit. For example, 0x9F with radioU500mA gives 0x80 and then 0x81.
            byteTemp = byteTemp And &HE0
            ' The codes do not run in order of current. 0x00 goes with radioU100mA, 0x01 to 0x0E
            ' step from radioU500mA up to radioU3000mA, and 0x0F goes with radioU25mA.
            byteTemp = byteTemp Or ILIM25mAMask
        End If
        If byteTemp < 16 Then
            textboxSubaddress0.Text = "0" + Hex$(byteTemp)
        Else
            textboxSubaddress0.Text = Hex$(byteTemp)
        End If
        ' No reply is checked here. The next Timer1 tick runs Readall, which reloads
        ' textboxSubaddress0 from the chip and replaces whatever this handler wrote.
        SendSubaddress0()
    End Sub

    ''' <summary>
    ''' Updateknobs also checks this button for any bits 4 to 0 value that matches none of the limit
    ''' masks, so an unrecognised code read from the chip shows up here.
    ''' </summary>
    Private Sub radioU100mA_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles radioU100mA.Click
        Dim byteTemp As Byte

        If radioU100mA.Checked Then
            byteTemp = Val("&h" + textboxSubaddress0.Text)
            ' For example, 0xB7 masked with 0xE0 leaves 0xA0, which keeps bit 7 and bit 5 before
            ' the 100 mA code goes in.
            byteTemp = byteTemp And &HE0
            byteTemp = byteTemp Or ILIM100mAMask
        End If
        If byteTemp < 16 Then
            textboxSubaddress0.Text = "0" + Hex$(byteTemp)
        Else
            textboxSubaddress0.Text = Hex$(byteTemp)
        End If
        SendSubaddress0()
    End Sub

    ''' <summary>
    ''' This follows the same three steps as the other limit buttons: read the text, clear bits 4 to
    ''' 0, then OR in this button's code. Only the mask constant differs.
    ''' </summary>
    Private Sub radioU500mA_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles radioU500mA.Click
        Dim byteTemp As Byte

        If radioU500mA.Checked Then
            byteTemp = Val("&h" + textboxSubaddress0.Text)
            ' For example, text "8C" becomes 0x80 here, so the previous limit code is gone before
            ' ILIM500mAMask is added.
            byteTemp = byteTemp And &HE0
            byteTemp = byteTemp Or ILIM500mAMask
        End If
        If byteTemp < 16 Then
            textboxSubaddress0.Text = "0" + Hex$(byteTemp)
        Else
            textboxSubaddress0.Text = Hex$(byteTemp)
        End If
        SendSubaddress0()
    End Sub

    ''' <summary>
    ''' Only the OR constant separates this handler from its neighbours. A change to the read, pad
    ''' or send steps must be made in each of them.
    ''' </summary>
    Private Sub radioU600mA_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles radioU600mA.Click
        Dim byteTemp As Byte

        If radioU600mA.Checked Then
            byteTemp = Val("&h" + textboxSubaddress0.Text)
            ' For example, 0x1F clears to 0x00, so only the 600 mA code remains after the OR.
            byteTemp = byteTemp And &HE0
            byteTemp = byteTemp Or ILIM600mAMask
        End If
        If byteTemp < 16 Then
            textboxSubaddress0.Text = "0" + Hex$(byteTemp)
        Else
            textboxSubaddress0.Text = Hex$(byteTemp)
        End If
        SendSubaddress0()
    End Sub

    ''' <summary>
    ''' Updateknobs maps this code back to radioU700mA by exact match on the masked value.
    ''' </summary>
    Private Sub radioU700mA_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles radioU700mA.Click
        Dim byteTemp As Byte

        If radioU700mA.Checked Then
            byteTemp = Val("&h" + textboxSubaddress0.Text)
            ' For example, 0x4B clears to 0x40, keeping only bit 6 of the upper three.
            byteTemp = byteTemp And &HE0
            byteTemp = byteTemp Or ILIM700mAMask
        End If
        If byteTemp < 16 Then
            textboxSubaddress0.Text = "0" + Hex$(byteTemp)
        Else
            textboxSubaddress0.Text = Hex$(byteTemp)
        End If
        SendSubaddress0()
    End Sub

    ''' <summary>
    ''' Like the other limit handlers, this writes register 0 only, and register 1's WALL limit
    ''' stays as it is.
    ''' </summary>
    Private Sub radioU800mA_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles radioU800mA.Click
        Dim byteTemp As Byte

        If radioU800mA.Checked Then
            byteTemp = Val("&h" + textboxSubaddress0.Text)
            ' For example, 0xF3 clears to 0xE0, keeping all three upper bits.
            byteTemp = byteTemp And &HE0
            byteTemp = byteTemp Or ILIM800mAMask
        End If
        If byteTemp < 16 Then
            textboxSubaddress0.Text = "0" + Hex$(byteTemp)
        Else
            textboxSubaddress0.Text = Hex$(byteTemp)
        End If
        SendSubaddress0()
    End Sub

    ''' <summary>
    ''' The byte is written through SendSubaddress0 as soon as it is formatted.
    ''' </summary>
    Private Sub radioU900mA_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles radioU900mA.Click
        Dim byteTemp As Byte

        If radioU900mA.Checked Then
            byteTemp = Val("&h" + textboxSubaddress0.Text)
            ' For example, 0x65 clears to 0x60.
            byteTemp = byteTemp And &HE0
            byteTemp = byteTemp Or ILIM900mAMask
        End If
        If byteTemp < 16 Then
            textboxSubaddress0.Text = "0" + Hex$(byteTemp)
        Else
            textboxSubaddress0.Text = Hex$(byteTemp)
        End If
        SendSubaddress0()
    End Sub

    ''' <summary>
    ''' The code for this button is compared in Updateknobs against ILIM1000mAMask after
    ''' ILIMbitsMask strips bits 7 to 5.
    ''' </summary>
    Private Sub radioU1000mA_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles radioU1000mA.Click
        Dim byteTemp As Byte

        If radioU1000mA.Checked Then
            byteTemp = Val("&h" + textboxSubaddress0.Text)
            ' For example, 0xC9 clears to 0xC0.
            byteTemp = byteTemp And &HE0
            byteTemp = byteTemp Or ILIM1000mAMask
        End If
        If byteTemp < 16 Then
            textboxSubaddress0.Text = "0" + Hex$(byteTemp)
        Else
            textboxSubaddress0.Text = Hex$(byteTemp)
        End If
        SendSubaddress0()
    End Sub

    ''' <summary>
    ''' The same 0xE0 clear is used here, so a code in bit 4 left by radioUCLPROG1 is also removed.
    ''' </summary>
    Private Sub radioU1250mA_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles radioU1250mA.Click
        Dim byteTemp As Byte

        If radioU1250mA.Checked Then
            byteTemp = Val("&h" + textboxSubaddress0.Text)
            ' For example, 0x2E clears to 0x20.
            byteTemp = byteTemp And &HE0
            byteTemp = byteTemp Or ILIM1250mAMask
        End If
        If byteTemp < 16 Then
            textboxSubaddress0.Text = "0" + Hex$(byteTemp)
        Else
            textboxSubaddress0.Text = Hex$(byteTemp)
        End If
        SendSubaddress0()
    End Sub

    ''' <summary>
    ''' Updateknobs restores this selection on the next read when bits 4 to 0 equal ILIM1500mAMask.
    ''' </summary>
    Private Sub radioU1500mA_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles radioU1500mA.Click
        Dim byteTemp As Byte

        If radioU1500mA.Checked Then
            byteTemp = Val("&h" + textboxSubaddress0.Text)
            ' For example, 0xA1 clears to 0xA0.
            byteTemp = byteTemp And &HE0
            byteTemp = byteTemp Or ILIM1500mAMask
        End If
        If byteTemp < 16 Then
            textboxSubaddress0.Text = "0" + Hex$(byteTemp)
        Else
            textboxSubaddress0.Text = Hex$(byteTemp)
        End If
        SendSubaddress0()
    End Sub

    ''' <summary>
    ''' Selecting this button replaces any earlier limit code in register 0 and does not combine
    ''' with it.
    ''' </summary>
    Private Sub radioU1750mA_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles radioU1750mA.Click
        Dim byteTemp As Byte

        If radioU1750mA.Checked Then
            byteTemp = Val("&h" + textboxSubaddress0.Text)
            byteTemp = byteTemp And &HE0
            byteTemp = byteTemp Or ILIM1750mAMask
        End If
        If byteTemp < 16 Then
            textboxSubaddress0.Text = "0" + Hex$(byteTemp)
        Else
            textboxSubaddress0.Text = Hex$(byteTemp)
        End If
        SendSubaddress0()
    End Sub

    ''' <summary>
    ''' Only the ILIM2000mAMask constant differs from the neighbouring handlers.
    ''' </summary>
    Private Sub radioU2000mA_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles radioU2000mA.Click
        Dim byteTemp As Byte

        If radioU2000mA.Checked Then
            byteTemp = Val("&h" + textboxSubaddress0.Text)
            byteTemp = byteTemp And &HE0
            byteTemp = byteTemp Or ILIM2000mAMask
        End If
        If byteTemp < 16 Then
            textboxSubaddress0.Text = "0" + Hex$(byteTemp)
        Else
            textboxSubaddress0.Text = Hex$(byteTemp)
        End If
        SendSubaddress0()
    End Sub

    ''' <summary>
    ''' Bits 7 to 5 pass through, so the UVCL and bit 5 choices survive a limit change.
    ''' </summary>
    Private Sub radioU2250mA_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles radioU2250mA.Click
        Dim byteTemp As Byte

        If radioU2250mA.Checked Then
            byteTemp = Val("&h" + textboxSubaddress0.Text)
            byteTemp = byteTemp And &HE0
            byteTemp = byteTemp Or ILIM2250mAMask
        End If
        If byteTemp < 16 Then
            textboxSubaddress0.Text = "0" + Hex$(byteTemp)
        Else
            textboxSubaddress0.Text = Hex$(byteTemp)
        End If
        SendSubaddress0()
    End Sub

    ''' <summary>
    ''' The read, clear, OR, pad and send order is the same as in radioU25mA_Click.
    ''' </summary>
    Private Sub radioU2500mA_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles radioU2500mA.Click
        Dim byteTemp As Byte

        If radioU2500mA.Checked Then
            byteTemp = Val("&h" + textboxSubaddress0.Text)
            byteTemp = byteTemp And &HE0
            byteTemp = byteTemp Or ILIM2500mAMask
        End If
        If byteTemp < 16 Then
            textboxSubaddress0.Text = "0" + Hex$(byteTemp)
        Else
            textboxSubaddress0.Text = Hex$(byteTemp)
        End If
        SendSubaddress0()
    End Sub

    ''' <summary>
    ''' The new code takes effect in the register only when SendSubaddress0 runs at the end.
    ''' </summary>
    Private Sub radioU2750mA_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles radioU2750mA.Click
        Dim byteTemp As Byte

        If radioU2750mA.Checked Then
            byteTemp = Val("&h" + textboxSubaddress0.Text)
            byteTemp = byteTemp And &HE0
            byteTemp = byteTemp Or ILIM2750mAMask
        End If
        If byteTemp < 16 Then
            textboxSubaddress0.Text = "0" + Hex$(byteTemp)
        Else
            textboxSubaddress0.Text = Hex$(byteTemp)
        End If
        SendSubaddress0()
    End Sub

    ''' <summary>
    ''' This is the highest fixed limit among the USB-side buttons.
    ''' </summary>
    Private Sub radioU3000mA_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles radioU3000mA.Click
        Dim byteTemp As Byte

        If radioU3000mA.Checked Then
            byteTemp = Val("&h" + textboxSubaddress0.Text)
            byteTemp = byteTemp And &HE0
            byteTemp = byteTemp Or ILIM3000mAMask
        End If
        If byteTemp < 16 Then
            textboxSubaddress0.Text = "0" + Hex$(byteTemp)
        Else
            textboxSubaddress0.Text = Hex$(byteTemp)
        End If
        SendSubaddress0()
    End Sub

    ''' <summary>
    ''' Updateknobs tests ILIMCLPROG1Mask before any fixed limit, and this button writes that code.
    ''' </summary>
    Private Sub radioUCLPROG1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles radioUCLPROG1.Click
        Dim byteTemp As Byte

        If radioUCLPROG1.Checked Then
            byteTemp = Val("&h" + textboxSubaddress0.Text)
            byteTemp = byteTemp And &HE0
            ' radioUCLPROG1 is the only code with bit 4 set; every fixed limit fits in bits 3 to
            ' 0.
            byteTemp = byteTemp Or ILIMCLPROG1Mask
        End If
        If byteTemp < 16 Then
            textboxSubaddress0.Text = "0" + Hex$(byteTemp)
        Else
            textboxSubaddress0.Text = Hex$(byteTemp)
        End If
        ' Both registers share the ILIM mask constants, and this handler writes only register 0.
        SendSubaddress0()
    End Sub

    ''' <summary>
    ''' Bit 7 of register 1 selects the input: radioUSBInput sets it and radioWALLInput clears it,
    ''' and bits 6 to 0 are kept.
    ''' </summary>
    Private Sub radioUSBInput_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles radioUSBInput.Click
        Dim byteTemp As Byte

        If radioUSBInput.Checked Then
            ' The bits this button does not set come from the text in textboxSubaddress1, so that
            ' text must hold the register's current value.
            byteTemp = Val("&H" + textboxSubaddress1.Text)
            ' PriorityMask is ORed alone, so the timer code and the WALL limit code in bits 6 to 0
            ' are untouched. With bit 7 as the input select, 0x25 becomes 0xA5.
            byteTemp = byteTemp Or PriorityMask
        End If
        If byteTemp < 16 Then
            textboxSubaddress1.Text = "0" + Hex$(byteTemp)
        Else
            textboxSubaddress1.Text = Hex$(byteTemp)
        End If

        ' SendSubaddress1 builds its command from textboxSubaddress1, so the text update above
        ' must come first.
        SendSubaddress1()
    End Sub

    ''' <summary>
    ''' Updateknobs checks this button whenever PriorityMask is clear in a register 1 read.
    ''' </summary>
    Private Sub radioWALLInput_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles radioWALLInput.Click
        Dim byteTemp As Byte

        If radioWALLInput.Checked Then
            byteTemp = Val("&H" + textboxSubaddress1.Text)
            ' The 0x7F mask keeps the timer and limit bits, so 0xC8 becomes 0x48.
            byteTemp = byteTemp And &H7F
        End If
        If byteTemp < 16 Then
            textboxSubaddress1.Text = "0" + Hex$(byteTemp)
        Else
            textboxSubaddress1.Text = Hex$(byteTemp)
        End If

        ' This writes register 1 only. Register 0's USB-side limit stays as it was.
        SendSubaddress1()
    End Sub

    ''' <summary>
    ''' The four timer buttons write a two-bit code into bits 6 and 5 of register 1: radioTimer4 is
    ''' 00, radioTimer8 is 01, radioTimer1 is 10 and radioTimer2 is 11.
    ''' </summary>
    Private Sub radioTimer8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles radioTimer8.Click
        Dim byteTemp As Byte

        If radioTimer8.Checked Then
            byteTemp = Val("&H" + textboxSubaddress1.Text)
            ' 0x9F clears bits 6 and 5 before the OR, so an earlier timer code cannot leave a
            ' stray bit. For example, 0xE5 becomes 0x85 and then 0xA5.
            byteTemp = byteTemp And &H9F
            byteTemp = byteTemp Or Timer8HourMask
        End If
        If byteTemp < 16 Then
            textboxSubaddress1.Text = "0" + Hex$(byteTemp)
        Else
            textboxSubaddress1.Text = Hex$(byteTemp)
        End If

        SendSubaddress1()
    End Sub

    ''' <summary>
    ''' Updateknobs falls back to this button when none of the timer masks match.
    ''' </summary>
    Private Sub radioTimer4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles radioTimer4.Click
        Dim byteTemp As Byte

        If radioTimer4.Checked Then
            byteTemp = Val("&H" + textboxSubaddress1.Text)
            ' Code 00 needs only the clear, with no OR after it.
            byteTemp = byteTemp And &H9F
        End If
        ' For example, 0xF1 clears to 0x91, which leaves code 00 in bits 6 and 5.
        If byteTemp < 16 Then
            textboxSubaddress1.Text = "0" + Hex$(byteTemp)
        Else
            textboxSubaddress1.Text = Hex$(byteTemp)
        End If

        SendSubaddress1()
    End Sub

    ''' <summary>
    ''' Unlike radioTimer8 and radioTimer1, this handler has no clearing step.
    ''' </summary>
    Private Sub radioTimer2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles radioTimer2.Click
        Dim byteTemp As Byte

        If radioTimer2.Checked Then
            byteTemp = Val("&H" + textboxSubaddress1.Text)
            ' ORing 0x60 sets both timer bits whatever they held, so no clearing is needed first.
            ' For example, 0x25 becomes 0x65.
            byteTemp = byteTemp Or TimerbitsMask
        End If
        If byteTemp < 16 Then
            textboxSubaddress1.Text = "0" + Hex$(byteTemp)
        Else
            textboxSubaddress1.Text = Hex$(byteTemp)
        End If

        SendSubaddress1()
    End Sub

    ''' <summary>
    ''' Because of the clear before the OR, switching from radioTimer2 to this button leaves code 10
    ''' and not 11.
    ''' </summary>
    Private Sub radioTimer1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles radioTimer1.Click
        Dim byteTemp As Byte

        If radioTimer1.Checked Then
            byteTemp = Val("&H" + textboxSubaddress1.Text)
            ' For example, 0xA2 (code 01) clears to 0x82 before Timer1HourMask is added.
            byteTemp = byteTemp And &H9F
            byteTemp = byteTemp Or Timer1HourMask
        End If
        If byteTemp < 16 Then
            textboxSubaddress1.Text = "0" + Hex$(byteTemp)
        Else
            textboxSubaddress1.Text = Hex$(byteTemp)
        End If

        ' The timer code is written together with the rest of register 1 in one command.
        SendSubaddress1()
    End Sub

    ''' <summary>
    ''' The WALL current limit buttons use the same codes as the USB buttons, but in bits 4 to 0 of
    ''' register 1. The 0xE0 mask keeps the input select bit and both timer bits.
    ''' </summary>
    Private Sub radioW25mA_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles radioW25mA.Click
        ' This follows the same pattern as the USB limit buttons but on textboxSubaddress1.
        ' Because bit 7 is kept, changing the WALL limit does not switch the selected input.
        Dim byteTemp As Byte

        If radioW25mA.Checked Then
            byteTemp = Val("&h" + textboxSubaddress1.Text)
            ' For example, 0xE4 clears to 0xE0, keeping the input select and both timer bits.
            byteTemp = byteTemp And &HE0
            byteTemp = byteTemp Or ILIM25mAMask
        End If
        If byteTemp < 16 Then
            textboxSubaddress1.Text = "0" + Hex$(byteTemp)
        Else
            textboxSubaddress1.Text = Hex$(byteTemp)
        End If
        ' The USB and WALL limits live in different registers, so this write leaves register 0
        ' alone.
        SendSubaddress1()
    End Sub

    ''' <summary>
    ''' Updateknobs checks this button for any register 1 limit code it does not recognise.
    ''' </summary>
    Private Sub radioW100mA_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles radioW100mA.Click
        Dim byteTemp As Byte

        If radioW100mA.Checked Then
            byteTemp = Val("&h" + textboxSubaddress1.Text)
            byteTemp = byteTemp And &HE0
            byteTemp = byteTemp Or ILIM100mAMask
        End If
        If byteTemp < 16 Then
            textboxSubaddress1.Text = "0" + Hex$(byteTemp)
        Else
            textboxSubaddress1.Text = Hex$(byteTemp)
        End If
        SendSubaddress1()
    End Sub

    Private Sub radioW500mA_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles radioW500mA.Click
        Dim byteTemp As Byte

        If radioW500mA.Checked Then
            byteTemp = Val("&h" + textboxSubaddress1.Text)
            ' For example, 0x9A clears to 0x80, keeping only the input select bit.
            byteTemp = byteTemp And &HE0
            byteTemp = byteTemp Or ILIM500mAMask
        End If
        If byteTemp < 16 Then
            textboxSubaddress1.Text = "0" + Hex$(byteTemp)
        Else
            textboxSubaddress1.Text = Hex$(byteTemp)
        End If
        SendSubaddress1()
    End Sub

    Private Sub radioW600mA_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles radioW600mA.Click
        Dim byteTemp As Byte

        If radioW600mA.Checked Then
            byteTemp = Val("&h" + textboxSubaddress1.Text)
            ' Only the OR constant differs from the other WALL limit handlers.
            byteTemp = byteTemp And &HE0
            byteTemp = byteTemp Or ILIM600mAMask
        End If
        If byteTemp < 16 Then
            textboxSubaddress1.Text = "0" + Hex$(byteTemp)
        Else
            textboxSubaddress1.Text = Hex$(byteTemp)
        End If
        SendSubaddress1()
    End Sub

    Private Sub radioW700mA_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles radioW700mA.Click
        Dim byteTemp As Byte

        If radioW700mA.Checked Then
            byteTemp = Val("&h" + textboxSubaddress1.Text)
            byteTemp = byteTemp And &HE0
            byteTemp = byteTemp Or ILIM700mAMask
        End If
        If byteTemp < 16 Then
            textboxSubaddress1.Text = "0" + Hex$(byteTemp)
        Else
            textboxSubaddress1.Text = Hex$(byteTemp)
        End If
        SendSubaddress1()
    End Sub

    Private Sub radioW800mA_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles radioW800mA.Click
        Dim byteTemp As Byte

        If radioW800mA.Checked Then
            byteTemp = Val("&h" + textboxSubaddress1.Text)
            ' For example, 0x77 clears to 0x60, which keeps both timer bits and clears the input
            ' select.
            byteTemp = byteTemp And &HE0
            byteTemp = byteTemp Or ILIM800mAMask
        End If
        If byteTemp < 16 Then
            textboxSubaddress1.Text = "0" + Hex$(byteTemp)
        Else
            textboxSubaddress1.Text = Hex$(byteTemp)
        End If
        SendSubaddress1()
    End Sub

    Private Sub radioW900mA_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles radioW900mA.Click
        Dim byteTemp As Byte

        If radioW900mA.Checked Then
            byteTemp = Val("&h" + textboxSubaddress1.Text)
            byteTemp = byteTemp And &HE0
            byteTemp = byteTemp Or ILIM900mAMask
        End If
        If byteTemp < 16 Then
            textboxSubaddress1.Text = "0" + Hex$(byteTemp)
        Else
            textboxSubaddress1.Text = Hex$(byteTemp)
        End If
        SendSubaddress1()
    End Sub

    Private Sub radioW1000mA_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles radioW1000mA.Click
        Dim byteTemp As Byte

        If radioW1000mA.Checked Then
            byteTemp = Val("&h" + textboxSubaddress1.Text)
            ' The byte goes out through SendSubaddress1 right after the text update.
            byteTemp = byteTemp And &HE0
            byteTemp = byteTemp Or ILIM1000mAMask
        End If
        If byteTemp < 16 Then
            textboxSubaddress1.Text = "0" + Hex$(byteTemp)
        Else
            textboxSubaddress1.Text = Hex$(byteTemp)
        End If
        SendSubaddress1()
    End Sub

    Private Sub radioW1250mA_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles radioW1250mA.Click
        Dim byteTemp As Byte

        If radioW1250mA.Checked Then
            byteTemp = Val("&h" + textboxSubaddress1.Text)
            byteTemp = byteTemp And &HE0
            byteTemp = byteTemp Or ILIM1250mAMask
        End If
        If byteTemp < 16 Then
            textboxSubaddress1.Text = "0" + Hex$(byteTemp)
        Else
            textboxSubaddress1.Text = Hex$(byteTemp)
        End If
        SendSubaddress1()
    End Sub

    Private Sub radioW1500mA_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles radioW1500mA.Click
        Dim byteTemp As Byte

        If radioW1500mA.Checked Then
            byteTemp = Val("&h" + textboxSubaddress1.Text)
            ' For example, 0x3D clears to 0x20.
            byteTemp = byteTemp And &HE0
            byteTemp = byteTemp Or ILIM1500mAMask
        End If
        If byteTemp < 16 Then
            textboxSubaddress1.Text = "0" + Hex$(byteTemp)
        Else
            textboxSubaddress1.Text = Hex$(byteTemp)
        End If
        SendSubaddress1()
    End Sub

    Private Sub radioW1750mA_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles radioW1750mA.Click
        Dim byteTemp As Byte

        If radioW1750mA.Checked Then
            byteTemp = Val("&h" + textboxSubaddress1.Text)
            byteTemp = byteTemp And &HE0
            byteTemp = byteTemp Or ILIM1750mAMask
        End If
        If byteTemp < 16 Then
            textboxSubaddress1.Text = "0" + Hex$(byteTemp)
        Else
            textboxSubaddress1.Text = Hex$(byteTemp)
        End If
        SendSubaddress1()
    End Sub

    Private Sub radioW2000mA_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles radioW2000mA.Click
        Dim byteTemp As Byte

        If radioW2000mA.Checked Then
            byteTemp = Val("&h" + textboxSubaddress1.Text)
            ' Selecting this button replaces the earlier limit code and does not combine with it.
            byteTemp = byteTemp And &HE0
            byteTemp = byteTemp Or ILIM2000mAMask
        End If
        If byteTemp < 16 Then
            textboxSubaddress1.Text = "0" + Hex$(byteTemp)
        Else
            textboxSubaddress1.Text = Hex$(byteTemp)
        End If
        SendSubaddress1()
    End Sub

    Private Sub radioW2250mA_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles radioW2250mA.Click
        Dim byteTemp As Byte

        If radioW2250mA.Checked Then
            byteTemp = Val("&h" + textboxSubaddress1.Text)
            byteTemp = byteTemp And &HE0
            byteTemp = byteTemp Or ILIM2250mAMask
        End If
        If byteTemp < 16 Then
            textboxSubaddress1.Text = "0" + Hex$(byteTemp)
        Else
            textboxSubaddress1.Text = Hex$(byteTemp)
        End If
        SendSubaddress1()
    End Sub

    Private Sub radioW2500mA_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles radioW2500mA.Click
        Dim byteTemp As Byte

        If radioW2500mA.Checked Then
            byteTemp = Val("&h" + textboxSubaddress1.Text)
            ' Bits 7 to 5 pass through, so the input choice and the timer code survive a limit
            ' change.
            byteTemp = byteTemp And &HE0
            byteTemp = byteTemp Or ILIM2500mAMask
        End If
        If byteTemp < 16 Then
            textboxSubaddress1.Text = "0" + Hex$(byteTemp)
        Else
            textboxSubaddress1.Text = Hex$(byteTemp)
        End If
        SendSubaddress1()
    End Sub

    Private Sub radioW2750mA_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles radioW2750mA.Click
        Dim byteTemp As Byte

        If radioW2750mA.Checked Then
            byteTemp = Val("&h" + textboxSubaddress1.Text)
            byteTemp = byteTemp And &HE0
            byteTemp = byteTemp Or ILIM2750mAMask
        End If
        If byteTemp < 16 Then
            textboxSubaddress1.Text = "0" + Hex$(byteTemp)
        Else
            textboxSubaddress1.Text = Hex$(byteTemp)
        End If
        SendSubaddress1()
    End Sub

    Private Sub radioW3000mA_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles radioW3000mA.Click
        Dim byteTemp As Byte

        If radioW3000mA.Checked Then
            byteTemp = Val("&h" + textboxSubaddress1.Text)
            ' This is the highest fixed limit among the WALL-side buttons.
            byteTemp = byteTemp And &HE0
            byteTemp = byteTemp Or ILIM3000mAMask
        End If
        If byteTemp < 16 Then
            textboxSubaddress1.Text = "0" + Hex$(byteTemp)
        Else
            textboxSubaddress1.Text = Hex$(byteTemp)
        End If
        SendSubaddress1()
    End Sub

    ''' <summary>
    ''' This writes the same ILIMCLPROG1Mask code as radioUCLPROG1, but into register 1.
    ''' </summary>
    Private Sub radioWCLPROG1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles radioWCLPROG1.Click
        Dim byteTemp As Byte

        If radioWCLPROG1.Checked Then
            byteTemp = Val("&h" + textboxSubaddress1.Text)
            byteTemp = byteTemp And &HE0
            byteTemp = byteTemp Or ILIMCLPROG1Mask
        End If
        If byteTemp < 16 Then
            textboxSubaddress1.Text = "0" + Hex$(byteTemp)
        Else
            textboxSubaddress1.Text = Hex$(byteTemp)
        End If
        ' Updateknobs tests ILIMCLPROG1Mask first on register 1 as well, so this choice is shown
        ' again after the next read.
        SendSubaddress1()
    End Sub

End Class
