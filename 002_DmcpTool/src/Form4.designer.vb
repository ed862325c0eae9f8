Partial Class Form4
    Inherits System.Windows.Forms.Form

    Friend WithEvents Button100 As System.Windows.Forms.Button
    Friend WithEvents Button13 As System.Windows.Forms.Button
    Friend WithEvents Button12 As System.Windows.Forms.Button
    Friend WithEvents Button11 As System.Windows.Forms.Button
    Friend WithEvents Button10 As System.Windows.Forms.Button
    Friend WithEvents Button55 As System.Windows.Forms.Button
End Class
