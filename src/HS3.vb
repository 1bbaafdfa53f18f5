' Defines the shared vocabulary for an HS3 instrument: display names and voltage spans,
' enumerations for output choices and status codes, and value-type structures that hold readings,
' settings, limits and calibration tables as strings. A classHS3 instance carries one of each
' structure in public fields, so code holding the instance reads and writes them in place through
' those fields.
Option Strict On
Public Class classHS3
    ''' <summary>
    ''' Values 1 to 10 match the OutPut enum, so a name picked from these keys can be cast straight
    ''' to OutPut; for example "Dew point" gives 3, which is OutPut.DP. A duplicate key would throw
    ''' when the class is constructed.
    ''' </summary>
    Public Parameters As New Dictionary(Of String, Integer) From {{"Temperature", 1}, {"RH", 2}, {"Dew point", 3}, {"Frost point", 4}, {"Water activity", 5}, {"Absolute humidity", 6}, {"Wet bulb", 7}, {"Enthalpy", 8}, {"Water vapour pr. (water)", 9}, {"Water vapour pr. (ice)", 10}}
    ''' <summary>
    ''' Listed in the same order as the OutputType members, each entry naming one of their voltage
    ''' spans.
    ''' </summary>
    Public Ranges() As String = {"0 to 1V", "0 to 2.5V", "0 to 5V", "0 to 10V"}
    Public MyParameters As HS3
    Public MyLimits As ParamLimits
    Public MyRHCalTable As RHCalTable
    Public MyTEMPCalTable As TempCalTable

    Enum OutputType
        ''' <summary>
        ''' Each value is the span's top voltage times 1000; for example, 0 to 2.5V gives 2500.
        ''' </summary>
        RANGE0_TO_1V = 1000
        RANGE0_TO_2p5V = 2500
        RANGE0_TO_5V = 5000
        RANGE0_TO_10V = 10000
    End Enum

    Enum OutPut
        TEMP = 1
        RH = 2
        DP = 3
        FP = 4
        WATERACT = 5
        ABSHUM = 6
        WETBULB = 7
        ENTHALPY = 8
        WVP_WATER = 9
        WVP_ICE = 10
    End Enum

    Enum SENSING_ERROR
        ''' <summary>
        ''' OK is 0, the default of any enum field, so a fresh mStatus reports no sensing error;
        ''' OUTPUTSTATE and Mode likewise default to OK and NORMAL.
        ''' </summary>
        OPEN_CIRCUIT = 1
        SHORT_CIRCUIT = 2
        OVER_RANGE = 3
        UNDER_RANGE = 4
        OK = 0
    End Enum

    Enum OUTPUTSTATE
        UNDER_RANGE = 1
        OVER_RANGE = 2
        OK = 0
    End Enum

    Enum Mode
        NORMAL = 0
        DIAGNOSTICS = 1
    End Enum

    Enum TUnit
        DEGC = 1
        DEGF = 2
        UNKNOWN = 3
    End Enum

    Structure mStatus
        Public SensorTile As SENSING_ERROR
        Public TemperatureElement As SENSING_ERROR
        Public SystemMode As Mode
        Public PcapCommsError As Boolean
        Public InputVoltsTooLow As Boolean
        Public LogicVoltsTooLow As Boolean
        Public Output1 As OUTPUTSTATE
        Public Output2 As OUTPUTSTATE
    End Structure

    ''' <summary>
    ''' Every reading and range here is a string, so numeric work must parse it first.
    ''' </summary>
    Structure HS3
        'Measured parameters
        Public RH As String
        Public Temperature As String
        Public DewPoint As String
        Public FrostPoint As String
        Public WaterActivity As String
        Public AbsoluteHumidity As String
        Public WetBulb As String
        Public Enthalpy As String
        Public INT_WaterVapourPressureOverWater As String
        Public INT_WaterVapourPressureOverIce As String
        Public FLOAT_WaterVapourPressureOverWater As String
        Public FLOAT_WaterVapourPressureOverIce As String
        Public Output1 As OutPut
        Public Output2 As OutPut
        Public Output1LowRange As String
        Public Output1HighRange As String
        Public Output2LowRange As String
        Public Output2HighRange As String
        Public OutputType As OutputType
        Public strOutputType As String
        Public SerialNumber As String
        Public ProbeFirmware As String
        Public ProbeSerialNumber As String
        Public ProbeType As String
        Public ProbeFirstCal As String
        Public ProbeLastCal As String
        Public FirmwareCRC16 As String
        Public FlashCRC16 As String
        Public SensorFirmware As String
        Public SensorSerial As String
        Public IsFitted As Boolean
        Public IsFixedOutput As Boolean
        Public Status As mStatus
        ''' <summary>
        ''' TUnit has no zero member, so an unset HS3 holds 0 here, which is neither DEGC, DEGF nor
        ''' UNKNOWN.
        ''' </summary>
        Public TemperatureUnit As TUnit
        Public strTempUnit As String
        Public FixedRH As String
        Public FixedTEMP As String


    End Structure

    ''' <summary>
    ''' The arrays are Nothing until assigned, and indexing one before then throws
    ''' NullReferenceException.
    ''' </summary>
    Structure ParamLimits
        Public RHLimits() As String
        Public TemperatureLimits() As String
        Public DewpointLimits() As String
        Public FrostpointLimits() As String
        Public WaterActivityLimits() As String
        Public AbshumidityLimits() As String
        Public WetbulbLimits() As String
        Public EnthalpyLimits() As String
        Public WVPwaterLimits() As String
        Public WVPiceLimits() As String
        Public TemperatureSimLimits() As String
        Public RHSimLimits() As String
    End Structure

    Structure TempCalTable
        Public RefTEMP() As String
        Public CorrTEMP() As String
    End Structure

    Structure RHCalTable
        Public RefRH() As String
        Public CorrRH() As String
    End Structure

End Class
