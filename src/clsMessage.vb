''' <summary>
''' A message that _IControlType sends with SendData and receives through DataReceived.
''' </summary>
Friend Class clsMessage
End Class
