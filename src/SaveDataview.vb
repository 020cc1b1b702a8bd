''' <summary>
''' The progress window of the parameter file transfer: Filesave and Fileload set its Text, show
''' it, put the percentage in Saveper and SaveProg (0 to 100), and close it.
''' </summary>
Public Class SaveDataview
    Inherits System.Windows.Forms.Form

    Friend WithEvents Saveper As New Label
    Friend WithEvents SaveProg As New ProgressBar

    Public Sub New()
        Me.FormBorderStyle = FormBorderStyle.FixedDialog
        Me.StartPosition = FormStartPosition.CenterScreen
        Me.ClientSize = New Size(300, 70)
        Me.ControlBox = False
        SaveProg.SetBounds(10, 10, 230, 22)
        SaveProg.Minimum = 0
        SaveProg.Maximum = 100
        Saveper.SetBounds(245, 12, 45, 20)
        Saveper.Text = "0"
        Me.Controls.Add(SaveProg)
        Me.Controls.Add(Saveper)
    End Sub
End Class
