''' <summary>
''' Holds one event record as public string fields, each starting as an empty string rather than
''' Nothing, so any field can be read without a null check; nothing here parses or validates.
''' </summary>
Public Class DNPEvent
    Public EventCount As String = ""
    Public EventID As String = ""
    Public DateStr As String = ""
    Public TimeStr As String = ""
    Public Cause As String = ""
    Public Vld As String = ""
    Public lld As String = ""
    Public PF As String = ""
    Public KWld As String = ""
    Public KVARld As String = ""
    Public KVAld As String = ""
    Public TAPPosition As String = ""
    Public Vsource As String = ""
End Class
