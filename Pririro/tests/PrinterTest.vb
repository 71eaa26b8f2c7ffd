Imports System.Reflection

''' <summary>
''' Each test starts with a fresh copy of the sample printer in a folder of its own, and answers
''' every dialog that opens with the next answer given, or OK.
''' </summary>
Public MustInherit Class PrinterTest
    Implements IDisposable

    ''' <summary>
    ''' The GUID in "N" format gives 32 hex digits and no hyphens, so each test instance has a
    ''' folder and printer state of its own.
    ''' </summary>
    Protected ReadOnly Folder As String = Path.Combine(Path.GetTempPath(), "pririro-" & Guid.NewGuid().ToString("N"))
    Protected ReadOnly Dialogs As New List(Of String)
    Private ReadOnly answers As New Queue(Of String)
    ''' <summary>
    ''' A Forms timer ticks through the message loop, which keeps running while a modal dialog is
    ''' shown. That lets it answer dialogs every 20 ms.
    ''' </summary>
    Private WithEvents clock As New Timer With {.Interval = 20}

    Protected Sub New()
        Directory.CreateDirectory(Folder)
        ' The environment variables point the printer at this folder and the system directory at
        ' the test output, so each run starts from the same sample state.
        File.Copy(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "state.txt"), State)
        Environment.SetEnvironmentVariable("PRIRIRO_PRINTER", Folder)
        Environment.SetEnvironmentVariable("PRIRIRO_SYSTEM_DIR", AppDomain.CurrentDomain.BaseDirectory)
        clock.Start()
    End Sub

    Protected ReadOnly Property State As String
        Get
            Return Path.Combine(Folder, "state.txt")
        End Get
    End Property

    Protected ReadOnly Property Tape As String
        Get
            Dim f = Path.Combine(Folder, "tape.txt")
            Return If(File.Exists(f), File.ReadAllText(f), "")
        End Get
    End Property

    Protected Function Value(ByVal key As String) As String
        ' Matching on "key=" keeps "z" from matching "z0001". For the line "rif=J-1", Value("rif")
        ' gives "J-1"; when no line matches, it gives "".
        Return File.ReadAllLines(State).Where(Function(l) l.StartsWith(key & "=")).Select(Function(l) l.Substring(key.Length + 1)).DefaultIfEmpty("").First()
    End Function

    Protected Sub SetState(ByVal key As String, ByVal v As String)
        ' Every line for the key is dropped and one new line is appended at the end. Setting ""
        ' writes "key=", which Value reads back as "".
        File.WriteAllLines(State, File.ReadAllLines(State).Where(Function(l) Not l.StartsWith(key & "=")).Concat({key & "=" & v}))
    End Sub

    Protected Sub Answer(ByVal ParamArray given() As String)
        For Each a In given
            answers.Enqueue(a)
        Next
    End Sub

    ''' <summary>Raises an event of the control as the user's mouse would.</summary>
    Protected Shared Sub Raise(ByVal c As Control, ByVal method As String)
        ' OnClick, OnMouseEnter and the like are protected on Control, so they are reached by
        ' reflection.
        GetType(Control).GetMethod(method, BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(c, {EventArgs.Empty})
    End Sub

    Protected Function Open() As DirectCommForm
        Dim f As New DirectCommForm
        f.Show()
        Return f
    End Function

    Protected Function OpenTests() As FiscalPrinterForm
        Open().TestButton.PerformClick()
        Return Application.OpenForms.OfType(Of FiscalPrinterForm)().Single()
    End Function

    Private Sub clock_Tick(ByVal sender As Object, ByVal e As EventArgs) Handles clock.Tick
        For Each f As Form In Application.OpenForms
            ' Only the first modal form is answered on each tick. A dialog opened by that answer
            ' is handled on a later tick.
            If f.Modal Then
                Dim given As String = If(answers.Count > 0, answers.Dequeue(), "OK")
                Dim box = f.Controls.OfType(Of TextBox)().FirstOrDefault()
                ' A dialog with no TextBox is taken as a message box. Its text is read from the
                ' private field msgbox_text, and First fails the test if no button has the
                ' answer's text.
                If box Is Nothing Then
                    Dialogs.Add(CStr(f.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(f)))
                    f.Controls.OfType(Of Button)().First(Function(b) b.Text = given).PerformClick()
                Else
                    ' For an input box, the first label holds the prompt, and the first button
                    ' confirms the typed answer.
                    Dialogs.Add(f.Controls.OfType(Of Label)().First().Text)
                    box.Text = given
                    f.Controls.OfType(Of Button)().First().PerformClick()
                End If
                Return
            End If
        Next
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        clock.Stop()
        ' ToList copies the forms first, because disposing a form changes Application.OpenForms
        ' while it is being enumerated.
        For Each f In Application.OpenForms.OfType(Of Form)().ToList()
            f.Dispose()
        Next
        Directory.Delete(Folder, True)
    End Sub
End Class
