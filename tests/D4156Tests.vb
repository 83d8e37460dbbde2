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
        Assert.Equal("24.9", w.TextBox9.Text)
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
        Assert.Equal("Charging battery at Constant Voltage, I(BAT) < C/x", w.TextBox1.Text)
        Assert.Equal(w.TextBox1.Text, w.TextBox11.Text)
        Assert.Equal("Overtemperature", w.TextBox10.Text)
        Assert.Equal("46.2", w.TextBox9.Text)
        Assert.Equal("External Power Not Available", w.checkboxEXTPWRGD.Text)
        Assert.Equal("OTG Boost Regulator Fault Detected", w.checkboxOTGFAULT.Text)
        Assert.Equal("OTG Boost Regulator Enabled", w.checkboxENBOOST.Text)
        Assert.Equal("Low Battery Detect Not Valid", w.checkboxLOWBAT.Text)
    End Sub

    <Fact>
    Public Sub Register0ClicksWriteTheirFieldAndKeepTheOthers()
        Dim w = Start()

        UserClick(w.radioU500mA)
        Assert.Equal("01", Board("12", 0))
        UserClick(w.checkboxInputUVCL)
        Assert.Equal("81", Board("12", 0))
        UserClick(w.radioLockoutID)
        Assert.Equal("A1", Board("12", 0))
        UserClick(w.radioUCLPROG1)
        Assert.Equal("BF", Board("12", 0))
        UserClick(w.radioEnOTGwID)
        Assert.Equal("9F", Board("12", 0))
        Poll()
        Assert.True(w.radioUCLPROG1.Checked AndAlso w.checkboxInputUVCL.Checked AndAlso w.radioEnOTGwID.Checked)
    End Sub

    <Fact>
    Public Sub Register1ClicksWriteTheirFieldAndKeepTheOthers()
        Dim w = Start()

        UserClick(w.radioW3000mA)
        Assert.Equal("0E", Board("12", 1))
        UserClick(w.radioUSBInput)
        Assert.Equal("8E", Board("12", 1))
        UserClick(w.radioTimer8)
        Assert.Equal("AE", Board("12", 1))
        UserClick(w.radioTimer2)
        Assert.Equal("EE", Board("12", 1))
        UserClick(w.radioTimer1)
        Assert.Equal("CE", Board("12", 1))
        UserClick(w.radioWALLInput)
        Assert.Equal("4E", Board("12", 1))
    End Sub

    <Fact>
    Public Sub Register2ClicksWriteTheirFieldAndKeepTheOthers()
        Dim w = Start()

        UserClick(w.radioIcharge5000)
        Assert.Equal("74", Board("12", 2))
        UserClick(w.radioVFLOAT415)
        Assert.Equal("78", Board("12", 2))
        UserClick(w.radioCXSET2)
        Assert.Equal("7A", Board("12", 2))
        UserClick(w.radioIcharge6250)
        Assert.Equal("9A", Board("12", 2))
        UserClick(w.radioIcharge0000)
        Assert.Equal("0A", Board("12", 2))
    End Sub

    <Fact>
    Public Sub Register6ClicksWriteTheirBitAndKeepTheOthers()
        Dim w = Start()

        UserClick(w.checkboxUSERFORCEOTG)
        Assert.Equal("FE", Board("12", 6))
        UserClick(w.checkboxUNMASKCHARGER)
        Assert.Equal("7E", Board("12", 6))
        UserClick(w.checkboxUNMASKINPUTUVCL)
        Assert.Equal("7A", Board("12", 6))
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
        Assert.Equal("Charging battery at Constant Voltage, I(BAT) < C/x", w.TextBox1.Text)
        Assert.Equal("Charging battery at Constant Current", w.TextBox11.Text)

        UserClick(w.comClearInterrupt)

        Assert.Equal("FF", Board("C0", 0))
        ' A new interrupt before the next poll keeps the status that Clear Interrupt made the
        ' previous one.
        SetBoard("C0", 0, "F7")
        SetBoard("12", 3, "20")
        Poll()
        Assert.Equal("Low Battery voltage -- trickle charging", w.TextBox1.Text)
        Assert.Equal("Charging battery at Constant Voltage, I(BAT) < C/x", w.TextBox11.Text)
    End Sub

    <Fact>
    Public Sub ProductPageOpensWithTheDesktopOpener()
        Dim opener As String = Path.Combine(Folder, "xdg-open")
        File.WriteAllText(opener, "#!/bin/sh" & vbLf & "echo ""$1"" > """ & Folder & "/opened""" & vbLf)
        Diagnostics.Process.Start("chmod", "+x " & opener).WaitForExit()
        Dim searchPath As String = Environment.GetEnvironmentVariable("PATH")
        Environment.SetEnvironmentVariable("PATH", Folder & ":" & searchPath)
        Try
            UserClick(Start().cmdQSView)
        Finally
            Environment.SetEnvironmentVariable("PATH", searchPath)
        End Try

        Dim opened As String = Path.Combine(Folder, "opened")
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

        Dim again = Start()

        Assert.NotSame(w, again)
        Assert.Equal(4250, again.beta)
        Assert.Equal("°C (ß = 4250)", again.Label10.Text)
        Assert.Equal("1500mA", again.radioU3000mA.Text)
    End Sub

    <Fact>
    Public Sub CodesOutOfOrderSelectTheirButtons()
        SetBoard("12", 0, "EF")
        SetBoard("12", 1, "40")
        Dim w = Start()

        Assert.True(w.radioU25mA.Checked)
        Assert.True(w.checkboxInputUVCL.Checked)
        Assert.True(w.radioLockoutID.Checked)
        Assert.True(w.radioW100mA.Checked)
        Assert.True(w.radioTimer1.Checked)
        UserClick(w.radioU100mA)
        Assert.Equal("E0", Board("12", 0))
        UserClick(w.radioU25mA)
        Assert.Equal("EF", Board("12", 0))
    End Sub
End Class
