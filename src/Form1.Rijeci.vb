Option Explicit On
Imports VB = Microsoft.VisualBasic

Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Handles a click on square tekuci_kvadrat. It returns without change if the square is already
    ''' used or is not adjacent to the previous one.
    ''' </summary>
    Public Sub Obradi_klik_kocke()
        lblHint2.Text = ""
        lblHint2.Visible = False
        ' Squares are numbered 1 to 16 row by row, four per row. For square 7: Int(6 / 4) + 1
        ' gives row 2, and 7 - 4 * 1 gives column 3.
        rklik = Int((tekuci_kvadrat - 1) / 4) + 1 'Ovi brojevi su za utvrdjivanje broja reda
        sklik = tekuci_kvadrat - 4 * (rklik - 1) ' ovi se odnose na broj stupca
        ' On the first letter the previous position is set to the clicked square itself. The
        ' neighbour checks below then always pass, so any square can start a word.
        If prethodni_klik = 0 Then '----->     Ako ovo nije drugi klik, onda ne provjeravaj udaljenost vec redak i stupac postavi sebi jednako recim
            redak = rklik
            stupac = sklik
        Else
            ' This applies the same mapping to the previous square, so the checks below compare
            ' the new click with the last accepted one.
            redak = Int((prethodni_klik - 1) / 4) + 1
            stupac = prethodni_klik - 4 * (redak - 1)
        End If
        ' This runs before the adjacency checks, so a square already in the word is never added
        ' twice, even when it is a neighbour.
        If kocka(rklik, sklik).kliknuta = True Then ' Ako je taj vec kliknut nemoj ga ubrajati u rijec.
            Exit Sub '<----
        End If
        ' GORNJI DIO ZA PROVJERU HOD. SMJERA KOCKI - /\ - - -    

        If (rklik - redak) > 1 Then '--------->       Ovo sprjecava preskakanje u visekut ili vertikalnoj ili vodoravnoj ravnini
            Exit Sub '<----
        End If
        If (rklik - redak) < -1 Then '--------->       Ovo sprjecava preskakanje u visekut ili vertikalnoj ili vodoravnoj ravnini
            Exit Sub '<----
        End If
        If (sklik - stupac) > 1 Then '--------->       Ovo sprjecava preskakanje u visekut ili vertikalnoj ili vodoravnoj ravnini
            Exit Sub '<----
        End If
        If (sklik - stupac) < -1 Then '--------->       Ovo sprjecava preskakanje u visekut ili vertikalnoj ili vodoravnoj ravnini
            Exit Sub '<----
        End If

        lblVorto.Text += kocka(rklik, sklik).slovna_oznaka 'Konacno, dodaj slovo u string
        If tekuci_kvadrat = 1 Then
            If kocka1.Text = "" Then Exit Sub 'Ne dozvoli da se dva puta klikne na prazni kvadrat
        End If
        ' Ispod su ostali kvadrati
        If tekuci_kvadrat = 2 Then
            If kocka2.Text = "" Then Exit Sub 'Ne dozvoli da se dva puta klikne na prazni kvadrat
        End If
        If tekuci_kvadrat = 3 Then
            If kocka3.Text = "" Then Exit Sub 'Ne dozvoli da se dva puta klikne na prazni kvadrat
        End If
        If tekuci_kvadrat = 4 Then
            If kocka4.Text = "" Then Exit Sub 'Ne dozvoli da se dva puta klikne na prazni kvadrat
        End If
        If tekuci_kvadrat = 5 Then
            If kocka5.Text = "" Then Exit Sub 'Ne dozvoli da se dva puta klikne na prazni kvadrat
        End If
        If tekuci_kvadrat = 6 Then
            If kocka6.Text = "" Then Exit Sub 'Ne dozvoli da se dva puta klikne na prazni kvadrat
        End If
        If tekuci_kvadrat = 7 Then
            If kocka7.Text = "" Then Exit Sub 'Ne dozvoli da se dva puta klikne na prazni kvadrat
        End If
        If tekuci_kvadrat = 8 Then
            If kocka8.Text = "" Then Exit Sub 'Ne dozvoli da se dva puta klikne na prazni kvadrat
        End If
        If tekuci_kvadrat = 9 Then
            If kocka9.Text = "" Then Exit Sub 'Ne dozvoli da se dva puta klikne na prazni kvadrat
        End If
        If tekuci_kvadrat = 10 Then
            If kocka10.Text = "" Then Exit Sub 'Ne dozvoli da se dva puta klikne na prazni kvadrat
        End If
        If tekuci_kvadrat = 11 Then
            If kocka11.Text = "" Then Exit Sub 'Ne dozvoli da se dva puta klikne na prazni kvadrat
        End If
        If tekuci_kvadrat = 12 Then
            If kocka12.Text = "" Then Exit Sub 'Ne dozvoli da se dva puta klikne na prazni kvadrat
        End If
        If tekuci_kvadrat = 13 Then
            If kocka13.Text = "" Then Exit Sub 'Ne dozvoli da se dva puta klikne na prazni kvadrat
        End If
        If tekuci_kvadrat = 14 Then
            If kocka14.Text = "" Then Exit Sub 'Ne dozvoli da se dva puta klikne na prazni kvadrat
        End If
        If tekuci_kvadrat = 15 Then
            If kocka15.Text = "" Then Exit Sub 'Ne dozvoli da se dva puta klikne na prazni kvadrat
        End If
        If tekuci_kvadrat = 16 Then
            If kocka16.Text = "" Then Exit Sub 'Ne dozvoli da se dva puta klikne na prazni kvadrat
        End If
        If tekuci_kvadrat = 1 Then
            kocka1.BackColor = Color.LightYellow 'U novu, pa dajemo i boju
        End If
        If tekuci_kvadrat = 2 Then
            kocka2.BackColor = Color.LightYellow 'U novu, pa dajemo i boju
        End If
        If tekuci_kvadrat = 3 Then
            kocka3.BackColor = Color.LightYellow 'U novu, pa dajemo i boju
        End If
        If tekuci_kvadrat = 4 Then
            kocka4.BackColor = Color.LightYellow 'U novu, pa dajemo i boju
        End If
        If tekuci_kvadrat = 5 Then
            kocka5.BackColor = Color.LightYellow 'U novu, pa dajemo i boju
        End If
        If tekuci_kvadrat = 6 Then
            kocka6.BackColor = Color.LightYellow 'U novu, pa dajemo i boju
        End If
        If tekuci_kvadrat = 7 Then
            kocka7.BackColor = Color.LightYellow 'U novu, pa dajemo i boju
        End If
        If tekuci_kvadrat = 8 Then
            kocka8.BackColor = Color.LightYellow 'U novu, pa dajemo i boju
        End If
        If tekuci_kvadrat = 9 Then
            kocka9.BackColor = Color.LightYellow 'U novu, pa dajemo i boju
        End If
        If tekuci_kvadrat = 10 Then
            kocka10.BackColor = Color.LightYellow 'U novu, pa dajemo i boju
        End If
        If tekuci_kvadrat = 11 Then
            kocka11.BackColor = Color.LightYellow 'U novu, pa dajemo i boju
        End If
        If tekuci_kvadrat = 12 Then
            kocka12.BackColor = Color.LightYellow 'U novu, pa dajemo i boju
        End If
        If tekuci_kvadrat = 13 Then
            kocka13.BackColor = Color.LightYellow 'U novu, pa dajemo i boju
        End If
        If tekuci_kvadrat = 14 Then
            kocka14.BackColor = Color.LightYellow 'U novu, pa dajemo i boju
        End If
        If tekuci_kvadrat = 15 Then
            kocka15.BackColor = Color.LightYellow 'U novu, pa dajemo i boju
        End If
        If tekuci_kvadrat = 16 Then
            kocka16.BackColor = Color.LightYellow 'U novu, pa dajemo i boju
        End If

        ' U slucaju da zaporka ima slova, daj bolje boje prethodnim kvadratima
        ' Dajmo postepeno sve vise boje

        If lblVorto.Text.Length = 1 Then
            ' Prvo slovo rijeci: prethodni kvadrat se ne boji
        Else
            ' The shade given to the square left behind depends on the word length after this
            ' letter. In the .NET colours Gray is 128, DarkGray 169, Silver 192, LightGray 211 and
            ' WhiteSmoke 245 per channel. The first letters of a path therefore stay darkest, and
            ' every square from the sixth letter on gets WhiteSmoke.
            If lblVorto.Text.Length = 2 Then
                boja_prethodnog = Color.Gray
            End If
            If lblVorto.Text.Length = 3 Then
                boja_prethodnog = Color.DarkGray
            End If
            If lblVorto.Text.Length = 4 Then
                boja_prethodnog = Color.Silver
            End If
            If lblVorto.Text.Length = 5 Then
                boja_prethodnog = Color.LightGray
            End If
            If lblVorto.Text.Length >= 6 Then
                boja_prethodnog = Color.WhiteSmoke
            End If
            If prethodni_obojeni_kvadrat = 1 Then
                kocka1.BackColor = boja_prethodnog
            End If
            If prethodni_obojeni_kvadrat = 2 Then
                kocka2.BackColor = boja_prethodnog
            End If
            If prethodni_obojeni_kvadrat = 3 Then
                kocka3.BackColor = boja_prethodnog
            End If
            If prethodni_obojeni_kvadrat = 4 Then
                kocka4.BackColor = boja_prethodnog
            End If
            If prethodni_obojeni_kvadrat = 5 Then
                kocka5.BackColor = boja_prethodnog
            End If
            If prethodni_obojeni_kvadrat = 6 Then
                kocka6.BackColor = boja_prethodnog
            End If
            If prethodni_obojeni_kvadrat = 7 Then
                kocka7.BackColor = boja_prethodnog
            End If
            If prethodni_obojeni_kvadrat = 8 Then
                kocka8.BackColor = boja_prethodnog
            End If
            If prethodni_obojeni_kvadrat = 9 Then
                kocka9.BackColor = boja_prethodnog
            End If
            If prethodni_obojeni_kvadrat = 10 Then
                kocka10.BackColor = boja_prethodnog
            End If
            If prethodni_obojeni_kvadrat = 11 Then
                kocka11.BackColor = boja_prethodnog
            End If
            If prethodni_obojeni_kvadrat = 12 Then
                kocka12.BackColor = boja_prethodnog
            End If
            If prethodni_obojeni_kvadrat = 13 Then
                kocka13.BackColor = boja_prethodnog
            End If
            If prethodni_obojeni_kvadrat = 14 Then
                kocka14.BackColor = boja_prethodnog
            End If
            If prethodni_obojeni_kvadrat = 15 Then
                kocka15.BackColor = boja_prethodnog
            End If
            If prethodni_obojeni_kvadrat = 16 Then
                kocka16.BackColor = boja_prethodnog
            End If
        End If

        ' These three updates must stay after the colouring above, because
        ' prethodni_obojeni_kvadrat still has to name the previous square while it is shaded.
        kocka(rklik, sklik).kliknuta = True 'Oznaci kocku da je vec kliknuta, tako da se ne uzima za rijec dva puta
        ' The next click is measured from this square.
        prethodni_klik = tekuci_kvadrat
        prethodni_obojeni_kvadrat = tekuci_kvadrat
        ' The click sound plays only when chkKlik is checked. This is the last step, so leaving
        ' early here skips nothing else.
        If chkKlik.Checked = False Then Exit Sub
        My.Computer.Audio.Play("klik.wav", Microsoft.VisualBasic.AudioPlayMode.Background)
    End Sub


    Private Sub kocka2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles kocka2.Click
        ' While handled is True, one click on square 2 is swallowed. The flag is cleared, focus is
        ' moved away and no letter is added.
        If handled = True Then
            handled = False
            Label18.Focus()
            kocka4.Focus()
        Else
            tekuci_kvadrat = 2
            Obradi_klik_kocke()
        End If
    End Sub

    Private Sub kocka3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles kocka3.Click

        tekuci_kvadrat = 3
        Obradi_klik_kocke()
    End Sub

    Private Sub kocka4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles kocka4.Click

        tekuci_kvadrat = 4
        Obradi_klik_kocke()
    End Sub

    Private Sub kocka5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles kocka5.Click

        tekuci_kvadrat = 5
        Obradi_klik_kocke()
    End Sub

    Private Sub kocka6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles kocka6.Click
        tekuci_kvadrat = 6
        Obradi_klik_kocke()
    End Sub


    Private Sub kocka7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles kocka7.Click
        tekuci_kvadrat = 7
        Obradi_klik_kocke()
    End Sub

    Private Sub kocka8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles kocka8.Click
        tekuci_kvadrat = 8
        Obradi_klik_kocke()
    End Sub

    Private Sub kocka9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles kocka9.Click
        tekuci_kvadrat = 9
        Obradi_klik_kocke()
    End Sub

    Private Sub kocka10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles kocka10.Click
        tekuci_kvadrat = 10
        Obradi_klik_kocke()
    End Sub

    Private Sub kocka11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles kocka11.Click
        tekuci_kvadrat = 11
        Obradi_klik_kocke()
    End Sub

    Private Sub kocka12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles kocka12.Click
        tekuci_kvadrat = 12
        Obradi_klik_kocke()
    End Sub

    Private Sub kocka13_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles kocka13.Click
        tekuci_kvadrat = 13
        Obradi_klik_kocke()
    End Sub

    Private Sub kocka14_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles kocka14.Click
        tekuci_kvadrat = 14
        Obradi_klik_kocke()
    End Sub

    Private Sub kocka15_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles kocka15.Click
        tekuci_kvadrat = 15
        Obradi_klik_kocke()
    End Sub

    Private Sub kocka16_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles kocka16.Click
        tekuci_kvadrat = 16
        Obradi_klik_kocke()
    End Sub

  
    ''' <summary>
    ''' Shows the end-of-game reward. When help was used this is a still picture with an optional
    ''' melody; otherwise it is animated fireworks with sound.
    ''' </summary>
    Sub Nagradna_slika()
        If helpo_uzo = True Then '------------------------------------------------HELPO svijet_slova
            ' Timer1 is stopped so the tick handler no longer replaces pboxZam.Image, which is
            ' cleared below for the still picture.
            Timer1.Enabled = False
            ime_fajla = "slova.jpg"
            lblNagrada.Text = "VRLO DOBRO! - RIJEŠILI STE, ali uz malu pomoć..."
            btnEtaHelpo.Visible = False
            pboxZam.Image = Nothing
            pboxZam.BackgroundImageLayout = ImageLayout.Stretch
            ' slova.jpg is loaded relative to the current directory.
            pboxZam.BackgroundImage = Image.FromFile(ime_fajla)
            pboxZam.Visible = True
            pboxZam.BringToFront()
            If chkNagradnaMelodija.Checked = True Then
                ime_midi = cmbMidi.Text
                ' An empty name, or one shorter than 5 characters, falls back to the default tune.
                If cmbMidi.Text = "" Or (cmbMidi.Text.Length < 5) Then
                    ime_midi = "x_Gaudeamus_igitur.mid"
                End If

                ' Closing the alias first lets OPEN reuse the same alias name when a tune is
                ' already open.
                mciSendString("CLOSE alias", 0, 0, 0)
                mciSendString("OPEN " & ime_midi & " TYPE SEQUENCER ALIAS alias", 0, 0, 0)
                mciSendString("PLAY alias FROM 0", 0, 0, 0)
            End If

        Else '-------------------------------------------------------------------NE-HELPO accomplishfajl
            lblNagrada.Text = "ODLIČNO, MAJSTORE!!! - SVE STE RIJEŠILI SAMI !"
   
            btnEtaHelpo.Visible = False
            filePath = IO.Path.Combine(IO.Directory.GetCurrentDirectory, "vatromet.gif")
            Dim slika_gif As Image = Image.FromFile(filePath)
            slika_gif.Dispose()
            pboxZam.BackgroundImageLayout = ImageLayout.None
            pboxZam.BackgroundImageLayout = ImageLayout.None
            My.Computer.Audio.Play("firework.wav", Microsoft.VisualBasic.AudioPlayMode.Background)
            pboxZam.Visible = True
            pboxZam.BringToFront()
            ' timer1_Tick pulls its frames from this object, so it must be set before the timer
            ' starts.
            Me.GifImage = New GifImage(filePath)
            Me.GifImage.ReverseAtEnd = False

            Timer1.Enabled = True
            ' At 50 ms per tick the GIF runs at about 20 frames per second.
            Timer1.Interval = 50
            Timer1.Start()
        End If

        ' Both outcomes end the game. Word entry, clearing and giving up are disabled, and only
        ' btnEk stays active.
        btnEnlistigu.Enabled = False
        btnFor.Enabled = False
        btnRezignu.Enabled = False
        btnEk.Enabled = True
        lblNagrada.Visible = True
        lblNagrada.BringToFront()
    End Sub

    ''' <summary>
    ''' Each tick shows the next frame. ReverseAtEnd is set to False before the timer starts.
    ''' </summary>
    Sub timer1_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        '----------------------------------------------------------------------------------KOD ZA GIFanimacije
        pboxZam.Image = Me.GifImage.GetNextFrame()
    End Sub

    Private Sub btnValidNE_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnValidNE.Click
        pnlRegula.Visible = False
        Pocisti_rijec()
    End Sub

    ''' <summary>
    ''' This is the first confirmation step; pnlRegula2 asks again before the word is stored.
    ''' </summary>
    Private Sub btnValidOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnValidOK.Click
        pnlRegula.Visible = False
        pnlRegula2.Visible = True
        lblIsValid2.Text = "JESTE LI SIGURNI da je: " & lblVorto.Text & " ispravna riječ?"
    End Sub

    Private Sub btnValidNe2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnValidNe2.Click
        pnlRegula.Visible = False
        pnlRegula2.Visible = False
        Pocisti_rijec()
    End Sub

    ''' <summary>
    ''' This is the second confirmation. It appends the word to RJECNIK.txt and counts it as a found
    ''' solution.
    ''' </summary>
    Private Sub btnValidOK2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnValidOK2.Click
        pnlRegula.Visible = False
        pnlRegula2.Visible = False
        '------------------------------------------------------------------------------------------------Postupak dodavanja nove rijeci
        oWrite = IO.File.AppendText("RJECNIK.txt")
        i = i + 1 'Za sistemske potrebe (popis)
        oWrite.WriteLine(lblVorto.Text)
        ' Close flushes the line to disk. AppendText creates RJECNIK.txt if it does not exist yet.
        oWrite.Close() ' ove 4 linije su za upisantje nove rijeci na disk
        '----------------------------------------------------------------------------------------------
        koliko_rjesenja = koliko_rjesenja + 1 'povecaj broj rjesenja, i
        ' rjesenje must have room for index koliko_rjesenja after the increment.
        rjesenje(koliko_rjesenja) = lblVorto.Text 'dodaj novu rijec polju rjesenja
        koliko_nasao = koliko_nasao + 1 'Nasao je jos jedno rjesenje
        viewBig.Items.Add(lblVorto.Text)
        lblVorto.Text = ""
        koga_sortirati = "pronadjene"
        sortViewBig()
        ' koliko_rjesenja was raised above, so it is at least 1 here and the division is defined.
        posto = (koliko_nasao * 100) / koliko_rjesenja

        lblKoliko.Text = "Nađeno riječi: " & koliko_nasao & " od " & koliko_rjesenja & "  (" & posto & "%)" 'statusni indikator 
        lblVorto.Text = ""
        'Resetiraj kocke
        prethodni_klik = 0
        ' Frees all 16 squares for the next word.
        For pom1 = 1 To 4
            For pom2 = 1 To 4
                kocka(pom1, pom2).kliknuta = False
            Next
        Next
    End Sub

    ''' <summary>
    ''' Gives up the game: clears the current word and squares, then fills viewBig with the
    ''' solutions not yet found.
    ''' </summary>
    Private Sub btnRezignu_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRezignu.Click
        lblHint2.Text = ""
        lblHint2.Visible = False
        igra_traje = False
        btnEtaHelpo.Visible = False
        lblHint2.Visible = False

        prethodni_obojeni_kvadrat = 0
        obojaj_kvadrate()
        pboxZam.Visible = False
        lblVorto.Text = ""
        prethodni_klik = 0
        For pom1 = 1 To 4
            For pom2 = 1 To 4
                kocka(pom1, pom2).kliknuta = False
            Next
        Next

        For pom1 = 1 To koliko_rjesenja 'obrisi pronadjene rijeci iz polja rjesenja
            For pom2 = 1 To koliko_nasao
                ' This relies on the first koliko_nasao items of viewBig being exactly the found
                ' words. A matching solution is blanked so that only the unfound ones remain.
                If rjesenje(pom1) = viewBig.Items(pom2 - 1).Text Then
                    ' An empty string marks a found solution. rjesenje keeps these blanks
                    ' afterwards, so the found words are no longer in it.
                    rjesenje(pom1) = ""
                    Exit For
                End If
            Next
        Next
        ' This must come after the matching above, which reads viewBig.
        viewBig.Items.Clear() ' a zatim obrisi sve iz viewBig-a 

        preostalih_rjesenja = 0 ' Gledamo koliko je ostalo jos nesortiranih, i dodajemo ih sada u viewBigg
        For pom1 = 1 To koliko_rjesenja
            If rjesenje(pom1) <> "" Then
                viewBig.Items.Add(rjesenje(pom1))
                preostalih_rjesenja += 1
            End If
        Next

        koga_sortirati = "preostale"
        sortViewBig()
        '---------------------------------------------Ugasi button Rezignu i Enlistigu, ali daj ok Up    
        btnRezignu.Enabled = False
        btnEk.Enabled = True
        btnEnlistigu.Enabled = False
        btnFor.Enabled = False
    End Sub

    ''' <summary>
    ''' Opens the help form and fills its two text boxes; vbCr breaks the lines.
    ''' </summary>
    Private Sub btnHelpo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnHelpo.Click
        Dim uputeForma As New upute
        uputeForma.Show()
        tekstina = "   W I J U G A   je logička igra riječima hrvatskog jezika." & vbCr & _
        vbCr & "Za početak kliknite mišem na 'NOVA IGRA'. " & vbCr & _
        "Program nalazi slučajnim odabirom 16 slova, koja  " & vbCr & _
        "prikazuje u gornjem lijevom uglu kao 4 x 4 kvadrata." & vbCr & _
        vbCr & "Nađite hrvatske riječi koje se sastoje od bar 4 tih slova." & vbCr & _
        vbCr & "Program ima u svojoj bazi velik broj hrvatskih riječi. " & vbCr & _
        "Koliko njih postoji u vašem zadatku, pročitajte u 'Nađeno...'." & vbCr & _
        "Vaš cilj je pronaći što više njih, po mogućnosti sve." & vbCr & vbCr & _
        "Za određivanje riječi kliknite mišem na pripadne kvadrate, i to redom kako ide riječ. " & _
        "Ali pazite: poslije svakog kvadrata, onaj sljedeći mora biti susjedan, u nekom od 8 smjerova (ravno ili koso). " & _
        "PRIMJER riječi SVILA:"
        uputeForma.RichTextBox1.Text = tekstina
        uputeForma.RichTextBox1.BackColor = Color.Silver

        tekstina = "Ako ste se zabunili, kliknite na 'Kriva' i počnite riječ ponovo. " & vbCr & _
        "Ako je riječ do kraja zadana, kliknite 'Riječ gotova'. " & vbCr & _
        "Ako sasvim odustajete, kliknite 'Predajem se!' i vidjet ćete preostala nepronađena rješenja. Za novu igru: 'NOVA IGRA', ili prekid: 'KRAJ')" & vbCr & vbCr & _
                        "Riječi u bazi su književne, u osnovnom padežu, jednini, muški rod." _
        & "Od žargona i tuđica samo su one koje su već u širokoj upotrebi." & _
         "Osobna i zemljopisna imena također se ne uvrštavaju." & vbCr & _
        "Program dopušta da u bazu upišete i vlastite riječi tijekom igre." & vbCr & _
        "Nastojte se pri tome držati ovog standarda." & vbCr & vbCr & _
        "DOBRU ZABAVU!  Autor"
        uputeForma.RichTextBox2.Text = tekstina
        uputeForma.RichTextBox2.BackColor = Color.Silver
        uputeForma.lblCover.Visible = True
        uputeForma.lblCover.BringToFront()
    End Sub

    ''' <summary>
    ''' Checks the current word. Names and short words are rejected, unfound solutions are accepted,
    ''' and any other word is offered for adding.
    ''' </summary>
    Private Sub btnEnlistigu_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnEnlistigu.Click
        ' Provjerio je li to neko vlastito ime? (U listi nema takvih)
        If (lblVorto.Text = "IVO") Or (lblVorto.Text = "ANTE") Or (lblVorto.Text = "MATE") Or (lblVorto.Text = "MARKO") _
        Or (lblVorto.Text = "IVAN") Or (lblVorto.Text = "JOZO") Or (lblVorto.Text = "IVANA") Or (lblVorto.Text = "JOSIP") _
        Or (lblVorto.Text = "TOMO") Or (lblVorto.Text = "ANA") Or (lblVorto.Text = "TENA") Or (lblVorto.Text = "MARA") _
        Or (lblVorto.Text = "EVA") Or (lblVorto.Text = "DAVOR") Or (lblVorto.Text = "DADO") Then
            ' Only these exact strings are rejected, compared case-sensitively as written. This
            ' check runs before the length check, so the three-letter names get this message
            ' rather than the length one.
            MessageBox.Show("Vlastita imena se ne unose u ovoj igri!")
            Pocisti_rijec()
            Exit Sub
        End If
        ' Provjerimo je li riječ premala? U tom slucaju ne pitaj imate li neku drugu.. 
        If lblVorto.Text.Length < minimum_slova Then
            MessageBox.Show("Riječi moraju imati barem " & CStr(minimum_slova) & " slova!")
            Pocisti_rijec()
            prethodni_obojeni_kvadrat = 0
            obojaj_kvadrate()
            Exit Sub
        End If

        ' Provjerimo je li u rjecniku, ako jest, pa je li vec nadjena?     
        ima = 0
        ' When koliko_rjesenja is 0 the loop does not run and ima stays 0.
        For pom1 = 1 To koliko_rjesenja
            If lblVorto.Text = rjesenje(pom1) Then
                ima = 1
                Exit For
            End If
        Next

        If ima = 1 Then '-------------------------------------------------AKO JE RJEŠENJE, PROVJERI JE LI VEC NADJENA:
            For pom3 = 1 To koliko_nasao 'Zadnje nadjeno = koliko_nasao
                ' Only the first koliko_nasao items are searched, since those hold the found
                ' words.
                If viewBig.Items(pom3 - 1).Text = lblVorto.Text Then
                    MessageBox.Show("Ovu riječ ste već ranije pronašli!")
                    Pocisti_rijec()
                    prethodni_obojeni_kvadrat = 0
                    obojaj_kvadrate()
                    Exit Sub
                End If
            Next
        End If

        If ima = 1 Then '-------------------------------------------------------------AKO IMA U IZVORNOM RJECNIKU, I U PLOCAMA NIJE VEC NADJENA:
            ' pom1 still holds the index where the search loop stopped at the match. That is why
            ' the already-found loop uses pom3. Reusing pom1 between the two loops would add the
            ' wrong word.
            viewBig.Items.Add(rjesenje(pom1)) 'Dodaj je u viewBig ispod viewSmall_a
            koliko_nasao = koliko_nasao + 1 'Nasao je jos jedno rjesenje
            'SILAZNO SORTIRANJE viewBig
            koga_sortirati = "pronadjene"
            sortViewBig()
            ' Here "/" is floating division, so 3 found out of 8 gives 37.5. Equal counts give
            ' exactly 100, which the end-of-game check below relies on.
            posto = (koliko_nasao * 100) / koliko_rjesenja
            lblKoliko.Text = "Nađeno riječi " & koliko_nasao & " od " & koliko_rjesenja & "  (" & posto & "%)" 'statusni indikator 
            lblVorto.Text = ""

            '-----Ako je upaljeno slusanje, cuj da je super
            If chkValid.Checked = True Then
                'Nesto takvo super bi se trebalo cuti, npr:
                mciSendString("CLOSE alias", 0, 0, 0)
                ' mid_da.mid, like mid_NE.mid below, is opened by a relative name.
                mciSendString("OPEN mid_da.mid TYPE SEQUENCER ALIAS alias", 0, 0, 0)
                mciSendString("PLAY alias FROM 0", 0, 0, 0)
            End If
            'Resetiraj kocke
            prethodni_klik = 0
            For pom1 = 1 To 4
                For pom2 = 1 To 4
                    kocka(pom1, pom2).kliknuta = False
                Next
            Next
            ' resetiraj boje
            prethodni_obojeni_kvadrat = 0
            obojaj_kvadrate()

            '========================================> Dali je kraj igre?
            If posto = 100 Then
                ' The reward is shown only when every solution has been found.
                Nagradna_slika()
            End If

        Else '---------------------------------------------------------------------AKO NIJE IMA U RJECNIKU JE NADJENA IMA ILI ARE YOU SHY:
            ' The word is not among the solutions, so the player is offered to add it. pnlRegula
            ' and then pnlRegula2 confirm this in two steps.
            prethodni_obojeni_kvadrat = 0 'Uvijek
            obojaj_kvadrate()
            lblIsValid.Text = "Želite li riječ: " & lblVorto.Text & " proglasiti ispravnom?"

            '---------> Ako je u opcijama vklopljeno pitanje, pitaj:

            If chkValid.Checked = True Then
                'Nesto takvo kao loser bi se trebalo cuti, npr:
                mciSendString("CLOSE alias", 0, 0, 0)
                mciSendString("OPEN mid_NE.mid TYPE SEQUENCER ALIAS alias", 0, 0, 0)
                mciSendString("PLAY alias FROM 0", 0, 0, 0)
            End If
            '<---------
            pnlRegula.Visible = True
            pnlRegula.BringToFront()
            pnlRegula.Focus()
        End If
        '<-------------------------------------------------------KRAJ JESTE IMA U RJECNIKU
    End Sub

    Private Sub btnOpcije_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOpcije.Click
        pnlOpcije.Visible = True
        pnlOpcije.BringToFront()
        ' btnTrenutni shows the currently chosen colour. Each of Button2 to Button16 sets it to
        ' its own colour.
        btnTrenutni.BackColor = Button2.BackColor
        pnlOpcije.Focus()
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        btnTrenutni.BackColor = Button2.BackColor
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        btnTrenutni.BackColor = Button3.BackColor
    End Sub

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        btnTrenutni.BackColor = Button4.BackColor
    End Sub

    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        btnTrenutni.BackColor = Button5.BackColor
    End Sub

    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click
        btnTrenutni.BackColor = Button6.BackColor
    End Sub

    Private Sub Button7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button7.Click
        btnTrenutni.BackColor = Button7.BackColor
    End Sub

    Private Sub Button8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button8.Click
        btnTrenutni.BackColor = Button8.BackColor
    End Sub

    Private Sub Button9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button9.Click
        btnTrenutni.BackColor = Button9.BackColor
    End Sub

    Private Sub Button10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button10.Click
        btnTrenutni.BackColor = Button10.BackColor
    End Sub

    Private Sub Button11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button11.Click
        btnTrenutni.BackColor = Button11.BackColor
    End Sub

    Private Sub Button12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button12.Click
        btnTrenutni.BackColor = Button12.BackColor
    End Sub

    Private Sub Button13_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button13.Click
        btnTrenutni.BackColor = Button13.BackColor
    End Sub

    Private Sub Button14_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button14.Click
        btnTrenutni.BackColor = Button14.BackColor
    End Sub

    Private Sub Button15_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button15.Click
        btnTrenutni.BackColor = Button15.BackColor
    End Sub

    Private Sub Button16_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button16.Click
        btnTrenutni.BackColor = Button16.BackColor
    End Sub


End Class
