' Stand-in for Microsoft Excel, a host program that can't be had here. It has only the members
' that Database.DcExcel calls through CreateObject("Excel.Application"); made visible, it shows
' the cells it was given in a window instead of a workbook.
Imports System.Runtime.InteropServices

<ProgId("Excel.Application")>
Public Class Application
    Public ReadOnly Property Workbooks As New Workbooks

    Public Property Visible As Boolean
        Get
            Return Window IsNot Nothing AndAlso Window.Visible
        End Get
        Set(ByVal value As Boolean)
            ' Setting Visible to False does nothing here, unlike Excel, which hides its window.
            If Not value Then Return
            Dim cells As Worksheet = Workbooks.Last.Worksheets(1)
            Dim grid As New DataGridView With {.Name = "dgvCells", .Dock = DockStyle.Fill, .ColumnCount = cells.Columns, .AllowUserToAddRows = False}
            For c As Integer = 1 To cells.Columns
                grid.Columns(c - 1).HeaderText = ChrW(AscW("A"c) + c - 1)
            Next
            For r As Integer = 1 To cells.Rows
                grid.Rows.Add()
                For c As Integer = 1 To cells.Columns
                    grid.Rows(r - 1).Cells(c - 1).Value = cells.Cells(r, c)
                Next
            Next
            Window = New Form With {.Text = "Excel", .Width = 800, .Height = 500}
            Window.Controls.Add(grid)
            Window.Show()
        End Set
    End Property

    Private Window As Form
End Class

Public Class Workbooks
    Friend Last As Workbook

    Public Function Add() As Workbook
        Last = New Workbook
        Return Last
    End Function
End Class

Public Class Workbook
    Private ReadOnly Sheet As New Worksheet

    ''' <summary>
    ''' The index is ignored and every index gives the one sheet, unlike Excel, where each index
    ''' names its own worksheet.
    ''' </summary>
    Public ReadOnly Property Worksheets(ByVal index As Integer) As Worksheet
        Get
            Return Sheet
        End Get
    End Property
End Class

Public Class Worksheet
    Private ReadOnly Values As New Dictionary(Of String, Object)
    Friend Rows, Columns As Integer

    Public Property Cells(ByVal row As Integer, ByVal column As Integer) As Object
        Get
            Dim value As Object = Nothing
            Values.TryGetValue(row & "," & column, value)
            Return value
        End Get
        Set(ByVal value As Object)
            Values(row & "," & column) = value
            Rows = Math.Max(Rows, row)
            Columns = Math.Max(Columns, column)
        End Set
    End Property
End Class
