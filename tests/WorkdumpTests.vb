Public Class WorkdumpTests
    Implements IDisposable

    ' Columns of Workfield, from 0 (A), that the dump keeps, in the dump's order A to R: the base
    ' fields B–D, PTH, N, GHE, T–Y, LK1, AD–AG and the column that goes with LK1.
    Private Shared Function Kept(pth As Integer, ghe As Integer, lk1 As Integer) As Integer()
        Return {1, 2, 3, pth, 13, ghe, 19, 20, 21, 22, 23, 24, lk1, 29, 30, 31, 32, lk1 + 8}
    End Function

    Private ReadOnly Drives As String = IO.Path.Combine(IO.Path.GetTempPath(), Guid.NewGuid().ToString())
    Private ReadOnly File As String = IO.Path.Combine(Drives, "drive_c", "tmp_prog", "KALK_AS", "db.xls")

    Public Sub New()
        Environment.SetEnvironmentVariable("EXCEL_STUB_DRIVES", Drives)
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        IO.Directory.Delete(Drives, True)
    End Sub

    ''' <summary>
    ''' Writes db.xls where createworkdump reads it: Workfield with 37 columns A–AK, headed
    ''' PTH, GHE and LK1 where given and LK1_Std eight columns right of LK1, and a sheet after it.
    ''' Each data cell holds 100 × its row + its column, but PTH and GHE hold the values given.
    ''' </summary>
    Private Sub WriteDb(pth As Integer, ghe As Integer, lk1 As Integer, pthValues As Double(), gheValues As Double())
        Dim book As New NPOI.HSSF.UserModel.HSSFWorkbook()
        Dim sheet = book.CreateSheet("Workfield")
        book.CreateSheet("Preise")
        Dim header = sheet.CreateRow(0)
        For column = 0 To 36
            header.CreateCell(column).SetCellValue("C" & column)
        Next
        header.GetCell(pth).SetCellValue("PTH")
        header.GetCell(ghe).SetCellValue("GHE")
        header.GetCell(lk1).SetCellValue("LK1")
        header.GetCell(lk1 + 8).SetCellValue("LK1_Std")
        For row = 1 To pthValues.Length
            Dim cells = sheet.CreateRow(row)
            For column = 0 To 36
                cells.CreateCell(column).SetCellValue(100 * row + column)
            Next
            cells.GetCell(pth).SetCellValue(pthValues(row - 1))
            cells.GetCell(ghe).SetCellValue(gheValues(row - 1))
        Next
        IO.Directory.CreateDirectory(IO.Path.GetDirectoryName(File))
        Using stream = IO.File.Create(File)
            book.Write(stream)
        End Using
    End Sub

    Private Shared Function Text(row As NPOI.SS.UserModel.IRow) As String()
        If row Is Nothing Then Return {}
        Return Enumerable.Range(0, Math.Max(0, CInt(row.LastCellNum))).Select(Function(c) If(row.GetCell(c)?.ToString(), "")).ToArray()
    End Function

    Private Shared Function Dump() As NPOI.HSSF.UserModel.HSSFWorkbook
        Return Excel.Application.Running.Last().Workbooks.Last().Book
    End Function

    <Fact>
    Public Sub Functest01BuildsTheTrimmedWorkdumpRightAfterWorkfield()
        WriteDb(6, 14, 25, {2, 3, 0, 1, 4}, {1, 0, 2, 0, 5})
        Dim before = IO.File.ReadAllBytes(File)
        Dim original = New NPOI.HSSF.UserModel.HSSFWorkbook(New IO.MemoryStream(before)).GetSheet("Workfield")
        Dim workfield = Enumerable.Range(0, 6).Select(Function(r) Text(original.GetRow(r))).ToArray()
        Using main As New Kalk_AS()
            Click(main.TabPage2.Controls.Find("Button12", True).Single())
        End Using

        Dim book = Dump()
        Assert.Equal({"Workfield", "WORKdump", "Preise"}, Enumerable.Range(0, book.NumberOfSheets).Select(Function(i) book.GetSheetName(i)))
        Dim sheet = book.GetSheet("WORKdump")
        Dim keep = Kept(6, 14, 25)
        Assert.Equal(keep.Select(Function(c) workfield(0)(c)), Text(sheet.GetRow(0)))
        Assert.Equal("PTH", sheet.GetRow(0).GetCell(3).ToString())
        Assert.Equal("GHE", sheet.GetRow(0).GetCell(5).ToString())
        Assert.Equal("LK1", sheet.GetRow(0).GetCell(12).ToString())
        ' Rows 2 and 6 stay; rows 3 and 5 are cleared for GHE 0, row 4 for PTH 0: the GHE loop goes
        ' on past the row that the PTH loop cleared.
        Assert.Equal(keep.Select(Function(c) workfield(1)(c)), Text(sheet.GetRow(1)))
        For Each cleared In {2, 3, 4}
            Assert.Empty(Text(sheet.GetRow(cleared)).Where(Function(t) t <> ""))
        Next
        Assert.Equal(keep.Select(Function(c) workfield(5)(c)), Text(sheet.GetRow(5)))
        Assert.Equal(workfield, Enumerable.Range(0, 6).Select(Function(r) Text(book.GetSheet("Workfield").GetRow(r))))
        Assert.Equal(before, IO.File.ReadAllBytes(File))
    End Sub

    <Fact>
    Public Sub TheLastColumnOfEachGroupIsKeptTheSameWay()
        WriteDb(12, 18, 28, {5, 0}, {4, 7})
        Create_Workdump.createworkdump()
        Dim sheet = Dump().GetSheet("WORKdump")
        Dim keep = Kept(12, 18, 28)
        Assert.Equal(keep.Select(Function(c) If(c = 12, "PTH", If(c = 18, "GHE", If(c = 28, "LK1", If(c = 36, "LK1_Std", "C" & c))))), Text(sheet.GetRow(0)))
        Assert.Equal(keep.Select(Function(c) If(c = 12, "5", If(c = 18, "4", (100 + c).ToString()))), Text(sheet.GetRow(1)))
        Assert.Empty(Text(sheet.GetRow(2)).Where(Function(t) t <> ""))
    End Sub

    <Fact>
    Public Sub WithoutPTHInTheMachineTypeColumnsTheCallFails()
        WriteDb(13, 14, 25, {1}, {1})
        Assert.Throws(Of NullReferenceException)(Sub() Create_Workdump.createworkdump())
    End Sub
End Class
