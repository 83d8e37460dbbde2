<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class D4156
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal Disposing As Boolean)
        If Disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(Disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Public ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents checkboxENBOOST As System.Windows.Forms.CheckBox
    Friend WithEvents checkboxIDDETECT As System.Windows.Forms.CheckBox
    Friend WithEvents checkboxOTGFAULT As System.Windows.Forms.CheckBox
    Friend WithEvents checkboxOVPACTIVE As System.Windows.Forms.CheckBox
    Friend WithEvents checkboxINPUTUVCLACTIVE As System.Windows.Forms.CheckBox
    Friend WithEvents checkboxATILIM As System.Windows.Forms.CheckBox
    Friend WithEvents checkboxWALLSENSGD As System.Windows.Forms.CheckBox
    Friend WithEvents checkboxUSBSENSGD As System.Windows.Forms.CheckBox
    Friend WithEvents checkboxEXTPWRGD As System.Windows.Forms.CheckBox
    Friend WithEvents checkboxUSERFORCEOTG As System.Windows.Forms.CheckBox
    Friend WithEvents checkboxUNMASKINPUTUVCL As System.Windows.Forms.CheckBox
    Friend WithEvents checkboxUNMASKATILIM As System.Windows.Forms.CheckBox
    Friend WithEvents checkboxUNMASKOTG As System.Windows.Forms.CheckBox
    Friend WithEvents checkboxUNMASKEXTPOWER As System.Windows.Forms.CheckBox
    Friend WithEvents checkboxUNMASKFAULTS As System.Windows.Forms.CheckBox
    Friend WithEvents checkboxUNMASKCHARGER As System.Windows.Forms.CheckBox
    Friend WithEvents checkboxLOWBAT As System.Windows.Forms.CheckBox
    Friend WithEvents checkboxBADCELL As System.Windows.Forms.CheckBox
    Friend WithEvents groupUSBILIM As System.Windows.Forms.GroupBox
    Friend WithEvents radioUCLPROG1 As System.Windows.Forms.RadioButton
    Friend WithEvents radioU25mA As System.Windows.Forms.RadioButton
    Friend WithEvents radioU900mA As System.Windows.Forms.RadioButton
    Friend WithEvents radioU3000mA As System.Windows.Forms.RadioButton
    Friend WithEvents radioU2750mA As System.Windows.Forms.RadioButton
    Friend WithEvents radioU2500mA As System.Windows.Forms.RadioButton
    Friend WithEvents radioU2250mA As System.Windows.Forms.RadioButton
    Friend WithEvents radioU2000mA As System.Windows.Forms.RadioButton
    Friend WithEvents radioU1750mA As System.Windows.Forms.RadioButton
    Friend WithEvents radioU1500mA As System.Windows.Forms.RadioButton
    Friend WithEvents radioU1250mA As System.Windows.Forms.RadioButton
    Friend WithEvents radioU1000mA As System.Windows.Forms.RadioButton
    Friend WithEvents radioU800mA As System.Windows.Forms.RadioButton
    Friend WithEvents radioU700mA As System.Windows.Forms.RadioButton
    Friend WithEvents radioU600mA As System.Windows.Forms.RadioButton
    Friend WithEvents radioU500mA As System.Windows.Forms.RadioButton
    Friend WithEvents radioU100mA As System.Windows.Forms.RadioButton
    Friend WithEvents groupICHARGE As System.Windows.Forms.GroupBox
    Friend WithEvents radioIcharge100 As System.Windows.Forms.RadioButton
    Friend WithEvents radioIcharge3750 As System.Windows.Forms.RadioButton
    Friend WithEvents radioIcharge9375 As System.Windows.Forms.RadioButton
    Friend WithEvents radioIcharge8750 As System.Windows.Forms.RadioButton
    Friend WithEvents radioIcharge8125 As System.Windows.Forms.RadioButton
    Friend WithEvents radioIcharge7500 As System.Windows.Forms.RadioButton
    Friend WithEvents radioIcharge6875 As System.Windows.Forms.RadioButton
    Friend WithEvents radioIcharge6250 As System.Windows.Forms.RadioButton
    Friend WithEvents radioIcharge5625 As System.Windows.Forms.RadioButton
    Friend WithEvents radioIcharge5000 As System.Windows.Forms.RadioButton
    Friend WithEvents radioIcharge4375 As System.Windows.Forms.RadioButton
    Friend WithEvents radioIcharge3125 As System.Windows.Forms.RadioButton
    Friend WithEvents radioIcharge2500 As System.Windows.Forms.RadioButton
    Friend WithEvents radioIcharge1875 As System.Windows.Forms.RadioButton
    Friend WithEvents radioIcharge1250 As System.Windows.Forms.RadioButton
    Friend WithEvents radioIcharge0000 As System.Windows.Forms.RadioButton
    Friend WithEvents groupVFLOAT As System.Windows.Forms.GroupBox
    Friend WithEvents radioVFLOAT420 As System.Windows.Forms.RadioButton
    Friend WithEvents radioVFLOAT415 As System.Windows.Forms.RadioButton
    Friend WithEvents radioVFLOAT410 As System.Windows.Forms.RadioButton
    Friend WithEvents radioVFLOAT405 As System.Windows.Forms.RadioButton
    Friend WithEvents groupCXSET As System.Windows.Forms.GroupBox
    Friend WithEvents radioCXSET20 As System.Windows.Forms.RadioButton
    Friend WithEvents radioCXSET10 As System.Windows.Forms.RadioButton
    Friend WithEvents radioCXSET5 As System.Windows.Forms.RadioButton
    Friend WithEvents radioCXSET2 As System.Windows.Forms.RadioButton
    Friend WithEvents textboxChargerStatus As System.Windows.Forms.TextBox
    Friend WithEvents textboxSubaddress0 As System.Windows.Forms.TextBox
    Friend WithEvents textboxSubaddress1 As System.Windows.Forms.TextBox
    Friend WithEvents textboxSubaddress2 As System.Windows.Forms.TextBox
    Friend WithEvents textboxSubaddress3 As System.Windows.Forms.TextBox
    Friend WithEvents textboxSubaddress4 As System.Windows.Forms.TextBox
    Friend WithEvents textboxSubaddress5 As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents textboxSubaddress6 As System.Windows.Forms.TextBox
    Friend WithEvents textboxTemperature As System.Windows.Forms.TextBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents textboxNTCStatus As System.Windows.Forms.TextBox
    Friend WithEvents labelBeta As System.Windows.Forms.Label
    Friend WithEvents checkboxNTCSTAT As System.Windows.Forms.CheckBox
    Friend WithEvents textboxPreviousChargerStatus As System.Windows.Forms.TextBox
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents groupOTGON As System.Windows.Forms.GroupBox
    Friend WithEvents radioEnOTGwID As System.Windows.Forms.RadioButton
    Friend WithEvents checkboxInputUVCL As System.Windows.Forms.CheckBox
    Friend WithEvents radioLockoutID As System.Windows.Forms.RadioButton
    Friend WithEvents groupWALLILIM As System.Windows.Forms.GroupBox
    Friend WithEvents radioW600mA As System.Windows.Forms.RadioButton
    Friend WithEvents radioW700mA As System.Windows.Forms.RadioButton
    Friend WithEvents radioW800mA As System.Windows.Forms.RadioButton
    Friend WithEvents radioW900mA As System.Windows.Forms.RadioButton
    Friend WithEvents radioW1000mA As System.Windows.Forms.RadioButton
    Friend WithEvents radioW1250mA As System.Windows.Forms.RadioButton
    Friend WithEvents radioW1500mA As System.Windows.Forms.RadioButton
    Friend WithEvents radioW1750mA As System.Windows.Forms.RadioButton
    Friend WithEvents radioW2000mA As System.Windows.Forms.RadioButton
    Friend WithEvents radioW2250mA As System.Windows.Forms.RadioButton
    Friend WithEvents radioW2500mA As System.Windows.Forms.RadioButton
    Friend WithEvents radioW2750mA As System.Windows.Forms.RadioButton
    Friend WithEvents radioW3000mA As System.Windows.Forms.RadioButton
    Friend WithEvents radioWCLPROG1 As System.Windows.Forms.RadioButton
    Friend WithEvents radioW25mA As System.Windows.Forms.RadioButton
    Friend WithEvents radioW100mA As System.Windows.Forms.RadioButton
    Friend WithEvents radioW500mA As System.Windows.Forms.RadioButton
    Friend WithEvents groupTIMER As System.Windows.Forms.GroupBox
    Friend WithEvents groupInputPriority As System.Windows.Forms.GroupBox
    Friend WithEvents radioWALLInput As System.Windows.Forms.RadioButton
    Friend WithEvents radioUSBInput As System.Windows.Forms.RadioButton
    Friend WithEvents radioTimer1 As System.Windows.Forms.RadioButton
    Friend WithEvents radioTimer2 As System.Windows.Forms.RadioButton
    Friend WithEvents radioTimer4 As System.Windows.Forms.RadioButton
    Friend WithEvents radioTimer8 As System.Windows.Forms.RadioButton
    Friend WithEvents buttonManageBeta As System.Windows.Forms.Button
    Friend WithEvents labelIchargeFullScale As System.Windows.Forms.Label
    Friend WithEvents textboxRclprog1 As System.Windows.Forms.TextBox
    Friend WithEvents textboxRclprog2 As System.Windows.Forms.TextBox
    Friend WithEvents textboxRprog As System.Windows.Forms.TextBox
    Friend WithEvents buttonManageResistors As System.Windows.Forms.Button
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Public WithEvents cmdQSView As System.Windows.Forms.Button
    Public WithEvents Logo As System.Windows.Forms.PictureBox
    Public WithEvents Label15 As System.Windows.Forms.Label
    Public WithEvents comClearInterrupt As System.Windows.Forms.Button
    Public WithEvents InterruptFlag As System.Windows.Forms.Label

End Class
