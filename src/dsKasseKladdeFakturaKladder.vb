Partial Public Class dsKasseKladdeFakturaKladder

End Class
