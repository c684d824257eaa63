' Stand-in for the NET_RpsTLB type library, which can't be had here. It holds only what this
' project's files use: the IString class, whose members none of them call.
Public Class IString
End Class
