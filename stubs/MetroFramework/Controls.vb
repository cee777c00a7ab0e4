' Stand-in for the MetroFramework library (not served by any registry here): the controls that the
' program's designer files use, each on its Windows Forms counterpart doing the plain equivalent.

Namespace Controls

    Public Class MetroUserControl
        Inherits UserControl

        Public Shadows Property BorderStyle As Drawing.MetroBorderStyle
            Get
                Return If(MyBase.BorderStyle = System.Windows.Forms.BorderStyle.None, Drawing.MetroBorderStyle.None, Drawing.MetroBorderStyle.FixedSingle)
            End Get
            Set(value As Drawing.MetroBorderStyle)
                MyBase.BorderStyle = If(value = Drawing.MetroBorderStyle.None, System.Windows.Forms.BorderStyle.None, System.Windows.Forms.BorderStyle.FixedSingle)
            End Set
        End Property
    End Class

    Public Class MetroLabel
        Inherits Label

        Private mFontSize As MetroLabelSize = MetroLabelSize.Medium
        Private mFontWeight As MetroLabelWeight = MetroLabelWeight.Light

        Public Property FontSize As MetroLabelSize
            Get
                Return mFontSize
            End Get
            Set(value As MetroLabelSize)
                mFontSize = value
                UpdateFont()
            End Set
        End Property

        Public Property FontWeight As MetroLabelWeight
            Get
                Return mFontWeight
            End Get
            Set(value As MetroLabelWeight)
                mFontWeight = value
                UpdateFont()
            End Set
        End Property

        ''' <summary>
        ''' Runs only when FontSize or FontWeight is set, so a new label keeps its inherited font.
        ''' The enum position picks 8, 11 or 14 points, and Light and Regular both give
        ''' FontStyle.Regular, unlike MetroFramework, whose label takes its font from the library's
        ''' own font set with a separate light face.
        ''' </summary>
        Private Sub UpdateFont()
            Dim points As Single() = {8.0F, 11.0F, 14.0F}
            Dim style As FontStyle = If(mFontWeight = MetroLabelWeight.Bold, FontStyle.Bold, FontStyle.Regular)
            Font = New Font(Font.FontFamily, points(mFontSize), style)
        End Sub
    End Class

    ''' <summary>A list to choose from; the text cannot be typed.</summary>
    Public Class MetroComboBox
        Inherits ComboBox

        Public Sub New()
            DropDownStyle = ComboBoxStyle.DropDownList
        End Sub
    End Class

    Public Class MetroButton
        Inherits Button
    End Class

    Public Class MetroCheckBox
        Inherits CheckBox
    End Class

    Public Class MetroRadioButton
        Inherits RadioButton
    End Class

    ''' <summary>The scrollbar settings only keep their values.</summary>
    Public Class MetroPanel
        Inherits Panel

        ''' <summary>
        ''' These values draw and size nothing here, unlike MetroFramework's panel, which paints its
        ''' own scrollbars from them.
        ''' </summary>
        Public Property HorizontalScrollbarBarColor As Boolean = True
        Public Property HorizontalScrollbarHighlightOnWheel As Boolean
        Public Property HorizontalScrollbarSize As Integer = 10
        Public Property VerticalScrollbarBarColor As Boolean = True
        Public Property VerticalScrollbarHighlightOnWheel As Boolean
        Public Property VerticalScrollbarSize As Integer = 10
    End Class

    ''' <summary>A check box that shows its text only while DisplayStatus is set.</summary>
    Public Class MetroToggle
        Inherits CheckBox

        Private mText As String
        Private mDisplayStatus As Boolean = True

        Public Property DisplayStatus As Boolean
            Get
                Return mDisplayStatus
            End Get
            Set(value As Boolean)
                mDisplayStatus = value
                MyBase.Text = If(value, mText, "")
            End Set
        End Property

        Public Shadows Property Text As String
            Get
                Return mText
            End Get
            Set(value As String)
                mText = value
                MyBase.Text = If(mDisplayStatus, value, "")
            End Set
        End Property
    End Class

    ''' <summary>
    ''' A button painted as a tile: its TileImage in the middle when UseTileImage is set, its text at
    ''' the bottom left (bold for MetroTileTextWeight.Bold) and its TileCount at the top right when
    ''' PaintTileCount is set.
    ''' </summary>
    Public Class MetroTile
        Inherits Button

        Private mTileImage As Image
        Private mUseTileImage As Boolean
        Private mTileTextFontWeight As MetroTileTextWeight = MetroTileTextWeight.Light
        Private mPaintTileCount As Boolean = True
        Private mTileCount As Integer

        Public Property TileImage As Image
            Get
                Return mTileImage
            End Get
            Set(value As Image)
                mTileImage = value
                Invalidate()
            End Set
        End Property

        Public Property UseTileImage As Boolean
            Get
                Return mUseTileImage
            End Get
            Set(value As Boolean)
                mUseTileImage = value
                Invalidate()
            End Set
        End Property

        Public Property TileTextFontWeight As MetroTileTextWeight
            Get
                Return mTileTextFontWeight
            End Get
            Set(value As MetroTileTextWeight)
                mTileTextFontWeight = value
                Invalidate()
            End Set
        End Property

        Public Property PaintTileCount As Boolean
            Get
                Return mPaintTileCount
            End Get
            Set(value As Boolean)
                mPaintTileCount = value
                Invalidate()
            End Set
        End Property

        Public Property TileCount As Integer
            Get
                Return mTileCount
            End Get
            Set(value As Integer)
                mTileCount = value
                Invalidate()
            End Set
        End Property

        Protected Overrides Sub OnPaint(e As PaintEventArgs)
            e.Graphics.Clear(BackColor)
            If mUseTileImage AndAlso mTileImage IsNot Nothing Then
                e.Graphics.DrawImage(mTileImage, (Width - mTileImage.Width) \ 2, (Height - mTileImage.Height) \ 2)
            End If
            Dim style As FontStyle = If(mTileTextFontWeight = MetroTileTextWeight.Bold, FontStyle.Bold, FontStyle.Regular)
            Using textFont As New Font(Font, style)
                TextRenderer.DrawText(e.Graphics, Text, textFont, ClientRectangle, ForeColor, TextFormatFlags.Bottom Or TextFormatFlags.Left)
                If mPaintTileCount Then
                    TextRenderer.DrawText(e.Graphics, mTileCount.ToString(), textFont, ClientRectangle, ForeColor, TextFormatFlags.Top Or TextFormatFlags.Right)
                End If
            End Using
        End Sub
    End Class

End Namespace
