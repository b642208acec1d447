''' <summary>
''' Shows an image from the application folder; its button opens a web address through the shell,
''' then closes the form.
''' </summary>
Public Class Form2

    Private Sub KryptonButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles KryptonButton1.Click
        Process.Start("http://www.drivetool.example")
        Me.Close()
    End Sub

    Private Sub Form2_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            ' A missing or unreadable file throws here; the catch reports it and the form opens
            ' without a picture.
            PictureBox1.Image = Image.FromFile(My.Application.Info.DirectoryPath & "/new.png")
        Catch ex As Exception
            MsgBox("Došlo k chybě: " & ex.Message)
        End Try
    End Sub
End Class
