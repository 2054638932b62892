' Sets up the stock import settings form: on load it builds one wildcard-pattern help tooltip for
' the remark labels, runs the company retrieval button's click, and then calls the schema loaders
' for stock, POS price and each lookup type. LoadProfile reads a stored integration profile, takes
' its import directory, and ticks the checkbox for each file format the profile contains. Any
' error while reading the profile shows a message and closes the form.
Imports System.IO

Imports SmartAccLibrary

Imports RemObjects.DataAbstract
Imports RemObjects.DataAbstract.Linq
Imports RemObjects.DataAbstract.Storage

Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraEditors.Repository
Imports DevExpress.XtraGrid
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.Utils
Imports DevExpress.XtraTab

Imports SmartIMSFileIntegration.SLR

Partial Public Class int20041ImportSetting
    Inherits DevExpress.XtraEditors.XtraForm

    Private Sub int20041ImportSetting_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim strMsg As New System.Text.StringBuilder
        ' The three example names use the current date with a full month name, an ISO-style date
        ' and a compact day-month-year form, all formatted by the current culture.
        Dim strNow As String = "StockMaster_" + Now.ToString("MMMM") + ".xlsx"
        Dim strNow2 As String = "StockMaster_" + Now.ToString("yyyy-MM-dd") + ".xlsx"
        Dim strNow3 As String = "StockMaster_" + Now.ToString("ddMMMyyyy") + ".xlsx"

        strMsg.AppendLine("   Put asterisk (*) in the import file name to let the system search for all files that match the pattern in the import path.")
        strMsg.AppendLine("")
        strMsg.AppendLine("   Eg1:   StockMaster_*.xlsx")
        strMsg.AppendLine("")
        strMsg.AppendLine("             System will import the following file:")
        strMsg.AppendLine("             " & strNow)
        strMsg.AppendLine("             " & strNow2)
        strMsg.AppendLine("             " & strNow3)
        strMsg.AppendLine("")
        strMsg.AppendLine("   Eg2:   Stock*.xls")
        strMsg.AppendLine("")
        strMsg.AppendLine("             System will import the following file:")
        strMsg.AppendLine("             Stock123.xls")
        strMsg.AppendLine("             StockMaster.xls ")
        strMsg.AppendLine("             StockDetail.xls")

        ' The same help text goes on all ten remark labels, so changing the message here updates
        ' every label.
        lblRemark.ToolTip = strMsg.ToString
        lblRemark2.ToolTip = strMsg.ToString
        lblRemark3.ToolTip = strMsg.ToString
        lblRemark4.ToolTip = strMsg.ToString
        lblRemark5.ToolTip = strMsg.ToString
        lblRemark6.ToolTip = strMsg.ToString
        lblRemark7.ToolTip = strMsg.ToString
        lblRemark8.ToolTip = strMsg.ToString
        lblRemark9.ToolTip = strMsg.ToString
        lblRemark10.ToolTip = strMsg.ToString

        ' PerformClick runs the company retrieval before any schema is loaded.
        btnRetrieveCompanyFromICenter.PerformClick()

        ' The schema loaders run one after another in this fixed order, each called with True.
        LoadStockSchema(True)
        LoadStockPOSPriceSchema(True)

        LoadStockBrandSchema(True)
        LoadStockGroupSchema(True)
        LoadStockCategorySchema(True)
        LoadStockColorSchema(True)
        LoadStockSizeSchema(True)
        LoadStockUDGroup1Schema(True)

        LoadStockUDGroup2Schema(True)
        LoadStockUDGroup3Schema(True)

    End Sub

    Private Sub LoadProfile()
        Try
            Dim MSGList As New SmartAccErrMsgList
            ' The join returns one row per detail row, and each row repeats the master's
            ' FileImportDirectory.
            Dim Cmd As New SmartCommand("Select a.FileImportDirectory,b.* From AcFileIntegrateM a Join AcFileIntegrateD b On a.AcFileIntegrateMID=b.AcFileIntegrateMID Where a.AcFileIntegrateMID=@AcFileIntegrateMID#s")
            Dim Table As DataTable

            Cmd.SetParameter("AcFileIntegrateMID", StockIntegrateProfileID, True)
            Table = Cmd.ExecuteDataTable(MSGList)

            ' Any error message from the query is turned into an exception, so the Catch block
            ' below shows one generic message instead of the details.
            If MSGList.Count > 0 Then Throw New Exception("Error")

            ' An empty result leaves the path box and all checkboxes as they were.
            If Table.Rows.Count > 0 Then
                ' The first row is enough here, because every joined row carries the same
                ' directory.
                txtImportPath.Text = Table.Rows(0)("FileImportDirectory").ToString

                For Each dr As DataRow In Table.Rows
                    ' Format IDs are compared as strings. A row that matches none of the known
                    ' formats is skipped, and boxes are only ever set to checked, never cleared
                    ' here.
                    If dr("AcFileFormatMID").ToString = StockPOSPriceFormatMID Then
                        chkIsPOSPrice.CheckState = CheckState.Checked
                    ElseIf dr("AcFileFormatMID").ToString = StockBrandFormatMID Then
                        chkIsBrand.CheckState = CheckState.Checked
                    ElseIf dr("AcFileFormatMID").ToString = StockGroupFormatMID Then
                        chkIsGroup.CheckState = CheckState.Checked
                    ElseIf dr("AcFileFormatMID").ToString = StockCategoryFormatMID Then
                        chkIsCategory.CheckState = CheckState.Checked
                    ElseIf dr("AcFileFormatMID").ToString = StockColorFormatMID Then
                        chkIsColor.CheckState = CheckState.Checked
                    ElseIf dr("AcFileFormatMID").ToString = StockSizeFormatMID Then
                        chkIsSize.CheckState = CheckState.Checked
                    ElseIf dr("AcFileFormatMID").ToString = StockUDGroup1FormatMID Then
                        chkIsUDGroup1.CheckState = CheckState.Checked

                    ElseIf dr("AcFileFormatMID").ToString = StockUDGroup2FormatMID Then
                        chkIsUDGroup2.CheckState = CheckState.Checked

                    ElseIf dr("AcFileFormatMID").ToString = StockUDGroup3FormatMID Then
                        chkIsUDGroup3.CheckState = CheckState.Checked

                    End If
                Next

            End If

        Catch ex As Exception
            MessageBox.Show("Error loading profile, please retry.", "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            ' The form closes after the error, so a failed profile load never leaves it open with
            ' partial settings.
            Me.Close()
        End Try
    End Sub

End Class
