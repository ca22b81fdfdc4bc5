' Builds the form and disposes its designer components, then declares the form-wide game state: a
' tile grid, letter and selection arrays, two players' word lists, and vocabulary and solution
' buffers.
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "

#End Region

#Region " Windows Form Designer generated code "
    Public Sub New()
        MyBase.New()

        InitializeComponent()

    End Sub 'New

    'Form overrides dispose to clean up the component list.
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            ' The designer's component container can be Nothing, so Dispose is called on it only
            ' when it exists.
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer

#End Region

    ''' <summary>
    ''' VB upper bounds are inclusive, so this gives 17 slots and a 5 by 5 tile grid.
    ''' </summary>
    Dim prethodni_kvadrat(16) As Integer, iduci As Integer, kocka(4, 4) As plocica_za_igru
    Dim slovo(68) As Char, ukljuceno(16) As Boolean
    ''' <summary>
    ''' igrac1 and igrac2 have no bounds, so they stay Nothing until an array is assigned.
    ''' </summary>
    Dim igrac1() As String, igrac2() As String, vokabul(8000) As String, rjesenje(8000) As String, rjesenje_pomocni(8000) As String
    Dim abeceda As String, brnext As Integer, helpo_uzo As Boolean = False, strHashData As String = ""
    Dim pronadjeno_ob, pronadjeno_kv As Integer, igra_traje As Boolean = False
    Dim naj_kv_dosad As String, naj_kv_br As Integer
    Dim helpstring As String = "", handled As Boolean = False
End Class
