''' <summary>
''' Edits the dimensions, steel grade and stiffener type of a cassette section held in shared
''' variables, then checks and processes them. Load copies the shared values into the controls, and
''' the steel combo and radio buttons write back to fy, fb and Typdna as they change. btnDalej_Click
''' reads the text boxes back and runs KontrolaK. Only when Kontynuacja is still True does it save
''' the configuration, compute the stiffener centroid and inertia in Oblicz_Sztypg and open NosnLacz
''' modally. Zmien_uszt keeps the L'' controls and sketch in line with Typdna.
''' </summary>
Public Class Kaseta

    Private Sub Kaseta_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Dim i_index As Integer = 0

        txbNazkas.Text = Nazkas
        txbbu.Text = Format(bu, "###0")
        txbt.Text = Format(t, "0.00")
        txbh.Text = Format(hkas, "###0.0")
        ' Maps the stored yield strength fy to its 1-based combo position and resets fb to the
        ' paired value. This table must match cmbStal_SelectedIndexChanged: for example, fy = 320
        ' gives item 2 and fb = 400.
        Select Case fy
            Case 250
                i_index = 1
                fb = 330
            Case 280
                i_index = 2
                fb = 360
            Case 320
                i_index = 3
                fb = 400
            Case 350
                i_index = 4
                fb = 420
        End Select
        cmbStal.Text = cmbStal.Items(i_index - 1).ToString

        Select Case Typdna
            Case 1
                rbt1.Checked = True
            Case 2
                rbt2.Checked = True
            Case 3
                rbt3.Checked = True
            Case 4
                rbt4.Checked = True
        End Select
        txbha.Text = Format(ha, "#0.00")
        txbL1.Text = Format(L1, "##0.0")
        txbL2.Text = Format(L2, "##0.0")

        ' Called directly so the L'' controls and sketch match Typdna even when setting Checked
        ' raised no change event.
        Zmien_uszt()

        txbe1s.Text = Format(e1s, "##0.00")
        txbe2u.Text = Format(e2u, "##0.00")
        txbnf.Text = Format(nf, "")

    End Sub


    Private Sub Zmien_uszt()
        ' Types 1 and 2 use a single width L', so the L'' label, box and Label8 are hidden. Types
        ' 3 and 4 show them and switch the sketch to the second image. Any other Typdna leaves the
        ' controls unchanged.
        Select Case Typdna
            Case 1, 2
                lblL1.Text = "Szerokość L'"
                lblL2.Visible = False
                txbL2.Visible = False
                Label8.Visible = False
                PictureBox5.Image = imlZebra.Images(0)
            Case 3, 4
                lblL1.Text = "Szerokość L'"
                lblL2.Text = "Szerokość L''"
                lblL2.Visible = True
                txbL2.Visible = True
                Label8.Visible = True
                PictureBox5.Image = imlZebra.Images(1)
        End Select
    End Sub
    ''' <summary>
    ''' Kontroluje powstały model kasety 
    '''  na podstawie danych wprowadzonych przez
    '''  użytkownika.
    '''  Wyprowadza komunikaty o niezgodności z przepisami
    '''    i nakazuje powórnie uzupełnić / wypełnić formularz.
    ''' </summary>
    Private Sub KontrolaK()
        ' Checks stop at the first failure, so only one message appears per click. A pass leaves
        ' Kontynuacja untouched, so the caller must have set it True beforehand.
        If e1s > 300 Then
            MsgBox("Rozstaw łączników e' > 300 mm", MsgBoxStyle.Critical, "UWAGA !")
            Kontynuacja = False
        ElseIf e2u > 30 Then
            MsgBox("Odległość łączników od szerokiego pasa e'' > 30 mm", MsgBoxStyle.Critical, "UWAGA !")
            Kontynuacja = False
        ElseIf nf < 2 Then
            MsgBox("Minimalna liczba łączników  " & vbCrLf &
                   "na szerokim pasie kasety to 2.", MsgBoxStyle.Critical, "UWAGA !")
            Kontynuacja = False
        ElseIf nf > 6 Then
            MsgBox("Program akceptuje tylko max 6 " & vbCrLf &
                   "łączników na szerokim pasie kasety.", MsgBoxStyle.Critical, "UWAGA !")
            Kontynuacja = False
        ElseIf ((Typdna = 3) Or (Typdna = 4)) And L1 >= L2 Then
            MsgBox("Nieprawidłowe wymiary usztywnienia" & vbCrLf &
                   "powinno być L' < L'' ", MsgBoxStyle.Critical, "UWAGA !")
            Kontynuacja = False
        ElseIf 8 * ha > hkas Then
            MsgBox("Wysokość usztywnienia h' > 1/8 głębokości kasety", MsgBoxStyle.Critical, "UWAGA !")
            Kontynuacja = False
        End If
    End Sub

    ''' <summary>
    ''' Oblicza wielkości przekroju:
    ''' -odległość od szerokiego pasa do osi obojętnej
    ''' -moment bezwładności względem osi x-x
    ''' </summary>
    Private Sub Oblicz_Sztypg()

        ' ca is the length of one inclined stiffener leg, the hypotenuse of rise ha and half the
        ' horizontal run: L1/2 for types 1-2 and (L2 - L1)/2 for types 3-4.
        Select Case Typdna
            Case Is < 3
                ca = Math.Sqrt(ha ^ 2 + 1 / 4 * L1 ^ 2)
            Case Else
                ca = Math.Sqrt(ha ^ 2 + 1 / 4 * (L2 - L1) ^ 2)
        End Select

        ' Types 1 and 3 have four inclined legs, types 2 and 4 six, and types 3 and 4 add flat
        ' tops of width L1 at height ha. Ja adds each leg's own inertia, the parallel-axis terms
        ' about za and the flat parts.
        Select Case Typdna
            Case 1
                ' za is the first moment of the inclined legs divided by the total developed
                ' width. For ha = 4, L1 = 6, ca = 5 and bu = 500: za = 40 / 508 ≈ 0.079.
                za = 4 * ca * ha / 2 / (bu - 2 * L1 + 4 * ca)
                ' Continuing the example: 4 × (6.667 + 18.457) + 488 × 0.0062 ≈ 103.5 before
                ' scaling.
                Ja = 4 * (ca * ha ^ 2 / 12 +
                          ca * (ha / 2 - za) ^ 2) +
                          (bu - 2 * L1) * za ^ 2
            Case 2
                za = 6 * ca * ha / 2 / (bu - 3 * L1 + 6 * ca)
                Ja = 6 * (ca * ha ^ 2 / 12 +
                          ca * (ha / 2 - za) ^ 2) +
                          (bu - 3 * L1) * za ^ 2
            Case 3
                za = (4 * ca * ha / 2 + 2 * L1 * ha) / (bu - 2 * (L2 - L1) + 4 * ca)
                Ja = 4 * (ca * ha ^ 2 / 12 +
                          ca * (ha / 2 - za) ^ 2) +
                          (bu - 2 * L2) * za ^ 2 +
                          2 * L1 * (ha - za) ^ 2
            Case 4
                za = (6 * ca * ha / 2 + 3 * L1 * ha) / (bu - 3 * (L2 - L1) + 6 * ca)
                Ja = 6 * (ca * ha ^ 2 / 12 +
                          ca * (ha / 2 - za) ^ 2) +
                          (bu - 3 * L2) * za ^ 2 +
                          3 * L1 * (ha - za) ^ 2
        End Select
        ' Every term above is per unit thickness, so multiplying by t gives the actual values.
        Ja = 0.0001 * Ja * t   'm^4 * t  (jednostka dm^4 * mm (dla 1 metra kasety))

    End Sub


    Private Sub cmbStal_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cmbStal.SelectedIndexChanged


        ' Must stay paired with the fy/fb table in Kaseta_Load. A selection outside 0-3 leaves fy
        ' and fb as they were.
        Select Case cmbStal.SelectedIndex
            Case 0
                fy = 250
                fb = 330
            Case 1
                fy = 280
                fb = 360
            Case 2
                fy = 320
                fb = 400
            Case 3
                fy = 350
                fb = 420
        End Select

    End Sub

    Private Sub rbt1_CheckedChanged(sender As Object, e As EventArgs) Handles rbt1.CheckedChanged
        Typdna = 1
        Zmien_uszt()

    End Sub

    Private Sub rbt2_CheckedChanged(sender As Object, e As EventArgs) Handles rbt2.CheckedChanged
        Typdna = 2
        Zmien_uszt()

    End Sub

    Private Sub rbt3_CheckedChanged(sender As Object, e As EventArgs) Handles rbt3.CheckedChanged
        Typdna = 3
        Zmien_uszt()

    End Sub

    Private Sub rbt4_CheckedChanged(sender As Object, e As EventArgs) Handles rbt4.CheckedChanged
        Typdna = 4
        Zmien_uszt()
    End Sub

    Private Sub btnDalej_Click(sender As Object, e As EventArgs) Handles btnDalej.Click
        Nazkas = txbNazkas.Text

        bu = CzytajSng(txbbu.Text)
        hkas = CzytajSng(txbh.Text)
        t = CzytajSng(txbt.Text)
        ha = CzytajSng(txbha.Text)
        L1 = CzytajSng(txbL1.Text)
        ' L2 is read only for types 3 and 4. Otherwise it keeps its previous value, which neither
        ' KontrolaK nor Oblicz_Sztypg uses for types 1 and 2.
        If Typdna > 2 Then
            L2 = CzytajSng(txbL2.Text)
        End If
        e1s = CzytajSng(txbe1s.Text)
        e2u = CzytajSng(txbe2u.Text)
        ' Int rounds down, so 2.7 becomes 2 before the 2-6 range check.
        nf = Int(CzytajSng(txbnf.Text))

        KontrolaK()
        ' Resets the flag after a failed check so the next click can pass, and the form stays open
        ' for corrections.
        If Not Kontynuacja Then
            Kontynuacja = True
        Else
            ' Saving happens only after validation, and the section properties are computed before
            ' NosnLacz opens. Close runs once that modal dialog returns.
            Zapisz_cfg()
            Oblicz_Sztypg()
            NosnLacz.ShowDialog()
            Close()

        End If


    End Sub

    Private Sub btnWroc_Click(sender As Object, e As EventArgs) Handles btnWroc.Click
        ' Closes without saving or computing, leaving Kontynuacja False.
        Kontynuacja = False

        Close()
    End Sub

End Class
