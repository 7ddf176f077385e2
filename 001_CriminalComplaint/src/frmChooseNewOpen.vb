''' <summary>
''' Lets the user start a new complaint or pick a saved one; ChosenComplaint is set only when an
''' existing one is opened.
''' </summary>
Public Class frmChooseNewOpen
    Public CREATE_NEW_COMPLAINT As Boolean = True
    Private IS_OPENING_APP As Boolean = True
    Public ChosenComplaint As ExistingComplaint
    Public ComplaintList As List(Of ExistingComplaint)

    Public Sub New(ByVal DefaultToCreateNew As Boolean, ByVal IsOpeningApp As Boolean)

        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        IS_OPENING_APP = IsOpeningApp
        ' Cancel asks before it closes (btnCancel_Click), so the button must not close the form itself.
        btnCancel.DialogResult = Windows.Forms.DialogResult.None

        ' Checking this runs rdoOpenExisting_CheckedChanged, which fills the list, so Load fills
        ' it only when Create New is the default.
        If DefaultToCreateNew = False Then
            rdoOpenExisting.Checked = True
        End If

    End Sub

    Private Sub frmChooseNewOpen_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        If Not rdoOpenExisting.Checked Then PopulateExisting()
    End Sub

    Private Sub rdoOpenExisting_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rdoOpenExisting.CheckedChanged
        If rdoOpenExisting.Checked = True Then
            CREATE_NEW_COMPLAINT = False
            PopulateExisting()
            lstPreviousComplaints.Enabled = True
            lstPreviousComplaints.BackColor = Color.White
        End If
    End Sub

    Private Sub rdoCreateNew_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rdoCreateNew.CheckedChanged
        If rdoCreateNew.Checked = True Then
            CREATE_NEW_COMPLAINT = True
            lstPreviousComplaints.Enabled = False
            lstPreviousComplaints.BackColor = Color.FromArgb(255, 200, 200, 200)
            lstPreviousComplaints.ClearSelected()

        End If
    End Sub

    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click

        ' The main form shows again only for a choice this dialog accepts.
        If rdoCreateNew.Checked = True Then
            mdlMain.gComplaintForm.Show()
            Me.DialogResult = Windows.Forms.DialogResult.OK
            Me.Close()
        ElseIf lstPreviousComplaints.SelectedIndex >= 0 AndAlso rdoOpenExisting.Checked = True Then
            mdlMain.gComplaintForm.Show()

            ' The list box rows were added from ComplaintList in the same order, so the selected
            ' index maps straight to a complaint.
            ChosenComplaint = ComplaintList(lstPreviousComplaints.SelectedIndex)

            Me.DialogResult = Windows.Forms.DialogResult.OK
            mdlMain.gComplaintForm.OpenExistingComplaintAndPopulateForm(ChosenComplaint)
            Me.Close()
        Else
            MessageBox.Show("You must select an existing complaint to open!", "Please select...", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
        End If
    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        ' On startup, cancelling ends the application, so it asks first. Otherwise it just closes.
        If IS_OPENING_APP = True Then
            If MessageBox.Show("Are you sure you want to cancel and exit this application?", "Cancel", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = Windows.Forms.DialogResult.Yes Then
                Me.DialogResult = Windows.Forms.DialogResult.Cancel
                Me.Close()
            End If
        ElseIf IS_OPENING_APP = False Then
            Me.Close()
        End If
    End Sub

    ''' <summary>
    ''' Rebuilds the list from file names in gXMLOutputPath. A missing folder gives a warning and
    ''' leaves ComplaintList untouched.
    ''' </summary>
    Private Sub PopulateExisting()
        lstPreviousComplaints.Items.Clear()

        'Store existing complaint objects in a list so they can be retrieved later
        If IO.Directory.Exists(mdlMain.gXMLOutputPath) = False Then
            MessageBox.Show("Unable to locate XML data directory: " & mdlMain.gXMLOutputPath & vbNewLine & vbNewLine & "You may use the CriminalComplaint program, but you won't be able to load previous complaints or save any new ones.  You will only be able to print a Complaint.", "XML Directory Missing", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            Exit Sub
        End If

        Dim Files() As String = IO.Directory.GetFiles(mdlMain.gXMLOutputPath)
        If Files Is Nothing = False And Files.Length > 0 Then
            ComplaintList = New List(Of ExistingComplaint)

            For Each File As String In Files
                If IO.File.Exists(File) = True Then
                    ' The file name gets a leading backslash, which the Replace calls strip. For
                    ' "...\<date>_A_B_C.xml" the parts are "\<date>", "A", "B", "C.xml".
                    Dim FileNameOnly As String = "\" & IO.Path.GetFileName(File)
                    Dim Parts() As String = FileNameOnly.Split("_"c)
                    Dim NewComplaint As ExistingComplaint
                    ' With three parts the last one loses ".xml" and the fourth value is empty.
                    ' A file with fewer than three parts, or a first part that is not a date, is
                    ' not a saved complaint and is skipped.
                    If Parts.Length < 3 OrElse Not IsDate(Parts(0).Replace("\", "")) Then
                        Continue For
                    ElseIf Parts.Length >= 4 Then
                        NewComplaint = New ExistingComplaint(File, IO.File.GetCreationTime(File), IO.File.GetLastWriteTime(File), CDate(Parts(0).Replace("\", "")), Parts(1), Parts(2).Replace("\", ""), Parts(3).Replace(".xml", ""))
                    Else
                        NewComplaint = New ExistingComplaint(File, IO.File.GetCreationTime(File), IO.File.GetLastWriteTime(File), CDate(Parts(0).Replace("\", "")), Parts(1), Parts(2).Replace(".xml", ""), "")
                    End If

                    ComplaintList.Add(NewComplaint)

                End If


            Next

            ' Sort before filling the list box, or the selected indices will not match
            ' ComplaintList.
            ComplaintList.Sort()

            For Each item As ExistingComplaint In ComplaintList
                lstPreviousComplaints.Items.Add(item.DisplayText)

            Next
        End If

    End Sub
End Class
