' Stand-in for Excel, which cannot be had here: CreateObject("Excel.Application") makes this
' class. It has only the members that frmAutoInput and Auto.AutoGenerate call, and hands the
' workbook on to ClosedXML, so that SaveAs and Save write a real .xlsx. Excel's window is not
' rebuilt: Visible only keeps its value.
Imports Word = Microsoft.Office.Interop.Word

Namespace Microsoft.Office.Interop.Excel

    <Global.System.Runtime.InteropServices.ProgId("Excel.Application")>
    Public Class Application
        Public ReadOnly Property Workbooks As New Workbooks
        Public Property Visible As Boolean

        ' A range of the active sheet: the first sheet of the workbook added last.
        Public Function Range(address As String) As Range
            Return Workbooks.Opened(Workbooks.Opened.Count - 1).Worksheets(1).Range(address)
        End Function

        Public Sub Quit()
            For Each book As Workbook In Workbooks.Opened
                book.Book.Dispose()
            Next
            Workbooks.Opened.Clear()
        End Sub
    End Class

    Public Class Workbooks
        Friend ReadOnly Opened As New Collections.Generic.List(Of Workbook)

        Public Function Add() As Workbook
            Dim book As New Workbook
            Opened.Add(book)
            Return book
        End Function
    End Class

    Public Class Workbook
        Friend ReadOnly Book As New XLWorkbook
        Private FileName As String

        Public Sub New()
            Book.Worksheets.Add("Sheet1")
        End Sub

        Public Function Worksheets(index As Integer) As Worksheet
            Return New Worksheet(Book.Worksheet(index))
        End Function

        Public Sub SaveAs(path As String)
            FileName = path
            Book.SaveAs(path)
        End Sub

        Public Sub Save()
            ' Before any SaveAs the stored path is Nothing, so this stub cannot save a new
            ' workbook, unlike Excel, which saves it under a default name.
            Book.SaveAs(FileName)
        End Sub
    End Class

    Public Class Worksheet
        Private ReadOnly Sheet As IXLWorksheet

        Friend Sub New(sheet As IXLWorksheet)
            Me.Sheet = sheet
        End Sub

        Public Function Range(address As String) As Range
            Return New Range(Sheet.Range(address))
        End Function

        Public ReadOnly Property Columns As Columns
            Get
                Return New Columns(Sheet)
            End Get
        End Property
    End Class

    Public Class Columns
        Private ReadOnly Sheet As IXLWorksheet

        Friend Sub New(sheet As IXLWorksheet)
            Me.Sheet = sheet
        End Sub

        ' Excel's default member of Columns: the columns of an address such as "A:A".
        Public Function _Default(address As String) As Range
            Return New Range(Sheet.Range(address))
        End Function
    End Class

    Public Class Range
        Friend ReadOnly Cells As IXLRange

        Friend Sub New(cells As IXLRange)
            Me.Cells = cells
        End Sub

        ''' <summary>
        ''' Write-only in this stub, while Excel's Range.Value can also be read.
        ''' </summary>
        Public WriteOnly Property Value As Object
            Set(value As Object)
                Cells.Value = value
            End Set
        End Property

        Public Sub [Select]()
            Cells.Worksheet.SelectedRanges.RemoveAll()
            Cells.Select()
        End Sub

        Public ReadOnly Property Font As Font
            Get
                Return New Font(Cells)
            End Get
        End Property

        Public WriteOnly Property MergeCells As Boolean
            Set(value As Boolean)
                If value Then Cells.Merge() Else Cells.Unmerge()
            End Set
        End Property

        Public WriteOnly Property HorizontalAlignment As Integer
            Set(value As Integer)
                ' Only xlCenter has an effect here and every other constant is ignored, unlike
                ' Excel, which applies any horizontal alignment.
                If value = Word.XlConstants.xlCenter Then Cells.Style.Alignment.Horizontal = XLAlignmentHorizontalValues.Center
            End Set
        End Property

        Public WriteOnly Property VerticalAlignment As Integer
            Set(value As Integer)
                ' Only xlTop is applied here and other values are ignored, unlike Excel.
                If value = Word.XlConstants.xlTop Then Cells.Style.Alignment.Vertical = XLAlignmentVerticalValues.Top
            End Set
        End Property

        Public WriteOnly Property WrapText As Boolean
            Set(value As Boolean)
                Cells.Style.Alignment.WrapText = value
            End Set
        End Property

        Public WriteOnly Property NumberFormat As String
            Set(value As String)
                Cells.Style.NumberFormat.Format = value
            End Set
        End Property

        Public Function Borders(index As XlBordersIndex) As Border
            Return New Border(Cells, index)
        End Function

        Public ReadOnly Property EntireColumn As Range
            Get
                Dim first = Cells.RangeAddress.FirstAddress.ColumnNumber
                Dim last = Cells.RangeAddress.LastAddress.ColumnNumber
                Return New Range(Cells.Worksheet.Range(1, first, XLHelper.MaxRowNumber, last))
            End Get
        End Property

        ' Widens the columns that the range spans to fit their contents.
        Public Sub AutoFit()
            Cells.Worksheet.Columns(Cells.RangeAddress.FirstAddress.ColumnNumber, Cells.RangeAddress.LastAddress.ColumnNumber).AdjustToContents()
        End Sub
    End Class

    Public Class Font
        Private ReadOnly Cells As IXLRange

        Friend Sub New(cells As IXLRange)
            Me.Cells = cells
        End Sub

        Public WriteOnly Property Bold As Boolean
            Set(value As Boolean)
                Cells.Style.Font.Bold = value
            End Set
        End Property
    End Class

    ' One border of a range: its edges, its inside lines or its diagonals.
    Public Class Border
        Private ReadOnly Cells As IXLRange
        Private ReadOnly Index As XlBordersIndex

        Friend Sub New(cells As IXLRange, index As XlBordersIndex)
            Me.Cells = cells
            Me.Index = index
        End Sub

        ' xlContinuous draws a thin line, xlNone takes the line away.
        Public WriteOnly Property LineStyle As Integer
            Set(value As Integer)
                ' Any value other than xlNone draws a thin solid line here, unlike Excel, where
                ' for example xlDash draws a dashed one.
                Apply(If(value = Word.XlConstants.xlNone, XLBorderStyleValues.None, XLBorderStyleValues.Thin))
            End Set
        End Property

        ' Only kept: xlThin and xlAutomatic, the ones used, are the line and colour drawn already.
        Public Property Weight As Integer
        Public Property ColorIndex As Integer

        Private Sub Apply(line As XLBorderStyleValues)
            Dim rows = Cells.RowCount(), columns = Cells.ColumnCount()
            Select Case Index
                Case XlBordersIndex.xlDiagonalDown
                    Cells.Style.Border.DiagonalDown = line <> XLBorderStyleValues.None
                    If line <> XLBorderStyleValues.None Then Cells.Style.Border.DiagonalBorder = line
                Case XlBordersIndex.xlDiagonalUp
                    Cells.Style.Border.DiagonalUp = line <> XLBorderStyleValues.None
                    If line <> XLBorderStyleValues.None Then Cells.Style.Border.DiagonalBorder = line
                Case XlBordersIndex.xlEdgeLeft
                    Cells.FirstColumn().Style.Border.LeftBorder = line
                Case XlBordersIndex.xlEdgeTop
                    Cells.FirstRow().Style.Border.TopBorder = line
                Case XlBordersIndex.xlEdgeBottom
                    Cells.LastRow().Style.Border.BottomBorder = line
                Case XlBordersIndex.xlEdgeRight
                    Cells.LastColumn().Style.Border.RightBorder = line
                Case XlBordersIndex.xlInsideVertical
                    If columns > 1 Then Cells.Range(1, 1, rows, columns - 1).Style.Border.RightBorder = line
                Case XlBordersIndex.xlInsideHorizontal
                    If rows > 1 Then Cells.Range(1, 1, rows - 1, columns).Style.Border.BottomBorder = line
            End Select
        End Sub
    End Class

End Namespace
