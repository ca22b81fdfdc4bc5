' Runs the options panel of a form that shows a list of solutions and a grid of sixteen squares.
' The palette buttons load a colour into btnTrenutni, which holds the current colour, and the
' apply buttons copy that colour onto the form, text, squares, lists or buttons. The settings are
' saved to and loaded from rentevio.ini as lines with a nine-character key prefix and a value:
' signed ARGB integers for colours and 1 or 0 for check boxes. The file also checks the minimum
' letter count, gives a two-letter hint for one solution not yet found, and shows the sorted
' solution list when the keys "helpu min" are typed.
Imports System.IO

Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Each palette button from Button17 to Button42, and Button1 further down, only copies its own
    ''' back colour into btnTrenutni. No colour is applied until one of the btnBoja buttons is
    ''' clicked.
    ''' </summary>
    Private Sub Button17_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button17.Click
        btnTrenutni.BackColor = Button17.BackColor
    End Sub

    Private Sub Button18_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button18.Click
        btnTrenutni.BackColor = Button18.BackColor
    End Sub

    Private Sub Button19_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button19.Click
        btnTrenutni.BackColor = Button19.BackColor
    End Sub

    Private Sub Button20_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button20.Click
        btnTrenutni.BackColor = Button20.BackColor
    End Sub

    Private Sub Button21_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button21.Click
        btnTrenutni.BackColor = Button21.BackColor
    End Sub

    Private Sub Button22_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button22.Click
        btnTrenutni.BackColor = Button22.BackColor
    End Sub

    Private Sub Button23_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button23.Click
        btnTrenutni.BackColor = Button23.BackColor
    End Sub

    Private Sub Button24_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button24.Click
        btnTrenutni.BackColor = Button24.BackColor
    End Sub

    Private Sub Button25_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button25.Click
        btnTrenutni.BackColor = Button25.BackColor
    End Sub

    Private Sub Button26_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button26.Click
        btnTrenutni.BackColor = Button26.BackColor
    End Sub

    Private Sub Button27_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button27.Click
        btnTrenutni.BackColor = Button27.BackColor
    End Sub

    Private Sub Button28_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button28.Click
        btnTrenutni.BackColor = Button28.BackColor
    End Sub

    Private Sub Button29_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button29.Click
        btnTrenutni.BackColor = Button29.BackColor
    End Sub

    Private Sub Button30_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button30.Click
        btnTrenutni.BackColor = Button30.BackColor
    End Sub

    Private Sub Button31_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button31.Click
        btnTrenutni.BackColor = Button31.BackColor
    End Sub

    Private Sub Button32_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button32.Click
        btnTrenutni.BackColor = Button32.BackColor
    End Sub

    Private Sub Button33_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button33.Click
        btnTrenutni.BackColor = Button33.BackColor
    End Sub

    Private Sub Button34_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button34.Click
        btnTrenutni.BackColor = Button34.BackColor
    End Sub

    Private Sub Button35_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button35.Click
        btnTrenutni.BackColor = Button35.BackColor
    End Sub

    Private Sub Button36_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button36.Click
        btnTrenutni.BackColor = Button36.BackColor
    End Sub

    Private Sub Button37_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button37.Click
        btnTrenutni.BackColor = Button37.BackColor
    End Sub

    Private Sub Button38_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button38.Click
        btnTrenutni.BackColor = Button38.BackColor
    End Sub

    Private Sub Button39_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button39.Click
        btnTrenutni.BackColor = Button39.BackColor
    End Sub

    Private Sub Button40_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button40.Click
        btnTrenutni.BackColor = Button40.BackColor
    End Sub

    Private Sub Button41_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button41.Click
        btnTrenutni.BackColor = Button41.BackColor
    End Sub

    Private Sub Button42_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button42.Click
        btnTrenutni.BackColor = Button42.BackColor
    End Sub

    Private Sub btnBojaPodloge_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBojaPodloge.Click
        ' lblHint2 gets the same background so the hint label matches the form background.
        Me.BackColor = btnTrenutni.BackColor
        lblHint2.BackColor = btnTrenutni.BackColor
    End Sub

    Private Sub btnOpcijeKraj_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOpcijeKraj.Click
        pnlOpcije.Visible = False
    End Sub

    Private Sub btnBojaTeksta_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBojaTeksta.Click
        ' btnLaznjak takes the text colour as both its fill and its border colour, so it always
        ' matches the chosen text colour.
        Me.ForeColor = btnTrenutni.BackColor
        lblHint2.ForeColor = btnTrenutni.BackColor
        viewBig.ForeColor = btnTrenutni.BackColor
        btnLaznjak.BackColor = btnTrenutni.BackColor
        btnLaznjak.FlatAppearance.BorderColor = btnTrenutni.BackColor
        ' The options panel text is kept black whatever text colour is chosen.
        pnlOpcije.ForeColor = Color.Black
    End Sub

    Private Sub BtnBojaKvadrata_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnBojaKvadrata.Click

        ' The colour is stored in boja_kvadrata rather than read from btnTrenutni, so
        ' obojaj_kvadrate can repaint the squares later, as Procitaj_ini does, without depending
        ' on the palette state.
        prethodni_obojeni_kvadrat = 0
        boja_kvadrata = btnTrenutni.BackColor
        obojaj_kvadrate()
    End Sub
    ''' <summary>
    ''' Paints all sixteen kocka squares with boja_kvadrata, so callers must set that field first.
    ''' kocka1 is the square whose colour is saved to the ini file.
    ''' </summary>
    Public Sub obojaj_kvadrate()
        kocka1.BackColor = boja_kvadrata
        kocka2.BackColor = boja_kvadrata
        kocka3.BackColor = boja_kvadrata
        kocka4.BackColor = boja_kvadrata
        kocka5.BackColor = boja_kvadrata
        kocka6.BackColor = boja_kvadrata
        kocka7.BackColor = boja_kvadrata
        kocka8.BackColor = boja_kvadrata
        kocka9.BackColor = boja_kvadrata
        kocka10.BackColor = boja_kvadrata
        kocka11.BackColor = boja_kvadrata
        kocka12.BackColor = boja_kvadrata
        kocka13.BackColor = boja_kvadrata
        kocka14.BackColor = boja_kvadrata
        kocka15.BackColor = boja_kvadrata
        kocka16.BackColor = boja_kvadrata
    End Sub

    Private Sub btnBojaPro_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBojaPro.Click
        boja_prozora = btnTrenutni.BackColor
        Obojaj_prozore()
    End Sub
    Public Sub Obojaj_prozore()
        viewBig.BackColor = boja_prozora
        lblVorto.BackColor = boja_prozora
        ' ToArgb compares only the colour values, so a named colour and an unnamed colour with the
        ' same ARGB value count as equal. If the chosen background equals the label's text colour,
        ' it becomes black. If the text is itself black, the second check then turns it white. For
        ' example, black text with a black background becomes black and then white.
        If lblVorto.BackColor.ToArgb = lblVorto.ForeColor.ToArgb Then lblVorto.BackColor = Color.Black
        If lblVorto.BackColor.ToArgb = lblVorto.ForeColor.ToArgb Then lblVorto.BackColor = Color.White
    End Sub

    Private Sub btnBojaDugmica_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBojaDugmica.Click
        Obojaj_dugmice()

    End Sub
    ''' <summary>
    ''' Reads btnTrenutni directly instead of a stored field, which is why Procitaj_ini puts the
    ''' loaded colour into btnTrenutni before calling this. All eleven buttons get one colour, and
    ''' btnKraj's colour is the one saved.
    ''' </summary>
    Public Sub Obojaj_dugmice()
        btnEnlistigu.BackColor = btnTrenutni.BackColor
        btnFor.BackColor = btnTrenutni.BackColor
        btnOpcije.BackColor = btnTrenutni.BackColor
        btnHelpo.BackColor = btnTrenutni.BackColor
        btnKraj.BackColor = btnTrenutni.BackColor

        btnValidOK.BackColor = btnTrenutni.BackColor
        btnValidNE.BackColor = btnTrenutni.BackColor
        btnRezignu.BackColor = btnTrenutni.BackColor
        btnEk.BackColor = btnTrenutni.BackColor
        btnAutoro.BackColor = btnTrenutni.BackColor
        btnEtaHelpo.BackColor = btnTrenutni.BackColor
    End Sub

    Private Sub btnOpcijeSnimi_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOpcijeSnimi.Click
        ' CreateText uses a relative path, so the file goes to the current working directory and
        ' overwrites any existing file. Each key is padded to eight characters plus "=", which
        ' makes the nine-character prefix that Procitaj_ini matches with Substring(0, 9).
        oWrite = File.CreateText("rentevio.ini")
        oWrite.WriteLine("miditext=" & cmbMidi.Text)
        ' ToArgb gives a signed integer. Opaque white is written as "podloga =-1".
        oWrite.WriteLine("podloga =" & CStr(Me.BackColor.ToArgb))
        oWrite.WriteLine("tekst   =" & CStr(Me.ForeColor.ToArgb))
        oWrite.WriteLine("dugmici =" & CStr(btnKraj.BackColor.ToArgb))
        oWrite.WriteLine("kvadrati=" & CStr(kocka1.BackColor.ToArgb))
        oWrite.WriteLine("prozori =" & CStr(viewBig.BackColor.ToArgb))
        ' rijec and odbaci are written after dugmici. When the file is read back in that order,
        ' these two buttons first get the shared button colour and then their own colour.
        oWrite.WriteLine("rijec   =" & CStr(btnEnlistigu.BackColor.ToArgb))
        oWrite.WriteLine("odbaci  =" & CStr(btnFor.BackColor.ToArgb))
        If chkKlik.Checked = True Then
            oWrite.WriteLine("klik    =1")
        Else
            oWrite.WriteLine("klik    =0")
        End If
        If chkValid.Checked = True Then
            oWrite.WriteLine("valid   =1")
        Else
            oWrite.WriteLine("valid   =0")
        End If
        If chkNagradnaMelodija.Checked = True Then
            oWrite.WriteLine("pjesma  =1")
        Else
            oWrite.WriteLine("pjesma  =0")
        End If
        If chkObrub.Checked = True Then
            oWrite.WriteLine("obrub   =1")
        Else
            oWrite.WriteLine("obrub   =0")
        End If
        oWrite.Close()
        pnlOpcije.Visible = False
    End Sub
    Public Sub Procitaj_ini()
        ' OpenText is outside the Try, so a missing file throws to the caller before anything is
        ' read. The Finally only closes the reader once reading has begun.
        oRead = File.OpenText("rentevio.ini")
        Try
            While oRead.Peek <> -1 ' dok ne dođe do dna
                ' Padding to nine characters lets Substring(0, 1) and Substring(0, 9) work on
                ' short or empty lines. An empty line becomes nine spaces, matches no key, and is
                ' ignored. A line starting with an apostrophe is skipped as a comment.
                linija = oRead.ReadLine.PadRight(9) ' pokupila prvu liniju
                If linija.Substring(0, 1) <> "'" Then
                    ' The value is everything after the nine-character prefix. A bare "klik    ="
                    ' line gives an empty value, which the check-box branches treat as unchecked.
                    If linija.Substring(0, 9) = "miditext=" Then cmbMidi.Text = linija.Substring(9, linija.Length - 9)
                    ' minimum_slova is set to 4 on every non-comment line, whatever key the line
                    ' holds.
                    minimum_slova = 4
                    If linija.Substring(0, 9) = "podloga =" Then
                        ' CInt throws on a value that is not numeric. The Finally still closes the
                        ' reader, and the exception reaches the caller.
                        Me.BackColor = Color.FromArgb(CInt(linija.Substring(9, linija.Length - 9)))
                        lblHint2.BackColor = Me.BackColor
                    End If
                    If linija.Substring(0, 9) = "tekst   =" Then
                        Me.ForeColor = Color.FromArgb(CInt(linija.Substring(9, linija.Length - 9)))
                        lblHint2.ForeColor = Me.ForeColor
                        viewBig.ForeColor = Me.ForeColor
                    End If
                    If linija.Substring(0, 9) = "dugmici =" Then
                        ' The colour goes through btnTrenutni because Obojaj_dugmice reads it
                        ' there. After loading, btnTrenutni holds the colour from whichever of
                        ' dugmici, kvadrati or prozori came last in the file.
                        btnTrenutni.BackColor = Color.FromArgb(CInt(linija.Substring(9, linija.Length - 9)))
                        Obojaj_dugmice()
                    End If
                    If linija.Substring(0, 9) = "kvadrati=" Then
                        btnTrenutni.BackColor = Color.FromArgb(CInt(linija.Substring(9, linija.Length - 9)))
                        boja_kvadrata = btnTrenutni.BackColor
                        obojaj_kvadrate()
                    End If
                    If linija.Substring(0, 9) = "prozori =" Then
                        btnTrenutni.BackColor = Color.FromArgb(CInt(linija.Substring(9, linija.Length - 9)))
                        boja_prozora = btnTrenutni.BackColor
                        Obojaj_prozore()
                    End If
                    ' If these keys come after dugmici, they override the colour that
                    ' Obojaj_dugmice just gave btnEnlistigu and btnFor.
                    If linija.Substring(0, 9) = "rijec   =" Then _
                    btnEnlistigu.BackColor = Color.FromArgb(CInt(linija.Substring(9, linija.Length - 9)))
                    If linija.Substring(0, 9) = "odbaci  =" Then _
                    btnFor.BackColor = Color.FromArgb(CInt(linija.Substring(9, linija.Length - 9)))
                    If linija.Substring(0, 9) = "klik    =" Then
                        If linija.Substring(9, linija.Length - 9) = "1" Then
                            chkKlik.Checked = True
                        Else
                            chkKlik.Checked = False
                        End If
                    End If
                    If linija.Substring(0, 9) = "valid   =" Then
                        If linija.Substring(9, linija.Length - 9) = "1" Then
                            chkValid.Checked = True
                        Else
                            chkValid.Checked = False
                        End If
                    End If
                    If linija.Substring(0, 9) = "pjesma  =" Then
                        If linija.Substring(9, linija.Length - 9) = "1" Then
                            chkNagradnaMelodija.Checked = True
                        Else
                            chkNagradnaMelodija.Checked = False
                        End If
                    End If
                    If linija.Substring(0, 9) = "obrub   =" Then
                        If linija.Substring(9, linija.Length - 9) = "1" Then
                            chkObrub.Checked = True
                        Else
                            chkObrub.Checked = False
                        End If
                        ' sredi_obrube_buttona runs only when an obrub line is present, after
                        ' chkObrub has been set from it.
                        Call sredi_obrube_buttona()
                    End If
                End If
            End While
        Finally
            Call oRead.Close()
        End Try
    End Sub

    Private Sub txtMinimumo_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtMinimumo.KeyPress
        ' Only Enter commits the value here. Leaving the box commits it through txtMinimumo_Leave.
        If e.KeyChar <> vbCr Then Exit Sub

        Call Dodijeli_minimum()
    End Sub
    Public Sub Dodijeli_minimum()
        ' IsNumeric accepts decimals, and CInt rounds them to the nearest even integer on a tie.
        ' "3.6" becomes 4 and "4.5" becomes 4, both in range, while "5.5" becomes 6 and is
        ' rejected.
        If Not IsNumeric(txtMinimumo.Text) Then
            MessageBox.Show("To nije broj. " & vbCr & vbCr & "Program sam zadaje: 3")
            txtMinimumo.Text = "3"
            minimum_slova = 3
            Exit Sub
        End If
        num1 = CInt(txtMinimumo.Text)
        ' The accepted range is 2 to 5 inclusive. Any other number falls back to 3 and resets the
        ' text box to match.
        If num1 < 2 Or num1 > 5 Then

            MessageBox.Show("Broj nije između 2 i 5." & vbCr & vbCr & "Program sam zadaje: 3")
            txtMinimumo.Text = "3"
            minimum_slova = 3
            Exit Sub
        End If
        minimum_slova = num1
    End Sub

    Private Sub txtMinimumo_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtMinimumo.Leave
        Call Dodijeli_minimum()
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        btnTrenutni.BackColor = Button1.BackColor
    End Sub
    ''' <summary>
    ''' Clearing first means repeated calls do not duplicate the entries. Procitaj_ini sets
    ''' cmbMidi.Text directly, so a loaded name need not be one of these items.
    ''' </summary>
    Public Sub puni_combo()

        '--------Punjenje- miditext  combobox-------
        cmbMidi.Items.Clear()
        cmbMidi.Items.Add("x_Gaudeamus_igitur.mid")
        cmbMidi.Items.Add("x_Cielito_Lindo.mid")
        cmbMidi.Items.Add("x_Ciri_Biri_Bela_Mare_moja.mid")
        cmbMidi.Items.Add("x_Green_Sleeves.mid")
        cmbMidi.Items.Add("x_Jabuke_i_tresnje.mid")
        cmbMidi.Items.Add("x_La_Espero.mid")
        cmbMidi.Items.Add("x_Mozart_40_simf.mid")
    End Sub

    Private Sub btnBojaKompleta_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBojaKompleta.Click
        ' btnEnlistigu and btnFor can get their own colours, which are saved separately as rijec
        ' and odbaci.
        btnEnlistigu.BackColor = btnTrenutni.BackColor
    End Sub

    Private Sub btnBojaFalsa_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBojaFalsa.Click
        btnFor.BackColor = btnTrenutni.BackColor
    End Sub

    Private Sub btnEtaHelpo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnEtaHelpo.Click
        Dim gen As Random

        ' Gives a hint only after a game has solutions and the player has found at least a third
        ' of them. With 10 solutions, finding 3 is refused because 9 < 10, while finding 4 is
        ' allowed because 12 ≥ 10. Once every solution is found, no hint is given.
        If koliko_rjesenja = 0 Then
            MsgBox("Prije traženja pomoći trebate najprije pokrenuti novu igru.")
            Exit Sub
        End If
        If koliko_nasao = 0 Or (koliko_nasao * 3) < koliko_rjesenja Then
            MsgBox("Da biste dobili pomoć, morate prethodno sami naći bar trećinu svih rješenja!")
            Exit Sub
        End If
        If koliko_rjesenja = koliko_nasao Then
            MsgBox("VEĆ STE NAŠLI SVA RJEŠENJA.")
            Exit Sub
        End If
        ' helpo_uzo is set before the hint is built and stays set.
        helpo_uzo = True

        '----ubaciti u pomoćni list rjesenja
        viewPomocni.Items.Clear()
        ' viewPomocni first takes the text of every found entry in viewBig, so the comparison
        ' below works on plain strings.
        For pom1 = 0 To viewBig.Items.Count - 1
            viewPomocni.Items.Add(viewBig.Items(pom1).Text)
        Next
        '--prenesi sva rješenja u pomoćni list-----
        For pom1 = 1 To 8000
            ' All 8000 slots are copied, so rjesenje and rjesenje_pomocni must both reach index
            ' 8000.
            rjesenje_pomocni(pom1) = rjesenje(pom1)
        Next
        ' Each solution that matches one of the first koliko_nasao found entries is blanked. pom2
        ' - 1 converts the one-based counter to the list's zero-based index. viewBig must
        ' therefore hold at least koliko_nasao items.
        For pom1 = 1 To koliko_rjesenja
            For pom2 = 1 To koliko_nasao
                If rjesenje_pomocni(pom1) = viewPomocni.Items(pom2 - 1).Text Then
                    rjesenje_pomocni(pom1) = ""
                    Exit For
                End If
            Next
        Next

        ' viewPomocni is rebuilt to hold only the solutions not yet found, and neotkrivenih counts
        ' them.
        viewPomocni.Items.Clear()
        neotkrivenih = 0
        For pom1 = 1 To koliko_rjesenja
            If rjesenje_pomocni(pom1) <> "" Then
                viewPomocni.Items.Add(rjesenje_pomocni(pom1))
                neotkrivenih = neotkrivenih + 1
            End If
        Next
        '----napravi random--------
        ' The seed is the current millisecond, so there are only 1000 possible seeds, from 0 to
        ' 999.
        gen = New Random(Now.Millisecond)
        ' The upper bound of Next is exclusive, so pom1 falls between 1 and neotkrivenih, and pom1
        ' - 1 is a valid list index.
        pom1 = gen.Next(1, neotkrivenih + 1)
        lblHint2.Visible = True
        ' The hint shows only the first two characters, such as "ab...", so every solution must be
        ' at least two characters long.
        lblHint2.Text = viewPomocni.Items(pom1 - 1).Text.Substring(0, 2) & "..."
    End Sub

    ''' <summary>
    ''' helpstring records how much of "helpu min" has been typed, ignoring case. A key that does
    ''' not continue the sequence falls through to the reset at the end. For example, typing "hh"
    ''' leaves helpstring empty rather than "h", so the sequence must be typed without any wrong
    ''' key.
    ''' </summary>
    Private Sub Form1_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Me.KeyPress
        If helpstring = "" Then
            If e.KeyChar = "h" Or e.KeyChar = "H" Then
                helpstring = "h"
                Exit Sub
            End If
        End If
        If helpstring = "h" Then
            If e.KeyChar = "e" Or e.KeyChar = "E" Then
                helpstring = "he"
                Exit Sub
            End If
        End If
        If helpstring = "he" Then
            If e.KeyChar = "l" Or e.KeyChar = "L" Then
                helpstring = "hel"
                Exit Sub
            End If
        End If
        If helpstring = "hel" Then
            If e.KeyChar = "p" Or e.KeyChar = "P" Then
                helpstring = "help"
                Exit Sub
            End If
        End If

        If helpstring = "help" Then
            If e.KeyChar = "u" Or e.KeyChar = "U" Then
                helpstring = "helpu"
                Exit Sub
            End If
        End If
        If helpstring = "helpu" Then
            If e.KeyChar = " " Then
                helpstring = "helpu "
                Exit Sub
            End If
        End If

        If helpstring = "helpu " Then
            If e.KeyChar = "m" Or e.KeyChar = "M" Then
                helpstring = "helpu m"
                Exit Sub
            End If
        End If
        If helpstring = "helpu m" Then
            If e.KeyChar = "i" Or e.KeyChar = "I" Then
                helpstring = "helpu mi"
                Exit Sub
            End If
        End If

        If helpstring = "helpu mi" Then
            If e.KeyChar = "n" Or e.KeyChar = "N" Then
                helpstring = "helpu min"

                ' The solutions are copied to rjesenje_pomocni so that sorting leaves rjesenje in
                ' its own order. The sort swaps whenever an earlier slot is greater than a later
                ' one, which gives ascending order.
                For integ = 1 To koliko_rjesenja
                    rjesenje_pomocni(integ) = rjesenje(integ)
                Next
                '-----------BUBBLE SORT--------------------
                For integ1 = 1 To koliko_rjesenja - 1
                    For integ2 = integ1 + 1 To koliko_rjesenja
                        If rjesenje_pomocni(integ1) > rjesenje_pomocni(integ2) Then
                            lokstring = rjesenje_pomocni(integ1)
                            rjesenje_pomocni(integ1) = rjesenje_pomocni(integ2)
                            rjesenje_pomocni(integ2) = lokstring
                        End If
                    Next
                Next
                ' Builds a text with commas between entries, a period after the last one, and a
                ' line break after every fifth. Seven solutions give "a, b, c, d, e, ", a break,
                ' then "f, g.". With more than 50 solutions, it stops after the fiftieth and adds
                ' "... ima još." with no comma.
                bigstring = ""
                For integ = 1 To koliko_rjesenja
                    bigstring = bigstring & rjesenje_pomocni(integ)
                    If integ = 50 And integ < koliko_rjesenja Then
                        bigstring = bigstring + "... ima još."
                        Exit For
                    End If
                    If integ < koliko_rjesenja Then
                        bigstring = bigstring + ", "
                    Else
                        bigstring = bigstring + "."
                    End If
                    If Math.Truncate(integ / 5) * 5 = integ Then
                        bigstring = bigstring + vbCr
                    End If
                Next
                ' No message box appears when there are no solutions. helpstring is cleared either
                ' way, so the sequence must be typed again.
                If koliko_rjesenja > 0 Then
                    MsgBox("RJEŠENJA: " & vbCr & bigstring)
                End If
                helpstring = ""
                Exit Sub
            End If
        End If
        helpstring = ""

    End Sub
End Class
