''' <summary>
''' Opens a fresh frmMain for each test through FormDriver, clicks its controls and checks enabled
''' states, label texts and message box captions against the in-memory IcBox state. Open() connects
''' to the first listed port, so every test that calls it without False needs at least one serial
''' port on the machine. Dialled numbers come back from IcBox as events, so the logging test pumps
''' messages until the form shows them.
''' </summary>
Public Class FrmMainTests
    ' The groups that work only while connected.
    Private Shared Function DeviceGroups(f As frmMain) As GroupBox()
        ' GroupBox2 and GroupBox10 are left out because they stay enabled while disconnected.
        Return {f.GroupBox1, f.GroupBox3, f.GroupBox4, f.GroupBox5, f.GroupBox6, f.GroupBox7, f.GroupBox8, f.GroupBox9}
    End Function

    Private Shared Sub AssertDisconnected(f As frmMain)
        Assert.True(f.btConectar.Enabled)
        Assert.False(f.btDesconectar.Enabled)
        ' And evaluates both sides, so each group's Enabled is read.
        Assert.True(f.GroupBox2.Enabled And f.GroupBox10.Enabled)
        Assert.All(DeviceGroups(f), Sub(g) Assert.False(g.Enabled))
    End Sub

    <Fact>
    Sub StartListsPortsAndEnablesOnlyConnectionAndCapture()
        Dim f = Open(False)
        ' Assert.Equal on sequences checks order and count as well as the names.
        Assert.Equal(IO.Ports.SerialPort.GetPortNames(), f.cbxComPort.Items.Cast(Of String)())
        ' The first port is preselected, which is what lets Open() connect without choosing one.
        Assert.Equal(f.cbxComPort.Items(0), f.cbxComPort.Text)
        AssertDisconnected(f)
        f.Close()
    End Sub

    <Fact>
    Sub RefreshListsEachPortOnce()
        Dim f = Open(False)
        ' A refresh that appended instead of replacing would double the list and fail the
        ' comparison.
        f.btAtualizar.PerformClick()
        Assert.Equal(IO.Ports.SerialPort.GetPortNames(), f.cbxComPort.Items.Cast(Of String)())
        f.Close()
    End Sub

    <Fact>
    Sub ConnectToListedPortEnablesGroups()
        Dim f = Open()
        Assert.False(f.btConectar.Enabled)
        Assert.True(f.btDesconectar.Enabled)
        Assert.All(DeviceGroups(f), Sub(g) Assert.True(g.Enabled))
        f.Close()
    End Sub

    <Fact>
    Sub ConnectToNameThatIsNoPortChangesNothing()
        Dim f = Open(False)
        ' openCom finds no such name among the port names and returns False, provided the machine
        ' has no COM99.
        f.cbxComPort.Text = "COM99"
        f.btConectar.PerformClick()
        AssertDisconnected(f)
        f.Close()
    End Sub

    <Fact>
    Sub DisconnectReturnsToStartState()
        Dim f = Open()
        f.btDesconectar.PerformClick()
        AssertDisconnected(f)
        f.Close()
    End Sub

    <Fact>
    Sub VersionShowsTheLibraryVersion()
        Dim f = Open()
        f.btVersionInfo.PerformClick()
        ' IcBox.getVersionInfo returns exactly this assembly version string.
        Assert.Equal(GetType(IcBoxClassLibrary.IcBox).Assembly.GetName().Version.ToString(), f.lbVersionInfo.Text)
        f.Close()
    End Sub

    <Theory>
    <InlineData("btConnected", "lbConectado")>
    <InlineData("btConnectionStatus", "lbConnectionStatus")>
    Sub ConnectionChecksShowConnected(button As String, label As String)
        Dim f = Open()
        CType(Find(f, button), Button).PerformClick()
        Assert.Equal("Conectado", Find(f, label).Text)
        f.Close()
    End Sub

    ''' <summary>
    ''' The initial texts match initialize's rxLevel 4 and rxMode 1 as the form formats them, with a
    ''' leading space.
    ''' </summary>
    <Theory>
    <InlineData("edtRXLevel", "btSetRXLevel", "btGetRxLevel", "lbRXLevel", " 4")>
    <InlineData("edtRXMode", "btSetRXMode", "btGetRXMode", "lbRXMode", " 1")>
    Sub RxSettingTakesOneToEightReadByVal(box As String, setButton As String, getButton As String, label As String, initial As String)
        Dim f = Open()
        Dim getter = CType(Find(f, getButton), Button)
        Dim setter = CType(Find(f, setButton), Button)
        getter.PerformClick()
        Assert.Equal(initial, Find(f, label).Text)
        ' 0 and 9 are outside one to eight and the other two are not numbers, so nothing is set
        ' and the label keeps its value.
        For Each value In {"0", "9", "", "abc"}
            Find(f, box).Text = value
            setter.PerformClick()
            Assert.Equal(initial, Find(f, label).Text)
        Next
        ' "8x" is taken as 8 from its leading digits; the label first echoes the raw text, and the
        ' getter then reads " 8" back from the box.
        Find(f, box).Text = "8x"
        setter.PerformClick()
        Assert.Equal("8x", Find(f, label).Text)
        getter.PerformClick()
        Assert.Equal(" 8", Find(f, label).Text)
        f.Close()
    End Sub

    <Fact>
    Sub IdIsPaddedToThreeDigitsAndLongerIsRefused()
        Dim f = Open()
        f.btGetId.PerformClick()
        Assert.Equal("000", f.lbId.Text)
        f.edtId.Text = "7"
        f.btSetId.PerformClick()
        ' Clearing the label proves the next get rereads the box.
        f.lbId.Text = ""
        f.btGetId.PerformClick()
        Assert.Equal("007", f.lbId.Text)
        f.edtId.Text = "1234"
        ' Press returns the caption of each message box the click opened, here one error box.
        Assert.Equal({"Erro"}, Press(f.btSetId))
        f.btGetId.PerformClick()
        Assert.Equal("007", f.lbId.Text)
        f.edtId.Text = ""
        ' An empty id is stored as "000" and written straight to the label without a get.
        f.btSetId.PerformClick()
        Assert.Equal("000", f.lbId.Text)
        f.Close()
    End Sub

    <Fact>
    Sub DialTakesOneToTwentyTwoCharactersAndTakesTheLineOffHook()
        Dim f = Open()
        ' Both the empty number and a 23-character number are refused with an error box.
        For Each number In {"", New String("1"c, 23)}
            f.edtNumero.Text = number
            Assert.Equal({"Erro"}, Press(f.btDiscar))
        Next
        ' IcBox starts on hook, and a successful dialNumber sets it off hook.
        f.btGancho.PerformClick()
        Assert.Equal("No Gancho", f.lbGancho.Text)
        f.edtNumero.Text = New String("1"c, 22)
        Assert.Equal({"Info"}, Press(f.btDiscar))
        f.btGancho.PerformClick()
        Assert.Equal("Fora do Gancho", f.lbGancho.Text)
        f.Close()
    End Sub

    <Fact>
    Sub DialledNumbersAreLoggedOneALineButHeldInProgrammingMode()
        Dim f = Open()
        f.edtNumero.Text = "123"
        Press(f.btDiscar)
        ' The event arrives asynchronously; the trailing empty line shows each logged line ends
        ' with a newline.
        Pump(3000, Function() f.txtBox.Text <> "")
        Assert.Equal({"DIAL 123", ""}, f.txtBox.Lines)
        Assert.InRange(f.ProgressBar1.Value, 10, 100)
        ' Programming mode zeroes the progress bar and holds incoming events back from the log.
        f.chkProgramacao.Checked = True
        Assert.Equal(0, f.ProgressBar1.Value)
        f.edtNumero.Text = "456"
        Press(f.btDiscar)
        Pump(2500)
        Assert.Equal(0, f.ProgressBar1.Value)
        Assert.Equal({"DIAL 123", ""}, f.txtBox.Lines)
        ' Unchecking releases the held event, which is appended after the first one.
        f.chkProgramacao.Checked = False
        Pump(3000, Function() f.txtBox.Lines.Length > 2)
        Assert.Equal({"DIAL 123", "DIAL 456", ""}, f.txtBox.Lines)
        f.Close()
    End Sub
End Class
