''' <summary>
''' What the text dialog shares with the rest of the program.
''' </summary>
Public Module Global1
    ''' <summary>The colour that the choice "默认" shows: the one the drawing view draws default-coloured entities in.</summary>
    Public bycolor As Color = Color.Black
    ''' <summary>The entity whose properties "设置所有" copies; Nothing until something sets it.</summary>
    Public copyentity As Object
End Module
