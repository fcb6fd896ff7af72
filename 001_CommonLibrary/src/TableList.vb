''' <summary>
''' Values follow declaration order, so inserting members renumbers all later ones.
''' </summary>
Public Enum TableList
    ''' <summary>
    ''' Zero, the default for an unset TableList.
    ''' </summary>
    NONE
    Computer
    Config
    Connected
    Dashboard
    OperatingSystem
    Report
    Security
    Software
    SoftwarePc
    Exclusion
    SAM
    SAM_TARGET
    Note
    Reference
    Login
    Tab_Var
    Syslog
    SyslogConfig
    Smnp
    Share
End Enum
