' Stands in for Microsoft Excel on machines without it (there is no COM here): CreateObject("Excel.Application")
' makes ExcelApplication through its ProgId. It keeps no workbook and evaluates no formula; each cell is written
' to standard output in A1 form as it is set, e.g. "H38 = 2400000000" or "B4 = =C34/2".
<System.Runtime.InteropServices.ProgId("Excel.Application")> _
Public Class ExcelApplication
    Public Property Visible As Boolean

    Public ReadOnly Property Workbooks As New ExcelWorkbooks
End Class

Public Class ExcelWorkbooks
    Public Function Add() As ExcelWorkbook
        Return New ExcelWorkbook
    End Function
End Class

Public Class ExcelWorkbook
    Public ReadOnly Property ActiveSheet As New ExcelWorksheet
End Class

Public Class ExcelWorksheet
    Public WriteOnly Property Cells(ByVal row As Integer, ByVal column As Integer) As Object
        Set(ByVal value As Object)
            Console.WriteLine(Chr(64 + column) & row & " = " & CStr(value))
        End Set
    End Property
End Class
