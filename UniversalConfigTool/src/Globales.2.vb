Namespace UniversalConfigTool
Partial Module Globales

    'FEATURE SHOWS CHANELS SELECTED ON THE DEVIVES

#Region "Feature Bitmap"
    Public Const FEATURE_RETRY As Short = &H1
    Public Const FEATURE_GPRS As Short = &H2
    Public Const FEATURE_FLAGS As Short = &H4                'Funciones de flag activo 
    Public Const FEATURE_AN_PERSIST As Short = &H8
    Public Const FEATURE_FTP As Short = &H10                 'Indica la existencia del comando FTPSET
    Public Const FEATURE_DIG_MB As Short = &H20              'Soporta que canales digitales puedan enviar a MODBUS
    Public Const FEATURE_MATH_CHANEL As Short = &H40         'Soporta que canales matematicos puedan enviar a MODBUS
    Public Const FEATURE_DIG_NC As Short = &H80              'Soporta digitales con logica NC
    Public Const FEATURE_32BIT_MASK As Short = &H100         'Máscara varible de 32 bit - Firmware antiguo lo puede tener sin Modbus 32 bit
    Public Const FEATURE_32BIT_MODBUS As Short = &H200       'Firmware permite acceso variables expasion/modbus 32 bit
    Public Const FEATURE_FAST_WRITE As Short = &H400         'Sistema modbus/expasion permite la lectura de mas de 1 variable por acceso
    Public Const FEATURE_MONTH_TIMER As Short = &H800        'Se pueden configurar timers mensuales
    Public Const FEATURE_MACRO_ON_VOICE_CALL As Short = &H1000  'Permite la ejecucion de macro durante la llamada de voz

    Public Const FEATURE_SLAVE_MODBUS As Short = &H2000      'Permite configurar modbus como esclavo
    Public Const FEATURE_DST_CONFIG As Short = &H4000        'Permite configurar DST
    Public Const FEATURE_SAVE_DI As Integer = &H8000         'Guarda los canales digitales
    Public Const FEATURE_EXTENDED_MASK As Integer = &H10000
    Public Const FEATURE_VAR_SAMPLE_RATE As Integer = &H80000           'Indica que soporta tasa de muestreo variable y da acceso a FAST_RATE program
    Public Const FEATURE_VAR_TOTAL_RATIO As Integer = &H100000          'Soporta modificar los pulsos por kilo/litro
    Public Const FEATURE_FLOAT_FLOWMETER As Integer = &H200000          'Acumulador de caudal en reales
    Public Const FEATURE_FLAG_PERSIST As Integer = &H400000             'Activa guardar los estados de flag en persistentes
    Public Const FEATURE_ALARM_GPRSSMS As Integer = &H800000            'Permite definir comportamiento en GPRS - ENVIAR/NOENVIAR
    Public Const FEATURE_LITTLEEND_MODBUS As Integer = &H1000000        'Permite variables modbus little_endian
    Public Const FEATURE_MODBUS_LINE_PAR As Integer = &H2000000         'Permite definición de linea modbus
    Public Const FEATURE_GPRS_KEEPALIVE As Integer = &H4000000          'Soporta la señal de mantenimiento de la conexion GPRS
    Public Const FEATURE_GPRS_DNS As Integer = &H8000000                'Permite definir la IP del servidor manualmente
    Public Const FEATURE_GPRS_SNTP As Integer = &H10000000              'Permite definir el servidor horario
    Public Const FEATURE_GEOPOS As Integer = &H20000000                 'Coordenadas geograficas
    Public Const FEATURE_PT100EXP As Integer = &H40000000               'Permite definir que los canales analogicos esten expanexionados
    Public Const FEATURE_FEATURE2 As Integer = &H80000000

#End Region

