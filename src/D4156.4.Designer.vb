Partial Class D4156
    Inherits System.Windows.Forms.Form

    Public WithEvents cmdQSView As System.Windows.Forms.Button
    Public WithEvents Logo As System.Windows.Forms.PictureBox
    Public WithEvents Label15 As System.Windows.Forms.Label
    Public WithEvents comClearInterrupt As System.Windows.Forms.Button
    Public WithEvents InterruptFlag As System.Windows.Forms.Label
End Class
