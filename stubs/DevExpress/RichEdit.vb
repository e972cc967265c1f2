' Stands in for DevExpress.XtraRichEdit (DevExpress WinForms): RichEditControl over
' System.Windows.Forms.RichTextBox, loading RTF or plain-text documents.

Namespace DevExpress.XtraRichEdit

    Public Enum DocumentFormat
        PlainText
        Rtf
    End Enum

    ''' <summary>A rich-text viewer and editor.</summary>
    Public Class RichEditControl
        Inherits RichTextBox

        ''' <summary>Loads a document file; an RTF file keeps its formatting.</summary>
        Public Sub LoadDocument(ByVal fileName As String, ByVal format As DocumentFormat)
            LoadFile(fileName, If(format = DocumentFormat.PlainText, RichTextBoxStreamType.PlainText, RichTextBoxStreamType.RichText))
        End Sub
    End Class

End Namespace

Namespace DevExpress.XtraBars.Alerter

    ''' <summary>Pop-up alert windows; the program only declares one, so it keeps nothing.</summary>
    Public Class AlertControl
        Inherits Component

        Public Sub New()
        End Sub

        Public Sub New(ByVal container As IContainer)
            If container IsNot Nothing Then container.Add(Me)
        End Sub
    End Class

End Namespace
