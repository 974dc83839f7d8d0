' Checks a licence with the web service and prints the outcome, or the error.
' Uso: Esempio <indirizzo del servizio> <codice licenza>
Module Esempio

    Sub Main(ByVal args() As String)
        Dim finito As New Threading.ManualResetEvent(False)
        Dim servizio As New ServizioAttivazioni() With {.Url = args(0)}
        AddHandler servizio.VerificaLicenzaCompleted,
            Sub(sender, e)
                If e.Error IsNot Nothing Then
                    Console.WriteLine("Errore: " & e.Error.Message)
                ElseIf e.Result Then
                    Console.WriteLine("Licenza " & args(1) & " valida")
                Else
                    Console.WriteLine("Licenza " & args(1) & " rifiutata")
                End If
                finito.Set()
            End Sub
        servizio.VerificaLicenzaAsync(args(1))
        finito.WaitOne()
    End Sub

End Module
