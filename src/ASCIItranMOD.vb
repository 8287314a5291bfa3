''' <summary>
''' Filled by the ASCII list handler in frmMain before frmList is shown.
''' </summary>
Module ASCIItranMOD
    Public strList2 As String
End Module
