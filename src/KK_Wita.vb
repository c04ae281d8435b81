Public Class KK_Wita

    Private Sub Czytaj_cfg()
        FF = FreeFile()
        ' Fields are read strictly in sequence, so any change to the file layout must keep this
        ' exact order of reads.
        FileOpen(FF, Application.StartupPath & "\Config\TorviRix.cfg", OpenMode.Input)

        Try
            'Tytuły wydruków
            Nagl1 = LineInput(FF)
            Nagl2 = LineInput(FF)
            'Dane wstepne
            Input(FF, Uklad)
            ' Input takes only the first field, so this LineInput discards the rest of that line and
            ' the next read starts on a fresh line.
            robS = LineInput(FF)
            Pchar = Czytaj_jlk(FF)  'Obciążenie charakterystyczne
            Pobl = Czytaj_jlk(FF)  'Obciążenie obliczeniowe
            Dlug = Czytaj_jlk(FF)  'Długość ściany
            Wysok = Czytaj_jlk(FF) 'Wysokość ściany
            Nazkas = LineInput(FF)  'Nazwa kasety
            bu = Czytaj_jlk(FF)
            hkas = Czytaj_jlk(FF)
            t = Czytaj_jlk(FF)
            'Usztywnienia szerokiego pasa
            Input(FF, Typdna)
            robS = LineInput(FF)
            ha = Czytaj_jlk(FF)  'Wysokość usztywnienia h'
            L1 = Czytaj_jlk(FF)  'Szerokość L'
            L2 = Czytaj_jlk(FF)  'Szerokość L''
            e1s = Czytaj_jlk(FF) 'Rozstaw łączników e'
            e2u = Czytaj_jlk(FF) 'Odległość łączników od szerokiego pasa e''
            'Łączniki
            Input(FF, nf)
            robS = LineInput(FF)
            Fs = Czytaj_jlk(FF)    'Nośność łącznika środnika
            Fp = Czytaj_jlk(FF)    'Nośność łącznika szerokiego pasa
            Input(FF, fy)
            robS = LineInput(FF)
            'Nazwy  plików na "Wyniki-Dane"
            Nazwa_nsS = LineInput(FF)
            Nazwa_nfS = LineInput(FF)
        Finally
            FileClose(FF)
        End Try

        TextBox1.Text = Nagl1
        TextBox2.Text = Nagl2
    End Sub

    Private Sub btnDalej_Click(sender As Object, e As EventArgs) Handles btnDalej.Click
        ' Edited titles are copied back before the input window opens, so they are saved with the
        ' settings.
        Nagl1 = TextBox1.Text
        Nagl2 = TextBox2.Text
        Dane.ShowDialog()
        If Kontynuacja = False Then Zapisz_cfg() : Me.Close() Else Wyniki.ShowDialog()
        ' Checked again after the results window closes, so leaving from there also saves the
        ' settings.
        If Kontynuacja = False Then Zapisz_cfg() : Me.Close()
    End Sub

    Private Sub btnExit_Click(sender As Object, e As EventArgs) Handles btnExit.Click
        Nagl1 = TextBox1.Text
        Nagl2 = TextBox2.Text
        Zapisz_cfg()
        Me.Close()
    End Sub

    Private Sub KK_Wita_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Czytaj_cfg()
    End Sub

End Class
