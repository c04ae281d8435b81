Public Class NosnLacz

    Private Sub NosnLacz_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        txbNazwa_ns.Text = Nazwa_nsS
        txbFs.Text = Format(Fs, "#0.00")
        txbNazwa_nf.Text = Nazwa_nfS
        txbFp.Text = Format(Fp, "#0.00")
    End Sub

    Private Sub btnDalej_Click(sender As Object, e As EventArgs) Handles btnDalej.Click
        Nazwa_nsS = txbNazwa_ns.Text
        Fs = CzytajSng(txbFs.Text)
        Nazwa_nfS = txbNazwa_nf.Text
        Fp = CzytajSng(txbFp.Text)
        Zapisz_cfg()
        Oblicz_Nosnosc()
        Close()
    End Sub

    Private Sub btnWroc_Click(sender As Object, e As EventArgs) Handles btnWroc.Click
        ' As in Kaseta: the wall-data window then stays open for editing.
        Kontynuacja = False
        Close()
    End Sub

    ''' <summary>
    ''' Nośności tarczy z kaset wg PN-EN 1993-1-3, 10.3.5, w jednostkach wydruku Wyniki:
    ''' Ja' [mm4/mm], T v,Rd [N/mm], T v,Cd [kN/m], V cr [N], V ult [kN].
    ''' </summary>
    Private Sub Oblicz_Nosnosc()
        Dim Ls, B As Single     ' rozpiętość kaset i szerokość tarczy w poprzek kaset [m]
        If Uklad = 1 Then Ls = Dlug : B = Wysok Else Ls = Wysok : B = Dlug
        Beta1(2) = 1.0 : Beta1(3) = 2.0 : Beta1(4) = 2.9 : Beta1(5) = 3.7 : Beta1(6) = 4.5
        Ja_1 = Ja * 10 ^ 4 / bu
        ' Wyboczenie szerokiego pasa
        TvRd1 = 8.43 * E * (Ja_1 * t ^ 9) ^ (1 / 4) / bu ^ 2
        ' Wytrzymałość łączników (Fs, Fp w kN)
        TvRd2 = Math.Min(Beta1(nf) * Fp * 1000 / bu, Fs * 1000 / e1s)
        ' Sztywność S v = alfa L / b u, przepływ użytkowy S v / 375
        TvCd = alfa * Ls * 1000 / bu / 375
        Vcr = TvRd1 * B * 1000
        Vult = TvRd2 * B
        ns = Int(Ls * 1000 / e1s) + 1
        ' Obciążenie P działa wzdłuż ściany: na linii długości B przypada P * B / Dlug
        Wsp_pion_poz = B / Dlug
    End Sub
End Class
