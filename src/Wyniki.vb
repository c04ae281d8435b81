' Builds a results report as text drawing-command files, runs an external print helper on them,
' and shows the rendered metafile in the form. ZapisUci_dlaW98 writes the report in order: Glowka
' writes a header-only page to BP1.wyd and leaves the kan writer open on BP.wyd, RepDanych appends
' the input data, the result lines follow, and Nozka closes with a framed footer. Akty is the
' running vertical position shared by all these steps. Each output action writes a small control
' file, W_KK.txt, naming the report files, then runs the helper hidden and waits for it.
Imports System.IO
Public Class Wyniki

    ''' <summary>
    ''' Stream used only long enough to load $a2.emf into PictureBox1.
    ''' </summary>
    Dim fss As FileStream
    ''' <summary>
    ''' Current vertical position on the report page; each record that places text or lines reads it
    ''' and the steps advance it.
    ''' </summary>
    Dim Akty As Single
    ''' <summary>
    ''' Licensee name, read from the first line of the licence file by Spraw_lic and printed in the
    ''' header.
    ''' </summary>
    Dim UzS As String

    ' W S T A W I A N I E   E M F 

    Private Sub Wyniki_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' The report files must exist before the helper is run, so they are regenerated first.
        ZapisUci_dlaW98()
        ' Normalne drukowanie
        FileOpen(1, Application.StartupPath & "\W_KK.txt", OpenMode.Output)
        ' Control file layout: a line of four numbers whose first value differs per action (-20
        ' here, 3 for the enlarged pass, 2, -1 or 1 for the toolbar buttons), then one report path
        ' per line.
        Print(1, "-20,0.77,0.35, 0.75" & vbCrLf)
        Print(1, Application.StartupPath & "\BP.wyd" & vbCrLf)
        FileClose(1)
        Me.Text = "Wyniki"
        ' Wait is True with a 10000 ms timeout, so the form blocks for up to 10 s before the
        ' metafile is opened.
        Shell("""" & Application.StartupPath & "\W98_prt.exe""  """ & Application.StartupPath & "\W_KK.txt""", AppWinStyle.Hide, True, 10000)
        ' Wstawienie do PictureBox1 uchwytu EMF
        fss = New System.IO.FileStream(Application.StartupPath & "\$a2.emf", FileMode.Open, FileAccess.Read)
        PictureBox1.Image = Image.FromStream(fss)
        fss.Close()
        ' Wydruk powiększony
        FileOpen(1, Application.StartupPath & "\W_KK.txt", OpenMode.Output)
        ' Second pass with first value 3 over the same BP.wyd; it runs after the preview image has
        ' been loaded.
        Print(1, "3,0.77,0.35, 0.5" & vbCrLf)
        Print(1, Application.StartupPath & "\BP.wyd" & vbCrLf)
        FileClose(1)
        Shell("""" & Application.StartupPath & "\W98_prt.exe""  """ & Application.StartupPath & "\W_KK.txt""", AppWinStyle.Hide, True, 10000)
    End Sub

    Public Sub Glowka()
        For i As Integer = 1 To 2
            ' Pass 1 writes the header alone to BP1.wyd and closes it; pass 2 opens BP.wyd and
            ' leaves kan open, so later steps keep writing to BP.wyd and ZapisUci_dlaW98 must
            ' close it.
            If i = 1 Then kan = New IO.StreamWriter(Application.StartupPath & "\BP1.wyd", False, System.Text.Encoding.Unicode) _
                        Else kan = New IO.StreamWriter(Application.StartupPath & "\BP.wyd", False, System.Text.Encoding.Unicode)
            ' The licence check runs on each pass, before anything is written, and ends the
            ' program if it fails.
            Spraw_lic()
            ' Records starting with 1 carry x, y and a flag; the runs below trace the header frame
            ' and its dividing lines between x 0 and 178 and y 0 and 25.
            kan.WriteLine("1,178.,0.,0,1")
            kan.WriteLine("1,178.,0.1,1")
            kan.WriteLine("1,0.,0.,0")
            kan.WriteLine("1,177.,0.,1")
            kan.WriteLine("1,177.,25.,1")
            kan.WriteLine("1,0.,25.,1")
            kan.WriteLine("1,0.,0.,1")
            kan.WriteLine("1,143.,25.,0")
            kan.WriteLine("1,143.,0.,1")
            kan.WriteLine("1,20.,0.,0")
            kan.WriteLine("1,20.,25.,1")
            kan.WriteLine("1,20.,12.,0")
            kan.WriteLine("1,143.,12.,1")
            ' A record starting with 5 places an image, and the next line is the image file path;
            ' a record starting with 3 places text, and the next line is the text itself.
            kan.WriteLine("5,3.,3.,14.,18.5")
            kan.WriteLine(Application.StartupPath & "\Config\Logo6f4.bmp")
            kan.WriteLine("3,21.9,6.0,1,1.8,3.7,1.,0.,0,0,0,400,5")
            kan.WriteLine("Licencja dla: " & UzS)
            kan.WriteLine("3,22.,11.0,1,1.5,3.2,1.,0.,0,0,0,400,5")
            kan.WriteLine("Program Copyrights: J.Nowak & M.Wiśniewski (PROJSOFT - Miasto)")
            kan.WriteLine("3,22.5,17.4,1,2.5,4.5,1.,0.,0,0,0,700,5")
            kan.WriteLine(Nagl1)
            kan.WriteLine("3,22.,22.5,1,1.8,4.0,1.,0.,0,0,0,400,5")
            kan.WriteLine(Nagl2)
            kan.WriteLine("3,149,8.0,1,2.5,5.0,1.,0.,0,0,0,400,5")
            kan.WriteLine("TARKAS")
            kan.WriteLine("3,152.,13.0,1,1.7,3.5,1.,0.,0,0,0,400,5")
            kan.WriteLine("wer. " & wer)
            kan.WriteLine("3,145.,23.0,1,1.9,3.8,1.,0.,0,0,0,400,5")
            ' TimeString has the form HH:mm:ss, so dropping its last three characters leaves
            ' HH:mm; for example "14:05:33" prints as "14:05".
            kan.WriteLine(Format(Now, "dd/MM/yy") & "   " & Mid(TimeString, 1, Len(TimeString) - 3))
            kan.WriteLine("3,1.,20.0,1,1.7,3.5,1.,0.,0,0,0,400,5")
            kan.WriteLine(".")
            Akty += 80
            If i = 1 Then kan.Close()
        Next
    End Sub
    Public Sub Nozka()
        Akty += 4.0
        ' The footer text sits 4 below the last content; the five points that follow trace a
        ' closed rectangle from y = Akty-4 to Akty+2 between x = 2 and 175, with the first point
        ' flagged 0 and the rest 1, the same pattern that starts each new segment in Glowka.
        kan.WriteLine("3,5.," & NaszFor(Akty, "##0.0") & ",1,1.4,3.,1.,0.,0,0,0,400,5")
        kan.WriteLine("Obliczenia zgodne z PN-EN 1993-1-3, Sierpień 2008 wraz z póżniejszymi zmianami: AC i Ap")
        kan.WriteLine("1,2.," & NaszFor(Akty - 4.0, "###0.0") & ",0,1")
        kan.WriteLine("1,175.," & NaszFor(Akty - 4.0, "###0.0") & ",1,1")
        kan.WriteLine("1,175.," & NaszFor(Akty + 2.0, "###0.0") & ",1,1")
        kan.WriteLine("1,2.," & NaszFor(Akty + 2.0, "###0.0") & ",1,1")
        kan.WriteLine("1,2.," & NaszFor(Akty - 4.0, "###0.0") & ",1,1")
        ' Ends with a blank text record 12 below the footer position.
        kan.WriteLine("3,10.," & NaszFor(Akty + 12.0, "##0.0") & ",1,1.5,3.5,1.,0.,0,0,0,400,5")
        kan.WriteLine(" ")
    End Sub

    ''' <summary>
    ''' Writes the input-data block at fixed positions down to y 65, then resets Akty to 71.5 and
    ''' advances it for the fastener and load lines; after the loop of 4.5 steps and the final 6.5
    ''' step it leaves Akty at 100.5.
    ''' </summary>
    Private Sub RepDanych()
        kan.WriteLine("3,5.,36.0,1,2.5,5.0,1.,0.,0,0,0,700,5")
        kan.WriteLine("Dane:")
        kan.WriteLine("3,5.,40.5,1,1.7,3.5,1.,0.,0,0,0,400,5")
        kan.WriteLine("Wysokość ściany H = " & Format(Wysok, "##0.00") & " m")
        kan.WriteLine("3,5.,45.0,1,1.7,3.5,1.,0.,0,0,0,400,5")
        kan.WriteLine("Długość ściany L = " & Format(Dlug, "##0.00") & " m")
        Dim Nazp As String
        ' Only layouts 1 and 2 are handled; any other value leaves Nazp unset, so an empty line is
        ' written as the image path.
        Select Case Uklad
            Case 1
                robS = "Poziomy "
                Nazp = "UkladH.bmp"
            Case 2
                robS = "Pionowy "
                Nazp = "UkladV.bmp"
        End Select
        kan.WriteLine("5,141.0,30.0,36,21")
        kan.WriteLine(Nazp)
        kan.WriteLine("3,5.,49.5,1,1.7,3.5,1.,0.,0,0,0,400,5")
        kan.WriteLine(robS & "układ kaset")
        kan.WriteLine("3,5.,56.0,1,1.7,3.5,1.,0.,0,0,0,400,5")
        kan.WriteLine("Kasety " & Nazkas & "   grubości t = " & Format(t, "#0.00") & " mm")
        ' An empty x field places this text relative to the preceding text record rather than at a
        ' fixed column; the same applies to the records with empty x and y below.
        kan.WriteLine("3,,56.0,1,1.7,3.5,1.,0.,0,0,0,400,5")
        kan.WriteLine("  ze stali S" & fy)
        kan.WriteLine("3,5.,60.5,1,1.7,3.5,1.,0.,0,0,0,400,5")
        kan.WriteLine("Szerokość kasety " & Format(bu, "###0.0") & " mm, (typ kasety jak na szkicu)")
        Dim NazD As String
        Dim ile_us As Integer = 0
        ' Bottom types 1 and 2 use the same stiffener image, and types 3 and 4 use another and add
        ' L''; types 1 and 3 give 2 stiffeners, types 2 and 4 give 3, and any other value leaves
        ' the count at 0 with the earlier Nazp and robS.
        Select Case Typdna
            Case 1
                ile_us = 2
                robS = " mm"
                Nazp = "Typdna1.bmp"
                NazD = "Uszttroj.bmp"
            Case 2
                ile_us = 3
                robS = " mm"
                Nazp = "Typdna2.bmp"
                NazD = "Uszttroj.bmp"
            Case 3
                ile_us = 2
                robS = " mm,   L'' = " & Format(L2, "###0.0") & " mm"
                Nazp = "Typdna3.bmp"
                NazD = "Usztfala.bmp"
            Case 4
                ile_us = 3
                robS = " mm,   L'' = " & Format(L2, "###0.0") & " mm"
                Nazp = "Typdna4.bmp"
                NazD = "Usztfala.bmp"
        End Select
        kan.WriteLine("5,101.0,48.0,34,14")
        kan.WriteLine(Nazp)
        kan.WriteLine("5,150.0,55.0,23,17")
        kan.WriteLine(NazD)
        kan.WriteLine("3,5.,65.0,1,1.7,3.5,1.,0.,0,0,0,400,5")
        kan.WriteLine(ile_us & " usztywnienia h' = " & Format(ha, "#0.00") & " mm, L' = " & Format(L1, "###0.0") & robS)
        Akty = 71.5
        kan.WriteLine("3,5.," & NaszFor(Akty, "##0.0") & ",1,1.7,3.5,1.,0.,0,0,0,400,5")
        kan.WriteLine("Łączniki środników " & Nazwa_nsS & "  Fs = " & Format(Fs, "#0.00") & " kN")
        Akty += 4.5
        kan.WriteLine("3, 60.," & NaszFor(Akty, "##0.0") & ",1,1.7, 3.5, 1., 0., 0, 0, 0, 400, 5")
        kan.WriteLine("- w rozstawie e' = " & Format(e1s, "###0.0") & " mm")
        Akty += 4.5
        kan.WriteLine("3,60.," & NaszFor(Akty, "##0.0") & ",1,1.7,3.5,1.,0.,0,0,0,400,5")
        kan.WriteLine("- w odległości e'' = " & Format(e2u, "###0.0") & " mm od szerokiego pasa")
        Akty += 4.5
        kan.WriteLine("3,60.," & NaszFor(Akty, "##0.0") & ",1,1.7,3.5,1.,0.,0,0,0,400,5")
        kan.WriteLine("- " & Format(ns, "##0") & " szt. wzdłuż kasety")
        Akty += 4.5
        kan.WriteLine("3,5.," & NaszFor(Akty, "##0.0") & ",1,1.7,3.5,1.,0.,0,0,0,400,5")
        kan.WriteLine("Łączniki szerokiego pasa " & Nazwa_nfS & "  Fp = " & Format(Fp, "#0.00") & " kN ")
        Akty += 4.5
        kan.WriteLine("3, 60.," & NaszFor(Akty, "##0.0") & ",1,1.7,3.5,1.,0.,0,0,0,400,5")
        kan.WriteLine("- " & Format(nf, "") & " szt. na każdym końcu każdej kasety")
        Akty += 6.5
        kan.WriteLine("3, 5.," & NaszFor(Akty, "##0.0") & ", 1, 1.7, 3.5, 1., 0., 0, 0, 0, 400, 5")
        kan.WriteLine("Obciążenie charakterystyczne P")
        ' IndexL writes a subscript between the label record and the " = value" record, which then
        ' follows it with no x or y given.
        IndexL("char")
        kan.WriteLine("3,,, 1, 1.7, 3.5, 1., 0., 0, 0, 0, 400, 5")
        kan.WriteLine(" = " & Format(Pchar, "##0.00") & ", obliczeniowe P")
        IndexL("obl")
        kan.WriteLine("3,,, 1, 1.7, 3.5, 1., 0., 0, 0, 0, 400, 5")
        kan.WriteLine(" = " & Format(Pobl, "##0.00") & " kN")

    End Sub

    Private Sub Spraw_lic()
        Dim LL(8) As Single
        ' Czytanie  Nazwa.lic
        On Error GoTo L1
        ' Licence file layout: the licensee name on the first line, then twelve numbers read in
        ' order into Dl, LL(1) to LL(8), Dl2, Ds and Dami.
        FileOpen(1, Application.StartupPath & "\Config\TarKas.lic", OpenMode.Input)
        UzS = LineInput(1)
        Dim Dl As Single
        Dim Dl2, Ds As Single
        Dim Dami As Integer
        Input(1, Dl)
        Input(1, LL(1))
        Input(1, LL(2))
        Input(1, LL(3))
        Input(1, LL(4))
        Input(1, LL(5))
        Input(1, LL(6))
        Input(1, LL(7))
        Input(1, LL(8))
        Input(1, Dl2)
        Input(1, Ds)
        Input(1, Dami)
        FileClose(1)
        If Len(UzS) > 64 Then GoTo L1
        ' Kontrola Nazwy
        Dim Dl1 As Single = 0
        ' Dl must equal the sum of the character codes of the name.
        For l = 1 To Len(UzS)
            Dl1 += Asc(Mid(UzS, l, 1))
        Next
        If Dl <> Dl1 Then GoTo L1
        Dim J3 As Integer = 0
        ' For positions 4, 8, 12 and 16, two LL entries are compared with codes taken around that
        ' position; the checks reach character 18, and a shorter name makes Asc fail on an empty
        ' string, which also ends in L1.
        For It = 4 To 16 Step 4
            J3 += 1
            If Asc(Mid(UzS, It, 1)) + It <> LL(J3) Then GoTo L1
            J3 += 1
            If Asc(Mid(UzS, It - 1, 1)) + Asc(Mid(UzS, It + 2, 1)) <> LL(J3) Then GoTo L1
        Next
        If Asc(Mid(UzS, 5, 1)) + Dami <> Dl2 Then GoTo L1
        If Len(UzS) <> Ds Then GoTo L1
        Exit Sub
