' Stand-in for Microsoft.Office.Interop.Excel (Application, Workbooks, Workbook, Sheets, Worksheet, Range).
' Excel is a host program that can't be had here: cells are kept in memory and SaveAs writes them
' to the named file as tab-separated text, one block a sheet.
Imports System.IO
Imports System.Runtime.InteropServices
Imports System.Text

Namespace Microsoft.Office.Interop.Excel

    ''' <summary>The Excel program; its ProgId lets CreateObject("Excel.Application") make it.</summary>
    <ProgId("Excel.Application")>
    Public Class Application
        Public ReadOnly Property Workbooks As New Workbooks()
        ''' <summary>Whether Excel asks before it overwrites a file (this stand-in never asks).</summary>
        Public Property DisplayAlerts As Boolean = True

        ''' <summary>Ends the program: every open workbook is closed without saving.</summary>
        Public Sub Quit()
            For Each wb In Workbooks.Terbuka.ToList()
                wb.Close()
            Next
        End Sub
    End Class

    Public Class Workbooks
        Friend ReadOnly Terbuka As New List(Of Workbook)

        ''' <summary>A new workbook holding one empty sheet, "Sheet1".</summary>
        Public Function Add() As Workbook
            Dim wb As New Workbook(Me)
            wb.Sheets.Add()
            wb.Sheets(1).Name = "Sheet1"
            Terbuka.Add(wb)
            Return wb
        End Function
    End Class

    Public Class Workbook
        Private ReadOnly _pemilik As Workbooks

        Friend Sub New(pemilik As Workbooks)
            _pemilik = pemilik
            Sheets = New Sheets(Me)
        End Sub

        Public ReadOnly Property Sheets As Sheets

        ''' <summary>Writes every sheet as tab-separated rows, each block headed by the sheet name.</summary>
        Public Sub SaveAs(Filename As Object)
            Dim sb As New StringBuilder()
            For Each ws In Sheets.Daftar
                sb.Append(ws.Name).Append(vbCrLf)
                ws.TulisTab(sb)
                sb.Append(vbCrLf)
            Next
            File.WriteAllText(CStr(Filename), sb.ToString(), Encoding.UTF8)
        End Sub

        ''' <summary>Closes the workbook; SaveChanges is not needed, as it is closed without saving.</summary>
        Public Sub Close(Optional SaveChanges As Object = Nothing)
            _pemilik.Terbuka.Remove(Me)
        End Sub
    End Class

    Public Class Sheets
        Friend ReadOnly Daftar As New List(Of Worksheet)
        Private ReadOnly _buku As Workbook

        Friend Sub New(buku As Workbook)
            _buku = buku
        End Sub

        Public ReadOnly Property Count As Integer
            Get
                Return Daftar.Count
            End Get
        End Property

        ''' <summary>A sheet by its 1-based position or by its name.</summary>
        Default Public ReadOnly Property Item(Index As Object) As Worksheet
            Get
                If TypeOf Index Is String Then Return Daftar.First(Function(w) w.Name = CStr(Index))
                Return Daftar(CInt(Index) - 1)
            End Get
        End Property

        ''' <summary>A new empty sheet before Before, after After, or else before the first sheet.</summary>
        Public Function Add(Optional Before As Object = Nothing, Optional After As Object = Nothing) As Worksheet
            Dim ws As New Worksheet()
            ws.Name = "Sheet" & (Daftar.Count + 1)
            Sisipkan(ws, Before, After)
            Return ws
        End Function

        Friend Sub Sisipkan(ws As Worksheet, Before As Object, After As Object)
            ws.Parent = Me
            If After IsNot Nothing Then
                Daftar.Insert(Daftar.IndexOf(DirectCast(After, Worksheet)) + 1, ws)
            ElseIf Before IsNot Nothing Then
                Daftar.Insert(Daftar.IndexOf(DirectCast(Before, Worksheet)), ws)
            Else
                Daftar.Insert(0, ws)
            End If
        End Sub
    End Class

    Public Class Worksheet
        ' Cell values by (row, column), both 1-based.
        Friend ReadOnly Nilai As New Dictionary(Of Tuple(Of Integer, Integer), Object)
        Friend Parent As Sheets

        Public Property Name As String

        ''' <summary>All cells; Cells(row, column) is one cell, and assigning to it sets its value.</summary>
        Public ReadOnly Property Cells As Range
            Get
                Return New Range(Me, 1, 1, Integer.MaxValue, Integer.MaxValue)
            End Get
        End Property

        ''' <summary>All columns; Columns("A1") is the column range of that address.</summary>
        Public ReadOnly Property Columns As Range
            Get
                Return New Range(Me, 1, 1, Integer.MaxValue, Integer.MaxValue, True)
            End Get
        End Property

        ''' <summary>Copies the sheet (name and values) into the workbook that owns Before or After.</summary>
        Public Sub Copy(Optional Before As Object = Nothing, Optional After As Object = Nothing)
            Dim salinan As New Worksheet()
            salinan.Name = Name
            For Each kv In Nilai
                salinan.Nilai(kv.Key) = kv.Value
            Next
            Dim tujuan As Worksheet = DirectCast(If(After, Before), Worksheet)
            tujuan.Parent.Sisipkan(salinan, Before, After)
        End Sub

        Friend Sub TulisTab(sb As StringBuilder)
            If Nilai.Count = 0 Then Return
            Dim maxBaris = Nilai.Keys.Max(Function(k) k.Item1)
            Dim maxKolom = Nilai.Keys.Max(Function(k) k.Item2)
            For r = 1 To maxBaris
                Dim sel As New List(Of String)
                For c = 1 To maxKolom
                    Dim v As Object = Nothing
                    Nilai.TryGetValue(Tuple.Create(r, c), v)
                    sel.Add(Replace(Replace(Convert.ToString(v), vbTab, " "), vbCrLf, " "))
                Next
                sb.Append(String.Join(vbTab, sel)).Append(vbCrLf)
            Next
        End Sub
    End Class

    ''' <summary>A block of cells from (Baris1, Kolom1) to (Baris2, Kolom2), 1-based.</summary>
    Public Class Range
        Private ReadOnly _sheet As Worksheet
        Private ReadOnly _baris1, _kolom1, _baris2, _kolom2 As Integer
        Private ReadOnly _kolomSaja As Boolean

        Friend Sub New(sheet As Worksheet, baris1 As Integer, kolom1 As Integer, baris2 As Integer, kolom2 As Integer, Optional kolomSaja As Boolean = False)
            _sheet = sheet
            _baris1 = baris1 : _kolom1 = kolom1 : _baris2 = baris2 : _kolom2 = kolom2
            _kolomSaja = kolomSaja
        End Sub

        ''' <summary>
        ''' Item(row, column) is one cell counted from this range's corner; Item("A1") or Item("A1:M1")
        ''' an address (whole columns when this range is Columns). Assigning sets the value of each cell.
        ''' </summary>
        Default Public Property Item(RowIndex As Object, Optional ColumnIndex As Object = Nothing) As Object
            Get
                Return Bagian(RowIndex, ColumnIndex)
            End Get
            Set(value As Object)
                Bagian(RowIndex, ColumnIndex).Value = value
            End Set
        End Property

        Public Function Range(Cell1 As Object) As Range
            Return Bagian(Cell1, Nothing)
        End Function

        ''' <summary>The value of the range's first cell; assigning sets every cell of a bounded range.</summary>
        Public Property Value As Object
            Get
                Dim v As Object = Nothing
                _sheet.Nilai.TryGetValue(Tuple.Create(_baris1, _kolom1), v)
                Return v
            End Get
            Set(value As Object)
                Dim baris2 = If(_baris2 = Integer.MaxValue, _baris1, _baris2)
                Dim kolom2 = If(_kolom2 = Integer.MaxValue, _kolom1, _kolom2)
                For r = _baris1 To baris2
                    For c = _kolom1 To kolom2
                        _sheet.Nilai(Tuple.Create(r, c)) = value
                    Next
                Next
            End Set
        End Property

        ' Look only: widths, fonts and fills are kept on the range but not written by SaveAs.
        Public Property ColumnWidth As Object
        Public ReadOnly Property Font As New Font()
        Public ReadOnly Property Interior As New Interior()

        Private Function Bagian(RowIndex As Object, ColumnIndex As Object) As Range
            If TypeOf RowIndex Is String AndAlso ColumnIndex Is Nothing Then
                Dim bagianAlamat = CStr(RowIndex).Split(":"c)
                Dim a = Sel(bagianAlamat(0))
                Dim b = Sel(bagianAlamat(bagianAlamat.Length - 1))
                If _kolomSaja Then Return New Range(_sheet, 1, a.Item2, Integer.MaxValue, b.Item2)
                Return New Range(_sheet, a.Item1, a.Item2, b.Item1, b.Item2)
            End If
            Dim r = _baris1 + CInt(RowIndex) - 1
            Dim c = _kolom1 + CInt(ColumnIndex) - 1
            Return New Range(_sheet, r, c, r, c)
        End Function

        ''' <summary>Row and column of an address such as "B12".</summary>
        Private Shared Function Sel(alamat As String) As Tuple(Of Integer, Integer)
            Dim kolom As Integer = 0
            Dim i As Integer = 0
            alamat = alamat.Trim().Replace("$", "").ToUpperInvariant()
            Do While i < alamat.Length AndAlso Char.IsLetter(alamat(i))
                kolom = kolom * 26 + (AscW(alamat(i)) - AscW("A"c) + 1)
                i += 1
            Loop
            Dim baris As Integer = If(i < alamat.Length, CInt(alamat.Substring(i)), 1)
            Return Tuple.Create(baris, kolom)
        End Function
    End Class

    Public Class Font
        Public Property Bold As Object
        Public Property Size As Object
    End Class

    Public Class Interior
        Public Property Color As Object
    End Class

End Namespace
