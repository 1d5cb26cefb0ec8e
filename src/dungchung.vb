Module dungchung
    'Danh sach don vi: doc tu dstinh.txt, dung tu chi so 1
    Public sodv As Integer
    Public Tendonvi(), Matkhau() As String

    'Cau hinh: doc tu config.txt
    Public _diachi, _thumucdata, _taikhoan, _pass As String

    'Moi dong: ten don vi,mat khau
    Public Sub Docdstinh(ByVal tenfile As String)
        Dim dong() As String = {}
        If IO.File.Exists(tenfile) Then dong = IO.File.ReadAllLines(tenfile)
        sodv = 0
        ReDim Tendonvi(dong.Length)
        ReDim Matkhau(dong.Length)
        For Each s As String In dong
            Dim tach() As String = Split(s, ",", 2)
            If tach.Length = 2 Then
                sodv = sodv + 1
                Tendonvi(sodv) = Trim(tach(0))
                Matkhau(sodv) = Trim(tach(1))
            End If
        Next
    End Sub

    'Dong 1 host, 2 thu muc data, 3 don vi, 4 thu muc upload, 5 mat khau, 6 OK
    Public Sub Rconfig(ByVal tenfile As String)
        Dim dong() As String = IO.File.ReadAllLines(tenfile)
        ReDim Preserve dong(5)
        _diachi = Trim(dong(0))
        _thumucdata = Trim(dong(1))
        _taikhoan = Trim(dong(2))
        _pass = Trim(dong(4))
    End Sub

    Public Sub GhiFile(ByVal tenfile As String, ByVal noidung As String)
        IO.File.WriteAllText(tenfile, noidung)
    End Sub
End Module
