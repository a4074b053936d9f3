''' <summary>
''' Shows the size of one selected object and the distance between two named measuring objects,
''' scaled from model size to full size in a chosen unit. It does this by sending numbered text
''' commands through Send_Command and reading the replies from ResultLength and C_Parameter. Every
''' result uses two shared factors: it is multiplied by Faktor1, the scale from the Spur buttons or
''' NUDF, and divided by Faktor2, the unit. Connect must succeed before the measuring controls are
''' enabled. A change in either radio group silently recomputes both results through Mess and
''' Vermess, while the buttons do the same work with message boxes.
''' </summary>
Public Class Form1
    ''' <summary>
    ''' Handed to Invoke in MBSEvent so that EventEvaluate runs on the form's UI thread rather than
    ''' on the thread that raised the event.
    ''' </summary>
    Dim SetEventMain As MBSEDelegate = AddressOf EventEvaluate
    ''' <summary>
    ''' Multiplies every raw value; it stays 0 until BConnect_Click, CBC or BFOK_Click assigns it.
    ''' </summary>
    Dim Faktor1 As Single           'Massstab
    ''' <summary>
    ''' Divides every raw value after scaling: 1000, 100, 10, 1 or 25.4, depending on the checked
    ''' unit button.
    ''' </summary>
    Dim Faktor2 As Single           'Masseinheit
    ''' <summary>
    ''' x, y and z hold the last scaled and rounded size written by BMess_Click or Mess.
    ''' </summary>
    Dim x As Single
    Dim y As Single
    Dim z As Single
    ''' <summary>
    ''' dx, dy and dz hold scaled distances; x1 to z2 hold raw coordinates of MW1 and MW2,
    ''' overwritten on every run of BV_Click, Vermess or BX12_Click.
    ''' </summary>
    Dim dx As Single
    Dim x1 As Single
    Dim x2 As Single
    Dim dy As Single
    Dim y1 As Single
    Dim y2 As Single
    Dim dz As Single
    Dim z1 As Single
    Dim z2 As Single
    ''' <summary>
    ''' Names of the two measuring objects; both are queried with command 102, and only MW2 is moved
    ''' with command 103.
    ''' </summary>
    Dim MW1 As String = "Messwuerfel1"
    Dim MW2 As String = "Messwuerfel2"
    Private Sub Form1_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        EventDelegat = AddressOf MBSEvent       'Eventdelegate festlegen
        ' With the invariant culture, CSng and implicit conversions parse replies with a point as
        ' the decimal separator, and ToString writes a point, which the display code then swaps
        ' for a comma.
        Threading.Thread.CurrentThread.CurrentCulture = System.Globalization.CultureInfo.InvariantCulture
        BDisconnect.Enabled = False
        GBMess.Enabled = False
        GBSpur.Enabled = False
        GBEinheit.Enabled = False
        GBVermess.Enabled = False
        NUDF.Enabled = False
        BFOK.Enabled = False
        Dim RB As RadioButton 'Alle Radiobuttons zuweisen
        ' Each control in the group is cast to RadioButton, so these groups must contain only
        ' radio buttons. The handlers are attached after InitializeComponent, so the designer's
        ' initial Checked values raise no recalculation.
        For Each RB In GBSpur.Controls
            AddHandler RB.CheckedChanged, AddressOf CBC ' Alle Radiobuttons auf  Änderungsereignis überprüfen
        Next
        For Each RB In GBEinheit.Controls
            AddHandler RB.CheckedChanged, AddressOf CBM ' Alle Radiobuttons auf  Änderungsereignis überprüfen
        Next
        ' CBM runs only on a change, so the unit chosen at design time is applied here once. If no
        ' unit button is checked, Faktor2 stays 0.
        For Each RB In GBEinheit.Controls   'Masseinheit einstellen
            If RB.Checked = True Then
                Select Case RB.Name
                    Case "RBM"
                        Faktor2 = 1000
                        LEX.Text = "m"                      'Einheit
                        LEY.Text = LEX.Text
                        LEZ.Text = LEX.Text
                        LEdx.Text = LEX.Text
                        LEdy.Text = LEX.Text
                        LEdz.Text = LEX.Text

                    Case "RBDM"
                        Faktor2 = 100
                        LEX.Text = "dm"
                        LEY.Text = LEX.Text
                        LEZ.Text = LEX.Text
                        LEdx.Text = LEX.Text
                        LEdy.Text = LEX.Text
                        LEdz.Text = LEX.Text

                    Case "RBZM"
                        Faktor2 = 10                        'Massfaktor cm
                        LEX.Text = "cm"
                        LEY.Text = LEX.Text
                        LEZ.Text = LEX.Text
                        LEdx.Text = LEX.Text
                        LEdy.Text = LEX.Text
                        LEdz.Text = LEX.Text

                    Case "RBMM"
                        Faktor2 = 1                        'Masssfaktor mm
                        LEX.Text = "mm"
                        LEY.Text = LEX.Text
                        LEZ.Text = LEX.Text
                        LEdx.Text = LEX.Text
                        LEdy.Text = LEX.Text
                        LEdz.Text = LEX.Text

                    Case "RBZO"
                        Faktor2 = 25.4                        'Masssfaktor Zoll
                        LEX.Text = "Zoll"
                        LEY.Text = LEX.Text
                        LEZ.Text = LEX.Text
                        LEdx.Text = LEX.Text
                        LEdy.Text = LEX.Text
                        LEdz.Text = LEX.Text

                End Select

            End If
        Next

    End Sub
    Public Sub MBSEvent(ByVal EText As String)   'Eventsubrutine
        ' Invoke is synchronous: the calling thread waits until EventEvaluate has finished on the
        ' UI thread.
        Invoke(SetEventMain, EText)                'ggf. Gui Zugriff
    End Sub
    Private Sub EventEvaluate(ByVal EText As String)       'Eventsubrutine
    End Sub
    Private Sub BConnect_Click(sender As Object, e As EventArgs) Handles BConnect.Click
        ' On failure, CE_Error holds the message shown, and every measuring control stays
        ' disabled.
        If Connect("127.0.0.1", 31285, 31286) = False Then
            MessageBox.Show(CE_Error.Message, "Verbindingsfehler", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Exit Sub
        Else
            Send_Command("41;0")            'Prog Stop
            Send_Command("43;0")            'Limit OFF, Jog-Mode Cart1
            BConnect.Enabled = False
            BDisconnect.Enabled = True
            GBMess.Enabled = True
            GBSpur.Enabled = True
            GBEinheit.Enabled = True
            GBVermess.Enabled = True
            NUDF.Enabled = True
            ' Old results are cleared, so nothing from a previous session is shown as current.
            TBA.Text = ""
            Lx.Text = ""
            Ly.Text = ""
            Lz.Text = ""
            Ldx.Text = ""           'Länge Vermessung
            Ldy.Text = ""           'Länge Vermessung
            Ldz.Text = ""           'Länge Vermessung
            LGX.Text = ""
            LGY.Text = ""
            LGZ.Text = ""
            LGdx.Text = ""
            LGdy.Text = ""
            LGdz.Text = ""


            ' CBC only reacts to changes, so the scale of the already checked Spur button is read
            ' here. Without this, Faktor1 would remain 0 and every result would be 0.
            Dim RB As RadioButton 'Alle Radiobuttons zuweisen
            For Each RB In GBSpur.Controls
                If RB.Checked Then
                    Select Case RB.Name
                        Case "RBZ"
                            Faktor1 = 220           'Massstab Z
                        Case "RBN"
                            Faktor1 = 160           'Massstab N
                        Case "RBTT"
                            Faktor1 = 120           'Massstab TT
                        Case "RBH0"
                            Faktor1 = 87           'Massstab H0
                        Case "RB0"
                            Faktor1 = 45           'Massstab 0
                        Case "RB1"
                            Faktor1 = 32           'Massstab 1
                        Case "RBIIm"
                            Faktor1 = 22.5           'Massstab IIm
                        Case "RBG"
                            Faktor1 = 22.5           'Massstab G
                        Case "RBF"
                            Faktor1 = NUDF.Value        'Massstab RBF
                    End Select
                    ' White marks the factor field as applied, which matches NUDF_ValueChanged
                    ' painting it red while a value is pending.
                    NUDF.BackColor = Color.White
                End If
            Next
        End If
    End Sub

    Private Sub BDisconnect_Click(sender As Object, e As EventArgs) Handles BDisconnect.Click
        ' The measuring controls are disabled again, so no command can be sent without a
        ' connection.
        Disconnect()
        BConnect.Enabled = True
        BDisconnect.Enabled = False
        GBMess.Enabled = False
        GBSpur.Enabled = False
        GBEinheit.Enabled = False
        GBVermess.Enabled = False
        NUDF.Enabled = False
        BFOK.Enabled = False
        TBA.Text = ""
        Lx.Text = ""
        Ly.Text = ""
        Lz.Text = ""
        Ldx.Text = ""           'Länge Vermessung
        Ldy.Text = ""           'Länge Vermessung
        Ldz.Text = ""           'Länge Vermessung
        LGX.Text = ""
        LGY.Text = ""
        LGZ.Text = ""
        LGdx.Text = ""
        LGdy.Text = ""
        LGdz.Text = ""

    End Sub

    Private Sub BMess_Click(sender As Object, e As EventArgs) Handles BMess.Click
        ' A failed send clears the size fields and stops before ResultLength or C_Parameter are
        ' read.
        If Not Send_Command("130") Then 'Selected Objekt? !
            TBA.Text = ""
            Lx.Text = ""
            Ly.Text = ""
            Lz.Text = ""
            LGX.Text = ""
            LGY.Text = ""
            LGZ.Text = ""
            MessageBox.Show("Verbindungsfehler", "Verbindung", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            Exit Sub
        End If
        ' Exactly two reply values are accepted: fewer is reported as no object selected, more as
        ' several objects.
        If ResultLength < 2 Then
            TBA.Text = ""
            Lx.Text = ""
            Ly.Text = ""
            Lz.Text = ""
            LGX.Text = ""
            LGY.Text = ""
            LGZ.Text = ""
            MessageBox.Show("Kein Objekt ausgewählt", "Auswahl", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            Exit Sub
        End If
        If ResultLength > 2 Then
            TBA.Text = ""
            Lx.Text = ""
            Ly.Text = ""
            Lz.Text = ""
            LGX.Text = ""
            LGY.Text = ""
            LGZ.Text = ""

            MessageBox.Show("Mehrere Objekte ausgewählt", "Auswahl", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            Exit Sub
        End If
        ' The first reply value is the selected object's name. It is shown in TBA and then used as
        ' the argument of command 108.
        TBA.Text = C_Parameter(0)
        ' C_Parameter is read again after this call, so the three sizes below come from the reply
        ' to 108, not from 130.
        Send_Command("108;" + TBA.Text)
        ' Example: a raw 25 with H0 (87) and cm (10) gives 25 × 87 / 10 = 217.5, rounded to two
        ' places and shown as "217,5".
        x = CSng(C_Parameter(0)) * Faktor1 / Faktor2 'Projektistick und Papier
        y = CSng(C_Parameter(1)) * Faktor1 / Faktor2 'Projektistick und Papier
        z = CSng(C_Parameter(2)) * Faktor1 / Faktor2 'Projektistick und Papier
        x = Math.Round(x, 2)
        y = Math.Round(y, 2)
        z = Math.Round(z, 2)
        Lx.Text = x.ToString.Replace(".", ",")
        Ly.Text = y.ToString.Replace(".", ",")
        Lz.Text = z.ToString.Replace(".", ",")
        ' The raw, unscaled value is shown in brackets, so "(25)" sits next to "217,5" in the
        ' example above.
        LGX.Text = "(" + CSng(Math.Round(CSng(C_Parameter(0)), 2)).ToString.Replace(".", ",") + ")"
        LGY.Text = "(" + CSng(Math.Round(CSng(C_Parameter(1)), 2)).ToString.Replace(".", ",") + ")"
        LGZ.Text = "(" + CSng(Math.Round(CSng(C_Parameter(2)), 2)).ToString.Replace(".", ",") + ")"

    End Sub
    ''' <summary>
    ''' Does the same as BMess_Click but shows no message boxes. Scale and unit changes call it, so
    ''' errors there only clear the fields.
    ''' </summary>
    Private Sub Mess()
        If Not Send_Command("130") Then 'Selected Objekt? !
            TBA.Text = ""
            Lx.Text = ""
            Ly.Text = ""
            Lz.Text = ""
            LGX.Text = ""
            LGY.Text = ""
            LGZ.Text = ""
            Exit Sub
        End If
        If ResultLength < 2 Then
            TBA.Text = ""
            Lx.Text = ""
            Ly.Text = ""
            Lz.Text = ""
            LGX.Text = ""
            LGY.Text = ""
            LGZ.Text = ""
            Exit Sub
        End If
        If ResultLength > 2 Then
            TBA.Text = ""
            Lx.Text = ""
            Ly.Text = ""
            Lz.Text = ""
            LGX.Text = ""
            LGY.Text = ""
            LGZ.Text = ""

            Exit Sub
        End If
        TBA.Text = C_Parameter(0)
        Send_Command("108;" + TBA.Text)
        x = CSng(C_Parameter(0)) * Faktor1 / Faktor2 'Projektistick und Papier
        y = CSng(C_Parameter(1)) * Faktor1 / Faktor2 'Projektistick und Papier
        z = CSng(C_Parameter(2)) * Faktor1 / Faktor2 'Projektistick und Papier
        x = Math.Round(x, 2)
        y = Math.Round(y, 2)
        z = Math.Round(z, 2)
        Lx.Text = x.ToString.Replace(".", ",")
        Ly.Text = y.ToString.Replace(".", ",")
        Lz.Text = z.ToString.Replace(".", ",")
        LGX.Text = "(" + CSng(Math.Round(CSng(C_Parameter(0)), 2)).ToString.Replace(".", ",") + ")"
        LGY.Text = "(" + CSng(Math.Round(CSng(C_Parameter(1)), 2)).ToString.Replace(".", ",") + ")"
        LGZ.Text = "(" + CSng(Math.Round(CSng(C_Parameter(2)), 2)).ToString.Replace(".", ",") + ")"

    End Sub

    Private Sub BV_Click(sender As Object, e As EventArgs) Handles BV.Click
        ' A false result means the object could not be read. Its three coordinates are taken from
        ' C_Parameter only after a successful call.
        If Not Send_Command("102;" + MW1) Then 'Koordinaten Messwürfel1 ! Vorhanden?
            MessageBox.Show(MW1 + " ist nicht Vorhanden", "Vermessen", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            Ldx.Text = ""           'Länge Vermessung
            Ldy.Text = ""           'Länge Vermessung
            Ldz.Text = ""           'Länge Vermessung
            LGdx.Text = ""
            LGdy.Text = ""
            LGdz.Text = ""

            Exit Sub
        End If
        x1 = C_Parameter(0)
        y1 = C_Parameter(1)
        z1 = C_Parameter(2)
        If Not Send_Command("102;" + MW2) Then 'Koordinaten Messwürfel2 Vorhanden
            MessageBox.Show(MW2 + " ist nicht Vorhanden", "Vermessen", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            Ldx.Text = ""           'Länge Vermessung
            Ldy.Text = ""           'Länge Vermessung
            Ldz.Text = ""           'Länge Vermessung
            LGdx.Text = ""
            LGdy.Text = ""
            LGdz.Text = ""

            Exit Sub
        End If
        ' The reply for MW2 overwrites C_Parameter, so MW1's values must be copied into x1 to z1
        ' before the second command.
        x2 = C_Parameter(0)
        y2 = C_Parameter(1)
        z2 = C_Parameter(2)
        ' Math.Abs makes the distance independent of which cube lies further along an axis.
        ' Example: x1 = 10 and x2 = 40 with N (160) and m (1000) give 30 × 160 / 1000 = 4.8.
        dx = Math.Abs(x1 - x2) * Faktor1 / Faktor2 'Projektistick und Papier
        dy = Math.Abs(y1 - y2) * Faktor1 / Faktor2 'Projektistick und Papier
        dz = Math.Abs(z1 - z2) * Faktor1 / Faktor2 'Projektistick und Papier
        dx = Math.Round(dx, 2)
        dy = Math.Round(dy, 2)
        dz = Math.Round(dz, 2)
        Ldx.Text = dx.ToString.Replace(".", ",")
        Ldy.Text = dy.ToString.Replace(".", ",")
        Ldz.Text = dz.ToString.Replace(".", ",")
        ' The bracketed labels show the raw distance before Faktor1 and Faktor2 are applied.
        LGdx.Text = "(" + CSng(Math.Round(Math.Abs(x1 - x2), 2)).ToString.Replace(".", ",") + ")"
        LGdy.Text = "(" + CSng(Math.Round(Math.Abs(y1 - y2), 2)).ToString.Replace(".", ",") + ")"
        LGdz.Text = "(" + CSng(Math.Round(Math.Abs(z1 - z2), 2)).ToString.Replace(".", ",") + ")"

    End Sub

    ''' <summary>
    ''' Silent counterpart of BV_Click. On success it rewrites only the scaled labels; the bracketed
    ''' raw labels are left as they are, since they do not depend on either factor.
    ''' </summary>
    Private Sub Vermess()
        If Not Send_Command("102;" + MW1) Then 'Koordinaten Messwürfel1 ! Vorhanden?
            Ldx.Text = ""           'Länge Vermessung
            Ldy.Text = ""           'Länge Vermessung
            Ldz.Text = ""           'Länge Vermessung
            LGdx.Text = ""
            LGdy.Text = ""
            LGdz.Text = ""
            Exit Sub
        End If
        x1 = C_Parameter(0)
        y1 = C_Parameter(1)
        z1 = C_Parameter(2)
        If Not Send_Command("102;" + MW2) Then 'Koordinaten Messwürfel2 Vorhanden
            Ldx.Text = ""           'Länge Vermessung
            Ldy.Text = ""           'Länge Vermessung
            Ldz.Text = ""           'Länge Vermessung
            LGdx.Text = ""
            LGdy.Text = ""
            LGdz.Text = ""
            Exit Sub
        End If
        x2 = C_Parameter(0)
        y2 = C_Parameter(1)
        z2 = C_Parameter(2)
        dx = Math.Abs(x1 - x2) * Faktor1 / Faktor2 'Projektistick und Papier
        dy = Math.Abs(y1 - y2) * Faktor1 / Faktor2 'Projektistick und Papier
        dz = Math.Abs(z1 - z2) * Faktor1 / Faktor2 'Projektistick und Papier
        dx = Math.Round(dx, 2)
        dy = Math.Round(dy, 2)
        dz = Math.Round(dz, 2)
        Ldx.Text = dx.ToString.Replace(".", ",")
        Ldy.Text = dy.ToString.Replace(".", ",")
        Ldz.Text = dz.ToString.Replace(".", ",")

    End Sub

    ''' <summary>
    ''' Attached to every Spur radio button in Form1_Load; it fires for the button being unchecked
    ''' as well as for the newly checked one.
    ''' </summary>
    Private Sub CBC(sender As Object, e As EventArgs)               'Change Radiobuttons Spur im MBS
        ' Leaving on the unchecked sender means each switch is computed once, not twice.
        If Not CType(sender, RadioButton).Checked Then Exit Sub
        Select Case CType(sender, RadioButton).Name
            Case "RBZ"
                Faktor1 = 220           'Massstab Z
            Case "RBN"
                Faktor1 = 160           'Massstab N
            Case "RBTT"
                Faktor1 = 120           'Massstab TT
            Case "RBH0"
                Faktor1 = 87           'Massstab H0
            Case "RB0"
                Faktor1 = 45           'Massstab 0
            Case "RB1"
                Faktor1 = 32           'Massstab 1
            Case "RBIIm"
                Faktor1 = 22.5           'Massstab IIm
            Case "RBG"
                Faktor1 = 22.5           'Massstab G
            Case "RBF"
                ' Choosing the free scale applies NUDF's current value directly, so any pending
                ' red marker is cleared here too.
                If NUDF.BackColor <> Color.White Then NUDF.BackColor = Color.White
                Faktor1 = NUDF.Value        'Massstab RBF
        End Select
        ' Both results are recomputed with the new Faktor1. Either one may fail silently if its
        ' objects are missing.
        Mess()
        Vermess()
    End Sub
    ''' <summary>
    ''' Attached to every unit radio button. The branches are the same as in Form1_Load but are
    ''' reached only on a change.
    ''' </summary>
    Private Sub CBM(sender As Object, e As EventArgs)    'Change Radiobuttons Masaeinheit
        ' Skips the button being unchecked, so each unit switch updates Faktor2 and the labels
        ' once.
        If Not CType(sender, RadioButton).Checked Then Exit Sub
        Select Case CType(sender, RadioButton).Name
            Case "RBM"
                Faktor2 = 1000
                LEX.Text = "m"                      'Einheit
                LEY.Text = LEX.Text
                LEZ.Text = LEX.Text
                LEdx.Text = LEX.Text
                LEdy.Text = LEX.Text
                LEdz.Text = LEX.Text

            Case "RBDM"
                Faktor2 = 100
                LEX.Text = "dm"
                LEY.Text = LEX.Text
                LEZ.Text = LEX.Text
                LEdx.Text = LEX.Text
                LEdy.Text = LEX.Text
                LEdz.Text = LEX.Text

            Case "RBZM"
                Faktor2 = 10                        'Massfaktor cm
                LEX.Text = "cm"
                LEY.Text = LEX.Text
                LEZ.Text = LEX.Text
                LEdx.Text = LEX.Text
                LEdy.Text = LEX.Text
                LEdz.Text = LEX.Text

            Case "RBMM"
                Faktor2 = 1                        'Masssfaktor mm
                LEX.Text = "mm"
                LEY.Text = LEX.Text
                LEZ.Text = LEX.Text
                LEdx.Text = LEX.Text
                LEdy.Text = LEX.Text
                LEdz.Text = LEX.Text

            Case "RBZO"
                Faktor2 = 25.4                        'Masssfaktor Zoll
                LEX.Text = "Zoll"
                LEY.Text = LEX.Text
                LEZ.Text = LEX.Text
                LEdx.Text = LEX.Text
                LEdy.Text = LEX.Text
                LEdz.Text = LEX.Text

        End Select
        ' Both results are recomputed, so the displayed numbers and unit labels always match.
        Mess()
        Vermess()
    End Sub

    ''' <summary>
    ''' Shared by the three align buttons: the sender's name selects which axis of MW2 is set to
    ''' MW1's coordinate.
    ''' </summary>
    Private Sub BX12_Click(sender As Object, e As EventArgs) Handles BY12.Click, BX12.Click, BZ12.Click
        If Not Send_Command("102;" + MW1) Then 'Koordinaten Messwürfel1 ! Vorhanden?
            MessageBox.Show(MW1 + " ist nicht Vorhanden", "Vermessen", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            Ldx.Text = ""           'Länge Vermessung
            Ldy.Text = ""           'Länge Vermessung
            Ldz.Text = ""           'Länge Vermessung
            Exit Sub
        End If
        x1 = C_Parameter(0)
        y1 = C_Parameter(1)
        z1 = C_Parameter(2)
        If Not Send_Command("102;" + MW2) Then 'Koordinaten Messwürfel2 Vorhanden
            MessageBox.Show(MW2 + " ist nicht Vorhanden", "Vermessen", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            Ldx.Text = ""           'Länge Vermessung
            Ldy.Text = ""           'Länge Vermessung
            Ldz.Text = ""           'Länge Vermessung
            Exit Sub
        End If
        x2 = C_Parameter(0)
        y2 = C_Parameter(1)
        z2 = C_Parameter(2)
        ' Both cubes' coordinates are read first, because each command 103 needs all three target
        ' values for MW2.
        Select Case CType(sender, Button).Name
            Case "BX12"
                ' Only x is replaced by x1, so MW2 keeps its y and z. The invariant culture makes
                ' ToString write a point as the separator in the command text.
                Send_Command("103;" + MW2 + ";" + x1.ToString + ";" + y2.ToString + ";" + z2.ToString)
            Case "BY12"
                Send_Command("103;" + MW2 + ";" + x2.ToString + ";" + y1.ToString + ";" + z2.ToString)
            Case "BZ12"
                Send_Command("103;" + MW2 + ";" + x2.ToString + ";" + y2.ToString + ";" + z1.ToString)

        End Select

    End Sub

    ''' <summary>
    ''' Any change to the free scale is only marked as pending: the field turns red and BFOK becomes
    ''' clickable, but Faktor1 is not changed yet.
    ''' </summary>
    Private Sub NUDF_ValueChanged(sender As Object, e As EventArgs) Handles NUDF.ValueChanged
        NUDF.BackColor = Color.LightCoral
        BFOK.Enabled = True
    End Sub

    Private Sub BFOK_Click(sender As Object, e As EventArgs) Handles BFOK.Click
        BFOK.Enabled = False
        NUDF.BackColor = Color.White
        ' The marker is always cleared, but the value becomes Faktor1 only while the free-scale
        ' button RBF is checked; otherwise the active scale stays as it is.
        If Not RBF.Checked Then Exit Sub
        Faktor1 = NUDF.Value
        Mess()
        Vermess()
    End Sub

End Class
