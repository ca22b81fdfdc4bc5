Imports System.IO

Public Class Start

    <Fact>
    Public Sub Pocetak_cita_postavke_melodije_i_rjecnik_a_Kreni_skriva_uvod()
        ' The settings text mixes a comment line starting with an apostrophe, keys padded with
        ' spaces before "=", and colours as ARGB integers, so the form must accept all three
        ' forms.
        Dim f As Form1 = NovaForma(ini:=String.Join(vbLf, {"' komentar", "miditext=x_La_Espero.mid",
            "podloga =" & Color.Green.ToArgb, "tekst   =" & Color.White.ToArgb, "kvadrati=" & Color.Pink.ToArgb,
            "klik    =0", "valid   =1", "pjesma  =0", "obrub   =0"}))

        Assert.Equal(Color.Green.ToArgb, f.BackColor.ToArgb)
        Assert.Equal(Color.White.ToArgb, f.viewBig.ForeColor.ToArgb)
        Assert.Equal(Color.Pink.ToArgb, Kocka(f, 16).BackColor.ToArgb)
        Assert.False(f.chkKlik.Checked)
        Assert.True(f.chkValid.Checked)
        Assert.False(f.chkNagradnaMelodija.Checked)
        Assert.Equal(0, f.btnKraj.FlatAppearance.BorderSize)
        Assert.Equal(4, CInt(Polje(f, "minimum_slova")))
        ' The list's first entry is not the melody named in the settings, so the list order does
        ' not follow the chosen melody.
        Assert.Equal(7, f.cmbMidi.Items.Count)
        Assert.Equal("x_Gaudeamus_igitur.mid", f.cmbMidi.Items(0))

        Dim broj As Integer = CInt(Polje(f, "koliko_rijeci"))
        ' Words start at index 1 of vokabul, so Skip(1) drops slot 0 and Take(broj) stops after
        ' the loaded count.
        Dim rijeci As String() = CType(Polje(f, "vokabul"), String()).Skip(1).Take(broj).ToArray()
        Assert.Equal(File.ReadAllLines("RJECNIK.txt").Length, broj)
        ' Ordinal comparison requires the words to be sorted by character code.
        Assert.Equal(rijeci.OrderBy(Function(r) r, StringComparer.Ordinal), rijeci)

        Assert.True(Vidljiv(f.pnlUvod))
        ' The intro panel stays visible until Kreni is clicked.
        Klik(f.btnKreni)
        Assert.False(Vidljiv(f.pnlUvod))
    End Sub

    <Fact>
    Public Sub GetMD5Hash_daje_bajtove_sazetka_decimalno_s_crticama()
        Dim f As Form1 = NovaForma()
        File.WriteAllText("abc.txt", "abc")
        Postavi(f, "ime_fajla", "abc.txt")
        f.GetMD5Hash()
        ' The expected value is each digest byte written in decimal, joined by hyphens, with no
        ' hex and no zero padding.
        Assert.Equal("144-1-80-152-60-210-79-176-214-150-63-125-40-225-127-114", Polje(f, "pronadjen_hash"))
    End Sub
End Class
