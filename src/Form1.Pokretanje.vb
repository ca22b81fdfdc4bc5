' Sets up the main form and its options panel. On load, each bundled image, MIDI and WAV file is
' checked for existence and then against a fixed expected hash. After that, settings, the combo
' box, the alphabet and the vocabulary are loaded and the intro panel is shown. Values pass
' through shared form fields rather than arguments: ime_fajla and pronadjen_hash around
' GetMD5Hash, pom1 for border width, and poms1, poms2 and pomsss for the list sort. The remaining
' handlers reset options to defaults, apply button borders and track a Space key press between
' KeyDown and KeyPress.
Imports System.Security.Cryptography
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Pairs one tile's letter with a flag for whether it has been clicked.
    ''' </summary>
    Public Structure plocica_za_igru
        Dim slovna_oznaka As Char
        Dim kliknuta As Boolean
    End Structure

    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' Every asset gets the same two-step check, existence first and then the hash. A hash
        ' mismatch goes to Hak_slika for the two image files and to Hak_glazba for every sound and
        ' MIDI file, while any missing file goes to Hak_nema.
        If Not My.Computer.FileSystem.FileExists("slova.jpg") Then
            MsgBox("Nedostaje datoteka:  slova.jpg")
            Hak_nema()
        End If

        ' ime_fajla must be assigned before GetMD5Hash, and pronadjen_hash compared only after it,
        ' because the file name goes in and the result comes back through these shared fields.
        ime_fajla = "slova.jpg"
        GetMD5Hash()
        If pronadjen_hash <> "208-69-184-28-66-178-152-231-37-51-189-148-194-61-233-10" Then
            Hak_slika()
        End If

        If Not My.Computer.FileSystem.FileExists("vatromet.gif") Then
            MsgBox("Nedostaje datoteka:  vatromet.gif")
            Hak_nema()
        End If

        ime_fajla = "vatromet.gif"
        GetMD5Hash()
        If pronadjen_hash <> "129-226-85-224-206-236-169-128-132-120-118-98-196-247-129-76" Then
            Hak_slika()
        End If

        If Not My.Computer.FileSystem.FileExists("mid_da.mid") Then
            MsgBox("Nedostaje datoteka:  mid_da.mid")
            Hak_nema()
        End If

        ime_fajla = "mid_da.mid"
        GetMD5Hash()
        If pronadjen_hash <> "92-57-217-26-230-41-249-148-141-41-114-254-158-229-246-74" Then
            Hak_glazba()
        End If

        If Not My.Computer.FileSystem.FileExists("mid_ne.mid") Then
            MsgBox("Nedostaje datoteka:  mid_ne.mid")
            Hak_nema()
        End If

        ime_fajla = "mid_ne.mid"
        GetMD5Hash()
        If pronadjen_hash <> "201-76-51-145-174-153-99-78-49-88-134-98-246-248-234-192" Then
            Hak_glazba()
        End If

        If Not My.Computer.FileSystem.FileExists("klik.wav") Then
            MsgBox("Nedostaje datoteka:  klik.wav")
            Hak_nema()
        End If

        ime_fajla = "klik.wav"
        GetMD5Hash()
        If pronadjen_hash <> "218-231-41-81-107-29-55-156-124-11-114-110-36-30-138-33" Then
            Hak_glazba()
        End If

        If Not My.Computer.FileSystem.FileExists("firework.wav") Then
            MsgBox("Nedostaje datoteka:  firework.wav")
            Hak_nema()
        End If

        ime_fajla = "firework.wav"
        GetMD5Hash()
        If pronadjen_hash <> "90-138-232-100-197-217-78-245-223-119-150-26-246-169-92-169" Then
            Hak_glazba()
        End If


        ' x_Gaudeamus_igitur.mid is also the name btnOpcijeOriginal_Click writes into cmbMidi, so
        ' the default option depends on this file being present.
        If Not My.Computer.FileSystem.FileExists("x_Gaudeamus_igitur.mid") Then
            MsgBox("Nedostaje datoteka:  x_Gaudeamus_igitur.mid")
            Hak_nema()
        End If

        ime_fajla = "x_Gaudeamus_igitur.mid"
        GetMD5Hash()
        If pronadjen_hash <> "23-115-95-216-135-219-69-173-5-210-177-250-133-38-125-13" Then
            Hak_glazba()
        End If

        If Not My.Computer.FileSystem.FileExists("x_Cielito_Lindo.mid") Then
            MsgBox("Nedostaje datoteka:  x_Cielito_Lindo.mid")
            Hak_nema()
        End If

        ime_fajla = "x_Cielito_Lindo.mid"
        GetMD5Hash()
        If pronadjen_hash <> "85-185-15-109-152-222-29-116-228-20-31-127-237-160-197-157" Then
            Hak_glazba()
        End If

        If Not My.Computer.FileSystem.FileExists("x_Ciri_Biri_Bela_Mare_moja.mid") Then
            MsgBox("Nedostaje datoteka:  x_Ciri_Biri_Bela_Mare_moja.mid")
            Hak_nema()
        End If

        ime_fajla = "x_Ciri_Biri_Bela_Mare_moja.mid"
        GetMD5Hash()
        If pronadjen_hash <> "27-224-246-215-253-9-224-218-202-220-1-149-124-74-77-149" Then
            Hak_glazba()
        End If

        If Not My.Computer.FileSystem.FileExists("x_Green_Sleeves.mid") Then
            MsgBox("Nedostaje datoteka:  x_Green_Sleeves.mid")
            Hak_nema()
        End If

        ime_fajla = "x_Green_Sleeves.mid"
        GetMD5Hash()
        If pronadjen_hash <> "96-37-113-231-118-149-208-149-250-68-217-129-249-80-188-7" Then
            Hak_glazba()
        End If

        If Not My.Computer.FileSystem.FileExists("x_Jabuke_i_tresnje.mid") Then
            MsgBox("Nedostaje datoteka:  x_Jabuke_i_tresnje.mid")
            Hak_nema()
        End If

        ime_fajla = "x_Jabuke_i_tresnje.mid"
        GetMD5Hash()
        If pronadjen_hash <> "44-76-65-139-255-177-212-143-115-138-199-228-137-22-19-141" Then
            Hak_glazba()
        End If

        If Not My.Computer.FileSystem.FileExists("x_La_Espero.mid") Then
            MsgBox("Nedostaje datoteka:  x_La_Espero.mid")
            Hak_nema()
        End If

        ime_fajla = "x_La_Espero.mid"
        GetMD5Hash()
        If pronadjen_hash <> "20-16-96-98-81-206-19-21-105-91-82-245-219-132-219-213" Then
            Hak_glazba()
        End If

        If Not My.Computer.FileSystem.FileExists("x_Mozart_40_simf.mid") Then
            MsgBox("Nedostaje datoteka:  x_Mozart_40_simf.mid")
            Hak_nema()
        End If

        ime_fajla = "x_Mozart_40_simf.mid"
        GetMD5Hash()
        If pronadjen_hash <> "121-192-189-73-234-12-67-41-213-213-208-109-105-127-178-54" Then
            Hak_glazba()
        End If

        ' These four calls run only after every asset check, in this fixed order.
        ' prethodni_obojeni_kvadrat is then zeroed and the intro panel is raised above the other
        ' controls until btnKreni_Click hides it.
        Procitaj_ini()
        puni_combo()
        Popuni_abecedu()
        citaj_vokabular()

        prethodni_obojeni_kvadrat = 0
        pnlUvod.Visible = True
        pnlUvod.BringToFront()

    End Sub

    Private Sub btnKreni_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnKreni.Click
        pnlUvod.Visible = False
    End Sub

    ''' <summary>
    ''' Exchange sort on viewBig by text: each item is compared with every later one and swapped
    ''' when it sorts after it. With a count of 3, item 0 is compared with 1 and 2, then item 1 with
    ''' 2. A count of 0 or 1 skips the loops, and a count above viewBig.Items.Count would index past
    ''' the list.
    ''' </summary>
    Public Sub sortViewBig()
        ' Only the value "preostale" selects the second branch, which bounds the sort by
        ' preostalih_rjesenja; any other value sorts koliko_nasao items.
        If koga_sortirati = "pronadjene" OrElse koga_sortirati <> "preostale" Then
            For poms1 = 0 To koliko_nasao - 2
                For poms2 = poms1 + 1 To koliko_nasao - 1
                    ' Items are compared with VB string comparison on their ToString form, which
                    ' wraps the item text. Only Text is swapped, so any other per-item data stays
                    ' at its old position.
                    If viewBig.Items(poms1).ToString > viewBig.Items(poms2).ToString Then
                        pomsss = viewBig.Items(poms1).Text
                        viewBig.Items(poms1).Text = viewBig.Items(poms2).Text
                        viewBig.Items(poms2).Text = pomsss
                    End If
                Next
            Next

        Else
            For poms1 = 0 To preostalih_rjesenja - 2
                For poms2 = poms1 + 1 To preostalih_rjesenja - 1
                    If viewBig.Items(poms1).ToString > viewBig.Items(poms2).ToString Then
                        pomsss = viewBig.Items(poms1).Text
                        viewBig.Items(poms1).Text = viewBig.Items(poms2).Text
                        viewBig.Items(poms2).Text = pomsss
                    End If
                Next
            Next
        End If
    End Sub

    Private Sub btnNagradna_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNagradna.Click
        Nagradna_slika()
    End Sub

    Private Sub btnOpcijeZadnje_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOpcijeZadnje.Click
        ' Re-runs Procitaj_ini, the same call the load handler makes, to bring the options back to
        ' what it reads.
        Procitaj_ini()
    End Sub

    Private Sub btnOpcijeOriginal_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOpcijeOriginal.Click
        ' Restores the built-in option set: default melody, minimum of 4 letters, colours, sound
        ' and border checkboxes.
        cmbMidi.Text = "x_Gaudeamus_igitur.mid"
        minimum_slova = 4

        Me.BackColor = Color.FromArgb(255, 215, 0)
        Me.ForeColor = Color.FromArgb(0, 0, 0)
        btnLaznjak.BackColor = Color.FromArgb(0, 0, 0)
        btnLaznjak.FlatAppearance.BorderColor = Color.FromArgb(0, 0, 0)
        lblHint2.BackColor = Color.FromArgb(255, 215, 0)
        lblHint2.ForeColor = Color.FromArgb(0, 0, 0)
        viewBig.ForeColor = Color.FromArgb(0, 0, 0)


        ' btnTrenutni doubles as a colour holder. It is set before each painting call, and its
        ' colour is copied into boja_kvadrata or boja_prozora before obojaj_kvadrate or
        ' Obojaj_prozore, so the set–copy–call order must stay. It ends grey.
        btnTrenutni.BackColor = Color.FromArgb(192, 192, 192)
        Obojaj_dugmice()


        btnTrenutni.BackColor = Color.FromArgb(135, 206, 250)
        boja_kvadrata = btnTrenutni.BackColor
        Me.obojaj_kvadrate()

        btnTrenutni.BackColor = Color.FromArgb(192, 192, 192)
        boja_prozora = btnTrenutni.BackColor
        Me.Obojaj_prozore()


        btnEnlistigu.BackColor = Color.FromArgb(88, 167, 95)
        btnFor.BackColor = Color.FromArgb(217, 56, 38)

        chkKlik.Checked = True
        chkValid.Checked = True
        chkNagradnaMelodija.Checked = True
        chkObrub.Checked = True

        ' Setting chkObrub.Checked raises CheckedChanged only if the value changed, so this
        ' explicit call also applies the borders when the box was already checked.
        Me.sredi_obrube_buttona()
    End Sub

    ''' <summary>
    ''' Gives the nine command buttons a border width of 1 when chkObrub is checked and 0 otherwise,
    ''' using the shared pom1 as the width.
    ''' </summary>
    Public Sub sredi_obrube_buttona()
        pom1 = 0
        If chkObrub.Checked Then
            pom1 = 1
        End If
        btnEnlistigu.FlatAppearance.BorderSize = pom1
        btnFor.FlatAppearance.BorderSize = pom1
        btnEk.FlatAppearance.BorderSize = pom1
        btnRezignu.FlatAppearance.BorderSize = pom1
        btnHelpo.FlatAppearance.BorderSize = pom1
        btnEtaHelpo.FlatAppearance.BorderSize = pom1
        btnAutoro.FlatAppearance.BorderSize = pom1
        btnOpcije.FlatAppearance.BorderSize = pom1
        btnKraj.FlatAppearance.BorderSize = pom1
    End Sub

    Private Sub chkObrub_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkObrub.CheckedChanged
        sredi_obrube_buttona()
    End Sub

    Private Sub btnLaznjak_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnLaznjak.Click

        pom1 = pom1

    End Sub

    ''' <summary>
    ''' A Space KeyDown sets the handled flag, and the following KeyPress clears it.
    ''' </summary>
    Private Sub me_keydown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles MyBase.KeyDown
        If e.KeyCode = Keys.Space Then
            Me.handled = True
        End If
    End Sub

    ''' <summary>
    ''' KeyPress only consumes the flag set by KeyDown. It does not mark the event itself as
    ''' handled.
    ''' </summary>
    Private Sub me_keypress(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.KeyPress
        If Me.handled = True Then
            Me.handled = False

        Else

        End If
    End Sub

End Class
