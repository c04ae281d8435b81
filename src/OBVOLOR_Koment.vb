''' <summary>
''' Edits two header strings kept in Nagl1 and Nagl2. Loading fills the text boxes from them, and
''' btnDalej writes the edits back before closing, so closing any other way discards typed changes.
''' </summary>
Public Class OBVOLOR_Koment
    Private Sub btnGuma2_Click(sender As Object, e As EventArgs) Handles btnGuma2.Click
        TextBox2.Text = ""
        ' The stored value is cleared at once, so the clear stays even if btnDalej is never
        ' clicked.
        Nagl2 = ""
    End Sub

    Private Sub btnGuma1_Click(sender As Object, e As EventArgs) Handles btnGuma1.Click
        TextBox1.Text = ""
        Nagl1 = ""
    End Sub

    Private Sub OBVOLOR_Koment_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.Text = "Nagłówki"
        TextBox1.Text = Nagl1
        TextBox2.Text = Nagl2

    End Sub

    Private Sub btnDalej_Click(sender As Object, e As EventArgs) Handles btnDalej.Click
        Nagl1 = TextBox1.Text
        Nagl2 = TextBox2.Text
        Me.Close()

    End Sub
End Class
