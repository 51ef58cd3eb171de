' Stand-in for Excel's automation object ("Excel.Application") off Windows, where there is no COM:
' CreateObject finds Application by its ProgId. It has only the members that Button6_Click calls,
' named as in Excel's object model, and reads and writes the .xls file itself with NPOI.
Namespace Excel

    <System.Runtime.InteropServices.ProgId("Excel.Application")>
    Public Class Application
        Public Property Visible As Boolean
        Public ReadOnly Property Workbooks As New Workbooks

        ''' <summary>Ends the instance; like a hidden Excel, it drops what is still open unsaved.</summary>
        Public Sub Quit()
            Workbooks.Opened.Clear()
        End Sub
    End Class

    Public Class Workbooks
        Friend ReadOnly Opened As New List(Of Workbook)

        ''' <summary>The workbooks in the order they were opened, counted from 1.</summary>
        Default Public ReadOnly Property Item(Index As Integer) As Workbook
            Get
                Return Opened(Index - 1)
            End Get
        End Property

        ''' <summary>Reads the file; a missing file fails, as in Excel, and no workbook is made.</summary>
        Public Function Open(Filename As String) As Workbook
            Dim Book As New Workbook(Me, Filename)
            Opened.Add(Book)
            Return Book
        End Function
    End Class

    Public Class Workbook
        Private ReadOnly Owner As Workbooks
        Private ReadOnly FullName As String
        Private ReadOnly Book As NPOI.HSSF.UserModel.HSSFWorkbook

        Friend Sub New(Owner As Workbooks, Filename As String)
            Me.Owner = Owner
            FullName = LocalPath(Filename)
            Using File As New System.IO.FileStream(FullName, System.IO.FileMode.Open, System.IO.FileAccess.Read)
                Book = New NPOI.HSSF.UserModel.HSSFWorkbook(File)
            End Using
        End Sub

        ''' <summary>Off Windows, drive C: is read as the program's own folder.</summary>
        Private Shared Function LocalPath(Filename As String) As String
            If System.IO.Path.DirectorySeparatorChar = "\"c Then Return Filename
            If Filename.StartsWith("C:\", StringComparison.OrdinalIgnoreCase) Then
                Filename = System.IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, Filename.Substring(3))
            End If
            Return Filename.Replace("\"c, System.IO.Path.DirectorySeparatorChar)
        End Function

        Public ReadOnly Property ActiveSheet As Worksheet
            Get
                Return New Worksheet(Book.GetSheetAt(Book.ActiveSheetIndex))
            End Get
        End Property

        Public Sub Save()
            Using File As New System.IO.FileStream(FullName, System.IO.FileMode.Create, System.IO.FileAccess.Write)
                Book.Write(File)
            End Using
        End Sub

        Public Sub Close(Optional SaveChanges As Boolean = False)
            If SaveChanges Then Save()
            Owner.Opened.Remove(Me)
        End Sub
    End Class

    Public Class Worksheet
        Private ReadOnly Sheet As NPOI.SS.UserModel.ISheet

        Friend Sub New(Sheet As NPOI.SS.UserModel.ISheet)
            Me.Sheet = Sheet
        End Sub

        ''' <summary>One cell named in A1 form, such as "A1" or "DT1".</summary>
        Public ReadOnly Property Range(Cell1 As String) As Range
            Get
                Dim Reference As New NPOI.SS.Util.CellReference(Cell1)
                Return New Range(Sheet, Reference.Row, Reference.Col, 1, 1)
            End Get
        End Property
    End Class

    Public Class Range
        Private ReadOnly Sheet As NPOI.SS.UserModel.ISheet
        Private ReadOnly Row, Column, Rows, Columns As Integer

        Friend Sub New(Sheet As NPOI.SS.UserModel.ISheet, Row As Integer, Column As Integer, Rows As Integer, Columns As Integer)
            Me.Sheet = Sheet
            Me.Row = Row
            Me.Column = Column
            Me.Rows = Rows
            Me.Columns = Columns
        End Sub

        ''' <summary>The range of that many rows and columns from the same first cell.</summary>
        Public Function Resize(RowSize As Integer, ColumnSize As Integer) As Range
            Return New Range(Sheet, Row, Column, RowSize, ColumnSize)
        End Function

        ''' <summary>
        ''' Fills the range from a two-dimensional array: a Date goes in as a date, anything else as
        ''' its text, and Nothing leaves the cell empty.
        ''' </summary>
        Public WriteOnly Property Value As Object
            Set(Values As Object)
                For i = 0 To Rows - 1
                    Dim SheetRow = If(Sheet.GetRow(Row + i), Sheet.CreateRow(Row + i))
                    For j = 0 To Columns - 1
                        Dim Item As Object = Values(i, j)
                        Dim Cell = SheetRow.GetCell(Column + j)
                        If Cell IsNot Nothing Then SheetRow.RemoveCell(Cell)
                        If Item Is Nothing Then Continue For
                        Cell = SheetRow.CreateCell(Column + j)
                        If TypeOf Item Is Date Then
                            Cell.SetCellValue(CDate(Item))
                            Cell.CellStyle = DateStyle()
                        Else
                            Cell.SetCellValue(CStr(Item))
                        End If
                    Next
                Next
            End Set
        End Property

        ''' <summary>The workbook's style for dates, made once and found again on later saves.</summary>
        Private Function DateStyle() As NPOI.SS.UserModel.ICellStyle
            Dim Book = Sheet.Workbook
            Dim Format = NPOI.HSSF.UserModel.HSSFDataFormat.GetBuiltinFormat("m/d/yy")
            For i As Short = 0 To Book.NumCellStyles - 1
                If Book.GetCellStyleAt(i).DataFormat = Format Then Return Book.GetCellStyleAt(i)
            Next
            Dim Style = Book.CreateCellStyle()
            Style.DataFormat = Format
            Return Style
        End Function
    End Class

End Namespace
