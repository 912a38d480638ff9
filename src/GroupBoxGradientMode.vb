''' <summary>
''' Gradient modes with fixed values 0 to 3, plus None set to 4.
''' </summary>
Public Enum GroupBoxGradientMode
    None = 4
    BackwardDiagonal = 3
    ForwardDiagonal = 2
    Horizontal = 0
    Vertical = 1
End Enum
