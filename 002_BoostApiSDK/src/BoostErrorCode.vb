''' <summary>
''' Error codes by number: each member's value equals its suffix, and None is zero.
''' </summary>
Public Enum BoostErrorCode As Integer
    None = 0
    E0001 = 1
    E0005 = 5
    E0018 = 18
    E0046 = 46
    E0082 = 82
End Enum
