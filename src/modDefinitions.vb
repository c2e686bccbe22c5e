''' <summary>
''' Three enums whose members take implicit Integer values from zero in declaration order.
''' </summary>
Public Enum emDataSource
    SQLEXPRESS01
End Enum
Public Enum emInitCatalog
    SECT01
    SEWO01
    SQMS01
    SEVMS01
End Enum
Public Enum emDataEntity
    emSECT01
    emSEWO01
    emSEQMS01
    emSEVMS01
End Enum
