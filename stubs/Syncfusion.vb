' Stand-in for the Syncfusion Windows Forms controls (Syncfusion.Windows.Forms, .Tools, Syncfusion.Drawing):
' ordinary WinForms controls underneath, only the members this program uses.
Imports System.ComponentModel
Imports System.Globalization
Imports System.Text.RegularExpressions

Namespace Syncfusion.Drawing

    Public Enum GradientStyle
        BackwardDiagonal
    End Enum

    ' A two-colour gradient description, painted by GradientLabel.
    Public Class BrushInfo
        Public ReadOnly Property Style As GradientStyle
        Public ReadOnly Property ForeColor As Color
        Public ReadOnly Property BackColor As Color

        Public Sub New(style As GradientStyle, foreColor As Color, backColor As Color)
            Me.Style = style
            Me.ForeColor = foreColor
            Me.BackColor = backColor
        End Sub
    End Class

End Namespace

Namespace Syncfusion.Windows.Forms

    ' Style = CType(8, VisualStyle) in the designers means Metro.
    Public Enum VisualStyle
        [Default] = 0
        Metro = 8
    End Enum

    Public Class MetroForm
        Inherits Form

        Public Property ShowMaximizeBox As Boolean
            Get
                Return MaximizeBox
            End Get
            Set(value As Boolean)
                MaximizeBox = value
            End Set
        End Property

        Public Property ShowMinimizeBox As Boolean
            Get
                Return MinimizeBox
            End Get
            Set(value As Boolean)
                MinimizeBox = value
            End Set
        End Property

        ''' <summary>
        ''' Only stored: the caption keeps the form's default look, unlike Syncfusion's MetroForm,
        ''' which draws its title in this font.
        ''' </summary>
        Public Property CaptionFont As Font
    End Class

    Public Class Office2010Form
        Inherits Form
    End Class

    Public Class ButtonAdv
        Inherits Button

        Public Property BeforeTouchSize As Size
        Public Property IsBackStageButton As Boolean
    End Class

End Namespace

