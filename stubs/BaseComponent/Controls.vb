' Replacement for the Torlalia* controls of the maker's BaseComponent control library (not to be
' had): each derives from the WinForms control of its kind and adds only the members this
' program's designers and code use. The DefaultLan enums name Farsi also as Persian / Fa where
' callers spell it so.
Imports System.Text.RegularExpressions

''' <summary>Helpers shared by the controls: keyboard language, tool tips.</summary>
Friend Module ControlHelpers
    ''' <summary>Culture of each DefaultLan value (Farsi = 0, English = 1, Arabic = 2).</summary>
    Private ReadOnly Codes As String() = {"fa", "en", "ar"}

    ''' <summary>Switches the keyboard to the installed input language of <paramref name="lan"/>, if there is one.</summary>
    Friend Sub ActivateLanguage(lan As Integer)
        For Each L As InputLanguage In InputLanguage.InstalledInputLanguages
            If L.Culture.TwoLetterISOLanguageName = Codes(lan) Then InputLanguage.CurrentInputLanguage = L : Return
        Next
    End Sub

    ''' <summary>When the language change key is pressed, switches to the next installed input language.</summary>
    Friend Sub LanguageKey(e As KeyEventArgs, key As Keys)
        If key = Keys.None OrElse e.KeyCode <> key Then Return
        Dim All = InputLanguage.InstalledInputLanguages
        If All.Count > 1 Then InputLanguage.CurrentInputLanguage = All((All.IndexOf(InputLanguage.CurrentInputLanguage) + 1) Mod All.Count)
        e.Handled = True
    End Sub

    ''' <summary>The control's tool tip text ("" when none).</summary>
    Friend Function GetTip(ctl As Control, tip As ToolTip) As String
        Return If(tip?.GetToolTip(ctl), "")
    End Function

    ''' <summary>Sets the control's tool tip; the ToolTip is made on first non-empty text and disposed with the control.</summary>
    Friend Sub SetTip(ctl As Control, ByRef tip As ToolTip, text As String)
        If tip Is Nothing Then
            If String.IsNullOrEmpty(text) Then Return
            Dim T As New ToolTip
            AddHandler ctl.Disposed, Sub() T.Dispose()
            tip = T
        End If
        tip.SetToolTip(ctl, text)
    End Sub
End Module

''' <summary>Button whose image, colours and font change while the mouse is over it.</summary>
Public Class TorlaliaButton
    Inherits Button

    Private Tip As ToolTip
    Private Hovering As Boolean
    Private NormalImage As Image, NormalBack, NormalFore As Color, NormalFont As Font, NormalVisual As Boolean

    ''' <summary>Image shown while the mouse is over the button (Nothing: unchanged).</summary>
    Public Property Image_OnMove As Image
    ''' <summary>Back colour while the mouse is over the button (Empty: unchanged).</summary>
    Public Property BackColor_OnMove As Color = Color.Empty
    ''' <summary>Fore colour while the mouse is over the button (Empty: unchanged).</summary>
    Public Property ForeColor_OnMove As Color = Color.Empty
    ''' <summary>Font while the mouse is over the button (Nothing: unchanged).</summary>
    Public Property Font_OnMove As Font

    Public Property ToolTipText As String
        Get
            Return GetTip(Me, Tip)
        End Get
        Set(value As String)
            SetTip(Me, Tip, value)
        End Set
    End Property

    Protected Overrides Sub OnMouseEnter(e As EventArgs)
        If Not Hovering Then
            Hovering = True
            NormalImage = Image : NormalBack = BackColor : NormalFore = ForeColor : NormalFont = Font : NormalVisual = UseVisualStyleBackColor
            If Image_OnMove IsNot Nothing Then Image = Image_OnMove
            If Not BackColor_OnMove.IsEmpty Then BackColor = BackColor_OnMove
            If Not ForeColor_OnMove.IsEmpty Then ForeColor = ForeColor_OnMove
            If Font_OnMove IsNot Nothing Then Font = Font_OnMove
        End If
        MyBase.OnMouseEnter(e)
    End Sub

    Protected Overrides Sub OnMouseLeave(e As EventArgs)
        If Hovering Then
            Hovering = False
            Image = NormalImage : BackColor = NormalBack : ForeColor = NormalFore : Font = NormalFont
            UseVisualStyleBackColor = NormalVisual
        End If
        MyBase.OnMouseLeave(e)
    End Sub
End Class

''' <summary>TextBox with a keyboard language chosen on entry, a tool tip and an optional digits-only mode.</summary>
Public Class TorlaliaTextBox
    Inherits TextBox

    Public Enum DefaultLan
        Farsi = 0
        English = 1
        Arabic = 2
        Persian = Farsi
        Fa = Farsi
    End Enum

    Private Tip As ToolTip

    ''' <summary>
    ''' An empty box bound to a column that is not text stores DBNull, as .NET's binding does. Mono's
    ''' fails to convert "", then keeps the focus in the box and the form from closing.
    ''' </summary>
    Public Sub New()
        AddHandler DataBindings.CollectionChanged, Sub(s, e) If e.Action = ComponentModel.CollectionChangeAction.Add Then AddHandler CType(e.Element, Binding).Parse, AddressOf EmptyIsNull
    End Sub

    Private Sub EmptyIsNull(sender As Object, e As ConvertEventArgs)
        If "".Equals(e.Value) AndAlso e.DesiredType IsNot GetType(String) Then e.Value = DBNull.Value
    End Sub

    ''' <summary>Keyboard language switched to when the box is entered.</summary>
    Public Property DefaultLanguage As DefaultLan = DefaultLan.Farsi
    ''' <summary>Key that switches to the next keyboard language.</summary>
    Public Property LanguageChangeKey As Keys = Keys.F12
    ''' <summary>Only the digits 0-9 can be typed; control keys such as Backspace still pass.</summary>
    Public Property OnlyNumber As Boolean

    Public Property ToolTipText As String
        Get
            Return GetTip(Me, Tip)
        End Get
        Set(value As String)
            SetTip(Me, Tip, value)
        End Set
    End Property

    Protected Overrides Sub OnEnter(e As EventArgs)
        ActivateLanguage(DefaultLanguage)
        MyBase.OnEnter(e)
    End Sub

    Protected Overrides Sub OnKeyDown(e As KeyEventArgs)
        LanguageKey(e, LanguageChangeKey)
        MyBase.OnKeyDown(e)
    End Sub

    Protected Overrides Sub OnKeyPress(e As KeyPressEventArgs)
        If OnlyNumber Then
            If Not Char.IsControl(e.KeyChar) AndAlso (e.KeyChar < "0"c OrElse e.KeyChar > "9"c) Then e.Handled = True
        End If
        MyBase.OnKeyPress(e)
    End Sub
End Class

''' <summary>MaskedTextBox with a keyboard language chosen on entry and a tool tip.</summary>
Public Class TorlaliaMaskTextBox
    Inherits MaskedTextBox

    Public Enum DefaultLan
        Farsi = 0
        English = 1
        Arabic = 2
        Persian = Farsi
    End Enum

    Private Tip As ToolTip

    ''' <summary>Keyboard language switched to when the box is entered.</summary>
    Public Property DefaultLanguage As DefaultLan = DefaultLan.Farsi
    ''' <summary>Key that switches to the next keyboard language.</summary>
    Public Property LanguageChangeKey As Keys = Keys.F12

    Public Property ToolTipText As String
        Get
            Return GetTip(Me, Tip)
        End Get
        Set(value As String)
            SetTip(Me, Tip, value)
        End Set
    End Property

    Protected Overrides Sub OnEnter(e As EventArgs)
        ActivateLanguage(DefaultLanguage)
        MyBase.OnEnter(e)
    End Sub

    Protected Overrides Sub OnKeyDown(e As KeyEventArgs)
        LanguageKey(e, LanguageChangeKey)
        MyBase.OnKeyDown(e)
    End Sub
End Class

''' <summary>
''' Shamsi (Persian) date box: Text is the date as yyyy/MM/dd (zero-padded, fixed width, so dates
''' compare as text), or "" when nothing is entered.
''' </summary>
Public Class TorlaliaCalendar
    Inherits MaskedTextBox

    Public Enum DefaultLan
        Farsi = 0
        English = 1
        Arabic = 2
        Persian = Farsi
    End Enum

    Private Tip As ToolTip

    Public Sub New()
        Mask = "0000\/00\/00"
        RightToLeft = RightToLeft.No
    End Sub

    ''' <summary>Keyboard language switched to when the box is entered.</summary>
    Public Property DefaultLanguage As DefaultLan = DefaultLan.Farsi
    ''' <summary>Key that switches to the next keyboard language.</summary>
    Public Property LanguageChangeKey As Keys = Keys.F12

    Public Property ToolTipText As String
        Get
            Return GetTip(Me, Tip)
        End Get
        Set(value As String)
            SetTip(Me, Tip, value)
        End Set
    End Property

    ''' <summary>The date as yyyy/MM/dd, "" when empty. A date set as yyyy/M/d is zero-padded.</summary>
    Public Overrides Property Text As String
        Get
            Dim T = MyBase.Text
            Return If(T.Replace("/", "").Trim() = "", "", T)
        End Get
        Set(value As String)
            Dim M = Regex.Match(If(value, ""), "^\s*(\d{4})/(\d{1,2})/(\d{1,2})\s*$")
            MyBase.Text = If(M.Success, M.Groups(1).Value & "/" & M.Groups(2).Value.PadLeft(2, "0"c) & "/" & M.Groups(3).Value.PadLeft(2, "0"c), value)
        End Set
    End Property

    Protected Overrides Sub OnEnter(e As EventArgs)
        ActivateLanguage(DefaultLanguage)
        MyBase.OnEnter(e)
    End Sub

    Protected Overrides Sub OnKeyDown(e As KeyEventArgs)
        LanguageKey(e, LanguageChangeKey)
        MyBase.OnKeyDown(e)
    End Sub
End Class

''' <summary>Label whose text follows its language: the text of DefaultLanguage is shown when given.</summary>
Public Class TorlaliaLabel
    Inherits Label

    Public Enum DefaultLan
        Farsi = 0
        English = 1
        Arabic = 2
    End Enum

    Private Lan As DefaultLan = DefaultLan.Farsi
    Private ReadOnly Texts(2) As String

    Public Property DefaultLanguage As DefaultLan
        Get
            Return Lan
        End Get
        Set(value As DefaultLan)
            Lan = value
            ShowText()
        End Set
    End Property

    Public Property FarsiText As String
        Get
            Return Texts(DefaultLan.Farsi)
        End Get
        Set(value As String)
            Texts(DefaultLan.Farsi) = value
            ShowText()
        End Set
    End Property

    Public Property EnglishText As String
        Get
            Return Texts(DefaultLan.English)
        End Get
        Set(value As String)
            Texts(DefaultLan.English) = value
            ShowText()
        End Set
    End Property

    Public Property ArabicText As String
        Get
            Return Texts(DefaultLan.Arabic)
        End Get
        Set(value As String)
            Texts(DefaultLan.Arabic) = value
            ShowText()
        End Set
    End Property

    ''' <summary>Shows the text of the current language; without one, Text stays as set.</summary>
    Private Sub ShowText()
        If Not String.IsNullOrEmpty(Texts(Lan)) Then Text = Texts(Lan)
    End Sub
End Class

''' <summary>
''' ComboBox that can be read-only (the user can neither type, drop down, nor scroll it; it shows
''' BackColorReadOnly, otherwise BackColorNotReadOnly), can limit typed text to the list, and can
''' keep quiet on Enter.
''' </summary>
Public Class TorlaliaCombo
    Inherits ComboBox

    Public Enum DefaultLan
        Farsi = 0
        English = 1
        Arabic = 2
        Persian = Farsi
    End Enum

    Private Const WM_LBUTTONDOWN = &H201, WM_LBUTTONDBLCLK = &H203, WM_MOUSEWHEEL = &H20A
    Private Tip As ToolTip
    Private ReadOnlyValue As Boolean
    Private BackRO As Color = Color.Gainsboro, BackNotRO As Color = SystemColors.Window

    ''' <summary>Keyboard language switched to when the combo is entered.</summary>
    Public Property DefaultLanguage As DefaultLan = DefaultLan.Farsi
    ''' <summary>Key that switches to the next keyboard language.</summary>
    Public Property LanguageChangeKey As Keys = Keys.F12
    ''' <summary>On leaving, typed text selects the list item of that text; text not in the list is cleared.</summary>
    Public Property LimitToList As Boolean
    ''' <summary>Enter does not beep.</summary>
    Public Property NotSoundOnEnter As Boolean

    Public Property ToolTipText As String
        Get
            Return GetTip(Me, Tip)
        End Get
        Set(value As String)
            SetTip(Me, Tip, value)
        End Set
    End Property

    ''' <summary>
    ''' Selects the item whose value equals the given one converted to the item value's type, as the
    ''' .NET ComboBox does for a DataTable list (Mono's compares the types as well); a value no item
    ''' has selects no item and shows no text, as on .NET (Mono's selects the first, or keeps its text).
    ''' </summary>
    Public Shadows Property SelectedValue As Object
        Get
            Return MyBase.SelectedValue
        End Get
        Set(value As Object)
            Dim Found As Boolean
            If value IsNot Nothing AndAlso Not IsDBNull(value) AndAlso ValueMember <> "" Then
                For Each Item In Items
                    Dim V = FilterItemOnProperty(Item, ValueMember)
                    Try
                        If V IsNot Nothing AndAlso Not IsDBNull(V) AndAlso V.Equals(Convert.ChangeType(value, V.GetType())) Then value = V : Found = True : Exit For
                    Catch ex As Exception When TypeOf ex Is InvalidCastException OrElse TypeOf ex Is FormatException OrElse TypeOf ex Is OverflowException
                    End Try
                Next
            End If
            MyBase.SelectedValue = value
            If Not Found AndAlso DataSource IsNot Nothing Then SelectedIndex = -1 : Text = ""
        End Set
    End Property

    ''' <summary>Blocks changes by the user; code can still set the selection.</summary>
    Public Property IsReadOnly As Boolean
        Get
            Return ReadOnlyValue
        End Get
        Set(value As Boolean)
            ReadOnlyValue = value
            ShowBackColor()
        End Set
    End Property

    Public Property BackColorReadOnly As Color
        Get
            Return BackRO
        End Get
        Set(value As Color)
            BackRO = value
            ShowBackColor()
        End Set
    End Property

    Public Property BackColorNotReadOnly As Color
        Get
            Return BackNotRO
        End Get
        Set(value As Color)
            BackNotRO = value
            ShowBackColor()
        End Set
    End Property

    Private Sub ShowBackColor()
        BackColor = If(ReadOnlyValue, BackRO, BackNotRO)
    End Sub

    Protected Overrides Sub OnEnter(e As EventArgs)
        ActivateLanguage(DefaultLanguage)
        MyBase.OnEnter(e)
    End Sub

    Protected Overrides Sub OnKeyDown(e As KeyEventArgs)
        LanguageKey(e, LanguageChangeKey)
        If ReadOnlyValue AndAlso Not e.Handled Then
            Select Case e.KeyCode
                Case Keys.Tab, Keys.Enter, Keys.Escape, Keys.Left, Keys.Right, Keys.ShiftKey, Keys.ControlKey, Keys.Menu
                Case Else
                    e.Handled = True
                    e.SuppressKeyPress = True
            End Select
        End If
        MyBase.OnKeyDown(e)
    End Sub

    ''' <summary>
    ''' Mono's ComboBox previews each key with the form itself, then hands it to its inner text box,
    ''' which asks here to preview it again: the form gets each key once, as on .NET.
    ''' </summary>
    Protected Overrides Function ProcessKeyPreview(ByRef m As Message) As Boolean
        Return False
    End Function

    Protected Overrides Sub OnKeyPress(e As KeyPressEventArgs)
        If ReadOnlyValue OrElse (NotSoundOnEnter AndAlso e.KeyChar = ChrW(Keys.Enter)) Then e.Handled = True
        MyBase.OnKeyPress(e)
    End Sub

    Protected Overrides Sub OnLeave(e As EventArgs)
        If LimitToList AndAlso Not ReadOnlyValue AndAlso DropDownStyle <> ComboBoxStyle.DropDownList AndAlso
           Not (SelectedIndex >= 0 AndAlso GetItemText(SelectedItem) = Text) Then
            Dim I = If(Text = "", -1, FindStringExact(Text))
            SelectedIndex = I
            If I < 0 Then Text = ""
        End If
        MyBase.OnLeave(e)
    End Sub

    Protected Overrides Sub WndProc(ByRef m As Message)
        If ReadOnlyValue AndAlso (m.Msg = WM_LBUTTONDOWN OrElse m.Msg = WM_LBUTTONDBLCLK OrElse m.Msg = WM_MOUSEWHEEL) Then
            Focus()
            Return
        End If
        MyBase.WndProc(m)
    End Sub
End Class
