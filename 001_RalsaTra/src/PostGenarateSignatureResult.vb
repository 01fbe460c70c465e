''' <summary>
''' Plain string holder for a generated signature's result, with no logic.
''' </summary>
Public Class PostGenarateSignatureResult

    Public Property data As String

    Public Property sequenceData As String

    Public Property signature As String
End Class
