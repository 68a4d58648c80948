''' <summary>
''' Declares small option enumerations; configuration-file values are numbered from 1, while charset
''' and send-type values are numbered from 0.
''' </summary>
Public Enum Retypes
    ReturnNull
    ReturnAll
End Enum
Public Enum PosTypes
    StartPos
    EndPos
End Enum
Public Enum FiltTypes
    NoFilt
    AndFilt
End Enum

Public Enum ConfigurationFile
    AppConfig = 1
    WebConfig = 2
End Enum

Public Enum CharSetTypes
    CharNull = 0
    GB2312 = 1
    UTF8 = 2
End Enum

Public Enum SendTypes
    SendGet = 0
    SendPost = 1
End Enum
