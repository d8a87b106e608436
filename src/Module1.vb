Module Module1

    ''' <summary>
    ''' The PC's COM port that the PT630 hangs on, set to 1 at the start and by COMselect. A String,
    ''' because the forms join it into PTCOMM's command line.
    ''' </summary>
    Public comptno As String

End Module
