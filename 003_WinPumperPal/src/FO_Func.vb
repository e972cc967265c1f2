''' <summary>
''' Holds Windows shell file-operation codes (1 to 4) and combinable flag bits as Short values.
''' </summary>
Public Enum FO_Func As Short
    FO_COPY = &H2
    FO_DELETE = &H3
    FO_MOVE = &H1
    FO_RENAME = &H4
    FOF_ALLOWUNDO = &H40
    FOF_NOCONFIRMATION = &H10
End Enum
