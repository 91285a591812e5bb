''' <summary>
''' A percentage calculator form with links to web pages. Button1 reads two numbers from TextBox1
''' and TextBox2, divides the first by the second, and shows the result times 100 in Label1. Button2
''' clears the inputs and the result. Clicking a picture box opens a web page through explorer.exe,
''' and Button3 ends the program. The buttons change colour while the pointer is over them and
''' change back when it leaves.
''' </summary>
Public Class Form1

    ' Mono stacks the controls' windows in another order at start, with Button2 beneath PictureBox2;
    ' bringing Button2 to the front makes the form stack them again in the designer's order.
    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Button2.BringToFront()
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        
    End Sub

    Private Sub PictureBox1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Shell("explorer.exe http://www.facebook.com", AppWinStyle.MinimizedFocus)
    End Sub
    Private Sub TextBox2_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox2.TextChanged

    End Sub

    ''' <summary>
    ''' Shell passes the page address to explorer.exe, which opens it in the default browser. Shell
    ''' returns at once without waiting for that process.
    ''' </summary>
    Private Sub PictureBox5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox5.Click
        Shell("Explorer.exe http://www.facebook.com/sample.profile", AppWinStyle.MinimizedFocus)
    End Sub

    Private Sub Label1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label1.Click

    End Sub

    ''' <summary>
    ''' Both texts are converted to Single implicitly. Non-numeric or empty input throws before
    ''' Label1 is assigned, so the catch shows an error box and the old result stays. For example,
    ''' 25 and 200 give 25 / 200 * 100 = 12.5. A zero divisor does not throw with Single: 5 and 0
    ''' show Infinity, and 0 and 0 show NaN.
    ''' </summary>
    Private Sub Button1_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Try
            Dim A As Single = TextBox1.Text
            Dim B As Single = TextBox2.Text
            Label1.Text = (A / B) * 100
        Catch ex As Exception
            MsgBox("ادخل ارقام صحيحة", MsgBoxStyle.Critical, "Error")
        End Try
    End Sub

    ''' <summary>
    ''' Empties both inputs and the result. Clicking Button1 again before typing goes to the error
    ''' box, because empty text cannot convert to Single.
    ''' </summary>
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        TextBox1.Text = ""
        TextBox2.Text = ""
        Label1.Text = ""
    End Sub

    Private Sub PictureBox6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox6.Click
        Shell("explorer.exe https://twitter.com/sample_profile", AppWinStyle.MinimizedFocus)
    End Sub

    Private Sub PictureBox9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox9.Click
        Shell("Explorer.exe http://www.youtube.com/channel/SAMPLE_CHANNEL_ID?feature=guide", AppWinStyle.MinimizedFocus)
    End Sub

    Private Sub PictureBox8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox8.Click
        Shell("explorer.exe https://plus.google.com/u/0/000000000000000000000/posts", AppWinStyle.MinimizedFocus)
    End Sub

    Private Sub PictureBox7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox7.Click
        Shell("Explorer.exe https://soundcloud.com/sample-profile", AppWinStyle.MinimizedFocus)
    End Sub

    ''' <summary>
    ''' End stops the program immediately instead of closing the form normally.
    ''' </summary>
    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        End
        Shell("Explorer.exe http://www.facebook.com/sample.profile", AppWinStyle.MinimizedFocus)
    End Sub

    Private Sub Button3_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button3.MouseLeave
        Button3.ForeColor = Color.Black
        Button3.BackColor = Color.Fuchsia
    End Sub

    ''' <summary>
    ''' MouseMove fires repeatedly while the pointer moves over Button3 and sets the same hover
    ''' colours each time. MouseLeave restores black on fuchsia.
    ''' </summary>
    Private Sub Button3_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Button3.MouseMove
        Button3.ForeColor = Color.Red
        Button3.BackColor = Color.White
    End Sub

    Private Sub Button1_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button1.MouseLeave
        Button1.ForeColor = Color.Black
    End Sub

    ''' <summary>
    ''' Button1 and Button2 change only their text colour: white while the pointer moves over them,
    ''' black after it leaves.
    ''' </summary>
    Private Sub Button1_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Button1.MouseMove
        Button1.ForeColor = Color.White
    End Sub

   

    Private Sub Button2_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button2.MouseLeave
        Button2.ForeColor = Color.Black
    End Sub

    Private Sub Button2_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Button2.MouseMove
        Button2.ForeColor = Color.White
    End Sub
End Class
