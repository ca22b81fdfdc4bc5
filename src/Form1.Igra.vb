' Runs a word-finding game on a 4×4 letter grid. A new-game click fills the grid with random
' letters from a weighted table. A depth-first search then follows every path of adjacent unused
' squares from each start square and records each distinct dictionary word it spells. The search
' shares state through form-level fields (current square, row, column, depth, current string,
' used-square flags and prefix flags), so each recursive step must restore them after returning.
' The dictionary must be loaded and sorted by citaj_vokabular, and the letter table filled by
' Popuni_abecedu, before a game starts, because the word lookup stops early on sorted order.
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    'MD5 hash objekt
    'Datotečni stream za čitanje sadržaja datoteke
    'Array za čuvanje izračunatog hasha

    Private Sub BtnEk_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnEk.Click
        ' Counts grid attempts; a grid with no findable word is dropped and a new one is drawn.
        Dim ograda As Integer = 0
        My.Computer.Audio.Stop() 'ZAUSTAVI STARI AUDIO
        lblHint2.Text = ""
        lblHint2.Visible = False
        helpo_uzo = False
        lblNagrada.Visible = False
        lblNagrada.Text = ""
        Timer1.Enabled = False

        ' Also stops and closes whatever was opened through the MCI device under the name alias.
        mciSendString("STOP alias", 0, 0, 0)
        mciSendString("CLOSE alias", 0, 0, 0)

