Module Module1

    ''' <summary>
    ''' The PC's COM port that the PT630 hangs on, set to 1 at the start and by COMselect. A String,
    ''' because the forms join it into PTCOMM's command line.
    ''' </summary>
    Public comptno As String

    ''' <summary>
    ''' The status file that PTCOMM writes after each call; the forms delete it before a call.
    ''' </summary>
    Public Const StatusFile As String = "c:\$jgp.sts"

    ''' <summary>
    ''' The text of PTCOMM's status file, or "" when it is missing or cannot be read, which the
    ''' forms count as failure.
    ''' </summary>
    Public Function ReadStatusFile() As String
        Try
            Using sr As New System.IO.StreamReader(StatusFile, System.Text.Encoding.Default)
                Return sr.ReadToEnd()
            End Using
        Catch ex As System.IO.IOException
            Return ""
        End Try
    End Function

End Module
