Imports System.IO

''' <summary>
''' A round of the game: NOVA IGRA, the squares, Kriva, Riječ gotova, new words, Predajem se!,
''' Mala POMOĆ, "helpu min" and the reward.
''' </summary>
Public Class Partija

    ''' <summary>NOVA IGRA until the grid holds at least najmanje solutions.</summary>
    Private Shared Function Igraj(ByVal f As Form1, ByVal najmanje As Integer) As String()
        ' Each click of btnEk deals a fresh grid and recomputes the solutions, so the loop keeps
        ' redealing until the count reaches najmanje; the array is then read again from the last
        ' deal.
        Do
            Klik(f.btnEk)
        Loop While Rjesenja(f).Length < najmanje
        Return Rjesenja(f)
    End Function

    ''' <summary>
    ''' Squares kocka1 to kocka16 are joined in row-major order, so character i of the result is the
    ''' letter at row i \ 4, column i Mod 4.
    ''' </summary>
    Private Shared Function Mreza(ByVal f As Form1) As String
        Return String.Concat(Enumerable.Range(1, 16).Select(Function(n) Kocka(f, n).Text))
    End Function

    ''' <summary>Whether rijec can be traced on the grid through neighbouring squares, none twice.</summary>
    Private Shared Function NaMrezi(ByVal slova As String, ByVal rijec As String, ByVal k As Integer, ByVal p As Integer, ByVal uzeto As Boolean()) As Boolean
        ' Depth-first search: a square already on the path or holding the wrong letter ends this
        ' branch, and matching the last letter of rijec ends the whole search with success.
        If uzeto(p) OrElse slova(p) <> rijec(k) Then Return False
        If k = rijec.Length - 1 Then Return True
        ' The square is marked before recursing so the path cannot reuse it, and unmarked
        ' afterwards so sibling branches may pass through it.
        uzeto(p) = True
        ' Neighbours differ by at most one row and one column; for p = 5 (row 1, column 1) these
        ' are 0, 1, 2, 4, 6, 8, 9 and 10, and p itself fails on uzeto(p).
        Dim ima As Boolean = Enumerable.Range(0, 16).Any(Function(q) Math.Abs(q \ 4 - p \ 4) <= 1 AndAlso Math.Abs(q Mod 4 - p Mod 4) <= 1 AndAlso NaMrezi(slova, rijec, k + 1, q, uzeto))
        uzeto(p) = False
        Return ima
    End Function

    <Fact>
    Public Sub NovaIgra_dijeli_slova_i_nalazi_svako_rjesenje_iz_rjecnika()
        Dim f As Form1 = NovaForma()
        Klik(f.btnEk)
        Dim slova As String = Mreza(f)

        Assert.Matches("^[ABCČĆDĐEFGHIJKLMNOPRSŠTUVZŽ]{16}$", slova)
        ' Expected solutions are the dictionary lines of at least four letters that can be traced
        ' from some start square, with a new all-False path array for each start.
        Dim ocekivano As String() = File.ReadAllLines("RJECNIK.txt").Where(Function(r) r.Length >= 4 AndAlso
            Enumerable.Range(0, 16).Any(Function(p) NaMrezi(slova, r, 0, p, New Boolean(15) {}))).ToArray()
        ' Both lists are sorted ordinally, so only their content is compared and the order in
        ' which the game found the words does not matter.
        Array.Sort(ocekivano, StringComparer.Ordinal)
        Dim nadjeno As String() = Rjesenja(f)
        Array.Sort(nadjeno, StringComparer.Ordinal)
        Assert.Equal(ocekivano, nadjeno)
        ' A new round reports zero found out of all solutions, at 0%.
        Assert.Equal("Nađeno riječi: 0 od " & nadjeno.Length & "  (0%)", f.lblKoliko.Text)
        Assert.False(f.btnEk.Enabled)
        Assert.True(f.btnRezignu.Enabled)
    End Sub

    <Fact>
    Public Sub NovaIgra_bez_ijednog_rjesenja_odustaje_nakon_20_dijeljenja()
        ' With an empty dictionary no deal can have a solution, so one click ends in a single
        ' message box and the round never starts.
        Dim f As Form1 = NovaForma(rjecnik:="")
        Assert.Equal({"Za zadana slova ne postoji nijedno rješenje. Kliknite ponovo na 'NOVA IGRA' !"}, Poruke(Sub() Klik(f.btnEk)))
        Assert.True(f.btnEk.Enabled)
        Assert.False(f.btnRezignu.Enabled)
        Assert.Equal("Nađeno riječi:", f.lblKoliko.Text)
    End Sub

    <Fact>
    Public Sub Kocke_grade_rijec_od_susjeda_bez_ponavljanja_i_sjencaju_put()
        Dim f As Form1 = NovaForma()
        Klik(f.btnEk)
        Dim slova As String = Mreza(f)

        ' Clicking square 1 again repeats a used square and square 16 is not next to it, so both
        ' clicks are ignored and the word keeps only the first letter.
        Klik(Kocka(f, 1))
        Klik(Kocka(f, 1))
        Klik(Kocka(f, 16))
        Assert.Equal(slova.Substring(0, 1), f.lblVorto.Text)
        ' Squares 1, 6 and 11 lie on the main diagonal, so each is a neighbour of the one before.
        Klik(Kocka(f, 6))
        Klik(Kocka(f, 11))
        Assert.Equal(slova(0) & slova(5) & slova(10), f.lblVorto.Text)
        ' The path is shaded by age: earlier squares Gray, the previous one DarkGray, the latest
        ' LightYellow.
        Assert.Equal(Color.Gray, Kocka(f, 1).BackColor)
        Assert.Equal(Color.DarkGray, Kocka(f, 6).BackColor)
        Assert.Equal(Color.LightYellow, Kocka(f, 11).BackColor)

        ' Zvuk reports the last sound and clears it, so the null after unchecking chkKlik shows
        ' that square 12 made no sound.
        Assert.Equal("klik.wav", Zvuk())
        f.chkKlik.Checked = False
        Klik(Kocka(f, 12))
        Assert.Equal(slova(0) & slova(5) & slova(10) & slova(11), f.lblVorto.Text)
        Assert.Null(Zvuk())
    End Sub

    <Fact>
    Public Sub Kriva_odbacuje_rijec_i_boji_kvadrate_iznova()
        Dim f As Form1 = NovaForma()
        Klik(f.btnEk)
        Klik(Kocka(f, 1))
        Klik(Kocka(f, 2))
        Klik(f.btnFor)
        Assert.Equal("", f.lblVorto.Text)
        ' Colours are compared as ARGB values because Color equality also compares whether a
        ' colour is named, so a named colour would not equal FromArgb with the same components.
        Assert.Equal(Color.FromArgb(135, 206, 250).ToArgb, Kocka(f, 1).BackColor.ToArgb)
        ' After Kriva nothing is on the path, so square 16 is accepted as a new first letter even
        ' though it is far from square 1.
        Klik(Kocka(f, 16))
        Assert.Equal(Mreza(f).Substring(15), f.lblVorto.Text)
    End Sub

    <Fact>
    Public Sub RijecGotova_upisuje_rjesenje_redom_i_broji_postotak()
        Dim f As Form1 = NovaForma()
        Dim rjesenja As String() = Igraj(f, 3)
        Dim dva As String() = {rjesenja(0), rjesenja(1)}
        Array.Sort(dva, StringComparer.Ordinal)

        ' The two words are entered in reverse ordinal order, yet the list shows them sorted.
        Upisi(f, dva(1))
        Upisi(f, dva(0))
        Assert.Equal(dva, f.viewBig.Items.Cast(Of ListViewItem).Select(Function(s) s.Text))
        ' For 3 solutions the share is CInt(200 / 3) = 67, giving "Nađeno riječi 2 od 3  (67%)".
        Assert.Equal("Nađeno riječi 2 od " & rjesenja.Length & "  (" & CInt(200 / rjesenja.Length) & "%)", f.lblKoliko.Text)
        Assert.Equal("", f.lblVorto.Text)
    End Sub

    <Fact>
    Public Sub RijecGotova_odbija_vlastito_ime_prekratku_i_vec_nadjenu_rijec()
        Dim f As Form1 = NovaForma()
        Dim rjesenja As String() = Igraj(f, 2)
        Upisi(f, rjesenja(0))

        ' The three rejections come in the order the words were entered, one message box each.
        Assert.Equal({"Vlastita imena se ne unose u ovoj igri!", "Riječi moraju imati barem 4 slova!", "Ovu riječ ste već ranije pronašli!"},
                     Poruke(Sub()
                                Upisi(f, "IVO")
                                Upisi(f, "ABC")
                                Upisi(f, rjesenja(0))
                            End Sub))
        ' Each rejected word is cleared and leaves the list and the found count untouched.
        Assert.Equal("", f.lblVorto.Text)
        Assert.Equal(1, f.viewBig.Items.Count)
        Assert.Equal(1, CInt(Polje(f, "koliko_nasao")))
    End Sub

    <Fact>
    Public Sub Nova_rijec_s_dva_puta_da_ide_u_rjecnik_i_broji_se_kao_nadjena()
        Dim f As Form1 = NovaForma()
        Dim rjesenja As String() = Igraj(f, 1)

        ' ŽŽŽŽ has four letters but is not a solution, so the game offers to accept it.
        Upisi(f, "ŽŽŽŽ")
        Assert.True(Vidljiv(f.pnlRegula))
        Assert.Equal("Želite li riječ: ŽŽŽŽ proglasiti ispravnom?", f.lblIsValid.Text)
        Klik(f.btnValidOK)
        Assert.False(Vidljiv(f.pnlRegula))
        Assert.True(Vidljiv(f.pnlRegula2))
        Assert.Equal("JESTE LI SIGURNI da je: ŽŽŽŽ ispravna riječ?", f.lblIsValid2.Text)
        Klik(f.btnValidOK2)

        Assert.False(Vidljiv(f.pnlRegula2))
        ' After both confirmations the word is appended to RJECNIK.txt as its last line.
        Assert.Equal("ŽŽŽŽ", File.ReadAllLines("RJECNIK.txt").Last())
        Assert.Equal({"ŽŽŽŽ"}, f.viewBig.Items.Cast(Of ListViewItem).Select(Function(s) s.Text))
        ' The accepted word adds one to the total; with 5 solutions the total becomes 6 and
        ' CInt(100 / 6) = 17, giving "Nađeno riječi: 1 od 6  (17%)".
        Assert.Equal("Nađeno riječi: 1 od " & rjesenja.Length + 1 & "  (" & CInt(100 / (rjesenja.Length + 1)) & "%)", f.lblKoliko.Text)
    End Sub

    <Fact>
    Public Sub Nova_rijec_s_NE_na_bilo_kojem_koraku_otpada()
        Dim f As Form1 = NovaForma()
        Igraj(f, 1)
        ' The dictionary text is kept so the test can prove that refusing leaves the file
        ' unchanged.
        Dim rjecnik As String = File.ReadAllText("RJECNIK.txt")

        Upisi(f, "ŽŽŽŽ")
        Klik(f.btnValidNE)
        Assert.False(Vidljiv(f.pnlRegula))
        Assert.Equal("", f.lblVorto.Text)

        Upisi(f, "ŽŽŽŽ")
        Klik(f.btnValidOK)
        Klik(f.btnValidNe2)
        Assert.False(Vidljiv(f.pnlRegula2))
        Assert.Equal("", f.lblVorto.Text)

        Assert.Equal(rjecnik, File.ReadAllText("RJECNIK.txt"))
        Assert.Equal(0, f.viewBig.Items.Count)
    End Sub

    <Fact>
    Public Sub Predajem_se_pokazuje_nenadjena_rjesenja_i_zavrsava_igru()
        Dim f As Form1 = NovaForma()
        Dim rjesenja As String() = Igraj(f, 3)
        Upisi(f, rjesenja(1))
        Klik(f.btnRezignu)

        ' After giving up, the list holds every solution except the one already found, in ordinal
        ' order.
        Dim ostala As String() = rjesenja.Where(Function(r) r <> rjesenja(1)).ToArray()
        Array.Sort(ostala, StringComparer.Ordinal)
        Assert.Equal(ostala, f.viewBig.Items.Cast(Of ListViewItem).Select(Function(s) s.Text))
        ' Giving up ends the round: NOVA IGRA is enabled again and the word buttons are disabled.
        Assert.True(f.btnEk.Enabled)
        Assert.False(f.btnRezignu.Enabled)
        Assert.False(f.btnEnlistigu.Enabled)
        Assert.False(f.btnFor.Enabled)
    End Sub

    <Fact>
    Public Sub Mala_pomoc_daje_pocetak_nenadjenog_rjesenja_tek_uz_trecinu_nadjenih()
        Dim f As Form1 = NovaForma()
        ' Asking for help before any round is answered by a message box alone.
        Assert.Equal({"Prije traženja pomoći trebate najprije pokrenuti novu igru."}, Poruke(Sub() Klik(f.btnEtaHelpo)))

        Dim rjesenja As String() = Igraj(f, 4)
        ' trecina is n / 3 rounded up, for example 2 for 4 solutions and 3 for 7.
        Dim trecina As Integer = (rjesenja.Length + 2) \ 3
        Dim premalo As String = "Da biste dobili pomoć, morate prethodno sami naći bar trećinu svih rješenja!"
        Assert.Equal({premalo}, Poruke(Sub() Klik(f.btnEtaHelpo)))
        For Each rijec As String In rjesenja.Take(trecina - 1)
            Upisi(f, rijec)
        Next
        ' One word short of a third, help is still refused.
        Assert.Equal({premalo}, Poruke(Sub() Klik(f.btnEtaHelpo)))

        Upisi(f, rjesenja(trecina - 1))
        ' Once a third is found, help shows no message box and instead puts the first two letters
        ' of an unfound solution, followed by "...", into lblHint2.
        Assert.Empty(Poruke(Sub() Klik(f.btnEtaHelpo)))
        Assert.Contains(f.lblHint2.Text, rjesenja.Skip(trecina).Select(Function(r) r.Substring(0, 2) & "..."))
    End Sub

    <Fact>
    Public Sub Helpu_min_pokazuje_sva_rjesenja_a_kriva_tipka_vraca_na_pocetak()
        Dim f As Form1 = NovaForma()
        Dim rjesenja As String() = Igraj(f, 1)
        ' Typing the lowercase phrase with a doubled h opens no message box.
        Assert.Empty(Poruke(Sub() Tipkaj(f, "hhelpu min")))

        ' The uppercase phrase opens exactly one box, whose text starts with "RJEŠENJA: " and a
        ' carriage return.
        Dim poruka As String = Poruke(Sub() Tipkaj(f, "HELPU MIN")).Single()
        Assert.StartsWith("RJEŠENJA: " & vbCr, poruka)
        Array.Sort(rjesenja, StringComparer.Ordinal)
        ' Only the first 50 solutions in ordinal order are looked for in the box text.
        For Each rijec As String In rjesenja.Take(50)
            Assert.Contains(rijec, poruka)
        Next
    End Sub

    <Fact>
    Public Sub Sve_nadjeno_sam_pali_vatromet_okvir_po_okvir()
        Dim f As Form1 = NovaForma()
        For Each rijec As String In Igraj(f, 1)
            Upisi(f, rijec)
        Next

        ' Finding every word without help gives this reward text, shows pboxZam and starts Timer1
        ' with the firework sound.
        Assert.Equal("ODLIČNO, MAJSTORE!!! - SVE STE RIJEŠILI SAMI !", f.lblNagrada.Text)
        Assert.True(Vidljiv(f.pboxZam))
        Assert.True(f.Timer1.Enabled)
        Assert.Equal("firework.wav", Zvuk())
        ' Each Tick takes a new frame, and GifImage returns a new Bitmap every time, so two ticks
        ' must leave different image objects.
        Podigni(f.Timer1, "Tick", EventArgs.Empty)
        Dim okvir As Image = f.pboxZam.Image
        Podigni(f.Timer1, "Tick", EventArgs.Empty)
        Assert.NotNull(okvir)
        Assert.NotSame(okvir, f.pboxZam.Image)
        Assert.False(f.btnEnlistigu.Enabled)
        Assert.True(f.btnEk.Enabled)
        f.Dispose()
    End Sub

    <Fact>
    Public Sub Sve_nadjeno_uz_pomoc_pokazuje_sliku_i_melodiju_iz_izbora()
        Dim f As Form1 = NovaForma()
        Dim rjesenja As String() = Igraj(f, 2)
        Dim trecina As Integer = (rjesenja.Length + 2) \ 3
        ' Exactly a third is entered first, so the help click that follows is granted.
        For Each rijec As String In rjesenja.Take(trecina)
            Upisi(f, rijec)
        Next
        Klik(f.btnEtaHelpo)
        f.cmbMidi.Text = "x_La_Espero.mid"
        For Each rijec As String In rjesenja.Skip(trecina)
            Upisi(f, rijec)
        Next

        ' Having used help, the reward is a static background image and a melody instead of the
        ' fireworks timer.
        Assert.Equal("VRLO DOBRO! - RIJEŠILI STE, ali uz malu pomoć...", f.lblNagrada.Text)
        Assert.NotNull(f.pboxZam.BackgroundImage)
        Assert.False(f.Timer1.Enabled)
        ' The melody name comes from the text in cmbMidi at the time of the reward.
        Assert.Equal("x_La_Espero.mid", Polje(f, "ime_midi"))
        ' Once every word is found, help is refused with its own message.
        Assert.Equal({"VEĆ STE NAŠLI SVA RJEŠENJA."}, Poruke(Sub() Klik(f.btnEtaHelpo)))

        ' A name shorter than five characters falls back to the first melody.
        f.cmbMidi.Text = ""
        Klik(f.btnNagradna)
        Assert.Equal("x_Gaudeamus_igitur.mid", Polje(f, "ime_midi"))
    End Sub
End Class
