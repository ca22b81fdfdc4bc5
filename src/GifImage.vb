Imports System.Drawing.Imaging

''' <summary>
''' Plays a GIF frame by frame. Each GetNextFrame returns the next frame, starting over after the
''' last one, or running back and forth when ReverseAtEnd is True.
''' </summary>
Public Class GifImage
    Private slika As Image
    Private dimenzija As FrameDimension
    Private broj_okvira As Integer
    Private tekuci_okvir As Integer = -1
    Private korak As Integer = 1

    Public ReverseAtEnd As Boolean

    Public Sub New(ByVal path As String)
        slika = Image.FromFile(path)
        dimenzija = New FrameDimension(slika.FrameDimensionsList(0))
        broj_okvira = slika.GetFrameCount(dimenzija)
    End Sub

    Public Function GetNextFrame() As Image
        tekuci_okvir += korak
        If tekuci_okvir < 0 Or tekuci_okvir >= broj_okvira Then
            If ReverseAtEnd And broj_okvira > 1 Then
                korak = -korak
                tekuci_okvir += 2 * korak
            Else
                korak = 1
                tekuci_okvir = 0
            End If
        End If
        slika.SelectActiveFrame(dimenzija, tekuci_okvir)
        Return New Bitmap(slika)
    End Function
End Class
