' Stand-in for ComponentFactory.Krypton.Toolkit, an outside UI library that can't be had here: only the
' types and members that the program uses, each built on the matching Windows Forms control.
Imports System.Collections.ObjectModel

Namespace ComponentFactory.Krypton.Toolkit

    Public Enum PaletteModeManager
        Office2007Blue
        Office2007Silver
        Office2007Black
    End Enum

    Public Enum PaletteBackStyle
        PanelClient
        PanelStandalone
        PanelOrdinary
        PanelCustom2
        ControlRibbon
        GridBackgroundSheet
        GroupToolbarLowProfile
    End Enum

    Public Enum PaletteBorderStyle
        HeaderForm
    End Enum

    <Flags()> Public Enum PaletteDrawBorders
        None = 0
        Top = 1
        Bottom = 2
        Left = 4
        Right = 8
    End Enum

    Public Enum LabelStyle
        NormalPanel
        BoldPanel
        TitleControl
        TitleInverse
    End Enum

    ''' <summary>The text, image, heading and description that a control shows; Text is the control's own Text.</summary>
    Public Class KryptonValues
        Private ReadOnly owner As Control
        Private img As Image
        Private headingText As String = ""
        Private descriptionText As String = ""

        Public Sub New(ByVal owner As Control)
            Me.owner = owner
        End Sub

        Public Property Text As String
            Get
                Return owner.Text
            End Get
            Set(ByVal value As String)
                owner.Text = value
            End Set
        End Property

        Public Property Image As Image
            Get
                Return img
            End Get
            Set(ByVal value As Image)
                img = value
                ' Only KryptonLabel and KryptonLinkLabel ignore the image in this stub, since
                ' Label is no ButtonBase and neither class draws it; Krypton's own labels draw
                ' Values.Image beside their text.
                If TypeOf owner Is ButtonBase Then CType(owner, ButtonBase).Image = value
                owner.Invalidate()
            End Set
        End Property

        Public Property Heading As String
            Get
                Return headingText
            End Get
            Set(ByVal value As String)
                headingText = value
                owner.Invalidate()
            End Set
        End Property

        Public Property Description As String
            Get
                Return descriptionText
            End Get
            Set(ByVal value As String)
                descriptionText = value
                owner.Invalidate()
            End Set
        End Property
    End Class

    Public Class PaletteBorder
        ''' <summary>
        ''' DrawBorders and Rounding are only stored, and no control in this stub draws a border
        ''' from them, whereas Krypton draws the button's border on these sides with this corner
        ''' rounding.
        ''' </summary>
        Public Property DrawBorders As PaletteDrawBorders = PaletteDrawBorders.Top Or PaletteDrawBorders.Bottom Or PaletteDrawBorders.Left Or PaletteDrawBorders.Right
        Public Property Rounding As Integer
    End Class

    Public Class PaletteState
        Public ReadOnly Property Border As New PaletteBorder
    End Class

    ''' <summary>Sets the palette of all Krypton panels: those of the open forms at once, new ones when made.</summary>
    Public Class KryptonManager
        Inherits Component

        Private Shared mode As PaletteModeManager = PaletteModeManager.Office2007Blue

        Public Sub New(ByVal container As IContainer)
            container.Add(Me)
        End Sub

        Public Property GlobalPaletteMode As PaletteModeManager
            Get
                Return mode
            End Get
            Set(ByVal value As PaletteModeManager)
                mode = value
                ' Only the back colour of KryptonPanel controls follows the palette in this stub;
                ' Krypton restyles every one of its controls, buttons and headers included, when
                ' the global palette changes.
                For Each f As Form In Application.OpenForms
                    Recolour(f)
                Next
            End Set
        End Property

        ''' <summary>The palette's panel colour; a ribbon panel, such as a progress bar, is darker.</summary>
        Friend Shared Function PanelColour(ByVal style As PaletteBackStyle) As Color
            Dim c As Color
            Select Case mode
                Case PaletteModeManager.Office2007Silver
                    c = Color.FromArgb(221, 224, 227)
                Case PaletteModeManager.Office2007Black
                    c = Color.FromArgb(118, 118, 118)
                Case Else
                    c = Color.FromArgb(191, 219, 255)
            End Select
            If style = PaletteBackStyle.ControlRibbon Then c = ControlPaint.Dark(c)
            Return c
        End Function

        Private Shared Sub Recolour(ByVal c As Control)
            If TypeOf c Is KryptonPanel Then c.BackColor = PanelColour(CType(c, KryptonPanel).PanelBackStyle)
            For Each child As Control In c.Controls
                Recolour(child)
            Next
        End Sub
    End Class

    Public Class KryptonForm
        Inherits Form
        Public Property GroupBackStyle As PaletteBackStyle
        Public Property TextExtra As String
        Private loaded As Boolean

        'Mono raises Load again each time ShowInTaskbar makes a new window; .NET raises it once per form.
        'Form's own OnLoad still runs each time, as it puts the new window back among the open forms.
        Public Shadows Event Load As EventHandler

        Protected Overrides Sub OnLoad(ByVal e As EventArgs)
            MyBase.OnLoad(e)
            If Not loaded Then RaiseEvent Load(Me, e)
            loaded = True
        End Sub
    End Class

    Public Class KryptonPanel
        Inherits Panel
        Implements ISupportInitialize

        Private style As PaletteBackStyle

        Public Sub New()
            BackColor = KryptonManager.PanelColour(style)
        End Sub

        Public Property PanelBackStyle As PaletteBackStyle
            Get
                Return style
            End Get
            Set(ByVal value As PaletteBackStyle)
                style = value
                BackColor = KryptonManager.PanelColour(value)
            End Set
        End Property

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    Public Class KryptonButton
        Inherits Button

        Public ReadOnly Property Values As KryptonValues
        Public ReadOnly Property StateCommon As New PaletteState

        Public Sub New()
            Values = New KryptonValues(Me)
            TextImageRelation = TextImageRelation.ImageBeforeText
        End Sub
    End Class

    ''' <summary>A button that stays pressed: a click checks it, or unchecks it when it is in no check set.</summary>
    Public Class KryptonCheckButton
        Inherits KryptonButton

        Private isChecked As Boolean
        Friend InCheckSet As Boolean
        Public Event CheckedChanged As EventHandler

        Public Property Checked As Boolean
            Get
                Return isChecked
            End Get
            Set(ByVal value As Boolean)
                If value = isChecked Then Return
                isChecked = value
                BackColor = If(value, Color.FromArgb(255, 213, 141), SystemColors.Control)
                RaiseEvent CheckedChanged(Me, EventArgs.Empty)
            End Set
        End Property

        Protected Overrides Sub OnClick(ByVal e As EventArgs)
            If Not (InCheckSet And Checked) Then Checked = Not Checked
            MyBase.OnClick(e)
        End Sub
    End Class

    ''' <summary>The buttons of a check set: checking one unchecks the others.</summary>
    Public Class KryptonCheckButtonCollection
        Inherits Collection(Of KryptonCheckButton)

        Protected Overrides Sub InsertItem(ByVal index As Integer, ByVal item As KryptonCheckButton)
            MyBase.InsertItem(index, item)
            item.InCheckSet = True
            AddHandler item.CheckedChanged, AddressOf ButtonCheckedChanged
        End Sub

        Private Sub ButtonCheckedChanged(ByVal sender As Object, ByVal e As EventArgs)
            If Not CType(sender, KryptonCheckButton).Checked Then Return
            For Each b As KryptonCheckButton In Me
                If b IsNot sender Then b.Checked = False
            Next
        End Sub
    End Class

    Public Class KryptonCheckSet
        Inherits Component
        Implements ISupportInitialize

        Public ReadOnly Property CheckButtons As New KryptonCheckButtonCollection

        Public Sub New(ByVal container As IContainer)
            container.Add(Me)
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    Public Class KryptonCheckBox
        Inherits CheckBox

        Public ReadOnly Property Values As KryptonValues
        ''' <summary>
        ''' LabelStyle is only stored on check boxes in this stub, with no effect on the font, while
        ''' Krypton draws the text in the palette style it names.
        ''' </summary>
        Public Property LabelStyle As LabelStyle

        Public Sub New()
            Values = New KryptonValues(Me)
        End Sub
    End Class

    Public Class KryptonRadioButton
        Inherits RadioButton

        Public ReadOnly Property Values As KryptonValues

        Public Sub New()
            Values = New KryptonValues(Me)
        End Sub
    End Class

    Public Class KryptonLabel
        Inherits Label

        Private style As LabelStyle
        Public ReadOnly Property Values As KryptonValues

        Public Sub New()
            Values = New KryptonValues(Me)
        End Sub

        ''' <summary>Every style but NormalPanel is bold.</summary>
        Public Property LabelStyle As LabelStyle
            Get
                Return style
            End Get
            Set(ByVal value As LabelStyle)
                style = value
                Font = New Font(Font, If(value = LabelStyle.NormalPanel, FontStyle.Regular, FontStyle.Bold))
            End Set
        End Property
    End Class

    Public Class KryptonLinkLabel
        Inherits KryptonLabel

        Public Event LinkClicked As EventHandler

        Public Sub New()
            ForeColor = Color.Blue
            Font = New Font(Font, FontStyle.Underline)
            Cursor = Cursors.Hand
        End Sub

        Protected Overrides Sub OnClick(ByVal e As EventArgs)
            MyBase.OnClick(e)
            RaiseEvent LinkClicked(Me, e)
        End Sub

        Public Sub PerformClick()
            OnClick(EventArgs.Empty)
        End Sub
    End Class

    ''' <summary>A bar that shows an image, a bold heading and a description.</summary>
    Public Class KryptonHeader
        Inherits Control

        Public ReadOnly Property Values As KryptonValues

        Public Sub New()
            Values = New KryptonValues(Me)
            DoubleBuffered = True
        End Sub

        Protected Overrides Sub OnPaint(ByVal e As PaintEventArgs)
            MyBase.OnPaint(e)
            Dim x As Integer = 4
            If Values.Image IsNot Nothing Then
                e.Graphics.DrawImage(Values.Image, x, (Height - Values.Image.Height) \ 2)
                x += Values.Image.Width + 4
            End If
            Using bold As New Font(Font.FontFamily, 11, FontStyle.Bold)
                TextRenderer.DrawText(e.Graphics, Values.Heading, bold, New Point(x, 8), ForeColor)
                x += TextRenderer.MeasureText(Values.Heading, bold).Width + 8
            End Using
            TextRenderer.DrawText(e.Graphics, Values.Description, Font, New Point(x, 10), ForeColor)
        End Sub
    End Class

    Public Class KryptonBorderEdge
        Inherits Control

        Public Property BorderStyle As PaletteBorderStyle
        Public Property Orientation As Orientation

        Public Sub New()
            BackColor = Color.FromArgb(101, 147, 207)
        End Sub
    End Class

    Public Class KryptonNumericUpDown
        Inherits NumericUpDown
    End Class

    Public Class KryptonMaskedTextBox
        Inherits MaskedTextBox
    End Class

    Public Class ContextPositionMenuArgs
        Inherits CancelEventArgs
    End Class

    Public Class ColorEventArgs
        Inherits EventArgs

        Public ReadOnly Property Color As Color

        Public Sub New(ByVal color As Color)
            Me.Color = color
        End Sub
    End Class

    ''' <summary>A button whose drop-down offers colours; the one picked becomes SelectedColor.</summary>
    Public Class KryptonColorButton
        Inherits KryptonButton

        Private colour As Color = Color.Red
        ''' <summary>
        ''' Splitter and VisibleNoColor are only stored; in Krypton, Splitter makes only the arrow
        ''' part open the colours, and VisibleNoColor adds a No Color entry.
        ''' </summary>
        Public Property Splitter As Boolean
        Public Property VisibleNoColor As Boolean
        Public Event DropDown As EventHandler(Of ContextPositionMenuArgs)
        Public Event SelectedColorChanged As EventHandler(Of ColorEventArgs)

        Public Property SelectedColor As Color
            Get
                Return colour
            End Get
            Set(ByVal value As Color)
                If value = colour Then Return
                colour = value
                RaiseEvent SelectedColorChanged(Me, New ColorEventArgs(value))
            End Set
        End Property

        Protected Overrides Sub OnClick(ByVal e As EventArgs)
            MyBase.OnClick(e)
            Dim args As New ContextPositionMenuArgs
            RaiseEvent DropDown(Me, args)
            If args.Cancel Then Return
            ' Krypton drops down a menu of theme and standard colours under the button, but this
            ' stub shows a small modal window of 16 fixed swatches.
            Using picker As New Form With {.Text = "Barva", .FormBorderStyle = FormBorderStyle.FixedToolWindow,
                                           .StartPosition = FormStartPosition.CenterParent, .ClientSize = New Size(192, 48)}
                Dim colours() As Color = {Color.Black, Color.White, Color.Red, Color.Orange, Color.Yellow, Color.Green, Color.Blue, Color.Purple,
                                          Color.Gray, Color.Brown, Color.Pink, Color.Cyan, Color.Navy, Color.DarkGreen, Color.Maroon, Color.Teal}
                For i As Integer = 0 To colours.Length - 1
                    Dim c As Color = colours(i)
                    Dim swatch As New Button With {.BackColor = c, .Name = c.Name, .Bounds = New Rectangle((i Mod 8) * 24, (i \ 8) * 24, 24, 24)}
                    AddHandler swatch.Click, Sub()
                                                 SelectedColor = c
                                                 picker.DialogResult = DialogResult.OK
                                             End Sub
                    picker.Controls.Add(swatch)
                Next
                picker.ShowDialog(FindForm())
            End Using
        End Sub
    End Class

    ''' <summary>A command that several controls can share; PerformExecute raises Execute.</summary>
    Public Class KryptonCommand
        Inherits Component

        Public Property Text As String
        Public Event Execute As EventHandler

        Public Sub PerformExecute()
            RaiseEvent Execute(Me, EventArgs.Empty)
        End Sub
    End Class
End Namespace
