' STAND-IN for Word (Word.Application through COM), which this machine lacks: only the members that
' FRMEST's RELATORIO DOC calls. Documents.Open reads the file's text; SaveAs writes that text to the
' path it is given; Visible only keeps the value (there is no window to show).
<Runtime.InteropServices.ProgId("Word.Application")>
Public Class WORDAPLICACAO
    Public Visible As Boolean
    Public ReadOnly Documents As New WORDDOCUMENTOS
End Class

Public Class WORDDOCUMENTOS
    Public Function Open(ByVal FileName As String) As WORDDOCUMENTO
        Return New WORDDOCUMENTO With {.TEXTO = IO.File.ReadAllText(FileName)}
    End Function
End Class

Public Class WORDDOCUMENTO
    Friend TEXTO As String

    Public Sub SaveAs(ByVal FileName As String, Optional ByVal FileFormat As Integer = 0)
        IO.File.WriteAllText(FileName, TEXTO)
    End Sub
End Class