L1:
        ' On failure the file is closed, a message is shown, and End stops the whole application
        ' at once.
        FileClose(1)
        Dim tyt As String = "TarKas"
        MsgBox("Uszkodzona nazwa licencjobiorcy", vbCritical, tyt)
        Demover = True
        End
    End Sub

    'D R U K O W A N I E 

    Private Sub tbEMF_Click(sender As Object, e As EventArgs) Handles tbEMF.Click
        ' Normalne drukowanie
        FileOpen(1, Application.StartupPath & "\W_KK.txt", OpenMode.Output)
        ' The three print buttons differ only in the first control value, and each passes both
        ' BP.wyd and the header-only BP1.wyd to the helper.
        Print(1, "2, 0.85, 0.4, 0.9" & vbCrLf)
        Print(1, Application.StartupPath & "\BP.wyd" & vbCrLf)
        Print(1, Application.StartupPath & "\BP1.wyd" & vbCrLf)
        FileClose(1)
        Shell("""" & Application.StartupPath & "\W98_prt.exe""  """ & Application.StartupPath & "\W_KK.txt""", AppWinStyle.Hide, True, 10000)
    End Sub

    Private Sub tbPrint_Click(sender As Object, e As EventArgs) Handles tbPrint.Click
        ' Normalne drukowanie
        FileOpen(1, Application.StartupPath & "\W_KK.txt", OpenMode.Output)
        Print(1, "-1, 0.85, 0.4, 0.9" & vbCrLf)
        Print(1, Application.StartupPath & "\BP.wyd" & vbCrLf)
        Print(1, Application.StartupPath & "\BP1.wyd" & vbCrLf)
        FileClose(1)
        Shell("""" & Application.StartupPath & "\W98_prt.exe""  """ & Application.StartupPath & "\W_KK.txt""", AppWinStyle.Hide, True, 10000)
    End Sub

    Private Sub tbPrintW_Click(sender As Object, e As EventArgs) Handles tbPrintW.Click
        ' Normalne drukowanie
        FileOpen(1, Application.StartupPath & "\W_KK.txt", OpenMode.Output)
        Print(1, "1, 0.85, 0.4, 0.9" & vbCrLf)
        Print(1, Application.StartupPath & "\BP.wyd" & vbCrLf)
        Print(1, Application.StartupPath & "\BP1.wyd" & vbCrLf)
        FileClose(1)
        Shell("""" & Application.StartupPath & "\W98_prt.exe""  """ & Application.StartupPath & "\W_KK.txt""", AppWinStyle.Hide, True, 10000)
    End Sub

    Private Sub tbWroc_Click(sender As Object, e As EventArgs) Handles tbWroc.Click
        ' Closes only this form, without saving the configuration or changing Kontynuacja, unlike
        ' tbExit.
        Me.Close()
    End Sub

    Private Sub ZapisUci_dlaW98()
        ' Order matters: Glowka opens kan, RepDanych resets Akty to 71.5, and everything below
        ' continues from the 100.5 that RepDanych leaves.
        Glowka()
        RepDanych()
        Dim Rob As Single
        ' With no demo note and no comment, the positions run 108.5 (heading), 113, 119, 124, 129,
        ' 134, 139, 144 and end at 149; then +4 and +5 give 158, and Nozka prints the footer at
        ' 162.
        Akty += 8.0
        kan.WriteLine("3, 5., " & NaszFor(Akty, "##0.0") & ", 1, 2.5, 5.0, 1., 0., 0, 0, 0, 700, 5")
        kan.WriteLine("Wyniki: ")
        Akty += 4.5
        kan.WriteLine("3,5.," & NaszFor(Akty, "###0.0") & ",1,1.7,3.5,1.,0.,0,0,0,400,5")
        kan.WriteLine("Moment bezwładności szerokiego pasa Ja = " & Format(Ja, "#0.0000") & " cm")
        ' The exponent record is followed by text positioned after it at the same Akty, so the
        ' unit reads cm with a superscript 4.
        Wykladnik("4")
        kan.WriteLine("3,," & NaszFor(Akty, "###0.0") & ",1,1.7,3.5,1.,0.,0,0,0,400,5")
        kan.WriteLine(",    Ja' = " & Format(Ja_1, "###0.00 mm"))
        Wykladnik("4")
        kan.WriteLine("3,," & NaszFor(Akty, "###0.0") & ",1,1.7,3.5,1.,0.,0,0,0,400,5")
        kan.WriteLine("/mm")
        Akty += 6
        kan.WriteLine("3,5.," & NaszFor(Akty, "###0.0") & ",1,1.7,3.5,1.,0.,0,0,0,400,5")
        kan.WriteLine("Nośność tarczy z warunku wyboczenia szerokiego pasa V")
        IndexL("cr")
        kan.WriteLine("3,,,1,1.7,3.5,1.,0.,0,0,0,400,5")
        ' Vcr is divided by 1000 for display, and the utilisation below uses the same scaled value
        ' against Pobl.
        kan.WriteLine(" = " & Format(Demo(Vcr / 1000), "##0.00") & " kN")
        Akty += 5
        kan.WriteLine("3,50.," & NaszFor(Akty, "###0.0") & ",1,1.7,3.5,1.,0.,0,0,0,400,5")
        kan.WriteLine("Wykorzystanie nośności: " & Format(Demo(Wsp_pion_poz * Pobl / (Vcr / 1000)), "#0.00"))
        kan.WriteLine("3,,,1,1.7,3.5,1.,0.,0,0,0,400,5")
        kan.WriteLine("   (SGN)")
        Akty += 5
        kan.WriteLine("3,5.," & NaszFor(Akty, "###0.0") & ",1,1.7,3.5,1.,0.,0,0,0,400,5")
        kan.WriteLine("Nośność tarczy z warunku wytrzymałości połączeń V")
        IndexL("ult")
        kan.WriteLine("3,,,1,1.7,3.5,1.,0.,0,0,0,400,5")
        kan.WriteLine(" = " & Format(Demo(Vult), "##0.00") & " kN")
        Akty += 5
        kan.WriteLine("3,50.," & NaszFor(Akty, "###0.0") & ",1,1.7,3.5,1.,0.,0,0,0,400,5")
        kan.WriteLine("Wykorzystanie wytrzymałości połączeń: " & Format(Demo(Wsp_pion_poz * Pobl / Vult), "#0.00"))
        kan.WriteLine("3,,,1,1.7,3.5,1.,0.,0,0,0,400,5")
        kan.WriteLine("   (SGN)")
        Akty += 5
        kan.WriteLine("3,5.," & NaszFor(Akty, "###0.0") & ",1,1.7,3.5,1.,0.,0,0,0,400,5")
        kan.WriteLine("Nośność tarczy z warunku sztywności: T")
        IndexL("v,Cd")
        kan.WriteLine("3,,,1,1.7,3.5,1.,0.,0,0,0,400,5")
        kan.WriteLine(" = " & Format(Demo(TvCd), "##0.00") & " kN/m")
        Akty += 5
        kan.WriteLine("3,50.," & NaszFor(Akty, "###0.0") & ",1,1.7,3.5,1.,0.,0,0,0,400,5")
        ' Layout 1 uses the wall height as the length and any other layout uses the wall length;
        ' multiplying it in m by TvCd in kN/m gives kN to compare with Pchar.
        If Uklad = 1 Then Rob = Wysok Else Rob = Dlug
        kan.WriteLine("Wykorzystanie nośności: " & Format(Demo(Pchar / (Rob * TvCd)), "#0.00"))
        kan.WriteLine("3,,,1,1.7,3.5,1.,0.,0,0,0,400,5")
        kan.WriteLine("   (SGU)")
        Akty += 5
        ' The demo note adds 10 to Akty in total: 5 here and 5 more that always follow.
        If Demover = True Then
            Akty += 5
            kan.WriteLine("3,6." & "," & NaszFor(Akty, "##0.0") & ",1,,3.5,1.,0.,0,0,0,400,5")
            kan.WriteLine("Wersja DEMO: Niektóre wyniki mogą się znacznie różnić od dokładnych")
        End If
        Akty += 4.0
        ' A non-empty comment is written one step lower and framed by a rectangle from Akty-4.5 to
        ' Akty+1.5.
        If KomentS <> "" Then
            Akty += 1
            kan.WriteLine("3,7.," & NaszFor(Akty, "##0.0") & ",1,1.9,4.0,1.,0.,1,0,0,400,5")
            kan.WriteLine(KomentS)
            kan.WriteLine("1,2.," & NaszFor(Akty - 4.5, "###0.0") & ",0,1")
            kan.WriteLine("1,175.," & NaszFor(Akty - 4.5, "###0.0") & ",1,1")
            kan.WriteLine("1,175.," & NaszFor(Akty + 1.5, "###0.0") & ",1,1")
            kan.WriteLine("1,2.," & NaszFor(Akty + 1.5, "###0.0") & ",1,1")
            kan.WriteLine("1,2.," & NaszFor(Akty - 4.5, "###0.0") & ",1,1")
        End If
        Akty += 5
        Nozka()
        ' Closing here flushes BP.wyd before any caller runs the helper on it.
        kan.Close()
        ' Intermediate values go to a separate plain text file that the printed report does not
        ' include.
        FileOpen(2, Application.StartupPath & "\Wynikidod.txt", OpenMode.Output)
        Print(2, "WYNIKI POŚREDNIE" & vbCrLf)
        Print(2, "c_a = " & Format(ca, "#0.00") & " mm" & vbCrLf)
        Print(2, "z_a = " & Format(za, "#0.00") & " mm" & vbCrLf)
        Print(2, "Beta1 = " & Format(Beta1(nf), "") & vbCrLf)
        FileClose(2)
    End Sub

    ' Z A K O Ń C Z E N I E 

    Private Sub tbExit_Click(sender As Object, e As EventArgs) Handles tbExit.Click
        ' Configuration is saved before the form closes, and Kontynuacja is cleared afterwards.
        Zapisz_cfg()
        Me.Close()
        Kontynuacja = False
    End Sub
    Private Sub tbTytul_Click(sender As Object, e As EventArgs) Handles tbTytul.Click
        ' Dobre ale tytuły

        OBVOLOR_Koment.ShowDialog()
        ' The control file is written before the report is rebuilt with whatever the modal dialog
        ' changed; the helper runs only after both are done.
        FileOpen(1, Application.StartupPath & "\W_KK.txt", OpenMode.Output)
        Print(1, "-20,0.77,0.35, 0.75" & vbCrLf)
        Print(1, Application.StartupPath & "\BP.wyd" & vbCrLf)
        FileClose(1)
        ZapisUci_dlaW98()
        Shell("""" & Application.StartupPath & "\W98_prt.exe""  """ & Application.StartupPath & "\W_KK.txt""", AppWinStyle.Hide, True, 10000)
        ' Wydruk powiększony
        FileOpen(1, Application.StartupPath & "\W_KK.txt", OpenMode.Output)
        Print(1, "3,0.77,0.35, 0.5" & vbCrLf)
        Print(1, Application.StartupPath & "\BP.wyd" & vbCrLf)
        FileClose(1)
        ' Wstawienie do PictureBox1 uchwytu EMF
        fss = New System.IO.FileStream(Application.StartupPath & "\$a2.emf", FileMode.Open, FileAccess.Read)
        ' The preview image is loaded after the helper has run.
        PictureBox1.Image = Image.FromStream(fss)
        fss.Close()
    End Sub
    Private Sub tbKoment_Click(sender As Object, e As EventArgs) Handles tbKoment.Click
        ' Dla Wszystkich 

        Koment.ShowDialog()
        ' Same sequence as tbTytul_Click, with the comment dialog shown first.
        FileOpen(1, Application.StartupPath & "\W_KK.txt", OpenMode.Output)
        Print(1, "-20,0.77,0.35, 0.75" & vbCrLf)
        Print(1, Application.StartupPath & "\BP.wyd" & vbCrLf)
        FileClose(1)
        ZapisUci_dlaW98()
        Shell("""" & Application.StartupPath & "\W98_prt.exe""  """ & Application.StartupPath & "\W_KK.txt""", AppWinStyle.Hide, True, 10000)
        ' Wydruk powiększony
        FileOpen(1, Application.StartupPath & "\W_KK.txt", OpenMode.Output)
        Print(1, "3,0.77,0.35, 0.5" & vbCrLf)
        Print(1, Application.StartupPath & "\BP.wyd" & vbCrLf)
        FileClose(1)
        ' Wstawienie do PictureBox1 uchwytu EMF
        fss = New System.IO.FileStream(Application.StartupPath & "\$a2.emf", FileMode.Open, FileAccess.Read)
        PictureBox1.Image = Image.FromStream(fss)
        fss.Close()
    End Sub

    Private Sub ContentsToolStripMenuItem_Click(sender As Object, e As EventArgs)
        ' Wait is True with timeout -1, so the form blocks until the help viewer exits.
        Shell("C:\Program Files (x86)\HTML Help Workshop\hhw.exe """ & Application.StartupPath & "\Help\Help_NormaE.chm""", AppWinStyle.NormalFocus, True, -1)
    End Sub
End Class
