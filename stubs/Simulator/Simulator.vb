''' <summary>
''' Stand-in for the 3D simulator that Messen01 connects to, not the simulator itself. It listens
''' on 127.0.0.1, port 31285 for commands and 31286 for events, one client at a time, and answers
''' from a scene file, read anew for each command: one object a line,
''' Name;x;y;z;sizeX;sizeY;sizeZ;selected (selected 1 or 0, numbers with ".").
''' </summary>
Module Simulator
    Sub Main(ByVal Args() As String)
        Dim Commands As New TcpListener(IPAddress.Loopback, 31285)
        Dim Events As New TcpListener(IPAddress.Loopback, 31286)
        Commands.Start()
        Events.Start()
        Console.WriteLine("Simulator bereit: " + Args(0))
        Do
            Using CommandClient = Commands.AcceptTcpClient(), EventClient = Events.AcceptTcpClient()
                Try
                    Dim Reader As New StreamReader(CommandClient.GetStream)
                    Dim Writer As New StreamWriter(CommandClient.GetStream) With {.NewLine = vbLf, .AutoFlush = True}
                    Dim EventWriter As New StreamWriter(EventClient.GetStream) With {.NewLine = vbLf, .AutoFlush = True}
                    Dim Command As String = Reader.ReadLine()
                    Do Until Command Is Nothing
                        Dim Reply As String = Answer(Args(0), Command, EventWriter)
                        Console.WriteLine(Command + " -> " + Reply)
                        Writer.WriteLine(Reply)
                        Command = Reader.ReadLine()
                    Loop
                Catch ex As IOException
                    Console.WriteLine("Verbindung getrennt: " + ex.Message)
                End Try
            End Using
        Loop
    End Sub

    ''' <summary>
    ''' Carries out one command on the scene file and returns the reply line.
    ''' </summary>
    Function Answer(ByVal SceneFile As String, ByVal Command As String, ByVal EventWriter As StreamWriter) As String
        Dim Scene As List(Of String()) = (From Line In File.ReadAllLines(SceneFile) Where Line.Trim <> "" Select Line.Split(";"c)).ToList()
        Dim Fields() As String = Command.Split(";"c)
        Select Case Fields(0)
            Case "41", "43"                                             'Prog Stop, Limit OFF
                Return Fields(0)
            Case "130"                                                  'Ausgewählte Objekte
                Return String.Join(";", {"130"}.Concat(From O In Scene Where O(7) = "1" Select O(0)))
        End Select
        Dim Obj() As String = Scene.Find(Function(O) Fields.Length > 1 AndAlso O(0) = Fields(1))
        If Obj Is Nothing Then Return "ERR;Objekt nicht vorhanden"
        Select Case Fields(0)
            Case "108"                                                  'Größe
                Return String.Join(";", "108", Obj(4), Obj(5), Obj(6))
            Case "102"                                                  'Position
                Return String.Join(";", "102", Obj(1), Obj(2), Obj(3))
            Case "103"                                                  'Verschieben
                Array.Copy(Fields, 2, Obj, 1, 3)
                File.WriteAllLines(SceneFile, From O In Scene Select String.Join(";", O))
                EventWriter.WriteLine(String.Join(";", "103", Obj(0), Obj(1), Obj(2), Obj(3)))
                Return "103"
        End Select
        Return "ERR;Unbekannter Befehl"
    End Function
End Module
