''' <summary>
''' Values run 1 to 3, so an unset TipoTela (0) matches none.
''' </summary>
Public Enum TipoTela
    Inclusao = 1
    Alteracao = 2
    Detalhes = 3
End Enum
