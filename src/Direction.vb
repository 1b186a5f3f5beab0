''' <summary>
''' The order prizes are given in: up from the first prize (1) or down from the last (-1).
''' </summary>
Public Enum Direction
    down = -1
    up = 1
End Enum
