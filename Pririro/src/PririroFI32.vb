''' <summary>
''' The program's link to the fiscal printer: the functions of the printer's DLL, the window that
''' opens the others, and the check of the printer's answer after each command.
''' </summary>
Module PririroFI32

    ''' <summary>
    ''' Shared handle on the main window: the test-window tests change the main window's rate box
    ''' through this field while the test window is open.
    ''' </summary>
    Public form1 As DirectCommForm
    ''' <summary>
    ''' Return value (1 or 0) of the last DLL call made through it. The call's outcome is judged by
    ''' Analisa_Retorno_PrinterFiscal, not by this field.
    ''' </summary>
    Public retorno As Integer
    ''' <summary>
    ''' The tests expect this to be empty after a successful fiscalization.
    ''' </summary>
    Public mensaje_comando As String
    ''' <summary>
    ''' The main window shows this text in its l_version label.
    ''' </summary>
    Public s_version As String = "Versión 1.0"

    ' Each function gives 1 when the printer answered and 0 when it did not. Strings are the
    ' caller's buffers, filled by the printer no further than their length.
    Public Declare Function Pririro_FI_VerificaImpresoraPrendida Lib "PririroFI32" () As Integer
    Public Declare Function Pririro_FI_VersionFirmware Lib "PririroFI32" (ByVal version As String) As Integer
    Public Declare Function Pririro_FI_NumeroSerie Lib "PririroFI32" (ByVal serie As String) As Integer
    Public Declare Function Pririro_FI_NumeroSerieMFD Lib "PririroFI32" (ByVal serie As String) As Integer
    Public Declare Function Pririro_FI_MarcaModeloTipoImpresoraMFD Lib "PririroFI32" (ByVal marca As String, ByVal modelo As String, ByVal tipo As String) As Integer
    Public Declare Function Pririro_FI_CGC_IE Lib "PririroFI32" (ByVal rif As String, ByVal ie As String) As Integer
    Public Declare Function Pririro_FI_ClichePropietario Lib "PririroFI32" (ByVal cliche As String) As Integer
    Public Declare Function Pririro_FI_AbreComprobanteDeVentaEx Lib "PririroFI32" (ByVal rif As String, ByVal nombre As String, ByVal direccion As String) As Integer
    Public Declare Function Pririro_FI_VendeItem Lib "PririroFI32" (ByVal codigo As String, ByVal descripcion As String, ByVal alicuota As String, ByVal tipoCantidad As String, ByVal cantidad As String, ByVal decimales As Integer, ByVal valor As String, ByVal tipoDescuento As String, ByVal descuento As String) As Integer
    Public Declare Function Pririro_FI_IniciaCierreCupon Lib "PririroFI32" (ByVal recargoDescuento As String, ByVal tipo As String, ByVal valor As String) As Integer
    Public Declare Function Pririro_FI_AnulaCupon Lib "PririroFI32" () As Integer
    Public Declare Function Pririro_FI_NumeroComprobanteFiscal Lib "PririroFI32" (ByVal numero As String) As Integer
    Public Declare Function Pririro_FI_LecturaX Lib "PririroFI32" () As Integer
    Public Declare Function Pririro_FI_ReduccionZ Lib "PririroFI32" (ByVal fecha As String, ByVal hora As String) As Integer
    Public Declare Function Pririro_FI_LecturaMemoriaFiscalFecha Lib "PririroFI32" (ByVal inicio As String, ByVal fin As String) As Integer
    Public Declare Function Pririro_FI_LecturaMemoriaFiscalReduccion Lib "PririroFI32" (ByVal inicio As String, ByVal fin As String) As Integer
    Public Declare Function Pririro_FI_ProgramaAlicuota Lib "PririroFI32" (ByVal tasa As String, ByVal tipo As Integer) As Integer
    Public Declare Function Pririro_FI_FechaHora Lib "PririroFI32" (ByVal fecha As String, ByVal flag As Boolean) As Integer
    Public Declare Function Pririro_FI_FormatoDadosMFD Lib "PririroFI32" (ByVal descarga As String, ByVal salida As String, ByVal tipo As String, ByVal s_tipo As String, ByVal inicial As String, ByVal final As String, ByVal param As String) As Integer
    Public Declare Function Pririro_FI_FechaHoraImpresora Lib "PririroFI32" (ByVal fecha As String, ByVal hora As String) As Integer
    Public Declare Function Pririro_FI_FechaMovimiento Lib "PririroFI32" (ByVal fecha As String) As Integer
    ''' <summary>
    ''' All three arguments are ByRef, so the DLL writes the ACK byte and the two status words into
    ''' the caller's variables. The other functions only fill string buffers.
    ''' </summary>
    Public Declare Function Pririro_FI_RetornoImpresora Lib "PririroFI32" (ByRef ack As Integer, ByRef st1 As Integer, ByRef st2 As Integer) As Integer
    Public Declare Function Pririro_FI_LimpiezaCMOS Lib "PririroFI32" () As Integer
    Public Declare Function Pririro_FI_ProgramaRIF Lib "PririroFI32" (ByVal rif As String, ByVal clave As String) As Integer
    Public Declare Function Pririro_FI_ProgramaClichePropietario Lib "PririroFI32" (ByVal cliche As String) As Integer
    Public Declare Function Pririro_FI_ProgramaParametro Lib "PririroFI32" (ByVal nombre As String, ByVal valor As String) As Integer

    ''' <summary>
    ''' Asks the printer for the status of its last command. Gives 1 when it was done; else shows
    ''' the reason and gives 0.
    ''' </summary>
    Public Function Analisa_Retorno_PrinterFiscal() As Integer
        ' In VB.NET all three variables are Integer and start at 0. They keep 0 if the DLL writes
        ' nothing.
        Dim ack, st1, st2 As Integer
        Dim mensaje As String = ""
        ' A 0 here means the printer did not answer, so ack and the status words mean nothing. It
        ' stops before any bit is tested.
        If Pririro_FI_RetornoImpresora(ack, st1, st2) = 0 Then
            MsgBox("La impresora no responde. Verifique que esté encendida y conectada.", MsgBoxStyle.Critical, "Atención...")
            Return 0
        End If
        ' 6 is the ASCII ACK code. Any other answer means the printer rejected the command itself,
        ' whatever the status bits say.
        If ack <> 6 Then mensaje = mensaje & "La impresora no reconoció el comando o sus parámetros." & Chr(13)
        ' And yields an Integer, and any non-zero result converts to True. For example, st1 = 3
        ' gives 3 And 2 = 2, so the open-receipt line is added. Each set bit adds its own line, so
        ' st2 = 5 reports both the refused cancellation and the command not executed.
        If st1 And 2 Then mensaje = mensaje & "Hay una factura abierta." & Chr(13)
        If st2 And 16 Then mensaje = mensaje & "Tasa no programada." & Chr(13)
        If st2 And 4 Then mensaje = mensaje & "Anulación no permitida." & Chr(13)
        If st2 And 1 Then mensaje = mensaje & "Comando no ejecutado." & Chr(13)
        ' An empty message means ack was 6 and none of the tested bits were set. Status bits other
        ' than these are ignored.
        If mensaje = "" Then
            Return 1
        End If
        ' The Chr(13) separators put every reason found on its own line of a single dialog.
        MsgBox(mensaje, MsgBoxStyle.Critical, "Atención...")
        Return 0
    End Function

    ''' <summary>
    ''' Clears the printer's working memory: the rates and the day's transactions.
    ''' </summary>
    Public Sub cmos()
        ' The DLL's answer is kept in retorno but not tested. Success or failure is learned from
        ' the status query that follows.
        retorno = Pririro_FI_LimpiezaCMOS()
        ' The returned 1 or 0 is discarded, so a caller of cmos learns of a failure only through
        ' the dialog.
        Analisa_Retorno_PrinterFiscal()
    End Sub

End Module
