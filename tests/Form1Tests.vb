''' <summary>
''' Drives Form1 as the program joins it: the module talks to the stand-in simulator. No test may
''' reach a MessageBox, which is modal.
''' </summary>
Public Class Form1Tests
    Implements IClassFixture(Of SimulatorFixture), IDisposable
    ReadOnly Sim As SimulatorFixture
    ReadOnly F As New Form1

    ''' <summary>
    ''' xUnit builds a fresh instance for each test, so every test starts on this four-object scene
    ''' with only Lok selected and a newly shown form.
    ''' </summary>
    Public Sub New(ByVal Sim As SimulatorFixture)
        Me.Sim = Sim
        Scene("Lok;0;0;0;100;40;50;1", "Wagen;150;0;0;120;35;45;0", "Messwuerfel1;10;20;5;5;5;5;0", "Messwuerfel2;30;60;15;5;5;5;0")
        F.Show()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        Disconnect()
        F.Dispose()
    End Sub

    Sub Scene(ParamArray Lines() As String)
        File.WriteAllLines(Sim.Scene, Lines)
    End Sub

    ''' <summary>
    ''' Blank controls still leave the separating spaces, so callers Trim before comparing with "".
    ''' </summary>
    Function Texts(ParamArray Controls() As Control) As String
        Return String.Join(" ", From C In Controls Select C.Text)
    End Function

    Function Sizes() As String
        Return Texts(F.TBA, F.Lx, F.Ly, F.Lz, F.LGX, F.LGY, F.LGZ)
    End Function

    Function Distances() As String
        Return Texts(F.Ldx, F.Ldy, F.Ldz, F.LGdx, F.LGdy, F.LGdz)
    End Function

    Sub ConnectAndMeasure()
        F.BConnect.PerformClick()
        F.BMess.PerformClick()
        F.BV.PerformClick()
    End Sub

    ''' <summary>
    ''' True only when every group, NUDF and BDisconnect are disabled while BConnect is enabled.
    ''' </summary>
    Function Locked() As Boolean
        Return Not (F.GBMess.Enabled Or F.GBVermess.Enabled Or F.GBSpur.Enabled Or F.GBEinheit.Enabled Or F.NUDF.Enabled Or F.BDisconnect.Enabled) And F.BConnect.Enabled
    End Function

    <Fact>
    Public Sub LoadLocksTheGroupsWithUnitMetres()
        Assert.True(Locked())
        Assert.Equal("m m m m m m", Texts(F.LEX, F.LEY, F.LEZ, F.LEdx, F.LEdy, F.LEdz))
    End Sub

    <Fact>
    Public Sub ConnectUnlocksTheGroupsAndClearsTheFields()
        F.BConnect.PerformClick()
        Assert.True(F.GBMess.Enabled And F.GBVermess.Enabled And F.GBSpur.Enabled And F.GBEinheit.Enabled And F.BDisconnect.Enabled)
        Assert.False(F.BConnect.Enabled)
        Assert.Equal("", (Sizes() + Distances()).Trim)
    End Sub

    <Fact>
    Public Sub ConnectFailsWithNothingListening()
        ' CE_Error is module state that earlier tests may have set, so it is cleared first.
        CE_Error = Nothing
        Assert.False(Connect("127.0.0.1", 31287, 31288))
        Assert.IsType(Of Net.Sockets.SocketException)(CE_Error)
    End Sub

    <Fact>
    Public Sub MessenShowsRealAndMeasuredSizes()
        F.BConnect.PerformClick()
        F.BMess.PerformClick()
        ' Each real size is scaled by 0.087, e.g. 100 → 8,7 and 40 → 3,48; the real values follow
        ' in parentheses.
        Assert.Equal("Lok 8,7 3,48 4,35 (100) (40) (50)", Sizes())
    End Sub

    <Fact>
    Public Sub VermessenShowsTheCubesDistances()
        F.BConnect.PerformClick()
        F.BV.PerformClick()
        ' Cube offsets are Messwuerfel2 minus Messwuerfel1: (30−10, 60−20, 15−5) = (20, 40, 10),
        ' each scaled by 0.087.
        Assert.Equal("1,74 3,48 0,87 (20) (40) (10)", Distances())
    End Sub

    <Fact>
    Public Sub AlignMovesMesswuerfel2OnOneAxis()
        F.BConnect.PerformClick()
        F.BX12.PerformClick()
        ' Index 3 is Messwuerfel2; command 103 rewrote its x to Messwuerfel1's x of 10 in the
        ' scene file.
        Assert.Equal("Messwuerfel2;10;60;15;5;5;5;0", File.ReadAllLines(Sim.Scene)(3))
        F.BY12.PerformClick()
        Assert.Equal("Messwuerfel2;10;20;15;5;5;5;0", File.ReadAllLines(Sim.Scene)(3))
        F.BZ12.PerformClick()
        Assert.Equal("Messwuerfel2;10;20;5;5;5;5;0", File.ReadAllLines(Sim.Scene)(3))
    End Sub

    <Fact>
    Public Sub SpurChangeRecomputesBothDisplays()
        ConnectAndMeasure()
        F.RBN.Checked = True
        ' With RBN the factor is 0.16: 100 → 16 and 20 → 3,2.
        Assert.Equal("Lok 16 6,4 8 (100) (40) (50)", Sizes())
        Assert.Equal("3,2 6,4 1,6 (20) (40) (10)", Distances())
    End Sub

    <Fact>
    Public Sub EinheitChangeSwitchesLabelsAndValues()
        ConnectAndMeasure()
        F.RBZM.Checked = True
        Assert.Equal("cm cm cm cm cm cm", Texts(F.LEX, F.LEY, F.LEZ, F.LEdx, F.LEdy, F.LEdz))
        Assert.Equal("Lok 870 348 435 (100) (40) (50)", Sizes())
        Assert.Equal("174 348 87 (20) (40) (10)", Distances())
    End Sub

    <Fact>
    Public Sub FreeScaleIsUsedOnlyAfterOk()
        F.BConnect.PerformClick()
        F.BMess.PerformClick()
        F.RBF.Checked = True
        Assert.Equal("Lok 10 4 5 (100) (40) (50)", Sizes())
        F.NUDF.Value = 50
        Assert.True(F.BFOK.Enabled)
        Assert.Equal("Lok 10 4 5 (100) (40) (50)", Sizes())
        F.BFOK.PerformClick()
        Assert.False(F.BFOK.Enabled)
        ' Changing NUDF alone leaves the sizes as they were; only BFOK applies the new scale,
        ' halving 10 to 5.
        Assert.Equal("Lok 5 2 2,5 (100) (40) (50)", Sizes())
    End Sub

    <Fact>
    Public Sub DisconnectLocksAndClearsTheForm()
        ConnectAndMeasure()
        F.BDisconnect.PerformClick()
        Assert.True(Locked())
        Assert.Equal("", (Sizes() + Distances()).Trim)
        ' Send_Command returns False because Disconnect set CommandClient to Nothing.
        Assert.False(Send_Command("130"))
    End Sub

    <Fact>
    Public Sub SilentRecomputeClearsWhenSelectionOrCubeIsWrong()
        ConnectAndMeasure()
        ' No selected object and no Messwuerfel1, so reply 130 is empty and the lookups for the
        ' missing cube return ERR.
        Scene("Lok;0;0;0;100;40;50;0", "Messwuerfel2;30;60;15;5;5;5;0")
        F.RBN.Checked = True
        Assert.Equal("", (Sizes() + Distances()).Trim)
        Scene("Lok;0;0;0;100;40;50;1", "Messwuerfel1;10;20;5;5;5;5;0")
        F.RBZ.Checked = True
        ' Lok is selected again but Messwuerfel2 is missing, so only the sizes come back, at 100 ×
        ' 0.22 = 22.
        Assert.Equal("Lok 22 8,8 11 (100) (40) (50)", Sizes())
        Assert.Equal("", Distances().Trim)
        Scene("Lok;0;0;0;100;40;50;1", "Wagen;150;0;0;120;35;45;1")
        F.RBTT.Checked = True
        Assert.Equal("", Sizes().Trim)
    End Sub

    <Fact>
    Public Sub ErrorReplyFailsAndEventsReachEventDelegat()
        F.BConnect.PerformClick()
        Assert.False(Send_Command("108;Nichtda"))
        Dim Events As New Concurrent.BlockingCollection(Of String)
        ' EventDelegat is invoked on the background reader thread, so events go into a thread-safe
        ' queue the test can wait on.
        EventDelegat = AddressOf Events.Add
        F.BX12.PerformClick()
        Dim EText As String = Nothing
        Assert.True(Events.TryTake(EText, 5000))
        Assert.Equal("103;Messwuerfel2;10;60;15", EText)
    End Sub
End Class
