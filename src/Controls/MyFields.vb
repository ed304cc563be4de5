Namespace Controls
    ''' <summary>The caption label that a field shows in the column left of it in a TableLayoutPanel.</summary>
    Friend Module FieldCaption
        ''' <summary>
        ''' The label goes into the same row, one column left of the field; for example, a field at
        ''' column 2, row 3 gets its caption at column 1, row 3. Once the label exists, later calls
        ''' only set its text, even to "".
        ''' </summary>
        Friend Sub Place(ByVal ctl As Control, ByRef lbl As Label, ByVal caption As String)
            Dim tlp = TryCast(ctl.Parent, TableLayoutPanel)
            ' Nothing is created when there is no caption text, when the parent is not a
            ' TableLayoutPanel, or when the field is in column 0 and has no column to its left.
            If lbl Is Nothing AndAlso (caption = "" OrElse tlp Is Nothing OrElse tlp.GetColumn(ctl) < 1) Then Return
            If lbl Is Nothing Then
                Dim caption1 As New Label With {.AutoSize = True, .Anchor = AnchorStyles.Right, .TextAlign = ContentAlignment.MiddleRight}
                tlp.Controls.Add(caption1, tlp.GetColumn(ctl) - 1, tlp.GetRow(ctl))
                ' The caption follows the field's visibility, so hiding the field leaves no
                ' caption standing alone.
                AddHandler ctl.VisibleChanged, Sub() caption1.Visible = ctl.Visible
                lbl = caption1
            End If
            lbl.Text = caption
        End Sub
    End Module

    ''' <summary>
    ''' The text box adds a caption label, grey cue text, and a format and pattern check when focus
    ''' leaves.
    ''' </summary>
    Public Class MyTextbox
        Inherits TextBox

        Public Enum FormatType
            None = 0
            [String]
            Number
            Email
            Web_Сайт
        End Enum

        Private caption As String = ""
        Private captionLabel As Label
        ''' <summary>
        ''' The cue label is a child of the box, anchored on all four sides and filled with the
        ''' window colour, so it covers the text area; starting at 1,1 keeps the border visible.
        ''' </summary>
        Private ReadOnly waterMark As New Label With {.AutoSize = False, .Location = New Point(1, 1), .Anchor = AnchorStyles.Left Or AnchorStyles.Top Or AnchorStyles.Right Or AnchorStyles.Bottom, .BackColor = SystemColors.Window, .Visible = False}

        Public Property My_Name As String
        Public Property My_ConnectionID As Integer = -1
        Public Property My_SQL As String
        Public Property My_Fields As String()
        Public Property My_IsMultiselect As Boolean
        Public Property My_Format As String
        Public Property My_FormatType As FormatType
        Public Property My_RegularExpression As String = ""

        Public Sub New()
            ' The cue label is sized once here, two pixels smaller than the box, and its anchors
            ' keep it in step when the box is resized.
            waterMark.Size = ClientSize - New Size(2, 2)
            Controls.Add(waterMark)
            ' Clicking the cue focuses the box, and OnEnter then hides the cue.
            AddHandler waterMark.Click, Sub() Focus()
        End Sub

        Public Property My_Caption As String
            Get
                Return caption
            End Get
            Set(value As String)
                caption = value
                Place(Me, captionLabel, value)
            End Set
        End Property

        ''' <summary>Grey cue text shown while the box is empty and unfocused; it never enters Text.</summary>
        Public Property My_WaterMarkText As String
            Get
                Return waterMark.Text
            End Get
            Set(value As String)
                waterMark.Text = value
                ShowWaterMark()
            End Set
        End Property

        Public Property My_WaterMarkColor As Color
            Get
                Return waterMark.ForeColor
            End Get
            Set(value As Color)
                waterMark.ForeColor = value
            End Set
        End Property

        Private Sub ShowWaterMark()
            waterMark.Visible = waterMark.Text <> "" AndAlso Text = "" AndAlso Not Focused
        End Sub

        Protected Overrides Sub OnParentChanged(e As EventArgs)
            MyBase.OnParentChanged(e)
            Place(Me, captionLabel, caption)
        End Sub

        Protected Overrides Sub OnTextChanged(e As EventArgs)
            ShowWaterMark()
            MyBase.OnTextChanged(e)
        End Sub

        Protected Overrides Sub OnEnter(e As EventArgs)
            ' The cue is hidden directly, without waiting for Focused to turn true.
            waterMark.Visible = False
            MyBase.OnEnter(e)
        End Sub

        ''' <summary>On leaving: a number takes its format, a text that fails the pattern turns red.</summary>
        Protected Overrides Sub OnLeave(e As EventArgs)
            ' A number is checked in its plain form, so that the format's group separators fail no pattern.
            Dim number As Decimal, plain As String = Text
            ' For example, with My_Format "#,##0.00" the entry 1234.5 is shown with group
            ' separators and two decimals, while the pattern still tests the plain form 1234.5.
            If My_FormatType = FormatType.Number AndAlso My_Format <> "" AndAlso Decimal.TryParse(Text, number) Then plain = CStr(number) : Text = Format(number, My_Format)
            ' The colour is reset first, so a corrected entry loses its red.
            ForeColor = SystemColors.WindowText
            If Text <> "" AndAlso My_RegularExpression <> "" Then
                ' A pattern that cannot be parsed raises ArgumentException, and the text then
                ' keeps the normal colour.
                Try
                    If Not System.Text.RegularExpressions.Regex.IsMatch(plain, My_RegularExpression) Then ForeColor = Color.Red
                Catch ex As ArgumentException
                End Try
            End If
            MyBase.OnLeave(e)
            ' The cue is checked again after leaving, so an empty box shows it once more.
            ShowWaterMark()
        End Sub
    End Class

    Public Class MyDateTimePicker
        Inherits DateTimePicker
    End Class

    Public Class MyPanelTable
        Inherits TableLayoutPanel

        Public Enum ObjectCommand
            None = 0
            Insert
            Update
        End Enum

        Public Property My_AutoFormat As Boolean
        Public Property My_Command As ObjectCommand
        Public Property My_GroupID As Object
    End Class
End Namespace
