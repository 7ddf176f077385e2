Imports System.Net
Imports System.Reflection
Imports System.Threading
Imports CriminalComplaint

<Assembly: Apartment(ApartmentState.STA)>

''' <summary>
''' Answers the modal dialogs a job opens, in the order given, from a Windows Forms timer that ticks
''' inside their message loops. Each step acts on the topmost modal form once it is a new one.
''' </summary>
Friend Class Ui
    Private Shared ReadOnly Steps As New Queue(Of Action(Of Form))
    Private Shared WithEvents Ticker As New System.Windows.Forms.Timer With {.Interval = 50}
    Private Shared _lastForm As Form
    ''' <summary>Caption and message of every modal form a step acted on, e.g. "Missing Input: ...".</summary>
    Public Shared ReadOnly Seen As New List(Of String)

    Public Shared Sub Answer(ParamArray answers As Action(Of Form)())
        For Each a In answers
            Steps.Enqueue(a)
        Next
        _lastForm = Nothing
        Ticker.Start()
    End Sub

    ''' <summary>Closes a message box (or any dialog) with the given result.</summary>
    Public Shared Function Reply(ByVal result As DialogResult) As Action(Of Form)
        Return Sub(f) f.DialogResult = result
    End Function

    ''' <summary>Fails when a step was left unused, and clears the queue for the next test.</summary>
    Public Shared Sub AssertAllAnswered()
        Dim left As Integer = Steps.Count
        Steps.Clear()
        Ticker.Stop()
        Assert.That(left, [Is].EqualTo(0), "dialogs expected but not shown; seen: " & String.Join(" | ", Seen))
    End Sub

    Private Shared Sub Ticker_Tick(ByVal sender As Object, ByVal e As EventArgs) Handles Ticker.Tick
        If Steps.Count = 0 Then Ticker.Stop() : Return
        Dim top As Form = Application.OpenForms.Cast(Of Form)().LastOrDefault(Function(f) f.Modal AndAlso f.Visible)
        If top Is Nothing OrElse top Is _lastForm Then Return
        _lastForm = top
        Dim text As FieldInfo = top.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance)
        Seen.Add(top.Text & If(text Is Nothing, "", ": " & CStr(text.GetValue(top))))
        ' Run after this tick returns: a step that opens another dialog blocks in its message loop,
        ' and the timer does not tick again until this handler has returned.
        top.BeginInvoke(Steps.Dequeue(), top)
    End Sub
End Class

''' <summary>
''' A run folder laid out as the start script does, with stubs/bin first on PATH, the settings the
''' first-run setup leaves and a statute update server on the tests' StatuteUpdateUrl, so that the
''' program's forms start as they do for a user.
''' </summary>
Public MustInherit Class ProgramTestBase
    Protected Shared ReadOnly ShippedData As String = Path.Combine(TestContext.CurrentContext.TestDirectory, "ApplicationData")
    Protected RunFolder As String
    Protected Documents As String
    Private _listener As HttpListener
    Private _served As Byte()
    Private _oldDirectory As String
    Private WithEvents _watchdog As System.Windows.Forms.Timer
    Private _deadline As Date

    <SetUp>
    Public Sub LayOutRunFolder()
        Ui.Seen.Clear()
        _oldDirectory = Environment.CurrentDirectory
        RunFolder = Path.Combine(Path.GetTempPath(), "cc-run-" & Guid.NewGuid().ToString("N"))
        Documents = Path.Combine(RunFolder, "C:/Users/Public/Documents")
        Dim install As String = Path.Combine(RunFolder, "C:/Program Files/PelteViaCountyCircuitClerk/CriminalComplaint/ApplicationData")
        Directory.CreateDirectory(Documents)
        Directory.CreateDirectory(install)
        For Each f In Directory.GetFiles(ShippedData)
            File.Copy(f, Path.Combine(install, Path.GetFileName(f)))
        Next
        Environment.CurrentDirectory = RunFolder
        Environment.SetEnvironmentVariable("CC_OPENED", Path.Combine(RunFolder, "opened"))
        Dim bin As String = Path.GetFullPath(Path.Combine(TestContext.CurrentContext.TestDirectory, "../../../../../stubs/bin"))
        Dim searchPath As String = Environment.GetEnvironmentVariable("PATH")
        If Not searchPath.StartsWith(bin & ":") Then Environment.SetEnvironmentVariable("PATH", bin & ":" & searchPath)
        _deadline = Date.Now.AddSeconds(60)
        _watchdog = New System.Windows.Forms.Timer With {.Interval = 500}
        _watchdog.Start()
        For Each name In {"Agency", "XMLListPath", "XMLOutputPath", "PDFOutputPath", "StatutesPath"}
            Global.CriminalComplaint.My.MySettings.Default(name) = ""
        Next
    End Sub

    <TearDown>
    Public Sub CloseEverything()
        _watchdog.Dispose()
        For Each f In Application.OpenForms.Cast(Of Form)().ToList()
            f.Dispose()
        Next
        StopServer()
        Environment.CurrentDirectory = _oldDirectory
        Try
            Directory.Delete(RunFolder, True)
        Catch ex As IOException
        End Try
        Ui.AssertAllAnswered()
    End Sub

    ''' <summary>
    ''' When a broken job opens a dialog no step expects, closes every modal form after the deadline,
    ''' so that the test fails instead of waiting for ever.
    ''' </summary>
    Private Sub Watchdog_Tick(ByVal sender As Object, ByVal e As EventArgs) Handles _watchdog.Tick
        If Date.Now < _deadline Then Return
        For Each f In Application.OpenForms.Cast(Of Form)().Where(Function(x) x.Modal).ToList()
            f.DialogResult = DialogResult.Cancel
        Next
    End Sub

    ''' <summary>Runs the first-run setup as a user would: the documents folder and agency 050.</summary>
    Protected Sub CompleteFirstRunSetup()
        Dim setup As New CustomSteps
        setup.Show()
        setup.cboMunip.SelectedItem = setup.cboMunip.Items.Cast(Of String)().First(Function(a) a.StartsWith("050"))
        setup.btnOK.PerformClick()
        setup.Close()
    End Sub

    ''' <summary>Serves a statute file where the tests' app.config points the update check.</summary>
    Protected Sub ServeStatutes(ByVal statuteFile As String)
        _served = File.ReadAllBytes(statuteFile)
        _listener = New HttpListener
        _listener.Prefixes.Add("http://127.0.0.1:8766/")
        _listener.Start()
        Dim t As New Thread(AddressOf Serve) With {.IsBackground = True}
        t.Start()
    End Sub

    Private Sub Serve()
        Try
            Do
                Dim context As HttpListenerContext = _listener.GetContext()
                context.Response.OutputStream.Write(_served, 0, _served.Length)
                context.Response.Close()
            Loop
        Catch ex As Exception
            ' The listener was stopped.
        End Try
    End Sub

    Protected Sub StopServer()
        If _listener IsNot Nothing Then _listener.Close()
        _listener = Nothing
    End Sub

    ''' <summary>
    ''' Starts the main form as the program does after setup, serving an unchanged statute file, and
    ''' answers the start-up chooser with Create New, which is left out of Ui.Seen.
    ''' </summary>
    Protected Function StartMainForm() As frmComplaint
        CompleteFirstRunSetup()
        ServeStatutes(Path.Combine(ShippedData, "Statutes.xml"))
        Dim form As New frmComplaint
        Ui.Answer(Sub(d) CType(d, frmChooseNewOpen).btnOK.PerformClick())
        form.Show()
        Ui.AssertAllAnswered()
        Ui.Seen.Clear()
        Return form
    End Function

    ''' <summary>Chooses the statute with this ID in the main form's statute box.</summary>
    Protected Shared Sub SelectStatute(ByVal form As frmComplaint, ByVal statuteId As String)
        Dim box As PelteViaLib.QueryComboBox = CType(form.pnlOffense.Controls("cboStatuteDrop"), PelteViaLib.QueryComboBox)
        box.QueryBoxSelectedItem = box.Controls.OfType(Of ComboBox)().Single().Items.Cast(Of PelteViaLib.QueryComboBoxItem)() _
            .First(Function(i) i.ItemValue IsNot Nothing AndAlso CType(i.ItemValue, LongFormComplaintLibrary.Statute).StatuteID = statuteId)
    End Sub
End Class
