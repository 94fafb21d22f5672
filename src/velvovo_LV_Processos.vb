''' <summary>
''' Row type for the process set, with nullable Estado and Id columns.
''' </summary>
Public Class velvovo_LV_Processos
    Public Property Sigla As String
    Public Property Processo As String
    Public Property NomeFalecido As String
    Public Property Estado As Short?
    Public Property Id As Long?
End Class
