''' <summary>
''' Checks start-up and input checks: demo mode when no dongle answers, titles round-tripping
''' through TorviRix.cfg, load and cassette values that Dane and Kaseta refuse with a message while
''' staying open, and CzytajSng reading either decimal sign.
''' </summary>
Public Class StartTests
    ReadOnly Ustawienia As String = Path.Combine(Application.StartupPath, "Config", "TorviRix.cfg")

    <Fact>
    Sub Bez_klucza_start_przechodzi_w_wersje_demo()
        ' Cleared first, so the later True can only come from Sprawdz_ROCK.
        Demover = False
        Assert.Equal({"Nie ma klucza -> Wersja DEMO"}, Komunikaty(Sub() Sprawdz_ROCK()))
        Assert.True(Demover)
    End Sub

    <Fact>
    Sub Powitanie_pokazuje_tytuly_z_ustawien_a_Koniec_zapisuje_zmienione()
        ' The first two settings lines must match the titles shown, and btnExit must write the
        ' edited titles back in their place.
        Dim Linie = File.ReadAllLines(Ustawienia)
        Using Okno As New KK_Wita
            Okno.Show()
            Assert.Equal(Linie(0), Okno.TextBox1.Text)
            Assert.Equal(Linie(1), Okno.TextBox2.Text)
            Okno.TextBox1.Text = "Hala A"
            Okno.TextBox2.Text = "Ściana B"
            Okno.btnExit.PerformClick()
        End Using
        Assert.Equal({"Hala A", "Ściana B"}, File.ReadAllLines(Ustawienia).Take(2))
    End Sub

    <Fact>
    Sub Dane_odrzuca_obciazenie_charakterystyczne_wieksze_od_obliczeniowego()
        Przypadek1()
        Using Okno As New Dane
            Okno.Show()
            ' A characteristic load of 15 kN is above the design load of 14 kN set by Przypadek1.
            Okno.txbPchar.Text = "15"
            Dim Teksty = Komunikaty(Sub() Okno.btnDalej.PerformClick())
            Assert.Equal({"Obciążenie charakterystyczne nie może" & vbNewLine & "być większe od obliczeniowego."}, Teksty)
            Assert.True(Okno.Visible)
            Assert.True(Kontynuacja)
        End Using
    End Sub

    ''' <summary>
    ''' Each row breaks one limit of Przypadek1: e' goes from 250 to 301 (over 300) and e'' from 20
    ''' to 31 (over 30). The 3 fasteners become 1 or 7 (outside 2 to 6), and L' becomes 10, equal to
    ''' L''. h' of 12.6 is above 100/8 = 12.5.
    ''' </summary>
    <Theory>
    <InlineData("txbe1s", "301", "Rozstaw łączników e' > 300 mm")>
    <InlineData("txbe2u", "31", "Odległość łączników od szerokiego pasa e'' > 30 mm")>
    <InlineData("txbnf", "1", "Minimalna liczba łączników  " & vbCrLf & "na szerokim pasie kasety to 2.")>
    <InlineData("txbnf", "7", "Program akceptuje tylko max 6 " & vbCrLf & "łączników na szerokim pasie kasety.")>
    <InlineData("txbL1", "10", "Nieprawidłowe wymiary usztywnienia" & vbCrLf & "powinno być L' < L'' ")>
    <InlineData("txbha", "12.6", "Wysokość usztywnienia h' > 1/8 głębokości kasety")>
    Sub Kaseta_odrzuca_zla_wartosc_i_zostaje_otwarta(Pole As String, Wartosc As String, Komunikat As String)
        Przypadek1()
        Typdna = 3
        Using Okno As New Kaseta
            Okno.Show()
            ' The search covers child containers too, so fields inside panels are found.
            Okno.Controls.Find(Pole, True)(0).Text = Wartosc
            Dim Teksty = Komunikaty(Sub() Okno.btnDalej.PerformClick())
            Assert.Equal({Komunikat}, Teksty)
            Assert.True(Okno.Visible)
            Assert.True(Kontynuacja)
        End Using
    End Sub

    <Fact>
    Sub CzytajSng_czyta_przecinek_i_kropke_a_nie_liczbe_odrzuca()
        Assert.Equal(2.5F, CzytajSng("2,5"))
        Assert.Equal(2.5F, CzytajSng("2.5"))
        Assert.True(WyjscieSng)
        ' Preset to -1, so the asserted 0 proves that the failed read returned a value.
        Dim Wynik As Single = -1
        Assert.Equal({"Decimal Sign Error"}, Komunikaty(Sub() Wynik = CzytajSng("abc")))
        Assert.Equal(0F, Wynik)
        Assert.False(WyjscieSng)
    End Sub
End Class
