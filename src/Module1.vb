''' <summary>
''' Holds one shared Form1 reference that MyButton uses to reach Label1.
''' </summary>
Module Module1
    Public mainform As Form1
End Module
