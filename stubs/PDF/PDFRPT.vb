' Stand-in for the PDF report component the program writes its PDF documents with, created by
' CreateObject("PDFRPT.Report"): a page at a time (A4), text at a font height in points (bold or
' not) placed by TextOut at x, y points from the top left corner of the page. Only the members the
' program calls; the documents are real PDF files written with iTextSharp.LGPLv2.Core and its
' built-in Helvetica, so no font files are needed.
Imports System.Runtime.InteropServices
Imports iTextSharp.text
Imports iTextSharp.text.pdf

Namespace PDFRPT
    <ProgId("PDFRPT.Report")>
    Public Class Report
        Public Property FontHeight As Double = 10
        Public Property FontBold As Boolean
        Private documento As Document
        Private scrittore As PdfWriter
        Private flusso As System.IO.FileStream

        ''' <summary>Starts the document FileName on its first page.</summary>
        Public Sub BeginDoc(ByVal FileName As String)
            documento = New Document(PageSize.A4)
            flusso = New System.IO.FileStream(FileName, System.IO.FileMode.Create)
            scrittore = PdfWriter.GetInstance(documento, flusso)
            documento.Open()
        End Sub

        Public Sub TextOut(ByVal Text As Object, ByVal X As Double, ByVal Y As Double)
            Dim tratto As PdfContentByte = scrittore.DirectContent
            tratto.BeginText()
            tratto.SetFontAndSize(BaseFont.CreateFont(If(FontBold, BaseFont.HELVETICA_BOLD, BaseFont.HELVETICA), BaseFont.CP1252, False), CSng(FontHeight))
            tratto.ShowTextAligned(Element.ALIGN_LEFT, CStr(Text), CSng(X), CSng(documento.PageSize.Height - Y - FontHeight), 0)
            tratto.EndText()
        End Sub

        Public Sub NewPage()
            documento.NewPage()
        End Sub

        ''' <summary>Writes the document out and closes its file.</summary>
        Public Sub EndDoc()
            documento.Close()
            flusso.Close()
        End Sub
    End Class
End Namespace
