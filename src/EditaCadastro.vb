''' <summary>
''' The same record screen as NovoCadastro, under its own title.
''' </summary>
Public Class EditaCadastro

End Class
