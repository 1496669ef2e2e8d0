' Stand-in for Microsoft Excel's automation object "Excel.Application", the host program that
' CreateObject("Excel.Application") starts in frmCGXJ's export. Only the members that export calls:
' Workbooks.Add, a workbook's Worksheets(name) and SaveAs(path), Range(address).Value on the active
' sheet, Quit. SaveAs writes the cells that were set as tab-separated Unicode text, one line per row
' from row 1 to the last row set, columns A to the last column set (the form's file filter is .xls).
Namespace Global.Excel

    <System.Runtime.InteropServices.ProgId("Excel.Application")>
    Public Class Application
        Public ReadOnly Property Workbooks As New Workbooks

        ''' <summary>A cell of the active sheet, as Excel's Application.Range.</summary>
        Public Function Range(address As String) As Range
            Return Workbooks.Active.ActiveSheet.Range(address)
        End Function

        Public Sub Quit()
            Workbooks.Active = Nothing
        End Sub
    End Class

    Public Class Workbooks
        Friend Property Active As Workbook

        Public Function Add() As Workbook
            Active = New Workbook
            Return Active
        End Function
    End Class

    Public Class Workbook
        Private ReadOnly sheets As New List(Of Worksheet) From {New Worksheet("Sheet1")}

        Friend ReadOnly Property ActiveSheet As Worksheet
            Get
                Return sheets(0)
            End Get
        End Property

        Public Function Worksheets(name As String) As Worksheet
            Return sheets.First(Function(s) String.Equals(s.Name, name, StringComparison.OrdinalIgnoreCase))
        End Function

        Public Sub SaveAs(path As String)
            Dim cells = ActiveSheet.Cells
            Dim lastRow = If(cells.Count = 0, 0, cells.Keys.Max(Function(k) k.Item1))
            Dim lastCol = If(cells.Count = 0, 0, cells.Keys.Max(Function(k) k.Item2))
            Dim lines = Enumerable.Range(1, lastRow).Select(
                Function(r) String.Join(vbTab, Enumerable.Range(1, lastCol).Select(
                    Function(c) If(cells.ContainsKey(Tuple.Create(r, c)), Convert.ToString(cells(Tuple.Create(r, c))), ""))))
            System.IO.File.WriteAllLines(path, lines, System.Text.Encoding.Unicode)
        End Sub
    End Class

    Public Class Worksheet
        Public ReadOnly Property Name As String
        ''' <summary>Values set, by (row, column), both from 1.</summary>
        Friend ReadOnly Cells As New Dictionary(Of Tuple(Of Integer, Integer), Object)

        Public Sub New(name As String)
            Me.Name = name
        End Sub

        ''' <summary>One cell by its A1 address, such as "a1" or "K12".</summary>
        Public Function Range(address As String) As Range
            Dim letters = New String(address.TakeWhile(AddressOf Char.IsLetter).ToArray()).ToUpperInvariant()
            Dim col = letters.Aggregate(0, Function(n, ch) n * 26 + (AscW(ch) - AscW("A"c) + 1))
            Return New Range(Me, CInt(address.Substring(letters.Length)), col)
        End Function
    End Class

    Public Class Range
        Private ReadOnly sheet As Worksheet
        Private ReadOnly key As Tuple(Of Integer, Integer)

        Friend Sub New(sheet As Worksheet, row As Integer, col As Integer)
            Me.sheet = sheet
            key = Tuple.Create(row, col)
        End Sub

        Public Property Value As Object
            Get
                Dim v As Object = Nothing
                sheet.Cells.TryGetValue(key, v)
                Return v
            End Get
            Set(v As Object)
                sheet.Cells(key) = v
            End Set
        End Property
    End Class

End Namespace
