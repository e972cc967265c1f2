''' <summary>
''' Short string codes for a daily row's processing status; the SCADA import writes the Error code
''' "E" as a literal.
''' </summary>
Public Class ProcessingStatus
    Public Const [Error] As String = "E"
    Public Const Warn As String = "W"
    Public Const OK As String = "O"
    Public Const NoData As String = "N"
    Public Const NoEquipment As String = "NE"
End Class
