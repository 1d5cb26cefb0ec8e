''' <summary>
''' Shows the address, account and password that Rconfig loads from config.txt so they can be
''' edited. Saving rewrites the file as four lines (host, data folder, account and password) and
''' then exits the application.
''' </summary>
Public Class hethong
    Private Sub hethong_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Rconfig(Application.StartupPath & "\config.txt")
        host.Text = _diachi
        ten.Text = _taikhoan
        matkhau.Text = _pass

    End Sub


    Private Sub thoat_Click(sender As Object, e As EventArgs) Handles thoat.Click

        Me.Close()
    End Sub

    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click
        Dim noidung As String
        noidung = host.Text & vbCrLf & _thumucdata & vbCrLf & ten.Text & vbCrLf & matkhau.Text
        GhiFile(Application.StartupPath & "\config.txt", noidung)
        MsgBox("Da ghi xong - De nghi chay lai chuong trinh")
        Application.Exit()


    End Sub
End Class
