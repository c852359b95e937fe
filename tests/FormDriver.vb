''' <summary>
''' Drives a shown frmMain as a user would, pumping its messages while it waits.
''' </summary>
Module FormDriver
    Function Open(Optional connect As Boolean = True) As frmMain
        Dim f As New frmMain
        f.Show()
        If connect Then f.btConectar.PerformClick()
        Return f
    End Function

    Sub Pump(ms As Integer, Optional done As Func(Of Boolean) = Nothing)
        Dim deadline = DateTime.Now.AddMilliseconds(ms)
        While DateTime.Now < deadline AndAlso (done Is Nothing OrElse Not done())
            Application.DoEvents()
            Threading.Thread.Sleep(10)
        End While
    End Sub

    ''' <summary>
    ''' Clicks the button, closing each message box that it opens; returns their captions.
    ''' </summary>
    Function Press(button As Button) As List(Of String)
        Dim captions As New List(Of String)
        Dim closer As New Timer With {.Interval = 100}
        AddHandler closer.Tick,
            Sub()
                For Each box In Application.OpenForms.Cast(Of Form)().Where(Function(o) Not TypeOf o Is frmMain).ToArray()
                    captions.Add(box.Text)
                    box.Close()
                Next
            End Sub
        closer.Start()
        button.PerformClick()
        closer.Stop()
        Return captions
    End Function

    Function Find(f As frmMain, name As String) As Control
        Return f.Controls.Find(name, True)(0)
    End Function
End Module
