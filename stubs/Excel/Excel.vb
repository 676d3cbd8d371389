' Stand-in for Excel: the automation objects that the program reaches through
' CreateObject("Excel.Application"), with only the members that it calls. They work on the
' workbook's data as NPOI reads it from the .xls file; nothing is shown and nothing is saved.

''' <summary>
''' The application. Every one made stays reachable in Running, as Excel's running-object table
''' keeps an open Excel, so that what it holds can still be read after its caller let it go.
''' </summary>
<ProgId("Excel.Application")>
Public Class Application
    Public Shared ReadOnly Running As New List(Of Application)

    Public Property Visible As Boolean
    Public ReadOnly Property Workbooks As New Workbooks

    Public Sub New()
        Running.Add(Me)
    End Sub
End Class

Public Class Workbooks
    Inherits List(Of Workbook)

    ''' <summary>
    ''' Reads the .xls file. A Windows path such as C:\dir\db.xls is taken from the folder
    ''' drive_c under the folder that EXCEL_STUB_DRIVES names, as Wine's drive_c does. The file
    ''' is never written back, so a workbook is always read-only.
    ''' </summary>
    Public Function Open(Filename As String, Optional [ReadOnly] As Boolean = False) As Workbook
        Dim local = Path.Combine(Environment.GetEnvironmentVariable("EXCEL_STUB_DRIVES"),
                                 "drive_" & Char.ToLowerInvariant(Filename(0)),
                                 Filename.Substring(3).Replace("\"c, Path.DirectorySeparatorChar))
        Using file As New FileStream(local, FileMode.Open, FileAccess.Read)
            Add(New Workbook(New HSSFWorkbook(file)))
        End Using
        Return Me(Count - 1)
    End Function
End Class

Public Class Workbook
    ''' <summary>The workbook's data.</summary>
    Public ReadOnly Book As HSSFWorkbook

    Public Sub New(book As HSSFWorkbook)
        Me.Book = book
    End Sub

    Public ReadOnly Property Worksheets(Name As String) As Worksheet
        Get
            Return New Worksheet(Book.GetSheet(Name))
        End Get
    End Property

    Public ReadOnly Property ActiveSheet As Worksheet
        Get
            Return New Worksheet(Book.GetSheetAt(Book.ActiveSheetIndex))
        End Get
    End Property
End Class

