' Stand-in for the TextBox_Ver1 text box library: a plain TextBox with focus/mouse colours and an
' optional Enter-moves-on-like-Tab; only the members this program uses.
Namespace TextBox_Ver1

    ' What Enter does. SendTab, EnableTabSwitch, F_Enter and Enabled move to the next control like
    ' Tab; every other value leaves Enter to the form (several forms handle Enter on their boxes
    ' themselves: EnterKey in BeliForm, Enable in MutasiForm, Disabled in MutasiGudangFrm).
    Public Enum TextBoxEnter
        Blank
        Disable
        Disabled
        Enable
        EnableTabSwitch
        Enabled
        EnterKey
        F_Enter
        None
        Nope
        Normal
        [Nothing]
        SendTab
        Standar
    End Enum

    ' Kind of text; kept only (typed characters are not filtered).
    Public Enum TextBoxTypeOps
        All
        Alphanumeric
        Angka
        [Decimal]
        EMAIL
        MultiLine
        Normal
        NormalBox
        Numeric
        Regular
        Standar
        Standard
        Strings
        Text
        TextBoxDefault
        TextBoxSplitLeft
        TextNumber
        TextOnly
    End Enum

    Public Class TextBoxDavid
        Inherits TextBox

        Public Property AutoEnter As TextBoxEnter
        Public Property TextBoxType As TextBoxTypeOps
        ' Leaves Text as typed, so it stays parseable.
        Public Property FormatNumber As Boolean
        Public Property GotFocusBackground As Color
        Public Property GotFocusForecolor As Color
        Public Property LostFocusBackcolor As Color
        Public Property LostFocusForeColor As Color
        Public Property MouseOver As Color
        Public Property MouseOverForeColor As Color
        Public Property MouseGone As Color
        Public Property MouseGoneForeColor As Color

        Private Sub SetColours(back As Color, fore As Color)
            If Not back.IsEmpty Then BackColor = back
            If Not fore.IsEmpty Then ForeColor = fore
        End Sub

        Protected Overrides Sub OnGotFocus(e As EventArgs)
            SetColours(GotFocusBackground, GotFocusForecolor)
            MyBase.OnGotFocus(e)
        End Sub

        Protected Overrides Sub OnLostFocus(e As EventArgs)
            SetColours(LostFocusBackcolor, LostFocusForeColor)
            MyBase.OnLostFocus(e)
        End Sub

        Protected Overrides Sub OnMouseEnter(e As EventArgs)
            If Not Focused Then SetColours(MouseOver, MouseOverForeColor)
            MyBase.OnMouseEnter(e)
        End Sub

        Protected Overrides Sub OnMouseLeave(e As EventArgs)
            If Focused Then
                SetColours(GotFocusBackground, GotFocusForecolor)
            Else
                SetColours(MouseGone, MouseGoneForeColor)
            End If
            MyBase.OnMouseLeave(e)
        End Sub

        Protected Overrides Sub OnKeyDown(e As KeyEventArgs)
            MyBase.OnKeyDown(e)
            If e.KeyCode <> Keys.Enter OrElse e.Handled OrElse Multiline Then Return
            Select Case AutoEnter
                Case TextBoxEnter.SendTab, TextBoxEnter.EnableTabSwitch, TextBoxEnter.F_Enter, TextBoxEnter.Enabled
                    e.Handled = True
                    e.SuppressKeyPress = True
                    Dim f As Form = FindForm()
                    If f IsNot Nothing Then f.SelectNextControl(Me, True, True, True, True)
            End Select
        End Sub
    End Class

    Public Class TextBoxIxmelix
        Inherits TextBoxDavid
    End Class

End Namespace
