' Declares part of a DevExpress XtraForm with three import sections: two user-defined group tab
' pages and a brand group box. Each section is built from the same kinds of controls: a group
' control, a sample-export button, a grid with its view and eight columns, a check-edit repository
' item, two labels, a file-name text box and a check box. The form also keeps private string state
' for each import kind. Because none of these fields has an initializer, each stays Nothing until
' some other part of the class assigns it.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class int20041ImportSetting
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Friend makes these controls reachable from other code in the same assembly. WithEvents lets
    ''' methods of this class bind to their events through Handles clauses, and assigning a new
    ''' instance to a field moves those bindings to the new object.
    ''' </summary>
    Friend WithEvents xtpStockUDGroup2 As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents gcUDGroup2 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents btnExportUDGroup2Sample As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents grdUDGroup2 As DevExpress.XtraGrid.GridControl
    Friend WithEvents gvUDGroup2 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents GridColumn9 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn10 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn11 As DevExpress.XtraGrid.Columns.GridColumn
    ''' <summary>
    ''' A repository item is an editor definition that grid columns can reference to show a check
    ''' box. Declaring it here does not attach it to any column.
    ''' </summary>
    Friend WithEvents RepositoryItemCheckEdit3 As DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit
    Friend WithEvents GridColumn12 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn13 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn14 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn15 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn16 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents lblRemark9 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl9 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtImportUDGroup2FileName As DevExpress.XtraEditors.TextEdit
    Friend WithEvents chkIsUDGroup2 As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents xtpStockUDGroup3 As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents gcUDGroup3 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents btnExportUDGroup3Sample As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents grdUDGroup3 As DevExpress.XtraGrid.GridControl
    Friend WithEvents gvUDGroup3 As DevExpress.XtraGrid.Views.Grid.GridView
    ''' <summary>
    ''' The UDGroup3 section uses the same control types in the same order as UDGroup2. Its columns
    ''' are GridColumn1 to GridColumn8 and its check item is RepositoryItemCheckEdit2, so the
    ''' numbered names do not follow the section order.
    ''' </summary>
    Friend WithEvents GridColumn1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn2 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn3 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents RepositoryItemCheckEdit2 As DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit
    Friend WithEvents GridColumn4 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn5 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn6 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn7 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn8 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents lblRemark10 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl7 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtImportUDGroup3FileName As DevExpress.XtraEditors.TextEdit
    Friend WithEvents chkIsUDGroup3 As DevExpress.XtraEditors.CheckEdit
    ''' <summary>
    ''' gcStockGrouping is a standalone group control with no matching grid, button or text box
    ''' among these declarations.
    ''' </summary>
    Friend WithEvents gcStockGrouping As DevExpress.XtraEditors.GroupControl
    Friend WithEvents gcBrand As DevExpress.XtraEditors.GroupControl
    Friend WithEvents btnExportBrandSample As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents grdBrand As DevExpress.XtraGrid.GridControl
    Friend WithEvents gvBrand As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents GridColumn57 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn58 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn59 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn60 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn61 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn62 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn63 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn64 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents lblRemark3 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl21 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtImportBrandFileName As DevExpress.XtraEditors.TextEdit
    Friend WithEvents chkIsBrand As DevExpress.XtraEditors.CheckEdit
    ''' <summary>
    ''' RepositoryItemCheckEdit9 is declared after the Brand section's other controls, while the
    ''' other two check items sit between their section's grid columns.
    ''' </summary>
    Friend WithEvents RepositoryItemCheckEdit9 As DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit

    ''' <summary>
    ''' Class-level Dim fields are Private, so the strings and arrays below are visible only inside
    ''' this class, across all of its partial files.
    ''' </summary>
    Dim StockIntegrateProfileID As String

    ''' <summary>
    ''' There is one format MID per import kind, ten in all. The kinds are master, POS price, brand,
    ''' group, category, colour, size and three user-defined groups, and they line up with the ten
    ''' procedure names and ten exclude/required pairs below.
    ''' </summary>
    Dim StockMasterFormatMID As String
    Dim StockPOSPriceFormatMID As String
    Dim StockBrandFormatMID As String
    Dim StockGroupFormatMID As String
    Dim StockCategoryFormatMID As String
    Dim StockColorFormatMID As String
    Dim StockSizeFormatMID As String
    Dim StockUDGroup1FormatMID As String
    Dim StockUDGroup2FormatMID As String
    Dim StockUDGroup3FormatMID As String

    ''' <summary>
    ''' StockProcedureName has no kind prefix and pairs with StockMasterFormatMID above.
    ''' </summary>
    Dim StockProcedureName As String
    Dim StockPOSPriceProcedureName As String
    Dim StockBrandProcedureName As String
    Dim StockGroupProcedureName As String
    Dim StockCategoryProcedureName As String
    Dim StockColorProcedureName As String
    Dim StockSizeProcedureName As String
    Dim StockUDGroup1ProcedureName As String
    Dim StockUDGroup2ProcedureName As String
    Dim StockUDGroup3ProcedureName As String

    ''' <summary>
    ''' These arrays are declared without a size, so each is Nothing rather than an empty array
    ''' until it is assigned. Reading Length or looping with For Each before then throws
    ''' NullReferenceException.
    ''' </summary>
    Dim StockExcludeField() As String
    Dim StockRequiredField() As String
    Dim StockPOSPriceExcludeField() As String
    Dim StockPOSPriceRequiredField() As String
    Dim StockBrandExcludeField() As String
    Dim StockBrandRequiredField() As String
    Dim StockGroupExcludeField() As String
    Dim StockGroupRequiredField() As String
    Dim StockCategoryExcludeField() As String
    Dim StockCategoryRequiredField() As String
    Dim StockColorExcludeField() As String
    Dim StockColorRequiredField() As String
    Dim StockSizeExcludeField() As String
    Dim StockSizeRequiredField() As String
    Dim StockUDGroup1ExcludeField() As String
    Dim StockUDGroup1RequiredField() As String
    Dim StockUDGroup2ExcludeField() As String
    Dim StockUDGroup2RequiredField() As String
    Dim StockUDGroup3ExcludeField() As String
    Dim StockUDGroup3RequiredField() As String

    ''' <summary>
    ''' One template string per Excel file format, .xls and .xlsx.
    ''' </summary>
    Dim ExportTemplateXls As String
    Dim ExportTemplateXlsx As String

End Class
