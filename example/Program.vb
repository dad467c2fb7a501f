''' <summary>
''' Raises a library error code, recognises it by number in an unstructured handler, then prints one
''' panel-type and one product-ID value.
''' </summary>
Module Program
    Sub Main()
        On Error GoTo Handler
        Err.Raise(ERR_INVALID_PASSCODE, "NETUCommEz200.Example", "Invalid PassCode")
Models:
        Console.WriteLine("pnlB5512 panel type: " & CInt(ePanelType.pnlB5512))
        Console.WriteLine("prod5512 product ID: " & CInt(eProductID.prod5512))
        Exit Sub
Handler:
        Select Case Err.Number
            Case ERR_INVALID_PASSCODE
                Console.WriteLine("ERR_INVALID_PASSCODE: " & Err.Number)
            Case Else
                Console.WriteLine("Unrecognised error: " & Err.Number)
        End Select
        ' Resume without a label would retry the Err.Raise and loop forever, so execution
        ' continues at Models.
        Resume Models
    End Sub
End Module
