''' <summary>
''' Edits D4156.beta in a dialog: loading shows the current value, Default only refills the box with
''' D4156.betadef, and OK stores the typed value and closes when it is a whole number above zero.
''' </summary>
Public Class ManageBeta

    ''' <summary>
    ''' D4156 is VB's default instance, the main form the program shows.
    ''' </summary>
    Private Sub ManageBeta_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        textboxBeta.Text = D4156.beta.ToString
    End Sub

    Private Sub buttonOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles buttonOK.Click
        Dim newbeta As Integer

        ' Text such as 0, -3 or 2.5 fails, so nothing is stored and the dialog stays open.
        If Integer.TryParse(textboxBeta.Text, newbeta) AndAlso newbeta > 0 Then
            D4156.beta = newbeta
            Me.Close()
        Else
            MsgBox("ß must be a positive whole number", , "Error!")
        End If
    End Sub

    Private Sub buttonDefault_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles buttonDefault.Click
        textboxBeta.Text = D4156.betadef.ToString
    End Sub
End Class
