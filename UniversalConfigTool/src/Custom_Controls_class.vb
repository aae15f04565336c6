' Custom WinForms controls that draw themselves: flicker-reduced panels, a check box and radio
' button painted with a chosen color or image, a ring-shaped progress indicator, a date picker
' that draws its own text and highlights a clicked date segment, and a group box with a colored
' border. Each property setter stores its value and calls Invalidate, so the change shows up at
' the next OnPaint. In the date picker, OnPaint measures the segment widths that OnMouseDown later
' uses to decide which segment a click hit. Clicks therefore only select a segment once the
' control has been painted.
Imports Microsoft.Win32
Imports System.Drawing.Imaging
Imports System.Runtime.InteropServices
Imports System.Drawing.Drawing2D


Namespace UniversalConfigTool

#Region "CONTROLES PERSONALIZADOS"

''' <summary>
''' Panel that paints off-screen first and shows the finished frame, so redraws don't flicker.
''' </summary>
Public Class DoubleBufferPanel
    Inherits Panel  'Inherit a Panel, so it works exactly like Panel control

    Public Sub New()
        'Make it appears better
        DoubleBuffered = True

        ' UserPaint with AllPaintingInWmPaint paints background and content in one WM_PAINT pass
        ' through the back buffer, and ResizeRedraw repaints the whole control on every resize
        ' instead of only the newly exposed strip.
        Me.SetStyle(ControlStyles.UserPaint Or ControlStyles.DoubleBuffer Or ControlStyles.ResizeRedraw Or ControlStyles.AllPaintingInWmPaint, True)
        ' Applies the styles just set to the window, which may already have been created.
        Me.UpdateStyles()

    End Sub
End Class

Public Class DoubleBufferFlowLayoutPanel
    Inherits FlowLayoutPanel  'Inherit a Panel, so it works exactly like Panel control

    Public Sub New()
        'Make it appears better
        DoubleBuffered = True

        Me.SetStyle(ControlStyles.UserPaint Or ControlStyles.DoubleBuffer Or ControlStyles.ResizeRedraw Or ControlStyles.AllPaintingInWmPaint, True)
        Me.UpdateStyles()

    End Sub

    ''' <summary>
    ''' Mono wraps the rows only at a proposed width; .NET wraps an unbounded proposal at
    ''' MaximumSize, so that width is proposed here.
    ''' </summary>
    Public Overrides Function GetPreferredSize(proposedSize As Size) As Size
        ' A zero proposed width means unbounded; if MaximumSize.Width is also 0, the proposal
        ' stays 0 and the base behaviour is unchanged.
        If proposedSize.Width = 0 Then proposedSize.Width = MaximumSize.Width
        Return MyBase.GetPreferredSize(proposedSize)
    End Function

End Class

''' <summary>
''' Check box drawn entirely here: background, square frame, check mark or image, and caption, using
''' FillColor while enabled and DimGray while disabled.
''' </summary>
Public Class CustomCheckBox
    Inherits CheckBox

    Private m_Color As Color
    Private m_Image As Bitmap
    Private CenterSquare As Rectangle

    Protected Overrides Sub OnPaint(ByVal pEvent As PaintEventArgs)
        MyBase.OnPaintBackground(pEvent)
        Using backBrush As New SolidBrush(BackColor)
            pEvent.Graphics.FillRectangle(backBrush, ClientRectangle)
        End Using

        ' With an image set, no frame is drawn, and the image stands in for both the frame and the
        ' mark.
        If m_Image Is Nothing Then
            Using framePen As New Pen(If(Enabled, m_Color, Color.DimGray), 2.0F)
                pEvent.Graphics.DrawRectangle(framePen, CenterSquare)
            End Using
        End If

        If Enabled Then
            If Checked Then
                If m_Image Is Nothing Then
                    Using boldFont As New Font(Font.FontFamily, Font.Size, FontStyle.Bold), markBrush As New SolidBrush(m_Color)
                        ' The mark is a bold "√" in the control's own font at (1,0), so it sits at
                        ' the top-left corner whatever the frame rectangle is.
                        pEvent.Graphics.DrawString("√", boldFont, markBrush, New Point(1, 0))
                    End Using
                Else
                    pEvent.Graphics.DrawImage(m_Image, CenterSquare)
                End If
            End If

            Using textBrush As New SolidBrush(ForeColor)
                ' The caption starts at x = 17 to leave room for the box on its left.
                pEvent.Graphics.DrawString(Text, Font, textBrush, New Point(17, 0))
            End Using
        Else
            ' When disabled, the mark and caption turn DimGray, but an image is drawn unchanged.
            If Checked Then
                If m_Image Is Nothing Then
                    Using boldFont As New Font(Font.FontFamily, Font.Size, FontStyle.Bold), markBrush As New SolidBrush(Color.DimGray)
                        pEvent.Graphics.DrawString("√", boldFont, markBrush, New Point(1, 0))
                    End Using
                Else
                    pEvent.Graphics.DrawImage(m_Image, CenterSquare)
                End If
            End If
            Using textBrush As New SolidBrush(Color.DimGray)
                pEvent.Graphics.DrawString(Text, Font, textBrush, New Point(17, 0))
            End Using
        End If
    End Sub

    Public Property FillColor() As Color
        Get
            Return m_Color
        End Get
        Set(ByVal value As Color)
            m_Color = value
            Invalidate()
        End Set
    End Property

    Public Property FillImage() As Bitmap
        Get
            Return m_Image
        End Get
        Set(ByVal value As Bitmap)
            m_Image = value
            Invalidate()
        End Set
    End Property
End Class

''' <summary>
''' Radio button painted like CustomCheckBox, but with a circle instead of a square and a filled dot
''' instead of a check mark.
''' </summary>
Public Class CustomRadioButton
    Inherits RadioButton

    Private m_Color As Color
    Private m_Image As Bitmap
    Private CenterSquare As Rectangle

    Protected Overrides Sub OnPaint(ByVal pEvent As PaintEventArgs)
        MyBase.OnPaintBackground(pEvent)
        Using backBrush As New SolidBrush(BackColor)
            pEvent.Graphics.FillRectangle(backBrush, ClientRectangle)
        End Using
        ' Anti-aliasing is set before the ellipses are drawn so that their edges are smooth.
        pEvent.Graphics.SmoothingMode = SmoothingMode.AntiAlias

        If m_Image Is Nothing Then
            Using framePen As New Pen(If(Enabled, m_Color, Color.DimGray), 2.0F)
                pEvent.Graphics.DrawEllipse(framePen, CenterSquare)
            End Using
        End If

        If Enabled Then
            If Checked Then
                If m_Image Is Nothing Then
                    ' The dot is inset 3 px on every side of the ring, so a 12x12 ring gets a 6x6
                    ' dot.
                    Dim center As New Rectangle(CenterSquare.X + 3, CenterSquare.Y + 3, CenterSquare.Width - 6, CenterSquare.Height - 6)
                    Using dotBrush As New SolidBrush(m_Color)
                        pEvent.Graphics.FillEllipse(dotBrush, center)
                    End Using
                Else
                    pEvent.Graphics.DrawImage(m_Image, CenterSquare)
                End If
            End If

            Using textBrush As New SolidBrush(ForeColor)
                pEvent.Graphics.DrawString(Text, Font, textBrush, New Point(17, 0))
            End Using
        Else
            If Checked Then
                If m_Image Is Nothing Then
                    Dim center As New Rectangle(CenterSquare.X + 3, CenterSquare.Y + 3, CenterSquare.Width - 6, CenterSquare.Height - 6)
                    Using dotBrush As New SolidBrush(Color.DimGray)
                        pEvent.Graphics.FillEllipse(dotBrush, center)
                    End Using
                Else
                    pEvent.Graphics.DrawImage(m_Image, CenterSquare)
                End If
            End If

            Using textBrush As New SolidBrush(Color.DimGray)
                pEvent.Graphics.DrawString(Text, Font, textBrush, New Point(17, 0))
            End Using
        End If
    End Sub

    Public Property FillColor() As Color
        Get
            Return m_Color
        End Get
        Set(ByVal value As Color)
            m_Color = value
            Invalidate()
        End Set
    End Property

    Public Property FillImage() As Bitmap
        Get
            Return m_Image
        End Get
        Set(ByVal value As Bitmap)
            m_Image = value
            Invalidate()
        End Set
    End Property
End Class

''' <summary>
''' Ring-shaped progress indicator: one arc for the done part in ProgressColor, one for the rest in
''' RemainderColor, and the percentage as centered text.
''' </summary>
Public Class ProgressCircle
    Inherits Panel

    Private m_progressColor As Color

    Private m_remainderColor As Color
    Private m_circleWeight As Integer
    Private m_percentage As Integer
    Private CenterSquare As Rectangle

    Protected Overrides Sub OnPaint(ByVal pEvent As PaintEventArgs)
        MyBase.OnPaintBackground(pEvent)

        ' 100 percent maps to 360 degrees, so Percentage 25 gives a 90 degree progress arc and a
        ' 270 degree remainder arc.
        Dim degrees As Single = 3.6 * m_percentage
        Dim degressRemainder = 360 - degrees

        Using progressPen = New Pen(m_progressColor, m_circleWeight)
            Using remainderPen = New Pen(m_remainderColor, m_circleWeight)
                pEvent.Graphics.SmoothingMode = SmoothingMode.AntiAlias

                ' The arc starts at -90 degrees (12 o'clock) and runs clockwise. Its rectangle is
                ' inset by half the pen width so the stroke stays inside the control: weight 10 on
                ' a 100x100 control gives (5,5,90,90).
                pEvent.Graphics.DrawArc(progressPen,
                New Rectangle(New Point(m_circleWeight / 2, m_circleWeight / 2),
                New Size(Width - m_circleWeight, Height - m_circleWeight)), -90, degrees)

                ' The remainder arc starts where the progress arc ends, so together the two arcs
                ' always close the full circle.
                pEvent.Graphics.DrawArc(remainderPen,
               New Rectangle(New Point(m_circleWeight / 2, m_circleWeight / 2),
               New Size(Width - m_circleWeight, Height - m_circleWeight)), degrees - 90, degressRemainder)
            End Using
        End Using

        '>> Centrar texto.
        Dim perTxt As String = m_percentage.ToString & "%"

        Dim tMesure As SizeF = pEvent.Graphics.MeasureString(perTxt, Font)

        ' The text is centered by putting its middle on the client center: a 100 px wide control
        ' and a 30 px wide text give x = 50 - 15 = 35.
        Dim centerPointX As Integer = ClientRectangle.Left + ClientRectangle.Width / 2 - tMesure.Width / 2
        Dim centerPointY As Integer = ClientRectangle.Top + ClientRectangle.Height / 2 - tMesure.Height / 2

        Using textBrush As New SolidBrush(ForeColor)
            pEvent.Graphics.DrawString(perTxt, Font, textBrush, New Point(centerPointX, centerPointY))
        End Using
    End Sub

    Public Property RemainderColor() As Color
        Get
            Return m_remainderColor
        End Get
        Set(value As Color)
            m_remainderColor = value
            Invalidate()
        End Set
    End Property

    Public Property ProgressColor() As Color
        Get
            Return m_progressColor
        End Get
        Set(value As Color)
            m_progressColor = value
            Invalidate()
        End Set
    End Property

    Public Property Percentage() As Integer
        Get
            Return m_percentage
        End Get
        Set(value As Integer)
            m_percentage = value
            Invalidate()
        End Set
    End Property

    Public Property CircleWeight() As Integer
        Get
            Return m_circleWeight
        End Get
        Set(value As Integer)
            m_circleWeight = value
            Invalidate()
        End Set
    End Property

End Class

#Region "DateTimePicker"
''' <summary>
''' Date picker that draws its value as text, highlights one date segment in black, and paints its
''' own drop-down button and border.
''' </summary>
Public Class CustomDateTimePicker
    Inherits DateTimePicker

    Private m_BackBrush As SolidBrush
    Private padding_izda_texto_valor As Integer = 2
    ''' <summary>
    ''' 1-based index of the highlighted segment. 0 means none, and segment n is drawn from width
    ''' entry n-1.
    ''' </summary>
    Private region_seleccionada As Short = 1

    ''' <summary>
    ''' Pixel widths of each date segment from the last paint, followed by the 20 px button width.
    ''' OnMouseDown reads this list to locate clicks.
    ''' </summary>
    Private anchos_regiones_valores As New List(Of Integer)
    Private ancho_separador As Integer = 0

    Public Sub New()
        ' With UserPaint set, the framework calls OnPaint for this control, so the drawing below
        ' runs.
        SetStyle(ControlStyles.UserPaint, True)
    End Sub

    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Visible), System.ComponentModel.Browsable(True)>
    Public Overrides Property BackColor() As Color
        Get
            Return MyBase.BackColor
        End Get
        Set(ByVal value As Color)
            MyBase.BackColor = value
            Invalidate()
        End Set
    End Property

    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Visible), System.ComponentModel.Browsable(True)>
    Public Overrides Property ForeColor() As Color
        Get
            Return MyBase.ForeColor
        End Get
        Set(ByVal value As Color)
            MyBase.ForeColor = value
            Invalidate()
        End Set
    End Property


    ''' <summary>
    ''' Finds which segment the click hit by walking the segment boundaries left to right.
    ''' </summary>
    Protected Overrides Sub OnMouseDown(ByVal e As System.Windows.Forms.MouseEventArgs)

        MyBase.OnMouseDown(e)

        Dim region_xini As Integer = padding_izda_texto_valor
        Dim indxvalor As Integer = 0

        For Each ancho_valor As Integer In anchos_regiones_valores
            ' The test runs before the boundary moves on, so a click left of the first boundary (x
            ' < 2) selects 0, which means no highlight. Example: widths 20, 15 and separator 1 put
            ' the boundaries at 2, 23 and 39, so a click at x = 25 selects 2, the second segment.
            If e.X < region_xini Then
                region_seleccionada = indxvalor
                Invalidate()
                Return
            End If
            ' A click to the right of every boundary leaves the current selection unchanged.
            region_xini += ancho_valor + ancho_separador
            indxvalor += 1
        Next

    End Sub

    ''' <summary>
    ''' Repaints so that the custom-drawn text follows the new value.
    ''' </summary>
    Protected Overrides Sub OnValueChanged(ByVal eventargs As System.EventArgs)
        Invalidate()
        MyBase.OnValueChanged(eventargs)
    End Sub

    Protected Overrides Sub OnPaint(ByVal e As PaintEventArgs)
        ' Called first: Mono paints its own picker (white box) in a Paint handler, so the custom
        ' drawing below has to come after it and cover it.
        MyBase.OnPaint(e)
        ' Covers the base painting with BackColor before the custom text is drawn.
        Using backBrush As New SolidBrush(Me.BackColor)
            e.Graphics.FillRectangle(backBrush, ClientRectangle)
        End Using
        Dim customFormat As String = ""

        ' Turns the Format setting into a pattern string from the current culture, so the text
        ' matches the base control's format for the same setting.
        Select Case Me.Format
            Case DateTimePickerFormat.Long
                customFormat = Threading.Thread.CurrentThread.CurrentCulture.DateTimeFormat.LongDatePattern

            Case DateTimePickerFormat.Short
                customFormat = Threading.Thread.CurrentThread.CurrentCulture.DateTimeFormat.ShortDatePattern

            Case DateTimePickerFormat.Time
                customFormat = Threading.Thread.CurrentThread.CurrentCulture.DateTimeFormat.LongTimePattern

            Case DateTimePickerFormat.Custom
                customFormat = Me.CustomFormat
        End Select

        Dim strDate As String = Me.Value.ToString(customFormat)

        Dim ancho_boton_arjeta As Integer = 20
        Dim separador_fragmentos_fecha As String = ""

        ' ":" is checked before "/", so a value showing both a date and a time is split on the
        ' time separator only.
        If strDate.Contains(":") Then
            separador_fragmentos_fecha = ":"
        ElseIf strDate.Contains("/") Then
            separador_fragmentos_fecha = "/"
        End If

        '--> MUY IMPORTANTE: Si no ponemos no podremos saber cuantas partes tiene el separador para crear los rectangulos cada parte que deberían estar seleccionados.

        If separador_fragmentos_fecha <> "" Then

            ' Segment widths are measured again on each paint where a separator is found.
            ' Otherwise the widths from an earlier paint stay in use.
            ancho_separador = 1
            anchos_regiones_valores.Clear()
            ' Each piece between separators is measured with the control's font, so the clickable
            ' areas follow the real text widths.
            For Each fragmento_fecha As String In Split(Me.Value.ToString(customFormat), separador_fragmentos_fecha)
                anchos_regiones_valores.Add((e.Graphics.MeasureString(fragmento_fecha, Me.Font).Width))
            Next
            ' The button width is added last, so clicking over the button area can select it as a
            ' final segment.
            anchos_regiones_valores.Add(ancho_boton_arjeta)
        End If

        'Draw Text
        Dim fontBrush As Brush
        'Draw Background

        If Me.Enabled AndAlso region_seleccionada > 0 AndAlso region_seleccionada <= anchos_regiones_valores.Count Then

            ' Left edge of the highlight: the sum of every earlier segment width plus one
            ' separator pixel for each. For widths 20, 15 with segment 2 selected, the edge is x =
            ' 21.
            Dim po_x As Integer = 0

            For i As Integer = 0 To region_seleccionada - 2
                po_x += anchos_regiones_valores.Item(i) + ancho_separador
            Next

            Using highlightBrush As New SolidBrush(Color.Black)
                ' The highlight fills the full control height over the selected segment's width.
                e.Graphics.FillRectangle(highlightBrush, po_x, 0, anchos_regiones_valores.Item(region_seleccionada - 1), Me.Height)
            End Using
        End If
        ' The text brush is ForeColor normally and is swapped for Gray when disabled. The replaced
        ' brush is disposed first.
        fontBrush = New SolidBrush(Me.ForeColor)

        If Not Me.Enabled Then
            fontBrush.Dispose()
            fontBrush = New SolidBrush(Color.Gray)
        End If

        ' The text starts at x = 0, and the left padding value is used as the y offset.
        e.Graphics.DrawString(strDate, Me.Font, fontBrush, 0, padding_izda_texto_valor)
        fontBrush.Dispose()

        ' The drop-down button occupies the rightmost 20 px, the same width that was added to the
        ' segment list.
        ControlPaint.DrawComboButton(e.Graphics, New Rectangle(ClientRectangle.Left + ClientRectangle.Width - ancho_boton_arjeta, ClientRectangle.Top, ancho_boton_arjeta, ClientRectangle.Height), ButtonState.Flat)
        ControlPaint.DrawBorder(e.Graphics, Me.DisplayRectangle, Color.Gray, ButtonBorderStyle.Solid)

    End Sub

#Region "myGroupbox"
    ''' <summary>
    ''' Group box drawn with a BColor border, nested inside CustomDateTimePicker.
    ''' </summary>
    Public Class myGroupBox
        Inherits GroupBox

        Private borderColor As Color = Color.Black

        Public Property BColor As Color
            Set(value As Color)
                borderColor = value
            End Set
            Get
                Return borderColor
            End Get
        End Property

        Protected Overrides Sub OnPaint(ByVal e As PaintEventArgs)
            ' Get the text size
            Dim txtSize As Size = TextRenderer.MeasureText(Text, Font)

            ' Draw border
            Dim rect As Rectangle = Me.ClientRectangle
            ' The top border line runs through the middle of the caption height: a 14 px tall
            ' caption puts the border at y = 7.
            rect.Y += (txtSize.Height / 2)
            rect.Height -= (txtSize.Height / 2)
            ControlPaint.DrawBorder(e.Graphics, rect, borderColor, ButtonBorderStyle.Solid)

            ' Draw text
            Dim rectText As Rectangle = Me.ClientRectangle
            ' The caption sits 6 px from the left, and its box is exactly the measured text size.
            rectText.X += 6
            rectText.Width = txtSize.Width
            rectText.Height = txtSize.Height
            ' Filling the caption box with BackColor hides the part of the border line running
            ' under the text.
            Using backBrush As New System.Drawing.SolidBrush(BackColor), textBrush As New System.Drawing.SolidBrush(ForeColor)
                e.Graphics.FillRectangle(backBrush, rectText)
                e.Graphics.DrawString(Text, Font, textBrush, rectText)
            End Using
        End Sub

    End Class
#End Region

End Class
#End Region


#End Region
End Namespace
