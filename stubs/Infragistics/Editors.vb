' Stand-in for Infragistics.Win.UltraWinEditors, .UltraWinMaskedEdit and .FormattedLinkLabel: the
' editors built on TextBox, CheckBox, ComboBox, RadioButton, NumericUpDown, DateTimePicker and
' MaskedTextBox. Value/ValueChanged let the code bind them with DataBindings.Add("Value", …).
Imports System.Globalization

Namespace Infragistics.Win.UltraWinEditors

    Public Class UltraTextEditor
        Inherits TextBox
        Implements ISupportInitialize

        Public Event ValueChanged As EventHandler
        Public Event MouseEnterElement As EventHandler(Of UIElementEventArgs)

        Public Property Value As Object
            Get
                Return Text
            End Get
            Set(value As Object)
                Text = Convert.ToString(value)
            End Set
        End Property

        Public Overrides Property Text As String
            Get
                Return MyBase.Text
            End Get
            Set(value As String)
                OwnThread.Write(Me, Sub() MyBase.Text = value)
            End Set
        End Property

        Protected Overrides Sub OnTextChanged(e As EventArgs)
            MyBase.OnTextChanged(e)
            RaiseEvent ValueChanged(Me, e)
        End Sub

        Protected Overrides Sub OnMouseEnter(e As EventArgs)
            MyBase.OnMouseEnter(e)
            RaiseEvent MouseEnterElement(Me, New UIElementEventArgs)
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    Public Class UltraCheckEditor
        Inherits CheckBox
        Implements ISupportInitialize

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    ' A ComboBox of ValueListItems: Value is the selected item's DataValue, else the typed text.
    Public Class UltraComboEditor
        Inherits ComboBox
        Implements ISupportInitialize

        Public Event ValueChanged As EventHandler

        Public Shadows Property DropDownStyle As DropDownStyle
            Get
                Return If(MyBase.DropDownStyle = ComboBoxStyle.DropDownList, DropDownStyle.DropDownList, DropDownStyle.DropDown)
            End Get
            Set(value As DropDownStyle)
                MyBase.DropDownStyle = If(value = DropDownStyle.DropDownList, ComboBoxStyle.DropDownList, ComboBoxStyle.DropDown)
            End Set
        End Property

        Public Property Value As Object
            Get
                Dim item = TryCast(SelectedItem, ValueListItem)
                If item IsNot Nothing Then Return item.DataValue
                Return If(Text = "", Nothing, Text)
            End Get
            Set(value As Object)
                For Each item In Items.OfType(Of ValueListItem)()
                    If Convert.ToString(item.DataValue) = Convert.ToString(value) Then
                        SelectedItem = item
                        Return
                    End If
                Next
                SelectedIndex = -1
                Text = Convert.ToString(value)
            End Set
        End Property

        Protected Overrides Sub OnTextChanged(e As EventArgs)
            MyBase.OnTextChanged(e)
            RaiseEvent ValueChanged(Me, e)
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    ' One RadioButton per item; the checked one and ValueList.SelectedIndex follow each other.
    Public Class UltraOptionSet
        Inherits FlowLayoutPanel
        Implements ISupportInitialize

        Public Event ValueChanged As EventHandler
        Public ReadOnly Property ValueList As New ValueList

        Public Sub New()
            ValueList.Items.Added = AddressOf AddOption
            ValueList.SelectedChanged = Sub()
                                            ShowSelected()
                                            RaiseEvent ValueChanged(Me, EventArgs.Empty)
                                        End Sub
        End Sub

        Public ReadOnly Property Items As ValueListItemsCollection
            Get
                Return ValueList.Items
            End Get
        End Property

        Public Property CheckedIndex As Integer
            Get
                Return ValueList.SelectedIndex
            End Get
            Set(value As Integer)
                ValueList.SelectedIndex = value
            End Set
        End Property

        Private Sub AddOption(item As ValueListItem)
            Dim b As New RadioButton With {.Text = item.DisplayText, .AutoSize = True, .Tag = item}
            AddHandler b.CheckedChanged, Sub() If b.Checked Then ValueList.SelectedIndex = Items.IndexOf(item)
            Controls.Add(b)
            ShowSelected()
        End Sub

        Private Sub ShowSelected()
            For Each b As RadioButton In Controls
                b.Checked = b.Tag Is ValueList.SelectedItem
            Next
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    ' Whole numbers; Value is an Integer (empty data reads as 0).
    Public Class UltraNumericEditor
        Inherits NumericUpDown

        Public Sub New()
            Minimum = Integer.MinValue
            Maximum = Integer.MaxValue
        End Sub

        Public Shadows Property Value As Object
            Get
                Return CInt(MyBase.Value)
            End Get
            Set(value As Object)
                MyBase.Value = If(IsNumeric(value), CDec(value), 0D)
            End Set
        End Property
    End Class

    ' Amounts with two decimals; Value is a Decimal.
    Public Class UltraCurrencyEditor
        Inherits NumericUpDown

        Public Sub New()
            DecimalPlaces = 2
            Minimum = Decimal.MinValue
            Maximum = Decimal.MaxValue
        End Sub

        Public Shadows Property Value As Object
            Get
                Return MyBase.Value
            End Get
            Set(value As Object)
                MyBase.Value = If(IsNumeric(value), CDec(value), 0D)
            End Set
        End Property
    End Class

    ' A DateTimePicker; MaskInput such as "{LOC}yyyy年mm月dd日" (mm = month) becomes its format.
    Public Class UltraDateTimeEditor
        Inherits DateTimePicker
        Implements ISupportInitialize

        Private mask As String

        ' Mono's DateTimePicker takes Text only in its own display format; a bound date comes as any date text.
        Public Overrides Property Text As String
            Get
                Return MyBase.Text
            End Get
            Set(value As String)
                If IsDate(value) Then MyBase.Value = CDate(value) Else MyBase.Text = value
            End Set
        End Property

        Public Property DateTime As Date
            Get
                Return MyBase.Value
            End Get
            Set(value As Date)
                MyBase.Value = value
            End Set
        End Property

        Public Shadows Property Value As Object
            Get
                Return MyBase.Value
            End Get
            Set(value As Object)
                If IsDate(value) Then MyBase.Value = CDate(value)
            End Set
        End Property

        Public Property MaskInput As String
            Get
                Return mask
            End Get
            Set(value As String)
                mask = value
                CustomFormat = DateMask.Format(value)
                Format = DateTimePickerFormat.Custom
            End Set
        End Property

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    Friend Module DateMask
        ' .NET date format of an Infragistics date mask.
        Function Format(mask As String) As String
            Return If(mask, "").Replace("{LOC}", "").Replace("mm", "MM")
        End Function
    End Module

