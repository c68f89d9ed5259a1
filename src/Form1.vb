Imports islemler
''' <summary>
''' Reads two numbers from txta and txtb, checks them with SayilarGecerli, and hands them to a new
''' islemler.islem. Each button calls one operation on that object and shows its Sonuc in txtSonuc.
''' Every click builds a fresh islem, so nothing carries over between clicks.
''' </summary>
Public Class Form1

    Private Sub btnTopla_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnTopla.Click

        If Not SayilarGecerli() Then Exit Sub
        ' Addition passes both values through the constructor, while the other buttons set A and
        ' B; either way the operation must run before Sonuc is read.
        Dim islem As New islemler.islem(Convert.ToDouble(txta.Text), Convert.ToDouble(txtb.Text))

        islem.Topla()
        txtSonuc.Text = islem.Sonuc.ToString

    End Sub

    Private Sub btnCikar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCikar.Click

        If Not SayilarGecerli() Then Exit Sub
        Dim islem As New islemler.islem

        islem.A = Convert.ToDouble(txta.Text)
        islem.B = Convert.ToDouble(txtb.Text)
        islem.Cikar()
        txtSonuc.Text = islem.Sonuc.ToString

    End Sub

    Private Sub btnCarp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCarp.Click

        If Not SayilarGecerli() Then Exit Sub
        Dim islem As New islemler.islem

        islem.A = Convert.ToDouble(txta.Text)
        islem.B = Convert.ToDouble(txtb.Text)
        islem.Carp()
        txtSonuc.Text = islem.Sonuc.ToString

    End Sub

    Private Sub btnBol_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBol.Click

        If Not SayilarGecerli() Then Exit Sub
        ' A second number that reads as zero, however it is written, is refused before dividing.
        If Convert.ToDouble(txtb.Text) <> 0 Then
            Dim islem As New islemler.islem

            islem.A = Convert.ToDouble(txta.Text)
            islem.B = Convert.ToDouble(txtb.Text)
            islem.Bol()
            txtSonuc.Text = islem.Sonuc.ToString
        Else
            MessageBox.Show("Lütfen 0 dan farklı bir sayı giriniz.", "Hata")
        End If
    End Sub

    Private Function SayilarGecerli() As Boolean
        Dim sayi As Double
        ' Both boxes parse into one throwaway variable, since only success matters. AndAlso skips
        ' txtb once txta fails, so one message covers either box.
        If Double.TryParse(txta.Text, sayi) AndAlso Double.TryParse(txtb.Text, sayi) Then Return True
        MessageBox.Show("Lütfen geçerli bir sayı giriniz.", "Hata")
        Return False
    End Function

    Private Sub btnTemizle_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnTemizle.Click
        txta.Text = ""
        txtb.Text = ""
        txtSonuc.Text = ""
    End Sub
End Class
