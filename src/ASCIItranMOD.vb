''' <summary>
''' Holds strList, the shared text the code table is built into.
''' </summary>
Module ASCIItranMOD
    Public strList As String
End Module
