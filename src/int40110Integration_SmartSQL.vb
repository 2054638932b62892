#Region "Imports"
Imports System.IO
#End Region

''' <summary>
''' A screen that runs the SmartSQL integration named by the profile ID: stock items or stock
''' adjustments imported from the Excel files in their folder, or cash sales exported to Excel.
''' Imported files are moved to their folder; a file that fails stays for the next run.
''' </summary>
Public Class int40110Integration_SmartSQL
    Inherits smartScreenBase

    Private FSmartIntegration As SmartIntegration_SmartSQL
    Dim FAcFileIntegrateMID As String
    Private FErrorLog As New System.Text.StringBuilder
    Dim bIsIntegrateError As Boolean = False

    Sub New(ByVal strAcFileIntegrateMID As String)
        InitializeComponent()
        FAcFileIntegrateMID = strAcFileIntegrateMID
    End Sub

    Private Sub btnStartProcess_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnStartProcess.Click
        btnStartProcess.Enabled = False
        Try
            Call StartProcess()
        Finally
            btnStartProcess.Enabled = True
        End Try
    End Sub

    ''' <summary>
    ''' int00000 sets IntegrationType_SmartSQL from the profile ID when it names a SmartSQL type.
    ''' The Error Log button is updated at the end in every case except an unknown type.
    ''' </summary>
    Public Sub StartProcess()
        Call Reset_Label_ProgressBar()
        With SmartClientEmbeddedDB.Instance
            Select Case int00000.IntegrationType_SmartSQL
                Case int00000.Import_Stock_SmartSQL
                    If ValidateIntegrationSetting(.IntegrateStockItem_SmartSQL, .ImportStockItemPath_SmartSQL, .FileNameStockItem_SmartSQL, .StockItemFolder_SmartSQL) Then
                        ImportStockFiles(False, .ImportStockItemPath_SmartSQL, .FileNameStockItem_SmartSQL, .StockItemFolder_SmartSQL)
                    End If
                Case int00000.Import_StockAdj_SmartSQL
                    If ValidateIntegrationSetting(.IntegrateStockAdj_SmartSQL, .ImportStockAdjPath_SmartSQL, .FileNameStockAdj_SmartSQL, .StockAdjFolder_SmartSQL) Then
                        ImportStockFiles(True, .ImportStockAdjPath_SmartSQL, .FileNameStockAdj_SmartSQL, .StockAdjFolder_SmartSQL)
                    End If
                Case int00000.Export_Sales_SmartSQL
                    If ValidateIntegrationSetting(.IntegrateSales_SmartSQL, .ExportSalesPath_SmartSQL, .FileNameSales_SmartSQL, .WSNameMSales_SmartSQL, .WSNameDSales_SmartSQL) Then
                        ExportSalesInformation()
                    End If
                Case Else
                    Call Display_Label_Status("Integration Type unknown.!", True)
                    Exit Sub
            End Select
        End With

        'Finally, set Error Log Form's Visibility.
        Call SetLogInformationVisibility()
    End Sub

    ''' <summary>
    ''' The type must be ticked in the wizard, its path must exist and its other settings (file
    ''' name, folder or worksheet names) be filled.
    ''' </summary>
    Private Function ValidateIntegrationSetting(ByVal sIntegrate As String, ByVal sDirPath As String, ByVal ParamArray sRequired() As String) As Boolean
        If sIntegrate <> "Y" Then
            Call Display_Label_Status("Please configure integration setting to proceed!", True)
            Return False
        ElseIf sRequired.Any(Function(s) String.IsNullOrEmpty(s)) Or Not Directory.Exists(sDirPath) Then
            Call Display_Label_Status("Please re-check configuration setting!", True)
            Return False
        End If
        Return True
    End Function

    ''' <summary>
    ''' Imports every file in sDirPath matching sFileName ('*' allowed), one by one, then moves it
    ''' to sDirPath + sFolder, which is created when missing.
    ''' </summary>
    Private Sub ImportStockFiles(ByVal bIsStockAdj As Boolean, ByVal sDirPath As String, ByVal sFileName As String, ByVal sFolder As String)
        Dim sJob As String = If(bIsStockAdj, "Import Stock Adjustment", "Import Stock Item")
        If Not sDirPath.EndsWith("\") Then sDirPath = sDirPath & "\"
        Dim oFiles() As FileInfo = New DirectoryInfo(sDirPath).GetFiles(sFileName, SearchOption.TopDirectoryOnly)

        pbarControlMain.Properties.Maximum = oFiles.Length
        pbarControlMain.Position = 0
        For Each file1 As FileInfo In oFiles
            pbarControlMain.Position += 1
            lblProgressMain.Text = sJob & " - " & file1.Name & " [" & pbarControlMain.Position.ToString & "]/[" & oFiles.Length & "]"
            lblProgressMain.Visible = True
            System.Windows.Forms.Application.DoEvents()

            ' ReadStock(Adj)ExcelFile only ever sets the flag, so it is reset for each file.
            bIsIntegrateError = False
            FSmartIntegration = New SmartIntegration_SmartSQL
            Try
                FSmartIntegration.DoImportFile(file1.FullName, False)
                If FSmartIntegration.ErrMessage.Count = 0 Then FSmartIntegration.DoDatasetForProcessing()
                If FSmartIntegration.ErrMessage.Count = 0 Then
                    If bIsStockAdj Then
                        FSmartIntegration.ReadStockAdjExcelFile(pbarControlSub, lblProgressSub, file1.FullName, bIsIntegrateError)
                    Else
                        FSmartIntegration.ReadStockExcelFile(pbarControlSub, lblProgressSub, file1.FullName, bIsIntegrateError)
                    End If
                    If bIsIntegrateError Then FSmartIntegration.ErrMessage.Add("The SmartSQL database refused the data of " & file1.Name & ".")
                End If
                If FSmartIntegration.ErrMessage.Count = 0 Then
                    Directory.CreateDirectory(sDirPath & sFolder)
                    Dim strMovePath As String = sDirPath & sFolder & "\" & file1.Name
                    If File.Exists(strMovePath) Then
                        strMovePath = String.Format("{0}{1}\{2}({3:yyyy-MM-dd HHmmss}){4}", sDirPath, sFolder, Path.GetFileNameWithoutExtension(file1.Name), Now, file1.Extension)
                    End If
                    file1.MoveTo(strMovePath)
                End If
            Catch ex As Exception
                FSmartIntegration.ErrMessage.Add(ex.ToString)
            End Try

            If FSmartIntegration.ErrMessage.Count > 0 Then
                Call Display_Label_Status(String.Format("Error Encountered at {0}: {1}!", sJob, file1.Name), True)
                FErrorLog.AppendLine(String.Format("Error Encountered at {0}: {1}!", sJob, file1.Name) + vbNewLine + FSmartIntegration.ErrMessage.Text)
                SmartFileLogger.Instance.WriteToLog(String.Format("Error Encountered at {0}: {1}!", sJob, file1.Name) + FSmartIntegration.ErrMessage.Text, "Integration Process Screen")
            End If
        Next

        If FErrorLog.Length = 0 Then
            Call Display_Label_Status(String.Format("{0} Completed. {1} file(s) imported.", sJob, oFiles.Length), False)
        End If
    End Sub

    ''' <summary>
    ''' Reads the sales master and detail and writes them to the sales file.
    ''' </summary>
    Private Sub ExportSalesInformation()
        Try
            Dim sExportFilePath As String = SmartClientEmbeddedDB.Instance.ExportSalesPath_SmartSQL
            If Not sExportFilePath.EndsWith("\") Then sExportFilePath = sExportFilePath & "\"
            ' The wizard offers "Excel 97-2003 Workbook (*.xls)" and "Excel Workbook (*.xlsx)".
            Dim sExt As String = ".xls"
            If LCase(SmartClientEmbeddedDB.Instance.FileFormatSales_SmartSQL).EndsWith("(*.xlsx)") Then sExt = ".xlsx"

            FSmartIntegration = New SmartIntegration_SmartSQL
            pbarControlMain.Properties.Maximum = 2
            pbarControlMain.Position = 1
            lblProgressMain.Text = "Export Sales Master - Integration [" & pbarControlMain.Position.ToString & "]/[" & pbarControlMain.Properties.Maximum & "]"
            lblProgressMain.Visible = True
            System.Windows.Forms.Application.DoEvents()
            Dim dsMaster As DataSet = FSmartIntegration.DoExportFile

            pbarControlMain.Position = 2
            lblProgressMain.Text = "Export Sales Detail - Integration [" & pbarControlMain.Position.ToString & "]/[" & pbarControlMain.Properties.Maximum & "]"
            System.Windows.Forms.Application.DoEvents()
            ExportSalesFile(dsMaster, FSmartIntegration.DoExportDetailFile, sExportFilePath, sExt)

            Call Display_Label_Status("Export Sales Information Completed.", False)
        Catch ex As Exception
            Call Display_Label_Status("Error Encountered at ExportSalesInformation()!", True)
            FErrorLog.AppendLine("Error Encountered at ExportSalesInformation()!" + vbNewLine + ex.ToString)
            SmartFileLogger.Instance.WriteToLog("Error Encountered at ExportSalesInformation()!" + ex.ToString, "Integration Process Screen")
        End Try
    End Sub

    ''' <summary>
    ''' Writes one workbook, &lt;file name&gt;&lt;ext&gt;: the master's sheet then the detail's, each run
    ''' through the generic template and named by its worksheet name. An existing file is kept:
    ''' the new one gets the time in brackets before its extension.
    ''' </summary>
    Private Sub ExportSalesFile(ByVal dsMaster As DataSet, ByVal dsDetail As DataSet, ByVal sExportFilePath As String, ByVal sExt As String)
        Dim strFilePath As String = sExportFilePath & SmartClientEmbeddedDB.Instance.FileNameSales_SmartSQL
        If File.Exists(strFilePath & sExt) Then strFilePath = strFilePath & "(" & Now.ToString("yyyy-MM-dd HHmmss") & ")"
        strFilePath = strFilePath & sExt

        ' The detail is run into a temporary file and read back, then copied into the master's workbook.
        Dim strDetailFilePath As String = Path.Combine(Path.GetTempPath, Guid.NewGuid.ToString & sExt)
        Dim XlsDetail As FlexCel.XlsAdapter.XlsFile = RunSalesTemplate(dsDetail, strDetailFilePath, SmartClientEmbeddedDB.Instance.WSNameDSales_SmartSQL, sExt)
        File.Delete(strDetailFilePath)
        Dim Xls As FlexCel.XlsAdapter.XlsFile = RunSalesTemplate(dsMaster, strFilePath, SmartClientEmbeddedDB.Instance.WSNameMSales_SmartSQL, sExt)
        Xls.InsertAndCopySheets(1, Xls.SheetCount + 1, 1, XlsDetail)
        Xls.Save(strFilePath)
    End Sub

    Private Function RunSalesTemplate(ByVal dsExport As DataSet, ByVal strFilePath As String, ByVal sSheetName As String, ByVal sExt As String) As FlexCel.XlsAdapter.XlsFile
        eRptMaster.ClearTables()
        eRptMaster.AddTable(dsExport)
        eRptMaster.Run(FSmartIntegration.ExportTemplateFilePath & "Generic Reports.template" & sExt, strFilePath)
        Dim Xls As New FlexCel.XlsAdapter.XlsFile(True)
        Xls.Open(strFilePath)
        Xls.ActiveSheet = 1
        Xls.SheetName = sSheetName
        Return Xls
    End Function

    Private Sub Reset_Label_ProgressBar()
        lblProgressMain.Text = ""
        lblProgressMain.Visible = False
        lblProgressSub.Text = ""
        lblProgressSub.Visible = False
        pbarControlMain.Position = 0
        pbarControlSub.Position = 0
        lblStatus.Text = ""
        lblStatus.Visible = False
        btnErrorLog.Visible = False
        FErrorLog.Length = 0
        System.Windows.Forms.Application.DoEvents()
    End Sub

    ''' <summary>
    ''' Shows error messages in red and success messages in green.
    ''' </summary>
    Private Sub Display_Label_Status(ByVal sMsg As String, ByVal bIsErrorMsg As Boolean)
        lblStatus.Visible = True
        If bIsErrorMsg Then
            lblStatus.Appearance.ForeColor = Drawing.Color.Red
        Else
            lblStatus.Appearance.ForeColor = Drawing.Color.Green
        End If
        lblStatus.Text = sMsg
        System.Windows.Forms.Application.DoEvents()
    End Sub

    Private Sub SetLogInformationVisibility()
        If FErrorLog.Length = 0 Then
            btnErrorLog.Visible = False
        Else
            btnErrorLog.Visible = True
        End If
    End Sub

    Private Sub btnErrorLog_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnErrorLog.Click
        Using FViewer As New int00030logInformation
            FViewer.Text = "Error Log"
            FViewer.MemoInformation.Text = FErrorLog.ToString
            FViewer.ShowDialog()
        End Using
    End Sub
End Class
