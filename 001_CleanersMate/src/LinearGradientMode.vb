''' <summary>
''' Gradient directions as integer codes 0 to 4, with None last.
''' </summary>
Public Enum LinearGradientMode As Integer
    Horizontal = 0
    Vertical = 1
    ForwardDiagonal = 2
    BackwardDiagonal = 3
    None = 4
End Enum
