''' <summary>
''' Holds the data for one criminal complaint report: defendant, arrest, officer, court, statute and
''' vehicle details, plus a list of ChargeFields and an optional VehicleFields. ComplaintID appears
''' on both the complaint and each charge, so a complaint and its charges can be matched by setting
''' the same value on all of them. ChargeFields splits a statute id into chapter, act and section,
''' and sorts charges either by severity class or by entry order, depending on the global flag
''' gSortChargesBySeverity. ExistingComplaint summarizes a saved complaint file for display in a
''' list and sorts the most recently modified first.
''' </summary>
Public Class ComplaintReportFields
    Private _ComplaintID As String = "Only need this ID value to link the charge object list to this in the Crystal Report"
    Private _AOBadge As String
    Private _AOName As String
    Private _Bond As String
    Private _ChargeDate As Date
    Private _CoDefendants As Boolean
    ''' <summary>
    ''' Stays Nothing until a list is assigned, and nothing here keeps it in step with the
    ''' _CoDefendants flag, so callers must check both.
    ''' </summary>
    Private _CoDefendantList As List(Of String)
    Private _Complainant As String
    Private _ArrestOccurred As Boolean
    Private _ArrestDate As Date 'MM/dd/yyyy 00:00 AM/PM
    Private _DCNNumber As String
    Private _DefAddress As String
    Private _DefCity As String
    Private _DefDLN As String
    Private _DefDLNState As String
    Private _DefDOB As Date
    Private _DefFirstName As String
    Private _DefGender As String
    Private _DefLastName As String
    Private _DefMiddleName As String
    Private _DefPhone As String
    Private _DefRace As String
    Private _DefSuffix As String
    Private _DefState As String
    Private _DefSSN As String
    Private _DefZip As String
    Private _Municipality As String
    ''' <summary>
    ''' The next date and time are kept as plain text, so whatever format the caller supplies is
    ''' passed through unchanged.
    ''' </summary>
    Private _NextDate As String 'MM/dd/yyyy 00:00 AM/PM
    Private _NextTime As String
    Private _ReportNumber As String
    Private _SAONumber As String
    Private _StatuteClass As String
    Private _SwornDate As Date
    ''' <summary>
    ''' The arrest time is a separate string and is not combined with the Date in _ArrestDate.
    ''' </summary>
    Private _ArrestTime As String
    Private _WarrantlessDate As Date 'MM/DD/yyyy 00:00 AM/PM
    Private _WarrantlessArrest As Boolean 'a checkbox rather than a time
    ''' <summary>
    ''' Starts as an empty list so charges can be added right away, but the ChargeList setter can
    ''' still replace it with Nothing.
    ''' </summary>
    Private _Charges As New List(Of ChargeFields) 'object containing charge information
    ''' <summary>
    ''' Nothing until a caller assigns a VehicleFields object.
    ''' </summary>
    Private _VehicleInfo As VehicleFields

    ''' <summary>
    ''' Returns a new array copied from the charge list, so changing the array does not change the
    ''' list. It returns Nothing rather than an empty array when there are no charges, so callers
    ''' must test for Nothing.
    ''' </summary>
    Public ReadOnly Property ChargeArray As ChargeFields()
        Get
            ' Tests for Nothing first because the ChargeList setter may have replaced the list
            ' with Nothing.
            If (_Charges IsNot Nothing) AndAlso (_Charges.Count > 0) Then
                Return _Charges.ToArray
            Else
                Return Nothing
            End If
        End Get
    End Property

    Public Property ComplaintID As String
        Get
            Return _ComplaintID
        End Get
        Set(ByVal value As String)
            _ComplaintID = value
        End Set
    End Property

    Public Property AOBadge() As String
        Get
            Return _AOBadge
        End Get
        Set(ByVal value As String)
            _AOBadge = value
        End Set
    End Property

    Public Property AOName() As String
        Get
            Return _AOName
        End Get
        Set(ByVal value As String)
            _AOName = value
        End Set
    End Property

    Public Property Bond() As String
        Get
            Return _Bond
        End Get
        Set(ByVal value As String)
            _Bond = value
        End Set
    End Property

    Public Property ChargeDate() As Date
        Get
            Return _ChargeDate
        End Get
        Set(ByVal value As Date)
            _ChargeDate = value
        End Set
    End Property

    Public Property CoDefendants() As Boolean
        Get
            Return _CoDefendants
        End Get
        Set(ByVal value As Boolean)
            _CoDefendants = value
        End Set
    End Property

    ''' <summary>
    ''' The setter stores the caller's list object itself, so later changes made through either
    ''' reference are seen by both.
    ''' </summary>
    Public Property CoDefendantList() As List(Of String)
        Get
            Return _CoDefendantList
        End Get
        Set(ByVal value As List(Of String))
            _CoDefendantList = value
        End Set
    End Property

    Public Property Complainant() As String
        Get
            Return _Complainant
        End Get
        Set(ByVal value As String)
            _Complainant = value
        End Set
    End Property

    Public Property ArrestOccurred As Boolean
        Get
            Return _ArrestOccurred
        End Get
        Set(ByVal value As Boolean)
            _ArrestOccurred = value
        End Set
    End Property

    Public Property DateOfArrest() As Date
        Get
            Return _ArrestDate
        End Get
        Set(ByVal value As Date)
            _ArrestDate = value
        End Set
    End Property

    Public Property DCNNumber() As String
        Get
            Return _DCNNumber
        End Get
        Set(ByVal value As String)
            _DCNNumber = value
        End Set
    End Property

    Public Property DefAddress() As String
        Get
            Return _DefAddress
        End Get
        Set(ByVal value As String)
            _DefAddress = value
        End Set
    End Property

    Public Property DefCity() As String
        Get
            Return _DefCity
        End Get
        Set(ByVal value As String)
            _DefCity = value
        End Set
    End Property

    Public Property DefDLN() As String
        Get
            Return _DefDLN
        End Get
        Set(ByVal value As String)
            _DefDLN = value
        End Set
    End Property

    Public Property DefDLNState() As String
        Get
            Return _DefDLNState
        End Get
        Set(ByVal value As String)
            _DefDLNState = value
        End Set
    End Property

    Public Property DefDOB() As Date
        Get
            Return _DefDOB
        End Get
        Set(ByVal value As Date)
            _DefDOB = value
        End Set
    End Property

    Public Property DefFirstName() As String
        Get
            Return _DefFirstName
        End Get
        Set(ByVal value As String)
            _DefFirstName = value
        End Set
    End Property

    Public Property DefGender() As String
        Get
            Return _DefGender
        End Get
        Set(ByVal value As String)
            _DefGender = value
        End Set
    End Property

    Public Property DefLastName() As String
        Get
            Return _DefLastName
        End Get
        Set(ByVal value As String)
            _DefLastName = value
        End Set
    End Property

    Public Property DefMiddleName() As String
        Get
            Return _DefMiddleName
        End Get
        Set(ByVal value As String)
            _DefMiddleName = value
        End Set
    End Property

    Public Property DefPhone() As String
        Get
            Return _DefPhone
        End Get
        Set(ByVal value As String)
            _DefPhone = value
        End Set
    End Property

    Public Property DefRace() As String
        Get
            Return _DefRace
        End Get
        Set(ByVal value As String)
            _DefRace = value
        End Set
    End Property

    Public Property DefSuffix() As String
        Get
            Return _DefSuffix
        End Get
        Set(ByVal value As String)
            _DefSuffix = value
        End Set
    End Property

    Public Property DefState() As String
        Get
            Return _DefState
        End Get
        Set(ByVal value As String)
            _DefState = value
        End Set
    End Property

    Public Property DefSSN() As String
        Get
            Return _DefSSN
        End Get
        Set(ByVal value As String)
            _DefSSN = value
        End Set
    End Property

    Public Property DefZip() As String
        Get
            Return _DefZip
        End Get
        Set(ByVal value As String)
            _DefZip = value
        End Set
    End Property

    Public Property Municipality() As String
        Get
            Return _Municipality
        End Get
        Set(ByVal value As String)
            _Municipality = value
        End Set
    End Property

    Public Property NextDate() As String
        Get
            Return _NextDate
        End Get
        Set(ByVal value As String)
            _NextDate = value
        End Set
    End Property

    Public Property NextTime() As String
        Get
            Return _NextTime
        End Get
        Set(ByVal value As String)
            _NextTime = value
        End Set
    End Property

    Public Property ReportNumber() As String
        Get
            Return _ReportNumber
        End Get
        Set(ByVal value As String)
            _ReportNumber = value
        End Set
    End Property

    Public Property SAONumber() As String
        Get
            Return _SAONumber
        End Get
        Set(ByVal value As String)
            _SAONumber = value
        End Set
    End Property

    Public Property StatuteClass() As String
        Get
            Return _StatuteClass
        End Get
        Set(ByVal value As String)
            _StatuteClass = value
        End Set
    End Property

    Public Property SwornDate() As Date
        Get
            Return _SwornDate
        End Get
        Set(ByVal value As Date)
            _SwornDate = value
        End Set
    End Property

    Public Property ArrestTime() As String
        Get
            Return _ArrestTime
        End Get
        Set(ByVal value As String)
            _ArrestTime = value
        End Set
    End Property

    Public Property WarrantlessDate() As Date
        Get
            Return _WarrantlessDate
        End Get
        Set(ByVal value As Date)
            _WarrantlessDate = value
        End Set
    End Property

    Public Property WarrantlessArrest() As Boolean
        Get
            Return _WarrantlessArrest
        End Get
        Set(ByVal value As Boolean)
            _WarrantlessArrest = value
        End Set
    End Property

    ''' <summary>
    ''' The caller's list is shared, not copied. Calling Sort on it uses ChargeFields.CompareTo, so
    ''' the order it produces depends on gSortChargesBySeverity at the time Sort runs.
    ''' </summary>
    Public Property ChargeList As List(Of ChargeFields)
        Get
            Return _Charges
        End Get
        Set(ByVal value As List(Of ChargeFields))
            _Charges = value
        End Set
    End Property

    Public Property VehicleInfo As VehicleFields
        Get
            Return _VehicleInfo
        End Get
        Set(ByVal value As VehicleFields)
            _VehicleInfo = value
        End Set
    End Property
