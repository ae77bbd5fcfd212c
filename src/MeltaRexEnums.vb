''' <summary>
''' Names three record-query service calls and two SQL clause kinds.
''' </summary>
Public Enum AY_ServiceName
    GetRecProfileRecords
    GetRecSubmittedRecords
    GetAppSubmittedRecords
End Enum
Public Enum AY_SQLType
    SQL_Select
    SQLWhere
End Enum
