' Stand-in for DevExpress XtraEditors editors (BaseEdit and its descendants), each hosting the nearest WinForms control.
Imports System.ComponentModel
Imports DevExpress.Utils
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraEditors.Repository

Namespace DevExpress.XtraEditors

    Public Interface IStyleController
    End Interface

    ' An editor: a host control with an inner WinForms control, an EditValue and settings in Properties.
    Partial Public Class BaseEdit
        Inherits Panel
        Implements ISupportInitialize

        Public Event EditValueChanged As EventHandler
        Protected FProperties As RepositoryItem
        Protected FEditor As Control
        Protected FEditValue As Object
        Protected FUpdating As Boolean

        Public Sub New()
            FProperties = CreateRepositoryItem()
            FProperties.FOwner = Me
            FEditor = CreateEditor()
            If FEditor IsNot Nothing Then
                FEditor.Dock = DockStyle.Fill
                AddHandler FEditor.Click, Sub(s, e) OnClick(e)
                AddHandler FEditor.KeyDown, Sub(s, e) OnKeyDown(e)
                AddHandler FEditor.KeyPress, Sub(s, e) OnKeyPress(e)
                AddHandler FEditor.Enter, Sub(s, e) OnEnter(e)
                AddHandler FEditor.Leave, Sub(s, e) OnLeave(e)
                AddHandler FEditor.Validating, Sub(s, e) OnValidating(e)
                Controls.Add(FEditor)
            End If
            Size = New Size(100, 20)
        End Sub

        Protected Overridable Function CreateRepositoryItem() As RepositoryItem
            Return New RepositoryItem
        End Function
        Protected Overridable Function CreateEditor() As Control
            Return Nothing
        End Function

        Public ReadOnly Property Properties As RepositoryItem
            Get
                Return FProperties
            End Get
        End Property

        Public Overridable Property EditValue As Object
            Get
                Return FEditValue
            End Get
            Set(value As Object)
                If Object.Equals(FEditValue, value) AndAlso (value Is Nothing OrElse FEditValue.GetType() Is value.GetType()) Then Return
                FEditValue = value
                FUpdating = True
                Try
                    ShowEditValue()
                Finally
                    FUpdating = False
                End Try
                OnEditValueChanged()
            End Set
        End Property

        ' Puts FEditValue into the inner control.
        Protected Overridable Sub ShowEditValue()
        End Sub

        ' The inner control changed the value.
        Protected Sub EditorValueChanged(value As Object)
            If FUpdating Then Return
            If Object.Equals(FEditValue, value) Then Return
            FEditValue = value
            OnEditValueChanged()
        End Sub

        Protected Overridable Sub OnEditValueChanged()
            RaiseEvent EditValueChanged(Me, EventArgs.Empty)
        End Sub

        ' Settings in Properties changed: show them on the inner control.
        Friend Overridable Sub ApplyProperties()
            FProperties.Appearance.ApplyTo(If(FEditor, Me))
        End Sub

        ' A settings value was replaced (e.g. ValueChecked): an editor holding the old one takes the new one,
        ' and the value is shown again against the new settings.
        Friend Sub ReplaceValue(oldValue As Object, newValue As Object)
            If Object.Equals(FEditValue, oldValue) Then FEditValue = newValue
            FUpdating = True
            Try
                ShowEditValue()
            Finally
                FUpdating = False
            End Try
        End Sub

        Protected Shared Function IsNull(value As Object) As Boolean
            Return value Is Nothing OrElse TypeOf value Is DBNull
        End Function

        Public Overrides Property Text As String
            Get
                If FEditor Is Nothing Then Return MyBase.Text
                Return FEditor.Text
            End Get
            Set(value As String)
                If FEditor Is Nothing Then MyBase.Text = value Else FEditor.Text = value
            End Set
        End Property

        Protected Overrides Sub OnGotFocus(e As EventArgs)
            MyBase.OnGotFocus(e)
            If FEditor IsNot Nothing AndAlso FEditor.CanFocus Then FEditor.Focus()
        End Sub

        Public Property StyleController As IStyleController
        Public Property AllowHtmlTextInToolTip As DefaultBoolean
        Public Property ToolTip As String = ""
        Public Property ToolTipTitle As String = ""
        Public Property ToolTipIconType As ToolTipIconType
        Public Property MenuManager As Object
        Public ReadOnly Property LookAndFeel As New DevExpress.LookAndFeel.UserLookAndFeel

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub
        Public Sub EndInit() Implements ISupportInitialize.EndInit
            ApplyProperties()
        End Sub
    End Class

    ' Text editor on a TextBox; EditValue follows the text.
    Partial Public Class TextEdit
        Inherits BaseEdit

        Protected Overrides Function CreateRepositoryItem() As RepositoryItem
            Return New RepositoryItemTextEdit
        End Function
        Protected Overrides Function CreateEditor() As Control
            Dim box As New TextBox
            AddHandler box.TextChanged, AddressOf EditorTextChanged
            Return box
        End Function

        Public Shadows ReadOnly Property Properties As RepositoryItemTextEdit
            Get
                Return CType(FProperties, RepositoryItemTextEdit)
            End Get
        End Property

        Protected Overridable Sub EditorTextChanged(sender As Object, e As EventArgs)
            EditorValueChanged(FEditor.Text)
            OnTextChanged(e)
        End Sub

        Protected Overrides Sub ShowEditValue()
            FEditor.Text = If(IsNull(FEditValue), "", Convert.ToString(FEditValue))
        End Sub

        Friend Overrides Sub ApplyProperties()
            MyBase.ApplyProperties()
            Dim box As TextBox = TryCast(FEditor, TextBox)
            If box Is Nothing Then Return
            box.PasswordChar = Properties.PasswordChar
            box.CharacterCasing = Properties.CharacterCasing
            ' A MaxLength of zero or less caps the box at 32767 characters, the TextBox default,
            ' whereas in DevExpress a MaxLength of 0 means no limit.
            box.MaxLength = If(Properties.MaxLength > 0, Properties.MaxLength, 32767)
            box.ReadOnly = Properties.ReadOnly
        End Sub
    End Class

    Partial Public Class MemoEdit
        Inherits TextEdit

        Public Sub New()
            Size = New Size(100, 96)
        End Sub
        Protected Overrides Function CreateRepositoryItem() As RepositoryItem
            Return New RepositoryItemMemoEdit
        End Function
        Protected Overrides Function CreateEditor() As Control
            Dim box As TextBox = CType(MyBase.CreateEditor(), TextBox)
            box.Multiline = True
            box.AutoSize = False
            box.AcceptsReturn = True
            Return box
        End Function
        Public Shadows ReadOnly Property Properties As RepositoryItemMemoEdit
            Get
                Return CType(FProperties, RepositoryItemMemoEdit)
            End Get
        End Property
        Friend Overrides Sub ApplyProperties()
            MyBase.ApplyProperties()
            CType(FEditor, TextBox).ScrollBars = Properties.ScrollBars
        End Sub
    End Class

    ' Text editor with buttons (shown as small buttons at the right); a click raises ButtonClick.
    Partial Public Class ButtonEdit
        Inherits TextEdit

        Public Event ButtonClick As ButtonPressedEventHandler
        Private FButtonPanel As FlowLayoutPanel

        Protected Overrides Function CreateRepositoryItem() As RepositoryItem
            Return New RepositoryItemButtonEdit
        End Function
        Public Shadows ReadOnly Property Properties As RepositoryItemButtonEdit
            Get
                Return CType(FProperties, RepositoryItemButtonEdit)
            End Get
        End Property

        ' Whether the buttons are drawn here (drop-down editors have their own arrow).
        Protected Overridable ReadOnly Property ShowsButtons As Boolean
            Get
                Return True
            End Get
        End Property

        Friend Overrides Sub ApplyProperties()
            MyBase.ApplyProperties()
            Dim box As TextBox = TryCast(FEditor, TextBox)
            If box IsNot Nothing AndAlso Properties.TextEditStyle <> TextEditStyles.Standard Then box.ReadOnly = True
            If Not ShowsButtons Then Return
            If FButtonPanel Is Nothing Then
                FButtonPanel = New FlowLayoutPanel With {.Dock = DockStyle.Right, .AutoSize = True, .WrapContents = False, .Margin = Padding.Empty, .Padding = Padding.Empty}
                Controls.Add(FButtonPanel)
                FEditor.BringToFront()
            End If
            FButtonPanel.Controls.Clear()
            For Each b As EditorButton In Properties.Buttons
                ' A ComboBox draws its own arrow for a Combo button.
                If Not b.Visible OrElse (b.Kind = ButtonPredefines.Combo AndAlso TypeOf FEditor Is ComboBox) Then Continue For
                Dim btn As New Button With {.Width = 26, .Margin = Padding.Empty, .Padding = Padding.Empty, .Enabled = b.Enabled, .Tag = b,
                    .Image = If(b.Image, If(String.IsNullOrEmpty(b.Caption), GlyphFor(b.Kind), Nothing)), .Text = b.Caption}
                btn.Height = Math.Max(Height, 20)
                AddHandler btn.Click, Sub(s, e) PerformButtonClick(CType(CType(s, Button).Tag, EditorButton))
                FButtonPanel.Controls.Add(btn)
            Next
        End Sub

        ' A small picture of the button's kind (three dots, or an arrow), drawn here.
        Private Shared Function GlyphFor(kind As ButtonPredefines) As Image
            Dim bmp As New Bitmap(12, 8)
            Using g As Graphics = Graphics.FromImage(bmp)
                If kind = ButtonPredefines.Ellipsis Then
                    For i As Integer = 0 To 2
                        g.FillRectangle(Brushes.Black, 1 + i * 4, 5, 2, 2)
                    Next
                Else
                    g.FillPolygon(Brushes.Black, New Point() {New Point(2, 2), New Point(10, 2), New Point(6, 6)})
                End If
            End Using
            Return bmp
        End Function

        Public Sub PerformButtonClick(button As EditorButton)
            Dim e As New ButtonPressedEventArgs(button)
            OnButtonClick(e)
        End Sub
        Protected Overridable Sub OnButtonClick(e As ButtonPressedEventArgs)
            RaiseEvent ButtonClick(Me, e)
            Properties.RaiseButtonClick(Me, e)
        End Sub
    End Class

    Partial Public Class HyperLinkEdit
        Inherits ButtonEdit

        Protected Overrides Function CreateRepositoryItem() As RepositoryItem
            Return New RepositoryItemHyperLinkEdit
        End Function
        Public Shadows ReadOnly Property Properties As RepositoryItemHyperLinkEdit
            Get
                Return CType(FProperties, RepositoryItemHyperLinkEdit)
            End Get
        End Property
        Friend Overrides Sub ApplyProperties()
            MyBase.ApplyProperties()
            FEditor.ForeColor = Color.Blue
        End Sub
    End Class

    Partial Public Class PopupBaseEdit
        Inherits ButtonEdit
        Protected Overrides ReadOnly Property ShowsButtons As Boolean
            Get
                Return False
            End Get
        End Property
    End Class

    ' Combo box on a ComboBox: Properties.Items are its list; EditValue is the text or the chosen item.
    ' Its other buttons stand beside the list; opening the list is a click on its Combo button.
    Partial Public Class ComboBoxEdit
        Inherits PopupBaseEdit

        Public Event SelectedIndexChanged As EventHandler

        Protected Overrides ReadOnly Property ShowsButtons As Boolean
            Get
                Return True
            End Get
        End Property

        Protected Overrides Function CreateRepositoryItem() As RepositoryItem
            Return New RepositoryItemComboBox
        End Function
        Protected Overrides Function CreateEditor() As Control
            Dim cbo As New ComboBox
            AddHandler cbo.TextChanged, AddressOf EditorTextChanged
            AddHandler cbo.SelectedIndexChanged, AddressOf EditorSelectedIndexChanged
            AddHandler cbo.DropDown, Sub(s, e)
                                         For Each b As EditorButton In Properties.Buttons
                                             If b.Kind = ButtonPredefines.Combo Then PerformButtonClick(b) : Exit For
                                         Next
                                     End Sub
            ' Without the text editor the value is still shown (in the list or not), but no key edits it.
            AddHandler cbo.KeyPress, Sub(s, e) e.Handled = e.Handled OrElse Properties.TextEditStyle <> TextEditStyles.Standard
            AddHandler cbo.KeyDown, Sub(s, e) e.Handled = e.Handled OrElse (Properties.TextEditStyle <> TextEditStyles.Standard AndAlso e.KeyCode = Keys.Delete)
            Return cbo
        End Function
        Public Shadows ReadOnly Property Properties As RepositoryItemComboBox
            Get
                Return CType(FProperties, RepositoryItemComboBox)
            End Get
        End Property
        Private ReadOnly Property Combo As ComboBox
            Get
                Return CType(FEditor, ComboBox)
            End Get
        End Property

        Private Sub EditorSelectedIndexChanged(sender As Object, e As EventArgs)
            If FUpdating Then Return
            If Combo.SelectedIndex >= 0 Then EditorValueChanged(Properties.Items(Combo.SelectedIndex))
            RaiseEvent SelectedIndexChanged(Me, e)
        End Sub
        Protected Overrides Sub EditorTextChanged(sender As Object, e As EventArgs)
            If Combo.SelectedIndex < 0 OrElse Combo.Text <> Convert.ToString(Properties.Items(Combo.SelectedIndex)) Then EditorValueChanged(Combo.Text)
            OnTextChanged(e)
        End Sub

        Protected Overrides Sub ShowEditValue()
            Dim i As Integer = If(IsNull(FEditValue), -1, Properties.Items.IndexOf(FEditValue))
            If i < 0 AndAlso Not IsNull(FEditValue) Then
                For k As Integer = 0 To Properties.Items.Count - 1
                    If Convert.ToString(Properties.Items(k)) = Convert.ToString(FEditValue) Then i = k : Exit For
                Next
            End If
            Dim oldIndex As Integer = Combo.SelectedIndex
            Combo.SelectedIndex = i
            If i < 0 Then Combo.Text = If(IsNull(FEditValue), "", Convert.ToString(FEditValue))
            If oldIndex <> i Then RaiseEvent SelectedIndexChanged(Me, EventArgs.Empty)
        End Sub

        Public Property SelectedIndex As Integer
            Get
                Return Combo.SelectedIndex
            End Get
            Set(value As Integer)
                EditValue = If(value >= 0 AndAlso value < Properties.Items.Count, Properties.Items(value), Nothing)
            End Set
        End Property

        Friend Overrides Sub ApplyProperties()
            MyBase.ApplyProperties()
            Dim keep As Object = FEditValue
            FUpdating = True
            Try
                Combo.Items.Clear()
                For Each it As Object In Properties.Items
                    Combo.Items.Add(If(it, ""))
                Next
                Combo.Enabled = Not Properties.ReadOnly
                ShowEditValue()
            Finally
                FUpdating = False
            End Try
        End Sub
    End Class

    ' Lookup on a ComboBox bound to Properties.DataSource; EditValue is the ValueMember field of the chosen row.
    Partial Public Class LookUpEdit
        Inherits PopupBaseEdit

        Protected Overrides Function CreateRepositoryItem() As RepositoryItem
            Return New RepositoryItemLookUpEdit
        End Function
        Protected Overrides Function CreateEditor() As Control
            Dim cbo As New ComboBox With {.DropDownStyle = ComboBoxStyle.DropDownList}
            AddHandler cbo.SelectedIndexChanged, AddressOf EditorSelectedIndexChanged
            Return cbo
        End Function
        Public Shadows ReadOnly Property Properties As RepositoryItemLookUpEdit
            Get
                Return CType(FProperties, RepositoryItemLookUpEdit)
            End Get
        End Property
        Private ReadOnly Property Combo As ComboBox
            Get
                Return CType(FEditor, ComboBox)
            End Get
        End Property
        Private ReadOnly Property ValueField As String
            Get
                Return If(String.IsNullOrEmpty(Properties.ValueMember), Properties.DisplayMember, Properties.ValueMember)
            End Get
        End Property

        Private FText As String = ""
        Public Overrides Property Text As String
            Get
                Return FText
            End Get
            Set(value As String)
                ' The text follows the value; a text that names a row chooses it.
                For i As Integer = 0 To Combo.Items.Count - 1
                    If Combo.GetItemText(Combo.Items(i)) = value Then
                        EditValue = RowValue(Combo.Items(i)) : Return
                    End If
                Next
            End Set
        End Property

        Private Function RowValue(row As Object) As Object
            If row Is Nothing Then Return Nothing
            If String.IsNullOrEmpty(ValueField) Then Return row
            Return TypeDescriptor.GetProperties(row)(ValueField).GetValue(row)
        End Function

        Private Sub EditorSelectedIndexChanged(sender As Object, e As EventArgs)
            If FUpdating Then Return
            EditorValueChanged(RowValue(Combo.SelectedItem))
            UpdateText()
        End Sub

        Private Sub UpdateText()
            Dim t As String = If(Combo.SelectedIndex >= 0, Combo.GetItemText(Combo.SelectedItem), Properties.NullText)
            If t <> FText Then
                FText = t
                OnTextChanged(EventArgs.Empty)
            End If
        End Sub

        Protected Overrides Sub ShowEditValue()
            Dim index As Integer = -1
            If Not IsNull(FEditValue) Then
                For i As Integer = 0 To Combo.Items.Count - 1
                    If Object.Equals(RowValue(Combo.Items(i)), FEditValue) OrElse Convert.ToString(RowValue(Combo.Items(i))) = Convert.ToString(FEditValue) Then index = i : Exit For
                Next
            End If
            Combo.SelectedIndex = index
            UpdateText()
        End Sub

        Friend Overrides Sub ApplyProperties()
            MyBase.ApplyProperties()
            FUpdating = True
            Try
                Combo.Items.Clear()
                Dim list As IList = Nothing
                If TypeOf Properties.DataSource Is IListSource Then
                    list = CType(Properties.DataSource, IListSource).GetList()
                ElseIf TypeOf Properties.DataSource Is IList Then
                    list = CType(Properties.DataSource, IList)
                End If
                Combo.DisplayMember = Properties.DisplayMember
                If list IsNot Nothing Then
                    For Each row As Object In list
                        Combo.Items.Add(row)
                    Next
                End If
                Combo.Enabled = Not Properties.ReadOnly
                ShowEditValue()
            Finally
                FUpdating = False
            End Try
        End Sub
    End Class

    ' Date editor on a TextBox (a typed date is taken on leaving it or on Enter) with a drop-down month of days
    ' drawn here (Mono's DateTimePicker and MonthCalendar cannot be used); EditValue is a DateTime or Nothing (shown blank).
    Partial Public Class DateEdit
        Inherits PopupBaseEdit

        Private FDropDown As Form
        Private FCalendar As TableLayoutPanel

        Protected Overrides Function CreateRepositoryItem() As RepositoryItem
            Return New RepositoryItemDateEdit
        End Function
        Protected Overrides Function CreateEditor() As Control
            Dim box As Control = MyBase.CreateEditor()
            AddHandler box.Leave, Sub(s, e) CommitText()
            AddHandler box.KeyDown, Sub(s, e) If e.KeyCode = Keys.Enter Then CommitText()
            Return box
        End Function
        Public Shadows ReadOnly Property Properties As RepositoryItemDateEdit
            Get
                Return CType(FProperties, RepositoryItemDateEdit)
            End Get
        End Property
        Protected Overrides ReadOnly Property ShowsButtons As Boolean
            Get
                Return True
            End Get
        End Property

        Protected Overrides Sub EditorTextChanged(sender As Object, e As EventArgs)
            OnTextChanged(e)
        End Sub

        ' An empty box clears the date; text that is no date is replaced by the date held.
        Private Sub CommitText()
            Dim d As System.DateTime
            If FEditor.Text.Trim() = "" Then
                EditValue = Nothing
            ElseIf System.DateTime.TryParse(FEditor.Text, d) Then
                EditValue = d
            End If
            ReplaceValue(FEditValue, FEditValue)
        End Sub

        Protected Overrides Sub OnButtonClick(e As ButtonPressedEventArgs)
            MyBase.OnButtonClick(e)
            If Properties.ReadOnly OrElse Not Enabled Then Return
            If FDropDown IsNot Nothing AndAlso FDropDown.Visible Then
                CloseDropDown()
                Return
            End If
            If FDropDown Is Nothing Then
                ' A borderless form (a ToolStripDropDown keeps Mono's keyboard after it closes); Escape or leaving it closes it.
                FCalendar = New TableLayoutPanel With {.ColumnCount = 7, .Dock = DockStyle.Fill, .Margin = Padding.Empty, .BorderStyle = BorderStyle.FixedSingle, .Font = Font, .BackColor = SystemColors.Window}
                FDropDown = New Form With {.FormBorderStyle = FormBorderStyle.None, .ShowInTaskbar = False, .StartPosition = FormStartPosition.Manual, .ClientSize = New Size(7 * 30 + 2, 9 * 22 + 2), .KeyPreview = True}
                FDropDown.Controls.Add(FCalendar)
                AddHandler FDropDown.Deactivate, Sub(s, a) FDropDown.Hide()
                AddHandler FDropDown.KeyDown, Sub(s, k) If k.KeyCode = Keys.Escape Then CloseDropDown()
            End If
            ShowMonth(If(IsNullDate(), System.DateTime.Today, CDate(FEditValue)))
            FDropDown.Location = PointToScreen(New Point(0, Height))
            FDropDown.Show(FindForm())
        End Sub

        ' Fills the drop-down with the month of the given day: arrows to the months around it, the days of six weeks, and Today.
        Private Sub ShowMonth(day As System.DateTime)
            Dim month As New System.DateTime(day.Year, day.Month, 1)
            Dim format As Globalization.DateTimeFormatInfo = Globalization.CultureInfo.CurrentCulture.DateTimeFormat
            FCalendar.SuspendLayout()
            FCalendar.Controls.Clear()
            AddCalendarButton("<", Sub() ShowMonth(month.AddMonths(-1)))
            Dim title As New Label With {.Text = month.ToString("MMMM yyyy"), .TextAlign = ContentAlignment.MiddleCenter, .Dock = DockStyle.Fill, .Margin = Padding.Empty}
            FCalendar.Controls.Add(title)
            FCalendar.SetColumnSpan(title, 5)
            AddCalendarButton(">", Sub() ShowMonth(month.AddMonths(1)))
            For i As Integer = 0 To 6
                FCalendar.Controls.Add(New Label With {.Text = format.ShortestDayNames((format.FirstDayOfWeek + i) Mod 7), .Size = New Size(30, 22), .TextAlign = ContentAlignment.MiddleCenter, .Margin = Padding.Empty})
            Next
            Dim first As System.DateTime = month.AddDays(-((month.DayOfWeek - format.FirstDayOfWeek + 7) Mod 7))
            For i As Integer = 0 To 41
                Dim d As System.DateTime = first.AddDays(i)
                Dim btn As Button = AddCalendarButton(d.Day.ToString(), Sub() PickDate(d))
                If d.Month <> month.Month Then btn.ForeColor = SystemColors.GrayText
                If Not IsNullDate() AndAlso d = CDate(FEditValue).Date Then btn.BackColor = SystemColors.Highlight : btn.ForeColor = SystemColors.HighlightText
            Next
            Dim today As Button = AddCalendarButton("Today: " & System.DateTime.Today.ToString(DisplayFormat), Sub() PickDate(System.DateTime.Today))
            today.Width = 7 * 30
            FCalendar.SetColumnSpan(today, 7)
            FCalendar.ResumeLayout()
        End Sub

        Private Function AddCalendarButton(text As String, click As Action) As Button
            Dim btn As New Button With {.Text = text, .Size = New Size(30, 22), .Margin = Padding.Empty, .FlatStyle = FlatStyle.Flat}
            btn.FlatAppearance.BorderSize = 0
            AddHandler btn.Click, Sub(s, e) click()
            FCalendar.Controls.Add(btn)
            Return btn
        End Function

        Private Sub PickDate(d As System.DateTime)
            CloseDropDown()
            EditValue = d
        End Sub

        Private Sub CloseDropDown()
            FDropDown.Hide()
            FindForm()?.Activate()
            FEditor.Focus()
        End Sub

        Private Shared ReadOnly Property DisplayFormat As String
            Get
                Return Globalization.CultureInfo.CurrentCulture.DateTimeFormat.ShortDatePattern
            End Get
        End Property

        ' Nothing, DBNull and DateTime.MinValue (the null date) are shown blank.
        Private Function IsNullDate() As Boolean
            Return IsNull(FEditValue) OrElse Not IsDate(FEditValue) OrElse CDate(FEditValue) = System.DateTime.MinValue
        End Function

        Protected Overrides Sub ShowEditValue()
            FEditor.Text = Text
        End Sub

        Public Property DateTime As System.DateTime
            Get
                Return If(IsNull(FEditValue) OrElse Not IsDate(FEditValue), System.DateTime.MinValue, CDate(FEditValue))
            End Get
            Set(value As System.DateTime)
                EditValue = value
            End Set
        End Property

        Public Overrides Property Text As String
            Get
                Return If(IsNullDate(), "", CDate(FEditValue).ToString(DisplayFormat))
            End Get
            Set(value As String)
                If String.IsNullOrEmpty(value) Then EditValue = Nothing Else EditValue = CDate(value)
            End Set
        End Property
    End Class

    ' Number editor on a NumericUpDown; EditValue is a Decimal.
    Partial Public Class SpinEdit
        Inherits BaseEdit

        Public Sub New()
            FEditValue = 0D
        End Sub
        Protected Overrides Function CreateRepositoryItem() As RepositoryItem
            Return New RepositoryItemSpinEdit
        End Function
        Protected Overrides Function CreateEditor() As Control
            ' The range here is fixed at plus or minus 999999999999. It is not taken from
            ' Properties.MinValue and MaxValue, as DevExpress SpinEdit does.
            Dim num As New NumericUpDown With {.Minimum = -999999999999D, .Maximum = 999999999999D, .DecimalPlaces = 0}
            AddHandler num.ValueChanged, Sub(s, e)
                                             EditorValueChanged(num.Value)
                                             OnTextChanged(e)
                                         End Sub
            Return num
        End Function
        Public Shadows ReadOnly Property Properties As RepositoryItemSpinEdit
            Get
                Return CType(FProperties, RepositoryItemSpinEdit)
            End Get
        End Property
        Public Overrides Property EditValue As Object
            Get
                Return MyBase.EditValue
            End Get
            Set(value As Object)
                MyBase.EditValue = If(IsNull(value), value, CDec(value))
            End Set
        End Property
        Protected Overrides Sub ShowEditValue()
            Dim num As NumericUpDown = CType(FEditor, NumericUpDown)
            Dim d As Decimal = If(IsNull(FEditValue), 0D, CDec(FEditValue))
            ' The decimal places come from the value, not from Properties: 0 for a whole number,
            ' otherwise 2, so 2.125 is shown rounded to two places. DevExpress takes the display
            ' format from the editor's Properties.
            num.DecimalPlaces = If(d = Decimal.Truncate(d), 0, 2)
            num.Value = Math.Min(Math.Max(d, num.Minimum), num.Maximum)
        End Sub
        Public Overrides Property Text As String
            Get
                Return If(IsNull(FEditValue), "", Convert.ToString(FEditValue))
            End Get
            Set(value As String)
                If String.IsNullOrEmpty(value) Then EditValue = 0D Else EditValue = CDec(value)
            End Set
        End Property
        Friend Overrides Sub ApplyProperties()
            MyBase.ApplyProperties()
            CType(FEditor, NumericUpDown).ReadOnly = Properties.ReadOnly
        End Sub
    End Class

    ' Check box on a CheckBox; EditValue holds Properties.ValueChecked / ValueUnchecked.
    Partial Public Class CheckEdit
        Inherits BaseEdit

        Public Event CheckedChanged As EventHandler
        Public Event CheckStateChanged As EventHandler

        Public Sub New()
            FEditValue = False
            Text = Properties.Caption
            Size = New Size(75, 19)
        End Sub
        Protected Overrides Function CreateRepositoryItem() As RepositoryItem
            Return New RepositoryItemCheckEdit
        End Function
        Protected Overrides Function CreateEditor() As Control
            Dim chk As New CheckBox With {.ThreeState = False}
            AddHandler chk.CheckStateChanged, AddressOf EditorCheckChanged
            AddHandler chk.CheckedChanged, AddressOf EditorCheckChanged
            Return chk
        End Function
        Public Shadows ReadOnly Property Properties As RepositoryItemCheckEdit
            Get
                Return CType(FProperties, RepositoryItemCheckEdit)
            End Get
        End Property
        Private ReadOnly Property Box As CheckBox
            Get
                Return CType(FEditor, CheckBox)
            End Get
        End Property

        Private Sub EditorCheckChanged(sender As Object, e As EventArgs)
            If FUpdating Then Return
            EditValue = If(Box.CheckState = CheckState.Checked, Properties.ValueChecked, Properties.ValueUnchecked)
        End Sub

        Public Property CheckState As CheckState
            Get
                If Object.Equals(FEditValue, Properties.ValueChecked) Then Return CheckState.Checked
                If Object.Equals(FEditValue, Properties.ValueUnchecked) Then Return CheckState.Unchecked
                Return CheckState.Indeterminate
            End Get
            Set(value As CheckState)
                Select Case value
                    Case CheckState.Checked : EditValue = Properties.ValueChecked
                    Case CheckState.Unchecked : EditValue = Properties.ValueUnchecked
                    Case Else : EditValue = Nothing
                End Select
            End Set
        End Property

        Public Property Checked As Boolean
            Get
                Return CheckState = CheckState.Checked
            End Get
            Set(value As Boolean)
                CheckState = If(value, CheckState.Checked, CheckState.Unchecked)
            End Set
        End Property

        Protected Overrides Sub ShowEditValue()
            Dim state As CheckState = CheckState
            If state = CheckState.Indeterminate AndAlso Properties.NullStyle = StyleIndeterminate.Unchecked Then state = CheckState.Unchecked
            Box.ThreeState = (state = CheckState.Indeterminate)
            Box.CheckState = state
        End Sub

        Protected Overrides Sub OnEditValueChanged()
            MyBase.OnEditValueChanged()
            RaiseEvent CheckedChanged(Me, EventArgs.Empty)
            RaiseEvent CheckStateChanged(Me, EventArgs.Empty)
        End Sub

        Public Overrides Property Text As String
            Get
                Return Properties.Caption
            End Get
            Set(value As String)
                Properties.Caption = value
            End Set
        End Property

        Friend Overrides Sub ApplyProperties()
            MyBase.ApplyProperties()
            Box.Text = Properties.Caption
            Box.AutoCheck = Not Properties.ReadOnly
        End Sub
    End Class

    ' Radio buttons built from Properties.Items; EditValue is the chosen item's Value.
    Partial Public Class RadioGroup
        Inherits BaseEdit

        Public Event SelectedIndexChanged As EventHandler
        Private FSelectedIndex As Integer = -1

        Protected Overrides Function CreateRepositoryItem() As RepositoryItem
            Return New RepositoryItemRadioGroup
        End Function
        Protected Overrides Function CreateEditor() As Control
            Return New TableLayoutPanel With {.BorderStyle = BorderStyle.FixedSingle}
        End Function
        Public Shadows ReadOnly Property Properties As RepositoryItemRadioGroup
            Get
                Return CType(FProperties, RepositoryItemRadioGroup)
            End Get
        End Property

        Public Property SelectedIndex As Integer
            Get
                Return FSelectedIndex
            End Get
            Set(value As Integer)
                If value < 0 OrElse value >= Properties.Items.Count Then
                    EditValue = Nothing
                Else
                    EditValue = Properties.Items(value).Value
                End If
            End Set
        End Property

        Protected Overrides Sub ShowEditValue()
            Dim index As Integer = Properties.Items.GetItemIndexByValue(FEditValue)
            Dim panel As TableLayoutPanel = CType(FEditor, TableLayoutPanel)
            For i As Integer = 0 To panel.Controls.Count - 1
                CType(panel.Controls(i), RadioButton).Checked = (i = index)
            Next
            If index <> FSelectedIndex Then
                FSelectedIndex = index
                RaiseEvent SelectedIndexChanged(Me, EventArgs.Empty)
            End If
        End Sub

        Public Overrides Property Text As String
            Get
                Return If(FSelectedIndex >= 0, Properties.Items(FSelectedIndex).Description, "")
            End Get
            Set(value As String)
                MyBase.Text = value
            End Set
        End Property

        Friend Overrides Sub ApplyProperties()
            MyBase.ApplyProperties()
            Dim panel As TableLayoutPanel = CType(FEditor, TableLayoutPanel)
            Dim n As Integer = Properties.Items.Count
            Dim cols As Integer = If(Properties.Columns > 0, Properties.Columns, Math.Max(n, 1))
            panel.SuspendLayout()
            panel.Controls.Clear()
            panel.ColumnStyles.Clear()
            panel.ColumnCount = cols
            For c As Integer = 0 To cols - 1
                panel.ColumnStyles.Add(New ColumnStyle(SizeType.Percent, 100.0F / cols))
            Next
            For i As Integer = 0 To n - 1
                Dim item As RadioGroupItem = Properties.Items(i)
                Dim rb As New RadioButton With {.Text = item.Description, .AutoSize = True, .Tag = i, .Enabled = item.Enabled AndAlso Not Properties.ReadOnly,
                                                .Checked = Object.Equals(item.Value, FEditValue)}
                AddHandler rb.CheckedChanged, AddressOf RadioCheckedChanged
                panel.Controls.Add(rb)
            Next
            panel.ResumeLayout()
            FUpdating = True
            Try
                ShowEditValue()
            Finally
                FUpdating = False
            End Try
        End Sub

        Private Sub RadioCheckedChanged(sender As Object, e As EventArgs)
            Dim rb As RadioButton = CType(sender, RadioButton)
            If FUpdating OrElse Not rb.Checked Then Return
            SelectedIndex = CInt(rb.Tag)
        End Sub
    End Class

    ' Progress bar on a ProgressBar.
    Partial Public Class ProgressBarControl
        Inherits BaseEdit

        Public Sub New()
            FEditValue = 0
            Size = New Size(100, 18)
        End Sub
        Protected Overrides Function CreateRepositoryItem() As RepositoryItem
            Return New RepositoryItemProgressBar
        End Function
        Protected Overrides Function CreateEditor() As Control
            Return New ProgressBar
        End Function
        Public Shadows ReadOnly Property Properties As RepositoryItemProgressBar
            Get
                Return CType(FProperties, RepositoryItemProgressBar)
            End Get
        End Property
        Private ReadOnly Property Bar As ProgressBar
            Get
                Return CType(FEditor, ProgressBar)
            End Get
        End Property
        Public Property Position As Integer
            Get
                Return If(IsNull(FEditValue), 0, CInt(FEditValue))
            End Get
            Set(value As Integer)
                EditValue = Math.Min(Math.Max(value, Properties.Minimum), Properties.Maximum)
            End Set
        End Property
        Protected Overrides Sub ShowEditValue()
            Bar.Value = Math.Min(Math.Max(Position, Bar.Minimum), Bar.Maximum)
            Bar.Refresh()
        End Sub
        Friend Overrides Sub ApplyProperties()
            MyBase.ApplyProperties()
            Bar.Minimum = Math.Min(Properties.Minimum, Properties.Maximum)
            Bar.Maximum = Properties.Maximum
            ShowEditValue()
        End Sub
    End Class

    ' Marquee bar drawn here (Mono's ProgressBar does not animate its marquee): a block runs across on a timer,
    ' with the Text written over it when Properties.ShowTitle is set.
    Partial Public Class MarqueeProgressBarControl
        Inherits BaseEdit

        Private FTimer As Timer
        Private FOffset As Integer

        Public Sub New()
            DoubleBuffered = True
            ResizeRedraw = True
            ' The marquee speed is fixed here, with the block moving 6 pixels every 40 ms.
            ' DevExpress takes the speed from Properties.MarqueeAnimationSpeed.
            FTimer = New Timer With {.Interval = 40}
            AddHandler FTimer.Tick, Sub(s, e)
                                        FOffset += 6
                                        Invalidate()
                                    End Sub
        End Sub
        Protected Overrides Function CreateRepositoryItem() As RepositoryItem
            Return New RepositoryItemMarqueeProgressBar
        End Function

        Protected Overrides Sub OnHandleCreated(e As EventArgs)
            MyBase.OnHandleCreated(e)
            FTimer.Start()
        End Sub
        Protected Overrides Sub OnHandleDestroyed(e As EventArgs)
            FTimer.Stop()
            MyBase.OnHandleDestroyed(e)
        End Sub
        Protected Overrides Sub OnTextChanged(e As EventArgs)
            MyBase.OnTextChanged(e)
            Invalidate()
        End Sub

        Protected Overrides Sub OnPaint(e As PaintEventArgs)
            MyBase.OnPaint(e)
            Dim r As Rectangle = ClientRectangle
            Dim w As Integer = Math.Max(r.Width \ 4, 1)
            e.Graphics.FillRectangle(SystemBrushes.Window, r)
            e.Graphics.FillRectangle(SystemBrushes.Highlight, FOffset Mod (r.Width + w) - w, 2, w, r.Height - 4)
            e.Graphics.DrawRectangle(SystemPens.ControlDark, 0, 0, r.Width - 1, r.Height - 1)
            If Properties.ShowTitle Then TextRenderer.DrawText(e.Graphics, Text, Font, r, ForeColor, TextFormatFlags.HorizontalCenter Or TextFormatFlags.VerticalCenter Or TextFormatFlags.EndEllipsis)
        End Sub
        Public Shadows ReadOnly Property Properties As RepositoryItemMarqueeProgressBar
            Get
                Return CType(FProperties, RepositoryItemMarqueeProgressBar)
            End Get
        End Property
    End Class

End Namespace
