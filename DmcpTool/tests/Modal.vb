''' <summary>
''' Answers the modal windows that a test's own call opens: a timer on the test's UI thread hands
''' each open modal form to the test, tick after tick, until the test gives a result other than
''' None; that result closes it.
''' </summary>
Public Class Modal
    Implements IDisposable

    Private ReadOnly timer As New Timer()
    Private ReadOnly seen As New List(Of Form)
    Private ReadOnly answered As New List(Of Form)
    ''' <summary>The text of each message box or the caption of each dialog, in order.</summary>
    Public ReadOnly Shown As New List(Of String)

    Public Sub New(ByVal answer As Func(Of Form, DialogResult))
        timer.Interval = 50
        AddHandler timer.Tick, Sub()
                                   For Each f As Form In Application.OpenForms.Cast(Of Form).ToList()
                                       If Not f.Modal OrElse Not f.Visible OrElse answered.Contains(f) Then Continue For
                                       If Not seen.Contains(f) Then
                                           seen.Add(f)
                                           Shown.Add(TextOf(f))
                                       End If
                                       ' Posted, so that a window the answer opens is answered too.
                                       Dim target = f
                                       f.BeginInvoke(New MethodInvoker(Sub()
                                                                           If answered.Contains(target) Then Return
                                                                           Dim result = answer(target)
                                                                           If result = DialogResult.None Then Return
                                                                           answered.Add(target)
                                                                           target.DialogResult = result
                                                                       End Sub))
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
