Imports islemler
Public Class Form1

    Private Sub btnTopla_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnTopla.Click

        Dim islem As New islemler.islem(Convert.ToDouble(txta.Text), Convert.ToDouble(txtb.Text))

        islem.Topla()
        txtSonuc.Text = islem.Sonuc.ToString

    End Sub

    Private Sub btnCikar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCikar.Click

        Dim islem As New islemler.islem

        islem.A = Convert.ToDouble(txta.Text)
        islem.B = Convert.ToDouble(txtb.Text)
        islem.Cikar()
        txtSonuc.Text = islem.Sonuc.ToString

    End Sub

    Private Sub btnCarp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCarp.Click

        Dim islem As New islemler.islem

        islem.A = Convert.ToDouble(txta.Text)
        islem.B = Convert.ToDouble(txtb.Text)
        islem.Carp()
        txtSonuc.Text = islem.Sonuc.ToString

    End Sub

    Private Sub btnBol_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBol.Click

        ' Only the exact text "0" is refused here. The test compares strings before any parsing,
        ' so the message appears without the first box being read.
        If txtb.Text <> "0" Then
            Dim islem As New islemler.islem

            islem.A = Convert.ToDouble(txta.Text)
            islem.B = Convert.ToDouble(txtb.Text)
            islem.Bol()
            txtSonuc.Text = islem.Sonuc.ToString
        Else
            MessageBox.Show("Lütfen 0 dan farklı bir sayı giriniz.", "Hata")
        End If
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        txta.Text = ""
        txtb.Text = ""
        txtSonuc.Text = ""
    End Sub
End Class
