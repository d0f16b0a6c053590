<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

' Each test gets a shown frmMain of its own; the serial tests find the device at SERKYBD_PORT.
Public MustInherit Class FormTest
    Implements IDisposable

    Friend ReadOnly Form As New Ser_Kybd.frmMain()

    Public Sub New()
        Form.Show()
    End Sub

    Protected Sub Initialize()
        Form.CB_COM.Text = Environment.GetEnvironmentVariable("SERKYBD_PORT")
        Form.cmdInit.PerformClick()
    End Sub

    ' Runs the form's messages, timer ticks included, until Done; fails if ten seconds pass first.
    Protected Sub Pump(ByVal Done As Func(Of Boolean))
        Dim until As Date = Now.AddSeconds(10)
        Do Until Done() Or Now > until
            Application.DoEvents()
            Threading.Thread.Sleep(10)
        Loop
        Assert.True(Done())
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        Form.MSComm1.Close()
        Form.Dispose()
    End Sub
End Class
