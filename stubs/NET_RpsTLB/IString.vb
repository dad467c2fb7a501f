' Stand-in for IString of the RpsTLB type library, a separate component that is not to be had here.
' It holds no members, since nothing in the library calls any; UpgradeSupport only creates one.
Public Class IString
End Class
