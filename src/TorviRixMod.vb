''' <summary>
''' Holds the program's shared state as public module fields, such as dimensions, loads, material
''' values, results, headers and the comment text, together with helper routines used across the
''' forms. Numbers come back from the config file through Czytaj_jlk and CzytajSng, which convert
''' the decimal sign to the current culture's. Zapisz_cfg writes the values back in a fixed line
''' order as "value   label". IndexL and Wykladnik write to kan, so kan must be open before they are
''' called. Sprawdz_ROCK sets Demover from the RY2 key routines, and Demo then distorts results
''' while it is True.
''' </summary>
Module TorviRixMod
    Public Kontynuacja As Boolean   'czy przechodzi TK do TorviRix
    Public WyjscieSng As Boolean 'False, gdy CzytajSng nie odczytał liczby
    Public Const E = 210000
    Public Const alfa = 2000
    Public Const wer As String = "1.0.0"
    Public Demover As Boolean
    ''' <summary>
    ''' Shared with the Koment form, which reads it on load and overwrites it on Dalej.
    ''' </summary>
    Public KomentS As String = ""
    Public FF As Integer    'Plik Do Config
    Public fb As Integer    'wytrzymałość stali na rozciąganie [MPa]
    Public fy As Integer   'granica plastyczności stali [MPa]
    Public nf As Integer   'liczba łączników na szerokim pasie kasety
    Public ns As Integer    'liczba łączników środnika wzdłuż kasety

    Public Typdna As Integer
    Public Uklad As Integer
    Public Dlug As Single
    Public Wysok As Single
    Public Hrob As Single
    Public Lrob As Single
    Public Wsp_pion_poz As Single       'czy pionowe czy poziome podparcie
    Public bu As Single
    Public t As Single
    Public hkas As Single
    Public ha As Single
    Public L1 As Single
    Public L2 As Single
    Public Ja As Single
    Public Ja_1 As Single
    Public e1s As Single
    Public e2u As Single
    Public Fp As Single
    Public Fs As Single
    Public Pchar As Single
    Public Pobl As Single
    Public TvCd As Single
    Public TvRd1 As Single
    Public TvRd2 As Single
    Public Vcr As Single    'V krytyczne jako warunek zwichrzenia
    Public Vult As Single    'V ultimate dla LTB wzor Winter-a
    Public Nagl1 As String
    Public Nagl2 As String
    Public Nazkas As String
    Public Nazwa_nsS As String
    Public Nazwa_nfS As String
    Public robS As String
    Public Beta1(6) As Single
    Public ca As Single
    Public za As Single
    ''' <summary>
    ''' Only opened outside this module, yet IndexL and Wykladnik write to it directly.
    ''' </summary>
    Public kan As IO.StreamWriter

    ''' <summary>
    ''' Reads one line from file number Nrp into robS and parses the text before the first
    ''' three-space gap, e.g. "12.50   Pchar[kN]" gives 12.5.
    ''' </summary>
    Public Function Czytaj_jlk(Nrp)
        robS = LineInput(Nrp)
        Czytaj_jlk = CzytajSng(Left(robS, InStr(robS, "   ") - 1))
    End Function

    ''' <summary>
    ''' Txt is ByVal, so the replacements below never alter the caller's string; WyjscieSng starts
    ''' True and is cleared on empty input or any error.
    ''' </summary>
    Public Function CzytajSng(ByVal Txt) As Single
        WyjscieSng = True
On Error GoTo ErrSng
        Dim txtSng As String
        Dim i, d, dl As Integer
        ' Detects the culture's decimal sign: "1.2" means d=0 and commas become dots, otherwise
        ' d=1 and dots become commas, so "3.5" is read as 3,5 in a comma culture.
        txtSng = Format(1.2, "#.#")
        If Mid(txtSng, 2, 1) = "." Then d = 0 Else d = 1
        ' Empty or single-space input returns 0 silently, without a message.
        If Txt = "" Or Txt = " " Then CzytajSng = 0 : WyjscieSng = False : Exit Function
        dl = Len(Txt)
        For i = 1 To dl
            Select Case d
                Case 0
                    If Mid(Txt, i, 1) = "," Then Mid(Txt, i, 1) = "."
                Case 1
                    If Mid(Txt, i, 1) = "." Then Mid(Txt, i, 1) = ","
            End Select
        Next
        CzytajSng = CSng(Txt)
        Exit Function
ErrSng:
        ' Error 13 is a type mismatch and returns 0 after a warning; other errors show their
        ' number and leave the result at its default of 0.
        Select Case Err.Number
            Case 13
                MsgBox("Decimal Sign Error", vbExclamation, "Warning!")
                CzytajSng = 0
            Case Else
                MsgBox("Some error " & Format(Err, ""), vbExclamation, "Warning!")
        End Select
        WyjscieSng = False
    End Function

    Public Sub IndexL(Litera As String)
        kan.WriteLine("3,,@1.0,1,1.37,2.6,1.,0.,0,0,0,400,5")
        kan.WriteLine(Litera)
        kan.WriteLine("3,,@-1.0,1,1.37,2.6,1.,0.,0,0,0,400,5")
        kan.WriteLine(" ")
    End Sub
    ''' <summary>
    ''' Forces a dot decimal sign whatever the culture, e.g. 3.5 with "0.00" becomes "3,50" and then
    ''' "3.50".
    ''' </summary>
    Public Function NaszFor(liczba, ByRef ASt) As String
        Dim s As String = Format(liczba, ASt)
        NaszFor = Replace(s, ",", ".")
    End Function
    Public Sub Wykladnik(Litera As String)
        kan.WriteLine("3,,@-1.0,1,1.37,2.6,1.,0.,0,0,0,400,5")
        kan.WriteLine(Litera)
        kan.WriteLine("3,,@1.,1,0.5,2.6,1.,0.,0,0,0,400,5")
        kan.WriteLine(" ")
    End Sub
    ''' <summary>
    ''' Each numeric line starts with the value and then three spaces, which Czytaj_jlk splits on,
    ''' so any reader must take the lines in this exact order.
    ''' </summary>
    Public Sub Zapisz_cfg()

        FF = FreeFile()
        ' Output mode replaces any existing config file.
        FileOpen(FF, Application.StartupPath & "\Config\TorviRix.cfg", OpenMode.Output)
        Print(FF, Nagl1 & vbCrLf)
        Print(FF, Nagl2 & vbCrLf)

        Print(FF, Uklad & "   1-poziomy 2-pionowy" & vbCrLf)
        Print(FF, Format(Pchar, "###0.00") & "   Pchar[kN]" & vbCrLf)
        Print(FF, Format(Pobl, "###0.00") & "   Pobl[kN]" & vbCrLf)
        Print(FF, Format(Dlug, "###0.00") & "   Dlug" & vbCrLf)
        Print(FF, Format(Wysok, "###0.00") & "   Wysok" & vbCrLf)
        Print(FF, Nazkas & vbCrLf)
        Print(FF, Format(bu, "###0") & "   bu" & vbCrLf)
        Print(FF, Format(hkas, "###0.0") & "   hkas" & vbCrLf)
        Print(FF, Format(t, "###0.00") & "   t" & vbCrLf)
        Print(FF, Typdna & "   Typdna" & vbCrLf)
        Print(FF, Format(ha, "#0.00") & "   ha" & vbCrLf)
        Print(FF, Format(L1, "##0.00") & "   L1" & vbCrLf)
        Print(FF, Format(L2, "##0.00") & "   L2" & vbCrLf)
        Print(FF, Format(e1s, "##0.0") & "   e1s" & vbCrLf)
        Print(FF, Format(e2u, "##0.0") & "   e2u" & vbCrLf)
        Print(FF, nf & "   nf" & vbCrLf)
        Print(FF, Format(Fs, "#0.00") & "   Fs" & vbCrLf)
        Print(FF, Format(Fp, "#0.00") & "   Fp" & vbCrLf)
        Print(FF, fy & "   fy" & vbCrLf)
        Print(FF, Nazwa_nsS & vbCrLf)
        Print(FF, Nazwa_nfS & vbCrLf)

        FileClose(FF)
    End Sub
    ''' <summary>
    ''' In demo mode it returns 0.6x plus a random share of up to 0.8x, so 100 becomes a value
    ''' between 60 and 140; otherwise x is returned unchanged.
    ''' </summary>
    Public Function Demo(liczba)
        If Demover = True Then
            Demo = 0.6 * liczba + Rnd() * 0.8 * liczba
        Else : Demo = liczba
        End If
    End Function
''' <summary>
''' A missing key, a failed open, or a read whose first 100 characters lack the expected text each
''' leaves Demover True and shows a warning.
''' </summary>
Sub Sprawdz_ROCK()
    Dim RY2 As Integer
    Dim IOF As Integer
    Dim IOD As Long
    Dim IOD2 As Long
    Dim Buf As String
    Dim Txt1, Txt2 As Object
    Dim Dlg, i As Integer
    Dim Tyt As Object = "Uwaga!"
    Dim NoKey As Object = "Nie ma klucza -> Wersja DEMO"
    Dim WrongKey As Object = "Nie ten klucz -> Wersja DEMO"
    Dim Dem As Object = "Wersja Demo !!" & vbCrLf & "Wyniki mogą rózni się od dokładnych o +/- 30%"
    Demover = False

    IOF = RY2
    RY2 = RY2_Find()
    If RY2 < 1 Then
        MsgBox(NoKey, 16, Tyt)
        Demover = True ' Wersja Demo
        Exit Sub
    End If

    IOD = CLng("0000000000")

    RY2 = RY2_Open(1, CInt(IOD), IOD2)
    If RY2 < 0 Then MsgBox(WrongKey, 16, Tyt) : Demover = True : Exit Sub
    ' Pre-sized buffer of 512 null characters that RY2_Read fills.
    Buf = New String(vbNullChar, 512)

    IOF = RY2
    RY2 = RY2_Read(IOF, 1, Buf)

    ' Set before the search, so Demover is cleared only when a match is found.
    Demover = True
    Txt1 = Left(Buf, 100)
    Txt2 = "TarKas10"
    Dlg = Len(Txt2)
    For i = 1 To Len(Txt1) - Dlg
        If Txt2 = Mid(Txt1, i, Dlg) Then Demover = False : Exit For
    Next
    If Demover Then MsgBox(WrongKey, 16, Tyt) : Exit Sub


End Sub
End Module
