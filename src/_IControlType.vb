''' <summary>
''' Friend, so only code in this assembly can implement or call it. Each setup and call-control
''' method takes its form and display flag as Optional ByRef, so an implementation may assign to the
''' caller's variables. When an argument is omitted, the callee gets a default of Nothing or True,
''' and anything it assigns is lost. All state flags, including AbortPending and
''' AbortWorkInProgress, can be set through the interface, so any caller holding it can change them.
''' </summary>
Friend Interface _IControlType

    ''' <summary>
    ''' A string that identifies the instance of the class that implements the interface.
    ''' </summary>
    Property Name() As String

    ''' <summary>
    ''' Does the system have a remote link?
    ''' </summary>
    Property Remote() As Boolean

    ''' <summary>
    ''' Has the method to read messages from this control been set?
    ''' </summary>
    Property CallbackSet() As Boolean

    ''' <summary>
    ''' This property is set to 'True' if we are connected to the remote system.
    ''' </summary>
    Property Connected() As Boolean

    ''' <summary>
    ''' This property is set to 'True' if we must abort the transmission
    ''' of an outgoing message.
    ''' </summary>
    Property AbortPending() As Boolean

    ''' <summary>
    ''' This property is set to 'True' while we are trying to abort the 
    ''' transmission of an outgoing message.
    ''' </summary>
    Property AbortWorkInProgress() As Boolean

    ''' <summary>
    ''' Initialize the communications channel.
    ''' </summary>
    Function ControlInitialize(Optional ByRef frm As frmCommInterface = Nothing, _
                               Optional ByRef bDisplay As Boolean = True) As Integer

    ''' <summary>
    ''' Disconnect the communications channel.
    ''' </summary>
    Function ControlDisconnect(Optional ByRef frm As frmCommInterface = Nothing, _
                                     Optional ByRef bDisplay As Boolean = True) As Integer

    ''' <summary>
    ''' Make the communications channel ring.
    ''' </summary>
    Function ControlRinging(Optional ByRef frm As frmCommInterface = Nothing, _
                               Optional ByRef bDisplay As Boolean = True) As Integer

    ''' <summary>
    ''' Initialize the communications channel before connecting.
    ''' </summary>
    Function PortPrep(Optional ByRef frm As frmCommInterface = Nothing, _
                           Optional ByRef bDisplay As Boolean = True) As Integer

    ''' <summary>
    ''' Connect the communications channel to the remote system.
    ''' </summary>
    Function Connect(Optional ByRef frm As frmCommInterface = Nothing, _
                           Optional ByRef bDisplay As Boolean = True) As Integer

    ''' <summary>
    ''' Answer the phone.
    ''' </summary>
    Function Answer(Optional ByRef frm As frmCommInterface = Nothing, _
                           Optional ByRef bDisplay As Boolean = True) As Integer
    ''' <summary>
    ''' Send the specified string out the communications channel.
    ''' </summary>
    Function SendData(ByRef msg As clsMessage) As Integer

    ''' <summary>
    ''' Signal that this control has received data.
    ''' </summary>
    ''' <param name="msg">The variable into which the incoming data is deposited.</param>
    Function DataReceived(ByRef msg As clsMessage) As Integer

    ''' <summary>
    ''' Call the Finalize method on any variable that must have it called before the end.
    ''' </summary>
    Function CallFinalizeMethod() As Object

End Interface
