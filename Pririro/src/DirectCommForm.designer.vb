Partial Class DirectCommForm
    Inherits System.Windows.Forms.Form

    Private Const MAX_PATH As Long = 260

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    Private bit(18, 8) As System.Windows.Forms.Label
    Private cliche As String
    Private _rif1 As String
    Private _nit1 As String
    Private otro As String
    Private CurrentRow As System.Data.DataRow
    Public serial As String
    Public version As String
    Private termica() As Object
    Private matricial() As Object
    Private intervencion() As Object

    Private Declare Function GetSystemDirectoryA Lib "kernel32" (ByVal lpBuffer As String, ByVal uSize As Integer) As Integer

    Public Sub New()
        InitializeComponent()
        crear_cuadro()
    End Sub

    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If components IsNot Nothing Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    Friend WithEvents _rif As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Field2Box As System.Windows.Forms.TextBox
    Friend WithEvents Field3Box As System.Windows.Forms.TextBox
    Friend WithEvents Field4Box As System.Windows.Forms.TextBox
    Friend WithEvents Field5Box As System.Windows.Forms.TextBox
    Friend WithEvents Field6Box As System.Windows.Forms.TextBox
    Friend WithEvents Field7Box As System.Windows.Forms.TextBox
    Friend WithEvents Field8Box As System.Windows.Forms.TextBox
    Friend WithEvents Field9Box As System.Windows.Forms.TextBox
    Friend WithEvents salir As System.Windows.Forms.Button
    Friend WithEvents Field1Box As System.Windows.Forms.TextBox
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Public WithEvents frmComunicacaoDireta As System.Windows.Forms.Form
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Public WithEvents tmrTempo As System.Windows.Forms.Timer
    Friend WithEvents TestButton As System.Windows.Forms.Button
    Friend WithEvents RadioButton1 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton2 As System.Windows.Forms.RadioButton
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents _bitLabels As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents clave As System.Windows.Forms.TextBox
    Friend WithEvents lSerial As System.Windows.Forms.Label
    Friend WithEvents Tserial As System.Windows.Forms.Label
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents Button5 As System.Windows.Forms.Button
    Friend WithEvents Field10Box As System.Windows.Forms.TextBox
    Friend WithEvents Field11Box As System.Windows.Forms.TextBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents total As System.Windows.Forms.RadioButton
    Friend WithEvents firmware As System.Windows.Forms.Label
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents Panel4 As System.Windows.Forms.Panel
    Friend WithEvents CheckHora As System.Windows.Forms.CheckBox
    Friend WithEvents bitmap As System.Windows.Forms.CheckBox
    Friend WithEvents Alinear As System.Windows.Forms.CheckBox
    Friend WithEvents separa As System.Windows.Forms.TextBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents CierreZ As System.Windows.Forms.CheckBox
    Friend WithEvents Validacion As System.Windows.Forms.CheckBox
    Friend WithEvents ventaunalinea As System.Windows.Forms.CheckBox
    Friend WithEvents horaz As System.Windows.Forms.TextBox
    Friend WithEvents CashRegisterBox As System.Windows.Forms.TextBox
    Friend WithEvents tienda As System.Windows.Forms.TextBox
    Friend WithEvents lmodelo As System.Windows.Forms.TextBox
    Friend WithEvents parcial As System.Windows.Forms.RadioButton
    Friend WithEvents Labelhelp As System.Windows.Forms.Label
    Friend WithEvents l_version As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Incluido As System.Windows.Forms.CheckBox
    Friend WithEvents Button6 As System.Windows.Forms.Button
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents tasa1 As System.Windows.Forms.TextBox
    Friend WithEvents tasa2 As System.Windows.Forms.TextBox
    Friend WithEvents tasa3 As System.Windows.Forms.TextBox
End Class
