''' <summary>
''' Drives the D4156 window through the fixture: each test starts it against the board file, then
''' edits the file or clicks controls, and checks the window's controls or the bytes written back.
''' Poll lets the window's timer reread the file. Register tests go through ClicksWrite, which
''' checks the whole byte after every click, so the order of the steps is part of each expectation.
''' </summary>
Public Class D4156Tests
    Inherits WindowTest

    <Fact>
    Public Sub StartShowsTheBoardAndEnablesOTGOnTheGPIO()
        Dim w = Start()

        Assert.Equal({"1F", "1F", "F4", "40", "E0", "7E", "FC"}, _
            {w.textboxSubaddress0.Text, w.textboxSubaddress1.Text, w.textboxSubaddress2.Text, w.textboxSubaddress3.Text, _
             w.textboxSubaddress4.Text, w.textboxSubaddress5.Text, w.textboxSubaddress6.Text})
        Assert.Equal("40", Board("C0", 1))
        Assert.True(w.radioUCLPROG1.Checked)
        Assert.True(w.radioIcharge100.Checked)
        Assert.True(w.checkboxUNMASKCHARGER.Checked)
        Assert.Equal("24.9", w.textboxTemperature.Text)
        ' The fixture's first C0 byte, F7, leaves only bit 3 low, and the window reads that as a
        ' pending interrupt; FF raises it.
        Assert.Equal("Interrupt Pending", w.InterruptFlag.Text)
        Assert.True(w.Timer1.Enabled)
    End Sub

    <Fact>
    Public Sub PollShowsTheStatusRegistersAsTheBoardChanges()
        Dim w = Start()
        SetBoard("C0", 0, "FF")
        SetBoard("12", 3, "8F")
        SetBoard("12", 4, "02")
        SetBoard("12", 5, "40")

        Poll()

        Assert.Equal("No Interrupt Pending", w.InterruptFlag.Text)
        Assert.Equal("Charging battery at Constant Voltage, I(BAT) < C/x", w.textboxChargerStatus.Text)
        Assert.Equal(w.textboxChargerStatus.Text, w.textboxPreviousChargerStatus.Text)
        Assert.Equal("Overtemperature", w.textboxNTCStatus.Text)
        Assert.Equal("46.2", w.textboxTemperature.Text)
        Assert.Equal("External Power Not Available", w.checkboxEXTPWRGD.Text)
        Assert.Equal("OTG Boost Regulator Fault Detected", w.checkboxOTGFAULT.Text)
        Assert.Equal("OTG Boost Regulator Enabled", w.checkboxENBOOST.Text)
        Assert.Equal("Low Battery Detect Not Valid", w.checkboxLOWBAT.Text)
    End Sub

    <Fact>
    Public Sub Register0ClicksWriteTheirFieldAndKeepTheOthers()
        Dim w = Start()

        ' From 1F the first radio gives 01. The checkbox then adds only the top bit (81) and the
        ' lockout radio only 20 (A1). The last radio drops 20 again (9F), so each field is written
        ' alone.
        ClicksWrite(0, (w.radioU500mA, "01"), (w.checkboxInputUVCL, "81"), (w.radioLockoutID, "A1"), (w.radioUCLPROG1, "BF"), (w.radioEnOTGwID, "9F"))
        Poll()
        Assert.True(w.radioUCLPROG1.Checked AndAlso w.checkboxInputUVCL.Checked AndAlso w.radioEnOTGwID.Checked)
    End Sub

    <Fact>
    Public Sub Register1ClicksWriteTheirFieldAndKeepTheOthers()
        Dim w = Start()

        ' The timer radios change only bits 5 and 6, and the input radios only bit 7.
        ClicksWrite(1, (w.radioW3000mA, "0E"), (w.radioUSBInput, "8E"), (w.radioTimer8, "AE"), (w.radioTimer2, "EE"), (w.radioTimer1, "CE"), (w.radioWALLInput, "4E"))
    End Sub

    <Fact>
    Public Sub Register2ClicksWriteTheirFieldAndKeepTheOthers()
        Dim w = Start()

        ' The charge-current radios change only the high nibble (74, 9A, 0A), and the other two
        ' change only the low one.
        ClicksWrite(2, (w.radioIcharge5000, "74"), (w.radioVFLOAT415, "78"), (w.radioCXSET2, "7A"), (w.radioIcharge6250, "9A"), (w.radioIcharge0000, "0A"))
    End Sub

    <Fact>
    Public Sub Register6ClicksWriteTheirBitAndKeepTheOthers()
        Dim w = Start()

        ' From FC each checkbox flips a single bit: bit 1 is set, bit 7 is cleared and bit 2 is
        ' cleared.
        ClicksWrite(6, (w.checkboxUSERFORCEOTG, "FE"), (w.checkboxUNMASKCHARGER, "7E"), (w.checkboxUNMASKINPUTUVCL, "7A"))
        Poll()
        Assert.True(w.checkboxUSERFORCEOTG.Checked)
        Assert.False(w.checkboxUNMASKCHARGER.Checked)
    End Sub

    <Fact>
    Public Sub ClearInterruptReleasesINTbarAndRestartsTheStatusHistory()
        Dim w = Start()
        Poll()
        SetBoard("12", 3, "80")
        Poll()
        ' While an interrupt is pending the previous status keeps the one from before it.
        Assert.Equal("Charging battery at Constant Voltage, I(BAT) < C/x", w.textboxChargerStatus.Text)
        Assert.Equal("Charging battery at Constant Current", w.textboxPreviousChargerStatus.Text)

        UserClick(w.comClearInterrupt)

        Assert.Equal("FF", Board("C0", 0))
        ' A new interrupt before the next poll keeps the status that Clear Interrupt made the
        ' previous one.
        SetBoard("C0", 0, "F7")
        SetBoard("12", 3, "20")
        Poll()
        Assert.Equal("Low Battery voltage -- trickle charging", w.textboxChargerStatus.Text)
        Assert.Equal("Charging battery at Constant Voltage, I(BAT) < C/x", w.textboxPreviousChargerStatus.Text)
    End Sub

    <Fact>
    Public Sub ProductPageOpensWithTheDesktopOpener()
        ' A shell script named xdg-open in the test folder writes its first argument to a file;
        ' with the folder first on PATH, the program's launch reaches it.
        Dim opener As String = Path.Combine(Folder, "xdg-open")
        File.WriteAllText(opener, "#!/bin/sh" & vbLf & "echo ""$1"" > """ & Folder & "/opened""" & vbLf)
        Diagnostics.Process.Start("chmod", "+x " & opener).WaitForExit()
        Dim searchPath As String = Environment.GetEnvironmentVariable("PATH")
        Environment.SetEnvironmentVariable("PATH", Folder & ":" & searchPath)
        Try
            UserClick(Start().cmdQSView)
        Finally
            ' Tests share the process environment, so PATH is put back even if the click throws.
            Environment.SetEnvironmentVariable("PATH", searchPath)
        End Try

        Dim opened As String = Path.Combine(Folder, "opened")
        ' The opener runs as its own process, so the test waits for the file and then pauses so
        ' the echo can finish writing.
        Dim until As Date = Date.Now.AddSeconds(10)
        While Not File.Exists(opened) AndAlso Date.Now < until
            Threading.Thread.Sleep(50)
        End While
        Threading.Thread.Sleep(100)
        Assert.Contains("siteCriteria=OBDEREN4156", File.ReadAllText(opened))
    End Sub

    <Fact>
    Public Sub ClosingSavesBetaAndResistorsForTheNextStart()
        Dim w = Start()
        w.beta = 4250
        w.Rclprog2 = 2.42F
        w.Close()

        ' Close disposes the default instance, so this is a new window that reads beta and
        ' Rclprog2 back from the saved settings; 2.42 is twice 1.21, and the 3000mA button now
        ' reads 1500mA.
        Dim again = Start()

        Assert.NotSame(w, again)
        Assert.Equal(4250, again.beta)
        Assert.Equal("°C (ß = 4250)", again.labelBeta.Text)
        Assert.Equal("1500mA", again.radioU3000mA.Text)
    End Sub

    <Fact>
    Public Sub CodesOutOfOrderSelectTheirButtons()
        ' The bytes are set before Start so that the window selects its buttons from them on its
        ' first read.
        SetBoard("12", 0, "EF")
        SetBoard("12", 1, "40")
        Dim w = Start()

        Assert.True(w.radioU25mA.Checked)
        Assert.True(w.checkboxInputUVCL.Checked)
        Assert.True(w.radioLockoutID.Checked)
        Assert.True(w.radioW100mA.Checked)
        Assert.True(w.radioTimer1.Checked)
        ' The 25mA code F is above the 100mA code 0, out of step with the currents, yet both must
        ' write back exactly.
        ClicksWrite(0, (w.radioU100mA, "E0"), (w.radioU25mA, "EF"))
    End Sub

    ''' <summary>Each click, in turn, must leave its register in the board as given.</summary>
    Private Sub ClicksWrite(ByVal register As Integer, ByVal ParamArray steps As (Control, String)())
        ' Board rereads the file at each step, so every expected byte carries the effects of all
        ' earlier clicks.
        For Each stepDone In steps
            UserClick(stepDone.Item1)
            Assert.Equal(stepDone.Item2, Board("12", register))
        Next
    End Sub
End Class
