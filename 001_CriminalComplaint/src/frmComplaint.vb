Imports LongFormComplaintLibrary
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmComplaint
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The Finally guarantees the base Form releases its handle and child controls even if
        ' disposing the component container throws.
        Try
            ' When disposing is False the call comes from the finalizer, so managed objects such
            ' as the component container must not be touched then. The Nothing check covers forms
            ' whose designer added no components.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' This must run last and exactly once per call, after the container is released, so
            ' that base cleanup does not run against components still being torn down.
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents btnSave As System.Windows.Forms.Button
    Friend WithEvents btnPrintPDF As System.Windows.Forms.Button
    Friend WithEvents btnPrint As System.Windows.Forms.Button
    Friend WithEvents btnPreview As System.Windows.Forms.Button
    Friend WithEvents toolUIDesc As System.Windows.Forms.ToolTip
    Friend WithEvents txtOffenseDesc As System.Windows.Forms.RichTextBox
    ''' <summary>
    ''' This picker is the standard WinForms type, unlike the PelteViaLib pickers used for the
    ''' charge, sworn and arrest dates. Code that handles all date fields the same way must allow
    ''' for both types.
    ''' </summary>
    Friend WithEvents dtCourtDate As System.Windows.Forms.DateTimePicker
    Friend WithEvents colChargeNum As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents colStatute As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents colDesc As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents colClass As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents colCaseType As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents colEdit As System.Windows.Forms.DataGridViewImageColumn
    Friend WithEvents colDelete As System.Windows.Forms.DataGridViewImageColumn
    Friend WithEvents btnOpenExisting As System.Windows.Forms.Button
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents txtReportNumber As System.Windows.Forms.MaskedTextBox
    Friend WithEvents chkArrestOccurred As System.Windows.Forms.CheckBox
    Friend WithEvents btnVehicleInfo As System.Windows.Forms.Button
    Friend WithEvents Label12 As System.Windows.Forms.Label

    ''' <summary>
    ''' This defaults to False and stays False until something sets it.
    ''' </summary>
    Private _loadingPreviousComplaint As Boolean
    ''' <summary>
    ''' This is Public and is not created here, so it stays Nothing until assigned. Readers must
    ''' check for Nothing before enumerating or adding to it.
    ''' </summary>
    Public _CoDefendantList As List(Of String)
    ''' <summary>
    ''' This stays Nothing until a statute is assigned, so using it before then must allow for no
    ''' selection.
    ''' </summary>
    Private _SelectedStatute As Statute
    ''' <summary>
    ''' This is Public and starts as Nothing, so callers must not assume vehicle details exist
    ''' before they have been assigned.
    ''' </summary>
    Public _VehicleInfo As VehicleFields

End Class
