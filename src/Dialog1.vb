Public Class Dialog1

    Private Sub TrackBar1_Scroll(ByVal sender As Object, ByVal e As System.EventArgs) Handles TrackBar1.Scroll
        ' Scroll also fires for arrow-key changes, keeping this label in step.
        KryptonLabel1.Text = "Speed: " & TrackBar1.Value & " Kbps"
    End Sub

    Private Sub KryptonButton1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles KryptonButton1.Click
        ' First matching Case wins, so order matters: a speed between the listed ones (e.g. 400 or
        ' 1000) gets the size of the next listed speed up. The slider's 56–30000 range means some
        ' Case always matches.
        Select Case TrackBar1.Value
            Case 56
                Form1.TextBox9.Text = 16616
            Case Is < 384
                Form1.TextBox9.Text = 17520
            Case 384
                Form1.TextBox9.Text = 24820
            Case Is <= 512
                Form1.TextBox9.Text = 32120
            Case Is <= 640
                Form1.TextBox9.Text = 40880
            Case Is <= 768
                Form1.TextBox9.Text = 48180
            Case Is <= 1024
                Form1.TextBox9.Text = 64240
            Case Is <= 1280
                Form1.TextBox9.Text = 128480
            Case Is < 2500
                Form1.TextBox9.Text = 128480
            Case Is <= 6000
                Form1.TextBox9.Text = 256960
            Case Is <= 12000
                Form1.TextBox9.Text = 513920
            Case Is <= 30000
                Form1.TextBox9.Text = 1027840
        End Select
        Me.Close()
    End Sub
End Class
