Partial Public Class dsUdmeldMedlem
End Class
