''' <summary>
''' The USB link to a TSP instrument through VISA: one session at a time, opened on a resource
''' string such as "USB0::0x05e6::0x2461::[serial number]::INSTR". A failure leaves its text in
''' Main.VISA_message.
''' </summary>
Module VISAUSB
    Private Session As Ivi.Visa.Interop.FormattedIO488

    ''' <summary>
    ''' Opens a session to the instrument at Resource, closing any earlier one. True on success.
    ''' </summary>
    Public Function VISAOpen(ByVal Resource As String) As Boolean
        VISAClose(Resource)
        Try
            Dim Manager As New Ivi.Visa.Interop.ResourceManager
            Session = New Ivi.Visa.Interop.FormattedIO488
            Session.IO = CType(Manager.Open(Resource, Ivi.Visa.Interop.AccessMode.NO_LOCK, Main.GetTimeout), Ivi.Visa.Interop.IMessage)
            Session.IO.Timeout = Main.GetTimeout
            Main.VISA_message = ""
            Return True
        Catch ex As Exception
            Session = Nothing
            Main.VISA_message = ex.Message
            Return False
        End Try
    End Function

    ''' <summary>
    ''' Sends one command line. False when no session is open or the write fails.
    ''' </summary>
    Public Function VISAWrite(ByVal Command As String) As Boolean
        If Session Is Nothing Then Return False
        Try
            Session.WriteString(Command & vbLf)
            Return True
        Catch ex As Exception
            Main.VISA_message = ex.Message
            Return False
        End Try
    End Function

    ''' <summary>
    ''' Reads the reply to the last query into Reply, without its line end; "" when none came.
    ''' </summary>
    Public Sub VISARead(ByRef Reply As String)
        Reply = ""
        If Session Is Nothing Then Exit Sub
        Try
            Reply = Session.ReadString().TrimEnd(ControlChars.Cr, ControlChars.Lf)
        Catch ex As Exception
            Main.VISA_message = ex.Message
        End Try
    End Sub

    Public Sub VISAClose(ByVal Resource As String)
        If Session IsNot Nothing Then Session.IO.Close()
        Session = Nothing
    End Sub
End Module
