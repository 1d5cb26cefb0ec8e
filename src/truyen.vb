''' <summary>
''' Reads config.txt from the startup folder, shows dautien modally, then Button1 opens hethong.
''' </summary>
Public Class truyen
    Private Sub truyen_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Rconfig(Application.StartupPath & "\config.txt")
        dautien.ShowDialog(Me)
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        hethong.Show()
    End Sub
End Class
