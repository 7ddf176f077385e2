' Starts the complaint program, loads its settings and lists into module-wide globals, and turns a
' filled complaint form into report documents and an XML file. Main registers a crash logger,
' fills the globals from saved settings (running a setup dialog first when no agency is stored),
' then loads charge sources and may check for a newer statute file. ProcessComplaint copies
' gComplaintForm's controls and gCitationData's charges into one ComplaintReportFields, builds the
' output file names, calls GenerateReport for the PDF or print forms unless only saving, and then
' calls ExportToXML. ImportStatuteQueryList must run before GetStatuteObjectForDisplayString,
' since both use gStatuteLists and the same "ID - Description - Class" display text.
Imports LongFormComplaintLibrary
Imports PelteViaLib
Imports System.IO


Public Module mdlMain

    ''' <summary>
    ''' When True, Main skips the statute file update check; nothing else shown reads it.
    ''' </summary>
    Public CCIT_DEBUGGING As Boolean = False

    ''' <summary>
    ''' Receives the UpdateText progress messages from Main and CheckForUpdates.
    ''' </summary>
    Public gMainForm As frmComplaint
    ''' <summary>
    ''' The form whose controls ProcessComplaint reads through its With block; it must be set before
    ''' ProcessComplaint is called.
    ''' </summary>
    Public gComplaintForm As frmComplaint
    ''' <summary>
    ''' Its ChargeList is the only source of charges that ProcessComplaint copies into the report.
    ''' </summary>
    Public gCitationData As ComplaintReportFields
    Public gSortChargesBySeverity As Boolean
    Public gDataClips As List(Of DataClip)

    Public gINIFilePath As String
    ''' <summary>
    ''' PDF and XML output folders; ProcessComplaint appends "/" and a generated file name to each,
    ''' so they hold no trailing separator of their own.
    ''' </summary>
    Public gPDFOutputPath As String
    Public gXMLOutputPath As String

    ''' <summary>
    ''' Both are cut from the Agency setting in PopulateGlobalVariablesFromApplicationSettings.
    ''' </summary>
    Public gMunicipalityCode As String
    Public gMunicipalityName As String
    ''' <summary>
    ''' Folder of list files; Main loads charge sources and checks for updates only when this folder
    ''' exists.
    ''' </summary>
    Public gListXMLPath As String
    ''' <summary>
    ''' Statute file location, used both to load the statute lists and to check for and download a
    ''' newer file.
    ''' </summary>
    Public gStatutesPath As String
    ''' <summary>
    ''' Filled by each call to ImportStatuteQueryList and searched by
    ''' GetStatuteObjectForDisplayString, which finds nothing useful before the first import.
    ''' </summary>
    Public gStatuteLists As List(Of List(Of Statute))
    Public gChargeSources As List(Of ChargeSource)

    Public gUserWantsToExit As Boolean

    ''' <summary>
    ''' The exception handler is attached first, so a failure while reading settings or loading
    ''' lists is written to the error file instead of passing unlogged.
    ''' </summary>
    Public Sub Main()
        Dim domain = AppDomain.CurrentDomain
        AddHandler domain.UnhandledException, AddressOf HandleUnhandledException

        ' May end the program outright when the user cancels the setup dialog.
        PopulateGlobalVariablesFromApplicationSettings()

        gUserWantsToExit = False
        Application.EnableVisualStyles()

        gMainForm.UpdateText("Loading settings...")

        ' If the folder is missing, gChargeSources stays Nothing and no update check runs, even
        ' outside debugging.
        If Directory.Exists(gListXMLPath) Then
            gChargeSources = GetLists.GetChargeSourceList(gListXMLPath)
            If Not CCIT_DEBUGGING Then
                CheckForUpdates()
            End If
        End If

    End Sub

    ''' <summary>
    ''' With no stored agency, runs the CustomSteps dialog; any result other than OK stops the
    ''' program. After OK, the Agency setting is read again as it then stands, so it must hold at
    ''' least six characters for the slicing below.
    ''' </summary>
    Public Sub PopulateGlobalVariablesFromApplicationSettings()
        If My.Settings.Agency Is Nothing OrElse _
            My.Settings.Agency.Length = 0 Then
            Dim f As New CustomSteps

            Dim dr As DialogResult = f.ShowDialog()

            If dr <> Windows.Forms.DialogResult.OK Then
                Try
                    Application.Exit()
                Catch ex As Exception

                End Try
                ' Application.Exit returns here, where the main form is still being built, so End
                ' stops the program before the empty agency is read.
                End
            End If
        End If

        ' The first three characters become the code and everything from index 6 onward the name;
        ' characters 3 to 5 are skipped. For an Agency value "XYZ---Town" the code is "XYZ" and
        ' the name "Town".
        gMunicipalityCode = My.Settings.Agency.Substring(0, 3)
        gMunicipalityName = My.Settings.Agency.Substring(6, My.Settings.Agency.Length - 6)
        gListXMLPath = My.Settings.XMLListPath
        gXMLOutputPath = My.Settings.XMLOutputPath
        gPDFOutputPath = My.Settings.PDFOutputPath
        gStatutesPath = My.Settings.StatutesPath
    End Sub

    ''' <summary>
    ''' Reloads gStatuteLists from the statute file and returns one group per non-empty list. Each
    ''' group starts with a header item for the first statute's case type, followed by one item per
    ''' statute. Lists that are Nothing or empty are skipped, so the result may hold fewer groups
    ''' than gStatuteLists.
    ''' </summary>
    Public Function ImportStatuteQueryList() As List(Of List(Of PelteViaLib.QueryComboBoxItem))
        gStatuteLists = GetLists.Get2DStatuteList(gStatutesPath)
        Dim result As New List(Of List(Of PelteViaLib.QueryComboBoxItem))

        Dim comboBoxText As String
        Dim comboBoxItem As QueryComboBoxItem

        For Each StatuteList As List(Of Statute) In gStatuteLists
            If Not StatuteList Is Nothing Then
                If StatuteList.Count > 0 Then
                    Dim subResult As New List(Of QueryComboBoxItem)

                    ' The header item carries Nothing in place of a statute, which sets it apart
                    ' from the selectable items after it.
                    subResult.Add(New QueryComboBoxItem(StatuteList(0).CaseTypeDescription, Nothing))

                    For Each Statute As Statute In StatuteList
                        ' This text must match what GetStatuteObjectForDisplayString builds, or
                        ' lookups by display string will fail.
                        comboBoxText = Statute.StatuteID & " - " & Statute.Description & " - " & Statute.ChargeClass
                        comboBoxItem = New QueryComboBoxItem(comboBoxText, Statute)
                        subResult.Add(comboBoxItem)
                    Next

                    result.Add(subResult)
                End If
            End If
        Next

        Return result
    End Function

    ''' <summary>
    ''' Rebuilds the display text for every statute and returns the first whose text equals
    ''' DisplayString, compared case-sensitively under the current culture. Returns Nothing when no
    ''' statute matches. Because gStatuteLists is only set by ImportStatuteQueryList, that import
    ''' must run first.
    ''' </summary>
    Public Function GetStatuteObjectForDisplayString(ByVal DisplayString As String) As LongFormComplaintLibrary.Statute
        Dim comboBoxText As String

        For Each StatuteList As List(Of Statute) In gStatuteLists
            For Each Statute As Statute In StatuteList
                comboBoxText = Statute.StatuteID & " - " & Statute.Description & " - " & Statute.ChargeClass
                If String.Compare(comboBoxText, DisplayString) = 0 Then
                    Return Statute
                End If
            Next
        Next

        Return Nothing
    End Function

    ''' <summary>
    ''' Asks the library whether a newer statute file exists and downloads it when the answer is the
    ''' text "True". The library's replies are plain strings, so every decision here is made by
    ''' string comparison.
    ''' </summary>
    Public Sub CheckForUpdates()
        gMainForm.UpdateText("Checking for Statute file updates...")

        ' Starts as "False" so that a failed check, which only shows a message, leads to no
        ' download.
        Dim result As String = "False"

        Try
            result = LongFormComplaintLibrary.DownloadStatuteFile.CheckForNewStatuteFile(gStatutesPath)
        Catch ex As Exception
            MessageBox.Show("Error calling LongFormComplaintLibrary.DownloadStatuteFile.CheckForNewStatuteFile()!" + vbCrLf + vbCrLf + "Message: " + ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try

        ' Only the exact text "True" starts a download; the download's reply then replaces the
        ' check result.
        If result = "True" Then
            gMainForm.UpdateText("Found new Statute file updates... Downloading now, please wait...")
            result = LongFormComplaintLibrary.DownloadStatuteFile.DownloadStatuteFile(gStatutesPath)
        End If

        gMainForm.UpdateText("Found new Statute file updates... Downloading now...DONE!")

        ' A reply of "False" or any other text without "Error" shows no message.
        If result = "Statute data file has been updated!" Or result.Contains("Error") Then
            MessageBox.Show(result, "Statute File Update", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End If
    End Sub

    ''' <summary>
    ''' Print prints the PDF and deletes it after a pause, PDF opens it, PrintAndPDF prints and
    ''' keeps it, and SaveOnly skips the documents and writes only the XML.
    ''' </summary>
    Public Enum OutputOption
        Print
        PDF
        PrintAndPDF
        SaveOnly
    End Enum

    ''' <summary>
    ''' Builds the report data from the form and the citation charges, derives the file names,
    ''' produces the documents unless SaveOnly is chosen, and then writes the XML. The value
    ''' returned is the XML export's outcome alone, since resultOK is overwritten by ExportToXML
    ''' after GenerateReport.
    ''' </summary>
    Public Function ProcessComplaint(ByVal ExportMethod As OutputOption, ByVal ReportNumber As String, ByVal CreateWarrant As DialogResult) As Boolean
        Dim resultOK As Boolean = False
        Dim reportData As New ComplaintReportFields

        Dim extraReportPDFFileName As String
        Dim reportPDFFileName As String
        Dim reportXMLFileName As String
        Dim justOneTRcharge As Boolean
        Dim charge As ChargeFields

        With gComplaintForm
            reportData.AOBadge = .txtBadgeNumber.Text
            reportData.AOName = .txtOfficerName.Text
            reportData.ArrestOccurred = .chkArrestOccurred.Checked
            ' Without an arrest, the date gets the 1/1/1900 placeholder and the time is left
            ' empty.
            If .chkArrestOccurred.Checked Then
                reportData.DateOfArrest = .dtArrestDate.Value.Date
                reportData.ArrestTime = .txtArrestTime.Text
            Else
                reportData.DateOfArrest = "1/1/1900"
                reportData.ArrestTime = ""
            End If
            ' When the bond amount option is not chosen, the bond reads "To be set".
            If .rdoBondAmount.Checked Then
                reportData.Bond = .txtBond.Text
            Else
                reportData.Bond = "To be set"
            End If
            reportData.ChargeDate = .dtChargeDate.Value
            reportData.CoDefendants = .rdoCoDefYes.Checked
            reportData.CoDefendantList = ._CoDefendantList
            reportData.Complainant = .txtComplainant.Text
            reportData.DCNNumber = .txtDCNNumber.Text
            reportData.DefAddress = .txtDefAddress.Text
            reportData.DefCity = .txtDefCity.Text
            reportData.DefDLN = .txtDefDLN.Text
            reportData.DefDLNState = .txtDefDLNState.Text
            ' A date of birth that does not parse falls back to today's date, so the field is
            ' never empty.
            If IsDate(.txtDefDOB.Text) Then
                reportData.DefDOB = CDate(.txtDefDOB.Text)
            Else
                reportData.DefDOB = Today
            End If
            reportData.DefFirstName = .txtDefFirst.Text
            reportData.DefGender = .cboDefSex.Text
            reportData.DefLastName = .txtDefLast.Text
            reportData.DefMiddleName = .txtDefMiddle.Text
            reportData.DefPhone = .txtDefPhone.Text
            reportData.DefRace = .cboDefRace.Text
            reportData.DefState = .txtDefState.Text
            reportData.DefSuffix = .cboDefSuffix.Text
            reportData.DefZip = .txtDefZip.Text
            reportData.StatuteClass = .lblClass.Text
            reportData.Municipality = .cboAgency.Text
            ' Without a chosen court date, NextDate is given the text "To be set" instead of a
            ' date.
            If .rdoCourtDate.Checked Then
                reportData.NextDate = .dtCourtDate.Value
            Else
                reportData.NextDate = "To be set"
            End If
            reportData.NextTime = .cboCourtTime.Text
            reportData.ReportNumber = .txtReportNumber.Text
            reportData.SAONumber = .txtSAONumber.Text
            reportData.SwornDate = .dtSwornDate.Value
            ' The warrantless date is always the fixed 01/01/1900 value, whatever the warrantless
            ' option says.
            reportData.WarrantlessDate = "01/01/1900"
            reportData.WarrantlessArrest = .rdoWarrantlessYes.Checked

            If Not ._VehicleInfo Is Nothing Then
                reportData.VehicleInfo = ._VehicleInfo
            Else
                reportData.VehicleInfo = Nothing
            End If

            ' Every name is folder + "/" + charge date as yyyy-MM-dd + "_" + trimmed last name +
            ' "_" + trimmed first name, then an optional "_" + report number and a suffix. With
            ' report number R1 the complaint becomes "<folder>/<yyyy-MM-dd>_Last_First_R1.pdf" and
            ' the warrant "<...>_R1-ArrestWarrant.pdf".
            reportXMLFileName = gXMLOutputPath
            reportPDFFileName = gPDFOutputPath
            extraReportPDFFileName = gPDFOutputPath
            Dim noticeOfArrestPDF = gPDFOutputPath

            ' The report number enters the names only when it is non-blank after trimming; it is
            ' then added untrimmed.
            If reportData.ReportNumber IsNot Nothing AndAlso reportData.ReportNumber.Trim.Length > 0 Then
                reportXMLFileName &= "/" + String.Format("{0:yyyy-MM-dd}", (reportData.ChargeDate)) + "_" +
                    reportData.DefLastName.Trim + "_" + reportData.DefFirstName.Trim + "_" + reportData.ReportNumber + ".xml"
                reportPDFFileName &= "/" + String.Format("{0:yyyy-MM-dd}", (reportData.ChargeDate)) + "_" +
                    reportData.DefLastName.Trim + "_" + reportData.DefFirstName.Trim + "_" + reportData.ReportNumber + ".pdf"
                extraReportPDFFileName &= "/" + String.Format("{0:yyyy-MM-dd}", (reportData.ChargeDate)) + "_" +
                    reportData.DefLastName.Trim + "_" + reportData.DefFirstName.Trim + "_" + reportData.ReportNumber + "-ArrestWarrant.pdf"
                noticeOfArrestPDF &= "/" + String.Format("{0:yyyy-MM-dd}", (reportData.ChargeDate)) + "_" +
                    reportData.DefLastName.Trim + "_" + reportData.DefFirstName.Trim + "_" + reportData.ReportNumber + "-NoticeOfArrestWithoutWarrant.pdf"
            Else
                reportXMLFileName &= "/" + String.Format("{0:yyyy-MM-dd}", (reportData.ChargeDate)) + "_" +
                    reportData.DefLastName.Trim + "_" + reportData.DefFirstName.Trim + ".xml"
                reportPDFFileName &= "/" + String.Format("{0:yyyy-MM-dd}", (reportData.ChargeDate)) + "_" +
                    reportData.DefLastName.Trim + "_" + reportData.DefFirstName.Trim + ".pdf"
                extraReportPDFFileName &= "/" + String.Format("{0:yyyy-MM-dd}", (reportData.ChargeDate)) + "_" +
                    reportData.DefLastName.Trim + "_" + reportData.DefFirstName.Trim + "-ArrestWarrant.pdf"
                noticeOfArrestPDF &= "/" + String.Format("{0:yyyy-MM-dd}", (reportData.ChargeDate)) + "_" +
                    reportData.DefLastName.Trim + "_" + reportData.DefFirstName.Trim + "-NoticeOfArrestWithoutWarrant.pdf"
            End If

            ' For a warrantless arrest the extra document is the notice, matching GenerateReport,
            ' which exports NoticeOfArrestWithoutWarrant instead of the warrant in that case.
            If reportData.WarrantlessArrest Then
                extraReportPDFFileName = noticeOfArrestPDF
            End If

            'get through here and you will create the messages and print versions of the complaint
            justOneTRcharge = True
            If Not gCitationData.ChargeList Is Nothing AndAlso gCitationData.ChargeList.Count > 0 Then
                For Each charge In gCitationData.ChargeList
                    reportData.ChargeList.Add(charge)
                    If charge.CaseType = "CF" OrElse charge.CaseType = "CM" Then
                        justOneTRcharge = False
                    End If
                Next
            End If

            ' With SaveOnly, no document is made and the notice below is not shown.
            If Not ExportMethod = OutputOption.SaveOnly Then
                If justOneTRcharge = True Then
                    MessageBox.Show("This Complaint has no Felony or Misdemeanor charges, so each charge will appear on its own Complaint document. All other generated forms will include all charges together as applicable." + _
                        vbCrLf + vbCrLf + "Please click 'OK' to continue processing Complaint data.", "Info Message", MessageBoxButtons.OK, MessageBoxIcon.Information)
                End If
                resultOK = GenerateReport(reportData, ExportMethod, ReportNumber, reportPDFFileName, CreateWarrant, extraReportPDFFileName, justOneTRcharge)
            End If

            ' The XML is written in every mode, after any documents, and decides the return value.
            If ExportToXML(reportData, reportXMLFileName) Then
                resultOK = True
            Else
                resultOK = False
            End If
        End With

        Return resultOK
    End Function

    ''' <summary>
    ''' Fills a one-row dataset from the report data, exports the complaint either once with all
    ''' charges or once per charge, and, when CreateWarrant is Yes, exports a warrant or a notice as
    ''' well. Each PDF is opened or printed according to ExportMethod. Any exception shows a message
    ''' and returns False; files already exported before it stay on disk.
    ''' </summary>
    Public Function GenerateReport(ByVal reportData As ComplaintReportFields, ByVal ExportMethod As OutputOption, ByVal ReportNumber As String, _
        ByVal PDFFileName As String, ByVal CreateWarrant As DialogResult, ByVal ExtraReportPDFFileName As String, ByVal OnlyTRcharges As Boolean) As Boolean
        Dim result As Boolean = False
        Try
            Dim cData As New dsComplaintData

            'fill simple one record table
            cData.LongFormComplaint.Rows.Add()
            Dim complaintRow As dsComplaintData.LongFormComplaintRow
            complaintRow = cData.LongFormComplaint.Rows(0)
            complaintRow.AOBadge = reportData.AOBadge
            complaintRow.AOName = reportData.AOName
            complaintRow.ArrestTime = reportData.ArrestTime
            complaintRow.Bond = reportData.Bond
            complaintRow.ChargeDate = reportData.ChargeDate
            complaintRow.CoDefendants = reportData.CoDefendants
            ' Co-defendants are joined with "; " and stored in the CaseNumber column; {"A", "B"}
            ' gives "A; B".
            If reportData.CoDefendants AndAlso Not reportData.CoDefendantList Is Nothing AndAlso reportData.CoDefendantList.Count > 0 Then
                Dim coDefText = ""
                For Each coDef In reportData.CoDefendantList
                    coDefText &= coDef + "; "
                Next
                ' Cuts the trailing "; " left by the loop; the Count check above keeps this from
                ' running on an empty text.
                coDefText = coDefText.Substring(0, coDefText.Length - 2)
                complaintRow.CaseNumber = coDefText
            End If
            complaintRow.Complainant = reportData.Complainant
            complaintRow.ComplaintID = reportData.ComplaintID
            complaintRow.DateOfArrest = reportData.DateOfArrest
            complaintRow.DCNNumber = reportData.DCNNumber
            complaintRow.DefAddress = reportData.DefAddress
            complaintRow.DefCity = reportData.DefCity
            complaintRow.DefDLN = reportData.DefDLN
            complaintRow.DefDLNState = reportData.DefDLNState
            complaintRow.DefDOB = reportData.DefDOB
            complaintRow.DefFirstName = reportData.DefFirstName
            complaintRow.DefGender = reportData.DefGender
            complaintRow.DefLastName = reportData.DefLastName
            complaintRow.DefMiddleName = reportData.DefMiddleName
            complaintRow.DefPhone = reportData.DefPhone
            complaintRow.DefRace = reportData.DefRace
            complaintRow.DefSSN = reportData.DefSSN
            complaintRow.DefState = reportData.DefState
            complaintRow.DefSuffix = reportData.DefSuffix
            complaintRow.DefZip = reportData.DefZip
            complaintRow.Municipality = reportData.Municipality
            complaintRow.NextDate = reportData.NextDate
            complaintRow.NextTime = reportData.NextTime
            complaintRow.ReportNumber = reportData.ReportNumber
            complaintRow.SAONumber = reportData.SAONumber
            complaintRow.StatuteClass = reportData.StatuteClass
            complaintRow.SwornDate = reportData.SwornDate
            ' Stored as "Yes" or "No" text, which the warrant choice below compares against.
            If reportData.WarrantlessArrest Then
                complaintRow.WarrantlessArrest = "Yes"
            Else
                complaintRow.WarrantlessArrest = "No"
            End If
            complaintRow.WarrantlessDate = reportData.WarrantlessDate
            complaintRow.NumberOfCharges = reportData.ChargeList.Count
            If Not reportData.VehicleInfo Is Nothing Then
                complaintRow.VehLicensePlateNum = reportData.VehicleInfo.LicensePlateNumber.ToUpper
                complaintRow.VehLicensePlateState = reportData.VehicleInfo.LicensePlateState.ToUpper
                complaintRow.VehMake = reportData.VehicleInfo.Make.ToUpper
                ' Both years are padded to four digits, so 99 becomes "0099".
                complaintRow.VehRegYear = reportData.VehicleInfo.RegistrationYear.ToString("0000")
                complaintRow.VehType = reportData.VehicleInfo.VehicleType.ToUpper
                complaintRow.VehVIN = reportData.VehicleInfo.VIN.ToUpper
                complaintRow.VehYear = reportData.VehicleInfo.VehicleYear.ToString("0000")
            End If

            ' When no charge is CF or CM, each charge gets its own complaint: the count shows 1
            ' and the file name gains a -ChgNN suffix, so "X.pdf" becomes "X-Chg01.pdf",
            ' "X-Chg02.pdf" and so on. Replace changes each ".pdf" in the path.
            If OnlyTRcharges Then
                complaintRow.NumberOfCharges = 1
                Dim i As Integer = 1
                For Each charge In reportData.ChargeList
                    ' Clearing first leaves only the current charge in the table for this export.
                    cData.Charge.Rows.Clear()
                    cData.Charge.Rows.Add(New Object() {charge.ChargeOrderNum, _
                                                        charge.ComplaintID, _
                                                        charge.StatuteID, _
                                                        charge.StatuteDesc, _
                                                        charge.StatuteChapter, _
                                                        charge.StatuteSection, _
                                                        charge.DescriptionOfOffense, _
                                                        charge.ChargeClass, _
                                                        charge.CaseType, _
                                                        charge.StatuteAct})
                    Dim reportPDF = PDFFileName.Replace(".pdf", "-Chg" + i.ToString("00") + ".pdf")
                    generateReportHelper(cData, reportPDF, ExportMethod)
                    i += 1
                Next
                ' Restores the full count so the warrant or notice below reports every charge.
                complaintRow.NumberOfCharges = reportData.ChargeList.Count
            End If

            ' Rebuilds the charge table with all charges, which both the combined complaint and
            ' the warrant or notice read.
            cData.Charge.Rows.Clear()
            For Each charge In reportData.ChargeList
                cData.Charge.Rows.Add(New Object() {charge.ChargeOrderNum, _
                                                    charge.ComplaintID, _
                                                    charge.StatuteID, _
                                                    charge.StatuteDesc, _
                                                    charge.StatuteChapter, _
                                                    charge.StatuteSection, _
                                                    charge.DescriptionOfOffense, _
                                                    charge.ChargeClass, _
                                                    charge.CaseType, _
                                                    charge.StatuteAct})
            Next

            ' The combined complaint is made only when the per-charge complaints above were not.
            If Not OnlyTRcharges Then
                generateReportHelper(cData, PDFFileName, ExportMethod)
            End If

            'handle the WarrantOfArrest, only for if not a warrantlessArrest
            'or the NoticeOfArrestWithoutWarrant if it is a warrantless arrest
            If CreateWarrant = Windows.Forms.DialogResult.Yes Then
                If complaintRow.WarrantlessArrest = "No" Then
                    Dim repDocWarr As New WarrantOfArrest
                    repDocWarr.SetDataSource(cData)
                    repDocWarr.ExportToDisk(CrystalDecisions.Shared.ExportFormatType.PortableDocFormat, ExtraReportPDFFileName)
                    repDocWarr.Close()
                Else
                    Dim repDocNotice As New NoticeOfArrestWithoutWarrant
                    repDocNotice.SetDataSource(cData)
                    repDocNotice.ExportToDisk(CrystalDecisions.Shared.ExportFormatType.PortableDocFormat, ExtraReportPDFFileName)
                    repDocNotice.Close()
                End If

                ' Opens or prints the extra PDF the same way generateReportHelper treats the
                ' complaint.
                If ExportMethod = OutputOption.PDF Then
                    StartShell(New ProcessStartInfo(ExtraReportPDFFileName))
                ElseIf ExportMethod = OutputOption.Print OrElse ExportMethod = OutputOption.PrintAndPDF Then
                    Dim info As New System.Diagnostics.ProcessStartInfo()
                    info.UseShellExecute = True
                    info.Verb = "print"
                    info.WindowStyle = ProcessWindowStyle.Hidden
                    info.FileName = ExtraReportPDFFileName

                    Dim p As Process = StartShell(info)

                    If ExportMethod = OutputOption.Print Then
                        ' The three-second pause gives the print handler time to read the file
                        ' before it is deleted; only Print deletes, PrintAndPDF keeps the file.
                        Threading.Thread.Sleep(3000)
                        File.Delete(ExtraReportPDFFileName)
                        ' Start gives Nothing when the file went to a viewer that was already running.
                        If p IsNot Nothing Then p.Close()
                    End If
                End If
            End If

            result = True
        Catch ex As Exception
            MessageBox.Show("Error generating report!" + vbCrLf + vbCrLf + "Message: " + ex.Message, "Report Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            result = False
        End Try

        Return result
    End Function

    ''' <summary>
    ''' Exports the complaint report from the dataset to PDFFileName, then opens it for PDF or
    ''' prints it for Print and PrintAndPDF; for other options the file is only written. Print
    ''' removes the file again after a pause.
    ''' </summary>
    Private Sub generateReportHelper(ByVal complaintData As dsComplaintData, ByVal PDFFileName As String, ByVal ExportMethod As OutputOption)
        Dim repDoc As New LongFormComplaint
        repDoc.SetDataSource(complaintData)
        repDoc.ExportToDisk(CrystalDecisions.Shared.ExportFormatType.PortableDocFormat, PDFFileName)
        ' Closing releases the report engine's job, which would otherwise stay open per export.
        repDoc.Close()

        If ExportMethod = OutputOption.PDF Then
            StartShell(New ProcessStartInfo(PDFFileName))
        ElseIf ExportMethod = OutputOption.Print OrElse ExportMethod = OutputOption.PrintAndPDF Then
            Dim info As New System.Diagnostics.ProcessStartInfo()
            info.UseShellExecute = True
            info.Verb = "print"
            info.WindowStyle = ProcessWindowStyle.Hidden
            info.FileName = PDFFileName

            Dim p As Process = StartShell(info)

            If ExportMethod = OutputOption.Print Then
                ' Waits before deleting so the print handler can finish reading the file.
                Threading.Thread.Sleep(3000)
                File.Delete(PDFFileName)
                If p IsNot Nothing Then p.Close()
            End If
        End If
    End Sub

    ''' <summary>
    ''' Opens or prints a file through the desktop. Mono on Unix does not hand a document to the
    ''' desktop's handler itself, so there the file goes to xdg-open by name.
    ''' </summary>
    Private Function StartShell(ByVal info As ProcessStartInfo) As Process
        ' On Unix only the file name is carried over, so the print verb and hidden window are not
        ' passed on and the file is opened instead. The name is wrapped in quotes so paths with
        ' spaces reach xdg-open as one argument.
        If Environment.OSVersion.Platform = PlatformID.Unix Then
            info = New ProcessStartInfo("xdg-open", """" & info.FileName & """")
        End If
        Return System.Diagnostics.Process.Start(info)
    End Function

    ''' <summary>
    ''' Writes the report as XML by reflection: each property becomes an element holding its value,
    ''' ChargeList becomes nested Charge elements with every charge property, CoDefendantList
    ''' becomes one "; "-joined element, and VehicleInfo is flattened into Veh elements or left out
    ''' when Nothing. ChargeArray is never written. Element order follows what GetProperties
    ''' returns. Any write error returns False, and the writer is closed in every case.
    ''' </summary>
    Public Function ExportToXML(ByVal reportData As ComplaintReportFields, ByVal XMLFileName As String) As Boolean
        'create file for export to VSTOD (all done with streamWriter)
        Dim writer As New StreamWriter(XMLFileName)

        Try
            'writes single record
            writer.WriteLine("<?xml version=""1.0"" ?>")
            'writes starting tag in XML
            writer.WriteLine("<CriminalComplaint>")
            '****Write out item fields
            Dim tType As Type = reportData.GetType
            Dim pInfo() As System.Reflection.PropertyInfo = tType.GetProperties
            For Each p As System.Reflection.PropertyInfo In pInfo
                'check for list of charges, an array, or the co-defendant list
                If Not p.Name = "ChargeList" AndAlso Not p.Name = "ChargeArray" AndAlso Not p.Name = "CoDefendantList" AndAlso Not p.Name = "VehicleInfo" Then
                    'writes tag + value + close tag
                    writer.WriteLine(vbTab + "<" + p.Name + ">" & XmlText(p.GetValue(reportData, Nothing)) & "</" & p.Name & ">")
                ElseIf p.Name = "ChargeList" Then
                    writer.WriteLine(vbTab + "<ChargeList>")
                    ' Every public property of each charge is written, so a property added to
                    ' ChargeFields appears in the XML without further change.
                    Dim lst As List(Of ChargeFields) = p.GetValue(reportData, Nothing)
                    For Each charge In lst
                        Dim chargeType As Type = charge.GetType
                        Dim chargePInfo As System.Reflection.PropertyInfo() = chargeType.GetProperties
                        writer.WriteLine(vbTab + vbTab + "<Charge>")
                        For Each chargeP As System.Reflection.PropertyInfo In chargePInfo
                            writer.WriteLine(vbTab + vbTab + vbTab + "<" + chargeP.Name + ">" & XmlText(chargeP.GetValue(charge, Nothing)) & "</" & chargeP.Name & ">")
                        Next
                        writer.WriteLine(vbTab + vbTab + "</Charge>")
                    Next
                    writer.WriteLine(vbTab + "</ChargeList>")
                ElseIf p.Name = "CoDefendantList" Then
                    ' When the list is Nothing or empty, the element is still written, with empty
                    ' text.
                    Dim coDefText = ""
                    If Not p.GetValue(reportData, Nothing) Is Nothing Then
                        Dim lst As List(Of String) = p.GetValue(reportData, Nothing)
                        For Each coDef In lst
                            coDefText &= coDef + "; "
                        Next
                        If coDefText.Length > 0 Then
                            coDefText = coDefText.Substring(0, coDefText.Length - 2)
                        End If
                    End If
                    writer.WriteLine("<CoDefendantList>" + XmlText(coDefText) + "</CoDefendantList>")
                ElseIf p.Name = "VehicleInfo" AndAlso Not reportData.VehicleInfo Is Nothing Then
                    ' Vehicle texts are written upper-cased, as in the report dataset.
                    writer.WriteLine(vbTab + "<VehLicensePlateNum>" + XmlText(reportData.VehicleInfo.LicensePlateNumber.ToUpper) + "</VehLicensePlateNum>")
                    writer.WriteLine(vbTab + "<VehLicensePlateState>" + XmlText(reportData.VehicleInfo.LicensePlateState.ToUpper) + "</VehLicensePlateState>")
                    writer.WriteLine(vbTab + "<VehRegYear>" + reportData.VehicleInfo.RegistrationYear.ToString("0000") + "</VehRegYear>")
                    writer.WriteLine(vbTab + "<VehType>" + XmlText(reportData.VehicleInfo.VehicleType.ToUpper) + "</VehType>")
                    writer.WriteLine(vbTab + "<VehMake>" + XmlText(reportData.VehicleInfo.Make.ToUpper) + "</VehMake>")
                    writer.WriteLine(vbTab + "<VehYear>" & reportData.VehicleInfo.VehicleYear & "</VehYear>")
                    writer.WriteLine(vbTab + "<VehVIN>" + XmlText(reportData.VehicleInfo.VIN.ToUpper) + "</VehVIN>")
                End If
            Next

            'CLOSER
            writer.WriteLine("</CriminalComplaint>")

            Return True
        Catch ex As Exception
            Return False
        Finally
            If Not writer Is Nothing Then
                writer.Close()
                writer = Nothing
            End If
        End Try
    End Function

    ''' <summary>
    ''' The value as element text, with the ampersand and the angle brackets, which XML text may not
    ''' hold as they are, written as entities. Nothing gives "".
    ''' </summary>
    Private Function XmlText(ByVal value As Object) As String
        Return ("" & value).Replace("&", "&amp;").Replace("<", "&lt;").Replace(">", "&gt;")
    End Function

    ''' <summary>
    ''' Writes whether the runtime is terminating and the exception message to
    ''' CriminalComplaintError.txt in the first shared documents folder that exists, else in the
    ''' user's documents folder, then asks the application to exit. Each crash replaces the earlier
    ''' file's contents.
    ''' </summary>
    Public Sub HandleUnhandledException(ByVal sender As Object, ByVal args As UnhandledExceptionEventArgs)
        Dim e As Exception = DirectCast(args.ExceptionObject, Exception)
        Dim writer As StreamWriter
        Dim errorText As String = "Runtime terminating: " & args.IsTerminating & vbCrLf & vbCrLf & "HandleUnhandledException caught : " & e.Message

        If Directory.Exists("C:/Users/Public/Documents") Then
            writer = New StreamWriter("C:/Users/Public/Documents/CriminalComplaintError.txt")
        ElseIf Directory.Exists("C:/Documents And Settings/All Users/Documents") Then
            writer = New StreamWriter("C:/Documents And Settings/All Users/Documents/CriminalComplaintError.txt")
        Else
            writer = New StreamWriter(Environment.GetFolderPath(Environment.SpecialFolder.Personal) + "/CriminalComplaintError.txt")
        End If

        writer.Write(errorText)
        writer.Close()
        writer = Nothing

        Application.Exit()
    End Sub


    ''' <summary>
    ''' Shared helpers that turn database or form values into fixed text formats, giving a
    ''' placeholder for DBNull, Nothing or blank input.
    ''' </summary>
    Public Class FormatValues

        '*******************************************************************
        ' FUNCTION: FormatMoney
        '*******************************************************************
        Public Shared Function FormatMoney(ByVal TheMoney As Object) As String

            'Check for empty object
            If TypeOf TheMoney Is DBNull OrElse TheMoney Is Nothing OrElse Trim(TheMoney) = "" Then
                Return "0.00"
            End If

            ' Two decimals with group separators under the current culture, so 1234.5 gives
            ' "1,234.50"; DBNull, Nothing or blank gives "0.00".
            Return String.Format("{0:###,##0.00}", TheMoney)
        End Function

        '*******************************************************************
        ' FUNCTION: FormatDateAsChar
        ' BUGS: Note that the date is formatted MM-dd-yyyy
        '*******************************************************************
        Public Shared Function FormatDateAsChar(ByVal TheDate As Object) As String
            'Local variables
            Dim boolDataValid As Boolean

            ' The DBNull and Nothing tests come first, so Trim only sees a real value.
            boolDataValid = Not (TypeOf TheDate Is DBNull) AndAlso TheDate IsNot Nothing AndAlso Trim(TheDate) <> ""

            'Check data
            If boolDataValid Then
                ' A value that parses gives month-day-year with dashes, such as "03-05-2021" for
                ' the fifth of March; blank gives "00-00-0000".
                Return String.Format("{0:MM-dd-yyyy}", CDate(TheDate))
            Else
                Return "00-00-0000"
            End If

        End Function

        '*******************************************************************
        ' FUNCTION: FormatDateAsCharWithSlashes
        ' BUGS: Note that the date is formatted MM/dd/yyyy
        '*******************************************************************
        Public Shared Function FormatDateAsCharWithSlashes(ByVal TheDate As Object) As String
            'Local variables
            Dim boolDataValid As Boolean

            boolDataValid = Not (TypeOf TheDate Is DBNull) AndAlso TheDate IsNot Nothing AndAlso Trim(TheDate) <> ""

            'Check data
            If boolDataValid Then
                ' "{0:d}" uses the current culture's short date pattern, so the order and
                ' separators follow that culture.
                Return String.Format("{0:d}", CDate(TheDate))
            Else
                Return "00/00/0000"
            End If

        End Function

        '*******************************************************************
        ' FUNCTION: FormatDateAsDate
        ' BUGS: Note that the date is formatted yyyy-MM-dd
        '*******************************************************************
        Public Shared Function FormatDateAsDate(ByVal TheDate As Object) As String
            'Local variables
            Dim boolDataValid As Boolean

            boolDataValid = Not (TypeOf TheDate Is DBNull) AndAlso TheDate IsNot Nothing AndAlso Trim(TheDate) <> ""

            'Check data
            If boolDataValid Then
                ' Gives year-month-day, while the blank placeholder keeps the "00-00-0000" shape.
                Return String.Format("{0:yyyy-MM-dd}", CDate(TheDate))
            Else
                Return "00-00-0000"
            End If

        End Function

        '*******************************************************************
        ' FUNCTION: FormatTime
        ' BUGS: Note that the time is formatted HH:mm:ss. tt not used.
        '*******************************************************************
        Public Shared Function FormatTime(ByVal TheTime As Object) As String
            'Local variables
            Dim strHrMiSe As String
            Dim strTimeParts() As String


            ' Only values containing a colon are parsed; anything else, or blank, gives
            ' "00:00:00".
            If Not TypeOf TheTime Is DBNull AndAlso Not TheTime Is Nothing AndAlso Not Trim(TheTime) = "" AndAlso TheTime.ToString.IndexOf(":") <> -1 Then
                Dim separator() As Char = ":"
                ' At most three parts are taken, and seconds are always written as ":00" whatever
                ' the input holds.
                strTimeParts = TheTime.Split(separator, 3)

                ' An hour above 12 is taken as 24-hour time: "14:30" gives "14:30:00", with the
                ' minute part trimmed but kept whole.
                If CInt(strTimeParts(0)) > 12 Then
                    strHrMiSe = String.Format("{0:00}", strTimeParts(0))
                    strHrMiSe &= ":" & Trim(strTimeParts(1)) & ":00"
                Else
                    If InStr(TheTime, "PM") Then
                        ' "PM" adds 12 to the hour below 12, and Left keeps the two minute digits and
                        ' drops the suffix: "2:30 PM" gives "14:30:00", "12:15 PM" gives "12:15:00".
                        strHrMiSe = String.Format("{0:00}", CInt(strTimeParts(0)) Mod 12 + 12)
                        strHrMiSe &= ":" & Left(strTimeParts(1), 2) & ":00"
                    Else
                        ' The hour is padded to two digits, and "12:15 AM" gives "00:15:00".
                        strHrMiSe = String.Format("{0:00}", If(InStr(TheTime, "AM") > 0, CInt(strTimeParts(0)) Mod 12, CInt(strTimeParts(0))))
                        strHrMiSe &= ":" & Left(strTimeParts(1), 2) & ":00"
                    End If
                End If

            Else
                strHrMiSe = "00:00:00"
            End If

            Return strHrMiSe

        End Function

        '*******************************************************************
        ' FUNCTION: FormatAsDateTime
        ' BUGS: Note that the date time is formatted yyyy-MM-dd-HH-mm
        '*******************************************************************
        Public Shared Function FormatAsDateTime(ByVal DateString As Object) As DateTime

            ' Anything that is not a parsable date, including Nothing and DBNull, gives
            ' DateTime.MinValue.
            If Not DateString Is Nothing AndAlso Not TypeOf DateString Is DBNull AndAlso IsDate(DateString) Then
                Return CDate(DateString)
            Else
                Return DateTime.MinValue
            End If

        End Function

        '*******************************************************************
        ' FUNCTION: ValidateCaseNumberFormat
        ' PURPOSE: AppPro case numbers have the format: YYCCCCCC1..n
        ' eg. "20AR1234567890" is 20, AR, then the number... the AppPro application
        ' will either accept the entire case number or with leading zeros dropped - the 
        ' number is right aligned, zero filled
        ' This function checks to see that the number's in the right format
        '*******************************************************************
        Public Shared Function ValidateCaseNumberFormat(ByVal CaseNumber As String) As Collections.Hashtable
            'Local variables
            Dim strCaseNo As String
            Dim strCaseType As String
            Dim strYear As String
            Dim intCount As Integer
            Dim ht As New Collections.Hashtable
            Dim TheFormatIsOK As Boolean = True

            'The length has to be at least 5 digits
            If CaseNumber.Length > 0 And CaseNumber.Length <= 10 Then

                'If the length is not at least 5 the format is wrong - too short
                If CaseNumber.Length < 5 Then
                    ' Lengths 1 to 4 fail here; an empty number or one longer than 10 fails at the
                    ' outer Else.
                    TheFormatIsOK = False
                Else
                    'Separate the parts of the case number
                    strYear = Mid(CaseNumber, 1, 2)
                    ' Mid counts from 1, so the year is characters 1-2, the type 3-4 and the
                    ' number the rest; upper-casing lets lower-case type letters pass.
                    strCaseType = Mid(CaseNumber, 3, 2).ToUpper
                    strCaseNo = Mid(CaseNumber, 5, CaseNumber.Length - 4)

                    'Validate each part of the case number
                    'Only numbers allowed in year (first digits)
                    If Not IsNumeric(strYear) Then
                        TheFormatIsOK = False
                    End If

                    'Check that letters are alphanumeric
                    If Left(strCaseType, 1) < "A" Or Left(strCaseType, 1) > "Z" _
                        Or Right(strCaseType, 1) < "A" Or Right(strCaseType, 1) > "Z" Then
                        TheFormatIsOK = False
                    End If

                    'Only numbers allowed in case number
                    If Not IsNumeric(strCaseNo) Then
                        TheFormatIsOK = False
                    Else
                        'Format of case number numeric part
                        If strCaseNo.Length >= 1 And strCaseNo.Length <= 6 Then
                            ' Left-pads with zeros to six digits: "20AR123" becomes "20AR000123".
                            ' Since the whole number is at most 10 characters, the numeric part
                            ' never exceeds six digits.
                            For intCount = 1 To 6 - strCaseNo.Length
                                strCaseNo = "0" & strCaseNo
                            Next
                            CaseNumber = strYear & strCaseType & strCaseNo
                        End If

                    End If
                End If
            Else
                TheFormatIsOK = False
            End If

            If TheFormatIsOK Then
                ' On success the value is the padded number, not the text as entered.
                ht.Add("True", CaseNumber)
            Else
                ht.Add("False", "Invalid Case Number entered." _
                        & vbCrLf & vbCrLf _
                        & "Please re-enter the Case Number.")
            End If

            Return ht
        End Function

    End Class

End Module
