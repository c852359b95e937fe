<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmMain
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.cbxComPort = New System.Windows.Forms.ComboBox()
        Me.btConectar = New System.Windows.Forms.Button()
        Me.btDesconectar = New System.Windows.Forms.Button()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.lbVersionInfo = New System.Windows.Forms.Label()
        Me.btVersionInfo = New System.Windows.Forms.Button()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.lbGancho = New System.Windows.Forms.Label()
        Me.btGancho = New System.Windows.Forms.Button()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.edtId = New System.Windows.Forms.TextBox()
        Me.btSetId = New System.Windows.Forms.Button()
        Me.lbId = New System.Windows.Forms.Label()
        Me.btGetId = New System.Windows.Forms.Button()
        Me.GroupBox5 = New System.Windows.Forms.GroupBox()
        Me.edtRXLevel = New System.Windows.Forms.TextBox()
        Me.lbRXLevel = New System.Windows.Forms.Label()
        Me.btSetRXLevel = New System.Windows.Forms.Button()
        Me.btGetRxLevel = New System.Windows.Forms.Button()
        Me.GroupBox6 = New System.Windows.Forms.GroupBox()
        Me.edtRXMode = New System.Windows.Forms.TextBox()
        Me.btSetRXMode = New System.Windows.Forms.Button()
        Me.btGetRXMode = New System.Windows.Forms.Button()
        Me.lbRXMode = New System.Windows.Forms.Label()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.btAtualizar = New System.Windows.Forms.Button()
        Me.chkProgramacao = New System.Windows.Forms.CheckBox()
        Me.GroupBox7 = New System.Windows.Forms.GroupBox()
        Me.btConnected = New System.Windows.Forms.Button()
        Me.lbConectado = New System.Windows.Forms.Label()
        Me.GroupBox8 = New System.Windows.Forms.GroupBox()
        Me.btConnectionStatus = New System.Windows.Forms.Button()
        Me.lbConnectionStatus = New System.Windows.Forms.Label()
        Me.GroupBox9 = New System.Windows.Forms.GroupBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.btDiscar = New System.Windows.Forms.Button()
        Me.edtNumero = New System.Windows.Forms.TextBox()
        Me.ProgressBar1 = New System.Windows.Forms.ProgressBar()
        Me.GroupBox10 = New System.Windows.Forms.GroupBox()
        Me.txtBox = New System.Windows.Forms.RichTextBox()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.GroupBox5.SuspendLayout()
        Me.GroupBox6.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox7.SuspendLayout()
        Me.GroupBox8.SuspendLayout()
        Me.GroupBox9.SuspendLayout()
        Me.GroupBox10.SuspendLayout()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(11, 21)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(59, 13)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Porta COM"
        '
        'cbxComPort
        '
        Me.cbxComPort.FormattingEnabled = True
        Me.cbxComPort.Location = New System.Drawing.Point(11, 36)
        Me.cbxComPort.Name = "cbxComPort"
        Me.cbxComPort.Size = New System.Drawing.Size(121, 21)
        Me.cbxComPort.TabIndex = 2
        '
        'btConectar
        '
        Me.btConectar.Location = New System.Drawing.Point(183, 31)
        Me.btConectar.Name = "btConectar"
        Me.btConectar.Size = New System.Drawing.Size(92, 23)
        Me.btConectar.TabIndex = 4
        Me.btConectar.Text = "Conectar"
        Me.btConectar.UseVisualStyleBackColor = True
        '
        'btDesconectar
        '
        Me.btDesconectar.Location = New System.Drawing.Point(183, 65)
        Me.btDesconectar.Name = "btDesconectar"
        Me.btDesconectar.Size = New System.Drawing.Size(92, 23)
        Me.btDesconectar.TabIndex = 5
        Me.btDesconectar.Text = "Desconectar"
        Me.btDesconectar.UseVisualStyleBackColor = True
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.lbVersionInfo)
        Me.GroupBox1.Controls.Add(Me.btVersionInfo)
        Me.GroupBox1.Location = New System.Drawing.Point(519, 12)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(140, 89)
        Me.GroupBox1.TabIndex = 6
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Versao"
        '
        'lbVersionInfo
        '
        Me.lbVersionInfo.AutoSize = True
        Me.lbVersionInfo.Location = New System.Drawing.Point(31, 16)
        Me.lbVersionInfo.Name = "lbVersionInfo"
        Me.lbVersionInfo.Size = New System.Drawing.Size(10, 13)
        Me.lbVersionInfo.TabIndex = 2
        Me.lbVersionInfo.Text = ":"
        '
        'btVersionInfo
        '
        Me.btVersionInfo.Location = New System.Drawing.Point(21, 42)
        Me.btVersionInfo.Name = "btVersionInfo"
        Me.btVersionInfo.Size = New System.Drawing.Size(87, 23)
        Me.btVersionInfo.TabIndex = 1
        Me.btVersionInfo.Text = "getVersionInfo"
        Me.btVersionInfo.UseVisualStyleBackColor = True
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.lbGancho)
        Me.GroupBox3.Controls.Add(Me.btGancho)
        Me.GroupBox3.Location = New System.Drawing.Point(12, 114)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(132, 89)
        Me.GroupBox3.TabIndex = 8
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Gancho"
        '
        'lbGancho
        '
        Me.lbGancho.AutoSize = True
        Me.lbGancho.Location = New System.Drawing.Point(27, 16)
        Me.lbGancho.Name = "lbGancho"
        Me.lbGancho.Size = New System.Drawing.Size(10, 13)
        Me.lbGancho.TabIndex = 1
        Me.lbGancho.Text = ":"
        '
        'btGancho
        '
        Me.btGancho.Location = New System.Drawing.Point(15, 42)
        Me.btGancho.Name = "btGancho"
        Me.btGancho.Size = New System.Drawing.Size(91, 23)
        Me.btGancho.TabIndex = 0
        Me.btGancho.Text = "getOnHook"
        Me.btGancho.UseVisualStyleBackColor = True
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.edtId)
        Me.GroupBox4.Controls.Add(Me.btSetId)
        Me.GroupBox4.Controls.Add(Me.lbId)
        Me.GroupBox4.Controls.Add(Me.btGetId)
        Me.GroupBox4.Location = New System.Drawing.Point(383, 114)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(196, 89)
        Me.GroupBox4.TabIndex = 9
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "Id"
        '
        'edtId
        '
        Me.edtId.Location = New System.Drawing.Point(109, 16)
        Me.edtId.Name = "edtId"
        Me.edtId.Size = New System.Drawing.Size(64, 20)
        Me.edtId.TabIndex = 3
        '
        'btSetId
        '
        Me.btSetId.Location = New System.Drawing.Point(103, 52)
        Me.btSetId.Name = "btSetId"
        Me.btSetId.Size = New System.Drawing.Size(75, 23)
        Me.btSetId.TabIndex = 2
        Me.btSetId.Text = "setId"
        Me.btSetId.UseVisualStyleBackColor = True
        '
        'lbId
        '
        Me.lbId.AutoSize = True
        Me.lbId.Location = New System.Drawing.Point(41, 19)
        Me.lbId.Name = "lbId"
        Me.lbId.Size = New System.Drawing.Size(10, 13)
        Me.lbId.TabIndex = 1
        Me.lbId.Text = ":"
        '
        'btGetId
        '
        Me.btGetId.Location = New System.Drawing.Point(18, 52)
        Me.btGetId.Name = "btGetId"
        Me.btGetId.Size = New System.Drawing.Size(75, 23)
        Me.btGetId.TabIndex = 0
        Me.btGetId.Text = "getId"
        Me.btGetId.UseVisualStyleBackColor = True
        '
        'GroupBox5
        '
        Me.GroupBox5.Controls.Add(Me.edtRXLevel)
        Me.GroupBox5.Controls.Add(Me.lbRXLevel)
        Me.GroupBox5.Controls.Add(Me.btSetRXLevel)
        Me.GroupBox5.Controls.Add(Me.btGetRxLevel)
        Me.GroupBox5.Location = New System.Drawing.Point(12, 209)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(200, 100)
        Me.GroupBox5.TabIndex = 10
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Text = "Rx Level"
        '
        'edtRXLevel
        '
        Me.edtRXLevel.Location = New System.Drawing.Point(115, 30)
        Me.edtRXLevel.Name = "edtRXLevel"
        Me.edtRXLevel.Size = New System.Drawing.Size(49, 20)
        Me.edtRXLevel.TabIndex = 3
        '
        'lbRXLevel
        '
        Me.lbRXLevel.AutoSize = True
        Me.lbRXLevel.Location = New System.Drawing.Point(36, 37)
        Me.lbRXLevel.Name = "lbRXLevel"
        Me.lbRXLevel.Size = New System.Drawing.Size(10, 13)
        Me.lbRXLevel.TabIndex = 2
        Me.lbRXLevel.Text = ":"
        '
        'btSetRXLevel
        '
        Me.btSetRXLevel.Location = New System.Drawing.Point(103, 63)
        Me.btSetRXLevel.Name = "btSetRXLevel"
        Me.btSetRXLevel.Size = New System.Drawing.Size(75, 23)
        Me.btSetRXLevel.TabIndex = 1
        Me.btSetRXLevel.Text = "setRXLevel"
        Me.btSetRXLevel.UseVisualStyleBackColor = True
        '
        'btGetRxLevel
        '
        Me.btGetRxLevel.Location = New System.Drawing.Point(14, 63)
        Me.btGetRxLevel.Name = "btGetRxLevel"
        Me.btGetRxLevel.Size = New System.Drawing.Size(75, 23)
        Me.btGetRxLevel.TabIndex = 0
        Me.btGetRxLevel.Text = "getRXLevel"
        Me.btGetRxLevel.UseVisualStyleBackColor = True
        '
        'GroupBox6
        '
        Me.GroupBox6.Controls.Add(Me.edtRXMode)
        Me.GroupBox6.Controls.Add(Me.btSetRXMode)
        Me.GroupBox6.Controls.Add(Me.btGetRXMode)
        Me.GroupBox6.Controls.Add(Me.lbRXMode)
        Me.GroupBox6.Location = New System.Drawing.Point(226, 209)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.Size = New System.Drawing.Size(200, 100)
        Me.GroupBox6.TabIndex = 11
        Me.GroupBox6.TabStop = False
        Me.GroupBox6.Text = "RX Mode"
        '
        'edtRXMode
        '
        Me.edtRXMode.Location = New System.Drawing.Point(111, 30)
        Me.edtRXMode.Name = "edtRXMode"
        Me.edtRXMode.Size = New System.Drawing.Size(51, 20)
        Me.edtRXMode.TabIndex = 3
        '
        'btSetRXMode
        '
        Me.btSetRXMode.Location = New System.Drawing.Point(101, 63)
        Me.btSetRXMode.Name = "btSetRXMode"
        Me.btSetRXMode.Size = New System.Drawing.Size(75, 23)
        Me.btSetRXMode.TabIndex = 2
        Me.btSetRXMode.Text = "setRXMode"
        Me.btSetRXMode.UseVisualStyleBackColor = True
        '
        'btGetRXMode
        '
        Me.btGetRXMode.Location = New System.Drawing.Point(19, 63)
        Me.btGetRXMode.Name = "btGetRXMode"
        Me.btGetRXMode.Size = New System.Drawing.Size(75, 23)
        Me.btGetRXMode.TabIndex = 1
        Me.btGetRXMode.Text = "getRXMode"
        Me.btGetRXMode.UseVisualStyleBackColor = True
        '
        'lbRXMode
        '
        Me.lbRXMode.AutoSize = True
        Me.lbRXMode.Location = New System.Drawing.Point(29, 33)
        Me.lbRXMode.Name = "lbRXMode"
        Me.lbRXMode.Size = New System.Drawing.Size(10, 13)
        Me.lbRXMode.TabIndex = 0
        Me.lbRXMode.Text = ":"
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.btAtualizar)
        Me.GroupBox2.Controls.Add(Me.Label1)
        Me.GroupBox2.Controls.Add(Me.cbxComPort)
        Me.GroupBox2.Controls.Add(Me.btConectar)
        Me.GroupBox2.Controls.Add(Me.btDesconectar)
        Me.GroupBox2.Location = New System.Drawing.Point(12, 3)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(319, 100)
        Me.GroupBox2.TabIndex = 12
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Conexão"
        '
        'btAtualizar
        '
        Me.btAtualizar.Location = New System.Drawing.Point(12, 67)
        Me.btAtualizar.Name = "btAtualizar"
        Me.btAtualizar.Size = New System.Drawing.Size(120, 23)
        Me.btAtualizar.TabIndex = 6
        Me.btAtualizar.Text = "Atualizar Portas"
        Me.btAtualizar.UseVisualStyleBackColor = True
        '
        'chkProgramacao
        '
        Me.chkProgramacao.AutoSize = True
        Me.chkProgramacao.Location = New System.Drawing.Point(10, 19)
        Me.chkProgramacao.Name = "chkProgramacao"
        Me.chkProgramacao.Size = New System.Drawing.Size(119, 17)
        Me.chkProgramacao.TabIndex = 6
        Me.chkProgramacao.Text = "Modo Programacao"
        Me.chkProgramacao.UseVisualStyleBackColor = True
        '
        'GroupBox7
        '
        Me.GroupBox7.Controls.Add(Me.btConnected)
        Me.GroupBox7.Controls.Add(Me.lbConectado)
        Me.GroupBox7.Location = New System.Drawing.Point(342, 3)
        Me.GroupBox7.Name = "GroupBox7"
        Me.GroupBox7.Size = New System.Drawing.Size(167, 100)
        Me.GroupBox7.TabIndex = 13
        Me.GroupBox7.TabStop = False
        Me.GroupBox7.Text = "Conectado"
        '
        'btConnected
        '
        Me.btConnected.Location = New System.Drawing.Point(41, 60)
        Me.btConnected.Name = "btConnected"
        Me.btConnected.Size = New System.Drawing.Size(75, 23)
        Me.btConnected.TabIndex = 1
        Me.btConnected.Text = "isConnected"
        Me.btConnected.UseVisualStyleBackColor = True
        '
        'lbConectado
        '
        Me.lbConectado.AutoSize = True
        Me.lbConectado.Location = New System.Drawing.Point(71, 31)
        Me.lbConectado.Name = "lbConectado"
        Me.lbConectado.Size = New System.Drawing.Size(10, 13)
        Me.lbConectado.TabIndex = 0
        Me.lbConectado.Text = ":"
        '
        'GroupBox8
        '
        Me.GroupBox8.Controls.Add(Me.btConnectionStatus)
        Me.GroupBox8.Controls.Add(Me.lbConnectionStatus)
        Me.GroupBox8.Location = New System.Drawing.Point(162, 114)
        Me.GroupBox8.Name = "GroupBox8"
        Me.GroupBox8.Size = New System.Drawing.Size(200, 89)
        Me.GroupBox8.TabIndex = 14
        Me.GroupBox8.TabStop = False
        Me.GroupBox8.Text = "comunicação ativa"
        '
        'btConnectionStatus
        '
        Me.btConnectionStatus.Location = New System.Drawing.Point(33, 44)
        Me.btConnectionStatus.Name = "btConnectionStatus"
        Me.btConnectionStatus.Size = New System.Drawing.Size(136, 21)
        Me.btConnectionStatus.TabIndex = 1
        Me.btConnectionStatus.Text = "checkConnectionStatus"
        Me.btConnectionStatus.UseVisualStyleBackColor = True
        '
        'lbConnectionStatus
        '
        Me.lbConnectionStatus.AutoSize = True
        Me.lbConnectionStatus.Location = New System.Drawing.Point(88, 20)
        Me.lbConnectionStatus.Name = "lbConnectionStatus"
        Me.lbConnectionStatus.Size = New System.Drawing.Size(10, 13)
        Me.lbConnectionStatus.TabIndex = 0
        Me.lbConnectionStatus.Text = ":"
        '
        'GroupBox9
        '
        Me.GroupBox9.Controls.Add(Me.Label2)
        Me.GroupBox9.Controls.Add(Me.btDiscar)
        Me.GroupBox9.Controls.Add(Me.edtNumero)
        Me.GroupBox9.Location = New System.Drawing.Point(442, 220)
        Me.GroupBox9.Name = "GroupBox9"
        Me.GroupBox9.Size = New System.Drawing.Size(200, 89)
        Me.GroupBox9.TabIndex = 15
        Me.GroupBox9.TabStop = False
        Me.GroupBox9.Text = "Discar"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(8, 72)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(108, 13)
        Me.Label2.TabIndex = 2
        Me.Label2.Text = "P = Pausa de 500 ms"
        '
        'btDiscar
        '
        Me.btDiscar.Location = New System.Drawing.Point(61, 45)
        Me.btDiscar.Name = "btDiscar"
        Me.btDiscar.Size = New System.Drawing.Size(75, 23)
        Me.btDiscar.TabIndex = 1
        Me.btDiscar.Text = "dialNumber"
        Me.btDiscar.UseVisualStyleBackColor = True
        '
        'edtNumero
        '
        Me.edtNumero.Location = New System.Drawing.Point(24, 19)
        Me.edtNumero.Name = "edtNumero"
        Me.edtNumero.Size = New System.Drawing.Size(149, 20)
        Me.edtNumero.TabIndex = 0
        '
        'ProgressBar1
        '
        Me.ProgressBar1.Location = New System.Drawing.Point(150, 19)
        Me.ProgressBar1.Name = "ProgressBar1"
        Me.ProgressBar1.Size = New System.Drawing.Size(258, 17)
        Me.ProgressBar1.TabIndex = 7
        '
        'GroupBox10
        '
        Me.GroupBox10.Controls.Add(Me.txtBox)
        Me.GroupBox10.Controls.Add(Me.ProgressBar1)
        Me.GroupBox10.Controls.Add(Me.chkProgramacao)
        Me.GroupBox10.Location = New System.Drawing.Point(15, 334)
        Me.GroupBox10.Name = "GroupBox10"
        Me.GroupBox10.Size = New System.Drawing.Size(627, 255)
        Me.GroupBox10.TabIndex = 16
        Me.GroupBox10.TabStop = False
        Me.GroupBox10.Text = "Captura de Eventos"
        '
        'txtBox
        '
        Me.txtBox.Location = New System.Drawing.Point(312, 42)
        Me.txtBox.Name = "txtBox"
        Me.txtBox.Size = New System.Drawing.Size(303, 207)
        Me.txtBox.TabIndex = 8
        Me.txtBox.Text = ""
        '
        'frmMain
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(671, 601)
        Me.Controls.Add(Me.GroupBox10)
        Me.Controls.Add(Me.GroupBox9)
        Me.Controls.Add(Me.GroupBox8)
        Me.Controls.Add(Me.GroupBox7)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox6)
        Me.Controls.Add(Me.GroupBox5)
        Me.Controls.Add(Me.GroupBox4)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.GroupBox1)
        Me.Name = "frmMain"
        Me.Text = "IcBox sample"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox5.PerformLayout()
        Me.GroupBox6.ResumeLayout(False)
        Me.GroupBox6.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.GroupBox7.ResumeLayout(False)
        Me.GroupBox7.PerformLayout()
        Me.GroupBox8.ResumeLayout(False)
        Me.GroupBox8.PerformLayout()
        Me.GroupBox9.ResumeLayout(False)
        Me.GroupBox9.PerformLayout()
        Me.GroupBox10.ResumeLayout(False)
        Me.GroupBox10.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents cbxComPort As System.Windows.Forms.ComboBox
    Friend WithEvents btConectar As System.Windows.Forms.Button
    Friend WithEvents btDesconectar As System.Windows.Forms.Button
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents btVersionInfo As System.Windows.Forms.Button
    Friend WithEvents lbVersionInfo As System.Windows.Forms.Label
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents lbGancho As System.Windows.Forms.Label
    Friend WithEvents btGancho As System.Windows.Forms.Button
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents edtId As System.Windows.Forms.TextBox
    Friend WithEvents btSetId As System.Windows.Forms.Button
    Friend WithEvents lbId As System.Windows.Forms.Label
    Friend WithEvents btGetId As System.Windows.Forms.Button
    Friend WithEvents GroupBox5 As System.Windows.Forms.GroupBox
    Friend WithEvents edtRXLevel As System.Windows.Forms.TextBox
    Friend WithEvents lbRXLevel As System.Windows.Forms.Label
    Friend WithEvents btSetRXLevel As System.Windows.Forms.Button
    Friend WithEvents btGetRxLevel As System.Windows.Forms.Button
    Friend WithEvents GroupBox6 As System.Windows.Forms.GroupBox
    Friend WithEvents edtRXMode As System.Windows.Forms.TextBox
    Friend WithEvents btSetRXMode As System.Windows.Forms.Button
    Friend WithEvents btGetRXMode As System.Windows.Forms.Button
    Friend WithEvents lbRXMode As System.Windows.Forms.Label
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox7 As System.Windows.Forms.GroupBox
    Friend WithEvents btConnected As System.Windows.Forms.Button
    Friend WithEvents lbConectado As System.Windows.Forms.Label
    Friend WithEvents GroupBox8 As System.Windows.Forms.GroupBox
    Friend WithEvents btConnectionStatus As System.Windows.Forms.Button
    Friend WithEvents lbConnectionStatus As System.Windows.Forms.Label
    Friend WithEvents chkProgramacao As System.Windows.Forms.CheckBox
    Friend WithEvents GroupBox9 As System.Windows.Forms.GroupBox
    Friend WithEvents btDiscar As System.Windows.Forms.Button
    Friend WithEvents edtNumero As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents btAtualizar As System.Windows.Forms.Button
    Friend WithEvents ProgressBar1 As System.Windows.Forms.ProgressBar
    Friend WithEvents GroupBox10 As System.Windows.Forms.GroupBox
    Friend WithEvents txtBox As System.Windows.Forms.RichTextBox
End Class
