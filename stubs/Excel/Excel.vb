' Stands in for Microsoft Excel where it can't be had: the members that RENVALOR's export calls
' late-bound, made by CreateObject("Excel.Application"). It keeps the cells it is given, and when
' it is made visible it writes each workbook's first sheet to BookN.csv in the working folder.
' It is not Excel.
Namespace Excel

    <System.Runtime.InteropServices.ProgId("Excel.Application")>
    Public Class Application
        Private ReadOnly books As New List(Of Workbook)

        Public ReadOnly Property Workbooks As Application
            Get
                Return Me
            End Get
        End Property

        Public Function Add() As Workbook
            books.Add(New Workbook)
            Return books(books.Count - 1)
        End Function

        Public WriteOnly Property Visible As Boolean
            Set(value As Boolean)
                If Not value Then Return
                For Each book In books
                    Dim n = 1
                    While File.Exists("Book" & n & ".csv")
                        n += 1
                    End While
                    File.WriteAllText("Book" & n & ".csv", book.Sheet.ToCsv(), New UTF8Encoding(True))
                Next
                books.Clear()
            End Set
        End Property
    End Class

    Public Class Workbook
        Public ReadOnly Sheet As New Worksheet

        Public Function Worksheets(index As Integer) As Worksheet
            Return Sheet
        End Function
    End Class

    Public Class Worksheet
        Friend ReadOnly Values As New Dictionary(Of (Integer, Integer), Object)

        Public ReadOnly Property Cells As Range
            Get
                Return New Range(Me, 1, 1)
            End Get
        End Property

        ''' <summary>
        ''' A cell address such as "A2": column letters, then the row.
        ''' </summary>
        Public Function Range(address As String) As Range
            Dim col = 0, i = 0
            While Char.IsLetter(address(i))
                col = col * 26 + (AscW(Char.ToUpperInvariant(address(i))) - 64)
                i += 1
            End While
            Return New Range(Me, CInt(address.Substring(i)), col)
        End Function

        Friend Function ToCsv() As String
            Dim text As New StringBuilder
            If Values.Count = 0 Then Return ""
            Dim rows = Values.Keys.Max(Function(p) p.Item2), cols = Values.Keys.Max(Function(p) p.Item1)
            For r = 1 To rows
                For c = 1 To cols
                    If c > 1 Then text.Append(","c)
                    Dim v As Object = Nothing
                    Dim s = If(Values.TryGetValue((c, r), v), Convert.ToString(v), "")
                    If s.IndexOfAny({","c, """"c, ControlChars.Cr, ControlChars.Lf}) >= 0 Then s = """" & s.Replace("""", """""") & """"
                    text.Append(s)
                Next
                text.Append(ControlChars.CrLf)
            Next
            Return text.ToString()
        End Function
    End Class

    ''' <summary>
    ''' A block of cells from (Row, Column); Value set to a 2-D array fills the block from there.
    ''' </summary>
    Public Class Range
        Private ReadOnly sheet As Worksheet
        Private ReadOnly row, col As Integer

        Friend Sub New(sheet As Worksheet, row As Integer, col As Integer)
            Me.sheet = sheet
            Me.row = row
            Me.col = col
        End Sub

        Default Public Property Item(r As Integer, c As Integer) As Object
            Get
                Dim v As Object = Nothing
                sheet.Values.TryGetValue((col + c - 1, row + r - 1), v)
                Return v
            End Get
            Set(value As Object)
                sheet.Values((col + c - 1, row + r - 1)) = value
            End Set
        End Property

        Public Function Resize(rows As Integer, cols As Integer) As Range
            Return Me
        End Function

        Public WriteOnly Property Value As Object
            Set(value As Object)
                Dim block = TryCast(value, Array)
                If block Is Nothing OrElse block.Rank <> 2 Then
                    Item(1, 1) = value
                    Return
                End If
                For r = 0 To block.GetUpperBound(0)
                    For c = 0 To block.GetUpperBound(1)
                        Item(r + 1, c + 1) = block.GetValue(r, c)
                    Next
                Next
            End Set
        End Property

        Public ReadOnly Property EntireColumn As Range
            Get
                Return Me
            End Get
        End Property

        ''' <summary>
        ''' Column widths mean nothing in a CSV file.
        ''' </summary>
        Public Sub AutoFit()
        End Sub
    End Class
End Namespace
