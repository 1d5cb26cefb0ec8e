''' <summary>
''' Fills a list with unit names read by Docdstinh from dstinh.txt, then checks the selected name
''' and typed password, both trimmed, against the loaded pairs. A match writes config.txt, passes
''' both values to truyen and closes the form; a failure only shows a message until the attempt
''' limit is reached.
''' </summary>
Public Class dautien
    Private Sub dautien_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Docdstinh(Application.StartupPath & "\dstinh.txt")
        For i = 1 To sodv
            listtinh.Items.Add(Tendonvi(i))
        Next
        If listtinh.Items.Count > 0 Then listtinh.SelectedIndex = 0

    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Dim kt As Boolean = False
        ' Static keeps the count across clicks: it starts at 1 and rises on each click, so
        ' failures one to three only show the message and the fourth closes the form.
        Static solan As Integer = 1
        Dim noidung As String = ""

        For i = 1 To sodv
            If Trim(listtinh.Text) = Trim(Tendonvi(i)) And Trim(Matkhau(i)) = Trim(tmatkhau.Text) Then
                kt = True
                Exit For
            End If
        Next
        If kt Then
            noidung = _diachi & vbCrLf & "c:/tkh19/data"
            noidung = noidung & vbCrLf & Trim(listtinh.Text)
            noidung = noidung & vbCrLf & "c:\upload"
            noidung = noidung & vbCrLf & tmatkhau.Text
            noidung = noidung & vbCrLf & "OK"
            GhiFile(Application.StartupPath & "\config.txt", noidung)
            truyen.ten.Text = Trim(listtinh.Text)
            truyen.matkhau.Text = Trim(tmatkhau.Text)
            Me.Close()

        Else
            MsgBox("Mat khau sai - wrong password")
            If solan > 3 Then
                Me.Close()
            End If
        End If
        solan = solan + 1
    End Sub


    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        Me.Close()
    End Sub
End Class
