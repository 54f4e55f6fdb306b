''' <summary>
''' Each test starts from the settings' first values and opens Form1 as the program does: shown, so
''' that its Load runs and its buttons take PerformClick.
''' </summary>
Public MustInherit Class FormTest
    Implements IDisposable

    Friend ReadOnly Settings As Xplorer_SB.My.MySettings = Xplorer_SB.My.MySettings.Default
    Protected Form As Form1

    Protected Sub New()
        Settings.Reset()
    End Sub

    Protected Function Start() As Form1
        Form = New Form1()
        Form.Show()
        Return Form
    End Function

    Public Sub Dispose() Implements IDisposable.Dispose
        If Form IsNot Nothing Then Form.Dispose()
    End Sub
End Class
