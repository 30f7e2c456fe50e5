''' <summary>
''' The record screen that Diagnóstico's SAIR fills with the six suggestions and the two
''' three-line summaries.
''' </summary>
Public Class NovoCadastro

End Class