#Region "Segundo FeatureMap"
    Public Const FEATURE2_TOTAL_NAME As Integer = &H1           'Permite editar el nombre del total ACTIVA/REACTIVA
    Public Const FEATURE2_16MATH_CH As Integer = &H2            'Los modelos con 16 canales PODRAN SER CONFIGURABLES 16/32 CANALES
    Public Const FEATURE2_SMS_AND_VOICE_PAR_CONFIGURABLE = &H4  'CUANDO SE AÑADEN SMS O LLAMADAS SE DEBEN CONFIGURAR SUS PARAMENTROS DE ACCIONES
    Public Const FEATURE2_HWF_HWE_SUPPORT As Integer = &H8      'Esta señal indica que se pueden ver los dos registros asociados a errores de hardware
    Public Const FEATURE2_MAX_SMS_DAY_CONFIGURABLE As Integer = &H10    'Define el numero de SMS que se podran enviar por dia incluido las alarmas de GPRS
    Public Const FEATURE2_IO_NUM_READABLE As Integer = &H20     'Devuelve datos de cantidad de canales
    Public Const FEATURE2_MODBUS_DOUBLE As Integer = &H40       'Habilita esta formato en modbus
    Public Const FEATURE2_BAT_COLOR_CODE As Integer = &H80      'Indica que se envia el nivel de voltage y la escala de colores
    Public Const FEATURE2_DST_READ As Integer = &H100           'Indica que el horario se que envia es con DST activo o no
    Public Const FEATURE2_COM_POL As Integer = &H200
    Public Const FEATURE2_POWER_ON_MACRO As Integer = &H400
    Public Const FEATURE2_PRESS_TRANSIENT As Integer = &H800
    Public Const FEATURE2_PRESS_MAXMIN_SAVE As Integer = &H1000
    Public Const FEATURE2_DIAF_COMMAND As Integer = &H2000
    Public Const FEATURE2_Y100 As Integer = &H4000
    Public Const FEATURES2_MIN_MAX_MEAN_SAVE As Integer = &H8000
    Public Const FEATURES2_ERROR_LOG As Integer = &H10000
    Public Const FEATURES2_6_DIGIT_MB_ADDRESS As Integer = &H20000
    Public Const FEATURES2_LUT As Integer = &H80000
    Public Const FEATURES2_ZID_SUPPORT As Integer = &H100000
    Public Const FEATURES2_PTAONT_SUPPORT As Integer = &H200000
    Public Const FEATURES2_MODBUS_MAG8000 As Integer = &H400000
    Public Const FEATURES2_TSL_SOCKETS As Integer = &H800000
    Public Const FEATURES2_TZ_30MIN As Integer = &H1000000
    Public Const FEATURES2_MICROPLC As Integer = &H2000000
    Public Const FEATURES2_FTP_FWUPDATE As Integer = &H4000000
    Public Const FEATURES2_NOTFLAG_ENABLES As Integer = &H8000000
    Public Const FEATURES2_LANG_EN As Integer = &H10000000
    Public Const FEATURES2_GSM_LOC As Integer = &H20000000
    Public Const FEATURES2_MB_GRP_PWR As Integer = &H40000000
    Public Const FEATURES2_FEATURES3 As Integer = &H80000000
#End Region

#Region "Tercer FeatureMap"
    Public Const FEATURE3_PRESS_CAL_SUP As Integer = &H1            'Soporte para calibración de sondas de presión
    Public Const FEATURE3_PUB_SUB As Integer = &H2                  'Soporte para PubSub
    Public Const FEATURE3_EPR As Integer = &H4
    Public Const FEATURE3_FTP_PORT As Integer = &H8               'Puerto FTP configurable
    Public Const FEATURE3_FLAG_ACT As Integer = &H10                'Activacion flags segun tiempo
    Public Const FEATURE3_NB_CONF As Integer = &H20                 'Configuracion NB-IOT u otras tecnologias    
    Public Const FEATURE3_WARMUP_10M As Integer = &H40              'Valor por defecto 10 min NB-IOT o la que de la gana
    Public Const FEATURE3_WAKEUP_MACRO As Integer = &H80            'Macro de salida de PSM 
    Public Const FEATURE3_MODBUS_UINT As Integer = &H100            '64BITS Modbus
    Public Const FEATURE3_OUTDEV As Integer = &H200                  'CONFIGURACION PARA SABER QUE TIPO DE DISPOSITIVO A VIN PERIFERICOS 
    Public Const FEATURE3_PTGOD As Integer = &H400
    Public Const FEATURE3_NTP_SERVER As Integer = &H800             'Se define nuevo valor del servidor NTP
    Public Const FEATURE3_FIRMUPD_CONF_BACKUP As Integer = &H1000 'Indica que durante actualizacion se mantendra la configuracion
    Public Const FEATURE3_MICROPLC2 As Integer = &H2000
    Public Const FEATURE3_FLAG_NAME As Integer = &H4000
    Public Const FEATURE3_MATH_MIN_MAX_MEAN_SAVE As Integer = &H8000 'INDICA LA CAPACIADAD PARA REGISTRAR VALORES PROMEDIO MAXIMO MINIMO MOMENTANEO
    Public Const FEATURE3_MATH_GROUP_SUPPORT As Integer = &H10000 
    Public Const FEATURE3_FTPS_SUPPORT As Integer = &H20000
    Public Const FEATURE3_MODBUS_TCP_SUPPORT As Integer = &H40000
    Public Const FEATURE3_AO_EXP As Integer = &H80000                   'VOLTAJE/CORRIENTE EXP
    Public Const FEATURE3_BIDIR_FLOW As Integer = &H100000
    Public Const FEATURE3_MBTCPSRV_SUPPORT As Integer = &H200000
    Public Const FEATURE3_64BIT_MODBUS As Integer = &H400000
    Public Const FEATURE3_SAVE_FLAG_SUPPORT As Integer = &H800000
    Public Const FEATURE3_ENH_DIAG As Integer = &H1000000
    Public Const FEATURE3_MODBUS_TO_CONF As Integer = &H2000000

#End Region

#Region "HW FEATURE"
    Public Const HWFEATURE_DTMF_DECO As Integer = &H1
    Public Const HWFEATURE_PRESS_TRAN As Integer = &H2
    Public Const HWFEATURE_GSM_LOC As Integer = &H4
    Public Const HWFEATURE_VO_VEXT As Integer = &H8
    Public Const HWFEATURE_LAN As Integer = &H10

#End Region

End Module
End Namespace
