''' <summary>
''' Connection to the simulator: commands and their replies on one TCP connection, events on a
''' second one. A command is one line of fields split by ";", the first field its number; the
''' reply repeats that number before its results, or starts with "ERR" on a failure.
''' </summary>
Module MBSConnect
    Delegate Sub MBSEDelegate(ByVal EText As String)
    Public EventDelegat As MBSEDelegate     'Empfänger der Events
    Public CE_Error As Exception            'Fehler des letzten Connect
    Public ResultLength As Integer          'Anzahl Felder der letzten Antwort
    Public C_Parameter() As String          'Ergebnisse der letzten Antwort
    Dim CommandClient As TcpClient
    Dim EventClient As TcpClient
    Dim CommandReader As StreamReader
    Dim CommandWriter As StreamWriter

    Public Function Connect(ByVal Host As String, ByVal CommandPort As Integer, ByVal EventPort As Integer) As Boolean
        Try
            CommandClient = New TcpClient(Host, CommandPort)
            EventClient = New TcpClient(Host, EventPort)
        Catch ex As Exception
            CE_Error = ex
            Disconnect()
            Return False
        End Try
        CommandReader = New StreamReader(CommandClient.GetStream)
        CommandWriter = New StreamWriter(CommandClient.GetStream)
        CommandWriter.NewLine = vbLf
        CommandWriter.AutoFlush = True
        Dim EventReader As New StreamReader(EventClient.GetStream)
        Dim T As New Threading.Thread(Sub() ReadEvents(EventReader))
        T.IsBackground = True
        T.Start()
        Return True
    End Function

    ''' <summary>
    ''' Hands each event line to EventDelegat until the event connection is closed.
    ''' </summary>
    Private Sub ReadEvents(ByVal EventReader As StreamReader)
        Try
            Dim EText As String = EventReader.ReadLine()
            Do Until EText Is Nothing
                If EventDelegat IsNot Nothing Then EventDelegat(EText)
                EText = EventReader.ReadLine()
            Loop
        Catch ex As Exception
            'Verbindung geschlossen
        End Try
    End Sub

    Public Function Send_Command(ByVal Command As String) As Boolean
        If CommandClient Is Nothing Then Return False
        Try
            CommandWriter.WriteLine(Command)
            Dim Reply As String = CommandReader.ReadLine()
            If Reply Is Nothing Then Return False
            Dim Fields() As String = Reply.Split(";"c)
            ResultLength = Fields.Length
            C_Parameter = Fields.Skip(1).ToArray()
            Return Fields(0) = Command.Split(";"c)(0)
        Catch ex As Exception
            Return False
        End Try
    End Function

    Public Sub Disconnect()
        If CommandClient IsNot Nothing Then CommandClient.Close()
        If EventClient IsNot Nothing Then EventClient.Close()
        CommandClient = Nothing
        EventClient = Nothing
    End Sub
End Module