End Namespace

Namespace Infragistics.Win.UltraWinMaskedEdit

    Public Enum EditAsType
        [String]
        DateTime
    End Enum

    ' A MaskedTextBox; edited as a date, Value is the Date written in InputMask's format.
    Public Class UltraMaskedEdit
        Inherits MaskedTextBox

        Public Event ValueChanged As EventHandler
        Public Property EditAs As EditAsType
        Public Property InputMask As String

        Public Property Value As Object
            Get
                Dim d As Date
                If EditAs = EditAsType.DateTime AndAlso Date.TryParseExact(Text, UltraWinEditors.DateMask.Format(InputMask), CultureInfo.CurrentCulture, DateTimeStyles.None, d) Then Return d
                Return Text
            End Get
            Set(value As Object)
                Text = If(EditAs = EditAsType.DateTime AndAlso TypeOf value Is Date, CDate(value).ToString(UltraWinEditors.DateMask.Format(InputMask)), Convert.ToString(value))
            End Set
        End Property

        Protected Overrides Sub OnTextChanged(e As EventArgs)
            MyBase.OnTextChanged(e)
            RaiseEvent ValueChanged(Me, e)
        End Sub
    End Class

End Namespace

Namespace Infragistics.Win.FormattedLinkLabel

    ' A multi-line TextBox; a formatted Value (markup) is shown as its plain text.
    Public Class UltraFormattedTextEditor
        Inherits TextBox

        Public Sub New()
            Multiline = True
        End Sub

        Public Property Appearance As Appearance

        Public Property Value As Object
            Get
                Return Text
            End Get
            Set(value As Object)
                Text = FormattedText.Plain(Convert.ToString(value))
            End Set
        End Property

        Public Overrides Property Text As String
            Get
                Return MyBase.Text
            End Get
            Set(value As String)
                OwnThread.Write(Me, Sub() MyBase.Text = value)
            End Set
        End Property
    End Class

End Namespace
