' Exposes one shared NET_RpsTLB.IString instance to code in the same assembly.
Option Strict Off
Option Explicit On
Imports Microsoft.VisualBasic.Compatibility

Module UpgradeSupport
	Friend RpsTLBIString_definst As NET_RpsTLB.IString = New NET_RpsTLB.IString()
End Module
