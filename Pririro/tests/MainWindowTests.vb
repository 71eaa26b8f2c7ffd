''' <summary>
''' Drives the main window, DirectCommForm, through its buttons against the sample printer in
''' state.txt, then checks its controls, the values the printer stored and the dialogs that
''' PrinterTest answered. Each test opens its own window. SetState changes what the printer reports
''' before Open, or before Button4 makes the window read the printer again. Answer queues the Yes or
''' No for a confirmation that a later click raises; any dialog without a queued answer gets OK.
''' </summary>
Public Class MainWindowTests
    Inherits PrinterTest

    ''' <summary>
    ''' Gives every field that fiscalizing needs a valid value. The key is 20 characters long, and a
    ''' shorter one such as "CORTA" is refused with the key message.
    ''' </summary>
    Private Function Filled() As DirectCommForm
        Dim f = Open()
        f._rif.Text = "J-123456789"
        f.clave.Text = New String("K"c, 20)
        f.Field1Box.Text = "TIENDA PRUEBA"
        f.tasa1.Text = "16,00"
        f.CashRegisterBox.Text = "2"
        Return f
    End Function

    <Fact>
    Sub Load_ReadsTheMfdPrinter()
        Dim f = Open()
        ' Expected values come from the sample state.txt that PrinterTest copies into each test's
        ' folder.
        Assert.Equal("PRR0701F000000012345", f.Tserial.Text)
        Assert.Equal("MFD-1 FI", Trim(f.lmodelo.Text))
        Assert.Equal("Firmware: 0400", f.firmware.Text)
        Assert.Equal(s_version, f.l_version.Text)
        Assert.True(f.Field11Box.Enabled And f.Incluido.Enabled)
        Assert.False(f.Button6.Enabled)
        Assert.Empty(Dialogs)
    End Sub

    <Fact>
    Sub Load_OlderModelSerialByFirmware()
        ' With a 13-character serial, the window shows the older model and a serial built from it.
        ' After the firmware is set to 0300 and Button4 reads the printer again, the serial shows
        ' as stored.
        SetState("serial", "ABCDEF1234567")
        Dim f = Open()
        Assert.Equal("MP-20 FI II", f.lmodelo.Text)
        Assert.Equal("1FA1234567", f.Tserial.Text)
        Assert.False(f.Field11Box.Enabled Or f.Incluido.Enabled)
        SetState("firmware", "0300")
        f.Button4.PerformClick()
        Assert.Equal("ABCDEF1234567", f.Tserial.Text)
    End Sub

    <Fact>
    Sub Load_PrinterSwitchedOff_ReadsNothing()
        ' With no state file the printer acts as switched off. Load then fills nothing and shows
        ' no dialog.
        File.Delete(State)
        Dim f = Open()
        Assert.Equal("", f.Tserial.Text)
        Assert.Empty(Dialogs)
    End Sub

    <Fact>
    Sub ReadAgain_ShowsTheConnectedPrinter()
        Dim f = Open()
        SetState("serial", "PRR0701F000000099999")
        f.Button4.PerformClick()
        Assert.Equal("PRR0701F000000099999", f.Tserial.Text)
    End Sub

    <Fact>
    Sub LogoButton_OnlyWithARealRif()
        SetState("rif", "MODO ENTRENAMIENTO")
        Dim f = Open()
        Assert.False(f.Button6.Enabled)
        SetState("rif", "J-123456789")
        f.Button4.PerformClick()
        Assert.True(f.Button6.Enabled)
    End Sub

    <Fact>
    Sub ReadHeader_FillsTheElevenLines()
        For i = 1 To 11
            SetState("cliche" & i, "Linea " & i)
        Next
        ' An empty header line on the printer stays empty in its box, while the other lines are
        ' copied one to one.
        SetState("cliche2", "")
        Dim f = Open()
        f.Button5.PerformClick()
        Assert.Equal("Linea 1", f.Field1Box.Text)
        Assert.Equal("", f.Field2Box.Text)
        Assert.Equal("Linea 11", f.Field11Box.Text)
    End Sub

    <Fact>
    Sub Centring_PadsTo48ColumnsAndStrips()
        Dim f = Open()
        f.Field1Box.Text = "  ABCDEFGHIJ "
        f.Field2Box.Text = "ABCDEFGHIJK"
        f.RadioButton1.PerformClick()
        ' Centring trims the text and pads it to 48 columns. "ABCDEFGHIJ" has 10 characters: (48 −
        ' 10) \ 2 = 19 spaces. The 11-character line gets 37 \ 2 = 18 spaces. RadioButton2 removes
        ' the padding again.
        Assert.Equal(Space(19) & "ABCDEFGHIJ", f.Field1Box.Text)
        Assert.Equal(Space(18) & "ABCDEFGHIJK", f.Field2Box.Text)
        f.RadioButton2.PerformClick()
        Assert.Equal("ABCDEFGHIJ", f.Field1Box.Text)
    End Sub

    <Fact>
    Sub Fiscalize_ProgramsThePrinterOnce()
        Dim f = Filled()
        Answer("Yes")
        f.Button1.PerformClick()
        Assert.Equal("J-123456789", Value("rif"))
        Assert.Equal("TIENDA PRUEBA", Value("cliche1"))
        ' Programmed rates are stored with a trailing ";" after each rate.
        Assert.Equal("16,00;", Value("tasas"))
        Assert.Equal("2", Value("param.caja"))
        Assert.Equal("0", Value("param.total"))
        Assert.StartsWith("Impresora fiscalizada", Dialogs.Last)
        Assert.Equal("", mensaje_comando)
        Assert.True(f.Button6.Enabled)
        ' A second fiscalization with another RIF must fail with "Comando no ejecutado" and leave
        ' the stored RIF unchanged.
        f._rif.Text = "J-999999999"
        Answer("Yes")
        f.Button1.PerformClick()
        Assert.Contains("Comando no ejecutado", Dialogs.Last)
        Assert.Equal("J-123456789", Value("rif"))
    End Sub

    <Fact>
    Sub Fiscalize_ChecksFirstAndOnlyYesProgrammes()
        Dim f = Filled()
        f.clave.Text = "CORTA"
        f.Button1.PerformClick()
        Assert.Equal("Llene correctamente el campo de la clave", Dialogs.Last)
        f.clave.Text = New String("K"c, 20)
        Answer("No")
        f.Button1.PerformClick()
        Assert.StartsWith("Está seguro", Dialogs.Last)
        Assert.Equal("", Value("rif"))
        File.Delete(State)
        ' A window opened with no printer state has no printer type, so fiscalizing asks for one.
        Open().Button1.PerformClick()
        Assert.Equal("Escoja el tipo de Impresora a Fiscalizar", Dialogs.Last)
    End Sub

    <Fact>
    Sub Stamp_GridIsKeptOrCancelled()
        Dim f = Filled()
        f.Validacion.Checked = True
        Assert.True(f.Panel2.Visible)
        Assert.False(f.Panel1.Enabled)
        ' Ordering by Left and then Top picks the same grid cell on every run, whatever order the
        ' labels were added to the panel in.
        Dim cell = f.Panel2.Controls.OfType(Of Label)().Where(Function(l) l IsNot f.Label9).OrderBy(Function(l) l.Left).ThenBy(Function(l) l.Top).First()
        Raise(cell, "OnClick")
        f.Button2.PerformClick()
        Assert.False(f.Panel2.Visible)
        Assert.True(f.Panel1.Enabled And f.Validacion.Checked)
        Answer("Yes")
        f.Button1.PerformClick()
        Assert.Equal("80" & New String("0"c, 34), Value("param.Validacion"))
        ' Unchecking and checking again reopens the grid. Button3 closes it and unchecks the box,
        ' unlike Button2, which keeps it checked.
        f.Validacion.Checked = False
        f.Validacion.Checked = True
        f.Button3.PerformClick()
        Assert.False(f.Panel2.Visible Or f.Validacion.Checked)
    End Sub

    <Fact>
    Sub IncluidoHelp_ShowsWhileHovering()
        Dim f = Open()
        Raise(f.Incluido, "OnMouseEnter")
        Assert.True(f.Labelhelp.Visible)
        Assert.Contains("IVA", f.Labelhelp.Text)
        Raise(f.Incluido, "OnMouseLeave")
        Assert.False(f.Labelhelp.Visible)
    End Sub

    <Fact>
    Sub Salir_ClosesTheWindowAndEndsTheProgram()
        Dim f As New DirectCommForm
        ' Shown fires once the window's message loop is running, so salir is clicked from inside
        ' that loop.
        AddHandler f.Shown, Sub() f.salir.PerformClick()
        ' Ending the program ends the message loop of its thread, so it runs on a thread of its own.
        Dim program As New Threading.Thread(Sub() Application.Run(f))
        program.Start()
        ' The 10-second limit makes a window that never closes fail the test instead of hanging
        ' it.
        Assert.True(program.Join(10000))
        Assert.True(f.IsDisposed)
    End Sub

    <Fact>
    Sub TestWindow_OpensAndGivesBackTheMainWindow()
        Dim f = Open()
        f.TestButton.PerformClick()
        Assert.False(f.Visible)
        ' Single fails the test if no test window, or more than one, is open.
        Dim t = Application.OpenForms.OfType(Of FiscalPrinterForm)().Single()
        t.Button7.PerformClick()
        Assert.True(f.Visible)
        Assert.True(t.IsDisposed)
    End Sub

    <Fact>
    Sub LogoWindow_ShowsThePortAndGivesBackTheMainWindow()
        SetState("rif", "J-123456789")
        Dim f = Open()
        f.Field1Box.Text = "TIENDA"
        f.Button6.PerformClick()
        Assert.False(f.Enabled)
        Dim l = Application.OpenForms.OfType(Of Logo)().Single()
        Assert.Equal("COM1", l.AxLogo.PortName)
        l.Close()
        Assert.True(f.Enabled)
        ' Closing the logo window re-enables the main window and clears its first header line.
        Assert.Equal("", f.Field1Box.Text)
        ' With this ini in the folder that PRIRIRO_SYSTEM_DIR now names, the logo window still
        ' opens but gets no port name.
        File.WriteAllText(Path.Combine(Folder, "bemafi32.ini"), "PUERTA=USB")
        Environment.SetEnvironmentVariable("PRIRIRO_SYSTEM_DIR", Folder)
        f.Button6.PerformClick()
        l = Application.OpenForms.OfType(Of Logo)().Single()
        Assert.True(l.Visible)
        Assert.Null(l.AxLogo.PortName)
    End Sub

    <Fact>
    Sub ObtenerMd5_GivesLowercaseHex()
        ' The expected value is the MD5 digest of "abc" in lowercase hexadecimal.
        Assert.Equal("900150983cd24fb0d6963f7d28e17f72", New DirectCommForm().ObtenerMd5("abc"))
    End Sub
End Class
