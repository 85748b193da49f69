' Stand-in for the DevExpress XtraEditors labels, buttons, panels and groups used by SyteLio (see README).
Imports DevExpress.Utils
Imports DevExpress.XtraEditors.ButtonPanel
Imports DevExpress.XtraEditors.ButtonsPanelControl
Imports DevExpress.XtraEditors.Controls

Namespace DevExpress.XtraEditors

    Public Enum LabelAutoSizeMode
        [Default] = 0
        None = 2
        Horizontal = 3
        Vertical = 4
    End Enum

    Public Enum ImageLocation
        [Default] = 0
        TopCenter = 1
        TopLeft = 2
        TopRight = 3
        MiddleCenter = 4
        MiddleLeft = 5
        MiddleRight = 6
        BottomCenter = 7
        BottomLeft = 8
        BottomRight = 9
        AboveText = 10
        AfterText = 11
        LeftCenter = 12
        MiddleBottom = 13
        MiddleTop = 14
        RightCenter = 15
        Top = 16
    End Enum

    Public Enum ImageAlignToText
        None = 0
        LeftTop = 1
        LeftCenter = 2
        LeftBottom = 3
        RightTop = 4
        RightCenter = 5
        RightBottom = 6
        TopLeft = 7
        TopCenter = 8
        TopRight = 9
        BottomLeft = 10
        BottomCenter = 11
        BottomRight = 12
    End Enum

    Public Enum FormatCondition
        None = 0
        Equal = 1
        NotEqual = 2
        Between = 3
        NotBetween = 4
        Less = 5
        Greater = 6
        GreaterOrEqual = 7
        LessOrEqual = 8
        Expression = 9
    End Enum

    Friend Module AppearanceApply
        ''' <summary>Puts the Use* parts of an appearance on a control.</summary>
        Friend Sub ApplyTo(a As AppearanceObject, c As Control)
            If a.Options.UseFont Then c.Font = a.Font
            If a.Options.UseForeColor AndAlso Not a.ForeColor.IsEmpty Then c.ForeColor = a.ForeColor
            If a.Options.UseBackColor AndAlso Not a.BackColor.IsEmpty Then
                Try
                    c.BackColor = a.BackColor
                Catch ex As ArgumentException
                End Try
            End If
        End Sub
        Friend Function ToContentAlignment(h As HorzAlignment, v As VertAlignment) As ContentAlignment
            Dim col = If(h = HorzAlignment.Center, 1, If(h = HorzAlignment.Far, 2, 0))
            Dim row = If(v = VertAlignment.Center, 1, If(v = VertAlignment.Bottom, 2, 0))
            Dim all = {ContentAlignment.TopLeft, ContentAlignment.TopCenter, ContentAlignment.TopRight,
                       ContentAlignment.MiddleLeft, ContentAlignment.MiddleCenter, ContentAlignment.MiddleRight,
                       ContentAlignment.BottomLeft, ContentAlignment.BottomCenter, ContentAlignment.BottomRight}
            Return all(row * 3 + col)
        End Function
    End Module

    Partial Public Class LabelControl
        Inherits Label
        Private _autoSizeMode As LabelAutoSizeMode = LabelAutoSizeMode.Default
        Public ReadOnly Property Appearance As New AppearanceObject
        ''' <summary>
        ''' Only Appearance is ever applied to the label in this stub; the disabled, hovered and
        ''' pressed appearances are kept but never used. DevExpress, unlike this stub, switches a
        ''' label to them in those states.
        ''' </summary>
        Public ReadOnly Property AppearanceDisabled As New AppearanceObject
        Public ReadOnly Property AppearanceHovered As New AppearanceObject
        Public ReadOnly Property AppearancePressed As New AppearanceObject
        Public ReadOnly Property ImageOptions As New ImageOptions
        ''' <summary>
        ''' The tooltip text is stored and never shown in this stub. In DevExpress, a control's
        ''' ToolTip appears as a hint when the pointer rests on it.
        ''' </summary>
        Public Property ToolTip As String = ""
        Public Property ImageAlignToText As ImageAlignToText
        Public Shadows Property BorderStyle As BorderStyles = BorderStyles.Default
        Public Sub New()
            AutoSize = True
            AddHandler Appearance.Changed, Sub(s, e) If Created Then ApplyTo(Appearance, Me)
        End Sub
        Public Property AutoSizeMode As LabelAutoSizeMode
            Get
                Return _autoSizeMode
            End Get
            Set(value As LabelAutoSizeMode)
                _autoSizeMode = value
                ' Vertical turns AutoSize off here, so the label keeps the height it was given. In
                ' DevExpress, Vertical keeps the width fixed and grows the height to fit the
                ' wrapped text.
                AutoSize = value <> LabelAutoSizeMode.None AndAlso value <> LabelAutoSizeMode.Vertical
            End Set
        End Property
        Protected Overrides Sub OnCreateControl()
            ApplyTo(Appearance, Me)
            Dim t = Appearance.TextOptions
            If Appearance.Options.UseTextOptions OrElse t.HAlignment <> HorzAlignment.Default OrElse t.VAlignment <> VertAlignment.Default Then
                TextAlign = ToContentAlignment(t.HAlignment, t.VAlignment)
            End If
            If ImageOptions.Image IsNot Nothing Then Image = ImageOptions.Image
            MyBase.OnCreateControl()
        End Sub
    End Class

    Partial Public Class HyperlinkLabelControl
        Inherits LabelControl
        Public Sub New()
            Cursor = Cursors.Hand
            ForeColor = Color.Blue
        End Sub
    End Class

    Partial Public Class ImageOptions
        Public Property Image As Image
        Public Property SvgImage As DevExpress.Utils.Svg.SvgImage
        Public Property SvgImageColorizationMode As SvgImageColorizationMode
        Public Property AllowGlyphSkinning As DefaultBoolean = DefaultBoolean.Default
    End Class

    Partial Public Class SimpleButtonImageOptions
        Inherits ImageOptions
        Public Property Location As ImageLocation
        Public Property ImageToTextAlignment As ImageAlignToText
    End Class

    Partial Public Class GroupCaptionImageOptions
        Inherits ImageOptions
        Public Property Location As GroupElementLocation
    End Class

    Partial Public Class SimpleButton
        Inherits Button
        Public ReadOnly Property Appearance As New AppearanceObject
        ''' <summary>
        ''' As with the label, only Appearance is applied to the button in this stub. The disabled,
        ''' hovered and pressed appearances are never used, unlike in DevExpress.
        ''' </summary>
        Public ReadOnly Property AppearanceDisabled As New AppearanceObject
        Public ReadOnly Property AppearanceHovered As New AppearanceObject
        Public ReadOnly Property AppearancePressed As New AppearanceObject
        Public ReadOnly Property ImageOptions As New SimpleButtonImageOptions
        Public ReadOnly Property LookAndFeel As New DevExpress.LookAndFeel.UserLookAndFeel
        Public Property ButtonStyle As BorderStyles = BorderStyles.Default
        Public Property ToolTip As String = ""
        Public Property AllowFocus As Boolean = True
        Public Property ImageLocation As ImageLocation
            Get
                Return ImageOptions.Location
            End Get
            Set(value As ImageLocation)
                ImageOptions.Location = value
            End Set
        End Property
        Public Sub New()
            Size = New Size(75, 23)
            AddHandler Appearance.Changed, Sub(s, e) If Created Then ApplyTo(Appearance, Me)
        End Sub
        Protected Overrides Sub OnCreateControl()
            ApplyTo(Appearance, Me)
            If Appearance.Options.UseBackColor Then UseVisualStyleBackColor = False
            If ImageOptions.Image IsNot Nothing Then Image = ImageOptions.Image
            If Image IsNot Nothing Then
                Select Case ImageOptions.Location
                    Case ImageLocation.TopCenter, ImageLocation.Top, ImageLocation.AboveText, ImageLocation.MiddleTop
                        ImageAlign = ContentAlignment.TopCenter : TextImageRelation = TextImageRelation.ImageAboveText
                    Case ImageLocation.BottomCenter, ImageLocation.MiddleBottom
                        ImageAlign = ContentAlignment.BottomCenter : TextImageRelation = TextImageRelation.TextAboveImage
                    Case ImageLocation.MiddleRight, ImageLocation.RightCenter, ImageLocation.AfterText
                        ImageAlign = ContentAlignment.MiddleRight : TextImageRelation = TextImageRelation.TextBeforeImage
                    Case ImageLocation.MiddleCenter
                        ImageAlign = ContentAlignment.MiddleCenter
                    Case Else
                        ImageAlign = ContentAlignment.MiddleLeft : TextImageRelation = TextImageRelation.ImageBeforeText
                End Select
            End If
            If ToolTip <> "" Then
                Dim tip As New ToolTip
                tip.SetToolTip(Me, ToolTip)
            End If
            If Not AllowFocus Then SetStyle(ControlStyles.Selectable, False)
            MyBase.OnCreateControl()
        End Sub
    End Class

    Partial Public Class PanelControl
        Inherits Panel
        Implements System.ComponentModel.ISupportInitialize
        Private _border As BorderStyles = BorderStyles.Default
        Public ReadOnly Property Appearance As New AppearanceObject
        Public ReadOnly Property LookAndFeel As New DevExpress.LookAndFeel.UserLookAndFeel
        Public Sub New()
            MyBase.BorderStyle = Windows.Forms.BorderStyle.FixedSingle
            AddHandler Appearance.Changed, Sub(s, e) If Created Then ApplyTo(Appearance, Me)
        End Sub
        Public Shadows Property BorderStyle As BorderStyles
            Get
                Return _border
            End Get
            Set(value As BorderStyles)
                _border = value
                MyBase.BorderStyle = If(value = BorderStyles.NoBorder, Windows.Forms.BorderStyle.None, Windows.Forms.BorderStyle.FixedSingle)
            End Set
        End Property
        Protected Overrides Sub OnCreateControl()
            ApplyTo(Appearance, Me)
            MyBase.OnCreateControl()
        End Sub
        Public Sub BeginInit() Implements System.ComponentModel.ISupportInitialize.BeginInit
        End Sub
        Public Sub EndInit() Implements System.ComponentModel.ISupportInitialize.EndInit
        End Sub
    End Class

    ''' <summary>A panel with a caption bar; its custom header buttons are drawn in the bar and raise CustomButtonClick.</summary>
    Partial Public Class GroupControl
        Inherits PanelControl
        Private _showCaption As Boolean = True
        Private _captionLocation As Locations = Locations.Default
        Private ReadOnly _buttonRects As New List(Of KeyValuePair(Of IBaseButton, Rectangle))
        Public ReadOnly Property AppearanceCaption As New AppearanceObject
        Public ReadOnly Property CaptionImageOptions As New GroupCaptionImageOptions
        Public ReadOnly Property CustomHeaderButtons As BaseButtonCollection
        Public Property CustomHeaderButtonsLocation As GroupElementLocation = GroupElementLocation.Default
        Public Property GroupStyle As Integer
        Public Event CustomButtonClick(sender As Object, e As DevExpress.XtraBars.Docking2010.BaseButtonEventArgs)

        Public Sub New()
            CustomHeaderButtons = New BaseButtonCollection(AddressOf HeaderChanged)
            AddHandler AppearanceCaption.Changed, Sub(s, e) HeaderChanged()
            SetStyle(ControlStyles.ResizeRedraw Or ControlStyles.OptimizedDoubleBuffer Or ControlStyles.UserPaint Or ControlStyles.AllPaintingInWmPaint, True)
            Size = New Size(200, 100)
        End Sub

        Private Sub HeaderChanged()
            PerformLayout()
            Invalidate()
        End Sub

        Public Property ShowCaption As Boolean
            Get
                Return _showCaption
            End Get
            Set(value As Boolean)
                _showCaption = value : PerformLayout() : Invalidate()
            End Set
        End Property

        Public Property CaptionLocation As Locations
            Get
                Return _captionLocation
            End Get
            Set(value As Locations)
                _captionLocation = value : PerformLayout() : Invalidate()
            End Set
        End Property

        Private ReadOnly Property CaptionFont As Font
            Get
                Return If(AppearanceCaption.Options.UseFont, AppearanceCaption.Font, Font)
            End Get
        End Property

        Private ReadOnly Property HeaderSize As Integer
            Get
                If Not _showCaption Then Return 0
                Return Math.Max(CaptionFont.Height, If(CaptionImageOptions.Image Is Nothing, 0, CaptionImageOptions.Image.Height)) + 8
            End Get
        End Property

        Private ReadOnly Property HeaderRect As Rectangle
            Get
                Dim r = ClientRectangle
                Dim h = HeaderSize
                Select Case _captionLocation
                    Case Locations.Left : Return New Rectangle(r.Left, r.Top, h, r.Height)
                    Case Locations.Right : Return New Rectangle(r.Right - h, r.Top, h, r.Height)
                    Case Locations.Bottom : Return New Rectangle(r.Left, r.Bottom - h, r.Width, h)
                    Case Else : Return New Rectangle(r.Left, r.Top, r.Width, h)
                End Select
            End Get
        End Property

        ''' <summary>Docked children fill what the caption bar leaves.</summary>
        Public Overrides ReadOnly Property DisplayRectangle As Rectangle
            Get
                Dim r = MyBase.DisplayRectangle
                Dim h = HeaderSize
                Select Case _captionLocation
                    Case Locations.Left : Return New Rectangle(r.Left + h, r.Top, Math.Max(0, r.Width - h), r.Height)
                    Case Locations.Right : Return New Rectangle(r.Left, r.Top, Math.Max(0, r.Width - h), r.Height)
                    Case Locations.Bottom : Return New Rectangle(r.Left, r.Top, r.Width, Math.Max(0, r.Height - h))
                    Case Else : Return New Rectangle(r.Left, r.Top + h, r.Width, Math.Max(0, r.Height - h))
                End Select
            End Get
        End Property

        Protected Overrides Sub OnTextChanged(e As EventArgs)
            MyBase.OnTextChanged(e)
            Invalidate()
        End Sub

        Protected Overrides Sub OnPaint(e As PaintEventArgs)
            MyBase.OnPaint(e)
            _buttonRects.Clear()
            If Not _showCaption Then Return
            Dim g = e.Graphics
            Dim hr = HeaderRect
            Using b As New SolidBrush(If(AppearanceCaption.Options.UseBackColor AndAlso Not AppearanceCaption.BackColor.IsEmpty, AppearanceCaption.BackColor, SystemColors.ControlLight))
                g.FillRectangle(b, hr)
            End Using
            g.DrawLine(SystemPens.ControlDark, hr.Left, hr.Bottom - 1, hr.Right, hr.Bottom - 1)
            Dim vertical = _captionLocation = Locations.Left OrElse _captionLocation = Locations.Right
            Dim fore = If(AppearanceCaption.Options.UseForeColor AndAlso Not AppearanceCaption.ForeColor.IsEmpty, AppearanceCaption.ForeColor, ForeColor)
            Dim x = hr.Left + 4
            Dim img = CaptionImageOptions.Image
            If img IsNot Nothing AndAlso Not vertical AndAlso CaptionImageOptions.Location <> GroupElementLocation.AfterText Then
                g.DrawImage(img, x, hr.Top + (hr.Height - img.Height) \ 2, img.Width, img.Height) : x += img.Width + 4
            End If
            Dim buttonsFirst = CustomHeaderButtonsLocation = GroupElementLocation.BeforeText
            If buttonsFirst AndAlso Not vertical Then x = DrawButtons(g, hr, x)
            If vertical Then
                Dim state = g.Save()
                If _captionLocation = Locations.Left Then
                    g.TranslateTransform(hr.Left, hr.Bottom) : g.RotateTransform(-90)
                Else
                    g.TranslateTransform(hr.Right, hr.Top) : g.RotateTransform(90)
                End If
                Using sf As New StringFormat With {.Alignment = StringAlignment.Center, .LineAlignment = StringAlignment.Center},
                      br As New SolidBrush(fore)
                    g.DrawString(Text, CaptionFont, br, New RectangleF(0, 0, hr.Height, hr.Width), sf)
                End Using
                g.Restore(state)
            Else
                Dim tw = TextRenderer.MeasureText(g, Text, CaptionFont).Width
                TextRenderer.DrawText(g, Text, CaptionFont, New Rectangle(x, hr.Top, Math.Max(0, hr.Right - x), hr.Height), fore, TextFormatFlags.VerticalCenter Or TextFormatFlags.Left Or TextFormatFlags.EndEllipsis)
                x += tw + 4
                If img IsNot Nothing AndAlso CaptionImageOptions.Location = GroupElementLocation.AfterText Then
                    g.DrawImage(img, x, hr.Top + (hr.Height - img.Height) \ 2, img.Width, img.Height) : x += img.Width + 4
                End If
                If Not buttonsFirst Then DrawButtons(g, hr, x)
            End If
        End Sub

        Private Function DrawButtons(g As Graphics, hr As Rectangle, x As Integer) As Integer
            ' Header buttons are drawn as plain system push buttons showing only their caption,
            ' and a button's image options are never drawn. DevExpress, unlike this stub, shows
            ' the button's image.
            For Each btn In CustomHeaderButtons
                Dim p = btn.Properties
                If Not p.Visible Then Continue For
                Dim cap = If(p.Caption, "")
                Dim w = Math.Max(22, TextRenderer.MeasureText(g, cap, Font).Width + 10)
                Dim r As New Rectangle(x, hr.Top + 2, w, hr.Height - 5)
                ControlPaint.DrawButton(g, r, If(p.Enabled, ButtonState.Normal, ButtonState.Inactive))
                TextRenderer.DrawText(g, cap, Font, r, If(p.Enabled, ForeColor, SystemColors.GrayText), TextFormatFlags.HorizontalCenter Or TextFormatFlags.VerticalCenter Or TextFormatFlags.SingleLine)
                _buttonRects.Add(New KeyValuePair(Of IBaseButton, Rectangle)(btn, r))
                x += w + 3
            Next
            Return x
        End Function

        Protected Overrides Sub OnMouseClick(e As MouseEventArgs)
            MyBase.OnMouseClick(e)
            If e.Button <> MouseButtons.Left Then Return
            For Each kv In _buttonRects.ToArray()
                If kv.Value.Contains(e.Location) AndAlso kv.Key.Properties.Enabled AndAlso kv.Key.Properties.Visible Then
                    PerformButtonClick(kv.Key)
                    Exit For
                End If
            Next
        End Sub

        ''' <summary>Presses a header button: raises CustomButtonClick.</summary>
        Friend Sub PerformButtonClick(button As IBaseButton)
            RaiseEvent CustomButtonClick(Me, New DevExpress.XtraBars.Docking2010.BaseButtonEventArgs(button))
        End Sub
    End Class

    Partial Public Class XtraScrollableControl
        Inherits ScrollableControl
        Public ReadOnly Property Appearance As New AppearanceObject
        Public ReadOnly Property LookAndFeel As New DevExpress.LookAndFeel.UserLookAndFeel
        Public Sub New()
            AutoScroll = True
        End Sub
    End Class

    Partial Public Class SplitGroupPanel
        Inherits PanelControl
        Public Property ShowCaption As Boolean
    End Class

    ''' <summary>Two panels with a movable splitter; Horizontal puts them side by side.</summary>
    Partial Public Class SplitContainerControl
        Inherits Panel
        Implements System.ComponentModel.ISupportInitialize
        Private ReadOnly _split As SplitContainer
        Private _position As Integer = 100
        Private _border As BorderStyles = BorderStyles.Default
        Public ReadOnly Property Panel1 As SplitGroupPanel
        Public ReadOnly Property Panel2 As SplitGroupPanel
        Public ReadOnly Property Appearance As New AppearanceObject
        Public ReadOnly Property LookAndFeel As New DevExpress.LookAndFeel.UserLookAndFeel
        Public Sub New()
            _split = New SplitContainer With {.Dock = DockStyle.Fill, .Orientation = Orientation.Vertical}
            Panel1 = New SplitGroupPanel With {.Dock = DockStyle.Fill}
            Panel2 = New SplitGroupPanel With {.Dock = DockStyle.Fill}
            _split.Panel1.Controls.Add(Panel1)
            _split.Panel2.Controls.Add(Panel2)
            Controls.Add(_split)
            AddHandler _split.SplitterMoved, Sub(s, e) _position = _split.SplitterDistance
            AddHandler _split.SizeChanged, Sub(s, e) ApplyPosition()
        End Sub
        Public Property Horizontal As Boolean
            Get
                Return _split.Orientation = Orientation.Vertical
            End Get
            Set(value As Boolean)
                _split.Orientation = If(value, Orientation.Vertical, Orientation.Horizontal)
                ApplyPosition()
            End Set
        End Property
        Public Property SplitterPosition As Integer
            Get
                Return _position
            End Get
            Set(value As Integer)
                _position = value
                ApplyPosition()
            End Set
        End Property
        Private Sub ApplyPosition()
            Dim total = If(Horizontal, _split.Width, _split.Height)
            Dim d = Math.Max(_split.Panel1MinSize, Math.Min(_position, total - _split.Panel2MinSize - _split.SplitterWidth))
            If d > 0 AndAlso d <> _split.SplitterDistance Then
                Try
                    _split.SplitterDistance = d
                Catch ex As Exception
                End Try
            End If
        End Sub
        Public Shadows Property BorderStyle As BorderStyles
            Get
                Return _border
            End Get
            Set(value As BorderStyles)
                _border = value
                MyBase.BorderStyle = If(value = BorderStyles.NoBorder, Windows.Forms.BorderStyle.None, Windows.Forms.BorderStyle.FixedSingle)
            End Set
        End Property
        Public Sub BeginInit() Implements System.ComponentModel.ISupportInitialize.BeginInit
        End Sub
        Public Sub EndInit() Implements System.ComponentModel.ISupportInitialize.EndInit
            ApplyPosition()
        End Sub
    End Class

    Partial Public Class FormatConditionRuleBase
        Public ReadOnly Property Appearance As New AppearanceObject
    End Class

    ''' <summary>A format rule comparing a cell value with Value1 (and Value2); the grid evaluates it.</summary>
    Partial Public Class FormatConditionRuleValue
        Inherits FormatConditionRuleBase
        Public Property Condition As FormatCondition
        Public Property Value1 As Object
        Public Property Value2 As Object
        Public Property Expression As String = ""
    End Class

    Partial Public Class FormatConditionRuleExpression
        Inherits FormatConditionRuleBase
        Public Property Expression As String = ""
    End Class

    Partial Public Class WindowsFormsSettings
        Public Shared Property CompactUIMode As DefaultBoolean = DefaultBoolean.Default
    End Class

End Namespace

Namespace DevExpress.XtraEditors.ButtonPanel

    ''' <summary>A header button's settings.</summary>
    Partial Public Class BaseButtonProperties
        Private _caption As String = ""
        Private _enabled As Boolean = True
        Private _visible As Boolean = True
        Friend Changed As Action
        Public Property Tag As Object
        Public Property ToolTip As String = ""
        Public Property Caption As String
            Get
                Return _caption
            End Get
            Set(value As String)
                _caption = If(value, "") : Notify()
            End Set
        End Property
        Public Property Enabled As Boolean
            Get
                Return _enabled
            End Get
            Set(value As Boolean)
                _enabled = value : Notify()
            End Set
        End Property
        Public Property Visible As Boolean
            Get
                Return _visible
            End Get
            Set(value As Boolean)
                _visible = value : Notify()
            End Set
        End Property
        Private Sub Notify()
            If Changed IsNot Nothing Then Changed()
        End Sub
    End Class

    Public Interface IBaseButton
        ReadOnly Property Properties As BaseButtonProperties
    End Interface

    Partial Public Class BaseButtonCollection
        Inherits System.Collections.ObjectModel.Collection(Of IBaseButton)
        Private ReadOnly _changed As Action
        Public Sub New(changed As Action)
            _changed = changed
        End Sub
        Public Sub AddRange(buttons As IBaseButton())
            For Each b In buttons
                Add(b)
            Next
        End Sub
        Protected Overrides Sub InsertItem(index As Integer, item As IBaseButton)
            item.Properties.Changed = _changed
            MyBase.InsertItem(index, item)
            If _changed IsNot Nothing Then _changed()
        End Sub
        Protected Overrides Sub RemoveItem(index As Integer)
            MyBase.RemoveItem(index)
            If _changed IsNot Nothing Then _changed()
        End Sub
    End Class

