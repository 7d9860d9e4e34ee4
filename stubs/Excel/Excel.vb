' Stand-in for Excel's automation object ("Excel.Application"), for machines with no Excel and no
' COM. It holds only the members that frmOutputF calls and works on the .xlsx file through ClosedXML.
<ProgId("Excel.Application")>
Public Class Application
    Public ReadOnly Property Workbooks As Workbooks
    Public Property ActiveWorkbook As Workbook
    Public Property ActiveSheet As Worksheet

    Public Sub New()
        Workbooks = New Workbooks(Me)
    End Sub

    ' A sheet name the workbook lacks throws, as Excel's does.
    Public Function Worksheets(ByVal name As String) As Worksheet
        Return New Worksheet(Me, ActiveWorkbook, ActiveWorkbook.Book.Worksheet(name))
    End Function

    ' Ends this Excel, closing its workbook as Workbooks.Close does.
    Public Sub Quit()
        Workbooks.Close()
    End Sub
End Class

Public Class Workbooks
    Private ReadOnly App As Application

    Friend Sub New(ByVal app As Application)
        Me.App = app
    End Sub

    ' A missing file throws, as Excel's does.
    Public Sub Open(ByVal path As String)
        App.ActiveWorkbook = New Workbook(path)
    End Sub

    ' Saves nothing itself. On a changed workbook Excel asks whether to save, and a hidden Excel's
    ' prompt has no one to answer it: here that throws, and the workbook stays open.
    Public Sub Close()
        If App.ActiveWorkbook Is Nothing Then Return
        If Not App.ActiveWorkbook.Saved Then
            Throw New InvalidOperationException("Hidden Excel waits at its prompt to save the changed workbook.")
        End If
        App.ActiveWorkbook.Release()
        App.ActiveWorkbook = Nothing
        App.ActiveSheet = Nothing
    End Sub
End Class

Public Class Workbook
    Friend ReadOnly Book As XLWorkbook
    Private ReadOnly File As IO.FileStream
    Public Property Saved As Boolean = True

    ' While open, the file is held against writes by others, as Excel holds it.
    Friend Sub New(ByVal path As String)
        File = New IO.FileStream(path, IO.FileMode.Open, IO.FileAccess.ReadWrite, IO.FileShare.Read)
        Book = New XLWorkbook(File)
    End Sub

    Public Sub Save()
        Book.Save()
        Saved = True
    End Sub

    Friend Sub Release()
        Book.Dispose()
        File.Dispose()
    End Sub
End Class

Public Class Worksheet
    Private ReadOnly App As Application
    Private ReadOnly Book As Workbook
    Private ReadOnly Sheet As IXLWorksheet

    Friend Sub New(ByVal app As Application, ByVal book As Workbook, ByVal sheet As IXLWorksheet)
        Me.App = app
        Me.Book = book
        Me.Sheet = sheet
    End Sub

    Public Sub Activate()
        App.ActiveSheet = Me
    End Sub

    Public Function Cells(ByVal row As Integer, ByVal column As Integer) As Range
        Return New Range(Book, Sheet.Cell(row, column))
    End Function
End Class

Public Class Range
    Private ReadOnly Book As Workbook
    Private ReadOnly Cell As IXLCell

    Friend Sub New(ByVal book As Workbook, ByVal cell As IXLCell)
        Me.Book = book
        Me.Cell = cell
    End Sub

    ' Text stays text and numbers stay numbers.
    Public WriteOnly Property Value As Object
        Set(ByVal value As Object)
            Cell.Value = XLCellValue.FromObject(value)
            Book.Saved = False
        End Set
    End Property
End Class
