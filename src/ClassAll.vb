''' <summary>
''' Serializable container holding one freshly created instance of each data class.
''' </summary>
<Serializable()> Public Class ClassAll

    Public PodaciL1 As New ClassL1
    Public PodaciE3 As New ClassE3
    Public PodaciG As New ClassG
    Public PodaciG2 As New ClassG2
    Public PodaciLV As New ClassLV

End Class
