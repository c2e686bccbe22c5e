''' <summary>
''' Members number from zero in declared order, so reordering changes values.
''' </summary>
Public Enum emDataSource
    SQLEXPRESS01
End Enum
Public Enum emInitCatalog
    SE0085CT
    SE0085WO
    SE0085QMS
    SE0085VMS
End Enum
Public Enum emDataEntity
    SECommonTables
    SEWalkOut
    SEQMS
    SEVMS
End Enum
