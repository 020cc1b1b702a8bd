''' <summary>
''' The splash screen that My.Application shows while the main form loads.
''' </summary>
Public Class SplashScreen
    Inherits System.Windows.Forms.Form

    Public Sub New()
        Me.FormBorderStyle = FormBorderStyle.None
        Me.StartPosition = FormStartPosition.CenterScreen
        Me.ClientSize = New Size(400, 150)
        Me.BackColor = Color.LightSteelBlue
        Dim title As New Label
        title.Dock = DockStyle.Fill
        title.TextAlign = ContentAlignment.MiddleCenter
        title.Font = New Font(Me.Font.FontFamily, 16)
        title.Text = "The Meister for AU9290 (EU3907)"
        Me.Controls.Add(title)
    End Sub
End Class
