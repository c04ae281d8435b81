''' <summary>
''' Lets the user edit the comment held in the shared KomentS: loading copies it into the text box,
''' Dalej stores the box text back and closes, Wróć closes without storing, and btnGuma1 clears
''' both.
''' </summary>
Public Class Koment
    Private Sub Koment_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.Text = "Komentarz"
        btnWroc.Text = " Wróć"
        btnDalej.Text = "Dalej..."
        Label1.Text = "Wpisz komentarz"
        TextBox1.Text = KomentS
    End Sub

    Private Sub btnWroc_Click(sender As Object, e As EventArgs) Handles btnWroc.Click
        Close()
    End Sub

    Private Sub btnDalej_Click(sender As Object, e As EventArgs) Handles btnDalej.Click
        KomentS = TextBox1.Text
        Close()
    End Sub

    Private Sub btnGuma1_Click(sender As Object, e As EventArgs) Handles btnGuma1.Click
        KomentS = ""
        TextBox1.text = ""
    End Sub
End Class
