' Stand-in for the maker's library (Vic): the captioned input controls (caption label, editor,
' note label and a read-only "mask" label), written from their callers in this repository.
Imports System.ComponentModel

Namespace Vic
    ''' <summary>
    ''' Common part of the captioned controls: caption (vv標題文字) on the left, the editor (or the
    ''' mask label in mask mode) vvMaskWidth wide, the note (vv注釋文字) on the right. Text, keys and
    ''' TextChanged of the editor are the control's own.
    ''' </summary>
    <ToolboxItem(False)>
    Public Class VicCaptionBase
        Inherits UserControl

        Protected ReadOnly m_caption As New Label()
        Protected ReadOnly m_note As New Label()
        Protected ReadOnly m_mask As New Label()
        Protected ReadOnly m_editor As Control
        Private m_maskWidth As Integer
        Private m_maskMode As EE_Vic遮罩模式 = EE_Vic遮罩模式.可編輯
        Private m_formatString As String = ""

        Protected Sub New(ByVal editor As Control)
            m_editor = editor
            m_caption.AutoSize = False
            m_caption.TextAlign = ContentAlignment.MiddleRight
            m_note.AutoSize = False
            m_note.TextAlign = ContentAlignment.MiddleLeft
            m_mask.AutoSize = False
            m_mask.BorderStyle = BorderStyle.Fixed3D
            m_mask.TextAlign = ContentAlignment.MiddleLeft
            m_mask.Visible = False
            Controls.Add(m_editor)
            Controls.Add(m_mask)
            Controls.Add(m_caption)
            Controls.Add(m_note)
            AddHandler m_editor.KeyDown, Sub(s, e) OnKeyDown(e)
            AddHandler m_editor.KeyUp, Sub(s, e) OnKeyUp(e)
            AddHandler m_editor.KeyPress, Sub(s, e) OnKeyPress(e)
            AddHandler m_editor.TextChanged, Sub(s, e) OnTextChanged(e)
            AddHandler m_editor.Click, Sub(s, e) OnClick(e)
            AddHandler m_editor.DoubleClick, Sub(s, e) OnDoubleClick(e)
            AddHandler m_editor.Validating, AddressOf Editor_Validating
            Size = New Size(200, 26)
        End Sub

        ''' <summary>Caption drawn left of the editor.</summary>
        Public Property vv標題文字 As String
            Get
                Return m_caption.Text
            End Get
            Set(ByVal value As String)
                m_caption.Text = value
                PerformLayout()
            End Set
        End Property
        ''' <summary>Note drawn right of the editor (e.g. a unit).</summary>
        Public Property vv注釋文字 As String
            Get
                Return m_note.Text
            End Get
            Set(ByVal value As String)
                m_note.Text = value
                PerformLayout()
            End Set
        End Property
        Public Property vv標題ForeColor As Color
            Get
                Return m_caption.ForeColor
            End Get
            Set(ByVal value As Color)
                m_caption.ForeColor = value
            End Set
        End Property
        ''' <summary>Width of the editor / mask part; the caption takes the rest.</summary>
        Public Property vvMaskWidth As Integer
            Get
                Return m_maskWidth
            End Get
            Set(ByVal value As Integer)
                m_maskWidth = value
                PerformLayout()
            End Set
        End Property
        ''' <summary>Keeps vvMaskWidth when the control is resized (the caption absorbs the change).</summary>
        Public Property vvIsWidthFixed As Boolean = True
        Public Property vvFont As Font
            Get
                Return m_editor.Font
            End Get
            Set(ByVal value As Font)
                m_editor.Font = value
                m_mask.Font = value
                PerformLayout()
            End Set
        End Property
        Public Property vvBackColor As Color
            Get
                Return m_editor.BackColor
            End Get
            Set(ByVal value As Color)
                m_editor.BackColor = value
            End Set
        End Property
        Public Property vvForeColor As Color
            Get
                Return m_editor.ForeColor
            End Get
            Set(ByVal value As Color)
                m_editor.ForeColor = value
            End Set
        End Property
        Public Property vvMaskForeColor遮罩 As Color
            Get
                Return m_mask.ForeColor
            End Get
            Set(ByVal value As Color)
                m_mask.ForeColor = value
            End Set
        End Property
        Public Property vvMaskBackColor遮罩 As Color
            Get
                Return m_mask.BackColor
            End Get
            Set(ByVal value As Color)
                m_mask.BackColor = value
            End Set
        End Property
        Public Property vvMaskTextAlign As ContentAlignment
            Get
                Return m_mask.TextAlign
            End Get
            Set(ByVal value As ContentAlignment)
                m_mask.TextAlign = value
            End Set
        End Property
        ''' <summary>Display format of the mask label (numbers and dates).</summary>
        Public Property vvFormatString As String
            Get
                Return m_formatString
            End Get
            Set(ByVal value As String)
                m_formatString = If(value, "")
                UpdateMask()
            End Set
        End Property
        ''' <summary>Initial value, applied when the control is created with an empty editor.</summary>
        Public Property vvDefault As Object
        ''' <summary>Value put in when the editor is left empty.</summary>
        Public Property vv空白填值 As String = ""
        ''' <summary>Editable, read-only or mask display.</summary>
        Public Property vv遮罩模式 As EE_Vic遮罩模式
            Get
                Return m_maskMode
            End Get
            Set(ByVal value As EE_Vic遮罩模式)
                m_maskMode = value
                ApplyMaskMode()
            End Set
        End Property

        ''' <summary>ReadOnly shows the value in the mask label over the editor; the other modes edit.</summary>
        Protected Overridable Sub ApplyMaskMode()
            Dim isMask = (m_maskMode = EE_Vic遮罩模式.ReadOnly)
            UpdateMask()
            m_mask.Visible = isMask
            m_editor.Visible = Not isMask
            If isMask Then m_mask.BringToFront()
        End Sub

        ''' <summary>Text shown by the mask label.</summary>
        Protected Overridable Function MaskText() As String
            Dim t = m_editor.Text
            If m_formatString <> "" Then
                Dim d As Decimal
                If Decimal.TryParse(t, d) Then Return d.ToString(m_formatString)
            End If
            Return t
        End Function
        Protected Sub UpdateMask()
            m_mask.Text = MaskText()
        End Sub

        <Browsable(True), EditorBrowsable(EditorBrowsableState.Always), DesignerSerializationVisibility(DesignerSerializationVisibility.Visible)>
        Public Overrides Property Text As String
            Get
                Return m_editor.Text
            End Get
            Set(ByVal value As String)
                m_editor.Text = value
            End Set
        End Property

        Protected Overrides Sub OnTextChanged(ByVal e As EventArgs)
            UpdateMask()
            MyBase.OnTextChanged(e)
        End Sub

        Private Sub Editor_Validating(ByVal sender As Object, ByVal e As CancelEventArgs)
            If vv空白填值 <> "" AndAlso m_editor.Text = "" Then m_editor.Text = vv空白填值
        End Sub

        Protected Overrides Sub OnCreateControl()
            MyBase.OnCreateControl()
            If DataBindings.Count = 0 Then ApplyDefault()
        End Sub
        Protected Overridable Sub ApplyDefault()
            If vvDefault IsNot Nothing AndAlso Not TypeOf vvDefault Is DBNull AndAlso m_editor.Text = "" Then
                Dim s = vvDefault.ToString()
                If s <> "" Then m_editor.Text = s
            End If
        End Sub

        Protected Overrides Sub OnGotFocus(ByVal e As EventArgs)
            MyBase.OnGotFocus(e)
            If m_editor.Visible AndAlso m_editor.CanFocus Then m_editor.Focus()
        End Sub

        Protected Overrides Sub OnLayout(ByVal e As LayoutEventArgs)
            MyBase.OnLayout(e)
            If m_editor Is Nothing Then Return
            Dim h = ClientSize.Height
            Dim w = ClientSize.Width
            Dim noteW = 0
            If Not String.IsNullOrEmpty(m_note.Text) Then noteW = TextRenderer.MeasureText(m_note.Text, m_note.Font).Width + 4
            Dim capW = 0
            If Not String.IsNullOrEmpty(m_caption.Text) Then capW = TextRenderer.MeasureText(m_caption.Text, m_caption.Font).Width + 4
            Dim edW As Integer
            If m_maskWidth > 0 Then
                edW = Math.Min(m_maskWidth, Math.Max(w - noteW, 0))
                capW = Math.Max(w - noteW - edW, 0)
            Else
                edW = Math.Max(w - noteW - capW, 0)
            End If
            m_caption.SetBounds(0, 0, capW, h)
            Dim edH = If(EditorFillsHeight(), h, Math.Min(m_editor.Font.Height + 8, h))
            m_editor.SetBounds(capW, Math.Max((h - edH) \ 2, 0), edW, edH)
            m_mask.SetBounds(capW, 0, edW, h)
            m_note.SetBounds(capW + edW, 0, noteW, h)
        End Sub
        Protected Overridable Function EditorFillsHeight() As Boolean
            Return False
        End Function
    End Class

    ''' <summary>Captioned TextBox with an optional key filter.</summary>
    Public Class VicText
        Inherits VicCaptionBase
        Private m_maskControl As VicMaskControler

        Public Sub New()
            MyBase.New(New TextBox())
            AddHandler Box.KeyPress, AddressOf Box_KeyPress
        End Sub
        Protected ReadOnly Property Box As TextBox
            Get
                Return DirectCast(m_editor, TextBox)
            End Get
        End Property

        Public Property Modified As Boolean
            Get
                Return Box.Modified
            End Get
            Set(ByVal value As Boolean)
                Box.Modified = value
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
        Public Property MaxLength As Integer
            Get
                Return Box.MaxLength
            End Get
            Set(ByVal value As Integer)
                Box.MaxLength = value
            End Set
        End Property
        Public Property CharacterCasing As CharacterCasing
            Get
                Return Box.CharacterCasing
            End Get
            Set(ByVal value As CharacterCasing)
                Box.CharacterCasing = value
            End Set
        End Property
        Public Property [ReadOnly] As Boolean
            Get
                Return Box.ReadOnly
            End Get
            Set(ByVal value As Boolean)
                Box.ReadOnly = value
            End Set
        End Property
        Public Property Multiline As Boolean
            Get
                Return Box.Multiline
            End Get
            Set(ByVal value As Boolean)
                Box.Multiline = value
                PerformLayout()
            End Set
        End Property
        Protected Overrides Function EditorFillsHeight() As Boolean
            Return Box.Multiline
        End Function

        ''' <summary>False: only digits (and vv允許符號) may be typed.</summary>
        Public Property vv允許英文 As Boolean = True
        Public Property vv管制鍵盤 As EE_Vic管制鍵盤 = EE_Vic管制鍵盤.不管制
        ''' <summary>Extra characters the key filter lets through.</summary>
        Public Property vv允許符號 As String = ""
        ''' <summary>Group whose mask mode switches all its members together.</summary>
        Public Property vvMaskControl As VicMaskControler
            Get
                Return m_maskControl
            End Get
            Set(ByVal value As VicMaskControler)
                If m_maskControl IsNot Nothing Then m_maskControl.Remove(Me)
                m_maskControl = value
                If value IsNot Nothing Then
                    value.Add(Me)
                    vv遮罩模式 = value.vv遮罩模式
                End If
            End Set
        End Property

        Private Sub Box_KeyPress(ByVal sender As Object, ByVal e As KeyPressEventArgs)
            Dim c = e.KeyChar
            If Char.IsControl(c) Then Return
            If Not String.IsNullOrEmpty(vv允許符號) AndAlso vv允許符號.IndexOf(c) >= 0 Then Return
            Dim isLetter = (c >= "A"c AndAlso c <= "Z"c) OrElse (c >= "a"c AndAlso c <= "z"c)
            Dim isDigit = (c >= "0"c AndAlso c <= "9"c)
            Select Case vv管制鍵盤
                Case EE_Vic管制鍵盤.數字
                    If Not isDigit Then e.Handled = True
                Case EE_Vic管制鍵盤.只許英文和數字, EE_Vic管制鍵盤.只能輸入英數組_與符號
                    If Not (isDigit OrElse isLetter) Then e.Handled = True
                Case Else
                    If Not vv允許英文 AndAlso Not isDigit Then e.Handled = True
            End Select
        End Sub
    End Class

    ''' <summary>Captioned read-only value.</summary>
    Public Class VicLabel
        Inherits VicCaptionBase
        Public Sub New()
            MyBase.New(New Label() With {.AutoSize = False, .BorderStyle = BorderStyle.Fixed3D, .TextAlign = ContentAlignment.MiddleLeft})
        End Sub
        Protected Overrides Function EditorFillsHeight() As Boolean
            Return True
        End Function
        ''' <summary>Numeric value of Text (0 when not a number).</summary>
        Public Function ToDecimal() As Decimal
            Dim d As Decimal
            If Decimal.TryParse(Text.Replace(",", ""), d) Then Return d
            Return 0D
        End Function
    End Class

    ''' <summary>Captioned ComboBox.</summary>
    Public Class VicCombo
        Inherits VicCaptionBase
        Public Event SelectedIndexChanged As EventHandler
        ''' <summary>Lets a Binding on SelectedValue see changes.</summary>
        Public Event SelectedValueChanged As EventHandler

        Public Sub New()
            MyBase.New(New ComboBox())
            AddHandler Box.SelectedIndexChanged, Sub(s, e) RaiseEvent SelectedIndexChanged(Me, e)
            AddHandler Box.SelectedValueChanged, Sub(s, e) RaiseEvent SelectedValueChanged(Me, e)
        End Sub
        Protected ReadOnly Property Box As ComboBox
            Get
                Return DirectCast(m_editor, ComboBox)
            End Get
        End Property

        Public Property DataSource As Object
            Get
                Return Box.DataSource
            End Get
            Set(ByVal value As Object)
                Box.DataSource = value
            End Set
        End Property
        Public Property DisplayMember As String
            Get
                Return Box.DisplayMember
            End Get
            Set(ByVal value As String)
                Box.DisplayMember = value
            End Set
        End Property
        Public Property ValueMember As String
            Get
                Return Box.ValueMember
            End Get
            Set(ByVal value As String)
                Box.ValueMember = value
            End Set
        End Property
        Public Property DropDownStyle As ComboBoxStyle
            Get
                Return Box.DropDownStyle
            End Get
            Set(ByVal value As ComboBoxStyle)
                Box.DropDownStyle = value
            End Set
        End Property
        Public Property DroppedDown As Boolean
            Get
                Return Box.DroppedDown
            End Get
            Set(ByVal value As Boolean)
                Box.DroppedDown = value
            End Set
        End Property
        <Browsable(False), DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)>
        Public Property SelectedIndex As Integer
            Get
                Return Box.SelectedIndex
            End Get
            Set(ByVal value As Integer)
                Box.SelectedIndex = value
            End Set
        End Property
        <Browsable(False), DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)>
        Public Property SelectedItem As Object
            Get
                Return Box.SelectedItem
            End Get
            Set(ByVal value As Object)
                Box.SelectedItem = value
            End Set
        End Property
        <Browsable(False), DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)>
        Public Property SelectedText As String
            Get
                Return Box.SelectedText
            End Get
            Set(ByVal value As String)
                Box.SelectedText = value
            End Set
        End Property
        <Browsable(False), DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)>
        Public Property SelectedValue As Object
            Get
                Return Box.SelectedValue
            End Get
            Set(ByVal value As Object)
                Box.SelectedValue = value
            End Set
        End Property
        Public ReadOnly Property Items As ComboBox.ObjectCollection
            Get
                Return Box.Items
            End Get
        End Property
        Public Property MaxDropDownItems As Integer
            Get
                Return Box.MaxDropDownItems
            End Get
            Set(ByVal value As Integer)
                Box.MaxDropDownItems = value
            End Set
        End Property
        Public Property vv允許符號 As String = ""

        ''' <summary>Selects the item whose text equals text, searching after startIndex; False when there is none.</summary>
        Public Function vvFindString(ByVal text As String, ByVal startIndex As Integer) As Boolean
            Dim i As Integer
            If startIndex <= 0 OrElse startIndex >= Box.Items.Count Then
                i = Box.FindStringExact(text)
            Else
                i = Box.FindStringExact(text, startIndex - 1)
            End If
            If i < 0 Then Return False
            Box.SelectedIndex = i
            Return True
        End Function
    End Class

    ''' <summary>Captioned NumericUpDown.</summary>
    Public Class VicNumeric
        Inherits VicCaptionBase
        Public Event ValueChanged As EventHandler

        Public Sub New()
            MyBase.New(New NumericUpDown())
            AddHandler Box.ValueChanged, Sub(s, e) RaiseEvent ValueChanged(Me, e)
        End Sub
        Protected ReadOnly Property Box As NumericUpDown
            Get
                Return DirectCast(m_editor, NumericUpDown)
            End Get
        End Property
        Protected Overrides Function MaskText() As String
            If vvFormatString <> "" Then Return Box.Value.ToString(vvFormatString)
            Return Box.Value.ToString("N" & Box.DecimalPlaces)
        End Function
        Protected Overrides Sub ApplyDefault()
            If vvDefault IsNot Nothing AndAlso IsNumeric(vvDefault) Then
                Dim d = CDec(vvDefault)
                If d >= Box.Minimum AndAlso d <= Box.Maximum AndAlso Box.Value = 0D Then Box.Value = d
            End If
        End Sub

        <Browsable(True), DesignerSerializationVisibility(DesignerSerializationVisibility.Visible)>
        Public Property Value As Decimal
            Get
                Return Box.Value
            End Get
            Set(ByVal value As Decimal)
                Box.Value = value
                UpdateMask()
            End Set
        End Property
        Public Property DecimalPlaces As Integer
            Get
                Return Box.DecimalPlaces
            End Get
            Set(ByVal value As Integer)
                Box.DecimalPlaces = value
            End Set
        End Property
        Public Property Increment As Decimal
            Get
                Return Box.Increment
            End Get
            Set(ByVal value As Decimal)
                Box.Increment = value
            End Set
        End Property
        Public Property Maximum As Decimal
            Get
                Return Box.Maximum
            End Get
            Set(ByVal value As Decimal)
                Box.Maximum = value
            End Set
        End Property
        Public Property Minimum As Decimal
            Get
                Return Box.Minimum
            End Get
            Set(ByVal value As Decimal)
                Box.Minimum = value
            End Set
        End Property
        Public Property [ReadOnly] As Boolean
            Get
                Return Box.ReadOnly
            End Get
            Set(ByVal value As Boolean)
                Box.ReadOnly = value
            End Set
        End Property
        Public Property TextAlign As HorizontalAlignment
            Get
                Return Box.TextAlign
            End Get
            Set(ByVal value As HorizontalAlignment)
                Box.TextAlign = value
            End Set
        End Property
    End Class

    ''' <summary>Captioned date picker; Format 民國年月日 shows the Republic-of-China year.</summary>
    Public Class VicDate
        Inherits VicCaptionBase
        Public Event ValueChanged As EventHandler
        Private m_format As EE_Vic日月年 = EE_Vic日月年.西元年月日
        Private m_hasValue As Boolean = True

        Public Sub New()
            MyBase.New(New DateTimePicker())
            Box.Format = DateTimePickerFormat.Custom
            ApplyFormat()
            AddHandler Box.ValueChanged, Sub(s, e)
                                             m_hasValue = True
                                             ApplyFormat()
                                             RaiseEvent ValueChanged(Me, e)
                                         End Sub
        End Sub
        Protected ReadOnly Property Box As DateTimePicker
            Get
                Return DirectCast(m_editor, DateTimePicker)
            End Get
        End Property
        Protected Overrides Sub ApplyDefault()
            If TypeOf vvDefault Is Date Then Value = CDate(vvDefault)
        End Sub
        Protected Overrides Function MaskText() As String
            If Not m_hasValue Then Return ""
            Return FormatDate(Box.Value)
        End Function

        Private Function FormatDate(ByVal d As Date) As String
            Select Case m_format
                Case EE_Vic日月年.民國年月日
                    Return String.Format("{0:000}/{1:MM/dd}", d.Year - 1911, d)
                Case EE_Vic日月年.年月
                    Return d.ToString("yyyy/MM")
                Case Else
                    If vvFormatString <> "" Then Return d.ToString(vvFormatString)
                    Return d.ToString("yyyy/MM/dd")
            End Select
        End Function
        Private Sub ApplyFormat()
            Dim f As String
            Select Case m_format
                Case EE_Vic日月年.民國年月日
                    f = "'" & (Box.Value.Year - 1911).ToString("000") & "'/MM/dd"
                Case EE_Vic日月年.年月
                    f = "yyyy/MM"
                Case Else
                    f = If(vvFormatString <> "", vvFormatString, "yyyy/MM/dd")
            End Select
            If Box.CustomFormat <> f Then Box.CustomFormat = f
            UpdateMask()
        End Sub

        ''' <summary>The date; Nothing after Value = Nothing until a date is set or picked.</summary>
        <Browsable(False), DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)>
        Public Property Value As Date?
            Get
                If Not m_hasValue Then Return Nothing
                Return Box.Value
            End Get
            Set(ByVal value As Date?)
                If value.HasValue Then
                    Dim d = value.Value
                    If d < DateTimePicker.MinimumDateTime Then d = DateTimePicker.MinimumDateTime
                    If Box.Value <> d Then
                        Box.Value = d
                    Else
                        m_hasValue = True
                    End If
                    m_hasValue = True
                Else
                    m_hasValue = False
                End If
                ApplyFormat()
            End Set
        End Property
        Public Property Format As EE_Vic日月年
            Get
                Return m_format
            End Get
            Set(ByVal value As EE_Vic日月年)
                m_format = value
                ApplyFormat()
            End Set
        End Property
        Public Property ShowUpDown As Boolean
            Get
                Return Box.ShowUpDown
            End Get
            Set(ByVal value As Boolean)
                Box.ShowUpDown = value
            End Set
        End Property
        Public Overrides Property Text As String
            Get
                Return MaskText()
            End Get
            Set(ByVal value As String)
                Dim d As Date
                If Date.TryParse(value, d) Then Me.Value = d Else Me.Value = Nothing
            End Set
        End Property
        ''' <summary>"yyMM" of Value ("" when no date): the caller (TELRAREL S02) compares it with 應收月份, Char(4) "yyMM".</summary>
        Public Function vvGet年月() As String
            If Not m_hasValue Then Return ""
            Return Box.Value.ToString("yyMM")
        End Function
    End Class

    ''' <summary>Captioned multi-line text.</summary>
    Public Class VicRich
        Inherits VicCaptionBase
        Public Sub New()
            MyBase.New(New RichTextBox() With {.Multiline = True})
        End Sub
        Protected ReadOnly Property Box As RichTextBox
            Get
                Return DirectCast(m_editor, RichTextBox)
            End Get
        End Property
        Protected Overrides Function EditorFillsHeight() As Boolean
            Return True
        End Function
        Public Property MaxLength As Integer
            Get
                Return Box.MaxLength
            End Get
            Set(ByVal value As Integer)
                Box.MaxLength = value
            End Set
        End Property
        Public Property [ReadOnly] As Boolean
            Get
                Return Box.ReadOnly
            End Get
            Set(ByVal value As Boolean)
                Box.ReadOnly = value
            End Set
        End Property
        ''' <summary>Rows of the phrase drop-down (kept for the designer).</summary>
        Public Property MaxDropDownItems As Integer = 8
        ''' <summary>Marks the field as an edited item.</summary>
        Public Property vv修改項目 As Boolean
    End Class

    ''' <summary>Captioned "W x H" size editor with a length unit.</summary>
    Public Class VicSize
        Inherits VicCaptionBase
        Private m_unit As MathV.LengthUnitType = MathV.LengthUnitType.zFit

        Public Sub New()
            MyBase.New(New TextBox())
        End Sub

        ''' <summary>Round to the near standard size (kept; the text is taken as typed).</summary>
        Public Property vAutoRound As Boolean
        Public Property vAllowUnitChanged As Boolean
        ''' <summary>Largest value a dimension may take (0 = no limit).</summary>
        Public Property vMaxValue As Decimal
        Public Property vUnit As MathV.LengthUnitType
            Get
                Return m_unit
            End Get
            Set(ByVal value As MathV.LengthUnitType)
                m_unit = value
            End Set
        End Property
        Public ReadOnly Property vSize As MathV.VSize
            Get
                Return MathV.VSize.Parse(Text, m_unit)
            End Get
        End Property
        Public Property vSize1 As Decimal
            Get
                Return vSize.Value1
            End Get
            Set(ByVal value As Decimal)
                Text = String.Format("{0} x {1}", value, vSize.Value2)
            End Set
        End Property
        Public Property vSize2 As Decimal
            Get
                Return vSize.Value2
            End Get
            Set(ByVal value As Decimal)
                Text = String.Format("{0} x {1}", vSize.Value1, value)
            End Set
        End Property
        ''' <summary>Area in square metres.</summary>
        Public ReadOnly Property vArea平方米 As Decimal
            Get
                Return vSize.ConvertTo(MathV.LengthUnitType.公厘).AreaValue / 1000000D
            End Get
        End Property
        Protected Overrides Sub OnValidating(ByVal e As CancelEventArgs)
            If vMaxValue > 0 AndAlso (vSize.Value1 > vMaxValue OrElse vSize.Value2 > vMaxValue) Then e.Cancel = True
            MyBase.OnValidating(e)
        End Sub
    End Class

    ''' <summary>Size editor variant.</summary>
    Public Class VSizeBox
        Inherits VicSize
    End Class
End Namespace
