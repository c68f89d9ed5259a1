Namespace Global.islemler
    ''' <summary>
    ''' Holds two operands and the last result; each operation overwrites Sonuc from the current A
    ''' and B, so set both before calling one.
    ''' </summary>
    Public Class islem
        Public A As Double
        Public B As Double
        Public Sonuc As Double

        Public Sub New()
        End Sub

        Public Sub New(ByVal a As Double, ByVal b As Double)
            Me.A = a
            Me.B = b
        End Sub

        Public Sub Topla()
            Sonuc = A + B
        End Sub

        Public Sub Cikar()
            Sonuc = A - B
        End Sub

        Public Sub Carp()
            Sonuc = A * B
        End Sub

        Public Sub Bol()
            ' This is Double division, so a zero B gives infinity or NaN in Sonuc rather than an
            ' exception.
            Sonuc = A / B
        End Sub
    End Class
End Namespace
