''' <summary>
''' Holds one process-wide integer in a shared field that is read and written through a shared
''' property.
''' </summary>
Public Class Registration
    Friend Shared rcheck As Int32
    Public Shared Property regcheck() As Int32
        Get
            Return rcheck
        End Get
        Set(ByVal Value As Int32)
            rcheck = Value
        End Set
    End Property
End Class
