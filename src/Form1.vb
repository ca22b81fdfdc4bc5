' Holds the declarations for the main Windows Forms window, which is one part of a partial class:
' sound flag constants, an mciSendString import from winmm.dll, a large set of private working
' fields, and WithEvents references to the form's controls. No methods are declared here. Every
' field is form-level, so its value persists between event handler calls, and any handler can read
' what another handler left behind. Because of that shared state, the order in which handlers run
' decides what each of them sees.
Imports System.Runtime.InteropServices
Imports Microsoft.Win32
Imports System.IO
Imports System.Security.Cryptography


Partial Public Class Form1
    Inherits System.Windows.Forms.Form


    'IMAM MELODIJU PRI KLIKU
    Const SND_SYNC = 0
    ''' <summary>
    ''' These are bit flags in the PlaySound style, so they combine with Or. For example, SND_ASYNC
    ''' Or SND_LOOP gives 1 Or 8 = 9, which plays the sound in the background and repeats it. With
    ''' no As clause, each constant takes its type, Integer, from its literal.
    ''' </summary>
    Const SND_ASYNC = 1
    Const SND_LOOP = 8
    Const SND_NOSTOP = 16

    ''' <summary>
    ''' The alias binds the ANSI entry point, and Declare marshals strings as ANSI by default. Any
    ''' reply text comes back in lpstrReturnString, up to uReturnLength characters, so a caller that
    ''' wants a reply must pass a string at least that long. Per the MCI API, a zero result means
    ''' success and any other value is an MCI error code.
    ''' </summary>
    Public Declare Function mciSendString Lib "winmm.dll" Alias "mciSendStringA" (ByVal lpstrCommand As String, ByVal lpstrReturnString As String, ByVal _
    uReturnLength As Integer, ByVal hwndCallback As IntPtr) As Integer


    ''' <summary>
    ''' In VB.NET every name in this list before As Integer is an Integer, and each one starts at 0.
    ''' Since these are shared fields rather than locals, a loop counter such as i or j can be
    ''' changed by any method that runs in between.
    ''' </summary>
    Private i, j, k, iii, pom1, pom2, pom3, pom4, tekuci_kvadrat, prethodni_obojeni_kvadrat, ima, rklik, sklik, prethodni_klik As Integer
    Private redak, stupac, posto, koliko_rijeci, koliko_rjesenja, koliko_nasao, trenutna_dubina As Integer
    ''' <summary>
    ''' String fields start as Nothing rather than as a string, so code must not call members on
    ''' them before they are assigned.
    ''' </summary>
    Private trenutno_rjesenje, pomstring As String
    ''' <summary>
    ''' Every flag in this list starts as False until some handler sets it.
    ''' </summary>
    Private ima_u_rjecniku, ispravna_rijec, ima_petica, ima_sedmica, jos_nema, ima_trica As Boolean
    ''' <summary>
    ''' Long is 64-bit here, so unlike the Integer fields it can hold values beyond about 2.1
    ''' billion.
    ''' </summary>
    Private var As Long
    Private num1, minimum_slova, neotkrivenih As Integer
    ''' <summary>
    ''' The reader and writer are fields so that a file opened in one method stays reachable from
    ''' another. Whoever opens one must close it before the same file is opened again, because an
    ''' open stream keeps its handle on the file.
    ''' </summary>
    Private oRead As System.IO.StreamReader
    Private oWrite As System.IO.StreamWriter
    Private tekstina, ime_midi, linija, ime_fajla As String
    ''' <summary>
    ''' Color is a structure, so each of these starts as Color.Empty and is copied on assignment,
    ''' not shared by reference.
    ''' </summary>
    Private boja_kvadrata, boja_prozora, boja_prethodnog, old_boja_teksta As Color

    ''' <summary>
    ''' An MD5 digest is always 16 bytes, which is the length HashValue holds after a hash is
    ''' computed. fs would then be the stream it reads from, and pronadjen_hash a text form of the
    ''' digest.
    ''' </summary>
    Private md5 As System.Security.Cryptography.MD5CryptoServiceProvider
    Private fs As IO.FileStream
    Private HashValue() As Byte
    Private pronadjen_hash, pomsss As String
    Private poms1, poms2 As Integer
    ''' <summary>
    ''' This is another Integer that starts at 0, like the counters declared above.
    ''' </summary>
    Private preostalih_rjesenja As Integer
    Private koga_sortirati As String
    Private GifImage As GifImage
    Private filePath As String
    Private bigstring As String
    Private lokstring As String
    ''' <summary>
    ''' All three names are Integer and start at 0.
    ''' </summary>
    Private integ, integ1, integ2 As Integer

    ''' <summary>
    ''' Assigning a new control to a WithEvents field moves every Handles-clause handler from the
    ''' old instance to the new one. Setting the field to Nothing detaches those handlers.
    ''' </summary>
    Friend WithEvents lblHint2 As System.Windows.Forms.Label
    Friend WithEvents viewPomocni As System.Windows.Forms.ListView
    Friend WithEvents btnBojaFalsa As System.Windows.Forms.Button
    Friend WithEvents btnBojaKompleta As System.Windows.Forms.Button
    Friend WithEvents lblNagrada As System.Windows.Forms.Label
    Friend WithEvents btnKreni As System.Windows.Forms.Button
    Friend WithEvents pnlUvod As System.Windows.Forms.Panel
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents btnNagradna As System.Windows.Forms.Button
    ''' <summary>
    ''' A Windows Forms Timer raises Tick on the UI thread. Its handler therefore runs between the
    ''' other event handlers, never at the same time, and can use the shared fields without locking.
    ''' </summary>
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents chkKlik As System.Windows.Forms.CheckBox
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents chkNagradnaMelodija As System.Windows.Forms.CheckBox
    Friend WithEvents chkValid As System.Windows.Forms.CheckBox
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents btnOpcijeOriginal As System.Windows.Forms.Button
    Friend WithEvents btnOpcijeZadnje As System.Windows.Forms.Button
    Friend WithEvents pnlRegula2 As System.Windows.Forms.Panel
    Friend WithEvents btnValidNe2 As System.Windows.Forms.Button
    Friend WithEvents btnValidOK2 As System.Windows.Forms.Button
    Friend WithEvents lblIsValid2 As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Button28 As System.Windows.Forms.Button
    Friend WithEvents Button27 As System.Windows.Forms.Button
    Friend WithEvents Button26 As System.Windows.Forms.Button
    Friend WithEvents Button25 As System.Windows.Forms.Button
    Friend WithEvents Button29 As System.Windows.Forms.Button
    Friend WithEvents Button30 As System.Windows.Forms.Button
    Friend WithEvents Button31 As System.Windows.Forms.Button
    Friend WithEvents Button32 As System.Windows.Forms.Button
    Friend WithEvents Button33 As System.Windows.Forms.Button
    Friend WithEvents Button34 As System.Windows.Forms.Button
    Friend WithEvents Button35 As System.Windows.Forms.Button
    Friend WithEvents Button36 As System.Windows.Forms.Button
    Friend WithEvents Button37 As System.Windows.Forms.Button
    Friend WithEvents Button38 As System.Windows.Forms.Button
    Friend WithEvents Button39 As System.Windows.Forms.Button
    Friend WithEvents Button40 As System.Windows.Forms.Button
    Friend WithEvents Button41 As System.Windows.Forms.Button
    Friend WithEvents Button42 As System.Windows.Forms.Button
    Friend WithEvents chkObrub As System.Windows.Forms.CheckBox
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents btnLaznjak As System.Windows.Forms.Button
    Friend WithEvents btnEtaHelpo As System.Windows.Forms.Button

    ''' <summary>
    ''' Designer-generated code uses this container to track non-visual components, such as Timer1,
    ''' for disposal along with the form.
    ''' </summary>
    Private components As System.ComponentModel.IContainer
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    ''' <summary>
    ''' The sixteen kocka buttons are separate fields, not an array. Code that walks them in
    ''' sequence needs its own mapping from a number to each field.
    ''' </summary>
    Friend WithEvents kocka16 As System.Windows.Forms.Button
    Friend WithEvents kocka15 As System.Windows.Forms.Button
    Friend WithEvents kocka14 As System.Windows.Forms.Button
    Friend WithEvents kocka13 As System.Windows.Forms.Button
    Friend WithEvents kocka12 As System.Windows.Forms.Button
    Friend WithEvents kocka11 As System.Windows.Forms.Button
    Friend WithEvents kocka10 As System.Windows.Forms.Button
    Friend WithEvents kocka9 As System.Windows.Forms.Button
    Friend WithEvents kocka8 As System.Windows.Forms.Button
    Friend WithEvents kocka7 As System.Windows.Forms.Button
    Friend WithEvents kocka6 As System.Windows.Forms.Button
    Friend WithEvents kocka5 As System.Windows.Forms.Button
    Friend WithEvents kocka4 As System.Windows.Forms.Button
    Friend WithEvents kocka3 As System.Windows.Forms.Button
    Friend WithEvents kocka2 As System.Windows.Forms.Button
    Friend WithEvents kocka1 As System.Windows.Forms.Button
    Friend WithEvents btnEk As System.Windows.Forms.Button
    ''' <summary>
    ''' Like viewPomocni, this ListView is referenced through WithEvents, so handlers declared with
    ''' Handles viewBig stay bound to whatever instance the field currently holds.
    ''' </summary>
    Friend WithEvents viewBig As System.Windows.Forms.ListView
    Friend WithEvents lblKoliko As System.Windows.Forms.Label
    Friend WithEvents btnFor As System.Windows.Forms.Button
    Friend WithEvents pnlRegula As System.Windows.Forms.Panel
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents lblIsValid As System.Windows.Forms.Label
    Friend WithEvents btnValidOK As System.Windows.Forms.Button
    Friend WithEvents btnValidNE As System.Windows.Forms.Button
    Friend WithEvents lblVorto As System.Windows.Forms.Label
    Friend WithEvents pboxZam As System.Windows.Forms.PictureBox
    Friend WithEvents groupSlova As System.Windows.Forms.GroupBox
    Friend WithEvents btnEnlistigu As System.Windows.Forms.Button
    Friend WithEvents btnHelpo As System.Windows.Forms.Button
    Friend WithEvents btnOpcije As System.Windows.Forms.Button
    Friend WithEvents pnlOpcije As System.Windows.Forms.Panel
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents Button5 As System.Windows.Forms.Button
    Friend WithEvents Button6 As System.Windows.Forms.Button
    Friend WithEvents Button7 As System.Windows.Forms.Button
    Friend WithEvents Button8 As System.Windows.Forms.Button
    Friend WithEvents Button9 As System.Windows.Forms.Button
    Friend WithEvents Button10 As System.Windows.Forms.Button
    Friend WithEvents Button11 As System.Windows.Forms.Button
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents btnTrenutni As System.Windows.Forms.Button
    Friend WithEvents btnOpcijeKraj As System.Windows.Forms.Button
    Friend WithEvents btnBojaTeksta As System.Windows.Forms.Button
    Friend WithEvents btnBojaPodloge As System.Windows.Forms.Button
    Friend WithEvents btnBojaDugmica As System.Windows.Forms.Button
    Friend WithEvents BtnBojaKvadrata As System.Windows.Forms.Button
    Friend WithEvents Button13 As System.Windows.Forms.Button
    Friend WithEvents Button12 As System.Windows.Forms.Button
    Friend WithEvents btnBojaPro As System.Windows.Forms.Button
    Friend WithEvents btnKraj As System.Windows.Forms.Button
    Friend WithEvents btnRezignu As System.Windows.Forms.Button
    Friend WithEvents btnAutoro As System.Windows.Forms.Button
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents btnOpcijeSnimi As System.Windows.Forms.Button
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Button14 As System.Windows.Forms.Button
    Friend WithEvents Button15 As System.Windows.Forms.Button
    Friend WithEvents Button16 As System.Windows.Forms.Button
    Friend WithEvents Button17 As System.Windows.Forms.Button
    Friend WithEvents Button18 As System.Windows.Forms.Button
    Friend WithEvents Button19 As System.Windows.Forms.Button
    Friend WithEvents Button20 As System.Windows.Forms.Button
    Friend WithEvents Button21 As System.Windows.Forms.Button
    Friend WithEvents Button22 As System.Windows.Forms.Button
    Friend WithEvents Button23 As System.Windows.Forms.Button
    Friend WithEvents Button24 As System.Windows.Forms.Button
    Friend WithEvents Label6 As System.Windows.Forms.Label
    ''' <summary>
    ''' A TextBox yields text only, so any numeric use of its contents needs a parse that can handle
    ''' empty or non-numeric input.
    ''' </summary>
    Friend WithEvents txtMinimumo As System.Windows.Forms.TextBox
    ''' <summary>
    ''' The combo box holds its items as objects. Any string taken from its selection needs a check
    ''' for no selection, since SelectedItem is Nothing in that case.
    ''' </summary>
    Friend WithEvents cmbMidi As System.Windows.Forms.ComboBox


End Class
