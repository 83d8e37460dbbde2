Option Explicit On
Imports System.IO

Partial Public Class D4156
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The charge current buttons write a code into bits 7 to 4 of register 2, and the 0x0F mask
    ''' keeps bits 3 to 0.
    ''' </summary>
    Private Sub radioIcharge100_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles radioIcharge100.Click
        Dim byteTemp As Byte

        If radioIcharge100.Checked Then
            ' The bits below the charge code come from the text in textboxSubaddress2, so that
            ' text must hold the register's current value.
            byteTemp = Val("&H" + textboxSubaddress2.Text)
            ' Code 0xF is all ones, so the OR alone sets it whatever the upper bits held. For
            ' example, 0x35 becomes 0xF5.
            byteTemp = byteTemp Or ICHARGEMask
        End If
        If byteTemp < 16 Then
            textboxSubaddress2.Text = "0" + Hex$(byteTemp)
        Else
            textboxSubaddress2.Text = Hex$(byteTemp)
        End If

        SendSubaddress2()
    End Sub

    ''' <summary>
    ''' Each button below radioIcharge100 is one code lower, from radioIcharge9375 at 0xE down to
    ''' radioIcharge6875 at 0xA.
    ''' </summary>
    Private Sub radioIcharge9375_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles radioIcharge9375.Click
        Dim byteTemp As Byte

        If radioIcharge9375.Checked Then
            byteTemp = Val("&H" + textboxSubaddress2.Text)
            ' The upper nibble is cleared first because these codes differ in several bits. For
            ' example, 0xF5 becomes 0x05 and then 0xE5.
            byteTemp = byteTemp And &HF
            byteTemp = byteTemp Or ICHARGE9375Mask
        End If
        If byteTemp < 16 Then
            textboxSubaddress2.Text = "0" + Hex$(byteTemp)
        Else
            textboxSubaddress2.Text = Hex$(byteTemp)
        End If

        SendSubaddress2()
    End Sub

    Private Sub radioIcharge8750_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles radioIcharge8750.Click
        Dim byteTemp As Byte

        If radioIcharge8750.Checked Then
            byteTemp = Val("&H" + textboxSubaddress2.Text)
            byteTemp = byteTemp And &HF
            byteTemp = byteTemp Or ICHARGE8750Mask
        End If
        If byteTemp < 16 Then
            textboxSubaddress2.Text = "0" + Hex$(byteTemp)
        Else
            textboxSubaddress2.Text = Hex$(byteTemp)
        End If

        SendSubaddress2()
    End Sub

    Private Sub radioIcharge8125_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles radioIcharge8125.Click
        Dim byteTemp As Byte

        If radioIcharge8125.Checked Then
            byteTemp = Val("&H" + textboxSubaddress2.Text)
            byteTemp = byteTemp And &HF
            byteTemp = byteTemp Or ICHARGE8125Mask
        End If
        If byteTemp < 16 Then
            textboxSubaddress2.Text = "0" + Hex$(byteTemp)
        Else
            textboxSubaddress2.Text = Hex$(byteTemp)
        End If

        SendSubaddress2()
    End Sub

    Private Sub radioIcharge7500_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles radioIcharge7500.Click
        Dim byteTemp As Byte

        If radioIcharge7500.Checked Then
            byteTemp = Val("&H" + textboxSubaddress2.Text)
            byteTemp = byteTemp And &HF
            byteTemp = byteTemp Or ICHARGE7500Mask
        End If
        If byteTemp < 16 Then
            textboxSubaddress2.Text = "0" + Hex$(byteTemp)
        Else
            textboxSubaddress2.Text = Hex$(byteTemp)
        End If

        SendSubaddress2()
    End Sub

    Private Sub radioIcharge6875_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles radioIcharge6875.Click
        Dim byteTemp As Byte

        If radioIcharge6875.Checked Then
            byteTemp = Val("&H" + textboxSubaddress2.Text)
            byteTemp = byteTemp And &HF
            byteTemp = byteTemp Or ICHARGE6875Mask
        End If
        If byteTemp < 16 Then
            textboxSubaddress2.Text = "0" + Hex$(byteTemp)
        Else
            textboxSubaddress2.Text = Hex$(byteTemp)
        End If

        SendSubaddress2()
    End Sub

    ''' <summary>
    ''' The charge current field is bits 7..4 of register 2. Going by the radio names, code 1 is
    ''' 1250 mA and each step adds 625 mA, so code 9 (&amp;H90) is 6250 mA; code 0 is the 0000
    ''' option. Bits 3..0 are taken from the textbox, so if the textbox differs from the chip, those
    ''' fields are overwritten with the textbox value.
    ''' </summary>
    Private Sub radioIcharge6250_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles radioIcharge6250.Click
        'Modify the current field of the charger control register while leaving the input current limit field alone
        Dim CurrentRegister As Byte

        If radioIcharge6250.Checked = True Then
            ' Val returns a Double that is narrowed to Byte here. A text above FF does not fit a
            ' Byte and throws.
            CurrentRegister = Val("&H" & textboxSubaddress2.Text)   'get register 2 from the textbox
            ' And &HF keeps bits 3..0, which hold the Vfloat and CXSET fields.
            CurrentRegister = CurrentRegister And &HF    'clear bits 7,6,5,4
            CurrentRegister = CurrentRegister Or ICHARGE6250Mask   'Set bits 7,4 for 6250mA
        End If
        ' Hex gives no leading zero, so values below &H10 get a "0" in front and the textbox
        ' always holds two digits. For example, &H0C becomes "0C", not "C".
        If CurrentRegister < &H10 Then
            textboxSubaddress2.Text = "0" & Hex(CurrentRegister)
        Else
            textboxSubaddress2.Text = Hex(CurrentRegister)
        End If
        ' The textbox is written before sending, and it stays the copy of register 2 that the next
        ' handler reads back.
        Call SendSubaddress2()

    End Sub

    Private Sub radioIcharge5625_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles radioIcharge5625.Click
        'Modify the current field of the charger control register while leaving the input current limit field alone
        Dim CurrentRegister As Byte

        If radioIcharge5625.Checked = True Then
            CurrentRegister = Val("&H" & textboxSubaddress2.Text)   'get register 2 from the textbox
            CurrentRegister = CurrentRegister And &HF    'clear bits 7,6,5,4
            CurrentRegister = CurrentRegister Or ICHARGE5625Mask   'Set bit 7 for 5625mA
        End If
        If CurrentRegister < &H10 Then
            textboxSubaddress2.Text = "0" & Hex(CurrentRegister)
        Else
            textboxSubaddress2.Text = Hex(CurrentRegister)
        End If
        Call SendSubaddress2()

    End Sub

    Private Sub radioIcharge5000_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles radioIcharge5000.Click
        'Modify the current field of the charger control register while leaving the input current limit field alone
        Dim CurrentRegister As Byte

        If radioIcharge5000.Checked = True Then
            CurrentRegister = Val("&H" & textboxSubaddress2.Text)   'get register 2 from the textbox
            CurrentRegister = CurrentRegister And &HF    'clear bits 7,6,5,4
            CurrentRegister = CurrentRegister Or ICHARGE5000Mask   'Set bits 6,5,4 for 5000mA
        End If
        If CurrentRegister < &H10 Then
            textboxSubaddress2.Text = "0" & Hex(CurrentRegister)
        Else
            textboxSubaddress2.Text = Hex(CurrentRegister)
        End If
        Call SendSubaddress2()

    End Sub

    ''' <summary>
    ''' This follows the same pattern as the 6250 mA handler, using code 6 (&amp;H60) for 4375 mA.
    ''' </summary>
    Private Sub radioIcharge4375_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles radioIcharge4375.Click

        Dim CurrentRegister As Byte

        If radioIcharge4375.Checked = True Then
            CurrentRegister = Val("&H" & textboxSubaddress2.Text)   'get register 2 from the textbox
            CurrentRegister = CurrentRegister And &HF    'clear bits 7,6,5,4
            CurrentRegister = CurrentRegister Or ICHARGE4375Mask   'Set bits 6,5 for 4375mA
        End If
        If CurrentRegister < &H10 Then
            textboxSubaddress2.Text = "0" & Hex(CurrentRegister)
        Else
            textboxSubaddress2.Text = Hex(CurrentRegister)
        End If
        Call SendSubaddress2()

    End Sub

    Private Sub radioIcharge3750_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles radioIcharge3750.Click
        'Modify the current field of the charger control register while leaving the input current limit field alone
        Dim CurrentRegister As Byte

        If radioIcharge3750.Checked = True Then
            CurrentRegister = Val("&H" & textboxSubaddress2.Text)   'get register 2 from the textbox
            CurrentRegister = CurrentRegister And &HF    'clear bits 7,6,5,4
            CurrentRegister = CurrentRegister Or ICHARGE3750Mask   'Set bits 6,4 for 3750mA
        End If
        If CurrentRegister < &H10 Then
            textboxSubaddress2.Text = "0" & Hex(CurrentRegister)
        Else
            textboxSubaddress2.Text = Hex(CurrentRegister)
        End If
        Call SendSubaddress2()

    End Sub

    Private Sub radioIcharge3125_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles radioIcharge3125.Click
        'Modify the current field of the charger control register while leaving the input current limit field alone
        Dim CurrentRegister As Byte

        If radioIcharge3125.Checked = True Then
            CurrentRegister = Val("&H" & textboxSubaddress2.Text)   'get register 2 from the textbox
            CurrentRegister = CurrentRegister And &HF    'clear bits 7,6,5,4
            CurrentRegister = CurrentRegister Or ICHARGE3125Mask   'Set bit 6 for 3125mA
        End If
        If CurrentRegister < &H10 Then
            textboxSubaddress2.Text = "0" & Hex(CurrentRegister)
        Else
            textboxSubaddress2.Text = Hex(CurrentRegister)
        End If
        Call SendSubaddress2()

    End Sub

    Private Sub radioIcharge2500_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles radioIcharge2500.Click
        'Modify the current field of the charger control register while leaving the input current limit field alone
        Dim CurrentRegister As Byte

        If radioIcharge2500.Checked = True Then
            CurrentRegister = Val("&H" & textboxSubaddress2.Text)   'get register 2 from the textbox
            CurrentRegister = CurrentRegister And &HF    'clear bits 7,6,5,4
            CurrentRegister = CurrentRegister Or ICHARGE2500Mask   'Set bits 5,4 for 2500mA
        End If
        If CurrentRegister < &H10 Then
            textboxSubaddress2.Text = "0" & Hex(CurrentRegister)
        Else
            textboxSubaddress2.Text = Hex(CurrentRegister)
        End If
        Call SendSubaddress2()

    End Sub

    Private Sub radioIcharge1875_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles radioIcharge1875.Click
        'Modify the current field of the charger control register while leaving the input current limit field alone
        Dim CurrentRegister As Byte

        If radioIcharge1875.Checked = True Then
            CurrentRegister = Val("&H" & textboxSubaddress2.Text)   'get register 2 from the textbox
            CurrentRegister = CurrentRegister And &HF    'clear bits 7,6,5,4
            CurrentRegister = CurrentRegister Or ICHARGE1875Mask   'Set bit 5 for 1875mA
        End If
        If CurrentRegister < &H10 Then
            textboxSubaddress2.Text = "0" & Hex(CurrentRegister)
        Else
            textboxSubaddress2.Text = Hex(CurrentRegister)
        End If
        Call SendSubaddress2()

    End Sub

    Private Sub radioIcharge1250_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles radioIcharge1250.Click
        'Modify the current field of the charger control register while leaving the input current limit field alone
        Dim CurrentRegister As Byte

        If radioIcharge1250.Checked = True Then
            CurrentRegister = Val("&H" & textboxSubaddress2.Text)   'get register 2 from the textbox
            CurrentRegister = CurrentRegister And &HF    'clear bits 7,6,5,4
            CurrentRegister = CurrentRegister Or ICHARGE1250Mask   'Set bit 4 for 1250mA
        End If
        If CurrentRegister < &H10 Then
            textboxSubaddress2.Text = "0" & Hex(CurrentRegister)
        Else
            textboxSubaddress2.Text = Hex(CurrentRegister)
        End If
        Call SendSubaddress2()

    End Sub

    ''' <summary>
    ''' For code 0, clearing bits 7..4 is the whole change, so no OR follows.
    ''' </summary>
    Private Sub radioIcharge0000_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles radioIcharge0000.Click
        'Modify the current field of the charger control register while leaving the input current limit field alone
        Dim CurrentRegister As Byte

        If radioIcharge0000.Checked = True Then
            CurrentRegister = Val("&H" & textboxSubaddress2.Text)   'get register 2 from the textbox
            CurrentRegister = CurrentRegister And &HF    'clear bits 7,6,5,4
        End If
        If CurrentRegister < &H10 Then
            textboxSubaddress2.Text = "0" & Hex(CurrentRegister)
        Else
            textboxSubaddress2.Text = Hex(CurrentRegister)
        End If
        Call SendSubaddress2()

    End Sub
    ''' <summary>
    ''' Vfloat is bits 3,2 of register 2: 405 = 00, 410 = 01, 415 = 10, 420 = 11. For 420 both bits
    ''' end up set, so an OR alone gives the field and no clear is needed.
    ''' </summary>
    Private Sub radioVFLOAT420_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles radioVFLOAT420.Click
        'Modify the Vfloat field of the charger control register while leaving the Vbadcharge field alone
        Dim CurrentRegister As Byte

        If radioVFLOAT420.Checked = True Then
            CurrentRegister = Val("&H" & textboxSubaddress2.Text)   'get register 2 from the textbox
            CurrentRegister = CurrentRegister Or VfloatMask     ' do not clear bits
        End If
        If CurrentRegister < &H10 Then
            textboxSubaddress2.Text = "0" & Hex(CurrentRegister)
        Else
            textboxSubaddress2.Text = Hex(CurrentRegister)
        End If
        Call SendSubaddress2()

    End Sub

    Private Sub radioVFLOAT415_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles radioVFLOAT415.Click
        'Modify the Vfloat field of the charger control register while leaving the Vbadcharge field alone
        Dim CurrentRegister As Byte

        If radioVFLOAT415.Checked = True Then
            CurrentRegister = Val("&H" & textboxSubaddress2.Text)   'get register 2 from the textbox
            ' &HF3 keeps the charge current bits 7..4 and the CXSET bits 1,0.
            CurrentRegister = CurrentRegister And &HF3    ' Clear bits 3 and 2
            CurrentRegister = CurrentRegister Or Vfloat415Mask     ' set bit 3
        End If
        If CurrentRegister < &H10 Then
            textboxSubaddress2.Text = "0" & Hex(CurrentRegister)
        Else
            textboxSubaddress2.Text = Hex(CurrentRegister)
        End If
        Call SendSubaddress2()

    End Sub
    Private Sub radioVFLOAT410_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles radioVFLOAT410.Click
        'Modify the Vfloat field of the charger control register while leaving the Vbadcharge field alone
        Dim CurrentRegister As Byte

        If radioVFLOAT410.Checked = True Then
            CurrentRegister = Val("&H" & textboxSubaddress2.Text)   'get register 2 from the textbox
            CurrentRegister = CurrentRegister And &HF3    ' Clear bits 3 and 2
            CurrentRegister = CurrentRegister Or Vfloat410Mask     ' set bit 2
        End If
        If CurrentRegister < &H10 Then
            textboxSubaddress2.Text = "0" & Hex(CurrentRegister)
        Else
            textboxSubaddress2.Text = Hex(CurrentRegister)
        End If
        Call SendSubaddress2()

    End Sub

    Private Sub radioVFLOAT405_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles radioVFLOAT405.Click
        'Modify the Vfloat field of the charger control register while leaving the Vbadcharge field alone
        Dim CurrentRegister As Byte

        If radioVFLOAT405.Checked = True Then
            CurrentRegister = Val("&H" & textboxSubaddress2.Text)   'get register 2 from the textbox
            CurrentRegister = CurrentRegister And &HF3    ' Clear bits 3 and 2
        End If
        If CurrentRegister < &H10 Then
            textboxSubaddress2.Text = "0" & Hex(CurrentRegister)
        Else
            textboxSubaddress2.Text = Hex(CurrentRegister)
        End If
        Call SendSubaddress2()


    End Sub
    ''' <summary>
    ''' CXSET is bits 1,0 of register 2: 10 = 00, 20 = 01, 2 = 10, 5 = 11.
    ''' </summary>
    Private Sub radioCXSET20_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles radioCXSET20.Click
        'Modify the CXSET field of the charger control register while leaving the other fields alone
        Dim CurrentRegister As Byte

        If radioCXSET20.Checked = True Then
            CurrentRegister = Val("&H" & textboxSubaddress2.Text)   'get register 2 from the textbox
            CurrentRegister = CurrentRegister And &HFC    'clear bits 1,0
            CurrentRegister = CurrentRegister Or CoverX20Mask
        End If
        If CurrentRegister < &H10 Then
            textboxSubaddress2.Text = "0" & Hex(CurrentRegister)
        Else
            textboxSubaddress2.Text = Hex(CurrentRegister)
        End If
        Call SendSubaddress2()

    End Sub
    Private Sub radioCXSET10_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles radioCXSET10.Click
        'Modify the CXSET field of the charger control register while leaving the other fields alone
        Dim CurrentRegister As Byte

        If radioCXSET10.Checked = True Then
            CurrentRegister = Val("&H" & textboxSubaddress2.Text)   'get register 2 from the textbox
            ' Code 00 needs only the clear.
            CurrentRegister = CurrentRegister And &HFC    'clear bits 1,0
        End If
        If CurrentRegister < &H10 Then
            textboxSubaddress2.Text = "0" & Hex(CurrentRegister)
        Else
            textboxSubaddress2.Text = Hex(CurrentRegister)
        End If
        Call SendSubaddress2()

    End Sub
    Private Sub radioCXSET5_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles radioCXSET5.Click
        'Modify the CXSET field of the charger control register while leaving the other fields alone
        Dim CurrentRegister As Byte

        If radioCXSET5.Checked = True Then
            CurrentRegister = Val("&H" & textboxSubaddress2.Text)   'get register 2 from the textbox
            ' Both field bits end up set, so no clear is needed before the OR.
            CurrentRegister = CurrentRegister Or CoverXMask    'Set bits 1,0
        End If
        If CurrentRegister < &H10 Then
            textboxSubaddress2.Text = "0" & Hex(CurrentRegister)
        Else
            textboxSubaddress2.Text = Hex(CurrentRegister)
        End If
        Call SendSubaddress2()

    End Sub

    Private Sub radioCXSET2_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles radioCXSET2.Click
        'Modify the CXSET field of the charger control register while leaving the other fields alone
        Dim CurrentRegister As Byte

        If radioCXSET2.Checked = True Then
            CurrentRegister = Val("&H" & textboxSubaddress2.Text)   'get register 2 from the textbox
            CurrentRegister = CurrentRegister And &HFC    'clear bits 1,0
            CurrentRegister = CurrentRegister Or CoverX02Mask      ' set bit 1
        End If
        If CurrentRegister < &H10 Then
            textboxSubaddress2.Text = "0" & Hex(CurrentRegister)
        Else
            textboxSubaddress2.Text = Hex(CurrentRegister)
        End If
        Call SendSubaddress2()

    End Sub
    ''' <summary>
    ''' Force OTG is bit 1 of register 6, and bits 7..2 are the unmask bits set by the handlers
    ''' below. Each handler changes one bit and takes the rest from textboxSubaddress6, so that
    ''' textbox is the only source of the other bits.
    ''' </summary>
    Private Sub checkboxUSERFORCEOTG_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles checkboxUSERFORCEOTG.Click
        'Modify the force OTG bit of register 6 while leaving the other bits alone
        Dim CurrentRegister As Byte

        If checkboxUSERFORCEOTG.Checked = True Then
            CurrentRegister = Val("&H" & textboxSubaddress6.Text)   'get register 6 from the textbox
            CurrentRegister = CurrentRegister Or ForceOTGBoostMask
        Else
            CurrentRegister = Val("&H" & textboxSubaddress6.Text)   'get register 6 from the textbox
            CurrentRegister = CurrentRegister And &HFD    'clear bit 1
        End If
        If CurrentRegister < &H10 Then
            textboxSubaddress6.Text = "0" & Hex(CurrentRegister)
        Else
            textboxSubaddress6.Text = Hex(CurrentRegister)
        End If
        Call SendSubaddress6()

    End Sub
    ''' <summary>
    ''' The unmask bits of register 6 are CHARGER 7 (&amp;H80), FAULTS 6, EXTPOWER 5, OTG 4, ATILIM
    ''' 3 and INPUTUVCL 2. Checked sets the bit; unchecked clears it with the inverse mask, for
    ''' example &amp;H7F for bit 7.
    ''' </summary>
    Private Sub checkboxUNMASKCHARGER_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles checkboxUNMASKCHARGER.Click
        'Modify one bit of the interrupt mask register while leaving the others alone
        Dim CurrentRegister As Byte

        ' The register is read before the branch, so both the checked and unchecked paths start
        ' from the textbox value.
        CurrentRegister = Val("&H" & textboxSubaddress6.Text)   'get register 6 from the textbox
        If checkboxUNMASKCHARGER.Checked = True Then
            CurrentRegister = CurrentRegister Or ChargerInterruptMask
        Else
            CurrentRegister = CurrentRegister And &H7F    'clear bit 7
        End If
        If CurrentRegister < &H10 Then
            textboxSubaddress6.Text = "0" & Hex(CurrentRegister)
        Else
            textboxSubaddress6.Text = Hex(CurrentRegister)
        End If
        Call SendSubaddress6()

    End Sub
    Private Sub checkboxUNMASKFAULTS_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles checkboxUNMASKFAULTS.Click
        'Modify one bit of the interrupt mask register while leaving the others alone
        Dim CurrentRegister As Byte

        CurrentRegister = Val("&H" & textboxSubaddress6.Text)   'get register 6 from the textbox
        If checkboxUNMASKFAULTS.Checked = True Then
            CurrentRegister = CurrentRegister Or FaultsInterruptMask
        Else
            CurrentRegister = CurrentRegister And &HBF    'clear bit 6
        End If
        If CurrentRegister < &H10 Then
            textboxSubaddress6.Text = "0" & Hex(CurrentRegister)
        Else
            textboxSubaddress6.Text = Hex(CurrentRegister)
        End If
        Call SendSubaddress6()

    End Sub
    Private Sub checkboxUNMASKEXTPOWER_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles checkboxUNMASKEXTPOWER.Click
        'Modify one bit of the interrupt mask register while leaving the others alone
        Dim CurrentRegister As Byte

        CurrentRegister = Val("&H" & textboxSubaddress6.Text)   'get register 6 from the textbox
        If checkboxUNMASKEXTPOWER.Checked = True Then
            CurrentRegister = CurrentRegister Or ExtpowerInterruptMask
        Else
            CurrentRegister = CurrentRegister And &HDF    'clear bit 5
        End If
        If CurrentRegister < &H10 Then
            textboxSubaddress6.Text = "0" & Hex(CurrentRegister)
        Else
            textboxSubaddress6.Text = Hex(CurrentRegister)
        End If
        Call SendSubaddress6()

    End Sub
    Private Sub checkboxUNMASKOTG_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles checkboxUNMASKOTG.Click
        'Modify one bit of the interrupt mask register while leaving the others alone
        Dim CurrentRegister As Byte

        CurrentRegister = Val("&H" & textboxSubaddress6.Text)   'get register 6 from the textbox
        If checkboxUNMASKOTG.Checked = True Then
            CurrentRegister = CurrentRegister Or OTGInterruptMask
        Else
            CurrentRegister = CurrentRegister And &HEF    'clear bit 4
        End If
        If CurrentRegister < &H10 Then
            textboxSubaddress6.Text = "0" & Hex(CurrentRegister)
        Else
            textboxSubaddress6.Text = Hex(CurrentRegister)
        End If
        Call SendSubaddress6()

    End Sub
    Private Sub checkboxUNMASKATILIM_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles checkboxUNMASKATILIM.Click
        'Modify one bit of the interrupt mask register while leaving the others alone
        Dim CurrentRegister As Byte

        CurrentRegister = Val("&H" & textboxSubaddress6.Text)   'get register 6 from the textbox
        If checkboxUNMASKATILIM.Checked = True Then
            CurrentRegister = CurrentRegister Or AtILIMInterruptMask
        Else
            CurrentRegister = CurrentRegister And &HF7    'clear bit 3
        End If
        If CurrentRegister < &H10 Then
            textboxSubaddress6.Text = "0" & Hex(CurrentRegister)
        Else
            textboxSubaddress6.Text = Hex(CurrentRegister)
        End If
        Call SendSubaddress6()

    End Sub
    Private Sub checkboxUNMASKINPUTUVCL_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles checkboxUNMASKINPUTUVCL.Click
        'Modify one bit of the interrupt mask register while leaving the others alone
        Dim CurrentRegister As Byte

        CurrentRegister = Val("&H" & textboxSubaddress6.Text)   'get register 6 from the textbox
        If checkboxUNMASKINPUTUVCL.Checked = True Then
            CurrentRegister = CurrentRegister Or InputUVCLInterruptMask
        Else
            CurrentRegister = CurrentRegister And &HFB    'clear bit 2
        End If
        If CurrentRegister < &H10 Then
            textboxSubaddress6.Text = "0" & Hex(CurrentRegister)
        Else
            textboxSubaddress6.Text = Hex(CurrentRegister)
        End If
        Call SendSubaddress6()

    End Sub

    Private Sub comClearInterrupt_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles comClearInterrupt.Click
        'Clear interrupts on the OBDEREN4156 by writing the interrupt mask register
        DC590B.FTDIsend("sS12S06S" & textboxSubaddress6.Text & "p")  ' write value from the interrupt mask register
        'Clear the Charger Status bit history
        PreviousChargerStatus = (Val("&H" & textboxSubaddress3.Text) And ChargerStatusMask) >> 5 'Get the current charger bits

    End Sub
    Private Sub cmdQSView_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdQSView.Click
        Dim RetVal As Integer
        RetVal = FTDIinterface.ShellExecuteA(0, "open", "http://www.vendor.example/search/searchResults.do?siteSearch=Search&siteCriteria=OBDEREN4156", "0", "0", 1)
        ' ShellExecute returns a value above 32 on success. A value of 32 or less is an error
        ' code, so any such value shows the message.
        If RetVal <= 32 Then MsgBox("Error accessing TellaLix Website")
    End Sub

    Private Sub buttonManageBeta_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles buttonManageBeta.Click
        Dim newBetaForm As New ManageBeta
        ' ShowDialog blocks until ManageBeta closes, so the label reads beta after any change made
        ' there.
        newBetaForm.ShowDialog()
        labelBeta.Text = "°C (ß = " & beta.ToString & ")"
    End Sub

    ''' <summary>
    ''' Each label is its nominal value scaled by 1.21 / resistor. With Rclprog2 = 1.21 the labels
    ''' match their names; with 2.42 the 3000 mA option shows 1500mA. The CLPROG1 options use
    ''' Rclprog1 and all others use Rclprog2. A zero resistor gives Single infinity, not an
    ''' exception.
    ''' </summary>
    Public Sub updatecurrentlabels()
        labelBeta.Text = "°C (ß = " & beta.ToString & ")"
        radioUCLPROG1.Text = (Math.Round((1000 * (Rclprog1def / Rclprog1)), 0)).ToString & "mA"
        radioU3000mA.Text = (Math.Round((3000 * (Rclprog2def / Rclprog2)), 0)).ToString & "mA"
        radioU2750mA.Text = (Math.Round((2750 * (Rclprog2def / Rclprog2)), 0)).ToString & "mA"
        radioU2500mA.Text = (Math.Round((2500 * (Rclprog2def / Rclprog2)), 0)).ToString & "mA"
        radioU2250mA.Text = (Math.Round((2250 * (Rclprog2def / Rclprog2)), 0)).ToString & "mA"
        radioU2000mA.Text = (Math.Round((2000 * (Rclprog2def / Rclprog2)), 0)).ToString & "mA"
        radioU1750mA.Text = (Math.Round((1750 * (Rclprog2def / Rclprog2)), 0)).ToString & "mA"
        radioU1500mA.Text = (Math.Round((1500 * (Rclprog2def / Rclprog2)), 0)).ToString & "mA"
        radioU1250mA.Text = (Math.Round((1250 * (Rclprog2def / Rclprog2)), 0)).ToString & "mA"
        radioU1000mA.Text = (Math.Round((1000 * (Rclprog2def / Rclprog2)), 0)).ToString & "mA"
        radioU900mA.Text = (Math.Round((900 * (Rclprog2def / Rclprog2)), 0)).ToString & "mA"
        radioU800mA.Text = (Math.Round((800 * (Rclprog2def / Rclprog2)), 0)).ToString & "mA"
        radioU700mA.Text = (Math.Round((700 * (Rclprog2def / Rclprog2)), 0)).ToString & "mA"
        radioU600mA.Text = (Math.Round((600 * (Rclprog2def / Rclprog2)), 0)).ToString & "mA"
        radioU500mA.Text = (Math.Round((500 * (Rclprog2def / Rclprog2)), 0)).ToString & "mA"
        radioU100mA.Text = (Math.Round((100 * (Rclprog2def / Rclprog2)), 0)).ToString & "mA"
        ' The 25mA options start from 2.5 and round to one decimal, so with Rclprog2 = 1.21 this
        ' shows 2.5mA.
        radioU25mA.Text = (Math.Round((2.5 * (Rclprog2def / Rclprog2)), 1)).ToString & "mA"
        radioWCLPROG1.Text = (Math.Round((1000 * (Rclprog1def / Rclprog1)), 0)).ToString & "mA"
        radioW3000mA.Text = (Math.Round((3000 * (Rclprog2def / Rclprog2)), 0)).ToString & "mA"
        radioW2750mA.Text = (Math.Round((2750 * (Rclprog2def / Rclprog2)), 0)).ToString & "mA"
        radioW2500mA.Text = (Math.Round((2500 * (Rclprog2def / Rclprog2)), 0)).ToString & "mA"
        radioW2250mA.Text = (Math.Round((2250 * (Rclprog2def / Rclprog2)), 0)).ToString & "mA"
        radioW2000mA.Text = (Math.Round((2000 * (Rclprog2def / Rclprog2)), 0)).ToString & "mA"
        radioW1750mA.Text = (Math.Round((1750 * (Rclprog2def / Rclprog2)), 0)).ToString & "mA"
        radioW1500mA.Text = (Math.Round((1500 * (Rclprog2def / Rclprog2)), 0)).ToString & "mA"
        radioW1250mA.Text = (Math.Round((1250 * (Rclprog2def / Rclprog2)), 0)).ToString & "mA"
        radioW1000mA.Text = (Math.Round((1000 * (Rclprog2def / Rclprog2)), 0)).ToString & "mA"
        radioW900mA.Text = (Math.Round((900 * (Rclprog2def / Rclprog2)), 0)).ToString & "mA"
        radioW800mA.Text = (Math.Round((800 * (Rclprog2def / Rclprog2)), 0)).ToString & "mA"
        radioW700mA.Text = (Math.Round((700 * (Rclprog2def / Rclprog2)), 0)).ToString & "mA"
        radioW600mA.Text = (Math.Round((600 * (Rclprog2def / Rclprog2)), 0)).ToString & "mA"
        radioW500mA.Text = (Math.Round((500 * (Rclprog2def / Rclprog2)), 0)).ToString & "mA"
        radioW100mA.Text = (Math.Round((100 * (Rclprog2def / Rclprog2)), 0)).ToString & "mA"
        radioW25mA.Text = (Math.Round((2.5 * (Rclprog2def / Rclprog2)), 1)).ToString & "mA"
        ' For example, Rprog = 0.6 gives 1.2 / 0.6, which shows 2A.
        labelIchargeFullScale.Text = "100% = " & Math.Round(1.2 / Rprog, 2) & "A"
        ' These textboxes show the resistor values the labels above were computed from.
        textboxRclprog1.Text = Rclprog1.ToString
        textboxRclprog2.Text = Rclprog2.ToString
        textboxRprog.Text = Rprog.ToString


    End Sub

    'PERSISTENT DATA 

    <Serializable()> _
Public Class OBDEREN4155PersistentData

        ''' <summary>
        ''' BinaryFormatter stores this class's full name and its field names and types in
        ''' OBDEREN4156Data.dat, so renaming the class, a field or a field type changes what the saved
        ''' file must match.
        ''' </summary>
        Public Beta As Integer
        Public RCLPROG1 As Single
        Public RCLPROG2 As Single
        Public RPROG As Single
    End Class

    Private Sub buttonManageResistors_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles buttonManageResistors.Click
        Dim newresistorForm As New ManageResistors
        ' ShowDialog blocks until ManageResistors closes.
        newresistorForm.ShowDialog()

    End Sub

    Public Sub MainForm_UnLoad(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.FormClosing

        Dim MyData As New OBDEREN4155PersistentData

        ' OpenOrCreate does not truncate, so if the file already holds more bytes than this write
        ' produces, the extra bytes stay after the new data. The relative name resolves against
        ' the current working directory, not the program folder.
        Dim dataStream As Stream = New FileStream("OBDEREN4156Data.dat", _
        FileMode.OpenOrCreate)
        Dim formatter As New _
        System.Runtime. _
              Serialization.Formatters.Binary.BinaryFormatter()

        'save persistent data 

        MyData.Beta = beta
        MyData.RCLPROG1 = Rclprog1
        MyData.RCLPROG2 = Rclprog2
        MyData.RPROG = Rprog

        ' Nothing here catches an exception, so if Serialize throws, dataStream is left open and
        ' the timer and interface below are not shut down.
        formatter.Serialize(dataStream, MyData)
        dataStream.Close()

        ' Timer1 is stopped before FTDIclose so no tick can run after the interface is closed.
        Timer1.Enabled = False
        DC590B.FTDIclose()


    End Sub

End Class
