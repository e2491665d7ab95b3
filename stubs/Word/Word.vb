' Stand-in for the Word.Application COM server of Microsoft Word, a host program that is not here.
' As on a machine without Word, creating the application fails, so the program takes its own
' RTF path for letters. Only the members and constants the program names.
Imports System.Runtime.InteropServices

Namespace Microsoft.Office.Interop.Word

    Public Class Application
        Public Sub New()
            Throw New COMException("Microsoft Word non è installato.", &H80040154)
        End Sub

        Public Property Visible As Boolean
        Public ReadOnly Property Documents As Object
        Public ReadOnly Property Selection As Object
        Public ReadOnly Property ActiveDocument As Object
    End Class

    Public Enum WdParagraphAlignment
        wdAlignParagraphLeft = 0
        wdAlignParagraphJustify = 3
    End Enum

    Public Enum WdUnderline
        wdUnderlineNone = 0
    End Enum
End Namespace
