<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Modal windows in tests: while Akcja runs, a timer hands each new modal window to the test. A
''' message box is read and closed; any other window goes to Obsluga, which must close it.
''' </summary>
Friend Module Okna
    Function Komunikaty(Akcja As Action, Optional Obsluga As Action(Of Form) = Nothing) As List(Of String)
        Dim Teksty As New List(Of String)
        Dim Obsluzone As New List(Of Form)
        Using Zegar As New Timer With {.Interval = 50}
            AddHandler Zegar.Tick,
                Sub()
                    For Each f As Form In Application.OpenForms.Cast(Of Form).ToArray()
                        If Not f.Modal OrElse Obsluzone.Contains(f) Then Continue For
                        Obsluzone.Add(f)
                        Dim Tekst = f.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance)
                        If Tekst Is Nothing Then f.BeginInvoke(Obsluga, f) Else Teksty.Add(Tekst.GetValue(f)) : f.Close()
                    Next
                End Sub
            Zegar.Start()
            Akcja()
        End Using
        Return Teksty
    End Function

    ''' <summary>The first worked case: wall 6 x 4 m, horizontal trays 600 x 100 x 0.75, type 1.</summary>
    Sub Przypadek1()
        Uklad = 1 : Dlug = 6 : Wysok = 4 : Pchar = 10 : Pobl = 14
        Nazkas = "K 100/600" : bu = 600 : hkas = 100 : t = 0.75 : fy = 280
        Typdna = 1 : ha = 4 : L1 = 3 : L2 = 10 : e1s = 250 : e2u = 20 : nf = 3
        Nazwa_nsS = "Wkręt 5.5" : Fs = 2.1 : Nazwa_nfS = "Wkręt 4.8" : Fp = 3.2
        Kontynuacja = True
    End Sub
End Module
