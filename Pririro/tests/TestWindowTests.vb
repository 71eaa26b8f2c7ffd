''' <summary>
''' Opens the test window through the main window's TestButton and presses its buttons. It then
''' checks what the printer printed to tape.txt, what it stored in state.txt and the dialogs it
''' raised. SetState prepares the printer before the window opens, and buttons that are normally
''' hidden are made visible before being clicked. Tape grows through a test, so it is deleted where
''' an assertion must see only the next output.
''' </summary>
Public Class TestWindowTests
    Inherits PrinterTest

    <Fact>
    Sub ReceiptWithoutIva_PrintsHeaderAndIsCancelled()
        SetState("cliche1", "MI TIENDA")
        SetState("rif", "J-123456789")
        OpenTests().Button1.PerformClick()
        Assert.Contains("MI TIENDA", Tape)
        Assert.Contains("RIF: J-123456789", Tape)
        Assert.Contains("Cliente PruebA", Tape)
        Assert.Contains("(II)", Tape)
        Assert.Contains("FACTURA 000001 ANULADA", Tape)
        Assert.Empty(Dialogs)
    End Sub

    <Fact>
    Sub ReceiptWithIva_TakesTheMainWindowsRate()
        SetState("tasas", "16,00;")
        Dim t = OpenTests()
        ' The receipt takes its rate from the main window through form1. With 12,00, which is not
        ' programmed, the printer reports the rate, and the receipt is still cancelled as number
        ' 000002.
        form1.tasa1.Text = "16,00"
        t.Button2.PerformClick()
        Assert.Contains("(16,00)", Tape)
        Assert.Empty(Dialogs)
        form1.tasa1.Text = "12,00"
        t.Button2.PerformClick()
        Assert.Contains("Tasa no programada", Dialogs.Single())
        Assert.Contains("FACTURA 000002 ANULADA", Tape)
    End Sub

    <Fact>
    Sub ReportX_PrintsTheDay()
        OpenTests().Button3.PerformClick()
        Assert.Contains("LECTURA X", Tape)
    End Sub

    <Fact>
    Sub ReportZ_OnlyAfterYes()
        Dim t = OpenTests()
        ' "No" to the confirmation must leave the tape without a Z report.
        Answer("No")
        t.Button4.PerformClick()
        Assert.DoesNotContain("REDUCCION Z", Tape)
        Answer("Yes")
        t.Button4.PerformClick()
        Assert.Contains("REDUCCION Z 0001", Tape)
        ' The stored Z record begins with the day it was made, in ddMMyy form.
        Assert.StartsWith(Format(Now, "ddMMyy"), Value("z0001"))
    End Sub

    <Fact>
    Sub CancelReceipt_NoneOpen_GivesThePrintersMessage()
        OpenTests().Button8.PerformClick()
        Assert.Contains("Anulación no permitida", Dialogs.Single())
    End Sub

    <Fact>
    Sub FiscalMemoryReading_ByDateOrNumber()
        ' "z" counts the Z records, and each record begins with its date as ddMMyy, the form that
        ' the Z report test stores.
        SetState("z", "2")
        SetState("z0001", "010126;1;0;1000;0")
        SetState("z0002", "150226;2;1;500;100")
        Dim t = OpenTests()
        t.Button6.PerformClick()
        Assert.Contains("Z 0001", Tape)
        Assert.DoesNotContain("Z 0002", Tape)
        t.inicio.Text = "2026-02-01"
        t.fin.Text = "2026-02-28"
        t.Button6.PerformClick()
        Assert.Contains("Z 0002", Tape)
        ' Dates without leading zeros are accepted, so no dialog is raised.
        t.inicio.Text = "2026-2-1"
        t.fin.Text = "2026-10-1"
        t.Button6.PerformClick()
        Assert.Empty(Dialogs)
        t.inicio.Text = "x"
        t.fin.Text = "y"
        t.Button6.PerformClick()
        Assert.Equal("Los parámetros deben ser fechas válidas...", Dialogs.Last)
        ' RadioButton2 switches to ranges by record number. An end before the start is refused by
        ' the window, while an end past the last record still prints what exists. An end of 20000
        ' is refused by the printer.
        t.RadioButton2.PerformClick()
        t.inicio.Text = "2"
        t.fin.Text = "1"
        t.Button6.PerformClick()
        Assert.Equal("El final debe ser mayor al inicio...", Dialogs.Last)
        t.inicio.Text = "a"
        t.fin.Text = "b"
        t.Button6.PerformClick()
        Assert.Equal("Los parámetros deben ser valores numéricos válidos...", Dialogs.Last)
        File.Delete(Path.Combine(Folder, "tape.txt"))
        t.inicio.Text = "2"
        t.fin.Text = "2"
        t.Button6.PerformClick()
        Assert.Contains("Z 0002", Tape)
        Assert.DoesNotContain("Z 0001", Tape)
        File.Delete(Path.Combine(Folder, "tape.txt"))
        t.inicio.Text = "2"
        t.fin.Text = "10"
        t.Button6.PerformClick()
        Assert.Contains("Z 0002", Tape)
        t.fin.Text = "20000"
        t.Button6.PerformClick()
        Assert.Contains("no reconoció", Dialogs.Last)
    End Sub

    <Fact>
    Sub PrinterDate_ShowsClockAndLastMovement()
        Dim t = OpenTests()
        t.Button13.PerformClick()
        ' Before any receipt, the last movement shows as 000000. After one, both dates are
        ' today's.
        Assert.Contains("000000", Dialogs.Last)
        t.Button1.PerformClick()
        t.Button13.PerformClick()
        Assert.Contains("es: " & Format(Now, "ddMMyy") & " ", Dialogs.Last)
        Assert.EndsWith(Format(Now, "ddMMyy"), Dialogs.Last)
    End Sub

    <Fact>
    Sub HiddenCmos_ClearsRatesAfterYes()
        SetState("tasas", "16,00;")
        Dim t = OpenTests()
        t.Button5.Visible = True
        Answer("No")
        t.Button5.PerformClick()
        Assert.Equal("16,00;", Value("tasas"))
        Answer("Yes")
        t.Button5.PerformClick()
        Assert.Equal("", Value("tasas"))
    End Sub

    <Fact>
    Sub HiddenRate_AsksUntilItHasAComma()
        Dim t = OpenTests()
        t.Button9.Visible = True
        ' The first two answers lack a comma, so the rate is asked three times in all. An empty
        ' answer then leaves the programmed rates as they were.
        Answer("16", "abc", "16,00")
        t.Button9.PerformClick()
        Assert.Equal(3, Dialogs.Count)
        Assert.Equal("16,00;", Value("tasas"))
        Answer("")
        t.Button9.PerformClick()
        Assert.Equal("16,00;", Value("tasas"))
    End Sub

    <Fact>
    Sub HiddenClock_SetsThePrinterFromThePc()
        SetState("reloj", "-86400")
        Dim t = OpenTests()
        t.Button10.Visible = True
        t.Button10.PerformClick()
        ' After the clock is set from the PC, the stored value must lie within 5 of zero.
        Assert.InRange(CLng(Value("reloj")), -5, 5)
    End Sub

    <Fact>
    Sub HiddenMfdDownload_WritesTheRecords()
        SetState("z", "1")
        SetState("z0001", "010126;1;0;1000;0")
        Dim t = OpenTests()
        t.Button12.Visible = True
        t.Button12.PerformClick()
        ' The downloaded record is written with its number in front.
        Assert.Equal("0001;010126;1;0;1000;0", File.ReadAllText(Path.Combine(Folder, "SAIDA.MDB")).Trim())
    End Sub

    <Fact>
    Sub PrinterSwitchedOff_GivesItsMessage()
        Dim t = OpenTests()
        ' The state file is deleted after the window opens, so the printer stops answering only
        ' for the next command.
        File.Delete(State)
        t.Button3.PerformClick()
        Assert.StartsWith("La impresora no responde", Dialogs.Single())
    End Sub

    <Fact>
    Sub Encriptacion_TwiceGivesTheTextBack()
        Dim t As New FiscalPrinterForm
        ' Applying encriptacion twice must give back the original text, while once must change it.
        Assert.NotEqual("Pririro 123", t.encriptacion("Pririro 123"))
        Assert.Equal("Pririro 123", t.encriptacion(t.encriptacion("Pririro 123")))
    End Sub
End Class
