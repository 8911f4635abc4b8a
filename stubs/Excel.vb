' STAND-IN for Excel (Excel.Application through COM), which this machine lacks: only the members that
' FRMEST's two XLS imports call. Workbooks.Open reads the real workbook through ExcelDataReader;
' Worksheets(N).Cells(LINHA, COLUNA).Value gives a cell's value (Nothing where the cell is empty).
Imports ExcelDataReader

<Runtime.InteropServices.ProgId("Excel.Application")>
Public Class EXCELAPLICACAO
    Public ReadOnly Workbooks As New EXCELPASTAS

    Public Sub Quit()
    End Sub
End Class

Public Class EXCELPASTAS
    Public Function Open(ByVal Filename As String) As EXCELPASTA
        Return New EXCELPASTA(Filename)
    End Function
End Class

Public Class EXCELPASTA
    Private ReadOnly FOLHAS As New List(Of EXCELFOLHA)

    Friend Sub New(ByVal ARQ As String)
        Using S As IO.Stream = IO.File.OpenRead(ARQ), R As IExcelDataReader = ExcelReaderFactory.CreateReader(S)
            Do
                Dim FOLHA As New EXCELFOLHA
                While R.Read()
                    Dim VALORES(R.FieldCount - 1) As Object
                    R.GetValues(VALORES)
                    FOLHA.LINHAS.Add(VALORES)
                End While
                FOLHAS.Add(FOLHA)
            Loop While R.NextResult()
        End Using
    End Sub

    Public ReadOnly Property Worksheets(ByVal INDICE As Integer) As EXCELFOLHA
        Get
            Return FOLHAS(INDICE - 1)
        End Get
    End Property
End Class

Public Class EXCELFOLHA
    Friend ReadOnly LINHAS As New List(Of Object())

    Public ReadOnly Property Cells(ByVal LINHA As Integer, ByVal COLUNA As Integer) As EXCELCELULA
        Get
            Dim CELULA As New EXCELCELULA
            If LINHA <= LINHAS.Count AndAlso COLUNA <= LINHAS(LINHA - 1).Length AndAlso Not IsDBNull(LINHAS(LINHA - 1)(COLUNA - 1)) Then
                CELULA.Value = LINHAS(LINHA - 1)(COLUNA - 1)
            End If
            Return CELULA
        End Get
    End Property
End Class

Public Class EXCELCELULA
    Public Value As Object
End Class
