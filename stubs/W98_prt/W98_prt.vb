' STAND-IN for W98_prt.exe, the maker's separate drawing and printing utility (a renderer and a
' printer driver), which is not rebuilt. Its one argument is the path of W_KK.txt: line 1 holds the
' mode and scale figures, the next lines the report files. Whatever the mode, it draws the first
' report file onto a white A4 page at a fixed scale, in a plain font, and writes that picture as
' PNG data under the name $a2.emf in the folder of W_KK.txt. No printer is driven and the report's
' bitmaps are left out.
Module W98_prt
    Const Skala As Single = 700 / 210   ' pikseli na mm: strona A4 szeroka na 700 pikseli
    Const Margines As Single = 16       ' mm

    Sub Main(args As String())
        Dim Sciezka As String = Plik(args(0))
        Dim Raport As String = Plik(File.ReadAllLines(Sciezka)(1))
        Using Strona As New Bitmap(700, 990), g As Graphics = Graphics.FromImage(Strona)
            g.Clear(Color.White)
            Rysuj(g, File.ReadAllLines(Raport, Text.Encoding.Unicode))
            Strona.Save(Path.Combine(Path.GetDirectoryName(Sciezka), "$a2.emf"), Imaging.ImageFormat.Png)
        End Using
    End Sub

    ''' <summary>Ścieżka z programu (z "\") w postaci tego systemu.</summary>
    Function Plik(Nazwa As String) As String
        Return Nazwa.Trim().Replace("\"c, Path.DirectorySeparatorChar)
    End Function

    ''' <summary>
    ''' 1,x,y,p: punkt linii w mm (p 0 przesuwa, 1 rysuje); 3,x,y,...: tekst z następnego wiersza
    ''' (puste x: za poprzednim tekstem, puste y: ten sam wiersz, @d: przesunięty o d mm, pole 6:
    ''' wysokość w mm, pole 12: grubość 700 = pogrubiony); 5,x,y,w,h: bitmapa z następnego wiersza.
    ''' </summary>
    Sub Rysuj(g As Graphics, Wiersze() As String)
        Dim x, y, tx, ty As Single
        Dim Uklad As StringFormat = StringFormat.GenericTypographic
        Dim i As Integer = 0
        While i < Wiersze.Length
            Dim p() As String = Wiersze(i).Split(","c)
            Select Case p(0).Trim()
                Case "1"
                    Dim nx As Single = Liczba(p(1)), ny As Single = Liczba(p(2))
                    If p(3).Trim() = "1" Then g.DrawLine(Pens.Black, Px(x), Px(y), Px(nx), Px(ny))
                    x = nx : y = ny
                Case "3"
                    i += 1
                    Dim h As Single = Liczba(p(5))
                    If p(1).Trim() <> "" Then tx = Liczba(p(1))
                    If p(2).Trim().StartsWith("@") Then
                        ty += Liczba(p(2).Trim().Substring(1))
                    ElseIf p(2).Trim() <> "" Then
                        ty = Liczba(p(2))
                    End If
                    Dim Styl As FontStyle = If(Liczba(p(11)) >= 700, FontStyle.Bold, FontStyle.Regular)
                    Using Czcionka As New Font(FontFamily.GenericSansSerif, h * Skala, Styl, GraphicsUnit.Pixel)
                        Dim Tekst As String = If(i < Wiersze.Length, Wiersze(i), "")
                        g.DrawString(Tekst, Czcionka, Brushes.Black, Px(tx), Px(ty - h), Uklad)
                        tx += g.MeasureString(Tekst, Czcionka, PointF.Empty, Uklad).Width / Skala
                    End Using
                Case "5"
                    i += 1
            End Select
            i += 1
        End While
    End Sub

    Function Liczba(Pole As String) As Single
        If Pole.Trim() = "" Then Return 0
        Return Single.Parse(Pole.Trim(), Globalization.CultureInfo.InvariantCulture)
    End Function

    Function Px(mm As Single) As Single
        Return (Margines + mm) * Skala
    End Function
End Module
