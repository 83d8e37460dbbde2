''' <summary>
''' Edits the three resistor values held on D4156 in a dialog. Loading shows the current values, and
''' Default only refills the boxes from the matching def values. OK stores all three only when every
''' box holds a number above zero, then refreshes D4156's current labels and closes.
''' </summary>
Public Class ManageResistors

    ''' <summary>
    ''' D4156 is VB's default instance, the main form the program shows. The resistors are in kΩ.
    ''' </summary>
    Private Sub ManageResistors_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        textboxRclprog1.Text = D4156.Rclprog1.ToString
        textboxRclprog2.Text = D4156.Rclprog2.ToString
        textboxRprog.Text = D4156.Rprog.ToString
    End Sub

    Private Sub buttonOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles buttonOK.Click
        Dim newRclprog1, newRclprog2, newRprog As Single

        ' AndAlso stops at the first bad box, so one invalid entry leaves all three stored values
        ' unchanged.
        If Single.TryParse(textboxRclprog1.Text, newRclprog1) AndAlso newRclprog1 > 0 AndAlso _
            Single.TryParse(textboxRclprog2.Text, newRclprog2) AndAlso newRclprog2 > 0 AndAlso _
            Single.TryParse(textboxRprog.Text, newRprog) AndAlso newRprog > 0 Then
            D4156.Rclprog1 = newRclprog1
            D4156.Rclprog2 = newRclprog2
            D4156.Rprog = newRprog
            ' Called after all three assignments so the labels are computed from the new values.
            D4156.updatecurrentlabels()
            Me.Close()
        Else
            MsgBox("Each resistor must be a positive number of kΩ", , "Error!")
        End If
    End Sub

    Private Sub buttonDefault_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles buttonDefault.Click
        textboxRclprog1.Text = D4156.Rclprog1def.ToString
        textboxRclprog2.Text = D4156.Rclprog2def.ToString
        textboxRprog.Text = D4156.Rprogdef.ToString
    End Sub
End Class
