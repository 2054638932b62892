Imports System.Linq
Imports System.Reflection

''' <summary>Shared helpers of the tests: the program's folder, its settings file, its log, private members.</summary>
Public Module TestSupport

    Public ReadOnly BinDir As String = Path.GetDirectoryName(GetType(int00000).Assembly.Location)
    Public ReadOnly SettingsFile As String = Path.Combine(BinDir, "SmartIMSFileIntegration.dat")
    Private ReadOnly PristineSettings As String = File.ReadAllText(SettingsFile)

    ''' <summary>Puts the shipped settings file back and reloads it.</summary>
    Public Sub ResetSettings(ByVal product As String)
        File.WriteAllText(SettingsFile, PristineSettings)
        MainForm.IntegrateProduct = product
        SmartClientEmbeddedDB.Instance.RefreshProperty()
    End Sub

    ''' <summary>The program's default main window, as SmartClientEmbeddedDB and the runs reach it.</summary>
    Public Function MainForm() As int00000
        Return Global.SmartIMSFileIntegration.My.MyProject.Forms.int00000
    End Function

    ''' <summary>A setting screen shown as the wizard opens it (Load runs), logged in with the saved settings, with a company chosen.</summary>
    Public Function SettingScreen(Of T As {Form, New})(ByVal company As String) As T
        ResetSettings(int00000.Product_iCenter)
        CallPrivate(MainForm(), "SmartConnectionLib_ResetInstance")
        Dim f As New T
        Using w As New DialogWatcher
            f.Show()
            Application.DoEvents()
            GetField(f, "cboAcCompany").Text = company
            Assert.Equal("", w.AllText)
        End Using
        Return f
    End Function

    ''' <summary>The texts of a workbook's first sheet, a row a line, cells joined by "|".</summary>
    Public Function Cells(ByVal file As String) As String()
        Dim xls As New FlexCel.XlsAdapter.XlsFile(False)
        xls.Open(file)
        Return Enumerable.Range(1, xls.RowCount).Select(Function(r) String.Join("|", Enumerable.Range(1, xls.ColCount).Select(Function(c) xls.GetStringFromCell(r, c).Value))).ToArray()
    End Function

    Public Function LogText() As String
        Dim f = SmartFileLogger.Instance.LogFileName
        Return If(File.Exists(f), File.ReadAllText(f), "")
    End Function

    ''' <summary>A field by name; a WithEvents field is kept by VB under "_" and its name.</summary>
    Public Function GetField(ByVal target As Object, ByVal name As String) As Object
        Const All = BindingFlags.Instance Or BindingFlags.NonPublic Or BindingFlags.Public
        Dim f = If(target.GetType().GetField(name, All), target.GetType().GetField("_" & name, All))
        Return f.GetValue(target)
    End Function

    Public Sub SetField(ByVal target As Object, ByVal name As String, ByVal value As Object)
        target.GetType().GetField(name, BindingFlags.Instance Or BindingFlags.NonPublic Or BindingFlags.Public).SetValue(target, value)
    End Sub

    Public Function CallPrivate(ByVal target As Object, ByVal name As String, ParamArray args() As Object) As Object
        Return target.GetType().GetMethod(name, BindingFlags.Instance Or BindingFlags.NonPublic Or BindingFlags.Public).Invoke(target, args)
    End Function

End Module

''' <summary>
''' While it lives, answers the message boxes and input boxes that the program opens on this thread, and keeps
''' their texts. Message boxes get Answer; an input box gets Input typed in and OK; a file dialog gets FileName typed in
''' and its Open/Save button.
''' </summary>
Public Class DialogWatcher
    Implements IDisposable

    Private WithEvents FTimer As New Timer With {.Interval = 150}
    Public ReadOnly Texts As New List(Of String)
    Public Property Answer As DialogResult = DialogResult.Yes
    Public Property Input As String = ""
    Public Property FileName As String = ""

    Public Sub New()
        FTimer.Start()
    End Sub

    Public ReadOnly Property AllText As String
        Get
            Return String.Join(vbLf, Texts)
        End Get
    End Property

    Private Sub FTimer_Tick(ByVal sender As Object, ByVal e As EventArgs) Handles FTimer.Tick
        For Each f As Form In Application.OpenForms.Cast(Of Form)().ToList()
            If Not f.Modal Then Continue For
            Dim box = f.GetType().GetField("msgbox_text", BindingFlags.Instance Or BindingFlags.NonPublic)
            Dim edit = f.Controls.OfType(Of TextBox)().FirstOrDefault()
            Dim owner = f.GetType().GetField("owner", BindingFlags.Instance Or BindingFlags.NonPublic)
            If owner IsNot Nothing AndAlso TypeOf owner.GetValue(f) Is FileDialog Then
                ' Mono's file dialog: its file name box and its Open/Save button.
                Dim dlg = owner.GetValue(f)
                Dim member = Function(n As String) GetType(FileDialog).GetField(n, BindingFlags.Instance Or BindingFlags.NonPublic).GetValue(dlg)
                Texts.Add(f.Text & ": " & FileName)
                CType(member("fileNameComboBox"), ComboBox).Text = FileName
                CType(member("openSaveButton"), Button).PerformClick()
            ElseIf box IsNot Nothing Then
                Texts.Add(f.Text & ": " & CStr(box.GetValue(f)))
                f.DialogResult = Answer
            ElseIf edit IsNot Nothing AndAlso f.GetType() Is GetType(Form) Then
                Texts.Add(f.Text & ": " & String.Join(" ", f.Controls.OfType(Of Label)().Select(Function(l) l.Text)))
                edit.Text = Input
                f.Controls.OfType(Of Button)().First(Function(b) b.Text = "OK").PerformClick()
            End If
        Next
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        FTimer.Dispose()
    End Sub

End Class
