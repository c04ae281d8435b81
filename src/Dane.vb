''' <summary>
''' Form that loads the shared dimensions, loads and layout choice into its controls, writes edited
''' values back to the globals on Next, rejects a characteristic load above the design load, saves
''' the configuration and opens Kaseta modally.
''' </summary>
Public Class Dane

    Private Sub btnDalej_Click(sender As Object, e As EventArgs) Handles btnDalej.Click
        Kontynuacja = True                          ' Zmienna global, sterująca programem {TorviRixMod}

        ' Values reach the globals before validation, so rejected input still stays in them.
        Dlug = CzytajSng(TextBox1.Text)
        Wysok = CzytajSng(TextBox2.Text)
        Pchar = CzytajSng(txbPchar.Text)
        Pobl = CzytajSng(txbPobl.Text)
        KontrolaD()                                 ' Kontrola wpisanych danych  ...
        If Kontynuacja = False Then                        ' Kontrola wejściowa wprowadzonych danych
            ' Resetting to True lets the next click start clean, while returning keeps this form
            ' open for correction.
            Kontynuacja = True
            Exit Sub
        End If
        Zapisz_cfg()
        Kaseta.ShowDialog()   ' Wyświetla formę kształtu
        ' If Kaseta leaves Kontynuacja False, this form stays open.
        If Kontynuacja Then Me.Close()
    End Sub

    Private Sub KontrolaD()
        ' Equal values pass, for example 10.00 and 10.00.
        If Pchar > Pobl Then
            MsgBox("Obciążenie charakterystyczne nie może" + vbNewLine +
                    "być większe od obliczeniowego.", vbCritical, "UWAGA !")
            Kontynuacja = False : Exit Sub
        End If
        ' Demover is set only when the check passes.
        Demover = True
    End Sub

    Private Sub btnExit_Click(sender As Object, e As EventArgs) Handles btnExit.Click
        Kontynuacja = False ' Zmienna głowna, sterująca programem {TorviRixMod}
        Me.Close()
    End Sub

    Private Sub Dane_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Kontynuacja = True        ' Zmienna głowna, sterująca programem {TorviRixMod}
        ' Any Uklad other than 1 selects the second option.
        If Uklad = 1 Then rbtUklad1.Checked = True Else rbtUklad2.Checked = True
        '1= Układ poziomy, 2= Układ pionowy
        TextBox1.Text = Format(Dlug, "###0.00")
        TextBox2.Text = Format(Wysok, "###0.00")
        txbPchar.Text = Format(Pchar, "##0.00")
        txbPobl.Text = Format(Pobl, "###0.00")
    End Sub

    Private Sub rbtUklad1_CheckedChanged(sender As Object, e As EventArgs) Handles rbtUklad1.CheckedChanged
        ' Uklad follows rbtUklad1 alone: checked gives 1, unchecked gives 2.
        If rbtUklad1.Checked Then Uklad = 1 Else Uklad = 2
    End Sub
End Class
