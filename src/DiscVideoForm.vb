''' <summary>
''' Declares the public DiscVideoForm class, adding no members in this declaration.
''' </summary>
Public Class DiscVideoForm
End Class
