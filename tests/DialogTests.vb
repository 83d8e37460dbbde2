Imports TellaLix.DemoBoards.DC1674AB

''' <summary>
''' Checks the beta and resistor dialogs in two ways: opened from the main window's buttons, where
''' Answer fills and confirms them from inside their message loop, and shown directly with Show.
''' Accepted values land on the default D4156 instance that Start returns. A rejected entry must
''' raise a message, keep the dialog open and change nothing.
''' </summary>
Public Class DialogTests
    Inherits WindowTest

    <Fact>
    Public Sub ChangeBetaSetsTheMainFormsBetaAndTheNextTemperature()
        Dim w = Start()
        SetBoard("12", 5, "40")
        Poll()
        Assert.Equal("46.2", w.textboxTemperature.Text)
        Dim shown As String = Nothing
        ' Answer is set before the click because the click returns only after the dialog closes.
        Answer(Sub(f)
                   Dim dialog = DirectCast(f, ManageBeta)
                   shown = dialog.textboxBeta.Text
                   dialog.textboxBeta.Text = "4250"
                   UserClick(dialog.buttonOK)
               End Sub)

        UserClick(w.buttonManageBeta)

        Assert.Equal("3590", shown)
        Assert.Equal(4250, w.beta)
        Assert.Equal("°C (ß = 4250)", w.labelBeta.Text)
        Poll()
        ' The status byte 40 read 46.2 under beta 3590; under 4250 it reads 42.7.
        Assert.Equal("42.7", w.textboxTemperature.Text)
    End Sub

    <Fact>
    Public Sub ChangeBetaRefusesAnEntryThatIsNoPositiveWholeNumber()
        Dim w = Start()
        w.beta = 4000
        Dim dialog As New ManageBeta
        dialog.Show()

        dialog.textboxBeta.Text = ""
        Assert.NotNull(ClickClosingTheMessage(dialog.buttonOK))
        Assert.False(dialog.IsDisposed)
        Assert.Equal(4000, w.beta)
        ' Default puts back 3590, which OK accepts, closing the dialog.
        UserClick(dialog.buttonDefault)
        UserClick(dialog.buttonOK)
        Assert.True(dialog.IsDisposed)
        Assert.Equal(3590, w.beta)
    End Sub

    <Fact>
    Public Sub ChangeResistorsSetsTheMainFormsResistorsAndLabels()
        Dim w = Start()
        Dim shown As String() = Nothing
        Answer(Sub(f)
                   Dim dialog = DirectCast(f, ManageResistors)
                   shown = {dialog.textboxRclprog1.Text, dialog.textboxRclprog2.Text, dialog.textboxRprog.Text}
                   dialog.textboxRclprog2.Text = "2.42"
                   dialog.textboxRprog.Text = "0.6"
                   UserClick(dialog.buttonOK)
               End Sub)

        UserClick(w.buttonManageResistors)

        Assert.Equal({"1.21", "1.21", "0.499"}, shown)
        Assert.Equal(2.42F, w.Rclprog2)
        Assert.Equal("1500mA", w.radioU3000mA.Text)
        Assert.Equal("1500mA", w.radioW3000mA.Text)
        Assert.Equal("1000mA", w.radioUCLPROG1.Text)
        Assert.Equal("100% = 2A", w.labelIchargeFullScale.Text)
        Assert.Equal("0.6", w.textboxRprog.Text)
    End Sub

    <Fact>
    Public Sub ChangeResistorsRefusesAnEntryThatIsNoPositiveNumber()
        Dim w = Start()
        w.Rclprog1 = 2.0F
        Dim dialog As New ManageResistors
        dialog.Show()

        dialog.textboxRclprog2.Text = "1.5"
        ' One bad entry keeps all three values as they were, including the valid 1.5.
        dialog.textboxRprog.Text = "x"
        Assert.NotNull(ClickClosingTheMessage(dialog.buttonOK))
        Assert.False(dialog.IsDisposed)
        Assert.Equal({2.0F, 1.21F, 0.499F}, {w.Rclprog1, w.Rclprog2, w.Rprog})
        ' Default restores all three stock values, which also undoes the Rclprog1 of 2.0 set on
        ' the window.
        UserClick(dialog.buttonDefault)
        UserClick(dialog.buttonOK)
        Assert.True(dialog.IsDisposed)
        Assert.Equal({1.21F, 1.21F, 0.499F}, {w.Rclprog1, w.Rclprog2, w.Rprog})
        Assert.Equal("1.21", w.textboxRclprog1.Text)
    End Sub

    ''' <summary>Clicks, closes the message that the click shows, and returns it.</summary>
    Private Shared Function ClickClosingTheMessage(ByVal button As Control) As Form
        Dim message As Form = Nothing
        ' The click waits inside the message's loop, so the handler goes in first; Nothing is
        ' returned if no window opened.
        Answer(Sub(f)
                   message = f
                   f.Close()
               End Sub)
        UserClick(button)
        Return message
    End Function
End Class
