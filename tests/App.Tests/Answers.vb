' Answers the modal windows a job opens (message boxes, input boxes, the program's dialogs), as a
' person would: each queued answer acts on the next window that opens, in order. A message box with
' no answer left is closed with its first button. Every message box text is kept in Messages.
Public Class Answers
    Implements IDisposable

    Private ReadOnly pending As New Queue(Of Action(Of Form))
    Private ReadOnly seen As New HashSet(Of Form)
    Private ReadOnly answered As New List(Of Form)
    Private WithEvents tick As New Timer With {.Interval = 50}
    Public ReadOnly Messages As New List(Of String)
    Private ReadOnly failures As New List(Of Exception)

    Public Sub New(ParamArray answers As Action(Of Form)())
        For Each a In answers
            pending.Enqueue(a)
        Next
        For Each f As Form In Application.OpenForms
            seen.Add(f)
        Next
        tick.Start()
    End Sub

    Private Sub tick_Tick(sender As Object, e As EventArgs) Handles tick.Tick
        For Each f In Application.OpenForms.Cast(Of Form)().ToArray()
            If seen.Contains(f) OrElse Not f.Visible Then Continue For
            seen.Add(f)
            answered.Add(f)
            Dim isBox = f.GetType().FullName.StartsWith("System.Windows.Forms.")
            If isBox Then Messages.Add(String.Join(" ", f.Controls.OfType(Of Label)().Select(Function(l) l.Text)) & f.Text)
            Dim act As Action(Of Form) = Nothing
            If pending.Count > 0 Then
                act = pending.Dequeue()
            ElseIf isBox Then
                act = Press(Nothing)
            End If
            If act IsNot Nothing Then f.BeginInvoke(New Action(Sub() Run(act, f)))
        Next
    End Sub

    ' An answer that fails closes its window, so the job's modal loop ends and the test fails.
    Private Sub Run(act As Action(Of Form), f As Form)
        Try
            act(f)
        Catch ex As Exception
            failures.Add(ex)
            f.Close()
        End Try
    End Sub

    ' Presses the button with this text (the first button when Nothing).
    Public Shared Function Press(text As String) As Action(Of Form)
        Return Sub(f) Buttons(f).First(Function(b) text Is Nothing OrElse b.Text.Replace("&", "") = text).PerformClick()
    End Function

    ' Types into an input box and presses OK.
    Public Shared Function Type(text As String) As Action(Of Form)
        Return Sub(f)
                   f.Controls.OfType(Of TextBox)().First().Text = text
                   Press("OK")(f)
               End Sub
    End Function

    ' Acts on the program's own dialog of type T.
    Public Shared Function Form(Of T As Form)(act As Action(Of T)) As Action(Of Form)
        Return Sub(f) act(DirectCast(f, T))
    End Function

    Private Shared Function Buttons(c As Control) As IEnumerable(Of Button)
        Return c.Controls.OfType(Of Button)().Concat(c.Controls.Cast(Of Control)().SelectMany(Function(k) Buttons(k)))
    End Function

    ' The windows answered here that have closed are disposed now: left to the finalizer, Mono's
    ' forms lay out their owner while the process ends, and the run fails.
    Public Sub Dispose() Implements IDisposable.Dispose
        tick.Stop()
        tick.Dispose()
        For Each f In answered.Where(Function(w) Not w.Visible AndAlso Not w.IsDisposed)
            f.Dispose()
        Next
        If failures.Count > 0 Then Throw New AggregateException(failures)
    End Sub
End Class
