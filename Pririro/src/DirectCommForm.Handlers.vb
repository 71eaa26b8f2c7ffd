' Drives a form that reads a fiscal printer's identity and programs it. get_serial queries the
' printer and sets the model label's Tag from whether the serial contains "1F", and that Tag
' decides the password length, how many header lines are usable and whether the logo button works.
' get_cliche loads the printer's header into boxes, and serializar sends the RIF, header lines,
' rates, parameters and an optional stamp. The stamp is drawn on a grid of clickable labels from
' crear_cuadro, where black means a set bit. Child forms are opened after storing this form in
' form1, through which Logo restores it.
Option Strict Off
Option Explicit On
Partial Public Class DirectCommForm
    Inherits System.Windows.Forms.Form

    'Impresora
    Private Sub TestButton_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles TestButton.Click
        ' The form is hidden rather than closed, because closing it ends the application through
        ' OnClosed.
        form1 = Me
        Me.Visible = False
        Dim tes As New FiscalPrinterForm
        tes.Show()
    End Sub
    ''' <summary>
    ''' Centres each header line in 48 columns by padding with 24 minus half the trimmed length.
    ''' With Option Strict Off the Double count rounds to even, so five characters give 21.5 and 22
    ''' spaces, three give 22.5 and 22, and 48 give none. Trimming first keeps repeated selections
    ''' from piling up padding. The Checked test matters because this event also fires when the
    ''' option is cleared.
    ''' </summary>
    Private Sub RadioButton1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton1.CheckedChanged
        If RadioButton1.Checked = True Then
            Field1Box.Text = RTrim(LTrim(Field1Box.Text))
            If Len(Field1Box.Text) > 0 Then
                Field1Box.Text = Space((24 - (Len(Field1Box.Text) / 2))) & Me.Field1Box.Text

            End If

        End If
        If RadioButton1.Checked = True Then
            Field2Box.Text = RTrim(LTrim(Field2Box.Text))
            If Len(Field2Box.Text) > 0 Then
                Field2Box.Text = Space((24 - (Len(Field2Box.Text) / 2))) & Me.Field2Box.Text

            End If

        End If
        If RadioButton1.Checked = True Then
            Field3Box.Text = RTrim(LTrim(Field3Box.Text))
            If Len(Field3Box.Text) > 0 Then
                Field3Box.Text = Space((24 - (Len(Field3Box.Text) / 2))) & Me.Field3Box.Text

            End If

        End If
        If RadioButton1.Checked = True Then
            Field4Box.Text = RTrim(LTrim(Field4Box.Text))
            If Len(Field4Box.Text) > 0 Then
                Field4Box.Text = Space((24 - (Len(Field4Box.Text) / 2))) & Me.Field4Box.Text

            End If

        End If
        If RadioButton1.Checked = True Then
            Field5Box.Text = RTrim(LTrim(Field5Box.Text))
            If Len(Field5Box.Text) > 0 Then
                Field5Box.Text = Space((24 - (Len(Field5Box.Text) / 2))) & Me.Field5Box.Text

            End If

        End If
        If RadioButton1.Checked = True Then
            Field6Box.Text = RTrim(LTrim(Field6Box.Text))
            If Len(Field6Box.Text) > 0 Then
                Field6Box.Text = Space((24 - (Len(Field6Box.Text) / 2))) & Me.Field6Box.Text

            End If

        End If
        If RadioButton1.Checked = True Then
            Field7Box.Text = RTrim(LTrim(Field7Box.Text))
            If Len(Field7Box.Text) > 0 Then
                Field7Box.Text = Space((24 - (Len(Field7Box.Text) / 2))) & Me.Field7Box.Text

            End If

        End If
        If RadioButton1.Checked = True Then
            Field8Box.Text = RTrim(LTrim(Field8Box.Text))
            If Len(Field8Box.Text) > 0 Then
                Field8Box.Text = Space((24 - (Len(Field8Box.Text) / 2))) & Me.Field8Box.Text

            End If

        End If
        If RadioButton1.Checked = True Then
            Field9Box.Text = RTrim(LTrim(Field9Box.Text))
            If Len(Field9Box.Text) > 0 Then
                Field9Box.Text = Space((24 - (Len(Field9Box.Text) / 2))) & Me.Field9Box.Text

            End If

        End If
        If RadioButton1.Checked = True Then
            Field10Box.Text = RTrim(LTrim(Field10Box.Text))
            If Len(Field10Box.Text) > 0 Then
                Field10Box.Text = Space((24 - (Len(Field10Box.Text) / 2))) & Me.Field10Box.Text

            End If

        End If
        If RadioButton1.Checked = True Then
            Field11Box.Text = RTrim(LTrim(Field11Box.Text))
            If Len(Field11Box.Text) > 0 Then
                Field11Box.Text = Space((24 - (Len(Field11Box.Text) / 2))) & Me.Field11Box.Text

            End If

        End If
    End Sub
    ''' <summary>
    ''' Undoes the centring by trimming every line, both when this option is set and when it is
    ''' cleared.
    ''' </summary>
    Private Sub RadioButton2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton2.CheckedChanged
        Field1Box.Text = RTrim(LTrim(Field1Box.Text))
        Field2Box.Text = RTrim(LTrim(Field2Box.Text))
        Field3Box.Text = RTrim(LTrim(Field3Box.Text))
        Field4Box.Text = RTrim(LTrim(Field4Box.Text))
        Field5Box.Text = RTrim(LTrim(Field5Box.Text))
        Field6Box.Text = RTrim(LTrim(Field6Box.Text))
        Field7Box.Text = RTrim(LTrim(Field7Box.Text))
        Field8Box.Text = RTrim(LTrim(Field8Box.Text))
        Field9Box.Text = RTrim(LTrim(Field9Box.Text))
        Field10Box.Text = RTrim(LTrim(Field10Box.Text))
        Field11Box.Text = RTrim(LTrim(Field11Box.Text))
    End Sub

    Private Sub frmComunicacaoDireta_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        get_serial(serial)
        clave.Enabled = True
    End Sub

    ''' <summary>
    ''' Stretches a container to Panel1's size and colour, one pixel from the top of its parent.
    ''' </summary>
    Private Sub controlar(ByVal co As ContainerControl)


        co.Top = 1
        co.Visible = True
        co.Width = Panel1.Width
        co.Height = Panel1.Height
        co.BackColor = Me.BackColor

    End Sub

    ''' <summary>
    ''' A black cell turns back to the grid panel's colour and any other turns black. Colours are
    ''' compared by name, the same test serializar uses to read the cells as bits.
    ''' </summary>
    Private Sub ToggleBitColor(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim labelSelected As Label = CType(sender, Label)
        Dim currentColor As String = labelSelected.BackColor.Name
        If currentColor = Color.Black.Name Then
            labelSelected.BackColor = Panel2.BackColor
        Else
            labelSelected.BackColor = Color.Black
        End If

    End Sub
    Private Sub crear_cuadro()

        ' fil moves right and col moves down, so the grid is 18 columns of 8 cells. Cell (1,1)
        ' sits at Left 56, Top 66, and each step adds 16 pixels.
        For fil As Integer = 1 To 18
            For col As Integer = 1 To 8
                Dim label As New Label()
                AddHandler label.Click, AddressOf ToggleBitColor
                bit(fil, col) = label
                bit(fil, col).Width = 16
                bit(fil, col).Height = 16
                bit(fil, col).Visible = True
                bit(fil, col).Top = (16 * col + 50)
                bit(fil, col).Left = (16 * fil + 40)
                bit(fil, col).BorderStyle = BorderStyle.FixedSingle
                Panel2.Controls.Add(bit(fil, col))
            Next
        Next

    End Sub
    'Impresora
    Private Sub rif_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles _rif.GotFocus
        _rif.Text = Trim(_rif.Text)
    End Sub

    ''' <summary>
    ''' Checking Validacion locks the main panel and shows the stamp grid. Clearing it does nothing
    ''' here, so the panels come back only through Button2 or Button3.
    ''' </summary>
    Private Sub CheckBox1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Validacion.CheckedChanged
        If Validacion.Checked Then
            Panel1.Enabled = False
            Panel2.Visible = True
        End If
    End Sub
    ''' <summary>
    ''' Leaves the grid and clears Validacion, so serializar sends no stamp.
    ''' </summary>
    Private Sub Button3_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        Panel1.Enabled = True
        Panel2.Visible = False
        Validacion.Checked = False
    End Sub
    ''' <summary>
    ''' Leaves the grid but keeps Validacion checked, so serializar sends the drawn stamp.
    ''' </summary>
    Private Sub Button2_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Panel1.Enabled = True
        Panel2.Visible = False
    End Sub
    ''' <summary>
    ''' Fires on both disabling and re-enabling, so the printer is queried again each time the grid
    ''' opens or closes.
    ''' </summary>
    Private Sub Panel1_EnabledChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Panel1.EnabledChanged
        get_serial(serial)
    End Sub
    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        get_serial(serial)
    End Sub
    ''' <summary>
    ''' Returns the trimmed serial and also stores it in serial and Tserial. If the printer is off
    ''' or its status check fails, it returns Nothing and leaves every label and box as it was.
    ''' </summary>
    Private Function get_serial(ByVal s As String) As Object
        retorno = Pririro_FI_VerificaImpresoraPrendida
        If retorno = 0 Then
            Exit Function
        End If
        retorno = Analisa_Retorno_PrinterFiscal()
        If retorno = 0 Then
            Exit Function
        End If

        ' The printer routines fill preallocated fixed-width strings, so each buffer is sized with
        ' spaces before the call.
        version = Space(4)
        Pririro_FI_VersionFirmware(version)
        serial = Space(20)
        Pririro_FI_NumeroSerieMFD(serial)
        If InStr(serial, "1F") > 0 Then
            Dim mmarca As String = Space(15)
            Dim mmodelo As String = Space(20)
            Dim mtipo As String = Space(7)
            retorno = Pririro_FI_MarcaModeloTipoImpresoraMFD(mmarca, mmodelo, mtipo)
            lmodelo.Tag = 1
            lmodelo.Text = mmodelo
            clave.MaxLength = 20
            Field9Box.Enabled = True
            Field10Box.Enabled = True
            Field11Box.Enabled = True
            Incluido.Enabled = True

        Else
            lmodelo.Tag = 0
            lmodelo.Text = "MP-20 FI II"
            clave.MaxLength = 32
            Field9Box.Enabled = False
            Field10Box.Enabled = False
            Field11Box.Enabled = False
            Field9Box.Text = ""
            Field10Box.Text = ""
            Field11Box.Text = ""
            Incluido.Enabled = False
            Incluido.Checked = False
            ' Versions compare as strings, which orders them like numbers only while both have
            ' four digits, as "0333" before "0334".
            If version < "0334" Then
                clave.Enabled = True
            End If

        End If
        l_version.Text = s_version
        ' Tag 0 on firmware before 0334 reads a 13-character serial with the older call. Newer Tag
        ' 0 firmware rebuilds the serial as "1FA" plus the text from character 7, so
        ' "ABCDEF1234567" becomes "1FA1234567". Tag 1 rereads all 20 characters.
        If (lmodelo.Tag = 0) And (version < "0334") Then
            serial = Space(13)
            Pririro_FI_NumeroSerie(serial)
        Else
            If lmodelo.Tag = 0 Then
                serial = Space(13)
                Pririro_FI_NumeroSerieMFD(serial)
                serial = "1FA" + Mid(serial, 7)
            Else
                serial = Space(20)
                Pririro_FI_NumeroSerieMFD(serial)
            End If
        End If
        serial = Trim(serial)

        Tserial.Text = serial

        get_serial = serial
        firmware.Text = "Firmware: " & version
        Dim rif As String = Space(18)
        Dim ie As String = Space(15)
        Pririro_FI_CGC_IE(rif, ie)
        ' The logo button needs a stored RIF other than the training-mode text, which fills the
        ' 18-character buffer exactly, and Tag 1.
        If ((Trim(rif) <> "") And (rif <> "MODO ENTRENAMIENTO")) And lmodelo.Tag > 0 Then
            Button6.Enabled = True
        Else
            Button6.Enabled = False
        End If
    End Function
    ''' <summary>
    ''' Splits the printer's 558-character header at line feeds into boxes d1 to d11 inside Panel1,
    ''' the reverse of how serializar joins the lines. "A", LF, "B", LF gives d1 "A" and d2 "B".
    ''' </summary>
    Private Function get_cliche() As Object
        Dim mensaje As Object
        Dim Cliche As String
        Dim cc As Control
        Dim m As TextBox
        Dim pp As Panel

        Dim cont As Integer = 1
        For Each cc In Me.Controls
            If cc.Name = "Panel1" Then
                pp = cc
                Exit For
            End If
        Next
        Cliche = Space(558)
        Pririro_FI_ClichePropietario(Cliche)
        mensaje = Cliche
        For cont = 1 To 11
            For Each cc In pp.Controls
                If cc.Name = "d" & cont Then
                    m = cc
                    Exit For
                End If
            Next
            If Len(mensaje) Then
                Try
                    ' With no line feed left, InStr gives 0 and the length -1 makes Mid throw, so
                    ' the box is emptied. The remainder then stays the same, so every later box is
                    ' emptied too.
                    m.Text = Mid(mensaje, 1, (InStr(mensaje, Chr(10)) - 1))
                Catch
                    m.Text = ""
                End Try
            Else
                m.Text = ""
            End If
            mensaje = Mid(mensaje, InStr(mensaje, Chr(10)) + 1)
        Next

    End Function
    ''' <summary>
    ''' Hashes the text's bytes in the system's default code page and writes each of the 16 bytes as
    ''' two lowercase hex digits, so a byte of 10 becomes "0a".
    ''' </summary>
    Public Function ObtenerMd5(ByVal pass As String) As String
        Dim md5Obj As Security.Cryptography.MD5 = Security.Cryptography.MD5.Create
        Dim bytesToHash() As Byte = md5Obj.ComputeHash(System.Text.Encoding.Default.GetBytes(pass))
        Dim sBuilder As New System.Text.StringBuilder()
        Dim i As Integer
        For i = 0 To bytesToHash.Length - 1
            sBuilder.AppendFormat("{0:x2}", bytesToHash(i))
        Next i
        Return sBuilder.ToString
    End Function
    ''' <summary>
    ''' Programs the form's data into the printer, stopping at the first command that the printer
    ''' refuses, and shows what was programmed once at the end.
    ''' </summary>
    Private Sub serializar()
        Dim cc As Object
        Dim valor As String
        ' Steps that succeed before a refusal stay programmed in the printer.
        retorno = Pririro_FI_ProgramaRIF(Trim(_rif.Text), clave.Text)
        If Analisa_Retorno_PrinterFiscal() = 0 Then Exit Sub
        ' Collects one Chr(13)-ended line per accepted step for the closing message.
        mensaje_comando = "RIF: " & Trim(_rif.Text) & Chr(13)

        ' One line a text box, each followed by Chr(10), as get_cliche splits them.
        cliche = ""
        For Each cc In New Control() {Field1Box, Field2Box, Field3Box, Field4Box, Field5Box, Field6Box, Field7Box, Field8Box, Field9Box, Field10Box, Field11Box}
            cliche = cliche & cc.Text & Chr(10)
        Next
        retorno = Pririro_FI_ProgramaClichePropietario(cliche)
        If Analisa_Retorno_PrinterFiscal() = 0 Then Exit Sub
        mensaje_comando = mensaje_comando & "Encabezado" & Chr(13)

        ' Blank rate boxes are skipped, so zero to three rates go out, in box order.
        For Each cc In New Control() {tasa1, tasa2, tasa3}
            If Trim(cc.Text) <> "" Then
                retorno = Pririro_FI_ProgramaAlicuota(Trim(cc.Text), 0)
                If Analisa_Retorno_PrinterFiscal() = 0 Then Exit Sub
                mensaje_comando = mensaje_comando & "Tasa: " & Trim(cc.Text) & Chr(13)
            End If
        Next

        ' A check box or option gives "1" when checked; parcial is the other choice of total.
        For Each cc In New Control() {Incluido, tienda, CashRegisterBox, horaz, separa, ventaunalinea, total, CheckHora, bitmap, Alinear, CierreZ}
            ' Each control's Name is the parameter name sent, so renaming a control changes what
            ' the printer is asked to set.
            If TypeOf cc Is TextBox Then
                valor = Trim(cc.Text)
            Else
                ' Reading Checked through an Object is late-bound and relies on Option Strict Off.
                valor = IIf(cc.Checked, "1", "0")
            End If
            retorno = Pririro_FI_ProgramaParametro(cc.Name, valor)
            If Analisa_Retorno_PrinterFiscal() = 0 Then Exit Sub
            mensaje_comando = mensaje_comando & cc.Name & ": " & valor & Chr(13)
        Next

        ' The stamp goes as 18 column bytes in hex, the top cell being the high bit.
        If Validacion.Checked Then
            valor = ""
            For fil As Integer = 1 To 18
                Dim columna As Integer = 0
                For col As Integer = 1 To 8
                    If bit(fil, col).BackColor.Name = Color.Black.Name Then
                        ' Cell col sets 128 shifted right by col minus 1, so col 1 gives 128 and
                        ' col 8 gives 1. A column with only its top and bottom cells black is 129,
                        ' or "81"; one with only the bottom cell gives "1", padded to "01". The
                        ' full value has 36 hex digits.
                        columna = columna Or (128 >> (col - 1))
                    End If
                Next
                valor = valor & Hex(columna).PadLeft(2, "0"c)
            Next
            retorno = Pririro_FI_ProgramaParametro("Validacion", valor)
            If Analisa_Retorno_PrinterFiscal() = 0 Then Exit Sub
            mensaje_comando = mensaje_comando & "Validacion: " & valor & Chr(13)
        End If

        MsgBox("Impresora fiscalizada:" & Chr(13) & mensaje_comando, MsgBoxStyle.Information, "Fiscalización")
    End Sub

    Private Sub salir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles salir.Click
        Close()
    End Sub

    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        get_cliche()
    End Sub
    ''' <summary>
    ''' Closing this form ends the whole application, along with any child form still open.
    ''' </summary>
    Protected Overrides Sub OnClosed(ByVal e As System.EventArgs)
        Application.Exit()
    End Sub

    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click
        ' The form is disabled, not hidden, while Logo is open. Logo's Closing handler re-enables
        ' it through form1 and empties Field1Box to Field11Box.
        form1 = Me
        Me.Enabled = False
        Dim tes As New Logo
        tes.Show()
    End Sub

    Private Sub Incluido_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles Incluido.MouseEnter
        ' Places the help label 60 pixels above and 70 to the left of the cursor, in Panel1's
        ' client coordinates.
        Dim myp As Point = Panel1.PointToClient(Cursor.Position)
        Me.Labelhelp.Text = Me.Incluido.AccessibleDescription
        Labelhelp.Top = myp.Y - 60
        Labelhelp.Left = myp.X - 70
        Labelhelp.Visible = True
    End Sub

    Private Sub Incluido_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Incluido.MouseLeave
        Me.Labelhelp.Visible = False
    End Sub

    Private Sub Validacion_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Validacion.CheckedChanged

    End Sub
End Class
