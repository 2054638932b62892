' Holds part of an import-settings form: validation of the Stock UD Group 3 settings, a re-login
' to the i-Center database, and file-name helpers, plus the folder-picker and close handlers.
' Validation reads the field mapping from the DataView bound to gvUDGroup3 and stops at the first
' failure, showing a message box and returning False. PerformLogin uses the last user name,
' password and database kept by SmartClientEmbeddedDB. FileNameFormat turns '*' placeholders into
' date text, and GetFileNameExtension returns a name's extension in lower case.
Imports System.Data.SqlClient
Imports System.IO
Imports System.Data
Imports System.Data.OleDb
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraGrid
Imports DevExpress.XtraEditors
Imports SmartAccLibrary
Imports SmartAccLibrary.SmartAcc.Security

Partial Public Class int20041ImportSetting
    Inherits DevExpress.XtraEditors.XtraForm

#Region "Function"

#Region "Validate"

    ''' <summary>
    ''' Runs its checks in order: non-empty name, IsFileNameValid, then column names of used rows,
    ''' then required fields, returning False at the first check that fails.
    ''' </summary>
    Private Function ValidateStockUDGroup3File() As Boolean
        If txtImportUDGroup3FileName.Text = String.Empty Then
            MessageBox.Show("Stock UD Group 3 File Name cannot be empty.", "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Return False
        End If


        If IsFileNameValid(txtImportUDGroup3FileName.Text) = False Then
            MessageBox.Show("Stock UD Group 3 File Name is not valid, file type can only be xls or xlsx.", "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Return False
        End If

        ' The rows are read through the view, but the required-field check queries dv.Table, so it
        ' sees every row of the table whatever filter the view has.
        Dim dv As DataView = gvUDGroup3.DataSource
        For Each drv As DataRowView In dv
            If drv.Row("IsUse").ToString = "Y" Then
                If drv.Row("FileFieldColumn").ToString.Contains(" ") Or drv.Row("FileFieldColumn").ToString.Contains("@") Or drv.Row("FileFieldColumn").ToString.Contains("#") Then
                    MessageBox.Show("Stock UD Group 3 Excel Field Name must not contain space, @ or #.", "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
                    Return False
                End If
            End If
        Next

        '----------------check the required field--------------------------
        For Each strRequiredFieldName As String In StockUDGroup3RequiredField
            ' A required field counts only if a row has IsUse 'Y' and that exact FileFieldName;
            ' zero matches for any required name fails validation.
            Dim requiredDRow() As DataRow = dv.Table.Select("IsUse='Y' And FileFieldName='" & strRequiredFieldName & "'")
            If requiredDRow.Length = 0 Then
                MessageBox.Show("Please make sure all required field in Stock UD Group 3 is use.", "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
                Return False
            End If
        Next

        Return True

    End Function


#End Region

    Private Function PerformLogin() As Boolean
        Dim bolStatus As Boolean = False

        Try
            ' The stored password is lowercased and encrypted with the Triple DES key and IV
            ' before it is sent, and the login call is given SmartUserInfo.
            Dim smartAccSecurity As New SmartAccSecurity(SmartAccSecureKey.SmartTripleDesKey, SmartAccSecureKey.SmartTripleDesIV)
            bolStatus = SmartConnectionLib.Instance().SmartLoginService.Login(SmartClientEmbeddedDB.Instance.LastUserName, smartAccSecurity.Encrypt(SmartClientEmbeddedDB.Instance.LastPassword.ToLower()), SmartClientEmbeddedDB.Instance.LastDatabaseName, SmartConnectionLib.Instance.SmartUserInfo)
            If bolStatus = True Then
                bolStatus = True
            Else
                bolStatus = False
            End If

        Catch ex As Exception
            ' Any exception during login is treated as a failed login, so it leads to the same
            ' error message.
            bolStatus = False
        End Try

        If bolStatus = False Then
            MessageBox.Show("Unable to connect i-Center database", "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End If
        Return bolStatus
    End Function

    ''' <summary>
    ''' '*(fmt)' becomes the current time formatted with fmt as a .NET date format string, and a
    ''' bare '*' becomes yyyy-MM-dd HHmmss; for example "Stock_*(yyyy).xls" becomes "Stock_" plus
    ''' the four-digit year plus ".xls".
    ''' </summary>
    Private Function FileNameFormat(ByVal strInput As String) As String
        Dim FileFormatString As String = strInput
        ' Each pass replaces only the first '*' and then rescans, because the replacement changes
        ' the string's length; Now is read again on each pass.
        While FileFormatString.Contains("*")
            Dim currDate As Date = Now
            Dim strLen As Integer = FileFormatString.Length
            For i As Integer = 0 To strLen - 1
                If CStr(FileFormatString.Chars(i)) = "*" Then
                    If i + 1 < strLen AndAlso CStr(FileFormatString.Chars(i + 1)) = "(" Then

                        Dim end_pos As Integer = 0
                        ' The search starts at the '*' and stops at the first ')'. If there is
                        ' none, end_pos stays 0, Substring throws, and the whole result becomes
                        ' empty, which also ends the loop.
                        For j As Integer = i To strLen - 1
                            If CStr(FileFormatString.Chars(j)) = ")" Then
                                end_pos = j
                                Exit For
                            End If
                        Next

                        Try
                            Dim strNeedFormated As String = FileFormatString.Substring(i + 2, end_pos - (i + 2))
                            ' Removes end_pos - i + 1 characters, from '*' through ')'; for
                            ' "*(yyyy)" at i=0 with end_pos=6, that is 7 characters.
                            FileFormatString = FileFormatString.Remove(i, (end_pos - (i - 1)))
                            FileFormatString = FileFormatString.Insert(i, currDate.ToString(strNeedFormated))
                        Catch ex As Exception
                            FileFormatString = String.Empty
                        End Try
                    Else
                        FileFormatString = FileFormatString.Remove(i, 1)
                        FileFormatString = FileFormatString.Insert(i, currDate.ToString("yyyy-MM-dd HHmmss"))
                    End If
                    Exit For
                End If
            Next
        End While
        Return FileFormatString
    End Function


    ''' <summary>
    ''' Splits on '.' and keeps the last piece, so "Data.XLSX" gives "xlsx"; a name with no dot
    ''' comes back whole, in lower case.
    ''' </summary>
    Private Function GetFileNameExtension(ByVal FileName As String) As String
        Dim Result As String = FileName
        Dim NameArray As String()
        Dim FileNameExt As String = String.Empty

        NameArray = Result.Split(".")
        FileNameExt = NameArray(NameArray.Length - 1).ToString.ToLower()

        Return FileNameExt
    End Function

#End Region

#Region "Event"

    Private Sub txtImportPath_ButtonClick(ByVal sender As Object, ByVal e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs) Handles txtImportPath.ButtonClick
        Using fd As New FolderBrowserDialog
            Dim importPath As String

            fd.ShowDialog()

            ' The dialog result is not checked; an empty SelectedPath leaves the text box
            ' unchanged.
            If Not fd.SelectedPath = String.Empty Then
                importPath = fd.SelectedPath
                ' The trailing backslash lets a file name be appended straight to the path.
                If importPath.Chars(importPath.Length - 1) <> "\" Then
                    importPath = importPath & "\"
                End If
                txtImportPath.Text = importPath
            End If
        End Using
    End Sub

    Private Sub btnClose_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Me.Close()
    End Sub

#End Region

End Class
