''' <summary>
''' Declares a class whose shown body holds no members, fields or logic.
''' </summary>
Public Class Ajout_résident

End Class