nast4x4:
        ograda = ograda + 1
        ' After 20 grids in a row with no word, gives up and re-enables New Game instead of
        ' looping forever.
        If ograda > 20 Then
            MessageBox.Show("Za zadana slova ne postoji nijedno rješenje. Kliknite ponovo na 'NOVA IGRA' !")
            btnEk.Enabled = True
            btnRezignu.Enabled = False
            lblKoliko.Text = "Nađeno riječi:"
            Exit Sub
        End If

        ' Clears any coloured squares before the new grid is drawn.
        prethodni_obojeni_kvadrat = 0
        obojaj_kvadrate()
        pboxZam.Visible = False
        viewBig.Items.Clear()
        Array.Clear(kocka, 0, 4)

        ' Letters must be in kocka before the search reads them, so this order matters.
        Nadji_4x4()
        Nadji_sva_rjesenja()

        ' koliko_rjesenja is set by the search; zero means this grid holds no word, so another
        ' grid is drawn.
        If koliko_rjesenja = 0 Then GoTo nast4x4

        ' A playable grid was found: play buttons are enabled and New Game is disabled while the
        ' game runs.
        prethodni_klik = 0
        btnEnlistigu.Enabled = True
        btnFor.Enabled = True
        btnRezignu.Enabled = True
        btnEk.Enabled = False

        prethodni_obojeni_kvadrat = 0
        igra_traje = True

        btnEtaHelpo.Visible = True
        lblHint2.Visible = True
        btnLaznjak.PerformClick()
    End Sub

    Public Sub Nadji_4x4()
        ' The seed is only the millisecond part of the clock (0–999), so two games started at the
        ' same millisecond value get the same grid.
        Dim random As New Random(Now.Millisecond) ' 042209 promjena (.Millisecond) 
        ukljuceno(0) = True
        viewBig.Items.Clear()

        For i = 1 To 16
            ' Next(1, 69) returns 1 to 68, so slovo(0) is never drawn.
            j = random.Next(1, 69)
            ' Index 10 holds an extra A; half the time (iii of 1 or 2) it is redrawn, so that
            ' entry carries half weight.
            If j = 10 Then
                iii = random.Next(1, 3)
                If iii = 2 Then j = random.Next(1, 69)
            End If

            If j < 1 Or j > 68 Then j = random.Next(1, 69) '040810
            If j < 1 Or j > 68 Then j = random.Next(1, 69) '051910

            ' Squares 1–16 run row by row; e.g. i = 7 gives redak = Int(6/4)+1 = 2 and stupac = 7
            ' − 4 = 3.
            redak = (Int((i - 1) / 4)) + 1
            stupac = i - (4 * (redak - 1))
            kocka(redak, stupac).slovna_oznaka = slovo(j)
            ukljuceno(i) = False

            'PRIKAŽI GA NA ZASLONU _______________________
            If i = 1 Then kocka1.Text = slovo(j)
            If i = 2 Then kocka2.Text = slovo(j)
            If i = 3 Then kocka3.Text = slovo(j)
            If i = 4 Then kocka4.Text = slovo(j)
            If i = 5 Then kocka5.Text = slovo(j)
            If i = 6 Then kocka6.Text = slovo(j)
            If i = 7 Then kocka7.Text = slovo(j)
            If i = 8 Then kocka8.Text = slovo(j)
            If i = 9 Then kocka9.Text = slovo(j)
            If i = 10 Then kocka10.Text = slovo(j)
            If i = 11 Then kocka11.Text = slovo(j)
            If i = 12 Then kocka12.Text = slovo(j)
            If i = 13 Then kocka13.Text = slovo(j)
            If i = 14 Then kocka14.Text = slovo(j)
            If i = 15 Then kocka15.Text = slovo(j)
            If i = 16 Then kocka16.Text = slovo(j)
        Next
    End Sub

    Public Sub Nadji_sva_rjesenja()
        ' koliko_nasao is reset to zero, so the percentage shown right after a new grid is 0.
        koliko_rjesenja = 0
        koliko_nasao = 0
        ' Empties the found-word list, which holds at most 1000 distinct words.
        For pom1 = 1 To 1000
            rjesenje(pom1) = ""
        Next
        btnEnlistigu.Enabled = False

        For i = 1 To 16
            tekuci_kvadrat = i
            redak = (Int((tekuci_kvadrat - 1) / 4)) + 1
            stupac = tekuci_kvadrat - (4 * (redak - 1))

            'NOVO 02.10.2010.
            trenutna_dubina = 1
            trenutno_rjesenje = kocka(redak, stupac).slovna_oznaka
            ' Unmarks the previous start square and marks this one, so only the start is in use
            ' when the search begins.
            If i > 1 Then ukljuceno(i - 1) = False
            ukljuceno(i) = True
            ' Prefix flags start True so that no path is pruned before it reaches length 3.
            ima_sedmica = True : ima_petica = True : ima_trica = True

            Povecaj_string()
        Next

        If (koliko_rjesenja = 0) Then
        Else
            btnEnlistigu.Enabled = True

            ' e.g. 0 found of 12 gives posto = 0.
            posto = koliko_nasao * 100 / koliko_rjesenja
            lblKoliko.Text = "Nađeno riječi: " & koliko_nasao & " od " & koliko_rjesenja & "  (" & posto & "%)"
        End If
    End Sub

    ''' <summary>
    ''' Extends the path from tekuci_kvadrat to each unused neighbour through Povecaj_string2, then
    ''' undoes the step that led here. Neighbour numbers are offsets of the square number: −1 left,
    ''' +1 right, −4 up, +4 down, −5 and −3 for the upper diagonals, +3 and +5 for the lower ones.
    ''' </summary>
    Public Sub Povecaj_string() 'Ova super-procedura pokriva rekurzivno sve pokušaje u svim smjerovima za svako slovo - REKURZIJA
        ' Flags for lengths the path has not reached are reset, so a False left behind by a
        ' deeper, pruned branch does not block sibling branches.
        If trenutna_dubina < 7 Then ima_sedmica = True
        If trenutna_dubina < 5 Then ima_petica = True
        If trenutna_dubina < 3 Then ima_trica = True
        ' Remembers the square at this depth; deeper calls overwrite the shared fields, and they
        ' are restored from here.
        prethodni_kvadrat(trenutna_dubina) = tekuci_kvadrat

        redak = (Int((tekuci_kvadrat - 1) / 4)) + 1
        stupac = tekuci_kvadrat - (4 * (redak - 1))

        'PROBAŠ 1 PRIJE
        If stupac > 1 And ukljuceno(tekuci_kvadrat - 1) = False Then
            tekuci_kvadrat = tekuci_kvadrat - 1
            Povecaj_string2()
            ' Restores the square and its row and column after the recursive call changed them.
            tekuci_kvadrat = prethodni_kvadrat(trenutna_dubina)
            redak = (Int((tekuci_kvadrat - 1) / 4)) + 1
            stupac = tekuci_kvadrat - (4 * (redak - 1))
        End If


        'PROBAŠ 1 GORE
        If redak > 1 Then
            If ukljuceno(tekuci_kvadrat - 4) = False Then
                tekuci_kvadrat = tekuci_kvadrat - 4
                Povecaj_string2()
                tekuci_kvadrat = prethodni_kvadrat(trenutna_dubina)
                redak = (Int((tekuci_kvadrat - 1) / 4)) + 1
                stupac = tekuci_kvadrat - (4 * (redak - 1))
            End If
        End If

        'PROBAŠ 1 DIJAGONALNO GORE-DESNO
        If redak > 1 And stupac < 4 Then
            If ukljuceno(tekuci_kvadrat - 3) = False Then
                tekuci_kvadrat = tekuci_kvadrat - 3
                Povecaj_string2()
                tekuci_kvadrat = prethodni_kvadrat(trenutna_dubina)
                redak = (Int((tekuci_kvadrat - 1) / 4)) + 1
                stupac = tekuci_kvadrat - (4 * (redak - 1))
            End If
        End If

        'PROBAŠ 1 DIJAGONALNO GORE-LIJEVO
        If redak > 1 And stupac > 1 Then
            If ukljuceno(tekuci_kvadrat - 5) = False Then
                tekuci_kvadrat = tekuci_kvadrat - 5
                Povecaj_string2()
                tekuci_kvadrat = prethodni_kvadrat(trenutna_dubina)
                redak = (Int((tekuci_kvadrat - 1) / 4)) + 1
                stupac = tekuci_kvadrat - (4 * (redak - 1))
            End If
        End If

        'PROBAŠ 1 POSLIJE
        If stupac < 4 Then
            If ukljuceno(tekuci_kvadrat + 1) = False Then
                tekuci_kvadrat = tekuci_kvadrat + 1
                Povecaj_string2()
                tekuci_kvadrat = prethodni_kvadrat(trenutna_dubina)
                redak = (Int((tekuci_kvadrat - 1) / 4)) + 1
                stupac = tekuci_kvadrat - (4 * (redak - 1))
            End If
        End If

        'PROBAŠ 1 DIJAGONALNO DOLJE-LIJEVO
        If redak < 4 And stupac > 1 Then
            If ukljuceno(tekuci_kvadrat + 3) = False Then
                tekuci_kvadrat = tekuci_kvadrat + 3
                Povecaj_string2()
                tekuci_kvadrat = prethodni_kvadrat(trenutna_dubina)
                redak = (Int((tekuci_kvadrat - 1) / 4)) + 1
                stupac = tekuci_kvadrat - (4 * (redak - 1))
            End If
        End If

        'PROBAŠ 1 DOLJE
        If redak < 4 Then
            If ukljuceno(tekuci_kvadrat + 4) = False Then
                tekuci_kvadrat = tekuci_kvadrat + 4
                Povecaj_string2()
                tekuci_kvadrat = prethodni_kvadrat(trenutna_dubina)
                redak = (Int((tekuci_kvadrat - 1) / 4)) + 1
                stupac = tekuci_kvadrat - (4 * (redak - 1))
            End If
        End If

        'PROBAŠ 1 DIJAGONALNO DOLJE-DESNO
        If redak < 4 And stupac < 4 Then
            If ukljuceno(tekuci_kvadrat + 5) = False Then
                tekuci_kvadrat = tekuci_kvadrat + 5
                Povecaj_string2()
                tekuci_kvadrat = prethodni_kvadrat(trenutna_dubina)
                redak = (Int((tekuci_kvadrat - 1) / 4)) + 1
                stupac = tekuci_kvadrat - (4 * (redak - 1))
            End If
        End If

        ' Undoes the step that brought the path here: Povecaj_string2 appended this square and, on
        ' its recursing branch, leaves the undo to this point. For a start square called from
        ' Nadji_sva_rjesenja, this empties the string and drops the depth to 0.
        ukljuceno(tekuci_kvadrat) = False
        trenutno_rjesenje = trenutno_rjesenje.Substring(0, trenutno_rjesenje.Length - 1)
        trenutna_dubina = trenutna_dubina - 1
        ' ..... probaj sa sljedecim slovom kad iscrpis sve mogucnosti za taj kvadrat


        If trenutna_dubina < 7 Then ima_sedmica = True
        If trenutna_dubina < 5 Then ima_petica = True
        If trenutna_dubina < 3 Then ima_trica = True
        ' Puts the shared square back to the one at the previous depth, so the caller's remaining
        ' neighbour tests use the right position.
        tekuci_kvadrat = prethodni_kvadrat(trenutna_dubina)

        redak = (Int((tekuci_kvadrat - 1) / 4)) + 1
        stupac = tekuci_kvadrat - (4 * (redak - 1))

    End Sub

    ''' <summary>
    ''' Appends the square in tekuci_kvadrat to the path and checks the dictionary, then either
    ''' backtracks at once or recurses.
    ''' </summary>
    Public Sub Povecaj_string2()
        redak = (Int((tekuci_kvadrat - 1) / 4)) + 1
        stupac = tekuci_kvadrat - ((redak - 1) * 4)

        ukljuceno(tekuci_kvadrat) = True
        trenutno_rjesenje = trenutno_rjesenje & kocka(redak, stupac).slovna_oznaka
        trenutna_dubina = trenutna_dubina + 1

        Pogledaj_u_rjecniku()
        ' Backtracks when a prefix check failed or all 16 squares are used; a 16-letter path is
        ' still looked up first.
        If ima_sedmica = False Or ima_petica = False Or ima_trica = False Or trenutna_dubina >= 16 Then
            ukljuceno(tekuci_kvadrat) = False
            trenutno_rjesenje = trenutno_rjesenje.Substring(0, trenutno_rjesenje.Length - 1)
            trenutna_dubina = trenutna_dubina - 1
        Else
            Povecaj_string()
        End If

    End Sub

    ''' <summary>
    ''' Looks up the current path in vokabul, which must be sorted ascending. At depths 3, 5 and 7
    ''' it also sets the matching flag to show whether any word starts with the path.
    ''' </summary>
    Public Sub Pogledaj_u_rjecniku()
        ispravna_rijec = False
        ' No word is assumed to have this prefix until the scan finds one.
        If trenutna_dubina = 7 Then ima_sedmica = False
        If trenutna_dubina = 5 Then ima_petica = False
        If trenutna_dubina = 3 Then ima_trica = False

        For iii = 1 To koliko_rijeci

            ' The prefix tests run before the early exit below, because a longer word with this
            ' prefix sorts after the path and is exactly where the loop stops. E.g. for path KUĆ,
            ' the first word above it, say KUĆA, sets ima_trica before the exit.
            If trenutna_dubina = 3 Then
                If vokabul(iii).Length >= 3 Then
                    If vokabul(iii).Substring(0, 3) = trenutno_rjesenje Then
                        ima_trica = True
                    End If
                End If
            End If

            If trenutna_dubina = 5 Then
                If vokabul(iii).Length >= 5 Then
                    If vokabul(iii).Substring(0, 5) = trenutno_rjesenje Then
                        ima_petica = True
                    End If
                End If
            End If

            If trenutna_dubina = 7 Then
                If vokabul(iii).Length >= 7 Then
                    If vokabul(iii).Substring(0, 7) = trenutno_rjesenje Then
                        ima_sedmica = True
                    End If
                End If
            End If

            ' Because of sorted order, no later word can equal the path.
            If vokabul(iii) > trenutno_rjesenje Then
                Exit For
            End If

            ' Words shorter than minimum_slova are not counted.
            If vokabul(iii) = trenutno_rjesenje And trenutno_rjesenje.Length >= minimum_slova Then
                jos_nema = True
                ' A linear scan over earlier finds stops a word reached by another path from being
                ' counted twice.
                For pom2 = 1 To koliko_rjesenja
                    If rjesenje(pom2) = trenutno_rjesenje Then jos_nema = False
                Next
                If jos_nema = True Then
                    koliko_rjesenja = koliko_rjesenja + 1
                    rjesenje(koliko_rjesenja) = trenutno_rjesenje
                    ispravna_rijec = True
                End If
                Exit For
            End If
        Next

    End Sub

    ''' <summary>
    ''' Stops sound, closes the form and ends the application.
    ''' </summary>
    Private Sub btnKraj_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnKraj.Click
        My.Computer.Audio.Stop() 'ZAUSTAVI STARI AUDIO
        Me.Close()
        Application.Exit()
    End Sub

    ''' <summary>
    ''' Reads the file named in ime_fajla, computes its MD5 and stores it in pronadjen_hash as the
    ''' decimal value of each byte, joined by dashes.
    ''' </summary>
    Public Sub GetMD5Hash()
        'Instanciranje novog objekta fajl-stream-a
        fs = New System.IO.FileStream(ime_fajla, System.IO.FileMode.Open, System.IO.FileAccess.Read)
        'Instanciranje novog MD5 objekta
        md5 = New System.Security.Cryptography.MD5CryptoServiceProvider()
        'Izračun hasha iz file-stream-a
        HashValue = md5.ComputeHash(fs)
        'Zatvaranje fajl-stream-a
        fs.Close()
        ' Inserting a dash ( - ) in between each HashByte -----------------------
        pronadjen_hash = HashValue(0)
        ' HashSize is 128 bits, so this loop appends bytes 1 to 15 after byte 0.
        For pom1 = 1 To (md5.HashSize \ 8) - 1
            pronadjen_hash &= "-" & HashValue(pom1)
        Next
        'Čišćenje pozadine
        md5.Clear()
    End Sub

    ''' <summary>
    ''' Each of these three subs shows its message, then closes the form and ends the application.
    ''' </summary>
    Public Sub Hak_slika()
        MessageBox.Show("Datoteka sa slikom je oštećena ili (zlo)namjerno mijenjana!" & vbCr & vbCr & "Nabavite ispravnu / originalnu verziju ove igre!")
        Me.Close()
        Application.Exit()
    End Sub
    Public Sub Hak_glazba()
        MessageBox.Show("Datoteka s glazbom je oštećena ili (zlo)namjerno mijenjana!" & vbCr & vbCr & "Nabavite ispravnu / originalnu verziju ove igre!")
        Me.Close()
        Application.Exit()
    End Sub
    Public Sub Hak_nema()
        MessageBox.Show("Nabavite ispravnu / originalnu verziju ove igre!")
        Me.Close()
        Application.Exit()
    End Sub

    ''' <summary>
    ''' Fills the letter table that Nadji_4x4 draws from; a letter listed several times, such as A,
    ''' is drawn in proportion to its count.
    ''' </summary>
    Public Sub Popuni_abecedu()
        slovo(0) = "A" : slovo(1) = "B" : slovo(2) = "C" : slovo(3) = "Č" : slovo(4) = "Ć" : slovo(5) = "D" : slovo(6) = "Đ" : slovo(7) = "E" : slovo(8) = "F" : slovo(9) = "G"
        slovo(10) = "A" : slovo(11) = "H" : slovo(12) = "I" : slovo(13) = "J" : slovo(14) = "K" : slovo(15) = "L" : slovo(16) = "M" : slovo(17) = "N" : slovo(18) = "O" : slovo(19) = "P"
        slovo(20) = "R" : slovo(21) = "S" : slovo(22) = "Š" : slovo(23) = "T" : slovo(24) = "U" : slovo(25) = "V" : slovo(26) = "Z" : slovo(27) = "Ž"
        slovo(28) = "A" : slovo(29) = "O" : slovo(30) = "I" : slovo(31) = "E" : slovo(32) = "J" : slovo(33) = "N" : slovo(34) = "S" : slovo(35) = "T" : slovo(36) = "R"
        slovo(37) = "P" : slovo(38) = "K" : slovo(39) = "M" : slovo(40) = "A" : slovo(41) = "O" : slovo(42) = "I" : slovo(43) = "E" : slovo(44) = "U"
        slovo(45) = "N" : slovo(46) = "A" : slovo(47) = "R" : slovo(48) = "T" : slovo(49) = "D" : slovo(50) = "L" : slovo(51) = "V" : slovo(52) = "S"
        slovo(53) = "R" : slovo(54) = "C" : slovo(55) = "Ć" : slovo(56) = "I" : slovo(57) = "A" : slovo(58) = "E" : slovo(59) = "R" : slovo(60) = "T" : slovo(61) = "I"
        slovo(62) = "O" : slovo(63) = "A" : slovo(64) = "I" : slovo(65) = "A" : slovo(66) = "I" : slovo(67) = "A" : slovo(68) = "I"
    End Sub


    ''' <summary>
    ''' Loads RJECNIK.txt from the working directory into vokabul starting at index 1, then sorts it
    ''' ascending with the same &gt; comparison that Pogledaj_u_rjecniku relies on.
    ''' </summary>
    Public Sub citaj_vokabular()
        i = 0

        oRead = System.IO.File.OpenText("RJECNIK.txt")
        While oRead.Peek() <> -1
            i = i + 1
            vokabul(i) = oRead.ReadLine
        End While
        oRead.Close()
        koliko_rijeci = i

        'Sorting array:
        For i = 1 To koliko_rijeci - 1
            For j = i + 1 To koliko_rijeci
                If vokabul(i) > vokabul(j) Then
                    pomstring = vokabul(i)
                    vokabul(i) = vokabul(j)
                    vokabul(j) = pomstring
                End If
            Next
        Next
    End Sub
    ''' <summary>
    ''' Opens a second form showing information text in four grey, read-only text boxes.
    ''' </summary>
    Private Sub btnAutoro_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAutoro.Click
        lblHint2.Text = "" : lblHint2.Visible = False
        pboxZam.Visible = False
        Dim f2 As New Form2() 'instancijanje forme ...
        f2.Text = _
          "RENTEVIO 3.5 -  Poruka autora"
        f2.Show()
        f2.RichTextBox1.ReadOnly = True
        f2.RichTextBox1.Text = "" & vbCr & "RENTEVIO 3.5  -  Logička igra riječima na hrvatskom jeziku" & vbCr & vbCr & _
                               "         Autor:  Marko Perić (Zelengrad, Hrvatska)"
        f2.RichTextBox2.Text = "" & vbCr & "IGRA JE BESPLATNA i SVIMA NEK JE NA VESELJE!" & vbCr & _
                               "     Možete je igrati i poklanjati, samo ne prodavati."
        f2.RichTextBox3.Text = ""
        f2.RichTextBox4.Text = "   Pozdrav iz Zelengrada!"
        f2.RichTextBox1.BackColor = Color.Silver
        f2.RichTextBox2.BackColor = Color.Silver
        f2.RichTextBox3.BackColor = Color.Silver
        f2.RichTextBox4.BackColor = Color.Silver
        f2.RichTextBox1.ReadOnly = True
        f2.RichTextBox2.ReadOnly = True
        f2.RichTextBox3.ReadOnly = True
        f2.RichTextBox4.ReadOnly = True
        f2.RichTextBox1.BackColor = Color.Silver
        ' Moves focus to the close button and places lblCursorCover on top of the other controls.
        f2.btn_autor_kraj.Focus()
        f2.lblCursorCover.Visible = True
        f2.lblCursorCover.BringToFront()
    End Sub

    ''' <summary>
    ''' Clears the square colouring and the word being built from clicks.
    ''' </summary>
    Private Sub btnFor_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnFor.Click
        lblHint2.Text = "" : lblHint2.Visible = False
        prethodni_obojeni_kvadrat = 0
        obojaj_kvadrate()
        Pocisti_rijec()
    End Sub

    ''' <summary>
    ''' Empties the shown word and the clicked flags of all 16 squares, so a new word can start from
    ''' any square.
    ''' </summary>
    Public Sub Pocisti_rijec()
        lblVorto.Text = ""
        prethodni_klik = 0
        For pom1 = 1 To 4
            For pom2 = 1 To 4
                kocka(pom1, pom2).kliknuta = False
            Next
        Next
    End Sub

    ''' <summary>
    ''' Passes the square number through the shared tekuci_kvadrat to Obradi_klik_kocke.
    ''' </summary>
    Private Sub kocka1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles kocka1.Click
        lblHint2.Text = "" : lblHint2.Visible = False
        tekuci_kvadrat = 1
        Obradi_klik_kocke()
    End Sub

End Class
