' Windows form that serves as a test console for an IcBox device over a serial port. On load it
' fills the port list, initializes the IcBox object and starts a background polling thread.
' Connect and disconnect open or close the chosen port and switch the command group boxes on or
' off to match. Each command button reads or writes one setting and shows the result in its label.
' The poller posts progress and device events back to the UI thread through the SetProgress and
' SetText marshalling helpers.
Imports IcBoxClassLibrary

Public Class frmMain
    Delegate Sub SetProgressCallback(valor As Integer)
    Delegate Sub SetTextCallback(valor As String)

    ''' <summary>
    ''' Single device object shared by the UI handlers and the polling thread.
    ''' </summary>
    Private icBox As New IcBox
    ''' <summary>
    ''' Array returned by GetPorts. It is refilled on each listing and holds the same entries as the
    ''' combo box.
    ''' </summary>
    Private myPort As Array

    Private trd As System.Threading.Thread

    ''' <summary>
    ''' The command groups start disabled, so only connect and refresh are usable until a port
    ''' opens.
    ''' </summary>
    Private Sub frmMain_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        listPorts()
        btDesconectar.Enabled = False

        icBox.initialize("")

        setEnableGroups(False)

        trd = New System.Threading.Thread(New System.Threading.ThreadStart(AddressOf ThreadTask))
        ' As a background thread it cannot keep the process alive after the form's thread ends.
        trd.IsBackground = True
        trd.Start()
    End Sub

    Private Sub frmMain_FormClosed(sender As Object, e As EventArgs) Handles MyBase.FormClosed
        ' The worker's next Invoke would find the form's handle gone and end the process.
        trd.Abort()
    End Sub

    Private Sub listPorts()
        myPort = icBox.GetPorts()

        Dim x As Integer

        ' An empty array has UBound -1, so the loop adds nothing and the combo text stays
        ' unchanged.
        For x = 0 To UBound(myPort)
            cbxComPort.Items.Add(myPort(x))
        Next x

        If cbxComPort.Items.Count > 0 Then
            cbxComPort.Text = cbxComPort.Items(0)
        End If
    End Sub

    Private Sub btnConnect_Click(sender As Object, e As EventArgs) Handles btConectar.Click
        If icBox.openCom(cbxComPort.Text) Then
            btConectar.Enabled = False
            btDesconectar.Enabled = True
            setEnableGroups(True)
        Else

        End If
    End Sub

    Private Sub btAtualizar_Click(sender As Object, e As EventArgs) Handles btAtualizar.Click
        ' Clearing first keeps a refresh from appending duplicate ports.
        cbxComPort.Items.Clear()
        listPorts()

    End Sub

    ''' <summary>
    ''' Every command group is toggled together, so device commands are reachable only while a port
    ''' is open.
    ''' </summary>
    Private Sub setEnableGroups(arg As Boolean)
        GroupBox1.Enabled = arg
        GroupBox3.Enabled = arg
        GroupBox4.Enabled = arg
        GroupBox5.Enabled = arg
        GroupBox6.Enabled = arg
        GroupBox7.Enabled = arg
        GroupBox8.Enabled = arg
        GroupBox9.Enabled = arg
    End Sub

    Private Sub btnDisconnect_Click(sender As Object, e As EventArgs) Handles btDesconectar.Click
        If icBox.closeCom() Then
            btConectar.Enabled = True
            btDesconectar.Enabled = False
            setEnableGroups(False)
        Else

        End If

    End Sub

    Private Sub btVersionInfo_Click(sender As Object, e As EventArgs) Handles btVersionInfo.Click

        If icBox.isConnected() Then
            lbVersionInfo.Text = icBox.getVersionInfo()
        End If
    End Sub

    Private Sub btGancho_Click(sender As Object, e As EventArgs) Handles btGancho.Click
        If icBox.isConnected() Then
            If icBox.getOnHook() Then
                lbGancho.Text = "No Gancho"
            Else
                lbGancho.Text = "Fora do Gancho"
            End If
        End If
    End Sub

    Private Sub btConnected_Click(sender As Object, e As EventArgs) Handles btConnected.Click
        If icBox.isConnected() Then
            lbConectado.Text = "Conectado"
        Else
            lbConectado.Text = "Desconectado"
        End If
    End Sub

    Private Sub btConnectionStatus_Click(sender As Object, e As EventArgs) Handles btConnectionStatus.Click
        If icBox.isConnected() Then
            If icBox.checkConnectionStatus() Then
                lbConnectionStatus.Text = "Conectado"
            Else
                lbConnectionStatus.Text = "Desconectado"
            End If
        End If
    End Sub

    Private Sub btGetRxLevel_Click(sender As Object, e As EventArgs) Handles btGetRxLevel.Click
        If icBox.isConnected() Then
            ' Str puts a leading space before non-negative numbers, so 5 is shown as " 5".
            lbRXLevel.Text = Str(icBox.getRXLevel())
        End If

    End Sub

    Private Sub btSetRXLevel_Click(sender As Object, e As EventArgs) Handles btSetRXLevel.Click
        Dim v As Integer
        Dim arg As String

        ' Val reads the leading digits, so "3abc" gives 3, and empty or non-numeric text gives 0.
        arg = edtRXLevel.Text.Trim

        Try
            v = Val(arg)

            ' Only values 1 to 8 are sent. The label then shows the trimmed text as typed, not v.
            If (v > 0 And v < 9) Then

                If (icBox.setRXLevel(v)) Then
                    lbRXLevel.Text = arg
                End If

            End If

        Catch ex As Exception

        End Try

    End Sub

    Private Sub btGetRXMode_Click(sender As Object, e As EventArgs) Handles btGetRXMode.Click
        If icBox.isConnected() Then
            lbRXMode.Text = Str(icBox.getRXMode())
        End If

    End Sub

    Private Sub btSetRXMode_Click(sender As Object, e As EventArgs) Handles btSetRXMode.Click
        Dim v As Integer
        Dim arg As String

        arg = edtRXMode.Text.Trim

        Try
            v = Val(arg)

            If (v > 0 And v < 9) Then

                If (icBox.setRXMode(v)) Then
                    lbRXMode.Text = arg
                End If

            End If

        Catch ex As Exception

        End Try

    End Sub

    Private Sub btGetId_Click(sender As Object, e As EventArgs) Handles btGetId.Click

        If icBox.isConnected() Then
            lbId.Text = icBox.getId()
        End If

    End Sub

    Private Sub btSetId_Click(sender As Object, e As EventArgs) Handles btSetId.Click
        Dim arg As String
        Dim i As Integer

        arg = edtId.Text.Trim

        ' Ids longer than three characters are refused. Shorter ones are left-padded with zeros.
        If arg.Length > 3 Then
            MsgBox("Id inválido", MsgBoxStyle.Exclamation, "Erro")

        Else
            ' The loop runs 3 minus the length times, so "7" becomes "007", "42" becomes "042" and
            ' empty text becomes "000". With three characters the range is empty and nothing is
            ' added.
            For i = 1 To 3 - arg.Length
                arg = "0" & arg

            Next i

            Try
                If icBox.isConnected() = True Then
                    If (icBox.setId(arg)) Then
                        lbId.Text = arg
                    End If
                End If
            Catch ex As Exception

            End Try

        End If

    End Sub

    Private Sub btDiscar_Click(sender As Object, e As EventArgs) Handles btDiscar.Click
        Dim num As String = edtNumero.Text.Trim

        ' The number must have 1 to 22 characters after trimming.
        If 1 > num.Length Or num.Length > 22 Then
            MsgBox("Número para discar inválido", MsgBoxStyle.Exclamation, "Erro")

        ElseIf icBox.isConnected() Then
            If icBox.dialNumber(num) Then
                MsgBox("Comando discar enviado com sucesso", MsgBoxStyle.Information, "Info")

            End If
        End If
    End Sub

    Private Sub ThreadProcSafe()
        Me.SetProgress("This text was set safely.")
    End Sub

    ''' <summary>
    ''' Endless poll loop on the worker thread. Each pass sleeps 100 ms, so it runs about ten times
    ''' a second.
    ''' </summary>
    Private Sub ThreadTask()
        Dim text As String

        Dim counter As Integer = 0

        While True

            ' While the programming box is ticked, polling pauses but counter keeps its value.
            ' After unticking, the bar resumes from the old count.
            If Not chkProgramacao.Checked Then
                If icBox.isConnected Then

                    ' The counter climbs by 10 each pass. On the tenth pass it reaches 100, and
                    ' only then is getEvent called and the counter reset to 0. This gives about
                    ' one event read per ten passes.
                    counter = counter + 10
                    Me.SetProgress(counter)
                    If counter = 100 Then
                        text = icBox.getEvent(500)
                        ' Only non-empty event text is appended to the log.
                        If text.Length > 0 Then SetText(text)
                        counter = 0
                    End If
                End If
            End If

            text = ""
            System.Threading.Thread.Sleep(100)

        End While
    End Sub

    Private Sub chkProgramacao_CheckedChanged(sender As Object, e As EventArgs) Handles chkProgramacao.CheckedChanged
        ' Zeroing the bar shows that polling is paused.
        If chkProgramacao.Checked Then
            ProgressBar1.Enabled = False
            ProgressBar1.Value = 0

        Else
            ProgressBar1.Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' When called from the worker, this marshals the call to the UI thread with Invoke. Invoke
    ''' blocks until the UI runs it. The re-entered call then finds InvokeRequired false and sets
    ''' the value.
    ''' </summary>
    Private Sub SetProgress(valor As Integer)
        If Me.ProgressBar1.InvokeRequired Then
            Dim d As New SetProgressCallback(AddressOf SetProgress)
            Me.Invoke(d, New Object() {valor})
        Else
            Me.ProgressBar1.Value = valor
        End If
    End Sub

    ''' <summary>
    ''' Uses the same marshalling as SetProgress. Each event is appended as a new CRLF-terminated
    ''' line.
    ''' </summary>
    Private Sub SetText(valor As String)
        If Me.txtBox.InvokeRequired Then
            Dim d As New SetTextCallback(AddressOf SetText)
            Me.Invoke(d, New Object() {valor})
        Else
            Me.txtBox.Text = Me.txtBox.Text + valor + vbCrLf
        End If
    End Sub

End Class
