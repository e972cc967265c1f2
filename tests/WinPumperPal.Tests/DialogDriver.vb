Imports System.Windows.Forms

' Answers the program's dialogs while its code runs on the test's thread: on each tick of a timer every
' open form is handed to the test's answer, which runs after the tick (Mono fires no tick while one
' runs, and an answer may open a further dialog).
Friend Class DialogDriver
    Implements IDisposable

    Private ReadOnly m_Timer As New Timer With {.Interval = 250}
    Private ReadOnly m_Answer As Action(Of Form)

    Public Sub New(ByVal answer As Action(Of Form))
        m_Answer = answer
        AddHandler m_Timer.Tick, AddressOf prvTick
        m_Timer.Start()
    End Sub

    Private Sub prvTick(ByVal sender As Object, ByVal e As EventArgs)
        For Each f As Form In Application.OpenForms.Cast(Of Form)().ToArray()
            If f.Visible Then f.BeginInvoke(m_Answer, f)
        Next
    End Sub

    ''' <summary>A button of the form, found by its name.</summary>
    Public Shared Function Button(ByVal f As Form, ByVal sName As String) As Button
        Return CType(f.Controls.Find(sName, True)(0), Button)
    End Function

    Public Sub Dispose() Implements IDisposable.Dispose
        m_Timer.Stop()
        m_Timer.Dispose()
    End Sub
End Class
