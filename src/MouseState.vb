''' <summary>
''' Backed by a Byte; None = 0 is also an unset field's default.
''' </summary>
Friend Enum MouseState As Byte
    None = 0
    Over = 1
    Down = 2
    Block = 3
End Enum
