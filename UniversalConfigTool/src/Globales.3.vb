Imports System.IO
Imports System.IO.Ports
Imports System.Threading


Namespace UniversalConfigTool
Partial Module Globales

#Region "Declaraciones de Datos"

    Public Const STRING_RAT_2G As String = "2G"
    Public Const STRING_RAT_3G As String = "3G"
    Public Const STRING_RAT_4G As String = "4G"
    Public Const STRING_RAT_NB As String = "NB-IoT"
    Public Const STRING_RAT_M1 As String = "Cat.M1"

    Public Enum Motivo As Integer
        EVENT_TIME = 0
        EVENT_HI_ALARM = 1
        EVENT_LO_ALARM = 2
        EVENT_NORMAL = 3
        EVENT_PIO_CHANGE = 4
        EVENT_ACTV = 5
        EVENT_DO_CHANGE = 6
        EVENT_MIN = 7
        EVENT_MAX = 8
        EVENT_USER = 9
        EVENT_TRANSIENT = 10 'Evento transitorio de presion
        EVENT_AVERAGE = 11
    End Enum

    Public Enum BatteryColor As Integer
        Verde = 0
        Naranja = 1
        Rojo = 2
        Vacio = 3
        Desconocido = 4
    End Enum

    ''' <summary>
    ''' Because TPHistor is a Structure, assigning one or reading it from an array gives a copy, and
    ''' changing a field of that copy leaves the original unchanged. Station starts as Nothing, not
    ''' as an empty string.
    ''' </summary>
    Public Structure TPHistor
        Public RegTime As Date
        Public Reason As Short
        Public Channel As Short
        Public Data As Double
        Public Station As String   'Sólo para Monitor
    End Structure

    'Tipos de envio de configuracion
    Public Enum ComOpt As Integer
        ''' <summary>
        ''' The numbers are set explicitly, so reordering the members does not change the value a
        ''' stored ComOpt stands for.
        ''' </summary>
        COM_LOCAL = 0
        COM_MODEM = 1
        COM_BLE = 2
        COM_ZENRILIN = 3
    End Enum

    Public Enum Sensitivity As Integer
        Disabled = 0
        Slow = 1
        Medium = 2
        Fast = 3
        Custom = 4
    End Enum

    ''' <summary>
    ''' This enum has the same name as the Integer fields called LogOpt in the channel classes
    ''' below. Inside those classes the bare name means the field, so the enum must be qualified
    ''' there to be reached.
    ''' </summary>
    Public Enum LogOpt As Integer
        INMEDIATO = 0
        PROMEDIO = 1
        MIN_MAX_PRO = 2
    End Enum

    ''' <summary>
    ''' These are bit flags, so several can be combined: GPRS_2G Or LTE_4G gives &amp;H11, and And
    ''' tests one bit. The enum has no Flags attribute, so ToString on that combination returns "17"
    ''' rather than member names.
    ''' </summary>
    Public Enum RAT_MASK
        GPRS_2G = &H1      'BITS MASK 
        LTE_NB = &H2
        LTE_M1 = &H4
        UMTS_3G = &H8
        LTE_4G = &H10               
    End Enum

    ''' <summary>
    ''' Unlike RAT_MASK, these are plain codes, not bits, and must not be combined with Or. NONE is
    ''' 255, the largest value a Byte can hold.
    ''' </summary>
    Public Enum RAT_SEL         'RAT SELECTION
        UMTS_3G = 1
        LTE_4G = 2
        LTE_M1 = 7
        LTE_NB = 8
        GPRS_2G = 9
        NONE = 255
    End Enum

    ''' <summary>
    ''' No values are given, so the members count up from 0 in order. Inserting or reordering a
    ''' member changes the number that TPGeneral.ComChannelPrio holds for an existing choice, and an
    ''' unset field reads as PRIO_GSM.
    ''' </summary>
    Public Enum ComChannelPrioType 'Seleccion de canal de comunicacion
        PRIO_GSM
        PRIO_LAN
        ONLY_GSM
        ONLY_LAN
    End Enum


    ''' <summary>
    ''' Each value is a whole mask constant, not a single bit. Regions can share bits (EUROPA and
    ''' ORIENTE_MEDIO both include &amp;H84), so test for equality with a named value rather than
    ''' testing one bit.
    ''' </summary>
    Public Enum GsmRegBandMask
        AUSTRALIA = &H8000004
        EUROPA = &H80084
        JAPON = &H60081
        KOREA = &H14
        ORIENTE_MEDIO = &H8000084
        CHINA = &H2000035
        USA = &H180A
        LATAM = &H8000016
    End Enum

    ''' <summary>
    ''' The values are fixed explicitly and are not ordered by width: MB64BIT is 6, after the two
    ''' MAG8000 kinds. A new type must take an unused number so that existing values keep their
    ''' meaning.
    ''' </summary>
    Public Enum MBType As Integer
        MB16BIT = 0
        MB32BIT = 1
        MBFLOAT = 2
        MBDOUBLE = 3
        MBMAG8000_TOTAL = 4
        MBMAG8000_DATE = 5
        MB64BIT = 6
    End Enum

#End Region

    'Mapeo de pantallas secundarias
    Public formulario_Aut_Voz As Aut_Voz
    ''' <summary>
    ''' These form references are declared without New, so each one is Nothing until some other code
    ''' assigns an instance. Reading a member through one before that throws NullReferenceException.
    ''' </summary>
    Public formulario_Avanzada As Avanzada
    Public formulario_Caudal As Caudal
    Public formulario_CTimer As CTimer
    Public formulario_LTimer As LTimer
    Public formulario_MTimer As MTimer
    Public formulario_WTimer As WTimer
    Public formulario_E_Analog As E_Analog
    Public formulario_E_Digital As E_Digital
    Public formulario_E_Math As E_Math
    Public formulario_E_MODBUS As E_MODBUS
    Public formulario_E_Modular As E_Modular
    Public formulario_E_OneWire As E_OneWire
    Public formulario_Flags As Flags
    Public fGeneral As General

    Public fMacros As Macros
    Public fMicroPLC As MicroPLC
    Public fFirm As Firm
    Public fLog As Log
    Public fPub_Sub As Pub_Sub
    Public fJunoMP As JunoMP
    Public fHidroLine As HidroLine
    Public fTerminal As Terminal
    Public fT_Real As T_Real


    'Pantallas Principales
    Public fPrincipal As Principal
    ''' <summary>
    ''' The same applies here: every reference below stays Nothing until some code assigns it.
    ''' </summary>
    Public fComms As Comms

    Public fActEdit As ActEdit
    Public fConfReview As ConfReview

    Public fBT_Debug As BT_Debug
    Public fSetTotal As SetTotal
    Public fPinUnlock As PinUnlock
    Public fSetPass As SetPass
    Public fExpSetTotal As ExpSetTotal
    Public fLang As Lang
    Public fPWForm As PWForm
    Public fRegister As Register
    Public fTableWiz As TableWiz
    Public fTableWizDordera As TableWizDordera
    Public fLevelWizard As LevelWizard
    Public fCalWizard As CalWizard
    Public fMonitor As Monitor
    Public fNameWizard As NameWizard
    Public fResUsePieChart As ResUsePieChart
    Public fInfoV9 As InfoV9
    Public fPressCal As PressCal
    Public fTimeZoneSet As TimeZoneSet
    Public fGsmNetSet As GsmNetSet

    '--------------------------
    Public bt As BLE

    'Diccionario para conversión de canales


    Public diccionario_canalesGU As Dictionary(Of String, String)

    ''' <summary>
    ''' Objects declared As New are created when the module's fields are first initialized. Unlike
    ''' the form references above, they are never Nothing unless reassigned.
    ''' </summary>
    Public CurrentDevice As New Device
    Public ResourceUse As New TPResourceUse

    'Cada Página de configuración general 
    Public AnalogConf(0 To MAX_ANALOG_NUM) As TPConfAnalog
    ''' <summary>
    ''' A 0 To N array has N+1 slots, and each slot of a class-typed array starts as Nothing.
    ''' inicializar_estructuras_globales fills the slots, so it must run before any page reads a
    ''' field such as MathConf(i).Nombre.
    ''' </summary>
    Public MathConf(0 To MAX_MATH_NUM) As TPConfMath

    ''' <summary>
    ''' This array has five slots beyond MAX_CAUDAL_CONF. If MAX_CAUDAL_CONF were 10, the indices
    ''' would run from 0 to 15, which is 16 slots.
    ''' </summary>
    Public CaudalConf(0 To MAX_CAUDAL_CONF + 5) As TPConfCaudal
    Public DigitalConf(0 To MAX_DIGITAL_NUM) As TPConfDigital
    ''' <summary>
    ''' The upper bound is a product and is inclusive. If MAX_FLAG_CONF were 2, the top index would
    ''' be 32 and the array would hold 33 slots.
    ''' </summary>
    Public FlagConf(0 To MAX_FLAG_CONF * 16) As TPConfFlag
    Public MODBUSConf(0 To MAX_MODBUS_NUM * MAX_MODBUS_CONF) As TPConfMODBUS

    ''' <summary>
    ''' As with FlagConf, the product is the top index, so the array holds one more slot than
    ''' MAX_ONEW_CONF * 4.
    ''' </summary>
    Public OneWireConf(0 To MAX_ONEW_CONF * 4) As TPConfOneWire

    Public CTimerConf(0 To MAX_CTIMER_NUM) As TPCyclicTimer
    Public WTimerConf(0 To MAX_WTIMER_NUM) As TPWeekTimer
    Public MTimerConf(0 To MAX_MTIMER_NUM) As TPMonthTimer
    Public LTimerConf(0 To MAX_LTIMER_NUM) As TPLongTimer

    ''' <summary>
    ''' GeneralConf exists as soon as the module initializes, so its field initializers, such as
    ''' MODBUSBaud = 9600, are already in place before any page reads it.
    ''' </summary>
    Public GeneralConf As New TPGeneral
    Public AdvConf As New TPAdvanced

    Public GruposConf(0 To MAX_GRUPOS) As TPGrupos
    Public MBGruposConf(0 To MAX_MBGRUPOS) As TPGrupos
    Public MacrosConf As New TPMacros
    Public ScriptConf As New TPScript
    Public ConvTableConf As New TPConfTblConv
    ''' <summary>
    ''' PowerUpMacro starts at -1, a value that no 0-based index takes. WakeUpMacro starts the same
    ''' way.
    ''' </summary>
    Public PowerUpMacro As Integer = -1
    Public WakeUpMacro As Integer = -1 'Variable reutilizada para módulo Nemos

    Public DQAConf As New TPDQA
    Public AuxConf(0 To MAX_AUX_NUM) As TPConfAux
    Public ConfAutVoz As New TPConfAutVoz
    Public ModulosConf(0 To MAX_MODUL_NUM * MAX_MODUL_CONF) As TPConfModulos
    Public PubSubConf As New TPPubSubConf

    Public RealTime As New TPRealTime

    Public GPRSConf As New TPGPRS
    Public LANConf As New TLAN

    Public CurrentInifile As New IniFile
    ''' <summary>
    ''' Actions(MAX_ACTION) has indices 0 to MAX_ACTION. That is the same length AllocConfArrays
    ''' gives each timer's Act array when called with MAX_ACTION + 1.
    ''' </summary>
    Public Actions(MAX_ACTION) As Short
    Public CurrentZenrilinSession As New ZenrilinSession

    Public DataSyncFlag As Boolean = False


    ''' <summary>
    ''' The method replaces every slot of each global configuration array with a new object whose
    ''' constructor allocates its own arrays. Calling it again discards all loaded or edited values,
    ''' because references kept elsewhere still point to the old objects.
    ''' </summary>
    Public Sub inicializar_estructuras_globales() 'Job of nobody ;-)

        ' Each loop's upper bound repeats the bound from that array's declaration. If the two
        ' differ, the loop either leaves a slot as Nothing or indexes past the end of the array.
        For i = 0 To MAX_ANALOG_NUM
            AnalogConf(i) = New TPConfAnalog
        Next

        For i = 0 To MAX_MATH_NUM
            MathConf(i) = New TPConfMath
        Next

        For i = 0 To MAX_CAUDAL_CONF + 5
            CaudalConf(i) = New TPConfCaudal
        Next

        For i = 0 To MAX_DIGITAL_NUM
            DigitalConf(i) = New TPConfDigital
        Next

        For i = 0 To MAX_FLAG_CONF * 16
            FlagConf(i) = New TPConfFlag
        Next

        For i = 0 To MAX_MODBUS_NUM * MAX_MODBUS_CONF
            MODBUSConf(i) = New TPConfMODBUS
        Next

        For i = 0 To MAX_ONEW_CONF * 4
            OneWireConf(i) = New TPConfOneWire
        Next

        For i = 0 To MAX_CTIMER_NUM
            CTimerConf(i) = New TPCyclicTimer
        Next

        For i = 0 To MAX_WTIMER_NUM
            WTimerConf(i) = New TPWeekTimer
        Next

        For i = 0 To MAX_MTIMER_NUM
            MTimerConf(i) = New TPMonthTimer
        Next

        For i = 0 To MAX_LTIMER_NUM
            LTimerConf(i) = New TPLongTimer
        Next

        For i = 0 To MAX_GRUPOS
            GruposConf(i) = New TPGrupos
        Next

        For i = 0 To MAX_GRUPOS
            MBGruposConf(i) = New TPGrupos
        Next

        For i = 0 To MAX_AUX_NUM
            AuxConf(i) = New TPConfAux
        Next

        For i = 0 To MAX_MODUL_NUM * MAX_MODUL_CONF
            ModulosConf(i) = New TPConfModulos
        Next

    End Sub
#Region "Clase Real Time"
    ''' <summary>
    ''' The arrays here run in parallel: for one channel index, AnalogIn holds the text, AnalogInVal
    ''' the number, and AnalogName and AnalogUnit the labels. The same pattern holds for the
    ''' OneWire, Math and Module groups.
    ''' </summary>
    Public Class TPRealTime
        Public DigitalIn As Short
        Public DigitalOut As Short
        Public Flag As Integer
        Public boostVoltage As Double
        ''' <summary>
        ''' The analog readings are sized by MAX_AUX_NUM, not MAX_ANALOG_NUM, so an analog index
        ''' above MAX_AUX_NUM does not fit.
        ''' </summary>
        Public voltageOutput(0 To MAX_AUX_NUM) As Double
        Public AnalogIn(0 To MAX_AUX_NUM) As String
        Public AnalogInVal(0 To MAX_AUX_NUM) As Single
        Public AnalogName(0 To MAX_AUX_NUM) As String
        Public AnalogUnit(0 To MAX_AUX_NUM) As String
        Public AuxIn(0 To MAX_AUX_NUM) As Single
        ''' <summary>
        ''' These arrays have MAX_MODBUS_NUM + 1 slots. MODBUSConf, by contrast, is sized by
        ''' MAX_MODBUS_NUM * MAX_MODBUS_CONF, so the two cannot share one index.
        ''' </summary>
        Public MODBUSIn(0 To MAX_MODBUS_NUM) As String
        Public MODBUSName(0 To MAX_MODBUS_NUM) As String
        Public MODBUSUnit(0 To MAX_MODBUS_NUM) As String

        Public OneWireIn(0 To MAX_ONEW_NUM) As String
        Public OneWireInVal(0 To MAX_ONEW_NUM) As Single
        Public OneWireName(0 To MAX_ONEW_NUM) As String
        Public OneWireUnit(0 To MAX_ONEW_NUM) As String

        Public DIG_CNT(0 To MAX_DIGITAL_NUM) As Double
        Public DIG_FLOW(0 To MAX_DIGITAL_NUM) As Single
        Public DIGName(0 To MAX_DIGITAL_NUM) As String
        Public FlowName(0 To MAX_DIGITAL_NUM) As String
        Public FlowUnit(0 To MAX_DIGITAL_NUM) As String
        Public TotalName(0 To MAX_DIGITAL_NUM) As String
        Public MathIn(0 To MAX_MATH_NUM) As Single
        Public MathName(0 To MAX_MATH_NUM) As String
        Public MathUnit(0 To MAX_MATH_NUM) As String
        Public MReg(0 To MAX_MATH_NUM) As String

        Public ModuleIn(0 To MAX_MODUL_NUM) As String
        Public ModuleName(0 To MAX_MODUL_NUM) As String
        Public ModuleUnit(0 To MAX_MODUL_NUM) As String

        Public VBat As Single
        Public RSSI As Short
        ''' <summary>
        ''' MonVar and MovData each hold 33 entries, indices 0 to 32.
        ''' </summary>
        Public MonVar(0 To 32) As String
        Public MovData(0 To 32) As String
        Public MonWrite As String
        Public MonWriteResult As String
        ''' <summary>
        ''' The constructor is empty, but the array initializers above still run on every New, so
        ''' each array exists from the start and its strings are Nothing.
        ''' </summary>
        Public Sub New()
        End Sub
    End Class
#End Region

    ''' <summary>
    ''' TPLongTimer does not call AllocConfArrays. Its Act array is fixed at 9 entries (0 to 8)
    ''' whatever MAX_ACTION is, and Period is a Short here, where TPCyclicTimer uses a Single.
    ''' </summary>
    Public Class TPLongTimer
        Public HabilTimer As Boolean
        Public [Period] As Short
        Public Act(8) As Short
    End Class

#Region "Clase General"
    Public Class TPGeneral 'Clase General, asociada a fichero reset.txt
        Public Nombre As String
        Public ZID As String
        Public CSM As String
        Public ReenvTime As Integer
        Public ReenvNum As Short
        Public PTLF As String
        Public RestText As String
        Public TZ As Single
        Public Latitude As Double
        Public Longitude As Double


        ''' <summary>
        ''' Telefonos, Prioridades, Privilegios and MaskMode are parallel arrays, one slot per phone
        ''' entry, with indices 0 to MAX_TEL_NUM.
        ''' </summary>
        Public Telefonos(MAX_TEL_NUM) As String 'Temporalmente 6
        Public Prioridades(MAX_TEL_NUM) As Short 'Ídem
        Public Privilegios(MAX_TEL_NUM) As Short 'Ídem
        Public MaskMode(MAX_TEL_NUM) As Short   '0=Ninguno, 1=Digital, 2=Caudal, 3=Contador, 4=Analógico , 5=Digital de salida, 6=Pt100-Sonda de temperatura
        ''' <summary>
        ''' This is a 2-D array: its first index is the phone entry and its second runs from 0 to
        ''' MAX_MASK_SIZE, so each phone has its own row of masks.
        ''' </summary>
        Public Mascaras(MAX_TEL_NUM, MAX_MASK_SIZE) As Short   'Bitmask para módulos conectados

        'Variables de Comunicacion MODBUS 
        Public MODBUSBaud As Integer = 9600
        ''' <summary>
        ''' The serial defaults applied at New are 9600 baud, parity 0, one stop bit, master mode
        ''' and slave address 1. MODBUSTimeout has no initializer and starts at 0.
        ''' </summary>
        Public MODBUSParity As Short = 0
        Public MODBUSStopBits As Short = 1
        Public MODBUSMaster As Boolean = True
        Public MODBUSSlaveAddress As Short = 1
        Public MODBUSTimeout As Short

        ''' <summary>
        ''' mbtcpServName and mbtcpServIP are parallel arrays indexed 0 to MAX_MBTCP_SERVER, and the
        ''' same index pairs a name with its address.
        ''' </summary>
        Public mbtcpServName(MAX_MBTCP_SERVER) As String
        Public mbtcpServIP(MAX_MBTCP_SERVER) As String
        Public mbtcpSrvMode As Integer
        Public SampleRate As Short
        Public OutputDevice As String
        Public DIAF As Integer
        Public ENPOF As Boolean
        Public Bidir0 As Boolean
        Public Bidir2 As Boolean            'Configuracion para  flujo bidireccional Salida 2 
        ''' <summary>
        ''' RAT has exactly four slots, 0 to 3, so a fifth priority entry has no place to go.
        ''' </summary>
        Public RAT(0 To 3) As Integer       'Prioridad tecnología: Solo 4 parámetros posibles
        Public SVCDomain As Integer
        ''' <summary>
        ''' These are signed Integer masks, so a mask with bit 31 set reads as a negative number.
        ''' Compare bits with And, not magnitudes.
        ''' </summary>
        Public NB_Band1_32 As Integer
        Public NB_Band33_64 As Integer
        Public NB_Band65_96 As Integer
        Public M1_Band1_32 As Integer
        Public M1_Band33_64 As Integer
        Public M1_Band65_96 As Integer
        Public ComChannelPrio As ComChannelPrioType
        Public HandoverDelay As Integer
    End Class

#End Region

#Region "CLASE AVANZADO"
    ''' <summary>
    ''' The DST fields come in summer and winter sets, each made of week, day, month and hour as
    ''' Short values.
    ''' </summary>
    Public Class TPAdvanced
        Public ACKByDTMF As Boolean
        Public RetriesWhenNoAnswer As Short
        Public DelayOnSMSTx As Boolean
        Public MaxSMSDay As Short

        Public MODBUS_EXP_Split As Short    'Variable que permite dividir el espacio modbus o expasion por dispositivo 
        Public ComPol As Short
        Public PTAONT As Short
        Public ntpServer As String
        Public DSTDisabled As Boolean

        Public DSTSummerWeek As Short
        Public DSTSummerDay As Short
        Public DSTSummerMonth As Short
        Public DSTSummerHour As Short
        Public DSTWinterWeek As Short
        Public DSTWinterDay As Short
        Public DSTWinterMonth As Short
        Public DSTWinterHour As Short
    End Class

#End Region

#Region "Clase Grupos Salida"
    Public Class TPGrupos
        Public Salida As Short
        Public Voltaje As Short
        Public Tiempo As Single

    End Class

#End Region

#Region "Clase GPRS"
    ''' <summary>
    ''' The APN, server and FTP settings sit together in one object. Its strings start as Nothing,
    ''' not as an empty string, until they are loaded or cleared.
    ''' </summary>
    Public Class TPGPRS
        Public APNServer As String
        Public APNPassword As String
        Public APNUserName As String
        Public APNRetries As Short
        Public APNRetryTime As Short
        Public APNConTimeOut As Short
        Public APNAlwaysCon As Boolean
        Public GPRSEnabled As Boolean
        Public TLSEnabled As Boolean
        Public ServerIP As String
        Public ServerPort As Integer
        Public ServerTimeOut As Short
        Public FTP_IP As String
        ''' <summary>
        ''' FTP_Port starts at 21, the standard FTP control port, so a configuration that never sets
        ''' it keeps that value.
        ''' </summary>
        Public FTP_Port As Integer = 21         '2.25D Añadido
        Public FTP_Path As String
        Public FTP_User As String
        Public FTP_Pass As String
        Public FTPS_En As Boolean               '3.56A Añadido
        Public FTP_Retries As Short
        Public FTP_RetryTime As Short
    End Class

    'RED y WIFI
    Public Class TLAN
        ''' <summary>
        ''' DHCP and AutoDNS start as True and WifiOn as False. The addresses are UInteger, which
        ''' holds one 32-bit IPv4 value each.
        ''' </summary>
        Public DHCP As Boolean = True
        Public IP As UInteger
        Public NetMask As UInteger
        Public Gateway As UInteger

        Public AutoDNS As Boolean = True
        Public DNS1 As UInteger
        Public DNS2 As UInteger

        Public WifiOn As Boolean = False
        Public SSID As String
        Public Pass As String


    End Class

#End Region

#Region "CLASE MACROS"
    Public Class TPMacros
        ''' <summary>
        ''' Text(56) has 57 entries, indices 0 to 56.
        ''' </summary>
        Public Text(56) As String
        Public Index As Short
    End Class

#End Region


#Region "CLASE SCRIPT"

    Public Class TPScript
        Public Ver As Integer
        Public Page(MAX_SUBS) As String
    End Class
#End Region

#Region "CLASE CONVERSION ANALÓGICO"

    Public Class TPConfTblConv
        ''' <summary>
        ''' Raw and Conv are parallel 2-D tables with the same bounds: [table, point] in Raw pairs
        ''' with the same cell in Conv. Both store text, so any arithmetic must parse the values
        ''' first.
        ''' </summary>
        Public Raw(MAX_TBL_NUM, MAX_TBL_SIZE) As String
        Public Conv(MAX_TBL_NUM, MAX_TBL_SIZE) As String
    End Class

#End Region

#Region "DQA Configuration Class" 'Contiene la configuración local, es decir, la que se guarda en modulos o dqa.txt para cargar el lector
    Public Class TPDQA
        Public OffTime As Short
        Public SampleRate As Short
        Public Aux1Ratio As Single
    End Class

#End Region

#Region "CLASE AUTOMATICO VOZ"
    Public Class TPConfAutVoz
        ''' <summary>
        ''' PhoneList has MAX_AUT_VOZ + 1 entries.
        ''' </summary>
        Public PhoneList(MAX_AUT_VOZ) As String
        Public Macro As Short
        Public SendAck As Boolean
        Public Size As Short
        Public CRC As Integer
    End Class
#End Region

#Region "Clase PubSub"
    Public Class TPPubSubConf
        'Globales de configuración
        Public PubPolicy As Integer

        Public PubPassword As String
        ''' <summary>
        ''' SubEnabled, SubChannel, SubZID and OnLineFlagEn are parallel arrays, and one index
        ''' describes one subscription across all four.
        ''' </summary>
        Public SubEnabled(MAX_SUBS) As Boolean
        Public SubPassword As String
        Public SubChannel(MAX_SUBS) As Integer
        Public SubZID(MAX_SUBS) As String
        Public OnLineFlagEn(MAX_SUBS) As Boolean

    End Class
#End Region

#Region "Clase Resource Usage"
    Public Class TPResourceUse
        'Power consumption
        Public TotalPower As Double
        Public CommsPower As Double
        Public PresTranPower As Double
        Public AnalogPower As Double
        Public OWPower As Double
        Public MODBUSPower As Double
        Public AlarmPower As Double
        Public OtherPower As Double
        'Data usage
        Public TotalData As Double
        Public ZenrilinData As Double
        Public LogData As Double
        Public LogRecords As Integer
        Public AlarmData As Double
        Public BattLife1 As Integer
        Public BattLife2 As Integer
        Public Sub New()

        End Sub
        ''' <summary>
        ''' Clear zeroes every power and data part and both battery-life values.
        ''' </summary>
        Public Sub Clear()
            TotalPower = 0
            CommsPower = 0
            PresTranPower = 0
            AnalogPower = 0
            OWPower = 0
            MODBUSPower = 0
            AlarmPower = 0
            OtherPower = 0
            ZenrilinData = 0
            LogData = 0
            LogRecords = 0
            AlarmData = 0
            BattLife1 = 0
            BattLife2 = 0
        End Sub
        ''' <summary>
        ''' The total is a sum of stored parts, not a running value, so it must be called again
        ''' after any part changes. For example, Comms 2.0 plus Analog 0.5 gives 2.5.
        ''' </summary>
        Public Sub SolveTotalPower()
            TotalPower = CommsPower + PresTranPower + AnalogPower + OWPower + MODBUSPower + AlarmPower + OtherPower
        End Sub
        Public Sub SolveTotalData()
            ' The sum is divided by 1,048,576 (1024 ^ 2). For example, parts adding up to
            ' 2,097,152 give a TotalData of 2.
            TotalData = (ZenrilinData + LogData + AlarmData) / 1024 ^ 2
        End Sub
        ''' <summary>
        ''' This scales six power parts by Coef in place. TotalPower is not touched, so
        ''' SolveTotalPower must run afterwards to see the result.
        ''' </summary>
        Public Sub MultiplyPower(Coef As Double)
            CommsPower *= Coef
            PresTranPower *= Coef
            AnalogPower *= Coef
            OWPower *= Coef
            MODBUSPower *= Coef
            OtherPower *= Coef
        End Sub
        Public Sub MultiplyData(Coef As Double)
            ZenrilinData *= Coef
            ' LogRecords is an Integer, so the Double product is converted back with
            ' round-half-to-even. For example, 5 * 0.5 = 2.5 becomes 2, and a product too large
            ' for an Integer throws OverflowException.
            LogRecords *= Coef
        End Sub


        ''' <summary>
        ''' The operator builds a new object and leaves both operands unchanged. TotalPower,
        ''' TotalData, BattLife1 and BattLife2 are not summed and stay 0 in the result, so call the
        ''' Solve methods on it. A Nothing operand throws NullReferenceException.
        ''' </summary>
        Public Overloads Shared Operator +(ByVal Op1 As TPResourceUse, ByVal Op2 As TPResourceUse) As TPResourceUse
            Dim Res As New TPResourceUse
            Res.CommsPower = Op1.CommsPower + Op2.CommsPower
            Res.PresTranPower = Op1.PresTranPower + Op2.PresTranPower
            Res.AnalogPower = Op1.AnalogPower + Op2.AnalogPower
            Res.OWPower = Op1.OWPower + Op2.OWPower
            Res.MODBUSPower = Op1.MODBUSPower + Op2.MODBUSPower
            Res.AlarmPower = Op1.AlarmPower + Op2.AlarmPower
            Res.OtherPower = Op1.OtherPower + Op2.OtherPower
            Res.ZenrilinData = Op1.ZenrilinData + Op2.ZenrilinData
            Res.LogData = Op1.LogData + Op2.LogData
            Res.LogRecords = Op1.LogRecords + Op2.LogRecords
            Res.AlarmData = Op1.AlarmData + Op2.AlarmData
            Return Res
        End Operator



    End Class
    Public Class ZenrilinSession
        Public URL As String
        Public StationName As String
        Public User As String
        Public Pass As String
        Public File As String
    End Class
#End Region

    ''' <summary>
    ''' Allocates the array fields of a configuration class: Count entries each (setups, or the
    ''' actions of a timer), and for the action tables (,) Count setups by actions 0..MAX_ACTION.
    ''' Flag, MODBUS, Math and expansion pages keep four setups too (Config0..3; E_Modular.4 reads 0..3).
    ''' </summary>
    Friend Sub AllocConfArrays(ByVal Conf As Object, ByVal Count As Integer)
        ' GetFields() returns the public fields, so private fields and properties are skipped.
        ' Only array-typed fields are replaced, and scalar fields keep their current values.
        For Each f As Reflection.FieldInfo In Conf.GetType().GetFields()
            If f.FieldType.IsArray Then
                If f.FieldType.GetArrayRank() = 2 Then
                    ' A 2-D field becomes Count rows by MAX_ACTION + 1 columns. With Count 4 and
                    ' MAX_ACTION hypothetically 7, that is a 4 by 8 array.
                    f.SetValue(Conf, Array.CreateInstance(f.FieldType.GetElementType(), Count, MAX_ACTION + 1))
                Else
                    ' Array.CreateInstance takes a length, not an upper bound, so the indices run
                    ' from 0 to Count - 1. This differs from Dim a(Count), which holds Count + 1
                    ' entries.
                    f.SetValue(Conf, Array.CreateInstance(f.FieldType.GetElementType(), Count))
                End If
            End If
        Next
    End Sub

    ''' <summary>
    ''' Puts every field of a configuration object back to its default, as the pages' Clear() want
    ''' it: texts "", flags False, numbers 0 and times 00:00 (today), in its arrays too.
    ''' </summary>
    Friend Sub ClearConf(ByVal Conf As Object)
        ' A Nothing object is ignored rather than raising an error.
        If Conf Is Nothing Then Return
        For Each f As Reflection.FieldInfo In Conf.GetType().GetFields()
            If f.FieldType.IsArray Then
                Dim a As Array = CType(f.GetValue(Conf), Array)
                ' An array field that was never allocated is skipped and stays Nothing.
                If a Is Nothing Then Continue For
                ' Array.Clear sets numbers to 0 and Booleans to False, strings to Nothing and
                ' dates to Date.MinValue. The loop below replaces the last two.
                Array.Clear(a, 0, a.Length)
                ' Only 1-D arrays whose element type is not primitive, such as String or Date, get
                ' the per-element defaults. 2-D action tables of Short stay zeroed by the Clear
                ' above.
                If a.Rank = 1 AndAlso Not f.FieldType.GetElementType().IsPrimitive Then
                    For i As Integer = 0 To a.Length - 1
                        a.SetValue(ConfDefault(f.FieldType.GetElementType()), i)
                    Next
                End If
            Else
                ' Field initializers are not rerun here, so a field declared with a starting
                ' value, such as MODBUSBaud = 9600, becomes 0 or False instead.
                f.SetValue(Conf, ConfDefault(f.FieldType))
            End If
        Next
    End Sub

    ''' <summary>
    ''' String and Date get special values. Any other type goes through Activator.CreateInstance,
    ''' which gives 0 for numbers and enums, False for Booleans, and calls the parameterless
    ''' constructor for a class.
    ''' </summary>
    Private Function ConfDefault(ByVal t As Type) As Object
        If t Is GetType(String) Then Return ""
        If t Is GetType(Date) Then Return Today
        Return Activator.CreateInstance(t)
    End Function

#Region "Clases de configuracion de canales"
    ''' <summary>
    ''' The constructor allocates every array field with MAX_ANALOG_CONF setups. Until ClearConf
    ''' runs, the Date arrays hold Date.MinValue and the String arrays hold Nothing.
    ''' </summary>
    Public Class TPConfAnalog
        Public Nombre As String
        Public Unidad As String
        Public Interfaz As Short
        Public IE As Single
        Public FE As Single
        Public EqIE As Single
        Public EqFE As Single
        Public Grupo As Short
        Public LogOpt As Integer
        Public TransientSensitivity As Integer
        Public HabilAlarma() As Boolean
        Public HabilRest() As Boolean
        Public HabilRenv() As Boolean
        Public HabilSMS() As Boolean
        Public HabilCall() As Boolean
        Public HabilGPRS() As Boolean
        Public TextoAlarma() As String
        Public Minimo() As Single
        Public Maximo() As Single
        Public Histeresis() As Single
        Public Persistencia() As Single
        Public Siempre() As Boolean
        Public StartTime() As Date
        Public StopTime() As Date
        Public Week() As Byte
        Public Eq() As Short
        Public ActHi(,) As Short
        Public ActLo(,) As Short
        Public ActNo(,) As Short
        Public Sub New()
            AllocConfArrays(Me, MAX_ANALOG_CONF)
        End Sub
    End Class

    Public Class TPConfAux
        Public Nombre As String
        Public Unidad As String
        Public Interfaz As Short
        Public IE As Single
        Public FE As Single
        Public EqIE As Single
        Public EqFE As Single
        Public HabilAlarma() As Boolean
        Public HabilRest() As Boolean
        Public HabilRenv() As Boolean
        Public HabilSMS() As Boolean
        Public HabilCall() As Boolean
        Public HabilGPRS() As Boolean
        Public TextoAlarma() As String
        Public Minimo() As Single
        Public Maximo() As Single
        Public Histeresis() As Single
        Public Persistencia() As Single
        Public Siempre() As Boolean
        Public StartTime() As Date
        Public StopTime() As Date
        Public Week() As Byte
        Public Eq() As Short
        Public ActHi(,) As Short
        Public ActLo(,) As Short
        Public ActNo(,) As Short
        Public Sub New()
            AllocConfArrays(Me, MAX_AUX_CONF)
        End Sub
    End Class

    Public Class TPConfCaudal
        Public Nombre As String
        Public Unidad As String
        Public Interfaz As Short
        Public Ratio As Single
        Public TimeBase As Short
        Public TotalNombre As String
        Public TotalRatio As Single
        Public PulseWeight As Short
        Public HabilAlarma() As Boolean
        Public HabilRest() As Boolean
        Public HabilRenv() As Boolean
        Public HabilSMS() As Boolean
        Public HabilCall() As Boolean
        Public HabilGPRS() As Boolean
        Public TextoAlarma() As String
        Public Minimo() As Single
        Public Maximo() As Single
        Public Histeresis() As Single
        Public Persistencia() As Single
        Public Siempre() As Boolean
        Public StartTime() As Date
        Public StopTime() As Date
        Public Week() As Byte
        Public Eq() As Short
        Public ActHi(,) As Short
        Public ActLo(,) As Short
        Public ActNo(,) As Short
        Public Sub New()
            AllocConfArrays(Me, MAX_CAUDAL_CONF)
        End Sub
    End Class

    ''' <summary>
    ''' TPConfDigital has ActHi and ActLo but no ActNo, so its action tables cover only two states.
    ''' </summary>
    Public Class TPConfDigital
        Public Nombre As String
        Public NC As Boolean
        Public HabilAlarma() As Boolean
        Public HabilRest() As Boolean
        Public HabilRenv() As Boolean
        Public HabilSMS() As Boolean
        Public HabilCall() As Boolean
        Public HabilGPRS() As Boolean
        Public TextoAlarma() As String
        Public Persist() As Single
        Public Rearm() As Single
        Public Siempre() As Boolean
        Public StartTime() As Date
        Public StopTime() As Date
        Public Week() As Byte
        Public Eq() As Short
        Public ActHi(,) As Short
        Public ActLo(,) As Short
        Public Sub New()
            AllocConfArrays(Me, MAX_DIGITAL_CONF)
        End Sub
    End Class

    ''' <summary>
    ''' TPConfFlag, TPConfMODBUS, TPConfMath and TPConfModulos pass a literal 4 rather than a MAX_
    ''' constant, so changing their setup count means editing each constructor.
    ''' </summary>
    Public Class TPConfFlag
        Public Nombre As String
        Public HabilAlarma() As Boolean
        Public HabilRest() As Boolean
        Public HabilRenv() As Boolean
        Public HabilSMS() As Boolean
        Public HabilCall() As Boolean
        Public HabilGPRS() As Boolean
        Public TextoAlarma() As String
        Public Persist() As Single
        Public Rearm() As Single
        Public Siempre() As Boolean
        Public StartTime() As Date
        Public StopTime() As Date
        Public Week() As Byte
        Public ActHi(,) As Short
        Public ActLo(,) As Short
        Public Sub New()
            AllocConfArrays(Me, 4)
        End Sub
    End Class

    Public Class TPConfMODBUS
        Public Disabled As Boolean
        Public TCP_RTU As Boolean
        Public Server As Boolean
        Public Nombre As String
        Public Unidad As String
        Public Grupo As Short
        Public AnalogMode As Boolean
        Public mbtcpServerName As String
        Public SlaveAddres As Short
        Public RegAddres As Integer
        Public [Type] As Short
        Public Unsigned As Boolean
        Public LittleEndian As Boolean
        Public Multiplier As Single
        Public Constant As Single
        ''' <summary>
        ''' Mask is a UInteger, so all 32 bits are usable without a sign.
        ''' </summary>
        Public Mask As UInteger
        Public Negate As Boolean
        Public LogOpt As Integer
        Public HabilAlarma() As Boolean
        Public HabilRest() As Boolean
        Public HabilRenv() As Boolean
        Public HabilSMS() As Boolean
        Public HabilCall() As Boolean
        Public HabilGPRS() As Boolean
        Public TextoAlarma() As String
        Public Minimo() As Single
        Public Maximo() As Single
        Public Histeresis() As Single
        Public Persist() As Single
        Public Siempre() As Boolean
        Public StartTime() As Date
        Public StopTime() As Date
        Public Week() As Byte
        Public Eq() As Short
        Public ActHi(,) As Short
        Public ActLo(,) As Short
        Public ActNo(,) As Short
        Public Sub New()
            AllocConfArrays(Me, 4)
        End Sub
    End Class

    Public Class TPConfMath
        Public Nombre As String
        Public Unidad As String
        Public Interfaz As Short
        Public Ecuacion As String
        Public Grupo As Short
        Public LogOpt As Integer
        Public HabilAlarma() As Boolean
        Public HabilRest() As Boolean
        Public HabilRenv() As Boolean
        Public HabilSMS() As Boolean
        Public HabilCall() As Boolean
        Public HabilGPRS() As Boolean
        Public TextoAlarma() As String
        Public Minimo() As Single
        Public Maximo() As Single
        Public Histeresis() As Single
        Public Persistencia() As Single
        Public Siempre() As Boolean
        Public StartTime() As Date
        Public StopTime() As Date
        Public Week() As Byte
        Public Eq() As Short
        Public ActHi(,) As Short
        Public ActLo(,) As Short
        Public ActNo(,) As Short
        Public Sub New()
            AllocConfArrays(Me, 4)
        End Sub
    End Class

    ''' <summary>
    ''' The D_, Q_, A_ and T_ groups each get 4 setups from the one AllocConfArrays call. C_ and AO_
    ''' have only scalar fields, so the allocation does not touch them.
    ''' </summary>
    Public Class TPConfModulos
        Public Mode As Short
        Public Address As Short
        Public InputIndex As Short
        Public Group As Short
        Public LogOpt As Integer
        Public D_Nombre As String
        Public D_NC As Boolean
        Public D_HabilAlarma() As Boolean
        Public D_HabilRest() As Boolean
        Public D_HabilRenv() As Boolean
        Public D_HabilSMS() As Boolean
        Public D_HabilCall() As Boolean
        Public D_HabilGPRS() As Boolean
        Public D_TextoAlarma() As String
        Public D_Persist() As Single
        Public D_Rearm() As Single
        Public D_Siempre() As Boolean
        Public D_StartTime() As Date
        Public D_StopTime() As Date
        Public D_Week() As Byte
        Public D_Eq() As Short
        Public D_ActHi(,) As Short
        Public D_ActLo(,) As Short
        Public Q_Nombre As String
        Public Q_Unidad As String
        Public Q_Ratio As Single
        Public Q_TimeBase As Short
        Public Q_TotalRatio As Single
        Public Q_PulseWeight As Short
        Public Q_HabilAlarma() As Boolean
        Public Q_HabilRest() As Boolean
        Public Q_HabilRenv() As Boolean
        Public Q_HabilSMS() As Boolean
        Public Q_HabilCall() As Boolean
        Public Q_HabilGPRS() As Boolean
        Public Q_TextoAlarma() As String
        Public Q_Minimo() As Single
        Public Q_Maximo() As Single
        Public Q_Histeresis() As Single
        Public Q_Persistencia() As Single
        Public Q_Siempre() As Boolean
        Public Q_StartTime() As Date
        Public Q_StopTime() As Date
        Public Q_Week() As Byte
        Public Q_Eq() As Short
        Public Q_ActHi(,) As Short
        Public Q_ActLo(,) As Short
        Public Q_ActNo(,) As Short
        Public C_Nombre As String
        Public C_Unidad As String
        Public C_Ratio As Single
        Public C_TotalRatio As Single
        Public A_Nombre As String
        Public A_Unidad As String
        Public A_Interface As Short
        Public A_IE As Single
        Public A_FE As Single
        Public A_EqIE As Single
        Public A_EqFE As Single
        Public A_HabilAlarma() As Boolean
        Public A_HabilRest() As Boolean
        Public A_HabilRenv() As Boolean
        Public A_HabilSMS() As Boolean
        Public A_HabilCall() As Boolean
        Public A_HabilGPRS() As Boolean
        Public A_TextoAlarma() As String
        Public A_Minimo() As Single
        Public A_Maximo() As Single
        Public A_Histeresis() As Single
        Public A_Persistencia() As Single
        Public A_Siempre() As Boolean
        Public A_StartTime() As Date
        Public A_StopTime() As Date
        Public A_Week() As Byte
        Public A_Eq() As Short
        Public A_ActHi(,) As Short
        Public A_ActLo(,) As Short
        Public A_ActNo(,) As Short
        Public DO_Nombre As String
        Public T_Nombre As String
        Public T_Unidad As String
        Public T_HabilAlarma() As Boolean
        Public T_HabilRest() As Boolean
        Public T_HabilRenv() As Boolean
        Public T_HabilSMS() As Boolean
        Public T_HabilCall() As Boolean
        Public T_HabilGPRS() As Boolean
        Public T_TextoAlarma() As String
        Public T_Minimo() As Single
        Public T_Maximo() As Single
        Public T_Histeresis() As Single
        Public T_Persistencia() As Single
        Public T_Siempre() As Boolean
        Public T_StartTime() As Date
        Public T_StopTime() As Date
        Public T_Week() As Byte
        Public T_Eq() As Short
        Public T_ActHi(,) As Short
        Public T_ActLo(,) As Short
        Public T_ActNo(,) As Short
        Public AO_Nombre As String
        Public AO_Unidad As String
        Public AO_IE As Single
        Public AO_FE As Single
        Public AO_EqIE As Single
        Public AO_EqFE As Single
        Public Sub New()
            AllocConfArrays(Me, 4)
        End Sub
    End Class

    Public Class TPConfOneWire
        Public Nombre As String
        Public Unidad As String
        Public Interfaz As Short
        Public ID As Boolean
        Public Address As String
        Public ProbeHeight As Integer
        Public Filtering As Integer
        Public HabilAlarma() As Boolean
        Public HabilRest() As Boolean
        Public HabilRenv() As Boolean
        Public HabilSMS() As Boolean
        Public HabilCall() As Boolean
        Public HabilGPRS() As Boolean
        Public TextoAlarma() As String
        Public Minimo() As Single
        Public Maximo() As Single
        Public Histeresis() As Single
        Public Persistencia() As Single
        Public Siempre() As Boolean
        Public StartTime() As Date
        Public StopTime() As Date
        Public Week() As Byte
        Public Eq() As Short
        Public ActHi(,) As Short
        Public ActLo(,) As Short
        Public ActNo(,) As Short
        Public Sub New()
            AllocConfArrays(Me, MAX_ONEW_CONF)
        End Sub
    End Class

    ''' <summary>
    ''' Only Act is an array here. Week and Eq are scalars, unlike the per-setup arrays of the
    ''' channel classes.
    ''' </summary>
    Public Class TPCyclicTimer
        Public HabilTimer As Boolean
        Public [Period] As Single
        Public Siempre As Boolean
        Public StartTime As Date
        Public StopTime As Date
        Public Week As Byte
        Public Eq As Short
        Public Act() As Short
        Public Sub New()
            ' With Count MAX_ACTION + 1, Act gets indices 0 to MAX_ACTION, the same range as the
            ' global Actions array.
            AllocConfArrays(Me, MAX_ACTION + 1)
        End Sub
    End Class

    Public Class TPMonthTimer
        Public HabilTimer As Boolean
        Public StartTime As Date
        Public Mes As Double
        Public Act() As Short
        Public Sub New()
            ' This constructor gives the month timer the same Act range as the cyclic timer.
            AllocConfArrays(Me, MAX_ACTION + 1)
        End Sub
    End Class

    Public Class TPWeekTimer
        Public HabilTimer As Boolean
        Public StartTime As Date
        Public Week As Byte
        Public Act() As Short
        Public Sub New()
            ' This constructor gives the week timer the same Act range as the cyclic timer.
            AllocConfArrays(Me, MAX_ACTION + 1)
        End Sub
    End Class
#End Region

End Module
End Namespace
