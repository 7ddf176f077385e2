' Runs a setup form that takes a folder for report data and an agency, builds a folder tree there,
' and copies the installed data files into it. On load the form proposes a shared documents
' folder, and the browse button lets the user replace it through a folder dialog run on a separate
' STA thread. OK checks the inputs, creates CriminalComplaint with ReportPDF, ReportXML and
' AppData subfolders, copies every file from the installation's ApplicationData folder into
' AppData, and records the paths and agency in My.Settings. The form's DialogResult tells the
' caller the outcome: OK on success, Cancel when setup fails, and Abort when the user quits.
Imports System.Threading
Imports Microsoft.Win32

Imports LongFormComplaintLibrary
Imports LongFormComplaintLibrary.BLL
Imports LongFormComplaintLibrary.DAL.DALProxy
Imports LongFormComplaintLibrary.DAL
Imports System.IO

Public Class CustomSteps
    ''' <summary>
    ''' Shared documents folder found at load; it serves as the default target and as the folder
    ''' dialog's starting selection.
    ''' </summary>
    Private _AllUserDocuments As String
    Dim gINIFilePath As String
    Public gChargeSources As List(Of ChargeSource)

    ''' <summary>
    ''' Tries the newer public documents location first, then the older all-users location, and
    ''' falls back to the current user's documents folder when neither exists.
    ''' </summary>
    Private Sub CustomSteps_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load

        ' Set up things that are expected to exist
        If System.IO.Directory.Exists("C:/Users/Public") Then
            _AllUserDocuments = "C:/Users/Public/Documents"
        ElseIf System.IO.Directory.Exists("C:/Documents And Settings/All Users/Documents") Then
            _AllUserDocuments = "C:/Documents And Settings/All Users/Documents"
        Else
            _AllUserDocuments = Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments)
        End If

        txtTarget.Text = _AllUserDocuments
        ' Keeps chosenPath in step with the box, so both start at the same folder.
        chosenPath = _AllUserDocuments
        Me.BringToFront()

    End Sub

    Private chooser As FolderBrowserDialog
    ''' <summary>
    ''' Written by ShowFolderChooser on the dialog thread and read back by btnBrowse_Click after
    ''' Join returns.
    ''' </summary>
    Private chosenPath As String = "default"
    Private Sub btnBrowse_Click(sender As System.Object, e As System.EventArgs) Handles btnBrowse.Click
        ' FolderBrowserDialog needs a single-threaded apartment, so it runs on its own STA thread.
        ' Join blocks the form until the dialog closes, which makes chosenPath ready to read on
        ' the next line.
        ' Starting from the box's text keeps a typed folder when the dialog is cancelled.
        chosenPath = txtTarget.Text
        Dim t As New Thread(AddressOf ShowFolderChooser)
        t.SetApartmentState(System.Threading.ApartmentState.STA)
        t.Start()
        t.Join()
        txtTarget.Text = chosenPath
    End Sub

    Private Sub ShowFolderChooser()

        chooser = New FolderBrowserDialog
        chooser.Description = "Choose folder to save CriminalComplaint report data files..."
        chooser.ShowNewFolderButton = True
        chooser.RootFolder = Environment.SpecialFolder.MyComputer
        ' The dialog always opens at the load-time default, not at whatever is currently typed in
        ' the box.
        chooser.SelectedPath = _AllUserDocuments

        Dim result = chooser.ShowDialog()

        If result = Windows.Forms.DialogResult.OK Then
            ' chosenPath changes only on OK. Cancelling the dialog keeps the folder in the box.
            chosenPath = chooser.SelectedPath
        End If
    End Sub

    Private Sub btnOK_Click(sender As System.Object, e As System.EventArgs) Handles btnOK.Click
        Dim phase As String = "Checking Criminal Complaint report data directory..."

        ' Validate target folder exists
        If Not IO.Directory.Exists(txtTarget.Text) Then
            If MessageBox.Show("Are you sure [" & txtTarget.Text & "] is a valid and writeable path?  CriminalComplaint will not function properly without a valid report data directory." & vbNewLine & vbNewLine & "Note: This message may appear if you are using a network path.", "Valid Path?", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = Windows.Forms.DialogResult.No Then
                Exit Sub
            End If
        End If

        ' Do a little data validation
        If cboMunip.SelectedItem Is Nothing Then
            MessageBox.Show("You have not chosen a valid directory to store report files and/or your agency!" & vbNewLine & vbNewLine & _
                            "Please check your input and try again.", "Missing Input", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            Exit Sub
        End If

        Try
            ' Create the required folders.
            phase &= "Creating folders...."
            Dim AppDataPath As String
            ' The file APIs on Windows accept forward slashes, so a target of
            ' C:/Users/Public/Documents gives C:/Users/Public/Documents/CriminalComplaint.
            Dim XMLFolderPath As String = txtTarget.Text & "/CriminalComplaint"

            ' CreateDirectory also creates any missing parent folders, so the root folder and its
            ' three subfolders all exist after these lines.
            If (Not Directory.Exists(XMLFolderPath)) Then Directory.CreateDirectory(XMLFolderPath)
            If (Not Directory.Exists(XMLFolderPath & "/ReportPDF")) Then Directory.CreateDirectory(XMLFolderPath & "/ReportPDF")
            If (Not Directory.Exists(XMLFolderPath & "/ReportXML")) Then Directory.CreateDirectory(XMLFolderPath & "/ReportXML")

            AppDataPath = XMLFolderPath & "/AppData/"

            If (Not Directory.Exists(AppDataPath)) Then Directory.CreateDirectory(AppDataPath)

            ' Copy application data files to target subfolder
            Dim InstallDataSrcDir As String = ""
            Dim inDataFiles() As String

            ' The 64-bit Program Files location is checked before the x86 one; if neither exists,
            ' InstallDataSrcDir stays empty and the Else branch reports failure.
            If Directory.Exists("C:/Program Files/PelteViaCountyCircuitClerk/CriminalComplaint/") Then
                InstallDataSrcDir = "C:/Program Files/PelteViaCountyCircuitClerk/CriminalComplaint/"
            ElseIf Directory.Exists("C:/Program Files (x86)/PelteViaCountyCircuitClerk/CriminalComplaint/") Then
                InstallDataSrcDir = "C:/Program Files (x86)/PelteViaCountyCircuitClerk/CriminalComplaint/"
            End If

            If InstallDataSrcDir.Length > 0 Then
                phase = "Copying application data files from " & InstallDataSrcDir & "ApplicationData/" & " to " & AppDataPath

                If (Not Directory.Exists(AppDataPath)) Then Directory.CreateDirectory(AppDataPath)

                inDataFiles = Directory.GetFiles(InstallDataSrcDir & "ApplicationData/")

                For Each theFile As String In inDataFiles
                    ' This keeps the file name after the last separator. For example, "C:/A/x.xml"
                    ' gives "x.xml".
                    Dim tFile As String = IO.Path.GetFileName(theFile)

                    ' Overwrite is True, so running setup again replaces files copied earlier into
                    ' AppData.
                    File.Copy(InstallDataSrcDir & "ApplicationData/" & tFile, AppDataPath & tFile, True)
                Next

                ' Settings are assigned only after every file has been copied; if a copy throws,
                ' the Catch runs and none of these values is set.
                My.Settings.Agency = cboMunip.SelectedItem.ToString
                My.Settings.XMLListPath = AppDataPath
                My.Settings.XMLOutputPath = XMLFolderPath & "/ReportXML"
                My.Settings.PDFOutputPath = XMLFolderPath & "/ReportPDF"
                ' XMLListPath and StatutesPath both point at AppData, where the copied data files
                ' are placed.
                My.Settings.StatutesPath = AppDataPath

                ' Setting DialogResult closes a modally shown form and returns OK to the caller.
                Me.DialogResult = Windows.Forms.DialogResult.OK
            Else
                MessageBox.Show("Cannot locate installation directory - settings file cannot be written!  " & _
                                "CriminalComplaint configuration has failed, and the application will now exit.", _
                                "Configuration Fail", MessageBoxButtons.OK, MessageBoxIcon.Error)
                Me.DialogResult = System.Windows.Forms.DialogResult.Cancel
            End If
        Catch ex As Exception
            ' phase tells which step failed, either folder creation or copying from the
            ' installation directory, and it appears in the message together with the exception
            ' type.
            MessageBox.Show(System.Environment.UserName & " - Error creating subfolders under " & txtTarget.Text & "!" & vbNewLine & vbNewLine & _
                            "Phase: " & phase & vbNewLine & vbNewLine & _
                            "Message: " & ex.GetType.ToString & " - " & ex.Message & vbNewLine & vbNewLine & _
                            "CriminalComplaint configuration has failed, and the application will now exit.", _
                            "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Me.DialogResult = System.Windows.Forms.DialogResult.Cancel
        End Try
    End Sub

    Private Sub btnCancelChoose_Click(sender As System.Object, e As System.EventArgs) Handles btnCancelChoose.Click
        Dim retval As Windows.Forms.DialogResult = MessageBox.Show("You are leaving without setting a CriminalComplaint report folder!" & vbNewLine & vbNewLine & _
                                             "Without specifying this folder, the application cannot function properly and will exit." & vbNewLine & vbNewLine & _
                                             "Are you sure?", "Cancel", MessageBoxButtons.YesNo, MessageBoxIcon.Warning)

        ' Abort, unlike the Cancel used for failures, marks a deliberate exit; answering No leaves
        ' the form open.
        If retval = Windows.Forms.DialogResult.Yes Then Me.DialogResult = Windows.Forms.DialogResult.Abort

    End Sub

End Class
