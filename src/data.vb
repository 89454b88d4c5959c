''' <summary>
''' Backed by Byte, so each command code fits in one byte; the values are written in hex, and
''' CONNECT (8) is lower than READ (10).
''' </summary>
Public Enum COMMANDTYPE As Byte
    READ = &HA
    WRITE = &HB
    CONNECT = &H8
End Enum

Public Structure DNP_DATA_WRITE_RESPONSE
    Public byte_count As Byte
    Public data_err_status As Byte
    Public checksum As Byte
End Structure


Public Enum MJEDATATYPE As Byte
    'WRITE DATA
    CONFIG_SETTING = &H4
    ADV_CONFIG_SETTING = &H5
    REGULATOR_SETTING = &H6
    DIAGNOSTIC_COMMAND = &H7
    TAP_OPER_COMMAND = &H8
    MAINT_DATA_REQ = &H9
    ''' <summary>
    ''' &amp;H10 is 16 decimal, so this value does not directly follow MAINT_DATA_REQ (9), and
    ''' READ_LOG's &amp;H16 is 22.
    ''' </summary>
    MAINT_DATA_INIT10 = &H10
    COMM_DATA_REQ = &H11
    READ_LOG = &H16

    'READ DATA
    METERING_DATA_NOTIFY = &H20
    FWD_DEMAND_DATA_NOTIFY = &H21
    REV_DEMAND_DATA_NOTIFY = &H22
    COUNTERS_DATA_NOTIFY = &H23
    EVENT_DATA_NOTIFY = &H24
    HARMONICS_DATA_NOTIFY = &H25
    WAVEFORM_DATA_NOTIFY = &H26

End Enum

''' <summary>
''' Values 1 to 12 run in sequence, but logRequest and SyncDateTime lie far outside that range, so
''' the members cannot be used as a contiguous index.
''' </summary>
Public Enum menu_type
    Config = 1
    Advanced_Config = 2
    Regulator = 3
    Comm = 4
    LogSetup = 5
    Logs = 6
    Diag = 7
    Counter = 8
    Meter = 9
    FwdDemand = 10
    password = 11
    alert = 12
    logRequest = 600
    SyncDateTime = 500
End Enum
