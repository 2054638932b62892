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

    Public Function LogText() As String
        Dim f = SmartFileLogger.Instance.LogFileName
        Return If(File.Exists(f), File.ReadAllText(f), "")
    End Function

    Public Function GetField(ByVal target As Object, ByVal name As String) As Object
        Return target.GetType().GetField(name, BindingFlags.Instance Or BindingFlags.NonPublic Or BindingFlags.Public).GetValue(target)
    End Function

    Public Sub SetField(ByVal target As Object, ByVal name As String, ByVal value As Object)
        target.GetType().GetField(name, BindingFlags.Instance Or BindingFlags.NonPublic Or BindingFlags.Public).SetValue(target, value)
    End Sub

    Public Function CallPrivate(ByVal target As Object, ByVal name As String, ParamArray args() As Object) As Object
        Return target.GetType().GetMethod(name, BindingFlags.Instance Or BindingFlags.NonPublic Or BindingFlags.Public).Invoke(target, args)
    End Function

End Module
