' Stand-in for the Excel.Application COM server of Microsoft Excel, a host program that is not
' here: CreateObject("Excel.Application") (or New Microsoft.Office.Interop.Excel.Application)
' gets this class. Only the members the program calls; the workbook is a real .xls written
' with NPOI.
Imports System.Runtime.InteropServices
Imports NPOI.HSSF.UserModel
Imports NPOI.SS.UserModel

Namespace Microsoft.Office.Interop.Excel

    <ProgId("Excel.Application")>
    Public Class Application
        Public Property Visible As Boolean
        Public Property DisplayAlerts As Boolean = True
        Public ReadOnly Property Workbooks As New Workbooks

        Public Sub Quit()
        End Sub
    End Class

    Public Class Workbooks
        Public Function Add() As Workbook
            Return New Workbook
        End Function
    End Class

    Public Class Workbook
        Friend ReadOnly Cartella As New HSSFWorkbook
        Private ReadOnly Fogli As New List(Of Worksheet)

        Public Sub New()
            Fogli.Add(New Worksheet(Me, Cartella.CreateSheet("Foglio1")))
        End Sub

        ''' <summary>Sheet indice (from 1); a new workbook holds one sheet, more are added on use.</summary>
        Public ReadOnly Property Worksheets(ByVal indice As Integer) As Worksheet
            Get
                Do While Fogli.Count < indice
                    Fogli.Add(New Worksheet(Me, Cartella.CreateSheet("Foglio" & (Fogli.Count + 1))))
                Loop
                Return Fogli(indice - 1)
            End Get
        End Property

        Public ReadOnly Property ActiveSheet As Worksheet
            Get
                Return Worksheets(1)
            End Get
        End Property

        ''' <summary>Writes the workbook as an Excel 97-2003 file (the only format here, xlExcel8 = 56).</summary>
        Public Sub SaveAs(ByVal Filename As String, Optional ByVal FileFormat As Object = 56)
            Using file As New System.IO.FileStream(If(System.IO.Path.DirectorySeparatorChar = "/"c, Filename.Replace("\", "/"), Filename), System.IO.FileMode.Create)
                Cartella.Write(file)
            End Using
        End Sub

        Public Sub Close(Optional ByVal SaveChanges As Object = False)
        End Sub
    End Class

    Public Class Worksheet
        Friend ReadOnly Cartella As Workbook
        Friend ReadOnly Foglio As ISheet

        Friend Sub New(ByVal cartella As Workbook, ByVal foglio As ISheet)
            Me.Cartella = cartella
            Me.Foglio = foglio
        End Sub

        ''' <summary>The cell of row riga and column colonna, both from 1.</summary>
        Public ReadOnly Property Cells(ByVal riga As Integer, ByVal colonna As Integer) As Range
            Get
                Dim fila As IRow = If(Foglio.GetRow(riga - 1), Foglio.CreateRow(riga - 1))
                Return New Range(Me, If(fila.GetCell(colonna - 1), fila.CreateCell(colonna - 1)))
            End Get
        End Property
    End Class

    ''' <summary>One cell; its style is copied on each change so cells do not share formatting.</summary>
    Public Class Range
        Private ReadOnly Foglio As Worksheet
        Friend ReadOnly Cella As ICell

        Friend Sub New(ByVal foglio As Worksheet, ByVal cella As ICell)
            Me.Foglio = foglio
            Me.Cella = cella
        End Sub

        ''' <summary>A number, a truth value, or text (a leading apostrophe marks text and is not kept).</summary>
        Public WriteOnly Property Value As Object
            Set(ByVal valore As Object)
                If TypeOf valore Is String Then
                    Cella.SetCellValue(CStr(valore).TrimStart("'"c))
                ElseIf TypeOf valore Is Boolean Then
                    Cella.SetCellValue(CBool(valore))
                Else
                    Cella.SetCellValue(CDbl(valore))
                End If
            End Set
        End Property

        Public ReadOnly Property Interior As New Interior(Me)
        Public ReadOnly Property Font As New Font(Me)

        ''' <summary>xlLeft -4131, xlCenter -4108, xlRight -4152, xlGeneral 1.</summary>
        Public WriteOnly Property HorizontalAlignment As Object
            Set(ByVal valore As Object)
                Select Case CInt(valore)
                    Case -4131 : Stile.Alignment = NPOI.SS.UserModel.HorizontalAlignment.Left
                    Case -4108 : Stile.Alignment = NPOI.SS.UserModel.HorizontalAlignment.Center
                    Case -4152 : Stile.Alignment = NPOI.SS.UserModel.HorizontalAlignment.Right
                    Case 1 : Stile.Alignment = NPOI.SS.UserModel.HorizontalAlignment.General
                    Case Else : Throw New COMException("Impossibile impostare la proprietà HorizontalAlignment.")
                End Select
            End Set
        End Property

        ''' <summary>The cell's own style, made on first change from the one it had.</summary>
        Friend ReadOnly Property Stile As ICellStyle
            Get
                If Cella.CellStyle.Index = 0 Then
                    Dim nuovo As ICellStyle = Foglio.Cartella.Cartella.CreateCellStyle()
                    nuovo.CloneStyleFrom(Cella.CellStyle)
                    Cella.CellStyle = nuovo
                End If
                Return Cella.CellStyle
            End Get
        End Property

        ''' <summary>The palette index of the nearest colour to an OLE colour (&amp;HBBGGRR).</summary>
        Friend Function Colore(ByVal ole As Object) As Short
            Dim c As System.Drawing.Color = System.Drawing.ColorTranslator.FromOle(CInt(ole))
            Return CType(Foglio.Cartella.Cartella, HSSFWorkbook).GetCustomPalette().FindSimilarColor(c.R, c.G, c.B).Indexed
        End Function
    End Class

    Public Class Interior
        Private ReadOnly Cella As Range

        Friend Sub New(ByVal cella As Range)
            Me.Cella = cella
        End Sub

        ''' <summary>The fill colour as an OLE colour.</summary>
        Public WriteOnly Property Color As Object
            Set(ByVal valore As Object)
                Cella.Stile.FillForegroundColor = Cella.Colore(valore)
                Cella.Stile.FillPattern = FillPattern.SolidForeground
            End Set
        End Property
    End Class

    Public Class Font
        Private ReadOnly Cella As Range

        Friend Sub New(ByVal cella As Range)
            Me.Cella = cella
        End Sub

        Private ReadOnly Property Carattere As IFont
            Get
                Dim stile As ICellStyle = Cella.Stile
                If stile.FontIndex = 0 Then
                    Dim nuovo As IFont = Cella.Cella.Sheet.Workbook.CreateFont()
                    stile.SetFont(nuovo)
                End If
                Return stile.GetFont(Cella.Cella.Sheet.Workbook)
            End Get
        End Property

        ''' <summary>The font colour as an OLE colour.</summary>
        Public WriteOnly Property Color As Object
            Set(ByVal valore As Object)
                Carattere.Color = Cella.Colore(valore)
            End Set
        End Property

        Public WriteOnly Property Bold As Boolean
            Set(ByVal valore As Boolean)
                Carattere.IsBold = valore
            End Set
        End Property
    End Class
End Namespace
