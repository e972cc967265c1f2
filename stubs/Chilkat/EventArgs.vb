' Stand-in for the event argument classes of Chilkat's .NET library (ChilkatDotNet4).

''' <summary>
''' Raised every HeartbeatMs during a transfer or archive operation. Setting Abort stops it, and the
''' method that was running returns failure.
''' </summary>
Public Class AbortCheckEventArgs
    Inherits EventArgs
    Public Property Abort As Boolean
End Class

''' <summary>
''' PercentDone runs from 0 to 100 and is raised each time the whole number changes.
''' </summary>
Public Class PercentDoneEventArgs
    Inherits EventArgs
    Public Sub New(ByVal percentDone As Integer)
        Me.PercentDone = percentDone
    End Sub
    Public ReadOnly Property PercentDone As Integer
End Class

Public Class ToBeZippedEventArgs
    Inherits EventArgs
    Public Sub New(ByVal fileName As String)
        Me.FileName = fileName
    End Sub
    Public ReadOnly Property FileName As String
End Class

Public Class FileZippedEventArgs
    Inherits EventArgs
    Public Sub New(ByVal fileName As String)
        Me.FileName = fileName
    End Sub
    Public ReadOnly Property FileName As String
End Class

Public Class ToBeUnzippedEventArgs
    Inherits EventArgs
    Public Sub New(ByVal fileName As String, ByVal isDirectory As Boolean)
        Me.FileName = fileName
        Me.IsDirectory = isDirectory
    End Sub
    Public ReadOnly Property FileName As String
    Public ReadOnly Property IsDirectory As Boolean
End Class

Public Class FileUnzippedEventArgs
    Inherits EventArgs
    Public Sub New(ByVal fileName As String, ByVal isDirectory As Boolean)
        Me.FileName = fileName
        Me.IsDirectory = isDirectory
    End Sub
    Public ReadOnly Property FileName As String
    Public ReadOnly Property IsDirectory As Boolean
End Class
