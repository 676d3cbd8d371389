''' <summary>
''' Builds a trimmed copy of a worksheet in an Excel workbook, driving Excel through late-bound COM
''' automation. The single function opens the workbook read-only and duplicates the "Workfield"
''' sheet as "WORKdump". It then narrows the copy in three rounds. Each round finds a header text in
''' a fixed range of row 1 and deletes the sibling columns around it, so the matched column lands at
''' a fixed position. Between rounds, rows whose value in the newly placed column is zero are
''' cleared. Every later column index depends on the deletions made before it, so the rounds must
''' run in this order.
''' </summary>
Module Create_Workdump
    ''' <summary>
    ''' The workbook path and the sheet and header texts are fixed below. The file must exist and
    ''' each header must sit inside its search range, because each Find result is used without a
    ''' check. The Excel instance is left open and visible, with the dump sheet unsaved.
    ''' </summary>
    Public Function createworkdump()

        Dim WkBk As Object
        Dim BOP_PTH As String
        Dim Base_fields_LK1 As String
        Dim Base_fields_GH1 As String


        Dim file1 As String
        Dim SheetToAddAfter1 As String
        Dim SheetName6 As String

        SheetToAddAfter1 = "Workfield"
        SheetName6 = "WORKdump"
        ' Header texts searched in row 1; each round keeps only the column holding one of them out
        ' of its block.
        BOP_PTH = "PTH"
        Base_fields_GH1 = "GHE"
        Base_fields_LK1 = "LK1"
        file1 = "C:\tmp_prog\KALK_AS\db.xls"

        Dim y As Integer
        Dim lastrow As Integer
        Dim s As String
        Dim kol As String
        Dim xl As Object
        ' CreateObject starts a separate Excel instance, so every call on xl, WkBk and their
        ' sheets is late-bound and resolved at run time.
        xl = CreateObject("Excel.Application")
        xl.Visible = True ' show excel
        ' Opened read-only, so the dump sheet exists only in this session unless it is saved under
        ' another name.
        WkBk = xl.workbooks.Open(Filename:=file1, ReadOnly:=True)
        'create dump

        WkBk.Worksheets(SheetToAddAfter1).Copy(After:=WkBk.Worksheets(SheetToAddAfter1))
        ' Copying with After makes the new copy the active sheet, so ActiveSheet here is the
        ' duplicate; the rename fails if a sheet named WORKdump already exists.
        WkBk.ActiveSheet.Name = SheetName6


        WkBk.Worksheets(SheetName6).Activate


        ' Removing column A shifts every column left by one, so all header ranges and column
        ' indices below refer to positions after this shift.
        WkBk.Worksheets(SheetName6).Columns(1).Delete

        ' Address(True, False) yields a column-relative address such as "G$1", and Left takes its
        ' first character as the column letter; one letter is enough because the range stays
        ' within D to L.
        s = Left(WkBk.Worksheets(SheetName6).Range("D1:L1").Find(What:=BOP_PTH).Address(True, False), 1)
        ' Each case deletes columns 4 to 12 except the one holding PTH, always from the highest
        ' index down, so earlier deletions don't shift the columns still to be removed. Example:
        ' PTH in G deletes 12 to 8, then 6, 5 and 4. The three deletions left of G move it to
        ' column D, and everything from M onward moves eight places left.
        Select Case s


            Case "D"
                kol = 4
                WkBk.Worksheets(SheetName6).Columns(12).EntireColumn.Delete
                WkBk.Worksheets(SheetName6).Columns(11).EntireColumn.Delete
                WkBk.Worksheets(SheetName6).Columns(10).EntireColumn.Delete
                WkBk.Worksheets(SheetName6).Columns(9).EntireColumn.Delete
                WkBk.Worksheets(SheetName6).Columns(8).EntireColumn.Delete
                WkBk.Worksheets(SheetName6).Columns(7).EntireColumn.Delete
                WkBk.Worksheets(SheetName6).Columns(6).EntireColumn.Delete
                WkBk.Worksheets(SheetName6).Columns(5).EntireColumn.Delete

            Case "E"
                kol = 5
                WkBk.Worksheets(SheetName6).Columns(12).EntireColumn.Delete
                WkBk.Worksheets(SheetName6).Columns(11).EntireColumn.Delete
                WkBk.Worksheets(SheetName6).Columns(10).EntireColumn.Delete
                WkBk.Worksheets(SheetName6).Columns(9).EntireColumn.Delete
                WkBk.Worksheets(SheetName6).Columns(8).EntireColumn.Delete
                WkBk.Worksheets(SheetName6).Columns(7).EntireColumn.Delete
                WkBk.Worksheets(SheetName6).Columns(6).EntireColumn.Delete
                WkBk.Worksheets(SheetName6).Columns(4).EntireColumn.Delete

            Case "F"
                kol = 6
                WkBk.Worksheets(SheetName6).Columns(12).EntireColumn.Delete
                WkBk.Worksheets(SheetName6).Columns(11).EntireColumn.Delete
                WkBk.Worksheets(SheetName6).Columns(10).EntireColumn.Delete
                WkBk.Worksheets(SheetName6).Columns(9).EntireColumn.Delete
                WkBk.Worksheets(SheetName6).Columns(8).EntireColumn.Delete
                WkBk.Worksheets(SheetName6).Columns(7).EntireColumn.Delete
                WkBk.Worksheets(SheetName6).Columns(5).EntireColumn.Delete
                WkBk.Worksheets(SheetName6).Columns(4).EntireColumn.Delete

            Case "G"
                kol = 7
                WkBk.Worksheets(SheetName6).Columns(12).EntireColumn.Delete
                WkBk.Worksheets(SheetName6).Columns(11).EntireColumn.Delete
                WkBk.Worksheets(SheetName6).Columns(10).EntireColumn.Delete
                WkBk.Worksheets(SheetName6).Columns(9).EntireColumn.Delete
                WkBk.Worksheets(SheetName6).Columns(8).EntireColumn.Delete
                WkBk.Worksheets(SheetName6).Columns(6).EntireColumn.Delete
                WkBk.Worksheets(SheetName6).Columns(5).EntireColumn.Delete
                WkBk.Worksheets(SheetName6).Columns(4).EntireColumn.Delete
            Case "H"
                kol = 8
                WkBk.Worksheets(SheetName6).Columns(12).EntireColumn.Delete
                WkBk.Worksheets(SheetName6).Columns(11).EntireColumn.Delete
                WkBk.Worksheets(SheetName6).Columns(10).EntireColumn.Delete
                WkBk.Worksheets(SheetName6).Columns(9).EntireColumn.Delete
                WkBk.Worksheets(SheetName6).Columns(7).EntireColumn.Delete
                WkBk.Worksheets(SheetName6).Columns(6).EntireColumn.Delete
                WkBk.Worksheets(SheetName6).Columns(5).EntireColumn.Delete
                WkBk.Worksheets(SheetName6).Columns(4).EntireColumn.Delete
            Case "I"
                kol = 9
                WkBk.Worksheets(SheetName6).Columns(12).EntireColumn.Delete
                WkBk.Worksheets(SheetName6).Columns(11).EntireColumn.Delete
                WkBk.Worksheets(SheetName6).Columns(10).EntireColumn.Delete
                WkBk.Worksheets(SheetName6).Columns(8).EntireColumn.Delete
                WkBk.Worksheets(SheetName6).Columns(7).EntireColumn.Delete
                WkBk.Worksheets(SheetName6).Columns(6).EntireColumn.Delete
                WkBk.Worksheets(SheetName6).Columns(5).EntireColumn.Delete
                WkBk.Worksheets(SheetName6).Columns(4).EntireColumn.Delete

            Case "J"
                kol = 10
                WkBk.Worksheets(SheetName6).Columns(12).EntireColumn.Delete
                WkBk.Worksheets(SheetName6).Columns(11).EntireColumn.Delete
                WkBk.Worksheets(SheetName6).Columns(9).EntireColumn.Delete
                WkBk.Worksheets(SheetName6).Columns(8).EntireColumn.Delete
                WkBk.Worksheets(SheetName6).Columns(7).EntireColumn.Delete
                WkBk.Worksheets(SheetName6).Columns(6).EntireColumn.Delete
                WkBk.Worksheets(SheetName6).Columns(5).EntireColumn.Delete
                WkBk.Worksheets(SheetName6).Columns(4).EntireColumn.Delete

            Case "K"
                kol = 11
                WkBk.Worksheets(SheetName6).Columns(12).EntireColumn.Delete
                WkBk.Worksheets(SheetName6).Columns(10).EntireColumn.Delete
                WkBk.Worksheets(SheetName6).Columns(9).EntireColumn.Delete
                WkBk.Worksheets(SheetName6).Columns(8).EntireColumn.Delete
                WkBk.Worksheets(SheetName6).Columns(7).EntireColumn.Delete
                WkBk.Worksheets(SheetName6).Columns(6).EntireColumn.Delete
                WkBk.Worksheets(SheetName6).Columns(5).EntireColumn.Delete
                WkBk.Worksheets(SheetName6).Columns(4).EntireColumn.Delete

            Case "L"
                kol = 12
                WkBk.Worksheets(SheetName6).Columns(11).EntireColumn.Delete
                WkBk.Worksheets(SheetName6).Columns(10).EntireColumn.Delete
                WkBk.Worksheets(SheetName6).Columns(9).EntireColumn.Delete
                WkBk.Worksheets(SheetName6).Columns(8).EntireColumn.Delete
                WkBk.Worksheets(SheetName6).Columns(7).EntireColumn.Delete
                WkBk.Worksheets(SheetName6).Columns(6).EntireColumn.Delete
                WkBk.Worksheets(SheetName6).Columns(5).EntireColumn.Delete
                WkBk.Worksheets(SheetName6).Columns(4).EntireColumn.Delete
        End Select


        'clean base
        y = 2
        ' Walks column D from row 2 until the first blank cell. A row whose D value equals zero is
        ' cleared rather than deleted, so row numbers stay stable and the loop index skips
        ' nothing.
        While WkBk.Worksheets(SheetName6).Cells(y, 4).Value & "" <> ""
            If WkBk.Worksheets(SheetName6).Cells(y, 4).Value = 0 Then
                ' Clear empties contents and formatting but keeps the row, which leaves a gap in
                ' the data.
                WkBk.Worksheets(SheetName6).Rows(y).EntireRow.Clear
            End If
            y = y + 1
        End While
        ' The rows cleared above leave gaps in column F, so the GHE loop below runs at least to
        ' the row where this loop stopped.
        lastrow = y


        ' Finds GHE among F to J after the first round. The matching case removes the other four
        ' of columns 6 to 10, highest first, so GHE ends in column F and columns from K onward
        ' shift four places left. Example: GHE in H deletes 10, 9, 7 and 6, and the two deletions
        ' at 6 and 7 move H to F.
        s = Left(WkBk.Worksheets(SheetName6).Range("F1:J1").Find(What:=Base_fields_GH1).Address(True, False), 1)
        Select Case s


            Case "F"
                kol = 6
                WkBk.Worksheets(SheetName6).Columns(10).EntireColumn.Delete
                WkBk.Worksheets(SheetName6).Columns(9).EntireColumn.Delete
                WkBk.Worksheets(SheetName6).Columns(8).EntireColumn.Delete
                WkBk.Worksheets(SheetName6).Columns(7).EntireColumn.Delete
            Case "G"
                kol = 7
                WkBk.Worksheets(SheetName6).Columns(10).EntireColumn.Delete
                WkBk.Worksheets(SheetName6).Columns(9).EntireColumn.Delete
                WkBk.Worksheets(SheetName6).Columns(8).EntireColumn.Delete
                WkBk.Worksheets(SheetName6).Columns(6).EntireColumn.Delete
            Case "H"
                kol = 8
                WkBk.Worksheets(SheetName6).Columns(10).EntireColumn.Delete
                WkBk.Worksheets(SheetName6).Columns(9).EntireColumn.Delete
                WkBk.Worksheets(SheetName6).Columns(7).EntireColumn.Delete
                WkBk.Worksheets(SheetName6).Columns(6).EntireColumn.Delete
            Case "I"
                kol = 9
                WkBk.Worksheets(SheetName6).Columns(10).EntireColumn.Delete
                WkBk.Worksheets(SheetName6).Columns(8).EntireColumn.Delete
                WkBk.Worksheets(SheetName6).Columns(7).EntireColumn.Delete
                WkBk.Worksheets(SheetName6).Columns(6).EntireColumn.Delete
            Case "J"
                kol = 10
                WkBk.Worksheets(SheetName6).Columns(9).EntireColumn.Delete
                WkBk.Worksheets(SheetName6).Columns(8).EntireColumn.Delete
                WkBk.Worksheets(SheetName6).Columns(7).EntireColumn.Delete
                WkBk.Worksheets(SheetName6).Columns(6).EntireColumn.Delete

        End Select


        y = 2
        ' Runs at least up to lastrow, the first row where column D was blank, and then continues
        ' while column F has a value. Rows with zero in F are cleared the same way as in the first
        ' pass.
        While y < lastrow OrElse WkBk.Worksheets(SheetName6).Cells(y, 6).Value & "" <> ""
            If WkBk.Worksheets(SheetName6).Cells(y, 6).Value = 0 Then
                WkBk.Worksheets(SheetName6).Rows(y).EntireRow.Clear
            End If
            y = y + 1
        End While


        ' Searches LK1 in M to P. Each case also removes three of columns 21 to 24, keeping the
        ' one at the same offset as the LK1 column, again deleting in descending order. Example:
        ' LK1 in O deletes 24, 22, 21, 16, 14 and 13. O moves to M, columns 17 to 20 move to N
        ' through Q, and the kept column 23 drops five places to R. Every case ends with this same
        ' layout.
        s = Left(WkBk.Worksheets(SheetName6).Range("M1:P1").Find(What:=Base_fields_LK1).Address(True, False), 1)
        Select Case s


            Case "M"
                kol = 13
                WkBk.Worksheets(SheetName6).Columns(24).EntireColumn.Delete
                WkBk.Worksheets(SheetName6).Columns(23).EntireColumn.Delete
                WkBk.Worksheets(SheetName6).Columns(22).EntireColumn.Delete
                WkBk.Worksheets(SheetName6).Columns(16).EntireColumn.Delete
                WkBk.Worksheets(SheetName6).Columns(15).EntireColumn.Delete
                WkBk.Worksheets(SheetName6).Columns(14).EntireColumn.Delete
            Case "N"
                kol = 14
                WkBk.Worksheets(SheetName6).Columns(24).EntireColumn.Delete
                WkBk.Worksheets(SheetName6).Columns(23).EntireColumn.Delete
                WkBk.Worksheets(SheetName6).Columns(21).EntireColumn.Delete
                WkBk.Worksheets(SheetName6).Columns(16).EntireColumn.Delete
                WkBk.Worksheets(SheetName6).Columns(15).EntireColumn.Delete
                WkBk.Worksheets(SheetName6).Columns(13).EntireColumn.Delete
            Case "O"
                kol = 15
                WkBk.Worksheets(SheetName6).Columns(24).EntireColumn.Delete
                WkBk.Worksheets(SheetName6).Columns(22).EntireColumn.Delete
                WkBk.Worksheets(SheetName6).Columns(21).EntireColumn.Delete
                WkBk.Worksheets(SheetName6).Columns(16).EntireColumn.Delete
                WkBk.Worksheets(SheetName6).Columns(14).EntireColumn.Delete
                WkBk.Worksheets(SheetName6).Columns(13).EntireColumn.Delete
            Case "P"
                kol = 16
                WkBk.Worksheets(SheetName6).Columns(23).EntireColumn.Delete
                WkBk.Worksheets(SheetName6).Columns(22).EntireColumn.Delete
                WkBk.Worksheets(SheetName6).Columns(21).EntireColumn.Delete
                WkBk.Worksheets(SheetName6).Columns(15).EntireColumn.Delete

                WkBk.Worksheets(SheetName6).Columns(14).EntireColumn.Delete
                WkBk.Worksheets(SheetName6).Columns(13).EntireColumn.Delete

        End Select

        ' With the retained layout ending at column R, this deletes column S through IV, the last
        ' column of the .xls grid, so nothing to the right of the kept columns survives.
        WkBk.Worksheets(SheetName6).Range("S1:IV1").EntireColumn.Delete

        ' Only the local reference is released; the workbook stays open in the visible Excel
        ' instance, which is not closed here.
        WkBk = Nothing
    End Function
End Module
