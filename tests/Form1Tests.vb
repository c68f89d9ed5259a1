<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

Public Class Form1Tests

    ' Runs the given action from a WinForms Timer, inside whatever message loop comes next.
    Private Shared Sub Sonra(ByVal islem As Action)
        ' The 300 ms delay lets the next blocking call, such as a message box or a message loop,
        ' start before the action runs; stopping first makes the action run only once.
        Dim zamanlayici As New Timer With {.Interval = 300}
        AddHandler zamanlayici.Tick, Sub()
                                         zamanlayici.Stop()
                                         islem()
                                     End Sub
        zamanlayici.Start()
    End Sub

    ''' <summary>
    ''' The form is returned still shown, so the caller must dispose it.
    ''' </summary>
    Private Shared Function Tikla(ByVal a As String, ByVal b As String, ByVal dugme As String) As Form1
        Dim form As New Form1()
        form.Show()
        form.Controls("txta").Text = a
        form.Controls("txtb").Text = b
        CType(form.Controls(dugme), Button).PerformClick()
        Return form
    End Function

    Private Shared Function Sonuc(ByVal a As String, ByVal b As String, ByVal dugme As String) As String
        ' Using disposes the form after the result text has been read.
        Using form As Form1 = Tikla(a, b, dugme)
            Return form.Controls("txtSonuc").Text
        End Using
    End Function

    <Fact>
    Public Sub EntryPointOpensForm1AsMainForm()
        Dim acilan As Form = Nothing
        Sonra(Sub()
                  acilan = Application.OpenForms.Cast(Of Form).FirstOrDefault()
                  If acilan IsNot Nothing Then acilan.Close()
              End Sub)
        ' The timer queued above closes the first open form, which lets this call return; acilan
        ' records which form type that was.
        GetType(Form1).Assembly.EntryPoint.Invoke(Nothing, New Object() {New String() {}})
        Assert.IsType(Of Form1)(acilan)
    End Sub

    <Fact>
    Public Sub ToplaAddsTheBoxes()
        Assert.Equal("15", Sonuc("12", "3", "btnTopla"))
    End Sub

    <Fact>
    Public Sub CikarSubtractsTheSecondFromTheFirst()
        Assert.Equal("13", Sonuc("20", "7", "btnCikar"))
    End Sub

    <Fact>
    Public Sub CarpMultipliesTheBoxes()
        Assert.Equal("42", Sonuc("6", "7", "btnCarp"))
    End Sub

    <Fact>
    Public Sub BolDividesTheFirstByTheSecond()
        Assert.Equal("4", Sonuc("12", "3", "btnBol"))
    End Sub

    ''' <summary>
    ''' The cases cover a zero divisor, non-numeric text and an empty box, on different buttons.
    ''' </summary>
    <Theory>
    <InlineData("12", "0", "btnBol")>
    <InlineData("abc", "3", "btnTopla")>
    <InlineData("20", "", "btnCikar")>
    <InlineData("", "7", "btnCarp")>
    <InlineData("12", "x", "btnBol")>
    Public Sub RefusedInputShowsHataAndKeepsTheResult(ByVal a As String, ByVal b As String, ByVal dugme As String)
        ' baslik stays Nothing unless the timer finds an open form other than Form1 and reads its
        ' caption.
        Dim baslik As String = Nothing
        Sonra(Sub()
                  Dim kutu = Application.OpenForms.Cast(Of Form).FirstOrDefault(Function(f) TypeOf f IsNot Form1)
                  If kutu IsNot Nothing Then
                      baslik = kutu.Text
                      kutu.Close()
                  End If
              End Sub)
        Using form As New Form1()
            form.Show()
            ' Seeding the result box with "5" lets the last assert show that a refused click left
            ' it unchanged.
            form.Controls("txtSonuc").Text = "5"
            form.Controls("txta").Text = a
            form.Controls("txtb").Text = b
            CType(form.Controls(dugme), Button).PerformClick()
            ' This runs after PerformClick returns, by which time the timer must have closed the
            ' box for baslik to be set.
            Assert.Equal("Hata", baslik)
            Assert.Equal("5", form.Controls("txtSonuc").Text)
        End Using
    End Sub

    <Fact>
    Public Sub TemizleEmptiesAllThreeBoxes()
        ' Clicking Topla first fills the result box, so clearing is checked against three
        ' non-empty boxes.
        Using form As Form1 = Tikla("12", "3", "btnTopla")
            CType(form.Controls("btnTemizle"), Button).PerformClick()
            Assert.Equal("", form.Controls("txta").Text)
            Assert.Equal("", form.Controls("txtb").Text)
            Assert.Equal("", form.Controls("txtSonuc").Text)
        End Using
    End Sub
End Class
