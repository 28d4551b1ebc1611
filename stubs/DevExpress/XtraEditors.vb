' Stand-in for DevExpress.XtraEditors (DevExpress is not served by any registry here): each editor
' the forms use, built on the matching Windows Forms control.
Imports System.ComponentModel
Imports DevExpress.Utils
Imports DevExpress.XtraEditors.Controls

Namespace DevExpress.XtraEditors.Controls
    Public Enum BorderStyles
        [Default]
        NoBorder
        Simple
    End Enum
End Namespace

Namespace DevExpress.XtraEditors.Mask
    Public Enum MaskType
        None
        Numeric
    End Enum

    Public Class MaskProperties
        ''' <summary>
        ''' EditMask and UseMaskAsDisplayFormat are only stored in this stub, unlike DevExpress,
        ''' which formats what is typed and shown by the mask.
        ''' </summary>
        Public Property EditMask As String
        Public Property MaskType As MaskType
        Public Property UseMaskAsDisplayFormat As Boolean
    End Class
End Namespace

Namespace DevExpress.XtraEditors

    Public Enum LabelAutoSizeMode
        [Default]
        None
        Vertical
    End Enum

    Public Class XtraForm
        Inherits Form
    End Class

    Public Class SimpleButton
        Inherits Button

        Public ReadOnly Property Appearance As New AppearanceObject

        Public Property ButtonStyle As BorderStyles
            Get
                Return If(FlatStyle = FlatStyle.Flat, BorderStyles.Simple, BorderStyles.Default)
            End Get
            Set(value As BorderStyles)
                FlatStyle = If(value = BorderStyles.Simple, FlatStyle.Flat, FlatStyle.Standard)
            End Set
        End Property

        ''' <summary>
        ''' Appearance is copied only once, when the control is created, unlike DevExpress, which
        ''' repaints when an appearance value changes later.
        ''' </summary>
        Protected Overrides Sub OnCreateControl()
            Appearance.ApplyTo(Me)
            MyBase.OnCreateControl()
        End Sub
    End Class

    Public Class LabelControl
        Inherits Label

        Public ReadOnly Property Appearance As New AppearanceObject
        Private enmAutoSizeMode As LabelAutoSizeMode

        Public Sub New()
            AutoSize = True
        End Sub

        ' Default sizes the label to its text; None keeps the designed size, Vertical the width.
        Public Property AutoSizeMode As LabelAutoSizeMode
            Get
                Return enmAutoSizeMode
            End Get
            Set(value As LabelAutoSizeMode)
                enmAutoSizeMode = value
                AutoSize = (value = LabelAutoSizeMode.Default)
            End Set
        End Property

        Protected Overrides Sub OnCreateControl()
            Appearance.ApplyTo(Me)
            MyBase.OnCreateControl()
        End Sub

        Protected Overrides Sub OnTextChanged(e As EventArgs)
            If AutoSizeMode = LabelAutoSizeMode.Vertical Then Height = GetPreferredSize(New Size(Width, 0)).Height
            MyBase.OnTextChanged(e)
        End Sub
    End Class

    Public Class RepositoryItemTextEdit
        Implements ISupportInitialize

        Public ReadOnly Property Appearance As New AppearanceObject
        Public ReadOnly Property Mask As New Mask.MaskProperties
        Public Property AllowNullInput As DefaultBoolean = DefaultBoolean.Default
        Public Property MaxLength As Integer
        Public Property BorderStyle As BorderStyles
        Public Property NullText As String = ""

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    Public Class TextEdit
        Inherits TextBox

        Public ReadOnly Property Properties As New RepositoryItemTextEdit

        Public Property EditValue As Object
            Get
                Return Text
            End Get
            Set(value As Object)
                Text = Convert.ToString(value)
            End Set
        End Property

        Protected Overrides Sub OnCreateControl()
            Properties.Appearance.ApplyTo(Me)
            If Properties.MaxLength > 0 Then MaxLength = Properties.MaxLength
            If Properties.BorderStyle = BorderStyles.NoBorder Then BorderStyle = Windows.Forms.BorderStyle.None
            MyBase.OnCreateControl()
        End Sub

        Protected Overrides Sub OnKeyPress(e As KeyPressEventArgs)
            ' A numeric mask lets only digits (and editing keys) through.
            If Properties.Mask.MaskType = Mask.MaskType.Numeric AndAlso Not Char.IsDigit(e.KeyChar) AndAlso Not Char.IsControl(e.KeyChar) Then e.Handled = True
            MyBase.OnKeyPress(e)
        End Sub

        Protected Overrides Sub OnValidating(e As CancelEventArgs)
            ' An editor that allows no null value puts 0 back into an emptied numeric box.
            If Text = "" AndAlso Properties.AllowNullInput = DefaultBoolean.False AndAlso Properties.Mask.MaskType = Mask.MaskType.Numeric Then Text = "0"
            MyBase.OnValidating(e)
        End Sub
    End Class

    Public Class MemoEdit
        Inherits TextEdit

        Private ReadOnly lblNullText As New Label With {.AutoSize = True, .ForeColor = SystemColors.GrayText, .Location = New Point(2, 2)}

        Public Sub New()
            Multiline = True
            ScrollBars = Windows.Forms.ScrollBars.Vertical
            Controls.Add(lblNullText)
            AddHandler lblNullText.Click, Sub() Focus()
        End Sub

        Protected Overrides Sub OnCreateControl()
            MyBase.OnCreateControl()
            lblNullText.Font = Font
            lblNullText.BackColor = BackColor
            OnTextChanged(EventArgs.Empty)
        End Sub

        Protected Overrides Sub OnTextChanged(e As EventArgs)
            ' The NullText shows in the box while it is empty.
            lblNullText.Text = Properties.NullText
            lblNullText.Visible = (Text = "" AndAlso Properties.NullText <> "")
            MyBase.OnTextChanged(e)
        End Sub
    End Class

End Namespace
