''' <summary>
''' The form that the setup and call-control methods of _IControlType take.
''' </summary>
Friend Class frmCommInterface
    Inherits System.Windows.Forms.Form
End Class
