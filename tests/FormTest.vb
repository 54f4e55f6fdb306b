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

    ' Starts and logs in with the first password; the home page is a program that does nothing.
    Protected Function LogIn() As Form1
        Settings.home = "/bin/true"
        Start()
        Form.pass1.Text = "peter"
        Form.Button1.PerformClick()
        Return Form
    End Function

    Public Sub Dispose() Implements IDisposable.Dispose
        If Form IsNot Nothing Then Form.Dispose()
    End Sub

    ' Locked, only the password box shows; unlocked, only the toolbar and the tabs.
    Protected Shared Sub AssertLocked(f As Form1, locked As Boolean)
        Assert.Equal({locked, Not locked, Not locked}, {f.GroupBox1.Visible, f.ToolStrip1.Visible, f.TabControl1.Visible})
    End Sub

    ' Raises a control's own event, as a click or a key on it does.
    Protected Shared Sub Raise(target As Object, name As String, e As EventArgs)
        Try
            target.GetType().GetMethod("On" & name, BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(target, {e})
        Catch ex As TargetInvocationException
            ExceptionDispatchInfo.Capture(ex.InnerException).Throw()
        End Try
    End Sub

    Protected Shared Sub Click(target As Object)
        Raise(target, "Click", EventArgs.Empty)
    End Sub

    Protected Shared Sub Enter(target As Object)
        Raise(target, "KeyDown", New KeyEventArgs(Keys.Enter))
    End Sub

    ' Mono can't open an address or a document: Process.Start throws after the handler has done
    ' all that comes before it.
    Protected Shared Sub HandOff(action As Action)
        Dim e = Assert.Throws(Of Win32Exception)(action)
        Assert.Contains("System.Diagnostics.Process.Start", e.StackTrace)
    End Sub

    ' An executable file, which Process.Start runs here; it leaves "<path>.ran" behind.
    Protected Shared Function Script(name As String) As String
        Dim path = IO.Path.Combine(IO.Directory.CreateDirectory(IO.Path.Combine(IO.Path.GetTempPath(), Guid.NewGuid().ToString())).FullName, name)
        IO.File.WriteAllText(path, "#!/bin/sh" & vbLf & "touch ""$0.ran""" & vbLf)
        Process.Start("chmod", "+x " & path).WaitForExit()
        Return path
    End Function

    Protected Shared Function Ran(script As String) As Boolean
        For i = 1 To 50
            If IO.File.Exists(script & ".ran") Then Return True
            Threading.Thread.Sleep(100)
        Next
        Return False
    End Function

    ' Runs an action that opens a modal dialog, clicks the dialog's button with this text, after
    ' typing fileName where a file dialog asks for it, and returns the message the dialog showed.
    Protected Shared Function Answering(button As String, action As Action, Optional fileName As String = Nothing) As String
        Dim message As String = Nothing
        Using ticker As New Timer With {.Interval = 50}
            AddHandler ticker.Tick,
                Sub()
                    Dim box = Application.OpenForms.Cast(Of Form)().FirstOrDefault(Function(f) f.Modal)
                    If box Is Nothing Then Return
                    ticker.Stop()
                    message = CStr(box.GetType().GetField("msgbox_text", BindingFlags.Instance Or BindingFlags.NonPublic)?.GetValue(box))
                    Dim controls = box.Controls.Cast(Of Control)()
                    If fileName IsNot Nothing Then
                        controls.OfType(Of ComboBox)().First(Function(c) c.GetType() Is GetType(ComboBox) AndAlso c.DropDownStyle = ComboBoxStyle.DropDown).Text = fileName
                    End If
                    controls.OfType(Of Button)().First(Function(b) b.Text = button).PerformClick()
                End Sub
            ticker.Start()
            action()
        End Using
        Return message
    End Function
End Class
