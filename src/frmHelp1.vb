''' <summary>
''' Istruzioni attivazione: the steps of the activation screen.
''' </summary>
Public Class frmHelp1

End Class