End Class

''' <summary>
''' A single charge on a complaint. Its statute id is parsed on demand into chapter, act and
''' section, and its class is mapped to a numeric severity that CompareTo uses for sorting.
''' </summary>
Public Class ChargeFields : Implements IComparable

    Private _SortBySeverity As Boolean
    Private _ChargeOrderNum As Integer
    ''' <summary>
    ''' Has the same starting text as ComplaintReportFields, so each charge needs its ComplaintID
    ''' set to its complaint's value before the two can be matched.
    ''' </summary>
    Private _ComplaintID As String = "Only need this ID value to link the charge object list to this in the Crystal Report"
    Private _StatuteId As String
    Private _StatuteDesc As String

    Private _DescriptionOfOffense As String
    Private _ChargeClass As String
    Private _CaseType As String

#Region "Comparison for Sorting"
    ''' <summary>
    ''' Sorts by severity, or by entry order, depending on the global gSortChargesBySeverity flag.
    ''' That flag is read on every comparison, so it should be set before a sort starts and not
    ''' changed while it runs.
    ''' </summary>
    Public Function CompareTo(obj As Object) As Integer Implements System.IComparable.CompareTo
        ' CType throws InvalidCastException when obj is not a ChargeFields. If obj is Nothing, the
        ' next line throws NullReferenceException.
        Dim ic2 As ChargeFields = CType(obj, ChargeFields)
        Dim nRetVal As Integer
        If gSortChargesBySeverity Then
            ' A lower severity value sorts first, so a class "M" charge (1) comes before a class
            ' "X" charge (2).
            nRetVal = ChargeSeverityValue.CompareTo(ic2.ChargeSeverityValue)
        Else
            ' The sign of the difference gives the order: order numbers 2 and 5 give 2 - 5 = -3,
            ' so this charge sorts before the other.
            nRetVal = ChargeOrderNum - ic2.ChargeOrderNum
        End If
        Return nRetVal
    End Function
#End Region

    Public Property ChargeOrderNum() As Integer
        Get
            Return _ChargeOrderNum
        End Get
        Set(ByVal value As Integer)
            _ChargeOrderNum = value
        End Set
    End Property

    Public Property ComplaintID As String
        Get
            Return _ComplaintID
        End Get
        Set(ByVal value As String)
            _ComplaintID = value
        End Set
    End Property

    Public Property StatuteID() As String
        Get
            Return _StatuteId
        End Get
        Set(ByVal Value As String)
            _StatuteId = Value
        End Set
    End Property

    Public Property StatuteDesc() As String
        Get
            Return _StatuteDesc
        End Get
        Set(ByVal Value As String)
            _StatuteDesc = Value
        End Set
    End Property

    ''' <summary>
    ''' Returns the text before the first hyphen. "720-5/12-3" gives "720". It returns Nothing when
    ''' the id is Nothing, empty or has no hyphen.
    ''' </summary>
    Public ReadOnly Property StatuteChapter() As String
        Get
            If (_StatuteId IsNot Nothing) AndAlso (_StatuteId.Length > 0) AndAlso (_StatuteId.Contains("-")) Then
                ' IndexOf finds the first hyphen, so any later hyphens in the section stay out of
                ' the chapter.
                Return _StatuteId.Substring(0, _StatuteId.IndexOf("-"))
            Else
                Return Nothing
            End If
        End Get
    End Property

    ''' <summary>
    ''' Returns "" rather than Nothing when the id has no hyphen, unlike StatuteChapter, so callers
    ''' must handle both results.
    ''' </summary>
    Public ReadOnly Property StatuteAct() As String
        Get
            Dim sRetval As String = ""
            If (_StatuteId IsNot Nothing) AndAlso (_StatuteId.Length > 0) AndAlso (_StatuteId.Contains("-")) Then
                ' For "720-5/12-3", splitting on hyphens gives "720", "5/12" and "3". Index 1
                ' picks "5/12". For "720-5" it picks "5".
                sRetval = _StatuteId.Split("-"c)(1)    'This gets only the Act portion of the Statute Id
                ' Cutting at the first slash turns "5/12" into "5". Without a slash the whole
                ' piece is kept.
                If sRetval.Contains("/") Then sRetval = sRetval.Split("/"c)(0)    'This gets only the Act portion of the Statute Id
            End If
            Return sRetval
        End Get
    End Property

    ''' <summary>
    ''' Returns Nothing when the id has no hyphen, but returns "" when a hyphen is present and
    ''' nothing follows the act.
    ''' </summary>
    Public ReadOnly Property StatuteSection() As String
        Get
            Dim sSection As String = ""
            If (_StatuteId IsNot Nothing) AndAlso (_StatuteId.Length > 0) AndAlso (_StatuteId.Contains("-")) Then
                ' The section is whatever follows the Act plus one separator character. The Act is
                ' looked for from the first hyphen on, so digits of the chapter are not taken for it.
                ' For "720-5/12-3" the Act is "5" at index 4, so the count is 10 - (4 + 1) - 1 = 4,
                ' and Right gives "12-3".
                If _StatuteId.Contains(StatuteAct) Then
                    Dim nSectionCharCount As Integer = _StatuteId.Length - (_StatuteId.IndexOf(StatuteAct, _StatuteId.IndexOf("-")) + StatuteAct.Length) - 1
                    ' A count of zero or less means there is no section. For "720-5" the count is
                    ' 5 - (4 + 1) - 1 = -1, so sSection stays "".
                    If nSectionCharCount > 0 Then
                        ' Right returns the last nSectionCharCount characters of the id.
                        sSection = Right(_StatuteId, nSectionCharCount)
                    End If
                End If
                Return sSection
            Else
                Return Nothing
            End If
        End Get
    End Property

    Public Property DescriptionOfOffense() As String
        Get
            Return _DescriptionOfOffense
        End Get
        Set(ByVal value As String)
            _DescriptionOfOffense = value
        End Set
    End Property

    Public Property ChargeClass() As String
        Get
            Return _ChargeClass
        End Get
        Set(ByVal value As String)
            _ChargeClass = value
        End Set
    End Property

    Public Property CaseType() As String
        Get
            Return _CaseType
        End Get
        Set(ByVal value As String)
            _CaseType = value
        End Set
    End Property

    ''' <summary>
    ''' Maps the charge class to a rank where lower means more serious for sorting. "M" ranks 1, the
    ''' numbered classes rank 3 to 6, and "O" ranks 13.
    ''' </summary>
    Public ReadOnly Property ChargeSeverityValue() As Integer
        Get
            ' Each case compares the whole string exactly. A class of Nothing, "", or anything not
            ' listed falls through to 14 and sorts last.
            Select Case _ChargeClass
                Case "M" : Return 1
                Case "X" : Return 2
                Case "1" : Return 3
                Case "2" : Return 4
                Case "3" : Return 5
                Case "4" : Return 6
                Case "A" : Return 7
                Case "B" : Return 8
                Case "C" : Return 9
                Case "P" : Return 10
                Case "U" : Return 11
                Case "Z" : Return 12
                Case "O" : Return 13
                Case Else : Return 14
            End Select
        End Get
    End Property

End Class

''' <summary>
''' Vehicle details attached to a complaint. The two year fields are Integers, so they read 0 when
''' never set.
''' </summary>
Public Class VehicleFields
    Private _LicenseNum As String
    Private _LicenseState As String
    Private _RegistrationYear As Integer
    Private _Make As String
    Private _VehicleYear As Integer
    Private _VehicleType As String
    Private _VIN As String

    Public Property LicensePlateNumber() As String
        Get
            Return _LicenseNum
        End Get
        Set(ByVal value As String)
            _LicenseNum = value
        End Set
    End Property

    Public Property LicensePlateState() As String
        Get
            Return _LicenseState
        End Get
        Set(ByVal value As String)
            _LicenseState = value
        End Set
    End Property

    Public Property RegistrationYear() As Integer
        Get
            Return _RegistrationYear
        End Get
        Set(ByVal value As Integer)
            _RegistrationYear = value
        End Set
    End Property

    Public Property Make() As String
        Get
            Return _Make
        End Get
        Set(ByVal value As String)
            _Make = value
        End Set
    End Property

    Public Property VehicleYear() As Integer
        Get
            Return _VehicleYear
        End Get
        Set(ByVal value As Integer)
            _VehicleYear = value
        End Set
    End Property

    Public Property VehicleType() As String
        Get
            Return _VehicleType
        End Get
        Set(ByVal value As String)
            _VehicleType = value
        End Set
    End Property
    Public Property VIN() As String
        Get
            Return _VIN
        End Get
        Set(ByVal value As String)
            _VIN = value
        End Set
    End Property
End Class
''' <summary>
''' Describes one saved complaint file so it can be shown in a list and sorted. All of its values
''' are fixed by the constructor, and only read-only properties are exposed.
''' </summary>
Public Class ExistingComplaint : Implements IComparable

    Private _FilePath As String
    Private _CreatedDate As Date
    Private _ModifyDate As Date
    Private _ReportDate As Date
    Private _DefLastName As String
    Private _DefFirstName As String
    Private _ReportNumber As String

    ''' <summary>
    ''' ReportNumber defaults to "", so DisplayText and SortValue still build a string when it is
    ''' left out.
    ''' </summary>
    Public Sub New(ByVal FilePath As String, ByVal CreatedDate As Date, ByVal ModifyDate As Date, ByVal ReportDate As Date, ByVal DefLastName As String, ByVal DefFirstName As String, Optional ByVal ReportNumber As String = "")
        _FilePath = FilePath
        _CreatedDate = CreatedDate
        _ModifyDate = ModifyDate
        _ReportDate = ReportDate
        _DefLastName = DefLastName
        _DefFirstName = DefFirstName
        _ReportNumber = ReportNumber
    End Sub

    ''' <summary>
    ''' Builds text in the form "report date - report number - last, first". The "/" in the date
    ''' format is the current culture's date separator, so the output can differ by locale.
    ''' </summary>
    Public ReadOnly Property DisplayText() As String
        Get
            Return String.Format("{0:MM/dd/yyyy}", _ReportDate) & " - " & _ReportNumber & " - " & _DefLastName & ", " & _DefFirstName
        End Get
    End Property

    ''' <summary>
    ''' The modification day formatted as yyyyMMdd, followed by the report number. The time of day
    ''' is dropped, so files changed on the same day tie on the date part. Because the year comes
    ''' first, comparing these strings as text follows date order.
    ''' </summary>
    Public ReadOnly Property SortValue() As String
        Get
            Return String.Format("{0:yyyyMMdd}", _ModifyDate) & _ReportNumber
        End Get
    End Property

    ''' <summary>
    ''' Used by CompareTo to break ties when two entries have equal SortValue strings.
    ''' </summary>
    Public ReadOnly Property DefName() As String
        Get
            Return _DefLastName & ", " & _DefFirstName
        End Get
    End Property

#Region "FilePath Property, No New Definitions"
    Public ReadOnly Property FilePath() As String
        Get
            Return _FilePath
        End Get
    End Property
#End Region

#Region "Comparison for Sorting"
    ''' <summary>
    ''' Sorts the newest modification day first. Within the same day, report numbers run in
    ''' descending text order. Entries whose day and report number both match are ordered by
    ''' defendant name, ascending.
    ''' </summary>
    Public Function CompareTo(ByVal obj As Object) As Integer Implements System.IComparable.CompareTo
        ' CType throws InvalidCastException when obj is not an ExistingComplaint.
        Dim ec2 As ExistingComplaint = CType(obj, ExistingComplaint)
        If SortValue = ec2.SortValue Then
            ' The SortValue parts are identical here, so only the "last, first" names decide the
            ' order, in ascending culture-sensitive order.
            Return String.Compare(SortValue & DefName, ec2.SortValue & ec2.DefName)
        Else
            Return String.Compare(ec2.SortValue, SortValue)
        End If
    End Function
#End Region
End Class
