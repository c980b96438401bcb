''' <summary>
''' Public fields here form shared state: start and end coordinates, and an image.
''' </summary>
Module Module1
    Public StPosX, StPosY, EnPosX, EnPosY As Integer
    Public ScreenImg As Image
End Module
