''' <summary>
''' Names six value kinds; Boolean, String, Double, Single and DateTime are bracketed because they
''' clash with Visual Basic keywords.
''' </summary>
Public Enum DataType
    Int32
    [Boolean]
    [String]
    [Double]
    [Single]
    [DateTime]
End Enum
