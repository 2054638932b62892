' Declares the controls and private state of a setup wizard screen that maps data fields for
' integration. Two grids hold field mappings for stock items and stock adjustments, each with
' columns for system field name, file field name, compulsory flag and use flag. Each grid has its
' own retrieve button and file name box. Sales fields are shown in two checked lists, alongside a
' sales file format choice and a preview button. The class also keeps SQL server lookup state, an
' integration object and three type keys.
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraLayout.Utils
Imports DevExpress.XtraEditors
Imports DevExpress.Utils
Imports DevExpress.XtraGrid.Columns
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class int20140SetupWizard_SmartSQL
    Inherits smartScreenBase

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Managed components are released only on an explicit dispose, and the null check covers a
        ' form whose container was never created.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' The base class is disposed last, after the designer container has released its own
        ' components.
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' The stock grid view has four columns, matching the four columns of the stock adjustment view
    ''' below.
    ''' </summary>
    Friend WithEvents gvStock As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colStock_SystemFieldName As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colStock_FileFieldName As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colStock_IsCompulsory As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents btnRetrieveStockField As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents colStock_IsUse As DevExpress.XtraGrid.Columns.GridColumn
    ''' <summary>
    ''' Each grid has its own check editor, chkIsUse for stock and chkIsUse_StockAdj for
    ''' adjustments.
    ''' </summary>
    Friend WithEvents chkIsUse As DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit
    Friend WithEvents grdStockAdj As DevExpress.XtraGrid.GridControl
    Friend WithEvents gvStockAdj As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colStockAdj_SystemFieldName As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colStockAdj_FileFieldName As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colStockAdj_IsCompulsory As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colStockAdj_IsUse As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents chkIsUse_StockAdj As DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit
    Friend WithEvents btnRetrieveStockAdjField As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnRetrieveSalesField As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents gbSalesD As DevExpress.XtraEditors.GroupControl
    ''' <summary>
    ''' clbSalesD sits with gbSalesD, and clbSalesM with gbSalesM.
    ''' </summary>
    Friend WithEvents clbSalesD As DevExpress.XtraEditors.CheckedListBoxControl
    Friend WithEvents gbSalesM As DevExpress.XtraEditors.GroupControl
    Friend WithEvents clbSalesM As DevExpress.XtraEditors.CheckedListBoxControl
    Friend WithEvents lblFileNameStockItem As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtFileNameStockItem As DevExpress.XtraEditors.TextEdit
    Friend WithEvents lblFileNameStockAdj As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtFileNameStockAdj As DevExpress.XtraEditors.TextEdit
    Friend WithEvents ToolTipControllerRemark As DevExpress.Utils.ToolTipController
    Friend WithEvents lblRemarkStockName As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblRemarkStockAdjName As DevExpress.XtraEditors.LabelControl
    Friend WithEvents btnPreview As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents cboFileFormatSales As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents lblFileFormatSales As DevExpress.XtraEditors.LabelControl

    ''' <summary>
    ''' SqlDataSourceEnumerator lists visible SQL Server instances as a DataTable, the type held by
    ''' tableServers.
    ''' </summary>
    Private servers As System.Data.Sql.SqlDataSourceEnumerator
    Private tableServers As DataTable
    Private server As String

    Private FSmartIntegration As SmartIntegration_SmartSQL

    ''' <summary>
    ''' These three constants give a single spelling for the keys of the stock, stock adjustment and
    ''' cash sales integration kinds.
    ''' </summary>
    Private Const IntegrateType_Stock As String = "Stock"
    Private Const IntegrateType_StockAdj As String = "StockAdj"
    Private Const IntegrateType_CashSales As String = "CashSales"
End Class
