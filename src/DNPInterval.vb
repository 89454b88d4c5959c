''' <summary>
''' Holds one interval record entirely as public strings, each initialised to an empty string so an
''' unfilled field reads as empty instead of Nothing. Several quantities are kept as a group of
''' neighbouring fields: a present value with max and min, and for some a dmd field as well. The
''' class does no conversion, range checking or arithmetic between these fields.
''' </summary>
Public Class DNPInterval
    Public EventID As String = ""
    Public IntervalDate As String = ""
    Public Time As String = ""
    Public Vld As String = ""
    Public VldMax As String = ""
    Public VldMin As String = ""
    Public Vlddmd As String = ""
    Public lld As String = ""
    Public lldMax As String = ""
    Public lldMin As String = ""
    Public llddmd As String = ""
    Public PF As String = ""
    Public PFKVAmax As String = ""
    Public PFKVAmin As String = ""
    Public KWld As String = ""
    Public KWldmax As String = ""
    Public KWldmin As String = ""
    Public KWlddmd As String = ""
    Public KVARld As String = ""
    Public KVARldMax As String = ""
    Public KVARldMin As String = ""
    Public KVARlddmd As String = ""
    Public KVAld As String = ""
    Public KVAldmax As String = ""
    Public KVAldmin As String = ""
    Public KVAlddmd As String = ""
    Public TapPosition As String = ""
    Public TapMax As String = ""
    Public TapMin As String = ""
    Public TotalOPSHi As String = ""
    Public TotalOPSLo As String = ""
    Public Vsrc As String = ""

End Class
