Imports System.Drawing.Printing

''' <summary>
''' Prints a text on the default printer in Font, page after page, line by line as far as each page
''' holds.
''' </summary>
Public Class TextPrint
    Inherits PrintDocument

    Private m_sText As String
    Private m_iPosition As Integer

    Public Property Font() As Font = New Font("Courier New", 10)

    Public Sub New(ByVal sText As String)
        m_sText = If(sText, "")
    End Sub

    Protected Overrides Sub OnBeginPrint(ByVal e As PrintEventArgs)
        MyBase.OnBeginPrint(e)
        m_iPosition = 0
    End Sub

    Protected Overrides Sub OnPrintPage(ByVal e As PrintPageEventArgs)
        MyBase.OnPrintPage(e)
        Dim iChars, iLines As Integer
        Dim sRest As String = m_sText.Substring(m_iPosition)
        Dim sfFormat As New StringFormat(StringFormatFlags.LineLimit)
        e.Graphics.MeasureString(sRest, Font, e.MarginBounds.Size, sfFormat, iChars, iLines)
        e.Graphics.DrawString(sRest, Font, Brushes.Black, e.MarginBounds, sfFormat)
        m_iPosition += iChars
        e.HasMorePages = iChars > 0 AndAlso m_iPosition < m_sText.Length
    End Sub

End Class