Namespace Syncfusion.Windows.Forms.Tools

    Namespace Enums
        ' Same numbers as System.Windows.Forms.FixedPanel.
        Public Enum FixedPanel
            None = 0
            Panel1 = 1
            Panel2 = 2
        End Enum
    End Namespace

    Public Enum RadioButtonAdvStyle
        [Default]
        Metro
    End Enum

    Public Enum AutoCompleteStyle
        [Default]
    End Enum

    Public Enum AutoCompleteModes
        MultiSuggestExtended
    End Enum

    Public Class TextBoxExt
        Inherits TextBox
        Implements ISupportInitialize

        Public Enum theme
            [Default]
            Metro
        End Enum

        Public Property BeforeTouchSize As Size
        ''' <summary>
        ''' ThemeName, BorderSides, Border3DStyle, Metrocolor and Style are only stored and change
        ''' nothing on screen, whereas Syncfusion's TextBoxExt draws its border and colours from
        ''' them.
        ''' </summary>
        Public Property ThemeName As String
        Public Property BorderSides As Border3DSide
        Public Property Border3DStyle As Global.System.Windows.Forms.Border3DStyle
        Public Property Metrocolor As Color
        Public Property Style As theme
        Public Property AccessibilityEnabled As Boolean

        Public Property BackGroundColor As Color
            Get
                Return BackColor
            End Get
            Set(value As Color)
                BackColor = value
            End Set
        End Property

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    ' Number boxes: Text is the plain number in the current culture (no currency symbol, no group
    ' separators), so the callers' CDec/CDbl of Text round-trip.
    Friend NotInheritable Class NumberText

        ' Keeps digits, signs and separators (so "Rp1.000" or "Rp0" parse); unparsable text is 0.
        Shared Function Parse(s As String) As Decimal
            Dim nf As NumberFormatInfo = NumberFormatInfo.CurrentInfo
            Dim dec As String = nf.NumberDecimalSeparator
            Dim grp As String = nf.NumberGroupSeparator
            Dim t As String = ""
            For Each c As Char In If(s, "")
                If Char.IsDigit(c) OrElse c = "-"c OrElse c = "."c OrElse c = ","c OrElse dec.IndexOf(c) >= 0 OrElse grp.IndexOf(c) >= 0 Then t &= c
            Next
            Dim d As Decimal
            If Decimal.TryParse(t, NumberStyles.AllowLeadingSign Or NumberStyles.AllowDecimalPoint, nf, d) Then Return d
            Dim grouped As String = "^-?\d{1,3}(" & Regex.Escape(grp) & "\d{3})+(" & Regex.Escape(dec) & "\d*)?$"
            If Regex.IsMatch(t, grouped) AndAlso Decimal.TryParse(t, NumberStyles.Number, nf, d) Then Return d
            ' A single other separator ("1,00" where the culture writes "1.00") is the decimal point.
            If t.Count(Function(c) c = "."c OrElse c = ","c) = 1 Then
                Dim u As String = t.Replace(".", dec).Replace(",", dec)
                If Decimal.TryParse(u, NumberStyles.AllowLeadingSign Or NumberStyles.AllowDecimalPoint, nf, d) Then Return d
            End If
            Return 0D
        End Function

        ' Typing: digits, editing keys, one leading minus and (when wanted) one decimal separator.
        Shared Function KeyAllowed(box As TextBox, c As Char, decimals As Boolean) As Boolean
            If Char.IsControl(c) OrElse Char.IsDigit(c) Then Return True
            Dim rest As String = box.Text.Remove(box.SelectionStart, box.SelectionLength)
            If c = "-"c Then Return box.SelectionStart = 0 AndAlso Not rest.Contains("-")
            Dim dec As String = NumberFormatInfo.CurrentInfo.NumberDecimalSeparator
            Return decimals AndAlso dec.IndexOf(c) >= 0 AndAlso Not rest.Contains(dec)
        End Function

    End Class

    Public Class CurrencyTextBox
        Inherits TextBoxExt

        Private _value As Decimal
        Private _digits As Integer = 2
        Private _removeZeros As Boolean

        Public Sub New()
            ShowValue(0D)
        End Sub

        ''' <summary>
        ''' Only stored and never read: the box has no empty state, and a cleared box turns back
        ''' into 0, so this text is never shown the way Syncfusion shows it for a null value.
        ''' </summary>
        Public Property NullString As String = ""

        Public Property CurrencyDecimalDigits As Integer
            Get
                Return _digits
            End Get
            Set(value As Integer)
                _digits = value
                ShowValue(_value)
            End Set
        End Property

        Public Property RemoveDecimalZeros As Boolean
            Get
                Return _removeZeros
            End Get
            Set(value As Boolean)
                _removeZeros = value
                ShowValue(_value)
            End Set
        End Property

        Public Property DecimalValue As Decimal
            Get
                Return _value
            End Get
            Set(value As Decimal)
                ShowValue(value)
            End Set
        End Property

        Public Overrides Property Text As String
            Get
                Return MyBase.Text
            End Get
            Set(value As String)
                ShowValue(NumberText.Parse(value))
            End Set
        End Property

        Private Sub ShowValue(v As Decimal)
            Dim s As String = Math.Round(v, _digits, MidpointRounding.AwayFromZero).ToString("F" & _digits, CultureInfo.CurrentCulture)
            Dim dec As String = NumberFormatInfo.CurrentInfo.NumberDecimalSeparator
            If _removeZeros AndAlso s.Contains(dec) Then s = s.TrimEnd("0"c).TrimEnd(dec.ToCharArray())
            MyBase.Text = s
            _value = NumberText.Parse(s)
        End Sub

        Protected Overrides Sub OnTextChanged(e As EventArgs)
            ' The box never stays empty: a cleared box shows 0, selected so typing replaces it.
            If MyBase.Text = "" Then
                ShowValue(0D)
                SelectAll()
                Return
            End If
            _value = NumberText.Parse(MyBase.Text)
            MyBase.OnTextChanged(e)
        End Sub

        Protected Overrides Sub OnKeyPress(e As KeyPressEventArgs)
            MyBase.OnKeyPress(e)
            If Not e.Handled AndAlso Not NumberText.KeyAllowed(Me, e.KeyChar, _digits > 0) Then e.Handled = True
        End Sub
    End Class

    Public Class DoubleTextBox
        Inherits TextBoxExt

        Private _value As Double
        Private _hideZeros As Boolean

        Public Sub New()
            ShowValue(0.0)
        End Sub

        Public Property HideTrailingZeros As Boolean
            Get
                Return _hideZeros
            End Get
            Set(value As Boolean)
                _hideZeros = value
                ShowValue(_value)
            End Set
        End Property

        Public Property DoubleValue As Double
            Get
                Return _value
            End Get
            Set(value As Double)
                ShowValue(value)
            End Set
        End Property

        Public Overrides Property Text As String
            Get
                Return MyBase.Text
            End Get
            Set(value As String)
                ShowValue(CDbl(NumberText.Parse(value)))
            End Set
        End Property

        Private Sub ShowValue(v As Double)
            MyBase.Text = v.ToString(If(_hideZeros, "0.############", "0.00##########"), CultureInfo.CurrentCulture)
            _value = CDbl(NumberText.Parse(MyBase.Text))
        End Sub

        Protected Overrides Sub OnTextChanged(e As EventArgs)
            If MyBase.Text = "" Then
                ShowValue(0.0)
                SelectAll()
                Return
            End If
            _value = CDbl(NumberText.Parse(MyBase.Text))
            MyBase.OnTextChanged(e)
        End Sub

        Protected Overrides Sub OnKeyPress(e As KeyPressEventArgs)
            MyBase.OnKeyPress(e)
            If Not e.Handled AndAlso Not NumberText.KeyAllowed(Me, e.KeyChar, True) Then e.Handled = True
        End Sub
    End Class

    Public Class CheckBoxAdv
        Inherits CheckBox
        Implements ISupportInitialize

        Public Property BeforeTouchSize As Size
        ''' <summary>
        ''' MetroColor and ThemesEnabled are only stored, and the box is drawn as a plain WinForms
        ''' CheckBox.
        ''' </summary>
        Public Property MetroColor As Color
        Public Property ThemesEnabled As Boolean

        Public Property IntValue As Integer
            Get
                Return If(Checked, 1, 0)
            End Get
            Set(value As Integer)
                Checked = (value <> 0)
            End Set
        End Property

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    Public Class RadioButtonAdv
        Inherits RadioButton
        Implements ISupportInitialize

        Public Property BeforeTouchSize As Size
        Public Property MetroColor As Color
        Public Property ThemesEnabled As Boolean
        ''' <summary>
        ''' Style is only stored, and the button keeps the plain WinForms look.
        ''' </summary>
        Public Property Style As RadioButtonAdvStyle

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    Public Class ComboBoxAdv
        Inherits ComboBox
        Implements ISupportInitialize

        Public Property BeforeTouchSize As Size
        ''' <summary>
        ''' Style and ThemeName are only stored, and the list looks like a plain WinForms ComboBox.
        ''' </summary>
        Public Property Style As Global.Syncfusion.Windows.Forms.VisualStyle
        Public Property ThemeName As String

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    Public Class GradientLabel
        Inherits Label

        Private _brush As Global.Syncfusion.Drawing.BrushInfo

        Public Property BeforeTouchSize As Size
        ''' <summary>
        ''' Only stored: no border is drawn on these sides, unlike Syncfusion's GradientLabel.
        ''' </summary>
        Public Property BorderSides As Border3DSide

        Public Property BackgroundColor As Global.Syncfusion.Drawing.BrushInfo
            Get
                Return _brush
            End Get
            Set(value As Global.Syncfusion.Drawing.BrushInfo)
                _brush = value
                Invalidate()
            End Set
        End Property

        Protected Overrides Sub OnPaintBackground(e As PaintEventArgs)
            If _brush Is Nothing OrElse ClientSize.Width <= 0 OrElse ClientSize.Height <= 0 Then
                MyBase.OnPaintBackground(e)
                Return
            End If
            ' BrushInfo.Style is not read: the gradient always runs backward-diagonal from
            ' ForeColor to BackColor across the client area.
            Using b As New Global.System.Drawing.Drawing2D.LinearGradientBrush(ClientRectangle, _brush.ForeColor, _brush.BackColor,
                                                                               Global.System.Drawing.Drawing2D.LinearGradientMode.BackwardDiagonal)
                e.Graphics.FillRectangle(b, ClientRectangle)
            End Using
        End Sub
    End Class

    ' NumericUpDown already implements ISupportInitialize.
    Public Class NumericUpDownExt
        Inherits NumericUpDown

        Public Property BeforeTouchSize As Size
        ''' <summary>
        ''' BorderColor, MetroColor and VisualStyle are only stored, and the control looks like a
        ''' plain NumericUpDown.
        ''' </summary>
        Public Property BorderColor As Color
        Public Property MetroColor As Color
        Public Property VisualStyle As Global.Syncfusion.Windows.Forms.VisualStyle
    End Class

    ' SplitContainer already implements ISupportInitialize. Orientation here names how the panels
    ' are stacked: Vertical = Panel1 above Panel2 (WinForms Horizontal), and the reverse.
    Public Class SplitContainerAdv
        Inherits SplitContainer

        Public Property BeforeTouchSize As Integer
        Public Property ThemeName As String

        Public Shadows Property FixedPanel As Enums.FixedPanel
            Get
                Return CType(CInt(MyBase.FixedPanel), Enums.FixedPanel)
            End Get
            Set(value As Enums.FixedPanel)
                MyBase.FixedPanel = CType(CInt(value), Global.System.Windows.Forms.FixedPanel)
            End Set
        End Property

        Public Shadows Property Orientation As Global.System.Windows.Forms.Orientation
            Get
                Return Swap(MyBase.Orientation)
            End Get
            Set(value As Global.System.Windows.Forms.Orientation)
                MyBase.Orientation = Swap(value)
            End Set
        End Property

        Private Shared Function Swap(o As Global.System.Windows.Forms.Orientation) As Global.System.Windows.Forms.Orientation
            If o = Global.System.Windows.Forms.Orientation.Horizontal Then Return Global.System.Windows.Forms.Orientation.Vertical
            Return Global.System.Windows.Forms.Orientation.Horizontal
        End Function
    End Class

    ' Suggests the first column of DataSource in a TextBox, through the box's own autocomplete.
    Public Class AutoComplete
        Inherits Component
        Implements ISupportInitialize

        Public Sub New()
        End Sub

        Public Sub New(container As IContainer)
            container.Add(Me)
        End Sub

        Public Property DataSource As Object
        ''' <summary>
        ''' HeaderFont, ItemFont, MetroColor, ParentForm, Style and ThemeName are only stored and
        ''' shape nothing.
        ''' </summary>
        Public Property HeaderFont As Font
        Public Property ItemFont As Font
        Public Property MetroColor As Color
        Public Property ParentForm As Form
        Public Property Style As AutoCompleteStyle
        Public Property ThemeName As String

        ''' <summary>
        ''' Does nothing here: the suggestions come only from the DataSource rows read when
        ''' SetAutoComplete runs, so rows added later are not offered until it is called again.
        ''' </summary>
        Public Sub RefreshColumns()
        End Sub

        ''' <summary>
        ''' mode is ignored, and a control that is not a TextBox gets nothing; the result is the
        ''' box's own single-column Suggest list, not Syncfusion's multi-column popup.
        ''' </summary>
        Public Sub SetAutoComplete(box As Control, mode As AutoCompleteModes)
            Dim tb As TextBox = TryCast(box, TextBox)
            If tb Is Nothing Then Return
            Dim table As DataTable = TryCast(DataSource, DataTable)
            If table Is Nothing AndAlso TypeOf DataSource Is DataView Then table = CType(DataSource, DataView).Table
            Dim items As New AutoCompleteStringCollection
            If table IsNot Nothing AndAlso table.Columns.Count > 0 Then
                For Each r As DataRow In table.Rows
                    If Not IsDBNull(r(0)) Then items.Add(r(0).ToString())
                Next
            End If
            tb.AutoCompleteCustomSource = items
            tb.AutoCompleteSource = AutoCompleteSource.CustomSource
            tb.AutoCompleteMode = AutoCompleteMode.Suggest
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

End Namespace
