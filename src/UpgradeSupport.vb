''' <summary>
''' Holds one shared NET_RpsTLB.IString instance, created once and reachable anywhere in this
''' assembly.
''' </summary>
Friend Module UpgradeSupport

	Friend RpsTLBIString_definst As New NET_RpsTLB.IString()

End Module
