''' <summary>
''' The program's global switches.
''' </summary>
Public Module MdlGlobalVariable
    ''' <summary>Set while the control key is held down in the Lanbelio window.</summary>
    Public iscontrolkeydown As Boolean
    ''' <summary>1 while texts are being picked one by one in the drawing view: a click then picks
    ''' the text instead of opening the text dialog. 0 otherwise.</summary>
    Public SelectSimilar As Integer

    Public Sub SelectSimilarEntities(mode As Integer)
        SelectSimilar = mode
    End Sub
End Module
