''' <summary>
''' Pushes the cassette window on to the fastener window and checks the shear results of two worked
''' cases. It also checks that fastener data come back from the saved settings, and that going back
''' from the fastener window leaves the wall-data window open.
''' </summary>
Public Class NosnLaczTests

    Shared Sub Blisko(Oczekiwana As Double, Wartosc As Double)
        ' Relative band of 0.1%: an expected 53.33 accepts 53.277 to 53.383.
        Assert.InRange(Wartosc, Oczekiwana * 0.999, Oczekiwana * 1.001)
    End Sub

    ''' <summary>
    ''' Row 1, Uklad 1: span 6 m and width 4 m, so ns = Int(6000/250) + 1 = 25, Wsp = 4/6, TvRd2 =
    ''' min(2·3200/600, 2100/250) = 8.4 and Vult = 8.4·4 = 33.6. Row 2 swaps span and width, giving
    ''' ns = 17 and Wsp = 1, and Beta1(2) = 1 gives 5.333 and 32.0.
    ''' </summary>
    <Theory>
    <InlineData(1, 1, "4", "3", "10", "3", 4.272, 0.1115, 1.488, 8.4, 53.33, 5950, 33.6, 25, 0.667)>
    <InlineData(2, 3, "8", "20", "60", "2", 21.54, 4.587, 3.767, 5.333, 35.56, 22603, 32.0, 17, 1.0)>
    Sub Laczniki_z_Kasety_licza_nosnosc_i_wracaja_z_ustawien(UkladK As Integer, Typ As Integer, h As String, L As String, LL As String, n As String,
            ca_ As Double, Ja1 As Double, TvRd1_ As Double, TvRd2_ As Double, TvCd_ As Double, Vcr_ As Double, Vult_ As Double, ns_ As Integer, Wsp As Double)
        Przypadek1()
        Uklad = UkladK
        Typdna = Typ
        Dim Okno As New Kaseta
        Okno.Show()
        Okno.txbha.Text = h
        Okno.txbL1.Text = L
        Okno.txbL2.Text = LL
        Okno.txbnf.Text = n
        ' The Kaseta Dalej click opens NosnLacz modally. The handler types Fs with a comma and Fp
        ' with a dot, so both spellings must read through CzytajSng.
        Dim Teksty = Komunikaty(Sub() Okno.btnDalej.PerformClick(),
                                Sub(Lacz As NosnLacz)
                                    Lacz.txbNazwa_ns.Text = "Wkręt " & UkladK
                                    Lacz.txbFs.Text = "2,1"
                                    Lacz.txbNazwa_nf.Text = "Nit " & Typ
                                    Lacz.txbFp.Text = "3.2"
                                    Lacz.btnDalej.PerformClick()
                                End Sub)
        Assert.Empty(Teksty)
        Assert.True(Okno.IsDisposed)
        Blisko(ca_, ca) : Blisko(Ja1, Ja_1) : Blisko(TvRd1_, TvRd1) : Blisko(TvRd2_, TvRd2) : Blisko(TvCd_, TvCd)
        Blisko(Vcr_, Vcr) : Blisko(Vult_, Vult) : Blisko(Wsp, Wsp_pion_poz)
        Assert.Equal(ns_, ns)

        ' These are zeroed first, so the values checked next can only come from the settings that
        ' KK_Wita reads back on opening.
        Nazwa_nsS = "" : Fs = 0 : Nazwa_nfS = "" : Fp = 0 : t = 0
        Using Wita As New KK_Wita
            Wita.Show()
        End Using
        Assert.Equal({"Wkręt " & UkladK, "Nit " & Typ}, {Nazwa_nsS, Nazwa_nfS})
        Assert.Equal({2.1F, 3.2F, 0.75F}, {Fs, Fp, t})
    End Sub

    <Fact>
    Sub Wroc_z_lacznikow_zostawia_okno_danych_sciany_otwarte()
        Przypadek1()
        Using Okno As New Dane
            Okno.Show()
            Komunikaty(Sub() Okno.btnDalej.PerformClick(),
                       Sub(f)
                           If TypeOf f Is Kaseta Then CType(f, Kaseta).btnDalej.PerformClick() Else CType(f, NosnLacz).btnWroc.PerformClick()
                       End Sub)
            Assert.False(Kontynuacja)
            Assert.True(Okno.Visible)
        End Using
    End Sub
End Class
