' Stand-in for Excel's automation object ("Excel.Application"), for machines with no Excel and no
' COM. It holds only the members that frmOutputF calls and works on the .xlsx file through ClosedXML.
<ProgId("Excel.Application")>
Public Class Application
    Friend Workbook As XLWorkbook
    Public ReadOnly Property Workbooks As Workbooks
    Public Property ActiveSheet As Worksheet

    Public Sub New()
        Workbooks = New Workbooks(Me)
    End Sub

    ' A sheet name the workbook lacks throws, as Excel's does.
    Public Function Worksheets(ByVal name As String) As Worksheet
        Return New Worksheet(Me, Workbook.Worksheet(name))
    End Function
End Class

Public Class Workbooks
    Private ReadOnly App As Application

    Friend Sub New(ByVal app As Application)
        Me.App = app
    End Sub

    ' A missing file throws, as Excel's does.
    Public Sub Open(ByVal path As String)
        App.Workbook = New XLWorkbook(path)
    End Sub

    ' Saves to the opened file, as answering "Save" at Excel's prompt, then closes it.
    Public Sub Close()
        App.Workbook.Save()
        App.Workbook.Dispose()
        App.Workbook = Nothing
        App.ActiveSheet = Nothing
    End Sub
End Class

Public Class Worksheet
    Private ReadOnly App As Application
    Private ReadOnly Sheet As IXLWorksheet

    Friend Sub New(ByVal app As Application, ByVal sheet As IXLWorksheet)
        Me.App = app
        Me.Sheet = sheet
    End Sub

    Public Sub Activate()
        App.ActiveSheet = Me
    End Sub

    Public Function Cells(ByVal row As Integer, ByVal column As Integer) As Range
        Return New Range(Sheet.Cell(row, column))
    End Function
End Class

Public Class Range
    Private ReadOnly Cell As IXLCell

    Friend Sub New(ByVal cell As IXLCell)
        Me.Cell = cell
    End Sub

    ' Text stays text and numbers stay numbers.
    Public WriteOnly Property Value As Object
        Set(ByVal value As Object)
            Cell.Value = XLCellValue.FromObject(value)
        End Set
    End Property
End Class
