Imports System.IO

''' <summary>The help, author and options windows and the exit.</summary>
Public Class Prozori

    <Fact>
    Public Sub Upute_otvaraju_prozor_s_oba_teksta()
        Dim f As Form1 = NovaForma()
        Klik(f.btnHelpo)
        ' Application.OpenForms finds the open help window; closing it at the end keeps the Single
        ' lookups of later tests unambiguous.
        Dim prozor As upute = Application.OpenForms.OfType(Of upute).Single()

        Assert.Contains("je logička igra riječima hrvatskog jezika.", prozor.RichTextBox1.Text)
        Assert.Contains("PRIMJER riječi SVILA:", prozor.RichTextBox1.Text)
        Assert.Contains("DOBRU ZABAVU!  Autor", prozor.RichTextBox2.Text)
        Assert.True(prozor.lblCover.Visible)
        prozor.Close()
    End Sub

    <Fact>
    Public Sub Autor_otvara_Form2_a_KRAJ_ili_klik_na_tekst_je_zatvara()
        Dim f As Form1 = NovaForma()
        Klik(f.btnAutoro)
        Dim prozor As Form2 = Application.OpenForms.OfType(Of Form2).Single()
        Assert.Contains("Logička igra riječima na hrvatskom jeziku", prozor.RichTextBox1.Text)
        Assert.Contains("IGRA JE BESPLATNA", prozor.RichTextBox2.Text)
        Assert.Equal("   Pozdrav iz Zelengrada!", prozor.RichTextBox4.Text)
        ' The KRAJ button disposes the author window.
        Klik(prozor.btn_autor_kraj)
        Assert.True(prozor.IsDisposed)

        Klik(f.btnAutoro)
        prozor = Application.OpenForms.OfType(Of Form2).Single()
        ' A left mouse press on the second text box closes the window in the same way.
        Podigni(prozor.RichTextBox2, "MouseDown", New MouseEventArgs(MouseButtons.Left, 1, 5, 5, 0))
        Assert.True(prozor.IsDisposed)
    End Sub

    <Fact>
    Public Sub Opcije_boje_obrub_snimi_vrati_zadnje_vrati_original_i_izadji()
        Dim f As Form1 = NovaForma()
        Klik(f.btnOpcije)
        Assert.True(Vidljiv(f.pnlOpcije))
        Assert.Equal(f.Button2.BackColor, f.btnTrenutni.BackColor)
        ' Each of the 42 swatches, Button1 to Button42 on pnlOpcije, copies its colour into
        ' btnTrenutni as the current choice.
        For n As Integer = 1 To 42
            Dim uzorak As Control = f.pnlOpcije.Controls("Button" & n)
            Klik(uzorak)
            Assert.Equal(uzorak.BackColor, f.btnTrenutni.BackColor)
        Next

        ' Button16 picks the colour that all the checks below expect to be Blue.
        Klik(f.Button16)
        For Each gumb As Button In {f.btnBojaPodloge, f.btnBojaTeksta, f.btnBojaDugmica, f.BtnBojaKvadrata, f.btnBojaPro, f.btnBojaKompleta, f.btnBojaFalsa}
            Klik(gumb)
        Next
        ' Each apply button paints its own area: the form background, the text, the buttons, the
        ' squares, the word list, and the buttons it names.
        For Each boja As Color In {f.BackColor, f.ForeColor, f.btnKraj.BackColor, Kocka(f, 7).BackColor, f.viewBig.BackColor, f.btnEnlistigu.BackColor, f.btnFor.BackColor}
            Assert.Equal(Color.Blue, boja)
        Next
        f.chkObrub.Checked = False
        Assert.Equal(0, f.btnEk.FlatAppearance.BorderSize)
        f.chkKlik.Checked = False
        f.cmbMidi.Text = "x_Green_Sleeves.mid"
        ' Saving hides the panel and writes every setting to rentevio.ini, with colours stored as
        ' ARGB integers after "podloga =".
        Klik(f.btnOpcijeSnimi)
        Assert.False(Vidljiv(f.pnlOpcije))
        Assert.Contains("podloga =" & Color.Blue.ToArgb, File.ReadAllLines("rentevio.ini"))

        ' The original settings return the default colours, turn the click sound and button
        ' borders back on, and choose the first melody.
        Klik(f.btnOpcijeOriginal)
        Assert.Equal(Color.FromArgb(255, 215, 0), f.BackColor)
        Assert.Equal(Color.FromArgb(135, 206, 250), Kocka(f, 7).BackColor)
        Assert.True(f.chkKlik.Checked)
        Assert.Equal(1, f.btnEk.FlatAppearance.BorderSize)
        Assert.Equal("x_Gaudeamus_igitur.mid", f.cmbMidi.Text)

        ' The last saved settings come back from rentevio.ini, undoing the restore of the
        ' defaults.
        Klik(f.btnOpcijeZadnje)
        Assert.Equal(Color.Blue.ToArgb, f.BackColor.ToArgb)
        Assert.Equal(Color.Blue.ToArgb, f.btnFor.BackColor.ToArgb)
        Assert.False(f.chkKlik.Checked)
        Assert.Equal(0, f.btnEk.FlatAppearance.BorderSize)
        Assert.Equal("x_Green_Sleeves.mid", f.cmbMidi.Text)

        Klik(f.btnOpcije)
        ' The options panel can also be closed without saving.
        Klik(f.btnOpcijeKraj)
        Assert.False(Vidljiv(f.pnlOpcije))
    End Sub

    <Fact>
    Public Sub Boja_prozora_jednaka_tekstu_postaje_crna_a_uz_crni_tekst_bijela()
        Dim f As Form1 = NovaForma()
        Klik(f.Button16)
        Klik(f.btnBojaTeksta)
        ' When the window colour equals the text colour, the list takes that colour while the word
        ' label gets a contrasting background.
        Klik(f.btnBojaPro)
        Assert.Equal(Color.Blue, f.viewBig.BackColor)
        Assert.Equal(Color.Black, f.lblVorto.BackColor)

        ' With the text colour taken from Button13, the word label turns White rather than Black.
        Klik(f.Button13)
        Klik(f.btnBojaTeksta)
        Klik(f.btnBojaPro)
        Assert.Equal(Color.White, f.lblVorto.BackColor)
    End Sub

    <Fact>
    Public Sub Najmanje_slova_prima_2_do_5_a_inace_javlja_i_uzima_3()
        Dim f As Form1 = NovaForma()
        ' The minimum letter count cannot be edited before the options allow it.
        Assert.False(f.txtMinimumo.Enabled)
        ' Character 13 is the Enter key; both Enter and leaving the box check the value.
        Dim enter As Action = Sub() Podigni(f.txtMinimumo, "KeyPress", New KeyPressEventArgs(ChrW(13)))
        Dim izlaz As Action = Sub() Podigni(f.txtMinimumo, "Leave", EventArgs.Empty)

        f.txtMinimumo.Text = "5"
        Assert.Empty(Poruke(izlaz))
        Assert.Equal(5, CInt(Polje(f, "minimum_slova")))

        ' Text that is not a number brings a message box and resets both the box and minimum_slova
        ' to 3.
        f.txtMinimumo.Text = "x"
        Assert.Equal({"To nije broj. " & vbCr & vbCr & "Program sam zadaje: 3"}, Poruke(enter))
        Assert.Equal("3", f.txtMinimumo.Text)
        Assert.Equal(3, CInt(Polje(f, "minimum_slova")))

        f.txtMinimumo.Text = "6"
        ' A number outside 2 to 5 brings its own message and also falls back to 3.
        Assert.Equal({"Broj nije između 2 i 5." & vbCr & vbCr & "Program sam zadaje: 3"}, Poruke(izlaz))
        Assert.Equal(3, CInt(Polje(f, "minimum_slova")))

        f.txtMinimumo.Text = "2"
        Assert.Empty(Poruke(enter))
        Assert.Equal(2, CInt(Polje(f, "minimum_slova")))
    End Sub

    <Fact>
    Public Sub Kraj_zatvara_igru()
        Dim f As Form1 = NovaForma()
        ' KRAJ disposes the form.
        Klik(f.btnKraj)
        Assert.True(f.IsDisposed)
        ' The loop takes the quit message that Application.Exit posts, so later tests' message boxes stay.
        Application.DoEvents()
    End Sub
End Class
