''' <summary>
''' Checks the results report and the small comment windows. Wyniki's own routines write the report
''' data and footer into BP.wyd, and the print buttons must leave W_KK.txt and a readable $a2.emf.
''' The comment and header windows must store, keep or clear the shared strings, depending on the
''' button pressed.
''' </summary>
Public Class WynikiTests
    ReadOnly Raport As String = Path.Combine(Application.StartupPath, "BP.wyd")

    ''' <summary>Writes BP.wyd through the report's own data and footer routines.</summary>
    Function ZapiszRaport(Okno As Wyniki) As String()
        Przypadek1()
        ' This is what the fastener window derives for Przypadek1, Int(6000/250) + 1 = 25, and the
        ' report's "- 25 szt." line depends on it.
        ns = 25
        ' kan is the shared writer that RepDanych and Nozka print into. Unicode matches the
        ' encoding used to read the file back, and closing it flushes the text before that read.
        kan = New StreamWriter(Raport, False, Text.Encoding.Unicode)
        ' RepDanych is not public, so it is reached by reflection.
        GetType(Wyniki).GetMethod("RepDanych", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(Okno, Nothing)
        Okno.Nozka()
        kan.Close()
        Return File.ReadAllLines(Raport, Text.Encoding.Unicode)
    End Function

    <Fact>
    Sub Raport_ma_dane_sciany_kaset_i_lacznikow_oraz_ramke_stopki()
        Using Okno As New Wyniki
            Dim Linie = ZapiszRaport(Okno)
            For Each Wiersz In {"Wysokość ściany H = 4.00 m", "Długość ściany L = 6.00 m", "Poziomy układ kaset",
                                "Kasety K 100/600   grubości t = 0.75 mm", "  ze stali S280",
                                "Szerokość kasety 600.0 mm, (typ kasety jak na szkicu)", "2 usztywnienia h' = 4.00 mm, L' = 3.0 mm",
                                "Łączniki środników Wkręt 5.5  Fs = 2.10 kN", "- w rozstawie e' = 250.0 mm",
                                "- w odległości e'' = 20.0 mm od szerokiego pasa", "- 25 szt. wzdłuż kasety",
                                "Łączniki szerokiego pasa Wkręt 4.8  Fp = 3.20 kN ", "- 3 szt. na każdym końcu każdej kasety",
                                " = 10.00, obliczeniowe P", " = 14.00 kN"}
                Assert.Contains(Wiersz, Linie)
            Next
            ' The footer frame is written as "1,x,y,p" line records. It moves to (2, Akty−4), then
            ' draws to (175, Akty−4), (175, Akty+2), (2, Akty+2) and back, closing a box. With
            ' Akty = 100 the y values are 96.0 and 102.0.
            Dim Akty As Single = GetType(Wyniki).GetField("Akty", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(Okno)
            Dim Dol = (Akty - 4).ToString("0.0"), Gora = (Akty + 2).ToString("0.0")
            Assert.Equal({"1,2.," & Dol & ",0,1", "1,175.," & Dol & ",1,1", "1,175.," & Gora & ",1,1", "1,2.," & Gora & ",1,1", "1,2.," & Dol & ",1,1"},
                         Linie.SkipWhile(Function(l) Not l.StartsWith("Obliczenia zgodne z PN-EN 1993-1-3")).Skip(1).Take(5))
        End Using
    End Sub

    <Fact>
    Sub Przyciski_drukowania_zapisuja_W_KK_i_rysuja_emf()
        Using Okno As New Wyniki
            ZapiszRaport(Okno)
            Dim Emf = Path.Combine(Application.StartupPath, "$a2.emf")
            ' Only the first figure of W_KK.txt differs per button: 2 for tbEMF, -1 for tbPrint
            ' and 1 for tbPrintW. The next lines name BP.wyd and BP1.wyd with backslash paths.
            For Each Przycisk In {(Okno.tbEMF, "2, 0.85, 0.4, 0.9"), (Okno.tbPrint, "-1, 0.85, 0.4, 0.9"), (Okno.tbPrintW, "1, 0.85, 0.4, 0.9")}
                ' The file is deleted first, so the image opened below must come from this click.
                File.Delete(Emf)
                Przycisk.Item1.PerformClick()
                Assert.Equal({Przycisk.Item2, Application.StartupPath & "\BP.wyd", Application.StartupPath & "\BP1.wyd"},
                             File.ReadAllLines(Path.Combine(Application.StartupPath, "W_KK.txt")))
                Using Strumien As New FileStream(Emf, FileMode.Open, FileAccess.Read), Obraz = Image.FromStream(Strumien)
                    Assert.True(Obraz.Width > 0)
                End Using
            Next
        End Using
    End Sub

    <Fact>
    Sub Komentarz_Dalej_zapamietuje_Wroc_zostawia_a_guma_czysci()
        KomentS = "stary"
        ' False presses Wroc, which must leave KomentS unchanged; True presses Dalej, which must
        ' store the edited text.
        For Each Dalej In {False, True}
            Using Okno As New Koment
                Okno.Show()
                Assert.Equal("stary", Okno.TextBox1.Text)
                Okno.TextBox1.Text = "nowy"
                If Dalej Then Okno.btnDalej.PerformClick() Else Okno.btnWroc.PerformClick()
            End Using
            Assert.Equal(If(Dalej, "nowy", "stary"), KomentS)
            KomentS = "stary"
        Next
        Using Okno As New Koment
            Okno.Show()
            ' The eraser clears both the box and KomentS at once.
            Okno.btnGuma1.PerformClick()
            Assert.Equal("", Okno.TextBox1.Text)
            Assert.Equal("", KomentS)
        End Using
    End Sub

    <Fact>
    Sub Naglowki_Dalej_zapamietuje_obie_linie_a_kazda_guma_czysci_swoja()
        Nagl1 = "A" : Nagl2 = "B"
        Using Okno As New OBVOLOR_Koment
            Okno.Show()
            ' Each eraser clears only its own line and header, leaving the other untouched.
            Okno.btnGuma1.PerformClick()
            Assert.Equal({"", "", "B", "B"}, {Nagl1, Okno.TextBox1.Text, Nagl2, Okno.TextBox2.Text})
            Okno.btnGuma2.PerformClick()
            Assert.Equal({"", ""}, {Nagl2, Okno.TextBox2.Text})
            Okno.TextBox1.Text = "Hala"
            Okno.TextBox2.Text = "Ściana"
            Okno.btnDalej.PerformClick()
        End Using
        Assert.Equal({"Hala", "Ściana"}, {Nagl1, Nagl2})
    End Sub
End Class
