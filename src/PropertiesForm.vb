' Declares an empty public class and imports the DotNetBar namespace.
#Region " Imports "

Imports DevComponents.DotNetBar

#End Region

Public Class PropertiesForm

End Class
