' Copies the text box's content into Form1's Label1 and closes; the other buttons paste clipboard
' text into the box or clear it.
Imports System.Windows.Forms

Public Class SetText

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        ' Writes to Form1's default instance, so another separately created Form1 would not get
        ' the text.
        Form1.Label1.Text = TextBox1.Text
        Me.Close()
    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        TextBox1.Paste()
    End Sub

    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        TextBox1.Clear()
    End Sub
End Class
