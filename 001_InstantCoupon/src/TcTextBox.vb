Imports System.Windows.Forms

Namespace TcTextbox
    Public Enum AlignChoice
        Left = HorizontalAlignment.Left
        Center = HorizontalAlignment.Center
        Right = HorizontalAlignment.Right
    End Enum

    ''' <summary>
    ''' TEXTBOX and Blank take any text; Numeric and NUMBERINT take digits only.
    ''' </summary>
    Public Enum Choice1
        TEXTBOX
        Blank
        Numeric
        NUMBERINT
    End Enum

    ''' <summary>
    ''' A text box inside a UserControl, so the form sees the control (its Name as ActiveControl,
    ''' its Load event) while typing goes to the inner box. The text is Txt, not Text.
    ''' </summary>
    Public Class TcTextBox
        Inherits UserControl

        Private WithEvents Box As New TextBox With {.Dock = DockStyle.Fill}

        Public Sub New()
            Controls.Add(Box)
        End Sub

        Public Property Txt As String
            Get
                Return Box.Text
            End Get
            Set(ByVal value As String)
                Box.Text = value
            End Set
        End Property

        Public Property Maxlength As Integer
            Get
                Return Box.MaxLength
            End Get
            Set(ByVal value As Integer)
                Box.MaxLength = value
            End Set
        End Property

        Public Property Multiline As Boolean
            Get
                Return Box.Multiline
            End Get
            Set(ByVal value As Boolean)
                Box.Multiline = value
            End Set
        End Property

        Public Property PasswordChar As Char
            Get
                Return Box.PasswordChar
            End Get
            Set(ByVal value As Char)
                Box.PasswordChar = value
            End Set
        End Property

        Public Property TextAlign As AlignChoice
            Get
                Return CType(Box.TextAlign, AlignChoice)
            End Get
            Set(ByVal value As AlignChoice)
                Box.TextAlign = CType(value, HorizontalAlignment)
            End Set
        End Property

        Public Property ZZColor_BackColor As Drawing.Color
            Get
                Return Box.BackColor
            End Get
            Set(ByVal value As Drawing.Color)
                Box.BackColor = value
            End Set
        End Property

        Public Property ZZColor_ForeColor As Drawing.Color
            Get
                Return Box.ForeColor
            End Get
            Set(ByVal value As Drawing.Color)
                Box.ForeColor = value
            End Set
        End Property

        Public Property ZZInputType As Choice1
        ' Enter moves to the next control, as Tab does.
        Public Property ZZSendTab As Boolean

        ' Kept as set by the designers; the values they set need no behaviour.
        Public Property ZZBorderLine As Boolean
        Public Property ZZControlPercentage As Boolean
        Public Property ZZDisplayDecimalNoComma As Boolean
        Public Property ZZDisplayDecimalWithComma As Boolean
        Public Property ZZid1 As String
        Public Property ZZid2 As String
        Public Property ZZid3 As String
        Public Property ZZInputTypeDecimalDigit As Integer
        Public Property ZZMinusSign As Boolean
        Public Property ZZPercentSign As Boolean
        Public Property ZZReadOnly As Boolean
        Public Property ZZRegistrySave As Boolean
        Public Property ZZRequired As Boolean
        Public Property ZZSelectAll As Boolean
        Public Property ZZStopTab As Boolean
        Public Property ZZUcaseChar As Boolean

        ''' <summary>
        ''' Puts the caret in the inner box.
        ''' </summary>
        Public Shadows Function Focus() As Boolean
            Return Box.Focus()
        End Function

        Private Sub Box_KeyDown(ByVal sender As Object, ByVal e As KeyEventArgs) Handles Box.KeyDown
            If e.KeyCode = Keys.Enter And ZZSendTab Then
                e.SuppressKeyPress = True
                ParentForm.SelectNextControl(Me, True, True, True, True)
            End If
        End Sub

        ' Numeric boxes drop every typed character but 0 to 9; control keys such as Backspace pass.
        Private Sub Box_KeyPress(ByVal sender As Object, ByVal e As KeyPressEventArgs) Handles Box.KeyPress
            If (ZZInputType = Choice1.Numeric Or ZZInputType = Choice1.NUMBERINT) _
                And Not Char.IsControl(e.KeyChar) And (e.KeyChar < "0"c Or e.KeyChar > "9"c) Then
                e.Handled = True
            End If
        End Sub
    End Class
End Namespace
