Imports System.IO
Imports System.Security.Cryptography

Namespace UniversalConfigTool
Partial Module Globales

    Public CVERS As String

    Public MANUFACTURER As String

    Public OP_TEST As Boolean 'Variable que determina si estamos en modo de produccion o modo test - elimina los cambios de contraseña y CRC
    Public OP_SIMPLE_MENU As Boolean
    Public PICON As String
    ''' <summary>
    ''' User-facing model names, one for each product constant below. TargetDeviceChange copies the
    ''' matching alias into CurrentDevice.ModelName and saves it as the Target setting.
    ''' DeviceNameToDeviceId turns an alias back into the product constant, so each alias needs
    ''' distinct text; if two were equal, the reverse lookup would return whichever is listed first
    ''' there.
    ''' </summary>
    Public HERMES_LC1_ALIAS As String
    Public HERMES_LC2_ALIAS As String
    Public HERMES_LC2_PLUS_ALIAS As String
    Public HERMES_TCR200_ALIAS As String
    Public HERMES_TCR200_PLUS_ALIAS As String
    Public HERMES_M100_ALIAS As String
    Public HERMES_M100MB_ALIAS As String
    Public HERMES_M102_ALIAS As String
    Public HERMES_M103_ALIAS As String
    Public NEMOS_LQ_ALIAS As String
    Public NEMOS_LP_ALIAS As String
    Public NEMOS_LP_PLUS_ALIAS As String
    Public NEMOS_N100_ALIAS As String
    Public NEMOS_N100_PLUS_ALIAS As String
    Public NEMOS_N200_ALIAS As String
    Public NEMOS_N200_PLUS_ALIAS As String
    Public HERMES_TCR210_ALIAS As String

    Public MULTIDEVICE As Boolean

    ''' <summary>
    ''' Product codes stored in CurrentDevice.ID and switched on by TargetDeviceChange,
    ''' ChanelIdToMask, ChanelIdToLabel and the sticker writer. DEVICE_NONE (0) is also what
    ''' DeviceNameToDeviceId returns for a name it does not know. Values are assigned by hand, so a
    ''' new model needs a number outside 0–18 and outside the 101–117 hardware range further down.
    ''' </summary>
    Public Const DEVICE_NONE As Short = 0
    Public Const NEMOS_LP As Short = 1
    Public Const HERMES_TCR200 As Short = 2
    Public Const HERMES_LC2 As Short = 3
    Public Const HERMES_LC1 As Short = 4
    Public Const NEMOS_LQ As Short = 5
    Public Const HERMES_M100 As Short = 6
    Public Const HERMES_M100MB As Short = 7
    Public Const HERMES_M101 As Short = 8
    Public Const HERMES_M102 As Short = 9
    Public Const NEMOS_N200 As Short = 10
    Public Const HERMES_TCR210 As Short = 11
    Public Const HERMES_LC2_PLUS As Short = 12
    Public Const NEMOS_N100 As Short = 13
    Public Const NEMOS_N200_PLUS As Short = 14
    Public Const HERMES_TCR200_PLUS As Short = 15
    Public Const NEMOS_LP_PLUS As Short = 16
    Public Const HERMES_M103 As Short = 17
    Public Const NEMOS_N100_PLUS As Short = 18

    ' IDs of another hardware line (Comms.4, ResourceUseCalc): no product ID above takes them.
    Public Enum DeviceType As Short
        Zenrilin3 = 101
        Zenrilin3_Ext = 102
        Zenrilin_5_ext_G2 = 103
        Zenrilin_5_ntc_ext = 104
        NX1000 = 105
    End Enum
    ''' <summary>
    ''' Hardware IDs continue the separate numbering after the DeviceType enum, running 111 to 117.
    ''' None of them coincides with an enum member (101–105) or a product code (0–18).
    ''' </summary>
    Public Const HWID_DF1 As Short = 111
    Public Const HWID_DF1EX As Short = 112
    Public Const HWID_DF9 As Short = 113
    Public Const HWID_DB7 As Short = 114
    Public Const HWID_ZMC As Short = 115
    Public Const HWID_DC1 As Short = 116
    Public Const HWID_GMC As Short = 117

    ''' <summary>
    ''' Each member's underlying value is the number in its name, so converting Seg_256 to Short
    ''' yields 256 directly.
    ''' </summary>
    Public Enum SampleRate As Short
        Seg_64 = 64
        Seg_256 = 256
    End Enum

    ''' <summary>
    ''' Sub-model codes compared with CurrentDevice.subModel, only inside the NEMOS_N100_PLUS branch
    ''' of TargetDeviceChange. SUB_NONE and any code not listed there leave that branch's base
    ''' values untouched. Numeric order differs from name order: SUB_N110_PLUS is 2 and
    ''' SUB_N101_PLUS is 3.
    ''' </summary>
    Public Const SUB_NONE As Short = 0
    Public Const SUB_N100_PLUS As Short = 1
    Public Const SUB_N110_PLUS As Short = 2
    Public Const SUB_N101_PLUS As Short = 3
    Public Const SUB_N102_PLUS As Short = 4
    Public Const SUB_N103_PLUS As Short = 5

    ''' <summary>
    ''' Sequential codes 0 to 9, with INT_NONE as 0. No routine in this module reads them, so their
    ''' meaning is fixed by whatever code stores and compares them.
    ''' </summary>
    Public Const INT_NONE As Short = 0
    Public Const INT_4a20 As Short = 1
    Public Const INT_0a5 As Short = 2
    Public Const INT_0a10 As Short = 3
    Public Const INT_1W_TEMP As Short = 4
    Public Const INT_1W_HUM As Short = 5
    Public Const INT_ENABLED As Short = 6
    Public Const INT_PRESSURE As Short = 7
    Public Const INT_0a1 As Short = 8
    Public Const INT_1W_LEVEL As Short = 9

#Region "Enumeraciones Lista de Acciones"
    ''' <summary>
    ''' Each action is a distinct power of two (1, 2, 4, 8, 16), so a set of actions fits in one
    ''' value. For example, ENVIAR_SMS Or ENVIAR_GPRS is &amp;H11 (17), and (value And ENVIAR_GPRS)
    ''' &lt;&gt; 0 tests for one action. A new action must take the next free bit, &amp;H20.
    ''' </summary>
    Public Const ENVIAR_SMS As Short = &H1
    Public Const ENVIAR_LLAMADA As Short = &H2
    Public Const ENVIAR_RESTAURACION As Short = &H4
    Public Const ENVIAR_REENVIOS As Short = &H8
    Public Const ENVIAR_GPRS As Short = &H10
#End Region


#Region "DEVICE DEFINIIONS INTERNAL GLOBAL VARIABLES"

    Public CurrentFile As Short
    Public CurrentFileName As String
    Public ZenrilinGU As Boolean = False

