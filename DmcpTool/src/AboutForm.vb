''' <summary>
''' Help > About: the program's title and version, and a button that closes the box.
''' </summary>
Public Class AboutForm
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Label1 shows the APP_TITLE resource string, which also becomes the window caption.
    ''' </summary>
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Button1 As System.Windows.Forms.Button

    ''' <summary>
    ''' Every control is created and placed in code at fixed pixel positions inside a 284 by 108
    ''' client area.
    ''' </summary>
    Public Sub New()
        MyBase.New()
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Button1 = New System.Windows.Forms.Button
        Me.Label1.Text = MyResource.GetString("APP_TITLE")
        Me.Label1.Location = New System.Drawing.Point(12, 15)
        Me.Label1.Size = New System.Drawing.Size(260, 20)
        Me.Label2.Text = "Version " & Application.ProductVersion
        Me.Label2.Location = New System.Drawing.Point(12, 40)
        Me.Label2.Size = New System.Drawing.Size(260, 20)
        Me.Button1.Text = "OK"
        ' With DialogResult set, a click closes the box when it is shown modally.
        Me.Button1.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.Button1.Location = New System.Drawing.Point(100, 72)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Button1)
        ' Button1 is both the accept and the cancel button, so Enter and Escape both close the box
        ' with OK.
        Me.AcceptButton = Me.Button1
        Me.CancelButton = Me.Button1
        Me.ClientSize = New System.Drawing.Size(284, 108)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        ' The caption is copied from Label1, so it must follow the line that sets Label1.Text.
        Me.Text = Me.Label1.Text
    End Sub

End Class
