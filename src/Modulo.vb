''' <summary>
''' Lazily opens one shared PRDataBase through the ManutBD from Geral.goGeral and caches it in a
''' module field, so later calls reuse it.
''' </summary>
Module Modulo

    Dim moMDB As PRInfraStr.MDI.GDD.PRDataBase

    Function goMDB() As PRInfraStr.MDI.GDD.PRDataBase
        Try
            If moMDB Is Nothing Then
                moMDB = goTrataBD.AbrePRBanco
            End If

            Return moMDB

        Catch ex As Exception
            ' If opening fails, the field stays Nothing, so the next call retries; the error keeps
            ' its message and wraps the original.
            Throw New Exception(ex.Message, ex)
        End Try
    End Function


    Function goTrataBD() As PRInfraStr.MDI.GDD.ManutBD
        Return Geral.goGeral.getManutBD
    End Function

    Sub Encerrar()
    End Sub


End Module