#End Region '###########################################################################################################################################################################################

    ''' <summary>
    ''' Digit alphabet shared by B36Encode and B36Decode. A character's index is its digit value:
    ''' 0–9, then A=10 through Z=35. Decoding upper-cases its input first, so only upper-case
    ''' letters are needed here.
    ''' </summary>
    Private Const B36Chars As String = "0123456789ABCDEFGHIJKLMNOPQRSTUVWXYZ"

    ''' <summary>
    ''' Loads the capability profile of one product into CurrentDevice. ID is written first, then a
    ''' single Select Case assigns that model's limits and feature flags: channel counts, Modbus and
    ''' expansion ranges, PLC pages, and power and network flags. Hardware a model lacks is written
    ''' as zero or False. After the Select, three form refreshes run and the model alias is saved as
    ''' the Target setting. ID is passed ByRef but is never modified.
    ''' </summary>
    Public Sub TargetDeviceChange(ByRef ID As Short)
        'ID: device Id to select user's workspace

        CurrentDevice.ID = ID
        ' CurrentDevice.ID is already set at this point. An ID with no matching Case (DEVICE_NONE,
        ' for example) therefore changes nothing else: every other field keeps the previous
        ' model's value. The refresh calls after the Select still run and save the previous
        ' ModelName as Target.
        Select Case ID
            ' Digital-only profile: 8 digital and 8 flow inputs, 4 OneWire probes, 6 outputs, and
            ' no analog, Modbus or expansion channels, so both channel ranges collapse to 0..0.
            ' Max and Supp pairs are equal here, except the conversion-table size (32 against 0).
            Case HERMES_LC1
                CVERS = "HERMES_LC1"
                CurrentDevice.ModelName = HERMES_LC1_ALIAS
                CurrentDevice.FirmwareString = "Hermes LC1"
                CurrentDevice.voltageOutput = 0
                CurrentDevice.MaxAI = 0
                CurrentDevice.SuppAI = 0
                CurrentDevice.AnGroup = 0
                CurrentDevice.MaxDI = 8
                CurrentDevice.SuppDI = 8
                CurrentDevice.MaxFlow = 8
                CurrentDevice.SuppFlow = 8
                CurrentDevice.MaxMB = 0
                CurrentDevice.SuppMB = 0
                CurrentDevice.MaxOneW = 4
                CurrentDevice.SuppOneW = 4
                CurrentDevice.OutputNum = 6
                CurrentDevice.MaxMath = 16
                CurrentDevice.SuppMath = 16
                CurrentDevice.MaxMReg = 16
                CurrentDevice.MaxFlag = 16
                CurrentDevice.MaxExp = 0
                CurrentDevice.SuppExp = 0
                CurrentDevice.MODBUSLoCh = 0
                CurrentDevice.MODBUSHiCh = 0
                CurrentDevice.EXPLoCh = 0
                CurrentDevice.EXPHiCh = 0
                CurrentDevice.MaxConvTbl = 0
                CurrentDevice.SuppConvTbl = 0
                CurrentDevice.MaxConvTblSize = 32
                CurrentDevice.SuppConvTblSize = 0
                CurrentDevice.MissedCallEn = True
                CurrentDevice.VarSampleRateSupport = False
                CurrentDevice.MBGroupEn = False
                CurrentDevice.BatteryPowered = False
                CurrentDevice.MicroPLCEn = False
                CurrentDevice.MaxPlcPage = 0
                CurrentDevice.SuppPlcPage = 0
                CurrentDevice.PressTransientLogSupport = False
                CurrentDevice.PressTransientChannel = 0
                CurrentDevice.DigitalInternalPSens = False
                CurrentDevice.EthernetSupport = False
                CurrentDevice.WifiSupport = False
                CurrentDevice.MBTCP_En = False

            ' Differs from HERMES_LC1 only in having 9 digital inputs, 2 outputs and MaxConvTbl 2.
            ' The channel ranges stay 0..0 because there is neither Modbus nor expansion.
            Case HERMES_LC2
                CVERS = "HERMES_LC2"
                CurrentDevice.ModelName = HERMES_LC2_ALIAS
                CurrentDevice.FirmwareString = "Hermes LC2"
                CurrentDevice.voltageOutput = 0
                CurrentDevice.MaxAI = 0
                CurrentDevice.SuppAI = 0
                CurrentDevice.AnGroup = 0
                CurrentDevice.MaxDI = 9
                CurrentDevice.SuppDI = 9
                CurrentDevice.MaxFlow = 8
                CurrentDevice.SuppFlow = 8
                CurrentDevice.MaxMB = 0
                CurrentDevice.SuppMB = 0
                CurrentDevice.MaxOneW = 4
                CurrentDevice.SuppOneW = 4
                CurrentDevice.OutputNum = 2
                CurrentDevice.MaxMath = 16
                CurrentDevice.SuppMath = 16
                CurrentDevice.MaxMReg = 16
                CurrentDevice.MaxFlag = 16
                CurrentDevice.MaxExp = 0
                CurrentDevice.SuppExp = 0
                CurrentDevice.MODBUSLoCh = 0
                CurrentDevice.MODBUSHiCh = 0
                CurrentDevice.EXPLoCh = 0
                CurrentDevice.EXPHiCh = 0
                CurrentDevice.MaxConvTbl = 2
                CurrentDevice.SuppConvTbl = 0
                CurrentDevice.MaxConvTblSize = 32
                CurrentDevice.SuppConvTblSize = 0
                CurrentDevice.MissedCallEn = True
                CurrentDevice.VarSampleRateSupport = False
                CurrentDevice.MBGroupEn = False
                CurrentDevice.BatteryPowered = False
                CurrentDevice.MicroPLCEn = False
                CurrentDevice.MaxPlcPage = 0
                CurrentDevice.SuppPlcPage = 0
                CurrentDevice.PressTransientLogSupport = False
                CurrentDevice.PressTransientChannel = 0
                CurrentDevice.DigitalInternalPSens = False
                CurrentDevice.EthernetSupport = False
                CurrentDevice.WifiSupport = False
                CurrentDevice.MBTCP_En = False

            ' Extends HERMES_LC2 with 8 OneWire probes, 4 outputs, 32 math registers and 32 flags,
            ' and a micro PLC with 4 pages both maximum and supported.
            Case HERMES_LC2_PLUS
                CVERS = "HERMES_LC2+"
                CurrentDevice.ModelName = HERMES_LC2_PLUS_ALIAS
                CurrentDevice.FirmwareString = "Hermes LC2+"
                CurrentDevice.voltageOutput = 0
                CurrentDevice.MaxAI = 0
                CurrentDevice.SuppAI = 0
                CurrentDevice.AnGroup = 0
                CurrentDevice.MaxDI = 9
                CurrentDevice.SuppDI = 9
                CurrentDevice.MaxFlow = 8
                CurrentDevice.SuppFlow = 8
                CurrentDevice.MaxMB = 0
                CurrentDevice.SuppMB = 0
                CurrentDevice.MaxOneW = 8
                CurrentDevice.SuppOneW = 8
                CurrentDevice.OutputNum = 4
                CurrentDevice.MaxMath = 16
                CurrentDevice.SuppMath = 16
                CurrentDevice.MaxMReg = 32
                CurrentDevice.MaxFlag = 32
                CurrentDevice.MaxExp = 0
                CurrentDevice.SuppExp = 0
                CurrentDevice.MODBUSLoCh = 0
                CurrentDevice.MODBUSHiCh = 0
                CurrentDevice.EXPLoCh = 0
                CurrentDevice.EXPHiCh = 0
                CurrentDevice.MaxConvTbl = 2
                CurrentDevice.SuppConvTbl = 0
                CurrentDevice.MaxConvTblSize = 32
                CurrentDevice.SuppConvTblSize = 0
                CurrentDevice.MissedCallEn = True
                CurrentDevice.VarSampleRateSupport = False
                CurrentDevice.MBGroupEn = False
                CurrentDevice.BatteryPowered = False
                CurrentDevice.MicroPLCEn = True
                CurrentDevice.MaxPlcPage = 4
                CurrentDevice.SuppPlcPage = 4

                CurrentDevice.PressTransientLogSupport = False
                CurrentDevice.PressTransientChannel = 0
                CurrentDevice.DigitalInternalPSens = False
                CurrentDevice.EthernetSupport = False
                CurrentDevice.WifiSupport = False
                CurrentDevice.MBTCP_En = False

            ' First branch with Modbus channels: MaxMB 32 gives a Modbus range of 0 to 31. It also
            ' has 4 analog inputs in one group of 4 and no OneWire. SuppMath 4 sits below MaxMath
            ' 8, so the supported count is not always the maximum.
            Case HERMES_TCR200
                CVERS = "TCR200"

                CurrentDevice.ModelName = HERMES_TCR200_ALIAS
                CurrentDevice.FirmwareString = "TCR200"
                CurrentDevice.voltageOutput = 0
                CurrentDevice.MaxAI = 4
                CurrentDevice.SuppAI = 4
                CurrentDevice.AnGroup = 4
                CurrentDevice.MaxDI = 8
                CurrentDevice.SuppDI = 8
                CurrentDevice.MaxFlow = 8
                CurrentDevice.SuppFlow = 8
                CurrentDevice.MaxMB = 32
                CurrentDevice.SuppMB = 32
                CurrentDevice.MaxOneW = 0
                CurrentDevice.SuppOneW = 0
                CurrentDevice.OutputNum = 4
                CurrentDevice.MaxMath = 8
                CurrentDevice.SuppMath = 4
                CurrentDevice.MaxMReg = 16
                CurrentDevice.MaxFlag = 16
                CurrentDevice.MaxExp = 0
                CurrentDevice.SuppExp = 0
                CurrentDevice.MODBUSLoCh = 0
                ' The high channel is inclusive and derived from MaxMB, so MaxMB must be assigned
                ' before this line. With MaxMB 32, 32 - 1 gives 31. Changing MaxMB in a branch
                ' moves this bound with it.
                CurrentDevice.MODBUSHiCh = (CurrentDevice.MaxMB - 1)
                CurrentDevice.EXPLoCh = 0
                CurrentDevice.EXPHiCh = 0
                CurrentDevice.MaxConvTbl = 0
                CurrentDevice.SuppConvTbl = 0
                CurrentDevice.MaxConvTblSize = 32
                CurrentDevice.SuppConvTblSize = 0
                CurrentDevice.MissedCallEn = True
                CurrentDevice.VarSampleRateSupport = False
                CurrentDevice.MBGroupEn = False
                CurrentDevice.BatteryPowered = False
                CurrentDevice.MicroPLCEn = False
                CurrentDevice.MaxPlcPage = 0
                CurrentDevice.SuppPlcPage = 0
                CurrentDevice.PressTransientLogSupport = False
                CurrentDevice.PressTransientChannel = 0
                CurrentDevice.DigitalInternalPSens = False
                CurrentDevice.EthernetSupport = False
                CurrentDevice.WifiSupport = False
                CurrentDevice.MBTCP_En = False

            ' Keeps TCR200's analog and digital counts but raises Modbus to 128 channels (range
            ' 0..127). It adds MBGroupEn, two conversion tables, and a micro PLC whose MaxPlcPage
            ' 8 exceeds SuppPlcPage 4. Math is 32 maximum and 16 supported.
            Case HERMES_TCR200_PLUS
                CVERS = "TCR200+"
                CurrentDevice.ModelName = HERMES_TCR200_PLUS_ALIAS
                CurrentDevice.FirmwareString = "TCR200+"
                CurrentDevice.voltageOutput = 0
                CurrentDevice.MaxAI = 4
                CurrentDevice.SuppAI = 4
                CurrentDevice.AnGroup = 4
                CurrentDevice.MaxDI = 8
                CurrentDevice.SuppDI = 8
                CurrentDevice.MaxFlow = 8
                CurrentDevice.SuppFlow = 8
                CurrentDevice.MaxMB = 128
                CurrentDevice.SuppMB = 128
                CurrentDevice.MaxOneW = 0
                CurrentDevice.SuppOneW = 0
                CurrentDevice.OutputNum = 4
                CurrentDevice.MaxMath = 32
                CurrentDevice.SuppMath = 16
                CurrentDevice.MaxMReg = 32
                CurrentDevice.MaxFlag = 32
                CurrentDevice.MaxExp = 0
                CurrentDevice.SuppExp = 0
                CurrentDevice.MODBUSLoCh = 0
                CurrentDevice.MODBUSHiCh = (CurrentDevice.MaxMB - 1)
                CurrentDevice.EXPLoCh = 0
                CurrentDevice.EXPHiCh = 0
                CurrentDevice.MaxConvTbl = 2
                CurrentDevice.SuppConvTbl = 0
                CurrentDevice.MaxConvTblSize = 32
                CurrentDevice.SuppConvTblSize = 0
                CurrentDevice.MissedCallEn = True
                CurrentDevice.VarSampleRateSupport = False
                CurrentDevice.MBGroupEn = True
                CurrentDevice.BatteryPowered = False
                CurrentDevice.MicroPLCEn = True
                CurrentDevice.MaxPlcPage = 8
                CurrentDevice.SuppPlcPage = 4
                CurrentDevice.PressTransientLogSupport = False
                CurrentDevice.PressTransientChannel = 0
                CurrentDevice.DigitalInternalPSens = False
                CurrentDevice.EthernetSupport = False
                CurrentDevice.WifiSupport = False
                CurrentDevice.MBTCP_En = False

            ' Uses expansion channels instead of Modbus: MaxExp 128 makes EXPHiCh 127, while the
            ' Modbus range stays 0..0. It has two analog inputs in a group of 2, two digital and
            ' two flow inputs, and one output. ChanelIdToMask names expansion/Modbus channels 0–31
            ' with EX instead of MB only for this model.
            Case HERMES_M100
                CVERS = "HERMES_M100"
                CurrentDevice.ModelName = HERMES_M100_ALIAS
                CurrentDevice.FirmwareString = "Hermes M100"
                CurrentDevice.voltageOutput = 0
                CurrentDevice.MaxAI = 2
                CurrentDevice.SuppAI = 2
                CurrentDevice.AnGroup = 2
                CurrentDevice.MaxDI = 2
                CurrentDevice.SuppDI = 2
                CurrentDevice.MaxFlow = 2
                CurrentDevice.SuppFlow = 2
                CurrentDevice.MaxMB = 0
                CurrentDevice.SuppMB = 0
                CurrentDevice.MaxOneW = 0
                CurrentDevice.SuppOneW = 0
                CurrentDevice.OutputNum = 1
                CurrentDevice.MaxMath = 16
                CurrentDevice.SuppMath = 16
                CurrentDevice.MaxMReg = 32
                CurrentDevice.MaxFlag = 32
                CurrentDevice.MaxExp = 128
                CurrentDevice.SuppExp = 128
                CurrentDevice.MODBUSLoCh = 0
                CurrentDevice.MODBUSHiCh = 0
                CurrentDevice.EXPLoCh = 0
                ' Same inclusive derivation as the Modbus bound: MaxExp must be set before this
                ' line, and 128 - 1 gives 127.
                CurrentDevice.EXPHiCh = (CurrentDevice.MaxExp - 1)
                CurrentDevice.MaxConvTbl = 2
                CurrentDevice.SuppConvTbl = 0
                CurrentDevice.MaxConvTblSize = 32
                CurrentDevice.SuppConvTblSize = 0
                CurrentDevice.MissedCallEn = True
                CurrentDevice.VarSampleRateSupport = False
                CurrentDevice.MBGroupEn = False
                CurrentDevice.BatteryPowered = False
                CurrentDevice.MicroPLCEn = True
                CurrentDevice.MaxPlcPage = 4
                CurrentDevice.SuppPlcPage = 4
                CurrentDevice.PressTransientLogSupport = False
                CurrentDevice.PressTransientChannel = 0
                CurrentDevice.DigitalInternalPSens = False
                CurrentDevice.EthernetSupport = False
                CurrentDevice.WifiSupport = False
                CurrentDevice.MBTCP_En = False

            ' Same inputs and output as HERMES_M100, but with 128 Modbus channels (range 0..127),
            ' no expansion, and MBGroupEn set. FirmwareString is identical to HERMES_M100's, and
            ' the sticker prints both as HERMES M100. Only ID, CVERS and ModelName tell the two
            ' apart.
            Case HERMES_M100MB
                CVERS = "HERMES_M100 MODBUS"
                CurrentDevice.ModelName = HERMES_M100MB_ALIAS
                CurrentDevice.FirmwareString = "Hermes M100"
                CurrentDevice.voltageOutput = 0
                CurrentDevice.MaxAI = 2
                CurrentDevice.SuppAI = 2
                CurrentDevice.AnGroup = 2
                CurrentDevice.MaxDI = 2
                CurrentDevice.SuppDI = 2
                CurrentDevice.MaxFlow = 2
                CurrentDevice.SuppFlow = 2
                CurrentDevice.MaxMB = 128
                CurrentDevice.SuppMB = 128
                CurrentDevice.MaxOneW = 0
                CurrentDevice.SuppOneW = 0
                CurrentDevice.OutputNum = 1
                CurrentDevice.MaxMath = 16
                CurrentDevice.SuppMath = 16
                CurrentDevice.MaxMReg = 32
                CurrentDevice.MaxFlag = 32
                CurrentDevice.MaxExp = 0
                CurrentDevice.SuppExp = 0
                CurrentDevice.MODBUSLoCh = 0
                CurrentDevice.MODBUSHiCh = (CurrentDevice.MaxMB - 1)
                CurrentDevice.EXPLoCh = 0
                CurrentDevice.EXPHiCh = 0
                CurrentDevice.MaxConvTbl = 2
                CurrentDevice.SuppConvTbl = 0
                CurrentDevice.MaxConvTblSize = 32
                CurrentDevice.SuppConvTblSize = 0
                CurrentDevice.MissedCallEn = True
                CurrentDevice.VarSampleRateSupport = False
                CurrentDevice.MBGroupEn = True
                CurrentDevice.BatteryPowered = False
                CurrentDevice.MicroPLCEn = True
                CurrentDevice.MaxPlcPage = 4
                CurrentDevice.SuppPlcPage = 4
                CurrentDevice.PressTransientLogSupport = False
                CurrentDevice.PressTransientChannel = 0
                CurrentDevice.DigitalInternalPSens = False
                CurrentDevice.EthernetSupport = False
                CurrentDevice.WifiSupport = False
                CurrentDevice.MBTCP_En = False

            ' Combines 4 analog inputs, 8 digital and 8 flow inputs, 4 OneWire probes and one
            ' output with both 128 Modbus and 128 expansion channels. PLC pages are 8 maximum
            ' against 4 supported, and math is 32 maximum against 16 supported.
            Case HERMES_M102
                CVERS = "HERMES_M102"
                CurrentDevice.ModelName = HERMES_M102_ALIAS
                CurrentDevice.FirmwareString = "Hermes M102"
                CurrentDevice.voltageOutput = 0
                CurrentDevice.MaxAI = 4
                CurrentDevice.SuppAI = 4
                CurrentDevice.AnGroup = 4
                CurrentDevice.MaxDI = 8
                CurrentDevice.SuppDI = 8
                CurrentDevice.MaxFlow = 8
                CurrentDevice.SuppFlow = 8
                CurrentDevice.MaxMB = 128
                CurrentDevice.SuppMB = 128
                CurrentDevice.MaxOneW = 4
                CurrentDevice.SuppOneW = 4
                CurrentDevice.OutputNum = 1
                CurrentDevice.MaxMath = 32
                CurrentDevice.SuppMath = 16
                CurrentDevice.MaxMReg = 32
                CurrentDevice.MaxFlag = 32
                CurrentDevice.MaxExp = 128
                CurrentDevice.SuppExp = 128
                CurrentDevice.MaxConvTbl = 2
                CurrentDevice.SuppConvTbl = 0
                CurrentDevice.MaxConvTblSize = 32
                CurrentDevice.SuppConvTblSize = 0
                CurrentDevice.MissedCallEn = True
                CurrentDevice.VarSampleRateSupport = False
                CurrentDevice.MBGroupEn = True
                CurrentDevice.BatteryPowered = False
                CurrentDevice.MicroPLCEn = True
                CurrentDevice.MaxPlcPage = 8
                CurrentDevice.SuppPlcPage = 4

                CurrentDevice.PressTransientLogSupport = False
                CurrentDevice.PressTransientChannel = 0
                CurrentDevice.DigitalInternalPSens = False
                CurrentDevice.EthernetSupport = False
                CurrentDevice.WifiSupport = False
                CurrentDevice.MBTCP_En = False

            ' Like HERMES_M102, but with 8 OneWire probes and 2 outputs. It is the only profile
            ' here that sets EthernetSupport, WifiSupport and MBTCP_En to True. isLanConnected
            ' reads the first two flags, so for every other profile it returns False whatever the
            ' IP fields hold.
            Case HERMES_M103
                CVERS = "HERMES_M103"
                CurrentDevice.ModelName = HERMES_M103_ALIAS
                CurrentDevice.FirmwareString = "Hermes M103"
                CurrentDevice.voltageOutput = 0
                CurrentDevice.MaxAI = 4
                CurrentDevice.SuppAI = 4
                CurrentDevice.AnGroup = 4
                CurrentDevice.MaxDI = 8
                CurrentDevice.SuppDI = 8
                CurrentDevice.MaxFlow = 8
                CurrentDevice.SuppFlow = 8
                CurrentDevice.MaxMB = 128
                CurrentDevice.SuppMB = 128
                CurrentDevice.MaxOneW = 8
                CurrentDevice.SuppOneW = 8
                CurrentDevice.OutputNum = 2
                CurrentDevice.MaxMath = 32
                CurrentDevice.SuppMath = 16
                CurrentDevice.MaxMReg = 32
                CurrentDevice.MaxFlag = 32
                CurrentDevice.MaxExp = 128
                CurrentDevice.SuppExp = 128
                CurrentDevice.MaxConvTbl = 2
                CurrentDevice.SuppConvTbl = 0
                CurrentDevice.MaxConvTblSize = 32
                CurrentDevice.SuppConvTblSize = 0
                CurrentDevice.MissedCallEn = True
                CurrentDevice.VarSampleRateSupport = False
                CurrentDevice.MBGroupEn = True
                CurrentDevice.BatteryPowered = False
                CurrentDevice.MicroPLCEn = True
                CurrentDevice.MaxPlcPage = 8
                CurrentDevice.SuppPlcPage = 4
                CurrentDevice.PressTransientLogSupport = False
                CurrentDevice.PressTransientChannel = 0
                CurrentDevice.DigitalInternalPSens = False
                CurrentDevice.EthernetSupport = True
                CurrentDevice.WifiSupport = True
                CurrentDevice.MBTCP_En = True

            ' Battery-powered profile: 1 analog input, 4 digital and 2 flow inputs, no outputs,
            ' MissedCallEn False and VarSampleRateSupport True. MaxConvTbl is 0 even though
            ' MaxConvTblSize is 32.
            Case NEMOS_LQ
                CVERS = "NEMOS_LQ"
                CurrentDevice.ModelName = NEMOS_LQ_ALIAS
                CurrentDevice.FirmwareString = "Nemos LQ"
                CurrentDevice.voltageOutput = 0
                CurrentDevice.MaxAI = 1
                CurrentDevice.SuppAI = 1
                CurrentDevice.AnGroup = 1
                CurrentDevice.MaxDI = 4
                CurrentDevice.SuppDI = 4
                CurrentDevice.MaxFlow = 2
                CurrentDevice.SuppFlow = 2
                CurrentDevice.MaxMB = 0
                CurrentDevice.SuppMB = 0
                CurrentDevice.MaxOneW = 0
                CurrentDevice.SuppOneW = 0
                CurrentDevice.OutputNum = 0
                CurrentDevice.MaxMath = 16
                CurrentDevice.SuppMath = 16
                CurrentDevice.MaxMReg = 16
                CurrentDevice.MaxFlag = 16
                CurrentDevice.MaxExp = 0
                CurrentDevice.SuppExp = 0
                CurrentDevice.MODBUSLoCh = 0
                CurrentDevice.MODBUSHiCh = 0
                CurrentDevice.EXPLoCh = 0
                CurrentDevice.EXPHiCh = 0
                CurrentDevice.MaxConvTbl = 0
                CurrentDevice.SuppConvTbl = 0
                CurrentDevice.MaxConvTblSize = 32
                CurrentDevice.SuppConvTblSize = 0
                CurrentDevice.MissedCallEn = False
                CurrentDevice.VarSampleRateSupport = True
                CurrentDevice.MBGroupEn = False
                CurrentDevice.BatteryPowered = True
                CurrentDevice.MicroPLCEn = False
                CurrentDevice.MaxPlcPage = 0
                CurrentDevice.SuppPlcPage = 0
                CurrentDevice.PressTransientLogSupport = False
                CurrentDevice.PressTransientChannel = 0
                CurrentDevice.DigitalInternalPSens = False
                CurrentDevice.EthernetSupport = False
                CurrentDevice.WifiSupport = False
                CurrentDevice.MBTCP_En = False

            ' CVERS here is the bare "NEMOS" text rather than a per-model tag. The profile is
            ' battery-powered with voltageOutput 4, 4 analog inputs in one group, and 8 digital
            ' and 8 flow inputs. MaxOneW 4 against SuppOneW 0, and MaxMath 16 against SuppMath 4,
            ' make maximum and supported counts diverge on two axes.
            Case NEMOS_LP
                CVERS = "NEMOS"
                CurrentDevice.ModelName = NEMOS_LP_ALIAS
                CurrentDevice.FirmwareString = "Nemos LP"
                CurrentDevice.voltageOutput = 4
                CurrentDevice.MaxAI = 4
                CurrentDevice.SuppAI = 4
                CurrentDevice.AnGroup = 4
                CurrentDevice.MaxDI = 8
                CurrentDevice.SuppDI = 8
                CurrentDevice.MaxFlow = 8
                CurrentDevice.SuppFlow = 8
                CurrentDevice.MaxMB = 0
                CurrentDevice.SuppMB = 0
                CurrentDevice.MaxOneW = 4
                CurrentDevice.SuppOneW = 0
                CurrentDevice.OutputNum = 0
                CurrentDevice.MaxMath = 16
                CurrentDevice.SuppMath = 4
                CurrentDevice.MaxMReg = 16
                CurrentDevice.MaxFlag = 16
                CurrentDevice.MaxExp = 0
                CurrentDevice.SuppExp = 0
                CurrentDevice.MODBUSLoCh = 0
                CurrentDevice.MODBUSHiCh = 0
                CurrentDevice.EXPLoCh = 0
                CurrentDevice.EXPHiCh = 0
                CurrentDevice.MaxConvTbl = 2
                CurrentDevice.SuppConvTbl = 0
                CurrentDevice.MaxConvTblSize = 32
                CurrentDevice.SuppConvTblSize = 0
                CurrentDevice.MissedCallEn = False
                CurrentDevice.VarSampleRateSupport = False
                CurrentDevice.MBGroupEn = False
                CurrentDevice.BatteryPowered = True
                CurrentDevice.MicroPLCEn = False
                CurrentDevice.MaxPlcPage = 0
                CurrentDevice.SuppPlcPage = 0
                CurrentDevice.PressTransientLogSupport = False
                CurrentDevice.PressTransientChannel = 0
                CurrentDevice.DigitalInternalPSens = False
                CurrentDevice.EthernetSupport = False
                CurrentDevice.WifiSupport = False
                CurrentDevice.MBTCP_En = False

            ' Adds Modbus to the NEMOS_LP profile with MaxMB 32 but SuppMB 0. Because MODBUSHiCh
            ' is derived from MaxMB, the range is still 0..31. Math is fully supported (16), and
            ' variable sample rate and Modbus grouping are enabled.
            Case NEMOS_LP_PLUS
                CVERS = "NEMOS_LP+"
                CurrentDevice.ModelName = NEMOS_LP_PLUS_ALIAS
                CurrentDevice.FirmwareString = "Nemos LP+"
                CurrentDevice.voltageOutput = 4
                CurrentDevice.MaxAI = 4
                CurrentDevice.SuppAI = 4
                CurrentDevice.AnGroup = 4
                CurrentDevice.MaxDI = 8
                CurrentDevice.SuppDI = 8
                CurrentDevice.MaxFlow = 8
                CurrentDevice.SuppFlow = 8
                CurrentDevice.MaxMB = 32
                CurrentDevice.SuppMB = 0
                CurrentDevice.MaxOneW = 4
                CurrentDevice.SuppOneW = 0
                CurrentDevice.OutputNum = 0
                CurrentDevice.MaxMath = 16
                CurrentDevice.SuppMath = 16
                CurrentDevice.MaxMReg = 16
                CurrentDevice.MaxFlag = 16
                CurrentDevice.MaxExp = 0
                CurrentDevice.SuppExp = 0
                CurrentDevice.MODBUSLoCh = 0
                CurrentDevice.MODBUSHiCh = (CurrentDevice.MaxMB - 1)
                CurrentDevice.EXPLoCh = 0
                CurrentDevice.EXPHiCh = 0
                CurrentDevice.MaxConvTbl = 2
                CurrentDevice.SuppConvTbl = 0
                CurrentDevice.MaxConvTblSize = 32
                CurrentDevice.SuppConvTblSize = 0
                CurrentDevice.MissedCallEn = False
                CurrentDevice.VarSampleRateSupport = True
                CurrentDevice.MBGroupEn = True
                CurrentDevice.BatteryPowered = True
                CurrentDevice.MicroPLCEn = False
                CurrentDevice.MaxPlcPage = 0
                CurrentDevice.SuppPlcPage = 0
                CurrentDevice.PressTransientLogSupport = False
                CurrentDevice.PressTransientChannel = 0
                CurrentDevice.DigitalInternalPSens = False
                CurrentDevice.EthernetSupport = False
                CurrentDevice.WifiSupport = False
                CurrentDevice.MBTCP_En = False

            ' Battery-powered with 1 analog input but AnGroup 0, plus 2 digital and 2 flow inputs.
            ' It is the only profile where MaxConvTblSize is 0. Pressure transient logging is
            ' enabled on channel 0, along with variable sample rate.
            Case NEMOS_N100
                CVERS = "NEMOS_N100"
                CurrentDevice.ModelName = NEMOS_N100_ALIAS
                CurrentDevice.FirmwareString = "Nemos N100"
                CurrentDevice.voltageOutput = 0
                CurrentDevice.MaxAI = 1
                CurrentDevice.SuppAI = 1
                CurrentDevice.AnGroup = 0
                CurrentDevice.MaxDI = 2
                CurrentDevice.SuppDI = 2
                CurrentDevice.MaxFlow = 2
                CurrentDevice.SuppFlow = 2
                CurrentDevice.MaxMB = 0
                CurrentDevice.SuppMB = 0
                CurrentDevice.MaxOneW = 0
                CurrentDevice.SuppOneW = 0
                CurrentDevice.OutputNum = 0
                CurrentDevice.MaxMath = 16
                CurrentDevice.SuppMath = 16
                CurrentDevice.MaxMReg = 16
                CurrentDevice.MaxFlag = 16
                CurrentDevice.MaxExp = 0
                CurrentDevice.SuppExp = 0
                CurrentDevice.MODBUSLoCh = 0
                CurrentDevice.MODBUSHiCh = 0
                CurrentDevice.EXPLoCh = 0
                CurrentDevice.EXPHiCh = 0
                CurrentDevice.MaxConvTbl = 0
                CurrentDevice.SuppConvTbl = 0
                CurrentDevice.MaxConvTblSize = 0
                CurrentDevice.SuppConvTblSize = 0
                CurrentDevice.MissedCallEn = False
                CurrentDevice.VarSampleRateSupport = True
                CurrentDevice.MBGroupEn = False
                CurrentDevice.BatteryPowered = True
                CurrentDevice.MicroPLCEn = False
                CurrentDevice.MaxPlcPage = 0
                CurrentDevice.SuppPlcPage = 0
                CurrentDevice.PressTransientLogSupport = True
                CurrentDevice.PressTransientChannel = 0
                CurrentDevice.DigitalInternalPSens = False
                CurrentDevice.EthernetSupport = False
                CurrentDevice.WifiSupport = False
                CurrentDevice.MBTCP_En = False

            ' Base values for NEMOS_N100_PLUS: 3 analog inputs in a group of 2, 4 digital and 2
            ' flow inputs, and pressure transients on channel 2. It has the only True
            ' DigitalInternalPSens among the profiles. The nested Select below then narrows these
            ' counts by sub-model.
            Case NEMOS_N100_PLUS
                CVERS = "NEMOS_N100+"
                CurrentDevice.ModelName = NEMOS_N100_PLUS_ALIAS
                CurrentDevice.FirmwareString = "Nemos N100+"
                CurrentDevice.voltageOutput = 0
                CurrentDevice.MaxAI = 3
                CurrentDevice.SuppAI = 3
                CurrentDevice.AnGroup = 2
                CurrentDevice.MaxDI = 4
                CurrentDevice.SuppDI = 4
                CurrentDevice.MaxFlow = 2
                CurrentDevice.SuppFlow = 2
                CurrentDevice.MaxMB = 0
                CurrentDevice.SuppMB = 0
                CurrentDevice.MaxOneW = 0
                CurrentDevice.SuppOneW = 0
                CurrentDevice.OutputNum = 0
                CurrentDevice.MaxMath = 16
                CurrentDevice.SuppMath = 16
                CurrentDevice.MaxMReg = 16
                CurrentDevice.MaxFlag = 16
                CurrentDevice.MaxExp = 0
                CurrentDevice.SuppExp = 0
                CurrentDevice.MODBUSLoCh = 0
                ' MaxMB is 0 in this branch, so this expression evaluates to -1. Other profiles
                ' without Modbus assign 0 directly instead.
                CurrentDevice.MODBUSHiCh = (CurrentDevice.MaxMB - 1)
                CurrentDevice.EXPLoCh = 0
                CurrentDevice.EXPHiCh = 0
                CurrentDevice.MaxConvTbl = 0
                CurrentDevice.SuppConvTbl = 0
                CurrentDevice.MaxConvTblSize = 32
                CurrentDevice.SuppConvTblSize = 0
                CurrentDevice.MissedCallEn = False
                CurrentDevice.VarSampleRateSupport = True
                CurrentDevice.MBGroupEn = False
                CurrentDevice.BatteryPowered = True
                CurrentDevice.MicroPLCEn = False
                CurrentDevice.MaxPlcPage = 0
                CurrentDevice.SuppPlcPage = 0
                CurrentDevice.PressTransientLogSupport = True
                CurrentDevice.PressTransientChannel = 2
                CurrentDevice.DigitalInternalPSens = True
                CurrentDevice.EthernetSupport = False
                CurrentDevice.WifiSupport = False
                CurrentDevice.MBTCP_En = False

                ' Runs after the base values, so CurrentDevice.subModel must already hold the
                ' sub-model when TargetDeviceChange is called. Only voltageOutput and the digital,
                ' flow and analog counts are overridden; every other field keeps the N100+ base
                ' value.
                Select Case CurrentDevice.subModel
                    Case SUB_N100_PLUS 'Valor por defecto para dispositivo N100+ P
                        CurrentDevice.voltageOutput = 0
                        CurrentDevice.MaxDI = 2
                        CurrentDevice.SuppDI = 2
                        CurrentDevice.MaxFlow = 2
                        CurrentDevice.SuppFlow = 2
                        CurrentDevice.MaxAI = 0
                        CurrentDevice.SuppAI = 0

                    ' MaxFlow and SuppFlow are not assigned here, so they keep the base value 2.
                    ' Digital inputs stay at 4 and analog inputs drop to 0.
                    Case SUB_N101_PLUS
                        CurrentDevice.voltageOutput = 0
                        CurrentDevice.MaxDI = 4
                        CurrentDevice.SuppDI = 4
                        CurrentDevice.MaxAI = 0
                        CurrentDevice.SuppAI = 0

                    ' The only sub-model that sets voltageOutput non-zero (2). It keeps 2 analog
                    ' inputs and sets digital and flow inputs to 2.
                    Case SUB_N102_PLUS
                        CurrentDevice.voltageOutput = 2
                        CurrentDevice.MaxDI = 2
                        CurrentDevice.SuppDI = 2
                        CurrentDevice.MaxFlow = 2
                        CurrentDevice.SuppFlow = 2
                        CurrentDevice.MaxAI = 2
                        CurrentDevice.SuppAI = 2

                    ' No assignments, so this sub-model uses the N100+ base values unchanged: 3
                    ' analog, 4 digital and 2 flow inputs, voltageOutput 0.
                    Case SUB_N103_PLUS


                    ' Keeps all 3 analog inputs but cuts digital and flow inputs to 2, with
                    ' voltageOutput 0.
                    Case SUB_N110_PLUS
                        CurrentDevice.voltageOutput = 0
                        CurrentDevice.MaxDI = 2
                        CurrentDevice.SuppDI = 2
                        CurrentDevice.MaxFlow = 2
                        CurrentDevice.SuppFlow = 2
                        CurrentDevice.MaxAI = 3
                        CurrentDevice.SuppAI = 3

                End Select

            ' Battery-powered with voltageOutput 2, 4 analog inputs with AnGroup 2, and 4 digital
            ' and 4 flow inputs. MaxMB 32 with SuppMB 0 gives a range of 0..31. Pressure
            ' transients are logged on channel 2.
            Case NEMOS_N200
                CVERS = "NEMOS_N200"
                CurrentDevice.ModelName = NEMOS_N200_ALIAS
                CurrentDevice.FirmwareString = "Nemos N200"
                CurrentDevice.voltageOutput = 2
                CurrentDevice.MaxAI = 4
                CurrentDevice.SuppAI = 4
                CurrentDevice.AnGroup = 2
                CurrentDevice.MaxDI = 4
                CurrentDevice.SuppDI = 4
                CurrentDevice.MaxFlow = 4
                CurrentDevice.SuppFlow = 4
                CurrentDevice.MaxMB = 32
                CurrentDevice.SuppMB = 0 'Version perfil N200
                CurrentDevice.MaxOneW = 4
                CurrentDevice.SuppOneW = 0
                CurrentDevice.OutputNum = 0
                CurrentDevice.MaxMath = 16
                CurrentDevice.SuppMath = 16
                CurrentDevice.MaxMReg = 16
                CurrentDevice.MaxFlag = 16
                CurrentDevice.MaxExp = 0
                CurrentDevice.SuppExp = 0
                CurrentDevice.MODBUSLoCh = 0
                CurrentDevice.MODBUSHiCh = (CurrentDevice.MaxMB - 1)
                CurrentDevice.EXPLoCh = 0
                CurrentDevice.EXPHiCh = 0
                CurrentDevice.MaxConvTbl = 2
                CurrentDevice.SuppConvTbl = 0
                CurrentDevice.MaxConvTblSize = 32
                CurrentDevice.SuppConvTblSize = 0
                CurrentDevice.MissedCallEn = False
                CurrentDevice.VarSampleRateSupport = True
                CurrentDevice.MBGroupEn = True
                CurrentDevice.BatteryPowered = True
                CurrentDevice.MicroPLCEn = False
                CurrentDevice.MaxPlcPage = 0
                CurrentDevice.SuppPlcPage = 0
                CurrentDevice.PressTransientLogSupport = True
                CurrentDevice.PressTransientChannel = 2
                CurrentDevice.DigitalInternalPSens = False
                CurrentDevice.EthernetSupport = False
                CurrentDevice.WifiSupport = False
                CurrentDevice.MBTCP_En = False

            ' Every capability value equals NEMOS_N200's; only CVERS, the alias and FirmwareString
            ' differ.
            Case NEMOS_N200_PLUS

                CVERS = "NEMOS_N200+"
                CurrentDevice.ModelName = NEMOS_N200_PLUS_ALIAS
                CurrentDevice.FirmwareString = "Nemos N200+"
                CurrentDevice.voltageOutput = 2
                CurrentDevice.MaxAI = 4
                CurrentDevice.SuppAI = 4
                CurrentDevice.AnGroup = 2
                CurrentDevice.MaxDI = 4
                CurrentDevice.SuppDI = 4
                CurrentDevice.MaxFlow = 4
                CurrentDevice.SuppFlow = 4
                CurrentDevice.MaxMB = 32
                CurrentDevice.SuppMB = 0 'Version perfil N200
                CurrentDevice.MaxOneW = 4
                CurrentDevice.SuppOneW = 0
                CurrentDevice.OutputNum = 0
                CurrentDevice.MaxMath = 16
                CurrentDevice.SuppMath = 16
                CurrentDevice.MaxMReg = 16
                CurrentDevice.MaxFlag = 16
                CurrentDevice.MaxExp = 0
                CurrentDevice.SuppExp = 0
                CurrentDevice.MODBUSLoCh = 0
                CurrentDevice.MODBUSHiCh = (CurrentDevice.MaxMB - 1)
                CurrentDevice.EXPLoCh = 0
                CurrentDevice.EXPHiCh = 0
                CurrentDevice.MaxConvTbl = 2
                CurrentDevice.SuppConvTbl = 0
                CurrentDevice.MaxConvTblSize = 32
                CurrentDevice.SuppConvTblSize = 0
                CurrentDevice.MissedCallEn = False
                CurrentDevice.VarSampleRateSupport = True
                CurrentDevice.MBGroupEn = True
                CurrentDevice.BatteryPowered = True
                CurrentDevice.MicroPLCEn = False
                CurrentDevice.MaxPlcPage = 0
                CurrentDevice.SuppPlcPage = 0
                CurrentDevice.PressTransientLogSupport = True
                CurrentDevice.PressTransientChannel = 2
                CurrentDevice.DigitalInternalPSens = False
                CurrentDevice.EthernetSupport = False
                CurrentDevice.WifiSupport = False
                CurrentDevice.MBTCP_En = False

            ' No analog inputs; 9 digital and 8 flow inputs and 4 outputs. It has 128 Modbus
            ' channels, 96 of them supported, and the range still runs 0..127 because it follows
            ' MaxMB. Four PLC pages, mains powered, missed call enabled.
            Case HERMES_TCR210
                CVERS = "HERMES_TCR210"
                CurrentDevice.ModelName = HERMES_TCR210_ALIAS
                CurrentDevice.FirmwareString = "Hermes TCR210"
                CurrentDevice.voltageOutput = 0
                CurrentDevice.MaxAI = 0
                CurrentDevice.SuppAI = 0
                CurrentDevice.AnGroup = 0
                CurrentDevice.MaxDI = 9  'mod0101
                CurrentDevice.SuppDI = 9
                CurrentDevice.MaxFlow = 8 'mod0101
                CurrentDevice.SuppFlow = 8
                CurrentDevice.MaxMB = 128 'TMP LC200PLU 8
                CurrentDevice.SuppMB = 96 'TMP LC200PLU 8
                CurrentDevice.MaxOneW = 0
                CurrentDevice.SuppOneW = 0
                CurrentDevice.OutputNum = 4 'TMP LC200PLU 4
                CurrentDevice.MaxMath = 16 'mod0101
                CurrentDevice.SuppMath = 16
                CurrentDevice.MaxMReg = 32 'TMP LC200PLU
                CurrentDevice.MaxFlag = 32 'TMP LC200PLU
                CurrentDevice.MaxExp = 0
                CurrentDevice.SuppExp = 0
                CurrentDevice.MODBUSLoCh = 0
                CurrentDevice.MODBUSHiCh = (CurrentDevice.MaxMB - 1)
                CurrentDevice.EXPLoCh = 0
                CurrentDevice.EXPHiCh = 0
                CurrentDevice.MaxConvTbl = 2
                CurrentDevice.SuppConvTbl = 0
                CurrentDevice.MaxConvTblSize = 32
                CurrentDevice.SuppConvTblSize = 0
                CurrentDevice.MissedCallEn = True
                CurrentDevice.VarSampleRateSupport = False
                CurrentDevice.MBGroupEn = True
                CurrentDevice.BatteryPowered = False
                CurrentDevice.MicroPLCEn = True
                CurrentDevice.MaxPlcPage = 4
                CurrentDevice.SuppPlcPage = 4
                CurrentDevice.PressTransientLogSupport = False
                CurrentDevice.PressTransientChannel = 0
                CurrentDevice.DigitalInternalPSens = False
                CurrentDevice.EthernetSupport = False
                CurrentDevice.WifiSupport = False
                CurrentDevice.MBTCP_En = False

        End Select

        ' Reached for every ID, matched or not. The refreshes come after all assignments,
        ' including sub-model overrides, so they run against the finished profile. The alias saved
        ' as Target is the same text DeviceNameToDeviceId maps back to the product constant.
        formulario_Avanzada.UpdateMD_EXP_HiLoCh()
        fPrincipal.LoadModelBtn()
        fGeneral.LoadMaskSelection()
        My.Settings.Target = CurrentDevice.ModelName
        My.Settings.Save()

    End Sub
#Region "TEST AND DES"
    ''' <summary>
    ''' Derives the radio capabilities of CurrentDevice.ModemModel: a combination of RAT_MASK flags,
    ''' plus whether network settings can be configured. The model text must match one Case exactly.
    ''' Branches that include both LTE_NB and LTE_M1 also write six 32-bit band words, three for NB
    ''' and three for M1; the other branches leave the band words as they were.
    ''' </summary>
    Public Sub GetGsmModelFeatures()
        Select Case CurrentDevice.ModemModel
            Case "MC55"
                CurrentDevice.RAT_Mask = Globales.RAT_MASK.GPRS_2G
                CurrentDevice.NetSetConfig = False

            Case "BGS2"
                CurrentDevice.RAT_Mask = Globales.RAT_MASK.GPRS_2G
                CurrentDevice.NetSetConfig = False

            ' One of the three branches that enable LTE_NB and LTE_M1. These three are the only
            ' ones that set NetSetConfig True and write band words; the band constants are used as
            ' given.
            Case "EXS82"
                CurrentDevice.RAT_Mask = Globales.RAT_MASK.GPRS_2G Or Globales.RAT_MASK.LTE_NB Or Globales.RAT_MASK.LTE_M1
                CurrentDevice.NB_Band1_32 = &HB0E189F
                CurrentDevice.NB_Band33_64 = &H0
                CurrentDevice.NB_Band65_96 = &H100042
                CurrentDevice.M1_Band1_32 = &HF0E189F
                CurrentDevice.M1_Band33_64 = &H0
                CurrentDevice.M1_Band65_96 = &H100002
                CurrentDevice.NetSetConfig = True

            Case "G450"
                CurrentDevice.RAT_Mask = Globales.RAT_MASK.GPRS_2G
                CurrentDevice.NetSetConfig = False

            Case "G350"
                CurrentDevice.RAT_Mask = Globales.RAT_MASK.GPRS_2G
                CurrentDevice.NetSetConfig = False

            Case "U201"
                CurrentDevice.RAT_Mask = Globales.RAT_MASK.UMTS_3G Or Globales.RAT_MASK.GPRS_2G
                CurrentDevice.NetSetConfig = False

            Case "R211"
                CurrentDevice.RAT_Mask = Globales.RAT_MASK.LTE_4G Or Globales.RAT_MASK.GPRS_2G
                CurrentDevice.NetSetConfig = False

            Case "R412"
                CurrentDevice.RAT_Mask = Globales.RAT_MASK.GPRS_2G Or Globales.RAT_MASK.LTE_NB Or Globales.RAT_MASK.LTE_M1
                CurrentDevice.NB_Band1_32 = &H808189E
                CurrentDevice.NB_Band33_64 = &H0
                CurrentDevice.NB_Band65_96 = &H0
                CurrentDevice.M1_Band1_32 = &H808189E
                CurrentDevice.M1_Band33_64 = &H0
                CurrentDevice.M1_Band65_96 = &H0
                CurrentDevice.NetSetConfig = True

            Case "EG91"
                CurrentDevice.RAT_Mask = Globales.RAT_MASK.LTE_4G Or Globales.RAT_MASK.UMTS_3G Or Globales.RAT_MASK.GPRS_2G
                CurrentDevice.NetSetConfig = False

            Case "UG96"
                CurrentDevice.RAT_Mask = Globales.RAT_MASK.UMTS_3G Or Globales.RAT_MASK.GPRS_2G
                CurrentDevice.NetSetConfig = False

            Case "BG95M3"
                CurrentDevice.RAT_Mask = Globales.RAT_MASK.GPRS_2G Or Globales.RAT_MASK.LTE_NB Or Globales.RAT_MASK.LTE_M1
                CurrentDevice.NB_Band1_32 = &H90E189F
                CurrentDevice.NB_Band33_64 = &H0
                CurrentDevice.NB_Band65_96 = &H100042
                CurrentDevice.M1_Band1_32 = &HF0E189F
                CurrentDevice.M1_Band33_64 = &H0
                CurrentDevice.M1_Band65_96 = &H100002
                CurrentDevice.NetSetConfig = True


            ' Only NetSetConfig is cleared. RAT_Mask and the band words keep whatever values they
            ' held before.
            Case Else 'Desconocido - Se asume GPRS
                CurrentDevice.NetSetConfig = False

        End Select
    End Sub

#End Region

    Function isLanConnected() As Boolean

        Dim res As Boolean = (CurrentDevice.WifiSupport And (Not CurrentDevice.wifiIP = "000.000.000.000")) Or (CurrentDevice.EthernetSupport And (Not CurrentDevice.ethIP = "000.000.000.000"))

        Return res
    End Function

    ''' <summary>
    ''' Writes a sticker text file to the desktop by filling a text template from the resources with
    ''' the current device's data. Each placeholder token in the template is replaced in turn. With
    ''' Clear True the file is still written, but empty. A non-empty AltDeviceName replaces the
    ''' model name chosen from CurrentDevice.ID.
    ''' </summary>
    Public Sub GenerateStickerFileForDevice(Clear As Boolean, Manufacturer As String, Optional AltDeviceName As String = "")

        ' Fixed target path. WriteAllText replaces any existing file there on every call.
        Dim rutafinal As String = My.Computer.FileSystem.SpecialDirectories.Desktop + "\pegatina.txt"
        Dim pegatina_model As String = My.Resources.raltefen_pegatina
        ' FW_Ver holds the version times 100: 123 becomes 1.23 and is formatted as "1.23". A value
        ' of 5 becomes "0.05", because the format forces at least one integer digit and two
        ' decimals.
        Dim armv As Double = CurrentDevice.FW_Ver / 100
        Dim armv_tx As String = armv.ToString("###0.00")
        ' The "." in a numeric format stands for the culture's decimal separator, so under a comma
        ' culture the text is "1,23"; this call turns it back into "1.23".
        Dim arm_ver As String = CommaToDot(armv_tx)
        ' Short converted to String implicitly, so 42 gives "42". For models whose sticker shows
        ' no PIC version, the Select below overwrites it with dashes.
        Dim pic_ver As String = CurrentDevice.PIC_Ver


        Dim device_name = ""
        ' Sticker names use spaces rather than the underscores of the constants, and both M100
        ' variants print as HERMES M100. An ID not listed leaves device_name empty, so the
        ' DEVICE_NAME token becomes empty unless AltDeviceName is given.
        Select Case CurrentDevice.ID
            Case Globales.HERMES_LC1
                device_name = "HERMES LC1"
                pic_ver = "--------"
            Case Globales.HERMES_LC2
                device_name = "HERMES LC2"
            Case Globales.HERMES_LC2_PLUS
                device_name = "HERMES LC2+"
            Case Globales.HERMES_M100, Globales.HERMES_M100MB
                device_name = "HERMES M100"
                pic_ver = "--------"
            Case Globales.HERMES_M102
                device_name = "HERMES M102"
                pic_ver = "--------"
            Case Globales.HERMES_M103
                device_name = "HERMES M103"
                pic_ver = "--------"
            Case Globales.HERMES_TCR200
                device_name = "HERMES TCR200"
            Case Globales.HERMES_TCR200_PLUS
                device_name = "HERMES TCR200+"
            Case Globales.HERMES_TCR210
                device_name = "HERMES TCR210"
                pic_ver = "--------"
            Case Globales.NEMOS_LP
                device_name = "NEMOS LP"
            Case Globales.NEMOS_LP_PLUS
                device_name = "NEMOS LP+"
            Case Globales.NEMOS_LQ
                device_name = "NEMOS LQ"
            Case Globales.NEMOS_N100
                device_name = "NEMOS N100"
            Case Globales.NEMOS_N100_PLUS
                device_name = "NEMOS N100+"
            Case Globales.NEMOS_N200
                device_name = "NEMOS N200"
            Case Globales.NEMOS_N200_PLUS
                device_name = "NEMOS N200+"

        End Select

        ' Applied after the Select, so it takes precedence for any model, listed or not.
        If AltDeviceName <> "" Then device_name = AltDeviceName

        ' Tokens are replaced one after another across the whole text. A token that does not
        ' appear in the template is left alone by Replace.
        pegatina_model = pegatina_model.Replace("MANUFACTURER_TEXT", Manufacturer)

        pegatina_model = pegatina_model.Replace("DEVICE_NAME", device_name)


        pegatina_model = pegatina_model.Replace("SERIAL_NUM", CurrentDevice.Serial)

        pegatina_model = pegatina_model.Replace("IMEI_TEXT", CurrentDevice.IMEI)

        ' The stamp is the local current date at the moment the file is generated, day first.
        pegatina_model = pegatina_model.Replace("TEST_DATE", Now.ToString("dd/MM/yyyy")) 'FECHA DE TEST
        pegatina_model = pegatina_model.Replace("PIC_VER", pic_ver)
        pegatina_model = pegatina_model.Replace("ARM_VER", arm_ver)

        ' The clear case still goes through WriteAllText, leaving an empty file rather than
        ' deleting it.
        If Clear Then
            pegatina_model = ""
        End If

        System.IO.File.WriteAllText(rutafinal, pegatina_model)

    End Sub

    ''' <summary>
    ''' Turns the device error log into readable lines. fComms.DownloadErrorLog supplies the codes,
    ''' and each of the first ten entries is classified by code, one line per recognised code.
    ''' Unrecognised codes, including 0, add nothing, so an empty StringBuilder means no known error
    ''' in those ten slots.
    ''' </summary>
    Public Function TestErrorLogCheck() As System.Text.StringBuilder
        Dim value As Integer
        ' The 11-element array declared here is replaced by the downloaded one on the next line.
        ' The loop then reads indexes 0 to 9, so the returned array must have at least ten entries
        ' or indexing fails.
        Dim ErrorArrayVar(10) As Integer
        Dim str As New System.Text.StringBuilder
        ErrorArrayVar = fComms.DownloadErrorLog()
        For i = 0 To 10 - 1
            value = ErrorArrayVar(i)
            Select Case value
                ' Codes are grouped by hand. A code not listed in any Case, such as 11, 28 to 30
                ' or 32, is skipped without a line.
                Case 3, 4, 5, 6, 7, 8, 9, 10, 23, 24, 25
                    ' Conversion.Str puts a leading space before non-negative numbers, so code 5
                    ' yields "... -  5" with two spaces after the dash.
                    str.AppendLine("Error de comunicacion con procesador esclavo - " + Conversion.Str(value))
                Case 12, 13, 14, 15, 16, 17, 18, 19, 20
                    str.AppendLine("Error en memoria FLASH/FRAM - " + Conversion.Str(value))
                Case 21, 22
                    str.AppendLine("Error en salida tension Nemos - " + Conversion.Str(value))
                Case 26, 27
                    str.AppendLine("Error en RTC - " + Conversion.Str(value))
                Case 31
                    str.AppendLine("Error en lectura ADC - " + Conversion.Str(value))
                Case 33
                    str.AppendLine("Lectura sonda de presion invalida - " + Conversion.Str(value))
            End Select
        Next

        Return str

    End Function

#Region "Manejo de Datos y estructuras para pantallas"
    ''' <summary>
    ''' Produces exactly "True" or "False", the two texts StringToBool recognises, so the pair
    ''' round-trips.
    ''' </summary>
    Public Function BoolToString(ByRef InVal As Boolean) As String
        If InVal Then
            BoolToString = "True"
        Else
            BoolToString = "False"
        End If
    End Function

    ''' <summary>
    ''' Only the exact text "True" gives True. "true", " True", "1", an empty string and Nothing all
    ''' give False.
    ''' </summary>
    Public Function StringToBool(ByRef InVal As String) As Boolean
        If InVal = "True" Then
            StringToBool = True
        Else
            StringToBool = False
        End If

    End Function

    ''' <summary>
    ''' Returns the local UTC offset in hours, with half-hour zones as .5. +05:30 gives 5 + 0.5 =
    ''' 5.5, and -03:30 gives -3 - 0.5 = -3.5, because Hours and Minutes share the sign. Nothing as
    ''' the date argument is the default DateTime, so the offset is computed for that date.
    ''' </summary>
    Public Function GetSystemTZ() As Single
        Dim Res As Single
        Res = TimeZone.CurrentTimeZone.GetUtcOffset(Nothing).Hours
        If TimeZone.CurrentTimeZone.GetUtcOffset(Nothing).Minutes = 30 Then
            Res += 0.5
        ElseIf TimeZone.CurrentTimeZone.GetUtcOffset(Nothing).Minutes = -30 Then
            Res -= 0.5
        End If

        Return Res
    End Function

    ''' <summary>
    ''' Returns the local zone's adjustment rules as TimeZoneInfo reports them. A zone without
    ''' daylight saving gives an empty array.
    ''' </summary>
    Public Function GetSystemDST() As TimeZoneInfo.AdjustmentRule()
        Dim Res As TimeZoneInfo.AdjustmentRule()
        Res = TimeZoneInfo.Local.GetAdjustmentRules

        Return Res
    End Function

    ''' <summary>
    ''' Compares the summer and winter transition fields in AdvConf against one fixed pattern, and
    ''' all eight must match. Under the day coding GetComputerTimeSettings produces, day 6 is
    ''' Sunday. Week 5 is how TimeZoneInfo.TransitionTime marks the last week of a month.
    ''' </summary>
    Public Function IsEuropeDST() As Boolean
        'Verifica si el DST de Avanzada corresponde al horario de verano europeo
        Dim Res As Boolean = False
        If AdvConf.DSTSummerMonth = 3 And AdvConf.DSTSummerWeek = 5 And AdvConf.DSTSummerDay = 6 And AdvConf.DSTSummerHour = 2 And
            AdvConf.DSTWinterMonth = 10 And AdvConf.DSTWinterWeek = 5 And AdvConf.DSTWinterDay = 6 And AdvConf.DSTWinterHour = 3 Then

            Res = True
        End If

        Return Res
    End Function

    ''' <summary>
    ''' Time-zone snapshot built by GetComputerTimeSettings. TZ and CurrentUtcOffset are in minutes.
    ''' The DST fields follow TransitionTime terms, with days remapped so Monday is 0 and Sunday is
    ''' 6.
    ''' </summary>
    Public Structure TimeZoneSettings
        Public TZ As Integer
        Public CurrentUtcOffset As Integer
        Public DSTEnabled As Boolean
        Public DSTSummerWeek As Integer
        Public DSTSummerDay As Integer
        Public DSTSummerMonth As Integer
        Public DSTSummerHour As Integer
        Public DSTWinterWeek As Integer
        Public DSTWinterDay As Integer
        Public DSTWinterMonth As Integer
        Public DSTWinterHour As Integer
    End Structure

    ''' <summary>
    ''' Builds a TimeZoneSettings from the PC's local zone. TZ is the standard offset and
    ''' CurrentUtcOffset the offset in force now, both in minutes; a UTC+1 zone during summer time
    ''' gives 60 and 120. When the zone supports daylight saving, the transition rule covering today
    ''' supplies the summer and winter fields; otherwise all eight are set to 1.
    ''' </summary>
    Public Function GetComputerTimeSettings() As TimeZoneSettings


        ' Captured once, so the current offset and the rule lookup both use the same moment.
        Dim CurrentTime As DateTime = Now

        Dim TimeSettings As TimeZoneSettings

        ' TimeZoneInfo offsets are whole minutes, so the implicit conversion of TotalMinutes from
        ' Double to Integer loses nothing.
        TimeSettings.TZ = TimeZoneInfo.Local.BaseUtcOffset.TotalMinutes
        ' Includes any daylight-saving shift in force at CurrentTime, so in summer it exceeds TZ
        ' by that shift.
        TimeSettings.CurrentUtcOffset = TimeZone.CurrentTimeZone.GetUtcOffset(CurrentTime).TotalMinutes


        Dim dstrules As TimeZoneInfo.AdjustmentRule()

        dstrules = TimeZoneInfo.Local.GetAdjustmentRules()

        TimeSettings.DSTEnabled = TimeZoneInfo.Local.SupportsDaylightSavingTime

        If TimeSettings.DSTEnabled Then
            ' Picks the first rule whose DateStart to DateEnd span includes today's date, both
            ' ends inclusive. Array.Find returns Nothing when no rule qualifies.
            Dim rule As TimeZoneInfo.AdjustmentRule = Array.Find(dstrules, Function(r) r.DateStart <= CurrentTime.Date AndAlso r.DateEnd >= CurrentTime.Date)
            ' Falls back to the last rule in the array when today lies outside every rule's span.
            If rule Is Nothing Then rule = dstrules(dstrules.Length - 1)
            TimeSettings.DSTSummerWeek = rule.DaylightTransitionStart.Week
            ' DayOfWeek numbers Sunday 0 through Saturday 6. Adding 6 modulo 7 shifts this to
            ' Monday 0 through Sunday 6: Sunday gives (0+6) Mod 7 = 6, Monday gives (1+6) Mod 7 =
            ' 0.
            TimeSettings.DSTSummerDay = (CInt(rule.DaylightTransitionStart.DayOfWeek) + 6) Mod 7
            TimeSettings.DSTSummerMonth = rule.DaylightTransitionStart.Month
            ' Only the hour of the transition time is kept, so a change at 02:30 is stored as 2.
            TimeSettings.DSTSummerHour = rule.DaylightTransitionStart.TimeOfDay.Hour
            TimeSettings.DSTWinterWeek = rule.DaylightTransitionEnd.Week
            TimeSettings.DSTWinterDay = (CInt(rule.DaylightTransitionEnd.DayOfWeek) + 6) Mod 7
            TimeSettings.DSTWinterMonth = rule.DaylightTransitionEnd.Month
            TimeSettings.DSTWinterHour = rule.DaylightTransitionEnd.TimeOfDay.Hour
        Else
            ' Filler values so every field is defined even without daylight saving; DSTEnabled is
            ' False in this case.
            TimeSettings.DSTSummerWeek = 1
            TimeSettings.DSTSummerDay = 1
            TimeSettings.DSTSummerMonth = 1
            TimeSettings.DSTSummerHour = 1
            TimeSettings.DSTWinterWeek = 1
            TimeSettings.DSTWinterDay = 1
            TimeSettings.DSTWinterMonth = 1
            TimeSettings.DSTWinterHour = 1
        End If

        Return TimeSettings

    End Function

    ''' <summary>
    ''' Converts seconds since midnight into a time of day. For 3725: 3725 \ 3600 = 1 hour, 125 \ 60
    ''' = 2 minutes and 5 seconds remain, giving 01:02:05. The parsed value carries today's date, as
    ''' ParseExact does for time-only formats. Values above 86400 or below 0 produce text that
    ''' ParseExact rejects with an exception.
    ''' </summary>
    Public Function SODToDate(ByRef SOD As Integer) As Date
        ' 86400, the end of the day, becomes 23:59:59. Because SOD is ByRef, this clamp also
        ' changes the caller's variable.
        If SOD = 86400 Then SOD = 86399 '23 59 59

        Dim Htemp As Int16 = SOD \ 3600
        Dim Mtemp As Int16 = (SOD Mod 3600) \ 60
        Dim Stemp As Int16 = SOD Mod 60

        Return DateTime.ParseExact(Htemp.ToString("00") + ":" + Mtemp.ToString("00") + ":" + Stemp.ToString("00"), "HH\:mm\:ss", Nothing)
    End Function

    ''' <summary>
    ''' Builds a 7-character day string from the low seven bits, bit 0 first. For example, Week 5
    ''' (binary 101) gives "1010000". Bit 7 is never examined.
    ''' </summary>
    Public Function IntToWeek(ByRef Week As Byte) As String
        Dim Res As String = ""
        Dim Mask As Int16 = 1

        For i As Short = 1 To 7
            ' Byte And Int16 gives an Int16, and any non-zero result counts as True.
            If (Week And Mask) Then
                Res = Res + "1"
            Else
                Res = Res + "0"
            End If
            Mask *= 2
        Next

        Return Res
    End Function

    ''' <summary>
    ''' Counts the set bits among the low seven: &amp;H7F and &amp;HFF both give 7, and 5 gives 2.
    ''' </summary>
    Public Function WeekToActiveDays(ByVal Week As Byte) As Integer
        Dim Res As Integer = 0
        Dim Mask As Int16 = 1

        For i As Short = 1 To 7
            If (Week And Mask) Then
                Res = Res + 1
            End If
            Mask *= 2
        Next

        Return Res
    End Function

    ''' <summary>
    ''' Counts the set bits among the low 31, with bit 0 as the first day; 11 (binary 1011) gives 3.
    ''' After the last doubling Mask reaches 2^31, still inside UInteger, and bit 31 is never
    ''' counted.
    ''' </summary>
    Public Function MonthToActiveDays(ByVal Month As UInteger) As Integer
        Dim Res As Integer = 0
        Dim Mask As UInteger = 1

        For i As Short = 1 To 31
            If (Month And Mask) Then
                Res = Res + 1
            End If
            Mask *= 2
        Next

        Return Res
    End Function

    ''' <summary>
    ''' Parses with en-US rules whatever the PC culture. Sign, decimal point, exponent and
    ''' surrounding spaces are allowed, but thousands separators are not: "1.5" and "-2e3" pass,
    ''' "1,5" fails.
    ''' </summary>
    Public Function CheckNum(ByRef Text As String) As Boolean
        Dim Value As Double
        If Double.TryParse(Text, Globalization.NumberStyles.Float, New Globalization.CultureInfo("en-US"), Value) Then CheckNum = True Else CheckNum = False
    End Function

    ''' <summary>
    ''' The Integer style allows only digits with an optional sign and surrounding spaces: "12" and
    ''' " -7 " pass, while "1.0" and "1e3" fail. The text is parsed into a Double, so a 20-digit
    ''' number still passes.
    ''' </summary>
    Public Function CheckInt(ByRef Text As String) As Boolean
        Dim Value As Double

        If Double.TryParse(Text, Globalization.NumberStyles.Integer, New Globalization.CultureInfo("en-US"), Value) Then CheckInt = True Else CheckInt = False
    End Function

    ''' <summary>
    ''' Accepts H:MM style text. Hours are everything before the first colon, and minutes are at
    ''' most the two characters after it; each must be numeric and in range. "7:30" passes, "24:00"
    ''' and ":30" fail, and "07:305" passes because the third minute character is never read.
    ''' </summary>
    Public Function CheckTime(ByRef Text As String) As Boolean
        Dim Res As Boolean = False


        Dim ParamPos As Short = InStr(Text, ":")
        ' InStr is 1-based and returns 0 when there is no colon, which VB treats as False, so such
        ' text returns False.
        If ParamPos Then
            Dim Htemp = Mid(Text, 1, ParamPos - 1)
            Dim Mtemp = Mid(Text, ParamPos + 1, 2)
            If IsNumeric(Htemp) And IsNumeric(Mtemp) Then
                If Val(Htemp) >= 0 And Val(Htemp) < 24 And Val(Mtemp) >= 0 And Val(Mtemp) < 60 Then
                    Res = True
                End If
            End If
        End If

        Return Res
    End Function

    ''' <summary>
    ''' Validates a text box by type and colours it. The result is True when the text is valid,
    ''' despite the function's name. Valid text resets the background to the NameBox colour unless
    ''' the box already shows BtnPatronIndice's colour, which is kept. Invalid text turns it orange.
    ''' An unrecognised Tipo leaves Res False, so the box is marked invalid.
    ''' </summary>
    Public Function BoxError(ByRef Box As TextBox, ByRef Tipo As String) As Boolean
        Dim Res As Boolean

        Select Case Tipo
            Case "int"
                Res = CheckInt(Box.Text)
            Case "uint"
                ' The unsigned variants add a non-negative check through Val, so "-3" is a valid
                ' int but fails uint.
                Res = CheckInt(Box.Text) And Val(Box.Text) >= 0
            Case "float"
                Res = CheckNum(Box.Text)
            Case "ufloat"
                Res = CheckNum(Box.Text) And Val(Box.Text) >= 0
            Case "ip"
                ' Only the success flag is used; the parsed address goes into a temporary that is
                ' thrown away.
                Res = StringToIP(Box.Text, Nothing)
        End Select

        If Res Then
            If Box.BackColor <> Principal.BtnPatronIndice.BackColor Then
                Box.BackColor = General.NameBox.BackColor
            End If
        Else
            If Box.BackColor <> Color.FromArgb(255, 112, 0) Then
                Box.BackColor = Color.FromArgb(255, 112, 0)
            End If

        End If

        Return Res
    End Function

    Public Function StringToIP(ByVal Text As String, ByRef IP As UInteger) As Boolean
        On Error GoTo L3

        Dim Dtemp As UInteger
        Dim Stemp As String
        Dim i As Int16
        Dim j As Int16
        Dim res As Boolean = True

        Stemp = ""
        i = 1
        j = 0

        ' IP is built in place, so after a False result it may hold the octets packed before the
        ' failure.
        IP = 0


        ' Each dot, or stepping past the end of the text, closes an octet; the loop stops after
        ' the fourth.
        While j < 4
            ' Spaces are skipped wherever they appear, so "192. 168.1.1" parses the same as
            ' without them.
            If Mid(Text, i, 1) = " " Then GoTo L1
            If IsNumeric(Mid(Text, i, 1)) Then
                Stemp = Stemp + Mid(Text, i, 1)
            ElseIf Mid(Text, i, 1) = "." Or i > Len(Text) Then
                ' Reaching two positions past the end with a non-zero value means the text ran out
                ' before four octets. For example, "1.2.3" closes its third octet at position 6
                ' and returns False at position 7.
                If i > Len(Text) + 1 And IP <> 0 Then Return False
                Dtemp = Val(Stemp)
                If Dtemp > 255 Then Return False 'Verification that value is less than 255
                ' Shift then OR packs the octets big-endian; after four rounds the first octet
                ' sits in bits 24 to 31.
                IP = IP << 8
                IP = IP Or Dtemp
                Stemp = ""
                j = j + 1
            Else
                Return False
            End If
L1:
            i = i + 1
        End While


        Return res
L3:     Return False

    End Function

    Public Function IPToString(IP As UInteger) As String
        Dim ipvalues(4) As String
        Dim Dtemp As UInteger

        Dtemp = IP And &HFF
        ipvalues(0) = Dtemp.ToString("000")
        IP = IP >> 8
        Dtemp = IP And &HFF
        ipvalues(1) = Dtemp.ToString("000")
        IP = IP >> 8
        Dtemp = IP And &HFF
        ipvalues(2) = Dtemp.ToString("000")
        IP = IP >> 8
        Dtemp = IP And &HFF
        ipvalues(3) = Dtemp.ToString("000")
        Dim Res As String = ipvalues(3) + "." + ipvalues(2) + "." + ipvalues(1) + "." + ipvalues(0)
        Return Res
    End Function

#End Region

#Region "Conversion de canales"
    ''' <summary>
    ''' Maps a mask code to its Channel_IDs value by exact text match. The prefix selects the block:
    ''' DI digital, AI analog, FL flow, MB or EX expansion/Modbus, FG flag, MA math, PB OneWire. The
    ''' numeric suffix is the index within that block. Text matching no Case leaves Res at its
    ''' default 0.
    ''' </summary>
    Public Function MaskToChanelId(ByRef Mask As String) As Short
        Dim Res As Short

        Select Case Mask
            Case "DI0"
                Res = Channel_IDs.CHANNEL_D0
            Case "DI1"
                Res = Channel_IDs.CHANNEL_D1
            Case "DI2"
                Res = Channel_IDs.CHANNEL_D2
            Case "DI3"
                Res = Channel_IDs.CHANNEL_D3
            Case "DI4"
                Res = Channel_IDs.CHANNEL_D4
            Case "DI5"
                Res = Channel_IDs.CHANNEL_D5
            Case "DI6"
                Res = Channel_IDs.CHANNEL_D6
            Case "DI7"
                Res = Channel_IDs.CHANNEL_D7
            Case "DI8"
                Res = Channel_IDs.CHANNEL_D8
            Case "DI9"
                Res = Channel_IDs.CHANNEL_D9
            Case "DI10"
                Res = Channel_IDs.CHANNEL_D10
            Case "DI11"
                Res = Channel_IDs.CHANNEL_D11
            Case "DI12"
                Res = Channel_IDs.CHANNEL_D12
            Case "DI13"
                Res = Channel_IDs.CHANNEL_D13
            Case "DI14"
                Res = Channel_IDs.CHANNEL_D14
            Case "DI15"
                Res = Channel_IDs.CHANNEL_D15
            Case "AI0"
                Res = Channel_IDs.CHANNEL_AI0
            Case "AI1"
                Res = Channel_IDs.CHANNEL_AI1
            Case "AI2"
                Res = Channel_IDs.CHANNEL_AI2
            Case "AI3"
                Res = Channel_IDs.CHANNEL_AI3
            Case "FL0"
                Res = Channel_IDs.CHANNEL_FL0
            Case "FL1"
                Res = Channel_IDs.CHANNEL_FL1
            Case "FL2"
                Res = Channel_IDs.CHANNEL_FL2
            Case "FL3"
                Res = Channel_IDs.CHANNEL_FL3
            Case "FL4"
                Res = Channel_IDs.CHANNEL_FL4
            Case "FL5"
                Res = Channel_IDs.CHANNEL_FL5
            Case "FL6"
                Res = Channel_IDs.CHANNEL_FL6
            Case "FL7"
                Res = Channel_IDs.CHANNEL_FL7
            ' MB and EX are interchangeable for indexes 0 to 31 and yield the same ID. Text
            ' written by ChanelIdToMask with either prefix therefore reads back correctly.
            Case "MB0", "EX0"
                Res = Channel_IDs.CHANNEL_EXPANSION_MODBUS_0
            Case "MB1", "EX1"
                Res = Channel_IDs.CHANNEL_EXPANSION_MODBUS_1
            Case "MB2", "EX2"
                Res = Channel_IDs.CHANNEL_EXPANSION_MODBUS_2
            Case "MB3", "EX3"
                Res = Channel_IDs.CHANNEL_EXPANSION_MODBUS_3
            Case "MB4", "EX4"
                Res = Channel_IDs.CHANNEL_EXPANSION_MODBUS_4
            Case "MB5", "EX5"
                Res = Channel_IDs.CHANNEL_EXPANSION_MODBUS_5
            Case "MB6", "EX6"
                Res = Channel_IDs.CHANNEL_EXPANSION_MODBUS_6
            Case "MB7", "EX7"
                Res = Channel_IDs.CHANNEL_EXPANSION_MODBUS_7
            Case "MB8", "EX8"
                Res = Channel_IDs.CHANNEL_EXPANSION_MODBUS_8
            Case "MB9", "EX9"
                Res = Channel_IDs.CHANNEL_EXPANSION_MODBUS_9
            Case "MB10", "EX10"
                Res = Channel_IDs.CHANNEL_EXPANSION_MODBUS_10
            Case "MB11", "EX11"
                Res = Channel_IDs.CHANNEL_EXPANSION_MODBUS_11
            Case "MB12", "EX12"
                Res = Channel_IDs.CHANNEL_EXPANSION_MODBUS_12
            Case "MB13", "EX13"
                Res = Channel_IDs.CHANNEL_EXPANSION_MODBUS_13
            Case "MB14", "EX14"
                Res = Channel_IDs.CHANNEL_EXPANSION_MODBUS_14
            Case "MB15", "EX15"
                Res = Channel_IDs.CHANNEL_EXPANSION_MODBUS_15
            Case "MB16", "EX16"
                Res = Channel_IDs.CHANNEL_EXPANSION_MODBUS_16
            Case "MB17", "EX17"
                Res = Channel_IDs.CHANNEL_EXPANSION_MODBUS_17
            Case "MB18", "EX18"
                Res = Channel_IDs.CHANNEL_EXPANSION_MODBUS_18
            Case "MB19", "EX19"
                Res = Channel_IDs.CHANNEL_EXPANSION_MODBUS_19
            Case "MB20", "EX20"
                Res = Channel_IDs.CHANNEL_EXPANSION_MODBUS_20
            Case "MB21", "EX21"
                Res = Channel_IDs.CHANNEL_EXPANSION_MODBUS_21
            Case "MB22", "EX22"
                Res = Channel_IDs.CHANNEL_EXPANSION_MODBUS_22
            Case "MB23", "EX23"
                Res = Channel_IDs.CHANNEL_EXPANSION_MODBUS_23
            Case "MB24", "EX24"
                Res = Channel_IDs.CHANNEL_EXPANSION_MODBUS_24
            Case "MB25", "EX25"
                Res = Channel_IDs.CHANNEL_EXPANSION_MODBUS_25
            Case "MB26", "EX26"
                Res = Channel_IDs.CHANNEL_EXPANSION_MODBUS_26
            Case "MB27", "EX27"
                Res = Channel_IDs.CHANNEL_EXPANSION_MODBUS_27
            Case "MB28", "EX28"
                Res = Channel_IDs.CHANNEL_EXPANSION_MODBUS_28
            Case "MB29", "EX29"
                Res = Channel_IDs.CHANNEL_EXPANSION_MODBUS_29
            Case "MB30", "EX30"
                Res = Channel_IDs.CHANNEL_EXPANSION_MODBUS_30
            Case "MB31", "EX31"
                Res = Channel_IDs.CHANNEL_EXPANSION_MODBUS_31
            Case "FG0"
                Res = Channel_IDs.CHANNEL_F0
            Case "FG1"
                Res = Channel_IDs.CHANNEL_F1
            Case "FG2"
                Res = Channel_IDs.CHANNEL_F2
            Case "FG3"
                Res = Channel_IDs.CHANNEL_F3
            Case "FG4"
                Res = Channel_IDs.CHANNEL_F4
            Case "FG5"
                Res = Channel_IDs.CHANNEL_F5
            Case "FG6"
                Res = Channel_IDs.CHANNEL_F6
            Case "FG7"
                Res = Channel_IDs.CHANNEL_F7
            Case "FG8"
                Res = Channel_IDs.CHANNEL_F8
            Case "FG9"
                Res = Channel_IDs.CHANNEL_F9
            Case "FG10"
                Res = Channel_IDs.CHANNEL_F10
            Case "FG11"
                Res = Channel_IDs.CHANNEL_F11
            Case "FG12"
                Res = Channel_IDs.CHANNEL_F12
            Case "FG13"
                Res = Channel_IDs.CHANNEL_F13
            Case "FG14"
                Res = Channel_IDs.CHANNEL_F14
            Case "FG15"
                Res = Channel_IDs.CHANNEL_F15
            ' Only MA0 to MA15 are recognised; the math channels that ChanelIdToLabel handles as
            ' raw IDs 221 to 236 have no mask.
            Case "MA0"
                Res = Channel_IDs.CHANNEL_MATH0
            Case "MA1"
                Res = Channel_IDs.CHANNEL_MATH1
            Case "MA2"
                Res = Channel_IDs.CHANNEL_MATH2
            Case "MA3"
                Res = Channel_IDs.CHANNEL_MATH3
            Case "MA4"
                Res = Channel_IDs.CHANNEL_MATH4
            Case "MA5"
                Res = Channel_IDs.CHANNEL_MATH5
            Case "MA6"
                Res = Channel_IDs.CHANNEL_MATH6
            Case "MA7"
                Res = Channel_IDs.CHANNEL_MATH7
            Case "MA8"
                Res = Channel_IDs.CHANNEL_MATH8
            Case "MA9"
                Res = Channel_IDs.CHANNEL_MATH9
            Case "MA10"
                Res = Channel_IDs.CHANNEL_MATH10
            Case "MA11"
                Res = Channel_IDs.CHANNEL_MATH11
            Case "MA12"
                Res = Channel_IDs.CHANNEL_MATH12
            Case "MA13"
                Res = Channel_IDs.CHANNEL_MATH13
            Case "MA14"
                Res = Channel_IDs.CHANNEL_MATH14
            Case "MA15"
                Res = Channel_IDs.CHANNEL_MATH15
            Case "PB0"
                Res = Channel_IDs.CHANNEL_OW0
            Case "PB1"
                Res = Channel_IDs.CHANNEL_OW1
            Case "PB2"
                Res = Channel_IDs.CHANNEL_OW2
            Case "PB3"
                Res = Channel_IDs.CHANNEL_OW3
            Case "PB4"
                Res = Channel_IDs.CHANNEL_OW4
            Case "PB5"
                Res = Channel_IDs.CHANNEL_OW5
            Case "PB6"
                Res = Channel_IDs.CHANNEL_OW6
            Case "PB7"
                Res = Channel_IDs.CHANNEL_OW7
            ' From index 32 on only the EX prefix exists, so MB32 and higher are not recognised
            ' and give 0.
            Case "EX32"
                Res = Channel_IDs.CHANNEL_EXPANSION_MODBUS_32
            Case "EX33"
                Res = Channel_IDs.CHANNEL_EXPANSION_MODBUS_33
            Case "EX34"
                Res = Channel_IDs.CHANNEL_EXPANSION_MODBUS_34
            Case "EX35"
                Res = Channel_IDs.CHANNEL_EXPANSION_MODBUS_35
            Case "EX36"
                Res = Channel_IDs.CHANNEL_EXPANSION_MODBUS_36
            Case "EX37"
                Res = Channel_IDs.CHANNEL_EXPANSION_MODBUS_37
            Case "EX38"
                Res = Channel_IDs.CHANNEL_EXPANSION_MODBUS_38
            Case "EX39"
                Res = Channel_IDs.CHANNEL_EXPANSION_MODBUS_39
            Case "EX40"
                Res = Channel_IDs.CHANNEL_EXPANSION_MODBUS_40
            Case "EX41"
                Res = Channel_IDs.CHANNEL_EXPANSION_MODBUS_41
            Case "EX42"
                Res = Channel_IDs.CHANNEL_EXPANSION_MODBUS_42
            Case "EX43"
                Res = Channel_IDs.CHANNEL_EXPANSION_MODBUS_43
            Case "EX44"
                Res = Channel_IDs.CHANNEL_EXPANSION_MODBUS_44
            Case "EX45"
                Res = Channel_IDs.CHANNEL_EXPANSION_MODBUS_45
            Case "EX46"
                Res = Channel_IDs.CHANNEL_EXPANSION_MODBUS_46
            Case "EX47"
                Res = Channel_IDs.CHANNEL_EXPANSION_MODBUS_47
            Case "EX48"
                Res = Channel_IDs.CHANNEL_EXPANSION_MODBUS_48
            Case "EX49"
                Res = Channel_IDs.CHANNEL_EXPANSION_MODBUS_49
            Case "EX50"
                Res = Channel_IDs.CHANNEL_EXPANSION_MODBUS_50
            Case "EX51"
                Res = Channel_IDs.CHANNEL_EXPANSION_MODBUS_51
            Case "EX52"
                Res = Channel_IDs.CHANNEL_EXPANSION_MODBUS_52
            Case "EX53"
                Res = Channel_IDs.CHANNEL_EXPANSION_MODBUS_53
            Case "EX54"
                Res = Channel_IDs.CHANNEL_EXPANSION_MODBUS_54
            Case "EX55"
                Res = Channel_IDs.CHANNEL_EXPANSION_MODBUS_55
            Case "EX56"
                Res = Channel_IDs.CHANNEL_EXPANSION_MODBUS_56
            Case "EX57"
                Res = Channel_IDs.CHANNEL_EXPANSION_MODBUS_57
            Case "EX58"
                Res = Channel_IDs.CHANNEL_EXPANSION_MODBUS_58
            Case "EX59"
                Res = Channel_IDs.CHANNEL_EXPANSION_MODBUS_59
            Case "EX60"
                Res = Channel_IDs.CHANNEL_EXPANSION_MODBUS_60
            Case "EX61"
                Res = Channel_IDs.CHANNEL_EXPANSION_MODBUS_61
            Case "EX62"
                Res = Channel_IDs.CHANNEL_EXPANSION_MODBUS_62
            Case "EX63"
                Res = Channel_IDs.CHANNEL_EXPANSION_MODBUS_63
            Case "EX64"
                Res = Channel_IDs.CHANNEL_EXPANSION_MODBUS_64
            Case "EX65"
                Res = Channel_IDs.CHANNEL_EXPANSION_MODBUS_65
            Case "EX66"
                Res = Channel_IDs.CHANNEL_EXPANSION_MODBUS_66
            Case "EX67"
                Res = Channel_IDs.CHANNEL_EXPANSION_MODBUS_67
            Case "EX68"
                Res = Channel_IDs.CHANNEL_EXPANSION_MODBUS_68
            Case "EX69"
                Res = Channel_IDs.CHANNEL_EXPANSION_MODBUS_69
            Case "EX70"
                Res = Channel_IDs.CHANNEL_EXPANSION_MODBUS_70
            Case "EX71"
                Res = Channel_IDs.CHANNEL_EXPANSION_MODBUS_71
            Case "EX72"
                Res = Channel_IDs.CHANNEL_EXPANSION_MODBUS_72
            Case "EX73"
                Res = Channel_IDs.CHANNEL_EXPANSION_MODBUS_73
            Case "EX74"
                Res = Channel_IDs.CHANNEL_EXPANSION_MODBUS_74
            Case "EX75"
                Res = Channel_IDs.CHANNEL_EXPANSION_MODBUS_75
            Case "EX76"
                Res = Channel_IDs.CHANNEL_EXPANSION_MODBUS_76
            Case "EX77"
                Res = Channel_IDs.CHANNEL_EXPANSION_MODBUS_77
            Case "EX78"
                Res = Channel_IDs.CHANNEL_EXPANSION_MODBUS_78
            Case "EX79"
                Res = Channel_IDs.CHANNEL_EXPANSION_MODBUS_79
            Case "EX80"
                Res = Channel_IDs.CHANNEL_EXPANSION_MODBUS_80
            Case "EX81"
                Res = Channel_IDs.CHANNEL_EXPANSION_MODBUS_81
            Case "EX82"
                Res = Channel_IDs.CHANNEL_EXPANSION_MODBUS_82
            Case "EX83"
                Res = Channel_IDs.CHANNEL_EXPANSION_MODBUS_83
            Case "EX84"
                Res = Channel_IDs.CHANNEL_EXPANSION_MODBUS_84
            Case "EX85"
                Res = Channel_IDs.CHANNEL_EXPANSION_MODBUS_85
            Case "EX86"
                Res = Channel_IDs.CHANNEL_EXPANSION_MODBUS_86
            Case "EX87"
                Res = Channel_IDs.CHANNEL_EXPANSION_MODBUS_87
            Case "EX88"
                Res = Channel_IDs.CHANNEL_EXPANSION_MODBUS_88
            Case "EX89"
                Res = Channel_IDs.CHANNEL_EXPANSION_MODBUS_89
            Case "EX90"
                Res = Channel_IDs.CHANNEL_EXPANSION_MODBUS_90
            Case "EX91"
                Res = Channel_IDs.CHANNEL_EXPANSION_MODBUS_91
            Case "EX92"
                Res = Channel_IDs.CHANNEL_EXPANSION_MODBUS_92
            Case "EX93"
                Res = Channel_IDs.CHANNEL_EXPANSION_MODBUS_93
            Case "EX94"
                Res = Channel_IDs.CHANNEL_EXPANSION_MODBUS_94
            Case "EX95"
                Res = Channel_IDs.CHANNEL_EXPANSION_MODBUS_95
            Case "EX96"
                Res = Channel_IDs.CHANNEL_EXPANSION_MODBUS_96
            Case "EX97"
                Res = Channel_IDs.CHANNEL_EXPANSION_MODBUS_97
            Case "EX98"
                Res = Channel_IDs.CHANNEL_EXPANSION_MODBUS_98
            Case "EX99"
                Res = Channel_IDs.CHANNEL_EXPANSION_MODBUS_99
            Case "EX100"
                Res = Channel_IDs.CHANNEL_EXPANSION_MODBUS_100
            Case "EX101"
                Res = Channel_IDs.CHANNEL_EXPANSION_MODBUS_101
            Case "EX102"
                Res = Channel_IDs.CHANNEL_EXPANSION_MODBUS_102
            Case "EX103"
                Res = Channel_IDs.CHANNEL_EXPANSION_MODBUS_103
            Case "EX104"
                Res = Channel_IDs.CHANNEL_EXPANSION_MODBUS_104
            Case "EX105"
                Res = Channel_IDs.CHANNEL_EXPANSION_MODBUS_105
            Case "EX106"
                Res = Channel_IDs.CHANNEL_EXPANSION_MODBUS_106
            Case "EX107"
                Res = Channel_IDs.CHANNEL_EXPANSION_MODBUS_107
            Case "EX108"
                Res = Channel_IDs.CHANNEL_EXPANSION_MODBUS_108
            Case "EX109"
                Res = Channel_IDs.CHANNEL_EXPANSION_MODBUS_109
            Case "EX110"
                Res = Channel_IDs.CHANNEL_EXPANSION_MODBUS_110
            Case "EX111"
                Res = Channel_IDs.CHANNEL_EXPANSION_MODBUS_111
            Case "EX112"
                Res = Channel_IDs.CHANNEL_EXPANSION_MODBUS_112
            Case "EX113"
                Res = Channel_IDs.CHANNEL_EXPANSION_MODBUS_113
            Case "EX114"
                Res = Channel_IDs.CHANNEL_EXPANSION_MODBUS_114
            Case "EX115"
                Res = Channel_IDs.CHANNEL_EXPANSION_MODBUS_115
            Case "EX116"
                Res = Channel_IDs.CHANNEL_EXPANSION_MODBUS_116
            Case "EX117"
                Res = Channel_IDs.CHANNEL_EXPANSION_MODBUS_117
            Case "EX118"
                Res = Channel_IDs.CHANNEL_EXPANSION_MODBUS_118
            Case "EX119"
                Res = Channel_IDs.CHANNEL_EXPANSION_MODBUS_119
            Case "EX120"
                Res = Channel_IDs.CHANNEL_EXPANSION_MODBUS_120
            Case "EX121"
                Res = Channel_IDs.CHANNEL_EXPANSION_MODBUS_121
            Case "EX122"
                Res = Channel_IDs.CHANNEL_EXPANSION_MODBUS_122
            Case "EX123"
                Res = Channel_IDs.CHANNEL_EXPANSION_MODBUS_123
            Case "EX124"
                Res = Channel_IDs.CHANNEL_EXPANSION_MODBUS_124
            Case "EX125"
                Res = Channel_IDs.CHANNEL_EXPANSION_MODBUS_125
            Case "EX126"
                Res = Channel_IDs.CHANNEL_EXPANSION_MODBUS_126
            Case "EX127"
                Res = Channel_IDs.CHANNEL_EXPANSION_MODBUS_127
        End Select

        Return Res
    End Function

    ''' <summary>
    ''' Reverse of MaskToChanelId. Expansion/Modbus channels 0 to 31 print as MBn, or as EXn when
    ''' the current device is HERMES_M100; from 32 on they are always EXn. IDs with no mask return
    ''' an empty string; among the IDs ChanelIdToLabel names, these are the counters and the raw
    ''' math IDs 221 to 236.
    ''' </summary>
    Public Function ChanelIdToMask(ByRef ChanelId As Short) As String
        Dim Res As String = ""

        Select Case ChanelId
            Case Channel_IDs.CHANNEL_D0
                Res = "DI0"
            Case Channel_IDs.CHANNEL_D1
                Res = "DI1"
            Case Channel_IDs.CHANNEL_D2
                Res = "DI2"
            Case Channel_IDs.CHANNEL_D3
                Res = "DI3"
            Case Channel_IDs.CHANNEL_D4
                Res = "DI4"
            Case Channel_IDs.CHANNEL_D5
                Res = "DI5"
            Case Channel_IDs.CHANNEL_D6
                Res = "DI6"
            Case Channel_IDs.CHANNEL_D7
                Res = "DI7"
            Case Channel_IDs.CHANNEL_AI0
                Res = "AI0"
            Case Channel_IDs.CHANNEL_AI1
                Res = "AI1"
            Case Channel_IDs.CHANNEL_AI2
                Res = "AI2"
            Case Channel_IDs.CHANNEL_AI3
                Res = "AI3"
            Case Channel_IDs.CHANNEL_FL0
                Res = "FL0"
            Case Channel_IDs.CHANNEL_FL1
                Res = "FL1"
            Case Channel_IDs.CHANNEL_FL2
                Res = "FL2"
            Case Channel_IDs.CHANNEL_FL3
                Res = "FL3"
            Case Channel_IDs.CHANNEL_FL4
                Res = "FL4"
            Case Channel_IDs.CHANNEL_FL5
                Res = "FL5"
            Case Channel_IDs.CHANNEL_FL6
                Res = "FL6"
            Case Channel_IDs.CHANNEL_FL7
                Res = "FL7"
            Case Channel_IDs.CHANNEL_EXPANSION_MODBUS_0
                Res = "MB0"
                ' Only HERMES_M100 switches to EX here; HERMES_M100MB and every other model keep
                ' MB for these 32 channels.
                If CurrentDevice.ID = HERMES_M100 Then Res = "EX0"
            Case Channel_IDs.CHANNEL_EXPANSION_MODBUS_1
                Res = "MB1"
                If CurrentDevice.ID = HERMES_M100 Then Res = "EX1"
            Case Channel_IDs.CHANNEL_EXPANSION_MODBUS_2
                Res = "MB2"
                If CurrentDevice.ID = HERMES_M100 Then Res = "EX2"
            Case Channel_IDs.CHANNEL_EXPANSION_MODBUS_3
                Res = "MB3"
                If CurrentDevice.ID = HERMES_M100 Then Res = "EX3"
            Case Channel_IDs.CHANNEL_EXPANSION_MODBUS_4
                Res = "MB4"
                If CurrentDevice.ID = HERMES_M100 Then Res = "EX4"
            Case Channel_IDs.CHANNEL_EXPANSION_MODBUS_5
                Res = "MB5"
                If CurrentDevice.ID = HERMES_M100 Then Res = "EX5"
            Case Channel_IDs.CHANNEL_EXPANSION_MODBUS_6
                Res = "MB6"
                If CurrentDevice.ID = HERMES_M100 Then Res = "EX6"
            Case Channel_IDs.CHANNEL_EXPANSION_MODBUS_7
                Res = "MB7"
                If CurrentDevice.ID = HERMES_M100 Then Res = "EX7"
            Case Channel_IDs.CHANNEL_EXPANSION_MODBUS_8
                Res = "MB8"
                If CurrentDevice.ID = HERMES_M100 Then Res = "EX8"
            Case Channel_IDs.CHANNEL_EXPANSION_MODBUS_9
                Res = "MB9"
                If CurrentDevice.ID = HERMES_M100 Then Res = "EX9"
            Case Channel_IDs.CHANNEL_EXPANSION_MODBUS_10
                Res = "MB10"
                If CurrentDevice.ID = HERMES_M100 Then Res = "EX10"
            Case Channel_IDs.CHANNEL_EXPANSION_MODBUS_11
                Res = "MB11"
                If CurrentDevice.ID = HERMES_M100 Then Res = "EX11"
            Case Channel_IDs.CHANNEL_EXPANSION_MODBUS_12
                Res = "MB12"
                If CurrentDevice.ID = HERMES_M100 Then Res = "EX12"
            Case Channel_IDs.CHANNEL_EXPANSION_MODBUS_13
                Res = "MB13"
                If CurrentDevice.ID = HERMES_M100 Then Res = "EX13"
            Case Channel_IDs.CHANNEL_EXPANSION_MODBUS_14
                Res = "MB14"
                If CurrentDevice.ID = HERMES_M100 Then Res = "EX14"
            Case Channel_IDs.CHANNEL_EXPANSION_MODBUS_15
                Res = "MB15"
                If CurrentDevice.ID = HERMES_M100 Then Res = "EX15"
            Case Channel_IDs.CHANNEL_EXPANSION_MODBUS_16
                Res = "MB16"
                If CurrentDevice.ID = HERMES_M100 Then Res = "EX16"
            Case Channel_IDs.CHANNEL_EXPANSION_MODBUS_17
                Res = "MB17"
                If CurrentDevice.ID = HERMES_M100 Then Res = "EX17"
            Case Channel_IDs.CHANNEL_EXPANSION_MODBUS_18
                Res = "MB18"
                If CurrentDevice.ID = HERMES_M100 Then Res = "EX18"
            Case Channel_IDs.CHANNEL_EXPANSION_MODBUS_19
                Res = "MB19"
                If CurrentDevice.ID = HERMES_M100 Then Res = "EX19"
            Case Channel_IDs.CHANNEL_EXPANSION_MODBUS_20
                Res = "MB20"
                If CurrentDevice.ID = HERMES_M100 Then Res = "EX20"
            Case Channel_IDs.CHANNEL_EXPANSION_MODBUS_21
                Res = "MB21"
                If CurrentDevice.ID = HERMES_M100 Then Res = "EX21"
            Case Channel_IDs.CHANNEL_EXPANSION_MODBUS_22
                Res = "MB22"
                If CurrentDevice.ID = HERMES_M100 Then Res = "EX22"
            Case Channel_IDs.CHANNEL_EXPANSION_MODBUS_23
                Res = "MB23"
                If CurrentDevice.ID = HERMES_M100 Then Res = "EX23"
            Case Channel_IDs.CHANNEL_EXPANSION_MODBUS_24
                Res = "MB24"
                If CurrentDevice.ID = HERMES_M100 Then Res = "EX24"
            Case Channel_IDs.CHANNEL_EXPANSION_MODBUS_25
                Res = "MB25"
                If CurrentDevice.ID = HERMES_M100 Then Res = "EX25"
            Case Channel_IDs.CHANNEL_EXPANSION_MODBUS_26
                Res = "MB26"
                If CurrentDevice.ID = HERMES_M100 Then Res = "EX26"
            Case Channel_IDs.CHANNEL_EXPANSION_MODBUS_27
                Res = "MB27"
                If CurrentDevice.ID = HERMES_M100 Then Res = "EX27"
            Case Channel_IDs.CHANNEL_EXPANSION_MODBUS_28
                Res = "MB28"
                If CurrentDevice.ID = HERMES_M100 Then Res = "EX28"
            Case Channel_IDs.CHANNEL_EXPANSION_MODBUS_29
                Res = "MB29"
                If CurrentDevice.ID = HERMES_M100 Then Res = "EX29"
            Case Channel_IDs.CHANNEL_EXPANSION_MODBUS_30
                Res = "MB30"
                If CurrentDevice.ID = HERMES_M100 Then Res = "EX30"
            Case Channel_IDs.CHANNEL_EXPANSION_MODBUS_31
                Res = "MB31"
                If CurrentDevice.ID = HERMES_M100 Then Res = "EX31"
            Case Channel_IDs.CHANNEL_F0
                Res = "FG0"
            Case Channel_IDs.CHANNEL_F1
                Res = "FG1"
            Case Channel_IDs.CHANNEL_F2
                Res = "FG2"
            Case Channel_IDs.CHANNEL_F3
                Res = "FG3"
            Case Channel_IDs.CHANNEL_F4
                Res = "FG4"
            Case Channel_IDs.CHANNEL_F5
                Res = "FG5"
            Case Channel_IDs.CHANNEL_F6
                Res = "FG6"
            Case Channel_IDs.CHANNEL_F7
                Res = "FG7"
            Case Channel_IDs.CHANNEL_F8
                Res = "FG8"
            Case Channel_IDs.CHANNEL_F9
                Res = "FG9"
            Case Channel_IDs.CHANNEL_F10
                Res = "FG10"
            Case Channel_IDs.CHANNEL_F11
                Res = "FG11"
            Case Channel_IDs.CHANNEL_F12
                Res = "FG12"
            Case Channel_IDs.CHANNEL_F13
                Res = "FG13"
            Case Channel_IDs.CHANNEL_F14
                Res = "FG14"
            Case Channel_IDs.CHANNEL_F15
                Res = "FG15"
            Case Channel_IDs.CHANNEL_MATH0
                Res = "MA0"
            Case Channel_IDs.CHANNEL_MATH1
                Res = "MA1"
            Case Channel_IDs.CHANNEL_MATH2
                Res = "MA2"
            Case Channel_IDs.CHANNEL_MATH3
                Res = "MA3"
            ' Cases are not in numeric order, but VB picks the first matching Case regardless of
            ' position, so only the Case values matter.
            Case Channel_IDs.CHANNEL_D8
                Res = "DI8"
            Case Channel_IDs.CHANNEL_D9
                Res = "DI9"
            Case Channel_IDs.CHANNEL_D10
                Res = "DI10"
            Case Channel_IDs.CHANNEL_D11
                Res = "DI11"
            Case Channel_IDs.CHANNEL_D12
                Res = "DI12"
            Case Channel_IDs.CHANNEL_D13
                Res = "DI13"
            Case Channel_IDs.CHANNEL_D14
                Res = "DI14"
            Case Channel_IDs.CHANNEL_D15
                Res = "DI15"
            Case Channel_IDs.CHANNEL_OW0
                Res = "PB0"
            Case Channel_IDs.CHANNEL_OW1
                Res = "PB1"
            Case Channel_IDs.CHANNEL_OW2
                Res = "PB2"
            Case Channel_IDs.CHANNEL_OW3
                Res = "PB3"
            Case Channel_IDs.CHANNEL_OW4
                Res = "PB4"
            Case Channel_IDs.CHANNEL_OW5
                Res = "PB5"
            Case Channel_IDs.CHANNEL_OW6
                Res = "PB6"
            Case Channel_IDs.CHANNEL_OW7
                Res = "PB7"
            Case Channel_IDs.CHANNEL_MATH4
                Res = "MA4"
            Case Channel_IDs.CHANNEL_MATH5
                Res = "MA5"
            Case Channel_IDs.CHANNEL_MATH6
                Res = "MA6"
            Case Channel_IDs.CHANNEL_MATH7
                Res = "MA7"
            Case Channel_IDs.CHANNEL_EXPANSION_MODBUS_32
                Res = "EX32"
            Case Channel_IDs.CHANNEL_EXPANSION_MODBUS_33
                Res = "EX33"
            Case Channel_IDs.CHANNEL_EXPANSION_MODBUS_34
                Res = "EX34"
            Case Channel_IDs.CHANNEL_EXPANSION_MODBUS_35
                Res = "EX35"
            Case Channel_IDs.CHANNEL_EXPANSION_MODBUS_36
                Res = "EX36"
            Case Channel_IDs.CHANNEL_EXPANSION_MODBUS_37
                Res = "EX37"
            Case Channel_IDs.CHANNEL_EXPANSION_MODBUS_38
                Res = "EX38"
            Case Channel_IDs.CHANNEL_EXPANSION_MODBUS_39
                Res = "EX39"
            Case Channel_IDs.CHANNEL_EXPANSION_MODBUS_40
                Res = "EX40"
            Case Channel_IDs.CHANNEL_EXPANSION_MODBUS_41
                Res = "EX41"
            Case Channel_IDs.CHANNEL_EXPANSION_MODBUS_42
                Res = "EX42"
            Case Channel_IDs.CHANNEL_EXPANSION_MODBUS_43
                Res = "EX43"
            Case Channel_IDs.CHANNEL_EXPANSION_MODBUS_44
                Res = "EX44"
            Case Channel_IDs.CHANNEL_EXPANSION_MODBUS_45
                Res = "EX45"
            Case Channel_IDs.CHANNEL_EXPANSION_MODBUS_46
                Res = "EX46"
            Case Channel_IDs.CHANNEL_EXPANSION_MODBUS_47
                Res = "EX47"
            Case Channel_IDs.CHANNEL_EXPANSION_MODBUS_48
                Res = "EX48"
            Case Channel_IDs.CHANNEL_EXPANSION_MODBUS_49
                Res = "EX49"
            Case Channel_IDs.CHANNEL_EXPANSION_MODBUS_50
                Res = "EX50"
            Case Channel_IDs.CHANNEL_EXPANSION_MODBUS_51
                Res = "EX51"
            Case Channel_IDs.CHANNEL_EXPANSION_MODBUS_52
                Res = "EX52"
            Case Channel_IDs.CHANNEL_EXPANSION_MODBUS_53
                Res = "EX53"
            Case Channel_IDs.CHANNEL_EXPANSION_MODBUS_54
                Res = "EX54"
            Case Channel_IDs.CHANNEL_EXPANSION_MODBUS_55
                Res = "EX55"
            Case Channel_IDs.CHANNEL_EXPANSION_MODBUS_56
                Res = "EX56"
            Case Channel_IDs.CHANNEL_EXPANSION_MODBUS_57
                Res = "EX57"
            Case Channel_IDs.CHANNEL_EXPANSION_MODBUS_58
                Res = "EX58"
            Case Channel_IDs.CHANNEL_EXPANSION_MODBUS_59
                Res = "EX59"
            Case Channel_IDs.CHANNEL_EXPANSION_MODBUS_60
                Res = "EX60"
            Case Channel_IDs.CHANNEL_EXPANSION_MODBUS_61
                Res = "EX61"
            Case Channel_IDs.CHANNEL_EXPANSION_MODBUS_62
                Res = "EX62"
            Case Channel_IDs.CHANNEL_EXPANSION_MODBUS_63
                Res = "EX63"
            Case Channel_IDs.CHANNEL_EXPANSION_MODBUS_64
                Res = "EX64"
            Case Channel_IDs.CHANNEL_EXPANSION_MODBUS_65
                Res = "EX65"
            Case Channel_IDs.CHANNEL_EXPANSION_MODBUS_66
                Res = "EX66"
            Case Channel_IDs.CHANNEL_EXPANSION_MODBUS_67
                Res = "EX67"
            Case Channel_IDs.CHANNEL_EXPANSION_MODBUS_68
                Res = "EX68"
            Case Channel_IDs.CHANNEL_EXPANSION_MODBUS_69
                Res = "EX69"
            Case Channel_IDs.CHANNEL_EXPANSION_MODBUS_70
                Res = "EX70"
            Case Channel_IDs.CHANNEL_EXPANSION_MODBUS_71
                Res = "EX71"
            Case Channel_IDs.CHANNEL_EXPANSION_MODBUS_72
                Res = "EX72"
            Case Channel_IDs.CHANNEL_EXPANSION_MODBUS_73
                Res = "EX73"
            Case Channel_IDs.CHANNEL_EXPANSION_MODBUS_74
                Res = "EX74"
            Case Channel_IDs.CHANNEL_EXPANSION_MODBUS_75
                Res = "EX75"
            Case Channel_IDs.CHANNEL_EXPANSION_MODBUS_76
                Res = "EX76"
            Case Channel_IDs.CHANNEL_EXPANSION_MODBUS_77
                Res = "EX77"
            Case Channel_IDs.CHANNEL_EXPANSION_MODBUS_78
                Res = "EX78"
            Case Channel_IDs.CHANNEL_EXPANSION_MODBUS_79
                Res = "EX79"
            Case Channel_IDs.CHANNEL_EXPANSION_MODBUS_80
                Res = "EX80"
            Case Channel_IDs.CHANNEL_EXPANSION_MODBUS_81
                Res = "EX81"
            Case Channel_IDs.CHANNEL_EXPANSION_MODBUS_82
                Res = "EX82"
            Case Channel_IDs.CHANNEL_EXPANSION_MODBUS_83
                Res = "EX83"
            Case Channel_IDs.CHANNEL_EXPANSION_MODBUS_84
                Res = "EX84"
            Case Channel_IDs.CHANNEL_EXPANSION_MODBUS_85
                Res = "EX85"
            Case Channel_IDs.CHANNEL_EXPANSION_MODBUS_86
                Res = "EX86"
            Case Channel_IDs.CHANNEL_EXPANSION_MODBUS_87
                Res = "EX87"
            Case Channel_IDs.CHANNEL_EXPANSION_MODBUS_88
                Res = "EX88"
            Case Channel_IDs.CHANNEL_EXPANSION_MODBUS_89
                Res = "EX89"
            Case Channel_IDs.CHANNEL_EXPANSION_MODBUS_90
                Res = "EX90"
            Case Channel_IDs.CHANNEL_EXPANSION_MODBUS_91
                Res = "EX91"
            Case Channel_IDs.CHANNEL_EXPANSION_MODBUS_92
                Res = "EX92"
            Case Channel_IDs.CHANNEL_EXPANSION_MODBUS_93
                Res = "EX93"
            Case Channel_IDs.CHANNEL_EXPANSION_MODBUS_94
                Res = "EX94"
            Case Channel_IDs.CHANNEL_EXPANSION_MODBUS_95
                Res = "EX95"
            Case Channel_IDs.CHANNEL_EXPANSION_MODBUS_96
                Res = "EX96"
            Case Channel_IDs.CHANNEL_EXPANSION_MODBUS_97
                Res = "EX97"
            Case Channel_IDs.CHANNEL_EXPANSION_MODBUS_98
                Res = "EX98"
            Case Channel_IDs.CHANNEL_EXPANSION_MODBUS_99
                Res = "EX99"
            Case Channel_IDs.CHANNEL_EXPANSION_MODBUS_100
                Res = "EX100"
            Case Channel_IDs.CHANNEL_EXPANSION_MODBUS_101
                Res = "EX101"
            Case Channel_IDs.CHANNEL_EXPANSION_MODBUS_102
                Res = "EX102"
            Case Channel_IDs.CHANNEL_EXPANSION_MODBUS_103
                Res = "EX103"
            Case Channel_IDs.CHANNEL_EXPANSION_MODBUS_104
                Res = "EX104"
            Case Channel_IDs.CHANNEL_EXPANSION_MODBUS_105
                Res = "EX105"
            Case Channel_IDs.CHANNEL_EXPANSION_MODBUS_106
                Res = "EX106"
            Case Channel_IDs.CHANNEL_EXPANSION_MODBUS_107
                Res = "EX107"
            Case Channel_IDs.CHANNEL_EXPANSION_MODBUS_108
                Res = "EX108"
            Case Channel_IDs.CHANNEL_EXPANSION_MODBUS_109
                Res = "EX109"
            Case Channel_IDs.CHANNEL_EXPANSION_MODBUS_110
                Res = "EX110"
            Case Channel_IDs.CHANNEL_EXPANSION_MODBUS_111
                Res = "EX111"
            Case Channel_IDs.CHANNEL_EXPANSION_MODBUS_112
                Res = "EX112"
            Case Channel_IDs.CHANNEL_EXPANSION_MODBUS_113
                Res = "EX113"
            Case Channel_IDs.CHANNEL_EXPANSION_MODBUS_114
                Res = "EX114"
            Case Channel_IDs.CHANNEL_EXPANSION_MODBUS_115
                Res = "EX115"
            Case Channel_IDs.CHANNEL_EXPANSION_MODBUS_116
                Res = "EX116"
            Case Channel_IDs.CHANNEL_EXPANSION_MODBUS_117
                Res = "EX117"
            Case Channel_IDs.CHANNEL_EXPANSION_MODBUS_118
                Res = "EX118"
            Case Channel_IDs.CHANNEL_EXPANSION_MODBUS_119
                Res = "EX119"
            Case Channel_IDs.CHANNEL_EXPANSION_MODBUS_120
                Res = "EX120"
            Case Channel_IDs.CHANNEL_EXPANSION_MODBUS_121
                Res = "EX121"
            Case Channel_IDs.CHANNEL_EXPANSION_MODBUS_122
                Res = "EX122"
            Case Channel_IDs.CHANNEL_EXPANSION_MODBUS_123
                Res = "EX123"
            Case Channel_IDs.CHANNEL_EXPANSION_MODBUS_124
                Res = "EX124"
            Case Channel_IDs.CHANNEL_EXPANSION_MODBUS_125
                Res = "EX125"
            Case Channel_IDs.CHANNEL_EXPANSION_MODBUS_126
                Res = "EX126"
            Case Channel_IDs.CHANNEL_EXPANSION_MODBUS_127
                Res = "EX127"
            Case Channel_IDs.CHANNEL_MATH8
                Res = "MA8"
            Case Channel_IDs.CHANNEL_MATH9
                Res = "MA9"
            Case Channel_IDs.CHANNEL_MATH10
                Res = "MA10"
            Case Channel_IDs.CHANNEL_MATH11
                Res = "MA11"
            Case Channel_IDs.CHANNEL_MATH12
                Res = "MA12"
            Case Channel_IDs.CHANNEL_MATH13
                Res = "MA13"
            Case Channel_IDs.CHANNEL_MATH14
                Res = "MA14"
            Case Channel_IDs.CHANNEL_MATH15
                Res = "MA15"
        End Select

        Return Res
    End Function

    ''' <summary>
    ''' Resolves a channel ID to the name shown to the user. A first Select takes names from the
    ''' RealTime arrays for digital, analog, counter, flow, math and OneWire channels, and uses
    ''' fixed "Flag n" text for flags. A second Select, keyed on the current model, names the
    ''' expansion/Modbus channels. An empty result falls back to the translated default label; an ID
    ''' matched nowhere keeps "NOT DEFINED".
    ''' </summary>
    Public Function ChanelIdToLabel(ByRef ChanelId As Short) As String
        Dim Res As String = "NOT DEFINED"

        Select Case ChanelId
            Case Channel_IDs.CHANNEL_D0
                Res = RealTime.DIGName(0)
            Case Channel_IDs.CHANNEL_D1
                Res = RealTime.DIGName(1)
            Case Channel_IDs.CHANNEL_D2
                Res = RealTime.DIGName(2)
            Case Channel_IDs.CHANNEL_D3
                Res = RealTime.DIGName(3)
            Case Channel_IDs.CHANNEL_D4
                Res = RealTime.DIGName(4)
            Case Channel_IDs.CHANNEL_D5
                Res = RealTime.DIGName(5)
            Case Channel_IDs.CHANNEL_D6
                Res = RealTime.DIGName(6)
            Case Channel_IDs.CHANNEL_D7
                Res = RealTime.DIGName(7)
            Case Channel_IDs.CHANNEL_AI0
                Res = RealTime.AnalogName(0)
            Case Channel_IDs.CHANNEL_AI1
                Res = RealTime.AnalogName(1)
            Case Channel_IDs.CHANNEL_AI2
                Res = RealTime.AnalogName(2)
            Case Channel_IDs.CHANNEL_AI3
                Res = RealTime.AnalogName(3)
            ' Counters get a name here even though ChanelIdToMask and MaskToChanelId have no mask
            ' for them.
            Case Channel_IDs.CHANNEL_CNT0
                Res = RealTime.TotalName(0)
            Case Channel_IDs.CHANNEL_CNT1
                Res = RealTime.TotalName(1)
            Case Channel_IDs.CHANNEL_CNT2
                Res = RealTime.TotalName(2)
            Case Channel_IDs.CHANNEL_CNT3
                Res = RealTime.TotalName(3)
            Case Channel_IDs.CHANNEL_CNT4
                Res = RealTime.TotalName(4)
            Case Channel_IDs.CHANNEL_CNT5
                Res = RealTime.TotalName(5)
            Case Channel_IDs.CHANNEL_CNT6
                Res = RealTime.TotalName(6)
            Case Channel_IDs.CHANNEL_CNT7
                Res = RealTime.TotalName(7)
            Case Channel_IDs.CHANNEL_FL0
                Res = RealTime.FlowName(0)
            Case Channel_IDs.CHANNEL_FL1
                Res = RealTime.FlowName(1)
            Case Channel_IDs.CHANNEL_FL2
                Res = RealTime.FlowName(2)
            Case Channel_IDs.CHANNEL_FL3
                Res = RealTime.FlowName(3)
            Case Channel_IDs.CHANNEL_FL4
                Res = RealTime.FlowName(4)
            Case Channel_IDs.CHANNEL_FL5
                Res = RealTime.FlowName(5)
            Case Channel_IDs.CHANNEL_FL6
                Res = RealTime.FlowName(6)
            Case Channel_IDs.CHANNEL_FL7
                Res = RealTime.FlowName(7)
            ' Flags get fixed English text rather than a stored name, the same form
            ' ChanelIdToDefaultLabel builds for them.
            Case Channel_IDs.CHANNEL_F0
                Res = "Flag 0"
            Case Channel_IDs.CHANNEL_F1
                Res = "Flag 1"
            Case Channel_IDs.CHANNEL_F2
                Res = "Flag 2"
            Case Channel_IDs.CHANNEL_F3
                Res = "Flag 3"
            Case Channel_IDs.CHANNEL_F4
                Res = "Flag 4"
            Case Channel_IDs.CHANNEL_F5
                Res = "Flag 5"
            Case Channel_IDs.CHANNEL_F6
                Res = "Flag 6"
            Case Channel_IDs.CHANNEL_F7
                Res = "Flag 7"
            Case Channel_IDs.CHANNEL_F8
                Res = "Flag 8"
            Case Channel_IDs.CHANNEL_F9
                Res = "Flag 9"
            Case Channel_IDs.CHANNEL_F10
                Res = "Flag 10"
            Case Channel_IDs.CHANNEL_F11
                Res = "Flag 11"
            Case Channel_IDs.CHANNEL_F12
                Res = "Flag 12"
            Case Channel_IDs.CHANNEL_F13
                Res = "Flag 13"
            Case Channel_IDs.CHANNEL_F14
                Res = "Flag 14"
            Case Channel_IDs.CHANNEL_F15
                Res = "Flag 15"
            Case Channel_IDs.CHANNEL_MATH0
                Res = RealTime.MathName(0)
            Case Channel_IDs.CHANNEL_MATH1
                Res = RealTime.MathName(1)
            Case Channel_IDs.CHANNEL_MATH2
                Res = RealTime.MathName(2)
            Case Channel_IDs.CHANNEL_MATH3
                Res = RealTime.MathName(3)
            Case Channel_IDs.CHANNEL_D8
                Res = RealTime.DIGName(8)
            Case Channel_IDs.CHANNEL_D9
                Res = RealTime.DIGName(9)
            Case Channel_IDs.CHANNEL_D10
                Res = RealTime.DIGName(10)
            Case Channel_IDs.CHANNEL_D11
                Res = RealTime.DIGName(11)
            Case Channel_IDs.CHANNEL_D12
                Res = RealTime.DIGName(12)
            Case Channel_IDs.CHANNEL_D13
                Res = RealTime.DIGName(13)
            Case Channel_IDs.CHANNEL_D14
                Res = RealTime.DIGName(14)
            Case Channel_IDs.CHANNEL_D15
                Res = RealTime.DIGName(15)
            Case Channel_IDs.CHANNEL_OW0
                Res = RealTime.OneWireName(0)
            Case Channel_IDs.CHANNEL_OW1
                Res = RealTime.OneWireName(1)
            Case Channel_IDs.CHANNEL_OW2
                Res = RealTime.OneWireName(2)
            Case Channel_IDs.CHANNEL_OW3
                Res = RealTime.OneWireName(3)
            Case Channel_IDs.CHANNEL_OW4
                Res = RealTime.OneWireName(4)
            Case Channel_IDs.CHANNEL_OW5
                Res = RealTime.OneWireName(5)
            Case Channel_IDs.CHANNEL_OW6
                Res = RealTime.OneWireName(6)
            Case Channel_IDs.CHANNEL_OW7
                Res = RealTime.OneWireName(7)
            Case Channel_IDs.CHANNEL_MATH4
                Res = RealTime.MathName(4)
            Case Channel_IDs.CHANNEL_MATH5
                Res = RealTime.MathName(5)
            Case Channel_IDs.CHANNEL_MATH6
                Res = RealTime.MathName(6)
            Case Channel_IDs.CHANNEL_MATH7
                Res = RealTime.MathName(7)
            Case Channel_IDs.CHANNEL_MATH8
                Res = RealTime.MathName(8)
            Case Channel_IDs.CHANNEL_MATH9
                Res = RealTime.MathName(9)
            Case Channel_IDs.CHANNEL_MATH10
                Res = RealTime.MathName(10)
            Case Channel_IDs.CHANNEL_MATH11
                Res = RealTime.MathName(11)
            Case Channel_IDs.CHANNEL_MATH12
                Res = RealTime.MathName(12)
            Case Channel_IDs.CHANNEL_MATH13
                Res = RealTime.MathName(13)
            Case Channel_IDs.CHANNEL_MATH14
                Res = RealTime.MathName(14)
            Case Channel_IDs.CHANNEL_MATH15
                Res = RealTime.MathName(15)
            ' Raw IDs 221 to 236 map to math names 16 to 31, the ID minus 205. This covers
            ' profiles that allow up to 32 math channels.
            Case 221
                Res = RealTime.MathName(16)
            Case 222
                Res = RealTime.MathName(17)
            Case 223
                Res = RealTime.MathName(18)
            Case 224
                Res = RealTime.MathName(19)
            Case 225
                Res = RealTime.MathName(20)
            Case 226
                Res = RealTime.MathName(21)
            Case 227
                Res = RealTime.MathName(22)
            Case 228
                Res = RealTime.MathName(23)
            Case 229
                Res = RealTime.MathName(24)
            Case 230
                Res = RealTime.MathName(25)
            Case 231
                Res = RealTime.MathName(26)
            Case 232
                Res = RealTime.MathName(27)
            Case 233
                Res = RealTime.MathName(28)
            Case 234
                Res = RealTime.MathName(29)
            Case 235
                Res = RealTime.MathName(30)
            Case 236
                Res = RealTime.MathName(31)
        End Select

        ' Expansion/Modbus naming depends on the model. This group reads RealTime.MODBUSName for
        ' channels 0 to 31, and the next group reads RealTime.ModuleName for 0 to 127. Any other
        ' model leaves these channels at "NOT DEFINED", which is not empty, so no default label
        ' replaces it.
        Select Case CurrentDevice.ID
            Case HERMES_TCR200, NEMOS_N200, NEMOS_N200_PLUS, NEMOS_LP_PLUS
                Select Case ChanelId
                    Case Channel_IDs.CHANNEL_EXPANSION_MODBUS_0
                        Res = RealTime.MODBUSName(0)
                    Case Channel_IDs.CHANNEL_EXPANSION_MODBUS_1
                        Res = RealTime.MODBUSName(1)
                    Case Channel_IDs.CHANNEL_EXPANSION_MODBUS_2
                        Res = RealTime.MODBUSName(2)
                    Case Channel_IDs.CHANNEL_EXPANSION_MODBUS_3
                        Res = RealTime.MODBUSName(3)
                    Case Channel_IDs.CHANNEL_EXPANSION_MODBUS_4
                        Res = RealTime.MODBUSName(4)
                    Case Channel_IDs.CHANNEL_EXPANSION_MODBUS_5
                        Res = RealTime.MODBUSName(5)
                    Case Channel_IDs.CHANNEL_EXPANSION_MODBUS_6
                        Res = RealTime.MODBUSName(6)
                    Case Channel_IDs.CHANNEL_EXPANSION_MODBUS_7
                        Res = RealTime.MODBUSName(7)
                    Case Channel_IDs.CHANNEL_EXPANSION_MODBUS_8
                        Res = RealTime.MODBUSName(8)
                    Case Channel_IDs.CHANNEL_EXPANSION_MODBUS_9
                        Res = RealTime.MODBUSName(9)
                    Case Channel_IDs.CHANNEL_EXPANSION_MODBUS_10
                        Res = RealTime.MODBUSName(10)
                    Case Channel_IDs.CHANNEL_EXPANSION_MODBUS_11
                        Res = RealTime.MODBUSName(11)
                    Case Channel_IDs.CHANNEL_EXPANSION_MODBUS_12
                        Res = RealTime.MODBUSName(12)
                    Case Channel_IDs.CHANNEL_EXPANSION_MODBUS_13
                        Res = RealTime.MODBUSName(13)
                    Case Channel_IDs.CHANNEL_EXPANSION_MODBUS_14
                        Res = RealTime.MODBUSName(14)
                    Case Channel_IDs.CHANNEL_EXPANSION_MODBUS_15
                        Res = RealTime.MODBUSName(15)
                    Case Channel_IDs.CHANNEL_EXPANSION_MODBUS_16
                        Res = RealTime.MODBUSName(16)
                    Case Channel_IDs.CHANNEL_EXPANSION_MODBUS_17
                        Res = RealTime.MODBUSName(17)
                    Case Channel_IDs.CHANNEL_EXPANSION_MODBUS_18
                        Res = RealTime.MODBUSName(18)
                    Case Channel_IDs.CHANNEL_EXPANSION_MODBUS_19
                        Res = RealTime.MODBUSName(19)
                    Case Channel_IDs.CHANNEL_EXPANSION_MODBUS_20
                        Res = RealTime.MODBUSName(20)
                    Case Channel_IDs.CHANNEL_EXPANSION_MODBUS_21
                        Res = RealTime.MODBUSName(21)
                    Case Channel_IDs.CHANNEL_EXPANSION_MODBUS_22
                        Res = RealTime.MODBUSName(22)
                    Case Channel_IDs.CHANNEL_EXPANSION_MODBUS_23
                        Res = RealTime.MODBUSName(23)
                    Case Channel_IDs.CHANNEL_EXPANSION_MODBUS_24
                        Res = RealTime.MODBUSName(24)
                    Case Channel_IDs.CHANNEL_EXPANSION_MODBUS_25
                        Res = RealTime.MODBUSName(25)
                    Case Channel_IDs.CHANNEL_EXPANSION_MODBUS_26
                        Res = RealTime.MODBUSName(26)
                    Case Channel_IDs.CHANNEL_EXPANSION_MODBUS_27
                        Res = RealTime.MODBUSName(27)
                    Case Channel_IDs.CHANNEL_EXPANSION_MODBUS_28
                        Res = RealTime.MODBUSName(28)
                    Case Channel_IDs.CHANNEL_EXPANSION_MODBUS_29
                        Res = RealTime.MODBUSName(29)
                    Case Channel_IDs.CHANNEL_EXPANSION_MODBUS_30
                        Res = RealTime.MODBUSName(30)
                    Case Channel_IDs.CHANNEL_EXPANSION_MODBUS_31
                        Res = RealTime.MODBUSName(31)
                End Select

            ' Every model in this group has 128 Modbus or expansion channels in its profile, so
            ' ModuleName covers the whole 0 to 127 range.
            Case HERMES_M100, HERMES_M100MB, HERMES_M102, HERMES_TCR210, HERMES_TCR200_PLUS, HERMES_M103
                Select Case ChanelId
                    Case Channel_IDs.CHANNEL_EXPANSION_MODBUS_0
                        Res = RealTime.ModuleName(0)
                    Case Channel_IDs.CHANNEL_EXPANSION_MODBUS_1
                        Res = RealTime.ModuleName(1)
                    Case Channel_IDs.CHANNEL_EXPANSION_MODBUS_2
                        Res = RealTime.ModuleName(2)
                    Case Channel_IDs.CHANNEL_EXPANSION_MODBUS_3
                        Res = RealTime.ModuleName(3)
                    Case Channel_IDs.CHANNEL_EXPANSION_MODBUS_4
                        Res = RealTime.ModuleName(4)
                    Case Channel_IDs.CHANNEL_EXPANSION_MODBUS_5
                        Res = RealTime.ModuleName(5)
                    Case Channel_IDs.CHANNEL_EXPANSION_MODBUS_6
                        Res = RealTime.ModuleName(6)
                    Case Channel_IDs.CHANNEL_EXPANSION_MODBUS_7
                        Res = RealTime.ModuleName(7)
                    Case Channel_IDs.CHANNEL_EXPANSION_MODBUS_8
                        Res = RealTime.ModuleName(8)
                    Case Channel_IDs.CHANNEL_EXPANSION_MODBUS_9
                        Res = RealTime.ModuleName(9)
                    Case Channel_IDs.CHANNEL_EXPANSION_MODBUS_10
                        Res = RealTime.ModuleName(10)
                    Case Channel_IDs.CHANNEL_EXPANSION_MODBUS_11
                        Res = RealTime.ModuleName(11)
                    Case Channel_IDs.CHANNEL_EXPANSION_MODBUS_12
                        Res = RealTime.ModuleName(12)
                    Case Channel_IDs.CHANNEL_EXPANSION_MODBUS_13
                        Res = RealTime.ModuleName(13)
                    Case Channel_IDs.CHANNEL_EXPANSION_MODBUS_14
                        Res = RealTime.ModuleName(14)
                    Case Channel_IDs.CHANNEL_EXPANSION_MODBUS_15
                        Res = RealTime.ModuleName(15)
                    Case Channel_IDs.CHANNEL_EXPANSION_MODBUS_16
                        Res = RealTime.ModuleName(16)
                    Case Channel_IDs.CHANNEL_EXPANSION_MODBUS_17
                        Res = RealTime.ModuleName(17)
                    Case Channel_IDs.CHANNEL_EXPANSION_MODBUS_18
                        Res = RealTime.ModuleName(18)
                    Case Channel_IDs.CHANNEL_EXPANSION_MODBUS_19
                        Res = RealTime.ModuleName(19)
                    Case Channel_IDs.CHANNEL_EXPANSION_MODBUS_20
                        Res = RealTime.ModuleName(20)
                    Case Channel_IDs.CHANNEL_EXPANSION_MODBUS_21
                        Res = RealTime.ModuleName(21)
                    Case Channel_IDs.CHANNEL_EXPANSION_MODBUS_22
                        Res = RealTime.ModuleName(22)
                    Case Channel_IDs.CHANNEL_EXPANSION_MODBUS_23
                        Res = RealTime.ModuleName(23)
                    Case Channel_IDs.CHANNEL_EXPANSION_MODBUS_24
                        Res = RealTime.ModuleName(24)
                    Case Channel_IDs.CHANNEL_EXPANSION_MODBUS_25
                        Res = RealTime.ModuleName(25)
                    Case Channel_IDs.CHANNEL_EXPANSION_MODBUS_26
                        Res = RealTime.ModuleName(26)
                    Case Channel_IDs.CHANNEL_EXPANSION_MODBUS_27
                        Res = RealTime.ModuleName(27)
                    Case Channel_IDs.CHANNEL_EXPANSION_MODBUS_28
                        Res = RealTime.ModuleName(28)
                    Case Channel_IDs.CHANNEL_EXPANSION_MODBUS_29
                        Res = RealTime.ModuleName(29)
                    Case Channel_IDs.CHANNEL_EXPANSION_MODBUS_30
                        Res = RealTime.ModuleName(30)
                    Case Channel_IDs.CHANNEL_EXPANSION_MODBUS_31
                        Res = RealTime.ModuleName(31)
                    Case Channel_IDs.CHANNEL_EXPANSION_MODBUS_32
                        Res = RealTime.ModuleName(32)
                    Case Channel_IDs.CHANNEL_EXPANSION_MODBUS_33
                        Res = RealTime.ModuleName(33)
                    Case Channel_IDs.CHANNEL_EXPANSION_MODBUS_34
                        Res = RealTime.ModuleName(34)
                    Case Channel_IDs.CHANNEL_EXPANSION_MODBUS_35
                        Res = RealTime.ModuleName(35)
                    Case Channel_IDs.CHANNEL_EXPANSION_MODBUS_36
                        Res = RealTime.ModuleName(36)
                    Case Channel_IDs.CHANNEL_EXPANSION_MODBUS_37
                        Res = RealTime.ModuleName(37)
                    Case Channel_IDs.CHANNEL_EXPANSION_MODBUS_38
                        Res = RealTime.ModuleName(38)
                    Case Channel_IDs.CHANNEL_EXPANSION_MODBUS_39
                        Res = RealTime.ModuleName(39)
                    Case Channel_IDs.CHANNEL_EXPANSION_MODBUS_40
                        Res = RealTime.ModuleName(40)
                    Case Channel_IDs.CHANNEL_EXPANSION_MODBUS_41
                        Res = RealTime.ModuleName(41)
                    Case Channel_IDs.CHANNEL_EXPANSION_MODBUS_42
                        Res = RealTime.ModuleName(42)
                    Case Channel_IDs.CHANNEL_EXPANSION_MODBUS_43
                        Res = RealTime.ModuleName(43)
                    Case Channel_IDs.CHANNEL_EXPANSION_MODBUS_44
                        Res = RealTime.ModuleName(44)
                    Case Channel_IDs.CHANNEL_EXPANSION_MODBUS_45
                        Res = RealTime.ModuleName(45)
                    Case Channel_IDs.CHANNEL_EXPANSION_MODBUS_46
                        Res = RealTime.ModuleName(46)
                    Case Channel_IDs.CHANNEL_EXPANSION_MODBUS_47
                        Res = RealTime.ModuleName(47)
                    Case Channel_IDs.CHANNEL_EXPANSION_MODBUS_48
                        Res = RealTime.ModuleName(48)
                    Case Channel_IDs.CHANNEL_EXPANSION_MODBUS_49
                        Res = RealTime.ModuleName(49)
                    Case Channel_IDs.CHANNEL_EXPANSION_MODBUS_50
                        Res = RealTime.ModuleName(50)
                    Case Channel_IDs.CHANNEL_EXPANSION_MODBUS_51
                        Res = RealTime.ModuleName(51)
                    Case Channel_IDs.CHANNEL_EXPANSION_MODBUS_52
                        Res = RealTime.ModuleName(52)
                    Case Channel_IDs.CHANNEL_EXPANSION_MODBUS_53
                        Res = RealTime.ModuleName(53)
                    Case Channel_IDs.CHANNEL_EXPANSION_MODBUS_54
                        Res = RealTime.ModuleName(54)
                    Case Channel_IDs.CHANNEL_EXPANSION_MODBUS_55
                        Res = RealTime.ModuleName(55)
                    Case Channel_IDs.CHANNEL_EXPANSION_MODBUS_56
                        Res = RealTime.ModuleName(56)
                    Case Channel_IDs.CHANNEL_EXPANSION_MODBUS_57
                        Res = RealTime.ModuleName(57)
                    Case Channel_IDs.CHANNEL_EXPANSION_MODBUS_58
                        Res = RealTime.ModuleName(58)
                    Case Channel_IDs.CHANNEL_EXPANSION_MODBUS_59
                        Res = RealTime.ModuleName(59)
                    Case Channel_IDs.CHANNEL_EXPANSION_MODBUS_60
                        Res = RealTime.ModuleName(60)
                    Case Channel_IDs.CHANNEL_EXPANSION_MODBUS_61
                        Res = RealTime.ModuleName(61)
                    Case Channel_IDs.CHANNEL_EXPANSION_MODBUS_62
                        Res = RealTime.ModuleName(62)
                    Case Channel_IDs.CHANNEL_EXPANSION_MODBUS_63
                        Res = RealTime.ModuleName(63)
                    Case Channel_IDs.CHANNEL_EXPANSION_MODBUS_64
                        Res = RealTime.ModuleName(64)
                    Case Channel_IDs.CHANNEL_EXPANSION_MODBUS_65
                        Res = RealTime.ModuleName(65)
                    Case Channel_IDs.CHANNEL_EXPANSION_MODBUS_66
                        Res = RealTime.ModuleName(66)
                    Case Channel_IDs.CHANNEL_EXPANSION_MODBUS_67
                        Res = RealTime.ModuleName(67)
                    Case Channel_IDs.CHANNEL_EXPANSION_MODBUS_68
                        Res = RealTime.ModuleName(68)
                    Case Channel_IDs.CHANNEL_EXPANSION_MODBUS_69
                        Res = RealTime.ModuleName(69)
                    Case Channel_IDs.CHANNEL_EXPANSION_MODBUS_70
                        Res = RealTime.ModuleName(70)
                    Case Channel_IDs.CHANNEL_EXPANSION_MODBUS_71
                        Res = RealTime.ModuleName(71)
                    Case Channel_IDs.CHANNEL_EXPANSION_MODBUS_72
                        Res = RealTime.ModuleName(72)
                    Case Channel_IDs.CHANNEL_EXPANSION_MODBUS_73
                        Res = RealTime.ModuleName(73)
                    Case Channel_IDs.CHANNEL_EXPANSION_MODBUS_74
                        Res = RealTime.ModuleName(74)
                    Case Channel_IDs.CHANNEL_EXPANSION_MODBUS_75
                        Res = RealTime.ModuleName(75)
                    Case Channel_IDs.CHANNEL_EXPANSION_MODBUS_76
                        Res = RealTime.ModuleName(76)
                    Case Channel_IDs.CHANNEL_EXPANSION_MODBUS_77
                        Res = RealTime.ModuleName(77)
                    Case Channel_IDs.CHANNEL_EXPANSION_MODBUS_78
                        Res = RealTime.ModuleName(78)
                    Case Channel_IDs.CHANNEL_EXPANSION_MODBUS_79
                        Res = RealTime.ModuleName(79)
                    Case Channel_IDs.CHANNEL_EXPANSION_MODBUS_80
                        Res = RealTime.ModuleName(80)
                    Case Channel_IDs.CHANNEL_EXPANSION_MODBUS_81
                        Res = RealTime.ModuleName(81)
                    Case Channel_IDs.CHANNEL_EXPANSION_MODBUS_82
                        Res = RealTime.ModuleName(82)
                    Case Channel_IDs.CHANNEL_EXPANSION_MODBUS_83
                        Res = RealTime.ModuleName(83)
                    Case Channel_IDs.CHANNEL_EXPANSION_MODBUS_84
                        Res = RealTime.ModuleName(84)
                    Case Channel_IDs.CHANNEL_EXPANSION_MODBUS_85
                        Res = RealTime.ModuleName(85)
                    Case Channel_IDs.CHANNEL_EXPANSION_MODBUS_86
                        Res = RealTime.ModuleName(86)
                    Case Channel_IDs.CHANNEL_EXPANSION_MODBUS_87
                        Res = RealTime.ModuleName(87)
                    Case Channel_IDs.CHANNEL_EXPANSION_MODBUS_88
                        Res = RealTime.ModuleName(88)
                    Case Channel_IDs.CHANNEL_EXPANSION_MODBUS_89
                        Res = RealTime.ModuleName(89)
                    Case Channel_IDs.CHANNEL_EXPANSION_MODBUS_90
                        Res = RealTime.ModuleName(90)
                    Case Channel_IDs.CHANNEL_EXPANSION_MODBUS_91
                        Res = RealTime.ModuleName(91)
                    Case Channel_IDs.CHANNEL_EXPANSION_MODBUS_92
                        Res = RealTime.ModuleName(92)
                    Case Channel_IDs.CHANNEL_EXPANSION_MODBUS_93
                        Res = RealTime.ModuleName(93)
                    Case Channel_IDs.CHANNEL_EXPANSION_MODBUS_94
                        Res = RealTime.ModuleName(94)
                    Case Channel_IDs.CHANNEL_EXPANSION_MODBUS_95
                        Res = RealTime.ModuleName(95)
                    Case Channel_IDs.CHANNEL_EXPANSION_MODBUS_96
                        Res = RealTime.ModuleName(96)
                    Case Channel_IDs.CHANNEL_EXPANSION_MODBUS_97
                        Res = RealTime.ModuleName(97)
                    Case Channel_IDs.CHANNEL_EXPANSION_MODBUS_98
                        Res = RealTime.ModuleName(98)
                    Case Channel_IDs.CHANNEL_EXPANSION_MODBUS_99
                        Res = RealTime.ModuleName(99)
                    Case Channel_IDs.CHANNEL_EXPANSION_MODBUS_100
                        Res = RealTime.ModuleName(100)
                    Case Channel_IDs.CHANNEL_EXPANSION_MODBUS_101
                        Res = RealTime.ModuleName(101)
                    Case Channel_IDs.CHANNEL_EXPANSION_MODBUS_102
                        Res = RealTime.ModuleName(102)
                    Case Channel_IDs.CHANNEL_EXPANSION_MODBUS_103
                        Res = RealTime.ModuleName(103)
                    Case Channel_IDs.CHANNEL_EXPANSION_MODBUS_104
                        Res = RealTime.ModuleName(104)
                    Case Channel_IDs.CHANNEL_EXPANSION_MODBUS_105
                        Res = RealTime.ModuleName(105)
                    Case Channel_IDs.CHANNEL_EXPANSION_MODBUS_106
                        Res = RealTime.ModuleName(106)
                    Case Channel_IDs.CHANNEL_EXPANSION_MODBUS_107
                        Res = RealTime.ModuleName(107)
                    Case Channel_IDs.CHANNEL_EXPANSION_MODBUS_108
                        Res = RealTime.ModuleName(108)
                    Case Channel_IDs.CHANNEL_EXPANSION_MODBUS_109
                        Res = RealTime.ModuleName(109)
                    Case Channel_IDs.CHANNEL_EXPANSION_MODBUS_110
                        Res = RealTime.ModuleName(110)
                    Case Channel_IDs.CHANNEL_EXPANSION_MODBUS_111
                        Res = RealTime.ModuleName(111)
                    Case Channel_IDs.CHANNEL_EXPANSION_MODBUS_112
                        Res = RealTime.ModuleName(112)
                    Case Channel_IDs.CHANNEL_EXPANSION_MODBUS_113
                        Res = RealTime.ModuleName(113)
                    Case Channel_IDs.CHANNEL_EXPANSION_MODBUS_114
                        Res = RealTime.ModuleName(114)
                    Case Channel_IDs.CHANNEL_EXPANSION_MODBUS_115
                        Res = RealTime.ModuleName(115)
                    Case Channel_IDs.CHANNEL_EXPANSION_MODBUS_116
                        Res = RealTime.ModuleName(116)
                    Case Channel_IDs.CHANNEL_EXPANSION_MODBUS_117
                        Res = RealTime.ModuleName(117)
                    Case Channel_IDs.CHANNEL_EXPANSION_MODBUS_118
                        Res = RealTime.ModuleName(118)
                    Case Channel_IDs.CHANNEL_EXPANSION_MODBUS_119
                        Res = RealTime.ModuleName(119)
                    Case Channel_IDs.CHANNEL_EXPANSION_MODBUS_120
                        Res = RealTime.ModuleName(120)
                    Case Channel_IDs.CHANNEL_EXPANSION_MODBUS_121
                        Res = RealTime.ModuleName(121)
                    Case Channel_IDs.CHANNEL_EXPANSION_MODBUS_122
                        Res = RealTime.ModuleName(122)
                    Case Channel_IDs.CHANNEL_EXPANSION_MODBUS_123
                        Res = RealTime.ModuleName(123)
                    Case Channel_IDs.CHANNEL_EXPANSION_MODBUS_124
                        Res = RealTime.ModuleName(124)
                    Case Channel_IDs.CHANNEL_EXPANSION_MODBUS_125
                        Res = RealTime.ModuleName(125)
                    Case Channel_IDs.CHANNEL_EXPANSION_MODBUS_126
                        Res = RealTime.ModuleName(126)
                    Case Channel_IDs.CHANNEL_EXPANSION_MODBUS_127
                        Res = RealTime.ModuleName(127)
                End Select
        End Select

        ' A name entry left empty, or Nothing, which VB compares equal to "", falls back to the
        ' default label. An unnamed digital input 3, for example, becomes the translated "Entrada
        ' digital" followed by " 3".
        If Res = "" Then
            Res = ChanelIdToDefaultLabel(ChanelId)
        End If

        Return Res
    End Function

    ''' <summary>
    ''' Builds a generic translated label from the channel's position within its block: the ID minus
    ''' the block's first ID. Where a block is split, the starting index is added: 8 from D8 on, 32
    ''' for expansion from 32 on, 4 and 8 for the later math blocks. This needs each block's
    ''' Channel_IDs values to be consecutive and ascending. IDs outside every range return an empty
    ''' string.
    ''' </summary>
    Public Function ChanelIdToDefaultLabel(ByVal ChannelID As Short) As String
        Dim Res As String = ""

        Select Case ChannelID
            Case Channel_IDs.CHANNEL_AI0 To Channel_IDs.CHANNEL_AI3
                Res = fLang.Translate("Entrada analógica", -1) & " " & CStr(ChannelID - Channel_IDs.CHANNEL_AI0)
            Case Channel_IDs.CHANNEL_D0 To Channel_IDs.CHANNEL_D7
                Res = fLang.Translate("Entrada digital", -1) & " " & CStr(ChannelID - Channel_IDs.CHANNEL_D0)
            Case Channel_IDs.CHANNEL_D8 To Channel_IDs.CHANNEL_D15
                ' D10 gives D10 - D8 + 8 = 10, so this block continues the numbering of D0 to D7.
                Res = fLang.Translate("Entrada digital", -1) & " " & CStr(ChannelID - Channel_IDs.CHANNEL_D8 + 8)
            Case Channel_IDs.CHANNEL_O0 To Channel_IDs.CHANNEL_O7
                Res = fLang.Translate("Salida digital", -1) & " " & CStr(ChannelID - Channel_IDs.CHANNEL_O0)
            Case Channel_IDs.CHANNEL_F0 To Channel_IDs.CHANNEL_F15
                Res = "Flag " & CStr(ChannelID - Channel_IDs.CHANNEL_F0)
            Case Channel_IDs.CHANNEL_CNT0 To Channel_IDs.CHANNEL_CNT7
                Res = fLang.Translate("Totalizador", -1) & " " & CStr(ChannelID - Channel_IDs.CHANNEL_CNT0)
            Case Channel_IDs.CHANNEL_FL0 To Channel_IDs.CHANNEL_FL7
                Res = fLang.Translate("Caudalímetro", -1) & " " & CStr(ChannelID - Channel_IDs.CHANNEL_FL0)
            Case Channel_IDs.CHANNEL_EXPANSION_MODBUS_0 To Channel_IDs.CHANNEL_EXPANSION_MODBUS_31
                Res = fLang.Translate("Expansión/Modbus", -1) & " " & CStr(ChannelID - Channel_IDs.CHANNEL_EXPANSION_MODBUS_0)
            Case Channel_IDs.CHANNEL_EXPANSION_MODBUS_32 To Channel_IDs.CHANNEL_EXPANSION_MODBUS_127
                Res = fLang.Translate("Expansión/Modbus", -1) & " " & CStr(ChannelID - Channel_IDs.CHANNEL_EXPANSION_MODBUS_32 + 32)
            Case Channel_IDs.CHANNEL_MATH0 To Channel_IDs.CHANNEL_MATH3
                Res = fLang.Translate("Matemático", -1) & " " & CStr(ChannelID - Channel_IDs.CHANNEL_MATH0)
            Case Channel_IDs.CHANNEL_MATH4 To Channel_IDs.CHANNEL_MATH7
                Res = fLang.Translate("Matemático", -1) & " " & CStr(ChannelID - Channel_IDs.CHANNEL_MATH4 + 4)
            Case Channel_IDs.CHANNEL_MATH8 To Channel_IDs.CHANNEL_MATH15
                Res = fLang.Translate("Matemático", -1) & " " & CStr(ChannelID - Channel_IDs.CHANNEL_MATH8 + 8)
            Case Channel_IDs.CHANNEL_OW0 To Channel_IDs.CHANNEL_OW7
                Res = fLang.Translate("Sonda OneWire", -1) & " " & CStr(ChannelID - Channel_IDs.CHANNEL_OW0)
        End Select

        Return Res
    End Function

    ''' <summary>
    ''' Translates an event reason code to its label. Any code not listed is labelled "Tiempo", so
    ''' that label is also the fallback.
    ''' </summary>
    Public Function MotivoToString(ByVal id_motivo As Short) As String
        Dim Res As String

        Select Case id_motivo
            Case Motivo.EVENT_HI_ALARM
                Res = fLang.Translate("Nivel alto", -1)
            Case Motivo.EVENT_LO_ALARM
                Res = fLang.Translate("Nivel bajo", -1)
            Case Motivo.EVENT_NORMAL
                Res = fLang.Translate("Nivel nominal", -1)
            Case Motivo.EVENT_PIO_CHANGE
                Res = fLang.Translate("Cambio estado ED", -1)
            Case Motivo.EVENT_ACTV
                Res = fLang.Translate("Activacion", -1)
            Case Motivo.EVENT_DO_CHANGE
                Res = fLang.Translate("Cambio estado SD", -1)
            Case Motivo.EVENT_MIN
                Res = fLang.Translate("Mínimo", -1)
            Case Motivo.EVENT_MAX
                Res = fLang.Translate("Máximo", -1)
            Case Motivo.EVENT_USER
                Res = fLang.Translate("Usuario", -1)
            Case Motivo.EVENT_TRANSIENT
                Res = fLang.Translate("Transitorio", -1)
            Case Motivo.EVENT_AVERAGE
                Res = fLang.Translate("Promedio", -1)
            Case Else
                Res = fLang.Translate("Tiempo", -1)
        End Select

        Return Res
    End Function

    ''' <summary>
    ''' Reverse of the alias assignment in TargetDeviceChange. It compares the name with each alias
    ''' variable in turn and returns the first product constant whose alias equals it. Select Case
    ''' accepts these variables as Case values, so aliases can be set at run time. A name matching
    ''' no alias gives DEVICE_NONE (0).
    ''' </summary>
    Public Function DeviceNameToDeviceId(ByRef DeviceName As String) As Short
        Dim Res As Short = 0

        Select Case DeviceName
            Case HERMES_LC1_ALIAS
                Res = HERMES_LC1
            Case HERMES_LC2_ALIAS
                Res = HERMES_LC2
            Case HERMES_LC2_PLUS_ALIAS
                Res = HERMES_LC2_PLUS
            Case HERMES_M100_ALIAS
                Res = HERMES_M100
            Case HERMES_M100MB_ALIAS
                Res = HERMES_M100MB
            Case HERMES_M102_ALIAS
                Res = HERMES_M102
            Case HERMES_M103_ALIAS
                Res = HERMES_M103
            Case HERMES_TCR200_ALIAS
                Res = HERMES_TCR200
            Case HERMES_TCR200_PLUS_ALIAS
                Res = HERMES_TCR200_PLUS
            Case HERMES_TCR210_ALIAS
                Res = HERMES_TCR210
            Case NEMOS_LP_ALIAS
                Res = NEMOS_LP
            Case NEMOS_LP_PLUS_ALIAS
                Res = NEMOS_LP_PLUS
            Case NEMOS_LQ_ALIAS
                Res = NEMOS_LQ
            Case NEMOS_N100_ALIAS
                Res = NEMOS_N100
            Case NEMOS_N100_PLUS_ALIAS
                Res = NEMOS_N100_PLUS
            Case NEMOS_N200_ALIAS
                Res = NEMOS_N200
            Case NEMOS_N200_PLUS_ALIAS
                Res = NEMOS_N200_PLUS
        End Select

        Return Res
    End Function

    ''' <summary>
    ''' Snaps a configured sensor value to one of three results, 1, 10 or 20, with a tolerance of
    ''' one thousandth of the input. Cases are tried in order and the first range containing the
    ''' value wins: 10.005 has tolerance 0.010005 and falls in the 10 range, giving 10, while
    ''' 290.075 gives 20. Anything matching no range gives 10; this includes 0 and negative inputs,
    ''' whose reversed ranges contain nothing.
    ''' </summary>
    Public Function GetPressSensorFE(ByVal SetFE As Double) As Double
        Dim Tol As Double = SetFE / 1000
        Dim Res As Double

        Select Case SetFE
            Case 1 - Tol To 1 + Tol
                Res = 1
            Case 9.9 - Tol To 9.9 + Tol
                Res = 1
            Case 10 - Tol To 10 + Tol
                Res = 10
            Case 14.5038 - Tol To 14.5038 + Tol
                Res = 1
            Case 20 - Tol To 20 + Tol
                Res = 20
            Case 100 - Tol To 100 + Tol
                Res = 10
            Case 145.038 - Tol To 145.038 + Tol
                Res = 10
            Case 200 - Tol To 200 + Tol
                Res = 20
            Case 290.075 - Tol To 290.075 + Tol
                Res = 20
            Case 1000 - Tol To 1000 + Tol
                Res = 10
            Case 2000 - Tol To 2000 + Tol
                Res = 20
            Case Else
                Res = 10
        End Select

        Return Res
    End Function
#End Region

#Region "Utilidades"
    ''' <summary>
    ''' Formats a number with a dot as the decimal separator. The value goes through Decimal and
    ''' CStr in the current culture, then commas become dots, so 1.5 shows as "1.5" even under a
    ''' comma culture. If CDec fails, the first assignment is skipped, the Replace on the
    ''' still-unset result fails and is skipped too, and the function returns Nothing instead of
    ''' raising.
    ''' </summary>
    Public Function MyStr(ByRef Data As Object) As String
        On Error Resume Next
        MyStr = CStr(CDec(Data))
        MyStr = MyStr.Replace(",", ".")
    End Function

    ''' <summary>
    ''' One byte step of a 16-bit reflected CRC with polynomial &amp;HA001. The byte is XORed into
    ''' the register, which then shifts right one bit eight times, XORing in &amp;HA001 whenever the
    ''' bit shifted out was 1. Callers seed CRC with &amp;HFFFF and feed bytes in order; the final
    ''' register is the checksum. GenerateZID and CheckZID pass a UInteger to this ByRef Integer, so
    ''' VB converts it into a temporary and copies it back after each call.
    ''' </summary>
    Public Sub CRCUpdate(ByRef CRC As Integer, ByVal b As Byte)
        CRC = CRC Xor b
        For i As Byte = 0 To 7
            Dim LowBit As Integer = CRC And 1
            If LowBit = 0 Then
                CRC = rightShift(CRC)
            Else
                CRC = rightShift(CRC) Xor &HA001
            End If
        Next
    End Sub

    ''' <summary>
    ''' Logical right shift confined to 16 bits. Bit 0 and everything above bit 15 are masked off
    ''' before halving, so &amp;H8001 becomes &amp;H4000. Any input yields a result within 0 to
    ''' &amp;H7FFF, which keeps CRCUpdate's register inside 16 bits.
    ''' </summary>
    Private Function rightShift(ByVal V As Integer) As Integer
        Dim Res As Integer = V And &HFFFE
        Res = Res \ 2
        Res = Res And &H7FFF
        Return Res
    End Function

    ''' <summary>
    ''' Returns the Field-th comma-separated item, counting from 1, without trimming. The first loop
    ''' moves past Field - 1 commas, and the second copies characters up to the next comma or the
    ''' end. For "12,ab,,7", field 2 is "ab", field 3 is "" and field 4 is "7". A field past the
    ''' last item gives "", and Field 0 behaves like 1.
    ''' </summary>
    Public Function GetFieldInString(ByRef Text As String, ByRef Field As Short) As String
        Dim FieldCnt As Short
        Dim Res As String = ""
        Dim Pos As Short
        Dim TextLen As Short = Len(Text)

        FieldCnt = 1
        Pos = 1
        While FieldCnt < Field And TextLen >= Pos
            If Mid(Text, Pos, 1) = "," Then
                FieldCnt += 1
            End If
            Pos += 1
        End While

        While Not (Mid(Text, Pos, 1) = ",") And TextLen >= Pos
            Res = Res + Mid(Text, Pos, 1)
            Pos += 1
        End While

        Return Res
    End Function

    ''' <summary>
    ''' Replaces every comma, not just a decimal one, so "1,234,5" becomes "1.234.5". The result is
    ''' the same as Text.Replace(",", "."), built character by character.
    ''' </summary>
    Public Function CommaToDot(ByRef Text As String) As String
        Dim Ch As String
        Dim Res As String = ""

        For i As Short = 1 To Len(Text)
            Ch = Mid(Text, i, 1)
            If Ch = "," Then
                Res = Res + "."
            Else
                Res = Res + Ch
            End If
        Next

        Return Res
    End Function

    ''' <summary>
    ''' Fills a flag selector with 33 entries. Index 0 is "TRUE" with value 0. Indexes 1 to 16 are
    ''' "F0 = TRUE" to "F15 = TRUE" with values 1 to 16, and indexes 17 to 32 are the FALSE forms
    ''' with those values plus NOT_FLAG_MASK. The Key text is displayed and the Value is what
    ''' SelectedValue returns.
    ''' </summary>
    Public Sub PopulateFlagCombo(ByVal Combo As ComboBox)
        Dim i As Integer
        Dim Items As New List(Of KeyValuePair(Of String, Integer))

        ' Binding an empty source first drops whatever list the combo was showing before the new
        ' one is attached.
        Combo.DataSource = New BindingSource(Nothing, "")

        Items.Add(New KeyValuePair(Of String, Integer)("TRUE", 0))
        For i = 1 To 16
            Items.Add(New KeyValuePair(Of String, Integer)("F" & CStr(i - 1) & " = TRUE", i))
        Next
        For i = 1 To 16
            ' SetFlagCombo and IsFlagComboNot treat any value of 128 or more as a FALSE entry.
            ' These values therefore line up with those two routines only while NOT_FLAG_MASK is
            ' 128.
            Items.Add(New KeyValuePair(Of String, Integer)("F" & CStr(i - 1) & " = FALSE", i + NOT_FLAG_MASK))
        Next

        Combo.DataSource = New BindingSource(Items, "")
        Combo.DisplayMember = "Key"
        Combo.ValueMember = "Value"
    End Sub

    ''' <summary>
    ''' Selects the entry for a stored flag value by index rather than through ValueMember. Values
    ''' below 128 are their own index, and higher ones map to 16 + (value - 128). Value 5 selects
    ''' index 5, "F4 = TRUE"; 131 selects 131 - 128 + 16 = 19, "F2 = FALSE". An index past the list
    ''' selects entry 0, "TRUE".
    ''' </summary>
    Public Sub SetFlagCombo(ByVal Combo As ComboBox, ByVal Value As Integer)
        Dim Index As Integer

        If Value < 128 Then
            Index = Value
        Else
            Index = Value - 128 + 16
        End If

        If Index < Combo.Items.Count Then
            Combo.SelectedIndex = Index
        Else
            Combo.SelectedIndex = 0
        End If
    End Sub

    ''' <summary>
    ''' True for the negated "= FALSE" encoding, meaning any value of 128 or more.
    ''' </summary>
    Public Function IsFlagComboNot(ByVal Value As Integer) As Boolean
        Dim Res As Boolean

        If Value < 128 Then
            Res = False
        Else
            Res = True
        End If

        Return Res
    End Function

    ''' <summary>
    ''' Turns a 32-bit identifier into a base-36 code that carries its own check value. The four low
    ''' bytes of ID, lowest first, run through CRCUpdate from &amp;HFFFF. The ID is then shifted up
    ''' 16 bits with the 16-bit CRC placed below it, and the number is encoded. For ID
    ''' &amp;H12345678 the bytes are &amp;H78, &amp;H56, &amp;H34, &amp;H12, and the number is
    ''' &amp;H12345678 followed by four CRC hex digits.
    ''' </summary>
    Public Function GenerateZID(ByVal ID As Long) As String
        Dim B0, B1, B2, B3 As Byte
        Dim ZIDNum As Long
        Dim CRC As UInteger = &HFFFF

        ' Each value is masked to 0–255 before the assignment, so it always fits in a Byte.
        B0 = ID And &HFF
        B1 = (ID >> 8) And &HFF
        B2 = (ID >> 16) And &HFF
        B3 = (ID >> 24) And &HFF

        Dim Res As String
        CRCUpdate(CRC, B0)
        CRCUpdate(CRC, B1)
        CRCUpdate(CRC, B2)
        CRCUpdate(CRC, B3)

        ' The CRC never exceeds 16 bits because rightShift masks the register, so shifting ID by
        ' 16 leaves exactly enough room below it.
        ZIDNum = (ID << 16) Or CRC
        Res = B36Encode(ZIDNum)

        ' Results of 6 or 7 characters are zero-padded to 8, and other lengths are returned as
        ' they are. Leading zeros add nothing to the value B36Decode computes, so the padding does
        ' not affect CheckZID.
        Select Case Res.Length
            Case 6
                Res = "00" + Res
            Case 7
                Res = "0" + Res
        End Select

        Return Res
    End Function

    ''' <summary>
    ''' Validates a code from GenerateZID by recomputing its check. The code is decoded to a number;
    ''' the low 16 bits are the stored CRC, and the next four bytes are the ID bytes in the same
    ''' low-to-high order GenerateZID hashed them. Padded and unpadded codes decode to the same
    ''' number, so both pass.
    ''' </summary>
    Public Function CheckZID(ByVal ZID As String) As Boolean
        On Error Resume Next
        Dim B0, B1, B2, B3 As Byte
        Dim CRC As UInteger = &HFFFF
        Dim ZIDCrc As UInteger
        Dim ZIDNum As Long = B36Decode(ZID)

        ' Bits 0–15 hold the CRC and bits 16–47 the ID, matching the layout GenerateZID builds
        ' with ID << 16 Or CRC.
        ZIDCrc = ZIDNum And &HFFFF
        B0 = (ZIDNum >> 16) And &HFF
        B1 = (ZIDNum >> 24) And &HFF
        B2 = (ZIDNum >> 32) And &HFF
        B3 = (ZIDNum >> 40) And &HFF

        CRCUpdate(CRC, B0)
        CRCUpdate(CRC, B1)
        CRCUpdate(CRC, B2)
        CRCUpdate(CRC, B3)

        ' Equal CRCs mean the ID bytes and the check agree; any other result falls through to
        ' False.
        If ZIDCrc = CRC Then
            CheckZID = True
            Exit Function
        End If

        CheckZID = False
    End Function

    ''' <summary>
    ''' Converts a number to base 36 using B36Chars. Digits come out least significant first and are
    ''' pushed onto a stack, whose ToArray returns them most significant first. For 71: 71 Mod 36 =
    ''' 35 gives "Z", then 1 gives "1", so the result is "1Z". Zero produces an empty string, since
    ''' the loop never runs.
    ''' </summary>
    Public Function B36Encode(ByVal arg As Long) As String
        Dim Chars() As Char = B36Chars.ToCharArray()
        Dim Result As New Stack(Of Char)

        While arg <> 0
            Result.Push(Chars(arg Mod 36))
            arg \= 36
        End While

        Return New String(Result.ToArray())
    End Function

    ''' <summary>
    ''' Inverse of B36Encode, case-insensitive. The text is upper-cased and read from its last
    ''' character, each digit weighted by 36 to the power of its position, so "1z" gives 35 + 1 * 36
    ''' = 71. An empty string gives 0.
    ''' </summary>
    Public Function B36Decode(ByVal arg As String) As Long
        Dim Pos As Integer
        Dim Res As Long
        Dim Reversed As IEnumerable(Of Char) = arg.ToUpper().Reverse()

        Res = 0
        Pos = 0
        For Each c As Char In Reversed
            Res += B36Chars.IndexOf(c) * CLng(Math.Pow(36, Pos))
            Pos += 1
        Next

        Return Res
    End Function

    ''' <summary>
    ''' Encrypts a text and returns it as Base64. The UTF-8 bytes are encrypted with TripleDES in
    ''' ECB mode, using the MD5 hash of the fixed Key string as the key. Equal inputs always give
    ''' equal outputs, because ECB uses no IV. The provider's default PKCS7 padding grows the output
    ''' in 8-byte blocks: 5 input bytes give 8 encrypted bytes and 12 Base64 characters, while 8
    ''' input bytes give 16 bytes and 24 characters.
    ''' </summary>
    Public Function EncryptUserPass(ByVal stringToEncrypt As String) As String
        Dim Input() As Byte
        Dim TripleDes As TripleDESCryptoServiceProvider
        Dim Res As String
        Dim Md5 As MD5CryptoServiceProvider
        Dim Key As String = "<USER_PASS_KEY>"

        TripleDes = New TripleDESCryptoServiceProvider
        Md5 = New MD5CryptoServiceProvider
        ' The MD5 hash is 16 bytes, which TripleDES accepts as a two-part key.
        TripleDes.Key = Md5.ComputeHash(System.Text.Encoding.UTF8.GetBytes(Key))
        TripleDes.Mode = CipherMode.ECB
        Input = System.Text.Encoding.UTF8.GetBytes(stringToEncrypt)
        Res = Convert.ToBase64String(TripleDes.CreateEncryptor().TransformFinalBlock(Input, 0, Input.Length))

        Return Res
    End Function
#End Region

#Region "Clase Dispositivo"
    ''' <summary>
    ''' Plain data holder for one device: identity and versions, connection and modem state, live
    ''' readings, and capability limits. The capability fields carry the same names
    ''' TargetDeviceChange writes on CurrentDevice, and the routines in this module read and write
    ''' such fields directly; the class itself has no behaviour.
    ''' </summary>
    Public Class Device
        Public ID As Short
        ''' <summary>
        ''' Read only by the NEMOS_N100_PLUS branch of TargetDeviceChange, compared against the SUB_
        ''' constants, so it must be set before that call.
        ''' </summary>
        Public subModel As Short
        Public ZID As String
        Public Name As String
        Public ModelName As String
        Public FirmwareString As String
        ''' <summary>
        ''' Version scaled by 100, as GenerateStickerFileForDevice reads it: 123 prints as 1.23.
        ''' </summary>
        Public FW_Ver As Short
        ''' <summary>
        ''' Printed as-is on the sticker, except for models whose sticker shows dashes instead.
        ''' </summary>
        Public PIC_Ver As Short
        Public Features As Integer
        Public Features2 As Integer
        Public Features3 As Integer
        Public HW_Features As Integer
        Public HW_Errors As Integer
        Public Serial As String
        Public ethIP As String
        Public ethMAC As String
        Public wifiIP As String
        Public wifiMAC As String
        Public wifiRSSI As Integer
        Public Busy As Boolean
        Public pendSMS As Boolean
        Public pendZenrilin As Boolean
        Public pendFTP As Boolean
        Public pendFWupdate As Boolean
        Public CurrentTask As Integer
        Public IMEI As String
        ''' <summary>
        ''' Matched by exact text against the Cases in GetGsmModelFeatures.
        ''' </summary>
        Public ModemModel As String
        ''' <summary>
        ''' Combination of RAT_MASK flags that GetGsmModelFeatures joins with Or.
        ''' </summary>
        Public RAT_Mask As Integer
        ''' <summary>
        ''' Band words are written only for modems supporting both LTE_NB and LTE_M1, three 32-bit
        ''' words per technology.
        ''' </summary>
        Public NB_Band1_32 As Integer
        Public NB_Band33_64 As Integer
        Public NB_Band65_96 As Integer
        Public M1_Band1_32 As Integer
        Public M1_Band33_64 As Integer
        Public M1_Band65_96 As Integer
        ''' <summary>
        ''' Set True by GetGsmModelFeatures only in the three branches that also write band words.
        ''' </summary>
        Public NetSetConfig As Boolean
        Public VBat As Single
        Public BatteryColor As Single
        Public ENPOF As Boolean
        Public RSSI As Short
        Public Oper As String
        Public GsmStatus As String
        Public GPRSStatus As String
        Public ZenrilinConnected As Boolean
        Public plcRun As Boolean
        Public GsmRat As String
        Public LogSize As Double
        Public LogUsed As Double
        ''' <summary>
        ''' Declared with upper bound 9, so it holds ten totals, indexes 0 to 9.
        ''' </summary>
        Public TotalCnt(9) As Double
        ''' <summary>
        ''' Nothing for a DateTime is DateTime.MinValue, so an unset clock reads as the first day of
        ''' year 1.
        ''' </summary>
        Public RTC As DateTime = Nothing
        Public TZ As Integer
        Public tzValid As Boolean
        ''' <summary>
        ''' Each Max and Supp pair is assigned together per model. Supp never exceeds Max in the
        ''' profiles but can be lower; for TCR200 math it is 8 against 4.
        ''' </summary>
        Public MaxAI As Short
        Public SuppAI As Short
        ''' <summary>
        ''' Set between 0 and 4 by the profiles and can differ from MaxAI: NEMOS_N200 has 4 analog
        ''' inputs with AnGroup 2, and NEMOS_N100 has 1 with AnGroup 0.
        ''' </summary>
        Public AnGroup As Short
        Public MaxDI As Short
        Public SuppDI As Short
        Public MaxFlow As Short
        Public SuppFlow As Short
        Public MaxMB As Short
        Public SuppMB As Short
        Public MaxOneW As Short
        Public SuppOneW As Short
        Public OutputNum As Short
        Public MaxMath As Short
        Public SuppMath As Short
        Public MaxMReg As Short
        Public MaxFlag As Short
        Public MaxExp As Short
        Public SuppExp As Short
        Public MaxPlcPage As Short
        Public SuppPlcPage As Short
        ''' <summary>
        ''' The profiles set it to 0, 2 or 4; among the sub-model overrides, only SUB_N102_PLUS sets
        ''' it non-zero.
        ''' </summary>
        Public voltageOutput As Short
        ''' <summary>
        ''' True for exactly the NEMOS_ profiles in TargetDeviceChange, all of which also have
        ''' MissedCallEn False.
        ''' </summary>
        Public BatteryPowered As Boolean
        Public MissedCallEn As Boolean
        ''' <summary>
        ''' Set True together with non-zero PLC page counts, where MaxPlcPage can exceed SuppPlcPage
        ''' (8 against 4).
        ''' </summary>
        Public MicroPLCEn As Boolean
        Public VarSampleRateSupport As Boolean
        Public MBGroupEn As Boolean
        Public PressTransientLogSupport As Boolean
        ''' <summary>
        ''' Channel index for pressure transients: 0 on NEMOS_N100, 2 on N100+, N200 and N200+, and
        ''' 0 on profiles without transient support.
        ''' </summary>
        Public PressTransientChannel As Short
        Public DigitalInternalPSens As Boolean
        Public EthernetSupport As Boolean
        Public WifiSupport As Boolean
        Public MBTCP_En As Boolean
        ''' <summary>
        ''' Inclusive channel bounds. TargetDeviceChange derives the high ends as MaxMB - 1 and
        ''' MaxExp - 1, so 128 channels span 0 to 127.
        ''' </summary>
        Public MODBUSLoCh As Short
        Public MODBUSHiCh As Short
        Public EXPLoCh As Short
        Public EXPHiCh As Short
        ''' <summary>
        ''' Conversion tables: MaxConvTbl is 0 or 2 in the profiles, and every profile sets
        ''' SuppConvTbl and SuppConvTblSize to 0.
        ''' </summary>
        Public MaxConvTbl As Short
        Public SuppConvTbl As Short
        Public MaxConvTblSize As Short
        Public SuppConvTblSize As Short
    End Class
#End Region

End Module
End Namespace
