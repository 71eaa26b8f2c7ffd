' Sets up a logo window whose AxLogo control takes its serial port from the PUERTA line of
' bemafi32.ini in the Windows system directory, read when the form loads. Closing the window hands
' control back to the form in form1, re-enabling it and emptying its eleven header boxes.
Imports System.IO
Imports System.Runtime.InteropServices
Public Class Logo

    Public Sub New()
        MyBase.New()

        'El Diseñador de Windows Forms requiere esta llamada.
        InitializeComponent()

    End Sub

    Const MAX_PATH As Long = 260
    Private Declare Function GetSystemDirectoryA Lib "kernel32" _
        (ByVal lpBuffer As String, ByVal uSize As Integer) As Integer
    Private Sub Logo_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Call ini()
    End Sub
    ''' <summary>
    ''' The header boxes are emptied, not reloaded, so get_cliche or typing must refill them.
    ''' </summary>
    Private Sub Logo_Closing(ByVal sender As System.Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles MyBase.Closing
        form1.Enabled = True
        form1.Field1Box.Text = ""
        form1.Field2Box.Text = ""
        form1.Field3Box.Text = ""
        form1.Field4Box.Text = ""
        form1.Field5Box.Text = ""
        form1.Field6Box.Text = ""
        form1.Field7Box.Text = ""
        form1.Field8Box.Text = ""
        form1.Field9Box.Text = ""
        form1.Field10Box.Text = ""
        form1.Field11Box.Text = ""
    End Sub
    Private Sub ini()
        Dim strArchivo, sSysDir As String
        '
        sSysDir = Space(MAX_PATH)
        ' The buffer is filled with NULs so that, after the API writes the path, trimming Chr(0)
        ' leaves only the path.
        sSysDir = sSysDir.Replace(" ", Chr(0))
        GetSystemDirectoryA(sSysDir, Len(sSysDir))

        strArchivo = sSysDir.Trim(Chr(0))

        Dim c As Integer
        Dim sLinea As String
        '
        strArchivo = strArchivo & "\bemafi32.ini"
        ' FileMode.Open needs the file to exist. Reading starts at the beginning and stops at the
        ' first PUERTA line or at the end.
        Dim fs As New FileStream(strArchivo, FileMode.Open, FileAccess.Read)
        Dim ar As New StreamReader(fs)
        ar.BaseStream.Seek(0, SeekOrigin.Begin)
        Do While ar.Peek() > -1
            '
            sLinea = ar.ReadLine
            ' Guards the 6-character Substring. Only the first line starting with PUERTA, in any
            ' case, is used; "Puerta=COM2" gives "COM2", "PUERTA=COM10" gives "COM10", and a line
            ' with no COM leaves the port as it is.
            If Len(sLinea) > 6 Then
                If sLinea.Substring(0, 6).ToUpper = "PUERTA" Then
                    c = sLinea.ToUpper.LastIndexOf("COM")
                    If c > -1 Then
                        AxLogo.PortName = sLinea.Substring(c).Trim
                    End If
                    Exit Do
                End If
            End If
        Loop
        ar.Close()
    End Sub
End Class
