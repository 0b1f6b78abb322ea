''' <summary>
''' Declares the TexBox1 class with no fields, methods or state in this declaration.
''' </summary>
Class TexBox1

    End Class
