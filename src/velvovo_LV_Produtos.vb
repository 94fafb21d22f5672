''' <summary>
''' Declares a public class with an empty body, adding no members or logic.
''' </summary>
Public Class velvovo_LV_Produtos
End Class
