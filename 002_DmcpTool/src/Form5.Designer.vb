Partial Class Form5
    Inherits System.Windows.Forms.Form

    Friend WithEvents led22 As System.Windows.Forms.Label
    Friend WithEvents led23 As System.Windows.Forms.Label
    Friend WithEvents Button22 As System.Windows.Forms.Button
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents Button55 As System.Windows.Forms.Button
End Class
