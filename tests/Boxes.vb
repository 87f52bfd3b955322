Imports System.Reflection

''' <summary>
''' Answers the modal boxes that the program opens while a test runs: each message box is noted as
''' "caption: text" and closed, and an input box gets Answer typed in and OK pressed.
''' </summary>
Friend Class Boxes
    Implements IDisposable

    Friend ReadOnly Seen As New List(Of String)
    Friend Answer As String = "5"
    Private WithEvents Ticker As New Timer With {.Interval = 20, .Enabled = True}

    ''' <summary>
    ''' The program looks for its cursor and sounds beside the running executable, which in a test
    ''' run is the test host: they are copied there from the test's own folder.
    ''' </summary>
    Friend Sub New()
        For Each art In {"Bullseye.cur", "EXPLODE.wav", "LASER.wav"}
            Dim beside = IO.Path.Combine(Application.StartupPath, art)
            If Not IO.File.Exists(beside) Then IO.File.Copy(IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, art), beside)
        Next
    End Sub

    Private Sub Ticker_Tick(sender As Object, e As EventArgs) Handles Ticker.Tick
        For Each box As Form In Application.OpenForms.OfType(Of Form)().Where(Function(f) f.Modal).ToArray()
            Dim text = box.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance)
            If text IsNot Nothing Then
                Seen.Add(box.Text & ": " & CStr(text.GetValue(box)))
                box.DialogResult = DialogResult.OK
            Else
                box.Controls.OfType(Of TextBox)().First().Text = Answer
                Seen.Add(box.Text & ": " & Answer)
                box.AcceptButton.PerformClick()
            End If
        Next
    End Sub

    ''' <summary>Lets the program's own timers run for the given time, or until a box is seen.</summary>
    Friend Sub Wait(milliseconds As Integer, Optional untilSeen As Boolean = False)
        Dim clock = Stopwatch.StartNew()
        While clock.ElapsedMilliseconds < milliseconds AndAlso Not (untilSeen AndAlso Seen.Count > 0)
            Application.DoEvents()
            Threading.Thread.Sleep(10)
        End While
    End Sub

    ''' <summary>Raises a protected event method, such as OnClick, as a user's click would.</summary>
    Friend Shared Sub Raise(target As Control, method As String, e As EventArgs)
        GetType(Control).GetMethod(method, BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(target, {e})
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        Ticker.Dispose()
    End Sub
End Class
