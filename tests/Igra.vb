Imports System.IO
Imports System.Reflection

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Builds Form1 as the program does, without showing it, in a fresh copy of the game's folder,
''' then runs what Form1_Load runs after its media check. The form is driven through the events
''' of its own controls.
''' </summary>
Module Igra
    Private Const Skriveno As BindingFlags = BindingFlags.NonPublic Or BindingFlags.Instance

    Function NovaForma(Optional ByVal rjecnik As String = Nothing, Optional ByVal ini As String = Nothing) As Form1
        Dim mapa As String = Path.Combine(Path.GetTempPath(), "rentevio-" & Guid.NewGuid().ToString("N"))
        Directory.CreateDirectory(mapa)
        For Each ime As String In {"rentevio.ini", "RJECNIK.txt", "slova.jpg", "vatromet.gif", "klik.wav", "firework.wav"}
            File.Copy(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, ime), Path.Combine(mapa, ime))
        Next
        If rjecnik IsNot Nothing Then File.WriteAllText(Path.Combine(mapa, "RJECNIK.txt"), rjecnik)
        If ini IsNot Nothing Then File.WriteAllText(Path.Combine(mapa, "rentevio.ini"), ini)
        Directory.SetCurrentDirectory(mapa)

        Dim f As New Form1()
        f.Procitaj_ini()
        f.puni_combo()
        f.Popuni_abecedu()
        f.citaj_vokabular()
        f.pnlUvod.Visible = True
        f.pnlUvod.BringToFront()
        Return f
    End Function

    ''' <summary>Raises the control's (or the timer's) own event, the way the program joins its handlers.</summary>
    Sub Podigni(ByVal izvor As Object, ByVal dogadjaj As String, ByVal e As EventArgs)
        izvor.GetType().GetMethod("On" & dogadjaj, Skriveno).Invoke(izvor, {e})
    End Sub

    Sub Klik(ByVal c As Control)
        Podigni(c, "Click", EventArgs.Empty)
    End Sub

    Sub Tipkaj(ByVal f As Form, ByVal tekst As String)
        For Each znak As Char In tekst
            Podigni(f, "KeyPress", New KeyPressEventArgs(znak))
        Next
    End Sub

    ''' <summary>The control's own Visible switch; the form is never shown, so Visible itself reads False.</summary>
    Function Vidljiv(ByVal c As Control) As Boolean
        Return CBool(GetType(Control).GetField("is_visible", Skriveno).GetValue(c))
    End Function

    Function Polje(ByVal f As Form1, ByVal ime As String) As Object
        Return GetType(Form1).GetField(ime, Skriveno).GetValue(f)
    End Function

    Sub Postavi(ByVal f As Form1, ByVal ime As String, ByVal vrijednost As Object)
        GetType(Form1).GetField(ime, Skriveno).SetValue(f, vrijednost)
    End Sub

    ''' <summary>The file of the last sound the game played since the last call, or Nothing.</summary>
    Function Zvuk() As String
        Dim audio As Microsoft.VisualBasic.Devices.Audio = Global.RENTEVIO.My.MyProject.Computer.Audio
        Dim svirac As FieldInfo = audio.GetType().GetField("m_Player", Skriveno)
        Dim zadnji As Media.SoundPlayer = CType(svirac.GetValue(audio), Media.SoundPlayer)
        svirac.SetValue(audio, Nothing)
        Return zadnji?.SoundLocation
    End Function

    Function Kocka(ByVal f As Form1, ByVal broj As Integer) As Button
        Return CType(f.groupSlova.Controls("kocka" & broj), Button)
    End Function

    ''' <summary>The solutions the game found for the dealt grid.</summary>
    Function Rjesenja(ByVal f As Form1) As String()
        Dim sva As String() = CType(Polje(f, "rjesenje"), String())
        Return sva.Skip(1).Take(CInt(Polje(f, "koliko_rjesenja"))).ToArray()
    End Function

    Sub Upisi(ByVal f As Form1, ByVal rijec As String)
        f.lblVorto.Text = rijec
        Klik(f.btnEnlistigu)
    End Sub

    ''' <summary>
    ''' Runs akcija and answers every message box it shows with OK, returning their texts in order.
    ''' </summary>
    Function Poruke(ByVal akcija As Action) As List(Of String)
        Dim tekstovi As New List(Of String)
        Using sat As New Timer With {.Interval = 20}
            AddHandler sat.Tick,
                Sub()
                    For Each prozor As Form In Application.OpenForms.Cast(Of Form).ToList()
                        If prozor.GetType().Name = "MessageBoxForm" Then
                            tekstovi.Add(CStr(prozor.GetType().GetField("msgbox_text", Skriveno).GetValue(prozor)))
                            prozor.Close()
                        End If
                    Next
                End Sub
            sat.Start()
            akcija()
        End Using
        Return tekstovi
    End Function
End Module
