''' <summary>
''' Answers the modal windows that a test's own call opens: a timer on the test's UI thread
''' hands each new modal form to the test, which reads it and closes it.
''' </summary>
Public Class Modal
    Implements IDisposable

    Private ReadOnly timer As New Timer()
    Private ReadOnly seen As New List(Of Form)
    ''' <summary>The text of each message box or the caption of each dialog, in order.</summary>
    Public ReadOnly Shown As New List(Of String)

    Public Sub New(ByVal answer As Func(Of Form, DialogResult))
        timer.Interval = 50
        AddHandler timer.Tick, Sub()
                                   For Each f As Form In Application.OpenForms.Cast(Of Form).ToList()
                                       If f.Modal AndAlso f.Visible AndAlso Not seen.Contains(f) Then
                                           seen.Add(f)
                                           Shown.Add(TextOf(f))
                                           ' Posted, so that a window the answer opens is answered too.
                                           Dim target = f
                                           f.BeginInvoke(New MethodInvoker(Sub() target.DialogResult = answer(target)))
                                       End If
                                   Next
                               End Sub
        timer.Start()
    End Sub

    ''' <summary>Answers every modal window with the same result.</summary>
    Public Sub New(ByVal result As DialogResult)
        Me.New(Function(f) result)
    End Sub

    Public Shared Function TextOf(ByVal f As Form) As String
        Dim field = f.GetType().GetField("msgbox_text", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)
        Return If(field Is Nothing, f.Text, CStr(field.GetValue(f)))
    End Function

    Public Sub Dispose() Implements IDisposable.Dispose
        timer.Dispose()
    End Sub
End Class
