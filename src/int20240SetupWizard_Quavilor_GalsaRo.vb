' Declares the designer-held controls of a DevExpress wizard form derived from smartScreenBase.
' The form has a welcome page, two step pages and a completion page. The controls on them include
' editors, labels and buttons for server protocol, host and port, user name and password,
' database, customer code, company, export file path and two dates. Dispose releases the
' designer's component container before handing off to the base class. Two string constants and
' two SQL Server discovery fields are kept as private state for the rest of the class.
Imports System.Data.Sql
Imports System.Data.SqlClient

Imports DevExpress.XtraEditors

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class int20240SetupWizard_Quavilor_GalsaRo
    Inherits smartScreenBase

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Components in the container are released only on an explicit Dispose (disposing True),
        ' not on the finalizer path, and the Nothing check covers a form whose designer created no
        ' container.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' The base call runs on both paths, so smartScreenBase cleanup happens whether or not the
        ' container existed.
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets methods bind to these controls' events through Handles clauses, and
    ''' reassigning a field moves those bindings to the new instance.
    ''' </summary>
    Friend WithEvents wzMain As DevExpress.XtraWizard.WizardControl
    Friend WithEvents WelcomeWizardPage1 As DevExpress.XtraWizard.WelcomeWizardPage
    Friend WithEvents wpStep01 As DevExpress.XtraWizard.WizardPage
    Friend WithEvents CompletionWizardPage1 As DevExpress.XtraWizard.CompletionWizardPage
    Friend WithEvents btnTestLogin As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnRetrieveDatabaseListing As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents LabelControl11 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl10 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl9 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents tbUserName As DevExpress.XtraEditors.TextEdit
    Friend WithEvents tbPassword As DevExpress.XtraEditors.TextEdit
    Friend WithEvents btnSaveStep01 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents LabelControl5 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl4 As DevExpress.XtraEditors.LabelControl
    ''' <summary>
    ''' A SpinEdit holds a numeric value, so the port is read as a number rather than parsed from
    ''' text.
    ''' </summary>
    Friend WithEvents txtAcServerPort As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents txtAcServerIPHost As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtAcServerProtocol As DevExpress.XtraEditors.RadioGroup
    Friend WithEvents cbDatabase As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents txtEnableLogActivity As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents btnVerify As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents txtStep1Result As DevExpress.XtraEditors.RadioGroup
    Friend WithEvents lblConnectStatus As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblConnectStatus4 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl24 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents WizardPage1 As DevExpress.XtraWizard.WizardPage
    Friend WithEvents lblConnectStatus2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents dtIntegrationStartDate As DevExpress.XtraEditors.DateEdit
    Friend WithEvents LabelControl3 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtCustomerCode As DevExpress.XtraEditors.TextEdit
    Friend WithEvents btnRetrieveCompanyListing As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnSaveStep02 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents LabelControl6 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents cboCompanyID As DevExpress.XtraEditors.ComboBoxEdit
    ''' <summary>
    ''' A ButtonEdit is a text editor with embedded buttons, and clicks on them raise the control's
    ''' ButtonClick event.
    ''' </summary>
    Friend WithEvents txtExportFilePath As DevExpress.XtraEditors.ButtonEdit
    Friend WithEvents LabelControl7 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl8 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl12 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtStep2Result As DevExpress.XtraEditors.RadioGroup
    Friend WithEvents LabelControl13 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents dtIntegrationDocumentDate As DevExpress.XtraEditors.DateEdit

    '************************************************************
    'constant
    Private Const STR_SmartIMSService As String = "SmartIMSService"
    Private Const STR_AcServerConnectionName As String = "GalsaRo"
    '************************************************************
    'variables
    Private servers As System.Data.Sql.SqlDataSourceEnumerator
    Private tableServers As Data.DataTable
End Class
