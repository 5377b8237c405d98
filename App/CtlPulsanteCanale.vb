''' <summary>
''' Declares the class with no members or behavior defined here.
''' </summary>
Public Class CtlPulsanteCanale

End Class