Public Class Worksheet
    ' An .xls sheet has 65536 rows and 256 columns.
    Friend Const LastRow As Integer = 65536, LastColumn As Integer = 256
    Friend ReadOnly Sheet As ISheet

    Public Sub New(sheet As ISheet)
        Me.Sheet = sheet
    End Sub

    ''' <summary>Renaming fails where another sheet has the name already.</summary>
    Public Property Name As String
        Get
            Return Sheet.SheetName
        End Get
        Set(value As String)
            Sheet.Workbook.SetSheetName(Sheet.Workbook.GetSheetIndex(Sheet), value)
        End Set
    End Property

    ''' <summary>Puts a copy right after the sheet After and makes the copy the active sheet.</summary>
    Public Sub Copy(After As Worksheet)
        Dim book = Sheet.Workbook
        Dim copy = book.CloneSheet(book.GetSheetIndex(Sheet))
        book.SetSheetOrder(copy.SheetName, book.GetSheetIndex(After.Sheet) + 1)
        Call New Worksheet(copy).Activate()
    End Sub

    Public Sub Activate()
        Dim index = Sheet.Workbook.GetSheetIndex(Sheet)
        Sheet.Workbook.SetActiveSheet(index)
        Sheet.Workbook.SetSelectedTab(index)
    End Sub

    Public ReadOnly Property Columns(Index As Integer) As Range
        Get
            Return New Range(Me, 1, Index, LastRow, Index)
        End Get
    End Property

    Public ReadOnly Property Rows(Index As Integer) As Range
        Get
            Return New Range(Me, Index, 1, Index, LastColumn)
        End Get
    End Property

    ''' <summary>A cell or a block of cells by its A1 address, such as "D1:L1".</summary>
    Public ReadOnly Property Range(Address As String) As Range
        Get
            Dim area = CellRangeAddress.ValueOf(Address)
            Return New Range(Me, area.FirstRow + 1, area.FirstColumn + 1, area.LastRow + 1, area.LastColumn + 1)
        End Get
    End Property

    Public ReadOnly Property Cells(Row As Integer, Column As Integer) As Range
        Get
            Return New Range(Me, Row, Column, Row, Column)
        End Get
    End Property
End Class

''' <summary>A block of cells; rows and columns count from 1, as in Excel.</summary>
Public Class Range
    Private ReadOnly Owner As Worksheet
    Private ReadOnly FirstRow, FirstColumn, LastRow, LastColumn As Integer

    Friend Sub New(owner As Worksheet, firstRow As Integer, firstColumn As Integer, lastRow As Integer, lastColumn As Integer)
        Me.Owner = owner
        Me.FirstRow = firstRow
        Me.FirstColumn = firstColumn
        Me.LastRow = lastRow
        Me.LastColumn = lastColumn
    End Sub

    Public ReadOnly Property EntireColumn As Range
        Get
            Return New Range(Owner, 1, FirstColumn, Worksheet.LastRow, LastColumn)
        End Get
    End Property

    Public ReadOnly Property EntireRow As Range
        Get
            Return New Range(Owner, FirstRow, 1, LastRow, Worksheet.LastColumn)
        End Get
    End Property

    ''' <summary>
    ''' Deletes the range's columns, the way the program deletes: whole columns. The cells right
    ''' of them move left.
    ''' </summary>
    Public Sub Delete()
        Dim width = LastColumn - FirstColumn + 1
        For Each row As IRow In Owner.Sheet
            Dim last = row.LastCellNum
            For column = FirstColumn - 1 To last - 1
                Dim target = row.GetCell(column)
                If target IsNot Nothing Then row.RemoveCell(target)
                If row.GetCell(column + width) IsNot Nothing Then row.CopyCell(column + width, column)
            Next
        Next
    End Sub

    ''' <summary>Empties the range's cells.</summary>
    Public Sub Clear()
        For Each row As IRow In Owner.Sheet
            If row.RowNum + 1 < FirstRow OrElse row.RowNum + 1 > LastRow Then Continue For
            For column = FirstColumn - 1 To LastColumn - 1
                Dim cell = row.GetCell(column)
                If cell IsNot Nothing Then row.RemoveCell(cell)
            Next
        Next
    End Sub

    ''' <summary>The first cell of the range, row by row, whose text is What; else Nothing.</summary>
    Public Function Find(What As String) As Range
        For Each row As IRow In Owner.Sheet
            If row.RowNum + 1 < FirstRow OrElse row.RowNum + 1 > LastRow Then Continue For
            For column = FirstColumn To LastColumn
                Dim cell = Owner.Cells(row.RowNum + 1, column)
                If cell.Value?.ToString() = What Then Return cell
            Next
        Next
        Return Nothing
    End Function

    ''' <summary>The range's address, such as "$D$1", or "D$1" with ColumnAbsolute False.</summary>
    Public Function Address(Optional RowAbsolute As Boolean = True, Optional ColumnAbsolute As Boolean = True) As String
        Dim first = New CellReference(FirstRow - 1, FirstColumn - 1, RowAbsolute, ColumnAbsolute).FormatAsString()
        If FirstRow = LastRow AndAlso FirstColumn = LastColumn Then Return first
        Return first & ":" & New CellReference(LastRow - 1, LastColumn - 1, RowAbsolute, ColumnAbsolute).FormatAsString()
    End Function

    ''' <summary>The first cell's value: Nothing where it is empty, a Double for a number, else its text.</summary>
    Public ReadOnly Property Value As Object
        Get
            Dim cell = Owner.Sheet.GetRow(FirstRow - 1)?.GetCell(FirstColumn - 1)
            If cell Is Nothing Then Return Nothing
            Select Case cell.CellType
                Case CellType.Blank
                    Return Nothing
                Case CellType.Numeric
                    Return cell.NumericCellValue
                Case Else
                    Return cell.ToString()
            End Select
        End Get
    End Property
End Class
