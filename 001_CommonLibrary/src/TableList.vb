''' <summary>
''' Numbers the program's tables from zero in declaration order, and the trailing members reuse
''' earlier values as aliases.
''' </summary>
Public Enum TableList
    ''' <summary>
    ''' Because it is zero, NONE is the value of any unassigned TableList variable.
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
    Alert
    Alert_Eni
    Alert_Euro
    Alert_Exel
    Alert_It
    Alert_Votal
    Alert_Sicilia
    ' Other names under which callers name the tables above.
    TabVar = Tab_Var
    Tab_Variables = Tab_Var
    TbTabVar = Tab_Var
    Temporary = Tab_Var
    CounterAlert = Tab_Var
    Eventi = Security
    Credentials = Login
    SyslogHost = Syslog
End Enum
