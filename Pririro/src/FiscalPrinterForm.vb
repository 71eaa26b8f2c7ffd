' Drives a fiscal printer from a Windows form: each button handler calls one or more Pririro_FI_
' functions, then Analisa_Retorno_PrinterFiscal, and treats a result of 0 from that check as a
' reason to stop. The cupon routine runs a test sale in a fixed order: open the receipt, sell one
' item, start closing, cancel, then read the receipt number. It cancels the receipt as soon as the
' opening or item step reports 0. Other handlers run X and Z reports, read fiscal memory by date
' or by Z number, program a rate, set the clock and export data, and the exit button enables and
' shows form1 again. Two helpers turn strings into other strings, one by XOR with a reseeded
' random sequence and one from space-separated character codes.
Imports System.Drawing.Printing

Public Class FiscalPrinterForm

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call

    End Sub

    Dim TextToBePrinted As String

    ''' <summary>
    ''' The form is closed first, and form1 is then re-enabled and shown so it becomes usable again.
    ''' </summary>
    Private Sub Button7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button7.Click
        'Salir
        Close()
        form1.Enabled = True
        form1.Show()
    End Sub

    ''' <summary>
    ''' Prints one test receipt, either with a rate taken from form1 or with the code II.
    ''' </summary>
    Private Sub cupon(ByVal iva As Boolean)
        Dim tasa As Object
        Dim mens As String
        ' With iva, the rate passed to the item is whatever form1's tasa1 box holds; otherwise the
        ' literal "II" is sent.
        If iva Then
            tasa = "0900"
            tasa = form1.tasa1.Text
        Else
            tasa = "II"
        End If

        ' Fixed test customer data for the opening call.
        Dim rif As String = "J-545544343"
        Dim nombre As String = "Cliente PruebA"
        Dim direccion As String = "Av. Prueba"

        Pririro_FI_AbreComprobanteDeVentaEx(rif, nombre, direccion)
        ' A 0 result here cancels the receipt and leaves before any item is sold.
        If Analisa_Retorno_PrinterFiscal() = 0 Then
            Pririro_FI_AnulaCupon()
            Exit Sub
        End If

        ' The same three variables are reused as item arguments: an empty first field, the
        ' description "Prueba", and the rate chosen above.
        direccion = ""
        nombre = "Prueba"
        rif = tasa

        Pririro_FI_VendeItem(direccion, nombre, rif, "I", "1", 2, "1000", "$", "0.00")
        If Analisa_Retorno_PrinterFiscal() = 0 Then
            Pririro_FI_AnulaCupon()
            Exit Sub
        End If

        ' Closing is started with D, % and 00,00, and the cancel call follows directly.
        Pririro_FI_IniciaCierreCupon("D", "%", "00,00")

        Pririro_FI_AnulaCupon()

        ' A six-space buffer is passed for the receipt number call to write into.
        mens = Space(6)
        Pririro_FI_NumeroComprobanteFiscal(mens)
        If Analisa_Retorno_PrinterFiscal() = 0 Then
            Exit Sub
        End If
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        'Cupon sin IVA
        cupon(False)
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        cupon(True)
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        'Reporte X
        retorno = Pririro_FI_LecturaX()
        Analisa_Retorno_PrinterFiscal()
    End Sub

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        Dim pregunta As Object
        'Reporte Z
        pregunta = MsgBox("Este comando pasará los movimientos del día a la memoria fiscal" & Chr(13) & "Está seguro de ejecutar este comando?", MsgBoxStyle.YesNo, "Atención...")
        ' Only Yes moves the day's movements to fiscal memory.
        If pregunta = MsgBoxResult.Yes Then
            ' Both arguments of the Z report are sent as empty strings.
            retorno = Pririro_FI_ReduccionZ("", "")
            Analisa_Retorno_PrinterFiscal()
        End If
    End Sub

    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        Dim pregunta As Object
        pregunta = MsgBox("Este comando borrará toda la información de la memoria de trabajo la cual incluye entre otras cosas: " & Chr(13) & "  Transacciones" & Chr(13) & "  Programación de Tasas" & Chr(13) & "Está seguro de ejecutar este comando?", MsgBoxStyle.YesNo, "Atención...")
        If pregunta = MsgBoxResult.Yes Then
            ' cmos runs only after the user confirms with Yes.
            cmos()
        End If

    End Sub

    Private Sub Button8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button8.Click
        Pririro_FI_AnulaCupon()
        If Analisa_Retorno_PrinterFiscal() = 0 Then
            Exit Sub
        Else

        End If
    End Sub

    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click
        Dim startx, endx As String

        ' With both boxes blank, the reduction read runs from 0001 to 0001, the first Z only.
        If Trim(Me.inicio.Text) = "" And Trim(Me.fin.Text) = "" Then
            Pririro_FI_LecturaMemoriaFiscalReduccion("0001", "0001")
            Analisa_Retorno_PrinterFiscal()
        Else
            ' The end is compared with the start as a date or as a number, as the mode reads them.
            If (RadioButton1.Checked AndAlso IsDate(Me.inicio.Text) AndAlso IsDate(Me.fin.Text) AndAlso CDate(Me.fin.Text) < CDate(Me.inicio.Text)) _
                OrElse (RadioButton2.Checked AndAlso IsNumeric(Me.inicio.Text) AndAlso IsNumeric(Me.fin.Text) AndAlso Int(Me.fin.Text) < Int(Me.inicio.Text)) Then
                MsgBox("El final debe ser mayor al inicio...", MsgBoxStyle.Exclamation, "Atención...")
                Exit Sub
            Else
                If RadioButton1.Checked Then
                    'Por fecha
                    If IsDate(Me.inicio.Text) And IsDate(Me.fin.Text) Then
                        ' Dates are sent as dd/MM/yy, so a text that IsDate accepts is reformatted
                        ' before the call.
                        startx = Format(CDate(Me.inicio.Text), "dd/MM/yy")
                        endx = Format(CDate(Me.fin.Text), "dd/MM/yy")
                        Pririro_FI_LecturaMemoriaFiscalFecha(startx, endx)
                        Analisa_Retorno_PrinterFiscal()
                    Else
                        MsgBox("Los parámetros deben ser fechas válidas...", MsgBoxStyle.Exclamation, "Atención...")
                        Exit Sub
                    End If
                End If
                If RadioButton2.Checked Then
                    'Por Z
                    If IsNumeric(Me.inicio.Text) And IsNumeric(Me.fin.Text) Then
                        ' The "000#" format pads to four digits, so 7 becomes "0007", while 12345
                        ' keeps all five digits.
                        startx = Format(Int(Me.inicio.Text), "000#")
                        endx = Format(Int(Me.fin.Text), "000#")
                        Pririro_FI_LecturaMemoriaFiscalReduccion(startx, endx)
                        Analisa_Retorno_PrinterFiscal()
                    Else
                        MsgBox("Los parámetros deben ser valores numéricos válidos...", MsgBoxStyle.Exclamation, "Atención...")
                        Exit Sub
                    End If
                Else
                    ' This branch is reached whenever RadioButton2 is off, including right after a
                    ' date read has been sent.
                    Exit Sub
                End If
            End If
        End If

    End Sub

    ''' <summary>
    ''' Switching mode clears both boxes, so a date typed for one mode is not read as a Z number in
    ''' the other, or the reverse.
    ''' </summary>
    Private Sub RadioButton1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton1.CheckedChanged
        Me.inicio.Text = ""
        Me.fin.Text = ""
    End Sub

    Private Sub RadioButton2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton2.CheckedChanged
        Me.inicio.Text = ""
        Me.fin.Text = ""
    End Sub

    Private Sub Button9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button9.Click
        ' tasa starts as Nothing, which IsNumeric rejects, so the prompt appears at least once; an
        ' entry such as 16 without a comma is also asked for again.
        Dim tasa As String
        ' Keeps asking until the entry is a number above zero and contains a comma, as in 16,00.
        ' An empty entry leaves without programming a rate.
        Do While Not IsNumeric(tasa) OrElse CDbl(tasa) <= 0 Or InStr(tasa, ",") = 0
            tasa = InputBox("Introduzca el monto de la tasa (##,##) a programar:", "Programar tasa")
            If tasa = "" Then
                Exit Sub
            End If
        Loop

        retorno = Pririro_FI_ProgramaAlicuota(tasa, 0)
        If Analisa_Retorno_PrinterFiscal() = 0 Then
            Exit Sub
        Else

        End If

    End Sub

    Private Sub Button10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button10.Click
        Dim fecha As String
        ' Builds twelve digits in the order day, month, year, hour, minute, second, each two
        ' digits long; Mid(Now.Year, 3) keeps the last two digits of the four-digit year.
        fecha = Format(Now.Day, "0#") & Format(Now.Month, "0#") & Mid(Now.Year, 3) & Format(Now.Hour, "0#") & Format(Now.Minute, "0#") & Format(Now.Second, "0#")
        Pririro_FI_FechaHora(fecha, False)
        If Analisa_Retorno_PrinterFiscal() = 0 Then
            Exit Sub
        Else

        End If

    End Sub

    ''' <summary>
    ''' Rnd(-1) followed by Randomize(64) restarts the generator at the same point on every call, so
    ''' each character is XORed with the same key sequence, each key being a value from 0 to 64.
    ''' Because XOR reverses itself, passing the output through this function again gives back the
    ''' input.
    ''' </summary>
    Function encriptacion(ByVal texto As Object) As Object
        Dim Contador As Object
        Dim Key As Object
        Dim TEMP As Object
        Dim Caracter As Object
        Dim llave As Object

        '   Comando usado para inicializar la semilla
        '   de generación de números aleatorios.
        llave = 64
        TEMP = ""
        Rnd(-1)
        Randomize(llave)

        '   Recorre caracter a caracter el TEXTO:
        For Contador = 1 To Len(texto)

            '   Genera un número aleatorio que servirá
            '   como llave para encriptar el caracter
            '   en actual de la cadena "TEXTO":
            Key = CInt(llave * Rnd())

            '   Obtiene el código Ascii del caracter
            '   en actual de la cadena "TEXTO":
            Caracter = Asc(Mid(texto, Contador, 1))

            '   Efectua una operación XOR entre el
            '   código Ascii y la llave obtenidos, y
            '   actualiza la cadena "TEMP":
            TEMP = TEMP & Chr(Caracter Xor Key)

        Next Contador

        '   El contenido de la cadena de destino
        '   TEMP es copiada sobre el parámetro y
        '   se devuelve a la función que llamó:
        texto = TEMP
        Return TEMP

    End Function

    Private Sub Button12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button12.Click
        Dim ruta_descarga, ruta_salida, tipo_mfd, s_tipo, inicial, final, param As String

        ' Fixed paths and a fixed range, from 000001 to 000010, are passed to the export call.
        ruta_descarga = "c:\DOWNLOAD.MFD"
        ruta_salida = "c:\SAIDA.MDB"
        tipo_mfd = "2"
        s_tipo = "2"
        inicial = "000001"
        final = "000010"
        param = "1"

        Pririro_FI_FormatoDadosMFD(ruta_descarga, ruta_salida, tipo_mfd, s_tipo, inicial, final, param)
        Analisa_Retorno_PrinterFiscal()
    End Sub

    Private Sub Button13_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button13.Click
        Dim fecha, hora, fm As String
        ' Six-space buffers are passed to the date, time and movement calls, and their contents
        ' are shown as returned.
        fecha = Space(6)
        hora = Space(6)
        Pririro_FI_FechaHoraImpresora(fecha, hora)
        fm = Space(6)
        Pririro_FI_FechaMovimiento(fm)
        MsgBox("La hora la impresora es: " & fecha & " " & hora & Chr(13) & "La fecha del último movimiento es: " & fm)

    End Sub

    ''' <summary>
    ''' Reads space-separated decimal codes and turns each into a character, then adds Chr(128)
    ''' after the last one. For "65 66", the first pass takes "65 " and gives "A", and the text
    ''' becomes "66". The second pass gives "B", finds no space, appends Chr(128) and leaves the
    ''' loop.
    ''' </summary>
    Private Function convertir(ByVal texto As Object) As Object
        Dim Contador As Integer
        Dim Cad As Object
        Dim temp As String
        Cad = ""

        For Contador = 1 To Len(texto)
            temp = Mid(texto, 1, InStr(texto & " ", " "))
            Cad = Cad + Chr(Val(Trim(temp)))
            If InStr(texto, " ") > 0 Then
                texto = Mid(texto, InStr(texto, " ") + 1)
            Else
                Cad = Cad + Chr(128)
                Exit For
            End If
        Next Contador

        Return Cad
    End Function

    ''' <summary>
    ''' On each page event it draws the test sentence, then ESC followed by "m", both at the same
    ''' point (50, 50) in the same font.
    ''' </summary>
    Private Sub PrintPageHandler(ByVal sender As Object, ByVal args As PrintPageEventArgs)
        Dim ff As New Font("Microsoft San Serif", 10)

        args.Graphics.DrawString _
        ("Hola esto es una prueba...", New Font(ff, FontStyle.Regular), _
        System.Drawing.Brushes.Black, 50, 50)

        args.Graphics.DrawString _
        (Chr(27) & "m", New Font(ff, FontStyle.Regular), _
        System.Drawing.Brushes.Black, 50, 50)

    End Sub

    Private Sub test_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
    End Sub
End Class
