''' <summary>
''' Drives the truyen startup flow through real forms to check what sign-in, the hethong screen and
''' Rconfig leave in config.txt and on the main form. Each test writes its own config.txt.
''' Hopthoai's timer answers the modal dautien dialog that Chinh.Show opens, and Dispose resets the
''' forms and deletes both files.
''' </summary>
Public Class ftp32019Tests
    Implements IDisposable

    Private ReadOnly cauhinh As String = Application.StartupPath & "\config.txt"
    Private ReadOnly dstinh As String = Application.StartupPath & "\dstinh.txt"

    Public Sub New()
        ' Two entries in name,password form; the first test selects index 1 and types "haiphong".
        IO.File.WriteAllText(dstinh, "Cục Thống kê Hà Nội,hanoi" & vbCrLf & "Cục Thống kê Hải Phòng,haiphong" & vbCrLf)
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        With ftp32019.My.MyProject.Forms
            ' Clearing the default instances makes My.Forms build fresh forms, so no state carries
            ' between tests.
            .truyen = Nothing : .dautien = Nothing : .hethong = Nothing
        End With
        IO.File.Delete(cauhinh)
        IO.File.Delete(dstinh)
    End Sub

    Private Shared ReadOnly Property Chinh As truyen
        Get
            Return ftp32019.My.MyProject.Forms.truyen
        End Get
    End Property

    'Moi nhip: dong hop thong bao dang mo, hoac goi traloi voi dautien dang mo (ngoai Tick: Mono khong goi Tick long nhau)
    Private Shared Function Hopthoai(traloi As Action(Of dautien)) As Timer
        Dim t As New Timer With {.Interval = 100}
        AddHandler t.Tick, Sub()
                               For Each f As Form In Application.OpenForms.Cast(Of Form).ToList()
                                   ' Returning here skips dautien for this tick, so a foreign
                                   ' window such as a message box is closed first.
                                   If f.GetType().Assembly IsNot GetType(truyen).Assembly Then f.Close() : Return
                               Next
                               For Each f As Form In Application.OpenForms.Cast(Of Form).ToList()
                                   If TypeOf f Is dautien Then f.BeginInvoke(traloi, f)
                               Next
                           End Sub
        t.Start()
        Return t
    End Function

    <Fact>
    Public Sub Start_SignIn_KeepsHostAndFillsMainForm()
        IO.File.WriteAllText(cauhinh, "ftp.example.test")
        Using Hopthoai(Sub(d)
                           d.listtinh.SelectedIndex = 1
                           d.tmatkhau.Text = "haiphong"
                           d.Button1.PerformClick()
                       End Sub)
            ' Show runs Load, which blocks in dautien.ShowDialog while the timer answers it.
            Chinh.Show()
        End Using
        ' The one-line file comes back as six lines, with the chosen unit third and its password
        ' fifth.
        Assert.Equal({"ftp.example.test", "c:/tkh19/data", "Cục Thống kê Hải Phòng", "c:\upload", "haiphong", "OK"},
                     IO.File.ReadAllLines(cauhinh))
        Assert.Equal("Cục Thống kê Hải Phòng", Chinh.ten.Text)
        Assert.Equal("haiphong", Chinh.matkhau.Text)
    End Sub

    <Fact>
    Public Sub SignIn_FourthWrongPassword_ClosesAndLeavesConfig()
        IO.File.WriteAllText(cauhinh, "localhost")
        Dim lan As Integer = 0
        Using Hopthoai(Sub(d)
                           lan += 1
                           ' A fifth call would mean the dialog is still open after four attempts;
                           ' closing it keeps the test from hanging.
                           If lan > 4 Then d.Close() : Return
                           If lan = 1 Then d.listtinh.Text = ""
                           d.tmatkhau.Text = If(lan = 1, "", "sai")
                           d.Button1.PerformClick()
                       End Sub)
            Chinh.Show()
        End Using
        Assert.Equal(4, lan)
        Assert.Equal("localhost", IO.File.ReadAllText(cauhinh))
        Assert.Equal("", Chinh.ten.Text)
    End Sub

    <Fact>
    Public Sub HeThong_ShowsAndSavesSettings()
        IO.File.WriteAllText(cauhinh, String.Join(vbCrLf, {"localhost", "c:/tkh19/data", "Cục Thống kê Hà Nội", "c:\upload", "hanoi", "OK"}))
        Using Hopthoai(Sub(d) d.Button2.PerformClick())
            Chinh.Show()
            Chinh.Button1.PerformClick()
            Dim h As hethong = ftp32019.My.MyProject.Forms.hethong
            Assert.Equal({"localhost", "Cục Thống kê Hà Nội", "hanoi"}, {h.host.Text, h.ten.Text, h.matkhau.Text})
            h.host.Text = "ftp.example.test"
            h.Button4.PerformClick()
        End Using
        Assert.Equal({"ftp.example.test", "c:/tkh19/data", "Cục Thống kê Hà Nội", "hanoi"}, IO.File.ReadAllLines(cauhinh))
    End Sub

    <Fact>
    Public Sub Rconfig_FourLineFile_LeavesPasswordEmpty()
        _pass = "cu"
        GhiFile(cauhinh, "ftp.example.test" & vbCrLf & "c:/tkh19/data" & vbCrLf & "Cục Thống kê Hà Nội" & vbCrLf & "hanoi")
        Rconfig(cauhinh)
        ' ReDim Preserve pads the four lines to six with Nothing, and Trim turns the missing fifth
        ' entry into an empty string, replacing "cu".
        Assert.Equal({"ftp.example.test", "c:/tkh19/data", "Cục Thống kê Hà Nội", ""}, {_diachi, _thumucdata, _taikhoan, _pass})
    End Sub
End Class
