' Stand-in for DevExpress.Utils (DevExpress is not served by any registry here): the appearance
' settings the forms' designers set, applied to the Windows Forms control underneath.
Namespace DevExpress.Utils

    Public Enum DefaultBoolean
        [True]
        [False]
        [Default]
    End Enum

    Public Enum WordWrap
        [Default]
        Wrap
        NoWrap
    End Enum

    Public Enum HorzAlignment
        [Default]
        Near
        Center
        Far
    End Enum

    Public Class AppearanceOptions
        Public Property UseBackColor As Boolean
        Public Property UseFont As Boolean
        Public Property UseForeColor As Boolean
        Public Property UseTextOptions As Boolean
    End Class

    Public Class TextOptions
        Public Property WordWrap As WordWrap
        Public Property HAlignment As HorzAlignment
    End Class

    Public Class AppearanceObject
        Public Property BackColor As Color
        Public Property ForeColor As Color
        Public Property Font As Font
        Public ReadOnly Property Options As New AppearanceOptions
        Public ReadOnly Property TextOptions As New TextOptions

        ''' <summary>Copies each value whose Use flag is set onto the control.</summary>
        Public Sub ApplyTo(ctl As Control)
            If Options.UseBackColor Then ctl.BackColor = BackColor
            If Options.UseForeColor Then ctl.ForeColor = ForeColor
            If Options.UseFont Then ctl.Font = Font
            ' TextOptions.WordWrap is never applied here, unlike DevExpress, whose controls wrap
            ' text by it; only horizontal alignment reaches TextBox, ButtonBase and Label
            ' controls: Near gives index 0 (left), Far index 2 (right).
            If Not Options.UseTextOptions OrElse TextOptions.HAlignment = HorzAlignment.Default Then Exit Sub
            Dim intAlign As Integer = TextOptions.HAlignment - 1
            If TypeOf ctl Is TextBox Then
                CType(ctl, TextBox).TextAlign = {HorizontalAlignment.Left, HorizontalAlignment.Center, HorizontalAlignment.Right}(intAlign)
            ElseIf TypeOf ctl Is ButtonBase Then
                CType(ctl, ButtonBase).TextAlign = {ContentAlignment.MiddleLeft, ContentAlignment.MiddleCenter, ContentAlignment.MiddleRight}(intAlign)
            ElseIf TypeOf ctl Is Label Then
                CType(ctl, Label).TextAlign = {ContentAlignment.TopLeft, ContentAlignment.TopCenter, ContentAlignment.TopRight}(intAlign)
            End If
        End Sub
    End Class

End Namespace