End Namespace

Namespace DevExpress.XtraEditors.ButtonsPanelControl

    Partial Public Class ButtonImageOptions
        Public Property Image As Image
        Public Property SvgImage As DevExpress.Utils.Svg.SvgImage
        Public Property SvgImageColorizationMode As SvgImageColorizationMode
    End Class

    ''' <summary>A button in a GroupControl's caption bar.</summary>
    Partial Public Class GroupBoxButton
        Implements DevExpress.XtraEditors.ButtonPanel.IBaseButton
        Private ReadOnly _props As New DevExpress.XtraEditors.ButtonPanel.BaseButtonProperties
        Public ReadOnly Property ImageOptions As ButtonImageOptions
        ''' <summary>
        ''' Only the caption, tool tip, enabled, visible, tag and image options are kept. This stub
        ''' ignores useCaptionImage, style, width, superTip, useCaption, checked and groupIndex,
        ''' unlike DevExpress, where they set the header button's look and checked behaviour.
        ''' </summary>
        Public Sub New(caption As String, useCaptionImage As Boolean, imageOptions As ButtonImageOptions, style As Object, toolTip As String, width As Integer,
                       enabled As Boolean, superTip As SuperToolTip, useCaption As Boolean, checked As Boolean, visible As Boolean, tag As Object, groupIndex As Integer)
            Me.ImageOptions = If(imageOptions, New ButtonImageOptions)
            _props.Caption = caption : _props.ToolTip = If(toolTip, "") : _props.Enabled = enabled : _props.Visible = visible : _props.Tag = tag
        End Sub
        Public ReadOnly Property Properties As DevExpress.XtraEditors.ButtonPanel.BaseButtonProperties Implements DevExpress.XtraEditors.ButtonPanel.IBaseButton.Properties
            Get
                Return _props
            End Get
        End Property
    End Class

End Namespace

Namespace DevExpress.XtraBars.Docking2010

    ''' <summary>The button a GroupControl header click was on.</summary>
    Partial Public Class BaseButtonEventArgs
        Inherits EventArgs
        Public ReadOnly Property Button As DevExpress.XtraEditors.ButtonPanel.IBaseButton
        Public Sub New(button As DevExpress.XtraEditors.ButtonPanel.IBaseButton)
            Me.Button = button
        End Sub
    End Class

End Namespace
