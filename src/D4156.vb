' Holds the fixed data for talking to a device through an FTDIinterface: register addresses as hex
' strings, bit masks for fields within register bytes, thermistor constants and resistor defaults.
' It also keeps a few state fields and public tunable values that start from those defaults. The
' constructor only builds the designer components.
Imports System.Math
Imports QuadeLia

Partial Public Class D4156

    ''' <summary>
    ''' Each write and read address pair differs only in its lowest bit: C0 and C1, 12 and 13.
    ''' </summary>
    Private Const GPIOWriteAddr As String = "C0"
    Private Const GPIOReadAddr As String = "C1"
    Private Const Write415XAddr As String = "12"
    Private Const Read415xAddr As String = "13"
    ''' <summary>
    ''' Sub-addresses 00 through 06 are kept as two-digit hex strings, in the same form as the
    ''' addresses above.
    ''' </summary>
    Private Const SubAddress0 As String = "00"
    Private Const SubAddress1 As String = "01"
    Private Const SubAddress2 As String = "02"
    Private Const SubAddress3 As String = "03"
    Private Const SubAddress4 As String = "04"
    Private Const SubAddress5 As String = "05"
    Private Const SubAddress6 As String = "06"

    Private Const GPIO1DirMask As Byte = &H40
    Private Const GPIO1StatusMask As Byte = &H8

    Private Const DisableUVCLMask As Byte = &H80
    Private Const LockoutIDMask As Byte = &H20

    ''' <summary>
    ''' TimerbitsMask covers bits 5 and 6, and Timer8HourMask and Timer1HourMask are values within
    ''' that field. A timer setting is therefore the register byte And &amp;H60, compared against
    ''' &amp;H20 or &amp;H40.
    ''' </summary>
    Private Const PriorityMask As Byte = &H80
    Private Const TimerbitsMask As Byte = &H60
    Private Const Timer8HourMask As Byte = &H20
    Private Const Timer1HourMask As Byte = &H40
    ''' <summary>
    ''' The current-limit field is the low five bits. Codes &amp;H0 to &amp;HE step through the
    ''' named limits, and ILIMCLPROG1Mask equals the whole field, &amp;H1F.
    ''' </summary>
    Private Const ILIMbitsMask As Byte = &H1F
    Private Const ILIM25mAMask As Byte = &HF
    Private Const ILIM100mAMask As Byte = &H0
    Private Const ILIM500mAMask As Byte = &H1
    Private Const ILIM600mAMask As Byte = &H2
    Private Const ILIM700mAMask As Byte = &H3
    Private Const ILIM800mAMask As Byte = &H4
    Private Const ILIM900mAMask As Byte = &H5
    Private Const ILIM1000mAMask As Byte = &H6
    Private Const ILIM1250mAMask As Byte = &H7
    Private Const ILIM1500mAMask As Byte = &H8
    Private Const ILIM1750mAMask As Byte = &H9
    Private Const ILIM2000mAMask As Byte = &HA
    Private Const ILIM2250mAMask As Byte = &HB
    Private Const ILIM2500mAMask As Byte = &HC
    Private Const ILIM2750mAMask As Byte = &HD
    Private Const ILIM3000mAMask As Byte = &HE
    Private Const ILIMCLPROG1Mask As Byte = &H1F

    ''' <summary>
    ''' The charge-current field is the upper nibble. Each step of &amp;H10 adds 625 to the name,
    ''' from 1250 at &amp;H10 up to 9375 at &amp;HE0 (1250 + 625 × 13).
    ''' </summary>
    Private Const ICHARGEMask As Byte = &HF0
    Private Const ICHARGE9375Mask As Byte = &HE0
    Private Const ICHARGE8750Mask As Byte = &HD0
    Private Const ICHARGE8125Mask As Byte = &HC0
    Private Const ICHARGE7500Mask As Byte = &HB0
    Private Const ICHARGE6875Mask As Byte = &HA0
    Private Const ICHARGE6250Mask As Byte = &H90
    Private Const ICHARGE5625Mask As Byte = &H80
    Private Const ICHARGE5000Mask As Byte = &H70
    Private Const ICHARGE4375Mask As Byte = &H60
    Private Const ICHARGE3750Mask As Byte = &H50
    Private Const ICHARGE3125Mask As Byte = &H40
    Private Const ICHARGE2500Mask As Byte = &H30
    Private Const ICHARGE1875Mask As Byte = &H20
    Private Const ICHARGE1250Mask As Byte = &H10
    ''' <summary>
    ''' VfloatMask covers bits 2 and 3, and CoverXMask covers bits 0 and 1.
    ''' </summary>
    Private Const VfloatMask As Byte = &HC
    Private Const Vfloat410Mask As Byte = &H4
    Private Const Vfloat415Mask As Byte = &H8
    Private Const CoverXMask As Byte = &H3
    Private Const CoverX20Mask As Byte = &H1
    Private Const CoverX02Mask As Byte = &H2

    Private Const ChargerStatusMask As Byte = &HE0
    Private Const IDDetectMask As Byte = &H10
    Private Const EnBoostMask As Byte = &H8
    Private Const NTCSTATMask As Byte = &H6
    Private Const NTCSTATColdMask As Byte = &H2
    Private Const NTCSTATHotMask As Byte = &H4
    Private Const LowBatMask As Byte = &H1
    ''' <summary>
    ''' These masks reuse bit positions already taken above; for example &amp;H1 serves LowBat,
    ''' BadCell and NTCWarning. Each mask therefore only has meaning against its own register byte.
    ''' </summary>
    Private Const EXTPWRGDMask As Byte = &H80
    Private Const USBSENSGDMask As Byte = &H40
    Private Const WALLSENSGDMask As Byte = &H20
    Private Const AtILIMMask As Byte = &H10
    Private Const AtUVCLMask As Byte = &H8
    Private Const OVPActiveMask As Byte = &H4
    Private Const OTGFaultMask As Byte = &H2
    Private Const BadCellMask As Byte = &H1
    Private Const NTCWarningMask As Byte = &H1
    Private Const ChargerInterruptMask As Byte = &H80
    Private Const FaultsInterruptMask As Byte = &H40
    Private Const ExtpowerInterruptMask As Byte = &H20
    Private Const OTGInterruptMask As Byte = &H10
    Private Const AtILIMInterruptMask As Byte = &H8
    Private Const InputUVCLInterruptMask As Byte = &H4
    Private Const ForceOTGBoostMask As Byte = &H2

    Public Const betadef As Integer = 3590
    Private Const Kspan As Single = 0.006162
    Private Const Koffset As Single = 0.1127
    ''' <summary>
    ''' T0 is Tc0 in kelvin: 25 plus 273.15 gives 298.15.
    ''' </summary>
    Private Const T0 As Single = 298.15
    Private Const Tc0 As Single = 25.0

    Public Const Rclprog1def As Single = 1.21
    Public Const Rclprog2def As Single = 1.21
    Public Const Rprogdef As Single = 0.499
    ''' <summary>
    ''' TryingToCharge and OTGRequest start False for each new instance.
    ''' </summary>
    Private PreviousChargerStatus As Byte
    Private TryingToCharge As Boolean = False
    Private OTGRequest As Boolean = False
    ''' <summary>
    ''' The public beta and resistor fields start at their matching def constants and can be changed
    ''' per instance.
    ''' </summary>
    Public beta As Integer = betadef
    Public Rclprog1 As Single = Rclprog1def
    Public Rclprog2 As Single = Rclprog2def
    Public Rprog As Single = Rprogdef

    ''' <summary>
    ''' The interface object is created as a field initializer, so it exists before the constructor
    ''' body runs.
    ''' </summary>
    Dim DC590B As New FTDIinterface

    Public Sub New()
        InitializeComponent()
    End Sub
End Class
