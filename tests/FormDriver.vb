' Drives the avHelper form, or another such as Form1, as a user would: shows it, types into one
' focused box at a time and lets Timer1 tick by pumping the message loop for a bounded time.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

Public Class FormDriver
    Implements IDisposable

    Public ReadOnly Form As Form

    Public Sub New(Optional ByVal shown As Form = Nothing)
        Form = If(shown, New Global.avHelper.avHelper())
        Form.Show()
        Pump()
    End Sub

    Public Function Box(ByVal name As String) As Control
        Return Form.Controls.Find(name, True)(0)
    End Function

    ''' <summary>Opens the box's tab, focuses the box, types the text into it and lets the timer tick.</summary>
    Public Sub Type(ByVal name As String, ByVal text As String)
        Dim target As Control = Box(name)
        OpenTab(target)
        Form.ActiveControl = target
        target.Text = text
        Pump()
    End Sub

    ''' <summary>Raises the control's KeyDown as a key press on it would.</summary>
    Public Sub PressKey(ByVal name As String, ByVal key As Keys)
        Dim target As Control = Box(name)
        GetType(Control).GetMethod("OnKeyDown", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(target, {New KeyEventArgs(key)})
        Pump()
    End Sub

    Public Sub OpenTab(ByVal target As Control)
        Dim page As Control = target
        Do Until TypeOf page Is TabPage
            page = page.Parent
        Loop
        CType(page.Parent, TabControl).SelectedTab = page
    End Sub

    Public Sub Pump(Optional ByVal milliseconds As Integer = 300)
        Dim until As Date = Now.AddMilliseconds(milliseconds)
        Do While Now < until
            Application.DoEvents()
            Threading.Thread.Sleep(10)
        Loop
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        Form.Close()
        Form.Dispose()
    End Sub
End Class
