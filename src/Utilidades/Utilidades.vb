' Declares the ConexionBD and Redimensionar classes inside the Utilidades namespace.
Namespace Utilidades
Public Class ConexionBD
End Class

Public Class Redimensionar
End Class
End Namespace
